Option Strict Off
Option Explicit On

Partial Public Class ImportDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class din_CategorieDataTable
        Inherits Global.System.Data.TypedTableBase(Of din_CategorieRow)
        
        Private columnCodCat As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "din_Categorie"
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
        Public ReadOnly Property CodCatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As din_CategorieRow
            Get
                Return CType(Me.Rows(index),din_CategorieRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_CategorieRowChanging As din_CategorieRowChangeEventHandler
        
    End Class
    
    Partial Public Class din_ArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of din_ArticoliRow)
        
        Private columnCodArt As Global.System.Data.DataColumn
        
        Private columnCodArt2 As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnDescrizioneSuppl As Global.System.Data.DataColumn
        
        Private columnUm As Global.System.Data.DataColumn
        
        Private columnPrezzoStandard As Global.System.Data.DataColumn
        
        Private columnSconti As Global.System.Data.DataColumn
        
        Private columnCodIva As Global.System.Data.DataColumn
        
        Private columnNoteDescr As Global.System.Data.DataColumn
        
        Private columnNoteHTML As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        Private columnPesoConf As Global.System.Data.DataColumn
        
        Private columnPezziConf As Global.System.Data.DataColumn
        
        Private columnPesoLordo As Global.System.Data.DataColumn
        
        Private columnDimX As Global.System.Data.DataColumn
        
        Private columnDimY As Global.System.Data.DataColumn
        
        Private columnDimZ As Global.System.Data.DataColumn
        
        Private columnDispoFisica As Global.System.Data.DataColumn
        
        Private columnDispoVirtuale As Global.System.Data.DataColumn
        
        Private columnCodCat As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnPubblica As Global.System.Data.DataColumn
        
        Private columnVetrina As Global.System.Data.DataColumn
        
        Private columnPrezzoPromo As Global.System.Data.DataColumn
        
        Private columnEC_Preorder As Global.System.Data.DataColumn
        
        Private columnEC_PreorderData As Global.System.Data.DataColumn
        
        Private columnEC_EscludiDaFeed As Global.System.Data.DataColumn
        
        Private columnEC_SpedFissa As Global.System.Data.DataColumn
        
        Private columnEC_SpedSpese As Global.System.Data.DataColumn
        
        Private columnDataCreazione As Global.System.Data.DataColumn
        
        Private columnTempoAppr As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_ArticoliRowChanged As din_ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_ArticoliRowDeleting As din_ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event din_ArticoliRowDeleted As din_ArticoliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Adddin_ArticoliRow(ByVal row As din_ArticoliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Adddin_ArticoliRow( _
                    ByVal CodArt As String,  _
                    ByVal CodArt2 As String,  _
                    ByVal Descrizione As String,  _
                    ByVal DescrizioneSuppl As String,  _
                    ByVal Um As String,  _
                    ByVal PrezzoStandard As Double,  _
                    ByVal Sconti As String,  _
                    ByVal parentdin_IVARowBydin_IVAdin_Articoli As din_IVARow,  _
                    ByVal NoteDescr As String,  _
                    ByVal NoteHTML As String,  _
                    ByVal Peso As Double,  _
                    ByVal PesoConf As Double,  _
                    ByVal PezziConf As Integer,  _
                    ByVal PesoLordo As Double,  _
                    ByVal DimX As Double,  _
                    ByVal DimY As Double,  _
                    ByVal DimZ As Double,  _
                    ByVal DispoFisica As Double,  _
                    ByVal DispoVirtuale As Double,  _
                    ByVal parentdin_CategorieRowBydin_Categoriedin_Articoli As din_CategorieRow,  _
                    ByVal parentdin_MarcheRowBydin_Marchedin_Articoli As din_MarcheRow,  _
                    ByVal Pubblica As Boolean,  _
                    ByVal Vetrina As Boolean,  _
                    ByVal PrezzoPromo As Double,  _
                    ByVal EC_Preorder As Boolean,  _
                    ByVal EC_PreorderData As Date,  _
                    ByVal EC_EscludiDaFeed As Boolean,  _
                    ByVal EC_SpedFissa As Boolean,  _
                    ByVal EC_SpedSpese As Double,  _
                    ByVal DataCreazione As Date,  _
                    ByVal TempoAppr As Short) As din_ArticoliRow
            Dim rowdin_ArticoliRow As din_ArticoliRow = CType(Me.NewRow,din_ArticoliRow)
            Dim columnValuesArray() As Object = New Object() {CodArt, CodArt2, Descrizione, DescrizioneSuppl, Um, PrezzoStandard, Sconti, Nothing, NoteDescr, NoteHTML, Peso, PesoConf, PezziConf, PesoLordo, DimX, DimY, DimZ, DispoFisica, DispoVirtuale, Nothing, Nothing, Pubblica, Vetrina, PrezzoPromo, EC_Preorder, EC_PreorderData, EC_EscludiDaFeed, EC_SpedFissa, EC_SpedSpese, DataCreazione, TempoAppr}
            If (Not (parentdin_IVARowBydin_IVAdin_Articoli) Is Nothing) Then
                columnValuesArray(7) = parentdin_IVARowBydin_IVAdin_Articoli(0)
            End If
            If (Not (parentdin_CategorieRowBydin_Categoriedin_Articoli) Is Nothing) Then
                columnValuesArray(19) = parentdin_CategorieRowBydin_Categoriedin_Articoli(0)
            End If
            If (Not (parentdin_MarcheRowBydin_Marchedin_Articoli) Is Nothing) Then
                columnValuesArray(20) = parentdin_MarcheRowBydin_Marchedin_Articoli(0)
            End If
            rowdin_ArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdin_ArticoliRow)
            Return rowdin_ArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodArt(ByVal CodArt As String) As din_ArticoliRow
            Return CType(Me.Rows.Find(New Object() {CodArt}),din_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As din_ArticoliDataTable = CType(MyBase.Clone,din_ArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New din_ArticoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodArt = MyBase.Columns("CodArt")
            Me.columnCodArt2 = MyBase.Columns("CodArt2")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnDescrizioneSuppl = MyBase.Columns("DescrizioneSuppl")
            Me.columnUm = MyBase.Columns("Um")
            Me.columnPrezzoStandard = MyBase.Columns("PrezzoStandard")
            Me.columnSconti = MyBase.Columns("Sconti")
            Me.columnCodIva = MyBase.Columns("CodIva")
            Me.columnNoteDescr = MyBase.Columns("NoteDescr")
            Me.columnNoteHTML = MyBase.Columns("NoteHTML")
            Me.columnPeso = MyBase.Columns("Peso")
            Me.columnPesoConf = MyBase.Columns("PesoConf")
            Me.columnPezziConf = MyBase.Columns("PezziConf")
            Me.columnPesoLordo = MyBase.Columns("PesoLordo")
            Me.columnDimX = MyBase.Columns("DimX")
            Me.columnDimY = MyBase.Columns("DimY")
            Me.columnDimZ = MyBase.Columns("DimZ")
            Me.columnDispoFisica = MyBase.Columns("DispoFisica")
            Me.columnDispoVirtuale = MyBase.Columns("DispoVirtuale")
            Me.columnCodCat = MyBase.Columns("CodCat")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnPubblica = MyBase.Columns("Pubblica")
            Me.columnVetrina = MyBase.Columns("Vetrina")
            Me.columnPrezzoPromo = MyBase.Columns("PrezzoPromo")
            Me.columnEC_Preorder = MyBase.Columns("EC_Preorder")
            Me.columnEC_PreorderData = MyBase.Columns("EC_PreorderData")
            Me.columnEC_EscludiDaFeed = MyBase.Columns("EC_EscludiDaFeed")
            Me.columnEC_SpedFissa = MyBase.Columns("EC_SpedFissa")
            Me.columnEC_SpedSpese = MyBase.Columns("EC_SpedSpese")
            Me.columnDataCreazione = MyBase.Columns("DataCreazione")
            Me.columnTempoAppr = MyBase.Columns("TempoAppr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodArt = New Global.System.Data.DataColumn("CodArt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArt)
            Me.columnCodArt2 = New Global.System.Data.DataColumn("CodArt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArt2)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnDescrizioneSuppl = New Global.System.Data.DataColumn("DescrizioneSuppl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneSuppl)
            Me.columnUm = New Global.System.Data.DataColumn("Um", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUm)
            Me.columnPrezzoStandard = New Global.System.Data.DataColumn("PrezzoStandard", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoStandard)
            Me.columnSconti = New Global.System.Data.DataColumn("Sconti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconti)
            Me.columnCodIva = New Global.System.Data.DataColumn("CodIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodIva)
            Me.columnNoteDescr = New Global.System.Data.DataColumn("NoteDescr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteDescr)
            Me.columnNoteHTML = New Global.System.Data.DataColumn("NoteHTML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteHTML)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnPesoConf = New Global.System.Data.DataColumn("PesoConf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoConf)
            Me.columnPezziConf = New Global.System.Data.DataColumn("PezziConf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPezziConf)
            Me.columnPesoLordo = New Global.System.Data.DataColumn("PesoLordo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoLordo)
            Me.columnDimX = New Global.System.Data.DataColumn("DimX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimX)
            Me.columnDimY = New Global.System.Data.DataColumn("DimY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimY)
            Me.columnDimZ = New Global.System.Data.DataColumn("DimZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimZ)
            Me.columnDispoFisica = New Global.System.Data.DataColumn("DispoFisica", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispoFisica)
            Me.columnDispoVirtuale = New Global.System.Data.DataColumn("DispoVirtuale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispoVirtuale)
            Me.columnCodCat = New Global.System.Data.DataColumn("CodCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCat)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnPubblica = New Global.System.Data.DataColumn("Pubblica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPubblica)
            Me.columnVetrina = New Global.System.Data.DataColumn("Vetrina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetrina)
            Me.columnPrezzoPromo = New Global.System.Data.DataColumn("PrezzoPromo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoPromo)
            Me.columnEC_Preorder = New Global.System.Data.DataColumn("EC_Preorder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEC_Preorder)
            Me.columnEC_PreorderData = New Global.System.Data.DataColumn("EC_PreorderData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEC_PreorderData)
            Me.columnEC_EscludiDaFeed = New Global.System.Data.DataColumn("EC_EscludiDaFeed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEC_EscludiDaFeed)
            Me.columnEC_SpedFissa = New Global.System.Data.DataColumn("EC_SpedFissa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEC_SpedFissa)
            Me.columnEC_SpedSpese = New Global.System.Data.DataColumn("EC_SpedSpese", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEC_SpedSpese)
            Me.columnDataCreazione = New Global.System.Data.DataColumn("DataCreazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCreazione)
            Me.columnTempoAppr = New Global.System.Data.DataColumn("TempoAppr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempoAppr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodArt}, true))
            Me.columnCodArt.AllowDBNull = false
            Me.columnCodArt.Unique = true
            Me.columnCodArt.MaxLength = 50
            Me.columnCodArt2.MaxLength = 50
            Me.columnDescrizione.MaxLength = 255
            Me.columnDescrizioneSuppl.MaxLength = 255
            Me.columnUm.MaxLength = 4
            Me.columnSconti.MaxLength = 20
            Me.columnCodIva.MaxLength = 4
            Me.columnNoteDescr.MaxLength = 536870910
            Me.columnNoteHTML.MaxLength = 536870910
            Me.columnCodCat.MaxLength = 8
            Me.columnMarca.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newdin_ArticoliRow() As din_ArticoliRow
            Return CType(Me.NewRow,din_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New din_ArticoliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(din_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent din_ArticoliRowChanged(Me, New din_ArticoliRowChangeEvent(CType(e.Row,din_ArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent din_ArticoliRowChanging(Me, New din_ArticoliRowChangeEvent(CType(e.Row,din_ArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent din_ArticoliRowDeleted(Me, New din_ArticoliRowChangeEvent(CType(e.Row,din_ArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent din_ArticoliRowDeleting(Me, New din_ArticoliRowChangeEvent(CType(e.Row,din_ArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removedin_ArticoliRow(ByVal row As din_ArticoliRow)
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
            attribute2.FixedValue = "din_ArticoliDataTable"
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
    
End Class
