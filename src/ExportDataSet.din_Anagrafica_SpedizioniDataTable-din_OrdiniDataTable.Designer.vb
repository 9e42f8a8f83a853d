Option Strict Off
Option Explicit On

Partial Public Class ExportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class din_Anagrafica_SpedizioniDataTable
        Inherits Global.System.Data.TypedTableBase(Of din_Anagrafica_SpedizioniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As din_Anagrafica_SpedizioniRow
            Get
                Return CType(Me.Rows(index),din_Anagrafica_SpedizioniRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_Anagrafica_SpedizioniRowChanging As din_Anagrafica_SpedizioniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_Anagrafica_SpedizioniRowChanged As din_Anagrafica_SpedizioniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_Anagrafica_SpedizioniRowDeleting As din_Anagrafica_SpedizioniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_Anagrafica_SpedizioniRowDeleted As din_Anagrafica_SpedizioniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddin_Anagrafica_SpedizioniRow(ByVal row As din_Anagrafica_SpedizioniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddin_Anagrafica_SpedizioniRow(ByVal IdAnagSped As System.Guid, ByVal UserId As System.Guid, ByVal IdSped As Integer, ByVal CodSped As String, ByVal RagioneSociale As String, ByVal Indirizzo As String, ByVal CAP As String, ByVal Località As String, ByVal Provincia As String, ByVal NumeroTelefono As String, ByVal NumeroFax As String, ByVal Email As String, ByVal PartitaIVA As String, ByVal CodiceFiscale As String, ByVal Predefinito As Boolean, ByVal CodNazione As String, ByVal IdAnag As Integer) As din_Anagrafica_SpedizioniRow
            Dim rowdin_Anagrafica_SpedizioniRow As din_Anagrafica_SpedizioniRow = CType(Me.NewRow,din_Anagrafica_SpedizioniRow)
            Dim columnValuesArray() As Object = New Object() {IdAnagSped, UserId, IdSped, CodSped, RagioneSociale, Indirizzo, CAP, Località, Provincia, NumeroTelefono, NumeroFax, Email, PartitaIVA, CodiceFiscale, Predefinito, CodNazione, IdAnag}
            rowdin_Anagrafica_SpedizioniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdin_Anagrafica_SpedizioniRow)
            Return rowdin_Anagrafica_SpedizioniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdAnagSped(ByVal IdAnagSped As System.Guid) As din_Anagrafica_SpedizioniRow
            Return CType(Me.Rows.Find(New Object() {IdAnagSped}),din_Anagrafica_SpedizioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As din_Anagrafica_SpedizioniDataTable = CType(MyBase.Clone,din_Anagrafica_SpedizioniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New din_Anagrafica_SpedizioniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIdAnagSped = MyBase.Columns("IdAnagSped")
            Me.columnUserId = MyBase.Columns("UserId")
            Me.columnIdSped = MyBase.Columns("IdSped")
            Me.columnCodSped = MyBase.Columns("CodSped")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnNumeroTelefono = MyBase.Columns("NumeroTelefono")
            Me.columnNumeroFax = MyBase.Columns("NumeroFax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnPartitaIVA = MyBase.Columns("PartitaIVA")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnPredefinito = MyBase.Columns("Predefinito")
            Me.columnCodNazione = MyBase.Columns("CodNazione")
            Me.columnIdAnag = MyBase.Columns("IdAnag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIdAnagSped = New Global.System.Data.DataColumn("IdAnagSped", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagSped)
            Me.columnUserId = New Global.System.Data.DataColumn("UserId", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserId)
            Me.columnIdSped = New Global.System.Data.DataColumn("IdSped", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSped)
            Me.columnCodSped = New Global.System.Data.DataColumn("CodSped", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSped)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnNumeroTelefono = New Global.System.Data.DataColumn("NumeroTelefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroTelefono)
            Me.columnNumeroFax = New Global.System.Data.DataColumn("NumeroFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnPartitaIVA = New Global.System.Data.DataColumn("PartitaIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaIVA)
            Me.columnCodiceFiscale = New Global.System.Data.DataColumn("CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFiscale)
            Me.columnPredefinito = New Global.System.Data.DataColumn("Predefinito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPredefinito)
            Me.columnCodNazione = New Global.System.Data.DataColumn("CodNazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodNazione)
            Me.columnIdAnag = New Global.System.Data.DataColumn("IdAnag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdAnagSped}, true))
            Me.columnIdAnagSped.AllowDBNull = false
            Me.columnIdAnagSped.Unique = true
            Me.columnCodSped.MaxLength = 3
            Me.columnRagioneSociale.MaxLength = 50
            Me.columnIndirizzo.MaxLength = 50
            Me.columnCAP.MaxLength = 5
            Me.columnLocalità.MaxLength = 50
            Me.columnProvincia.MaxLength = 2
            Me.columnNumeroTelefono.MaxLength = 16
            Me.columnNumeroFax.MaxLength = 16
            Me.columnEmail.MaxLength = 50
            Me.columnPartitaIVA.MaxLength = 17
            Me.columnCodiceFiscale.MaxLength = 17
            Me.columnCodNazione.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdin_Anagrafica_SpedizioniRow() As din_Anagrafica_SpedizioniRow
            Return CType(Me.NewRow,din_Anagrafica_SpedizioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New din_Anagrafica_SpedizioniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(din_Anagrafica_SpedizioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.din_Anagrafica_SpedizioniRowChangedEvent) Is Nothing) Then
                RaiseEvent din_Anagrafica_SpedizioniRowChanged(Me, New din_Anagrafica_SpedizioniRowChangeEvent(CType(e.Row,din_Anagrafica_SpedizioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.din_Anagrafica_SpedizioniRowChangingEvent) Is Nothing) Then
                RaiseEvent din_Anagrafica_SpedizioniRowChanging(Me, New din_Anagrafica_SpedizioniRowChangeEvent(CType(e.Row,din_Anagrafica_SpedizioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.din_Anagrafica_SpedizioniRowDeletedEvent) Is Nothing) Then
                RaiseEvent din_Anagrafica_SpedizioniRowDeleted(Me, New din_Anagrafica_SpedizioniRowChangeEvent(CType(e.Row,din_Anagrafica_SpedizioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.din_Anagrafica_SpedizioniRowDeletingEvent) Is Nothing) Then
                RaiseEvent din_Anagrafica_SpedizioniRowDeleting(Me, New din_Anagrafica_SpedizioniRowChangeEvent(CType(e.Row,din_Anagrafica_SpedizioniRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedin_Anagrafica_SpedizioniRow(ByVal row As din_Anagrafica_SpedizioniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ExportDataSet = New ExportDataSet()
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
            attribute2.FixedValue = "din_Anagrafica_SpedizioniDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class din_OrdiniDataTable
        Inherits Global.System.Data.TypedTableBase(Of din_OrdiniRow)
        
        Private columnIdOrdine As Global.System.Data.DataColumn
        
        Private columnIdOrd As Global.System.Data.DataColumn
        
        Private columnNOrd As Global.System.Data.DataColumn
        
        Private columnDataOrd As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnStato As Global.System.Data.DataColumn
        
        Private columnUserId As Global.System.Data.DataColumn
        
        Private columnIdAnag As Global.System.Data.DataColumn
        
        Private columnCodAnag As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnRag2 As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnLocalità As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnPartitaIVA As Global.System.Data.DataColumn
        
        Private columnCodiceFiscale As Global.System.Data.DataColumn
        
        Private columnNumeroTelefono As Global.System.Data.DataColumn
        
        Private columnNumeroFax As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnIdAnagSped As Global.System.Data.DataColumn
        
        Private columnCodSped As Global.System.Data.DataColumn
        
        Private columnRagSocSped As Global.System.Data.DataColumn
        
        Private columnIndirizzoSped As Global.System.Data.DataColumn
        
        Private columnCAPSped As Global.System.Data.DataColumn
        
        Private columnLocalitàSped As Global.System.Data.DataColumn
        
        Private columnProvinciaSped As Global.System.Data.DataColumn
        
        Private columnTelefonoSped As Global.System.Data.DataColumn
        
        Private columnFaxSped As Global.System.Data.DataColumn
        
        Private columnPartitaIVASped As Global.System.Data.DataColumn
        
        Private columnCodiceFiscaleSped As Global.System.Data.DataColumn
        
        Private columnCodPag As Global.System.Data.DataColumn
        
        Private columnCodListino As Global.System.Data.DataColumn
        
        Private columnSpesePag As Global.System.Data.DataColumn
        
        Private columnSpeseTrasp As Global.System.Data.DataColumn
        
        Private columnCodIvaSpesePag As Global.System.Data.DataColumn
        
        Private columnCodIvaSpeseTrasp As Global.System.Data.DataColumn
        
        Private columnSconti As Global.System.Data.DataColumn
        
        Private columnScontiValore As Global.System.Data.DataColumn
        
        Private columnTotale As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnPF As Global.System.Data.DataColumn
        
        Private columnCodVt As Global.System.Data.DataColumn
        
        Private columnCodag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "din_Ordini"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataOrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataOrd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UserIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserId
            End Get
        End Property
        
    End Class
    
End Class
