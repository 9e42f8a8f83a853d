' Defines a strongly typed DataSet, ImportDataSet, whose nested table classes wrap DataTable with
' named column accessors, typed rows and typed events. din_Listini_ArticoliDataTable builds its
' nine columns and IdListino primary key in InitClass when constructed. When the base class builds
' the columns instead, through deserialization or Clone, InitVars binds the cached column fields
' by name. The typed add, find and remove methods pass straight to the base Rows collection, and
' the OnRow* overrides re-raise the base row notifications as typed events. Each table's shared
' GetTypedTableSchema describes the table to XML serialization and adds the dataset schema to the
' caller's schema set only when a matching copy is not already there.
Option Strict Off
Option Explicit On

Partial Public Class ImportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class din_ListiniDataTable
        Inherits Global.System.Data.TypedTableBase(Of din_ListiniRow)
        
        ''' <summary>
        ''' Returns a complex type for din_ListiniDataTable with two fixed attributes and an open
        ''' sequence of content, and also puts the dataset's own schema into xs. Before adding, it
        ''' serializes the dataset schema and each schema already in xs under the same target
        ''' namespace, then compares them byte by byte. On a match it returns without adding, so
        ''' repeated calls against the same set do not register the schema again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This fresh dataset is used only to read its Namespace and its serializable schema;
            ' no rows are added to it.
            Dim ds As ImportDataSet = New ImportDataSet()
            ' The first wildcard accepts any number of elements, including none, from the XML
            ' Schema namespace, so an inline schema may come before the data.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' In the schema object model a MaxOccurs of Decimal.MaxValue stands for unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace
            ' (MinOccurs 1, MaxOccurs left at its default of 1). Lax processing validates that
            ' element only if a matching declaration is known.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixing the attribute to the dataset namespace and the next one to the table class
            ' name lets the consumer of the type tell which typed table the content belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "din_ListiniDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Contains on a namespace is true if any schema in the set targets it. Only in that
            ' case can a copy already be present, so the comparison runs only then.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written to s1 once and reused for every candidate,
                    ' while s2 is refilled for each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 to zero before each write keeps bytes from an earlier,
                        ' longer candidate from being left at the end.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot match, so the byte walk is skipped
                        ' for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The condition does all the work, reading one byte from each stream
                            ' per pass, so the body is empty. For example, with two 3-byte streams
                            ' whose second bytes differ, the loop stops after the second read with
                            ' s1.Position at 2, which is not equal to 3, so that candidate is not
                            ' treated as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 having been read to its end is taken to mean the candidate equals
                            ' the dataset schema, so the type is returned without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both memory streams
                    ' are closed on every exit path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when no schema in xs targets the namespace, or none of them
            ' compared equal.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class din_Listini_ArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of din_Listini_ArticoliRow)
        
        ''' <summary>
        ''' Each field caches one column object so that the typed accessors and row classes can
        ''' reach a column without a name lookup. InitClass sets them when the columns are created,
        ''' and InitVars sets them again when the columns come from elsewhere.
        ''' </summary>
        Private columnIdListino As Global.System.Data.DataColumn
        
        Private columnCodListino As Global.System.Data.DataColumn
        
        Private columnCodArt As Global.System.Data.DataColumn
        
        Private columnIdAnag As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Prezzo, QtaMin and QtaMax hold Double values, while Sconti is kept as text of up to 20
        ''' characters.
        ''' </summary>
        Private columnPrezzo As Global.System.Data.DataColumn
        
        Private columnSconti As Global.System.Data.DataColumn
        
        Private columnQtaMin As Global.System.Data.DataColumn
        
        Private columnQtaMax As Global.System.Data.DataColumn
        
        Private columnUm As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The parameterless path fixes the table name and creates the full column set, so a
            ' table made with New is usable at once.
            MyBase.New
            Me.TableName = "din_Listini_Articoli"
            ' BeginInit and EndInit put the column and constraint setup inside the base table's
            ' initialization mode.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value. When they match, this table keeps following whatever dataset it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string form, which is their culture name, rather
            ' than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base serialization constructor restores columns and rows from info. InitClass is
            ' not run here, so InitVars must bind the cached fields to the restored columns, or
            ' the column accessors would return Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdListino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodListino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdAnagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdAnag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScontiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QtaMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QtaMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUm
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(false) keeps it out of designer property lists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As din_Listini_ArticoliRow
            Get
                ' The cast always succeeds for rows this table created, because NewRowFromBuilder
                ' makes every row a din_Listini_ArticoliRow. An index outside 0 to Count-1 throws
                ' from Rows.
                Return CType(Me.Rows(index),din_Listini_ArticoliRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events fire from the OnRow* overrides below, after the base table has
        ''' raised its own untyped events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_Listini_ArticoliRowChanging As din_Listini_ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_Listini_ArticoliRowChanged As din_Listini_ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_Listini_ArticoliRowDeleting As din_Listini_ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_Listini_ArticoliRowDeleted As din_Listini_ArticoliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddin_Listini_ArticoliRow(ByVal row As din_Listini_ArticoliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddin_Listini_ArticoliRow(ByVal IdListino As Integer, ByVal parentdin_ListiniRowBydin_Listinidin_Listini_Articoli As din_ListiniRow, ByVal CodArt As String, ByVal IdAnag As Integer, ByVal Prezzo As Double, ByVal Sconti As String, ByVal QtaMin As Double, ByVal QtaMax As Double, ByVal Um As String) As din_Listini_ArticoliRow
            Dim row_din_Listini_ArticoliRow As din_Listini_ArticoliRow = CType(Me.NewRow,din_Listini_ArticoliRow)
            ' The array order must match the column order created in InitClass, because ItemArray
            ' assigns values by position.
            Dim columnValuesArray() As Object = New Object() {IdListino, Nothing, CodArt, IdAnag, Prezzo, Sconti, QtaMin, QtaMax, Um}
            If (Not (parentdin_ListiniRowBydin_Listinidin_Listini_Articoli) Is Nothing) Then
                columnValuesArray(1) = parentdin_ListiniRowBydin_Listinidin_Listini_Articoli(0)
            End If
            row_din_Listini_ArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(row_din_Listini_ArticoliRow)
            Return row_din_Listini_ArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdListino(ByVal IdListino As Integer) As din_Listini_ArticoliRow
            ' Rows.Find searches the primary key set in InitClass and returns Nothing when no row
            ' has that IdListino.
            Return CType(Me.Rows.Find(New Object() {IdListino}),din_Listini_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone builds the new table through CreateInstance. InitVars then points the
            ' clone's cached fields at the columns found by name in the clone's own Columns
            ' collection.
            Dim cln As din_Listini_ArticoliDataTable = CType(MyBase.Clone,din_Listini_ArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations that create a new table, such as Clone, produce this typed
            ' class rather than a plain DataTable.
            Return New din_Listini_ArticoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Binds by column name. A name missing from Columns leaves the matching field Nothing
            ' rather than throwing.
            Me.columnIdListino = MyBase.Columns("IdListino")
            Me.columnCodListino = MyBase.Columns("CodListino")
            Me.columnCodArt = MyBase.Columns("CodArt")
            Me.columnIdAnag = MyBase.Columns("IdAnag")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnSconti = MyBase.Columns("Sconti")
            Me.columnQtaMin = MyBase.Columns("QtaMin")
            Me.columnQtaMax = MyBase.Columns("QtaMax")
            Me.columnUm = MyBase.Columns("Um")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here sets their index: IdListino 0, CodListino
            ' 1, through Um 8. The ItemArray in Adddin_Listini_ArticoliRow depends on this order.
            Me.columnIdListino = New Global.System.Data.DataColumn("IdListino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdListino)
            Me.columnCodListino = New Global.System.Data.DataColumn("CodListino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodListino)
            Me.columnCodArt = New Global.System.Data.DataColumn("CodArt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArt)
            Me.columnIdAnag = New Global.System.Data.DataColumn("IdAnag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnag)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnSconti = New Global.System.Data.DataColumn("Sconti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconti)
            Me.columnQtaMin = New Global.System.Data.DataColumn("QtaMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaMin)
            Me.columnQtaMax = New Global.System.Data.DataColumn("QtaMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaMax)
            Me.columnUm = New Global.System.Data.DataColumn("Um", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUm)
            ' The final True argument makes this unique constraint the table's primary key, which
            ' FindByIdListino needs in order to call Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdListino}, true))
            ' IdListino must be present and distinct in every row. A null or repeated value is
            ' rejected when the row is added or changed.
            Me.columnIdListino.AllowDBNull = false
            Me.columnIdListino.Unique = true
            ' The length limits are checked on assignment. For example, a five-character
            ' CodListino such as "ABCDE" is rejected because the limit is 4, and Um accepts at
            ' most 2 characters.
            Me.columnCodListino.MaxLength = 4
            Me.columnCodArt.MaxLength = 50
            Me.columnSconti.MaxLength = 20
            Me.columnUm.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdin_Listini_ArticoliRow() As din_Listini_ArticoliRow
            ' NewRow returns a detached row that holds the table's schema. It is not part of Rows
            ' until it is passed to Adddin_Listini_ArticoliRow.
            Return CType(Me.NewRow,din_Listini_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this factory, which is why every row of this table can be cast
            ' to din_Listini_ArticoliRow.
            Return New din_Listini_ArticoliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which row class it holds, keeping its row handling consistent
            ' with NewRowFromBuilder.
            Return GetType(din_Listini_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first. The typed event is raised only when something is
            ' subscribed, which avoids building an event object nobody will receive.
            MyBase.OnRowChanged(e)
            If (Not (Me.din_Listini_ArticoliRowChangedEvent) Is Nothing) Then
                RaiseEvent din_Listini_ArticoliRowChanged(Me, New din_Listini_ArticoliRowChangeEvent(CType(e.Row,din_Listini_ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing handlers receive the row before the change is committed, with e.Action
            ' saying what kind of change it is.
            MyBase.OnRowChanging(e)
            If (Not (Me.din_Listini_ArticoliRowChangingEvent) Is Nothing) Then
                RaiseEvent din_Listini_ArticoliRowChanging(Me, New din_Listini_ArticoliRowChangeEvent(CType(e.Row,din_Listini_ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleted fires after the row has been marked deleted. Handlers should use the row's
            ' version-aware accessors rather than reading its current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.din_Listini_ArticoliRowDeletedEvent) Is Nothing) Then
                RaiseEvent din_Listini_ArticoliRowDeleted(Me, New din_Listini_ArticoliRowChangeEvent(CType(e.Row,din_Listini_ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Deleting fires before the row state changes, so handlers can still read the row's
            ' current values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.din_Listini_ArticoliRowDeletingEvent) Is Nothing) Then
                RaiseEvent din_Listini_ArticoliRowDeleting(Me, New din_Listini_ArticoliRowChangeEvent(CType(e.Row,din_Listini_ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedin_Listini_ArticoliRow(ByVal row As din_Listini_ArticoliRow)
            ' Rows.Remove takes the row out of the collection entirely, unlike DataRow.Delete,
            ' which keeps it marked as Deleted so the deletion can later be sent to a data source.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ImportDataSet = New ImportDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Only this fixed name differs from the other table's schema method, so consumers can
            ' tell which typed table class the content maps to.
            attribute2.FixedValue = "din_Listini_ArticoliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When another table's schema method has already added the dataset schema to xs, the
            ' comparison below finds it and the second Add is skipped.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Each candidate is written to the emptied s2 so its length and bytes can
                        ' be compared with the dataset schema in s1.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass of the condition advances both streams by one byte. A
                            ' difference ends the loop before s1 is read to its end.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed here whether the method returns from inside the loop
                    ' or falls through to the Add below.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or none of them compared equal; the
            ' same type object is then returned as on the early exit.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
