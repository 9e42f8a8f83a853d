Option Strict Off
Option Explicit On

Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_ArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_ArticoliRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddQ_ArticoliRow(ByVal row As Q_ArticoliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQ_ArticoliRow(ByVal Codart As String, ByVal CodArt2 As String, ByVal Descrizione As String, ByVal DescrizioneSuppl As String, ByVal Conversione As Double, ByVal PrezzoStandard As Double, ByVal Sconti As String, ByVal Codiva As String, ByVal IdFornitore As Integer, ByVal CostoStandard As Double, ByVal DataModifica As Date, ByVal Ubicazioni As String, ByVal Peso As Double, ByVal Pdc As String, ByVal NoteArticolo As String, ByVal Gestione As Byte, ByVal Codcat As String, ByVal Scorta As Double, ByVal Ricarico As Double, ByVal NoteDescr As String, ByVal Stampa As Byte, ByVal StatoUso As Byte, ByVal CodBarre As String, ByVal PesoConf As Double, ByVal OrdMin As Double, ByVal PezziConf As Double, ByVal TempoAppr As Short, ByVal Um As String, ByVal Um1 As String, ByVal VoceCR As String, ByVal LivelloR As Double, ByVal DimX As Double, ByVal DimY As Double, ByVal DimZ As Double, ByVal Rit_Soggetto As Boolean, ByVal IdRaee As Integer, ByVal Marca As String, ByVal NoteHTML As String, ByVal DispoFisica As Double, ByVal DispoVirtuale As Double, ByVal Pubblica As Boolean, ByVal Vetrina As Boolean, ByVal PrezzoPromo As Double, ByVal EC_Preorder As Boolean, ByVal EC_PreorderData As Date, ByVal EC_EscludiDaFeed As Boolean, ByVal EC_SpedFissa As Boolean, ByVal EC_SpedSpese As Double, ByVal DataCreazione As Date) As Q_ArticoliRow
            Dim rowQ_ArticoliRow As Q_ArticoliRow = CType(Me.NewRow,Q_ArticoliRow)
            Dim columnValuesArray() As Object = New Object() {Codart, CodArt2, Descrizione, DescrizioneSuppl, Conversione, PrezzoStandard, Sconti, Codiva, IdFornitore, CostoStandard, DataModifica, Ubicazioni, Peso, Pdc, NoteArticolo, Gestione, Codcat, Scorta, Ricarico, NoteDescr, Stampa, StatoUso, CodBarre, PesoConf, OrdMin, PezziConf, TempoAppr, Um, Um1, VoceCR, LivelloR, DimX, DimY, DimZ, Rit_Soggetto, IdRaee, Marca, NoteHTML, DispoFisica, DispoVirtuale, Pubblica, Vetrina, PrezzoPromo, EC_Preorder, EC_PreorderData, EC_EscludiDaFeed, EC_SpedFissa, EC_SpedSpese, DataCreazione}
            rowQ_ArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ_ArticoliRow)
            Return rowQ_ArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodart(ByVal Codart As String) As Q_ArticoliRow
            Return CType(Me.Rows.Find(New Object() {Codart}),Q_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q_ArticoliDataTable = CType(MyBase.Clone,Q_ArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q_ArticoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodart = MyBase.Columns("Codart")
            Me.columnCodArt2 = MyBase.Columns("CodArt2")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnDescrizioneSuppl = MyBase.Columns("DescrizioneSuppl")
            Me.columnConversione = MyBase.Columns("Conversione")
            Me.columnPrezzoStandard = MyBase.Columns("PrezzoStandard")
            Me.columnSconti = MyBase.Columns("Sconti")
            Me.columnCodiva = MyBase.Columns("Codiva")
            Me.columnIdFornitore = MyBase.Columns("IdFornitore")
            Me.columnCostoStandard = MyBase.Columns("CostoStandard")
            Me.columnDataModifica = MyBase.Columns("DataModifica")
            Me.columnUbicazioni = MyBase.Columns("Ubicazioni")
            Me.columnPeso = MyBase.Columns("Peso")
            Me.columnPdc = MyBase.Columns("Pdc")
            Me.columnNoteArticolo = MyBase.Columns("NoteArticolo")
            Me.columnGestione = MyBase.Columns("Gestione")
            Me.columnCodcat = MyBase.Columns("Codcat")
            Me.columnScorta = MyBase.Columns("Scorta")
            Me.columnRicarico = MyBase.Columns("Ricarico")
            Me.columnNoteDescr = MyBase.Columns("NoteDescr")
            Me.columnStampa = MyBase.Columns("Stampa")
            Me.columnStatoUso = MyBase.Columns("StatoUso")
            Me.columnCodBarre = MyBase.Columns("CodBarre")
            Me.columnPesoConf = MyBase.Columns("PesoConf")
            Me.columnOrdMin = MyBase.Columns("OrdMin")
            Me.columnPezziConf = MyBase.Columns("PezziConf")
            Me.columnTempoAppr = MyBase.Columns("TempoAppr")
            Me.columnUm = MyBase.Columns("Um")
            Me.columnUm1 = MyBase.Columns("Um1")
            Me.columnVoceCR = MyBase.Columns("VoceCR")
            Me.columnLivelloR = MyBase.Columns("LivelloR")
            Me.columnDimX = MyBase.Columns("DimX")
            Me.columnDimY = MyBase.Columns("DimY")
            Me.columnDimZ = MyBase.Columns("DimZ")
            Me.columnRit_Soggetto = MyBase.Columns("Rit_Soggetto")
            Me.columnIdRaee = MyBase.Columns("IdRaee")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnNoteHTML = MyBase.Columns("NoteHTML")
            Me.columnDispoFisica = MyBase.Columns("DispoFisica")
            Me.columnDispoVirtuale = MyBase.Columns("DispoVirtuale")
            Me.columnPubblica = MyBase.Columns("Pubblica")
            Me.columnVetrina = MyBase.Columns("Vetrina")
            Me.columnPrezzoPromo = MyBase.Columns("PrezzoPromo")
            Me.columnEC_Preorder = MyBase.Columns("EC_Preorder")
            Me.columnEC_PreorderData = MyBase.Columns("EC_PreorderData")
            Me.columnEC_EscludiDaFeed = MyBase.Columns("EC_EscludiDaFeed")
            Me.columnEC_SpedFissa = MyBase.Columns("EC_SpedFissa")
            Me.columnEC_SpedSpese = MyBase.Columns("EC_SpedSpese")
            Me.columnDataCreazione = MyBase.Columns("DataCreazione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodart = New Global.System.Data.DataColumn("Codart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodart)
            Me.columnCodArt2 = New Global.System.Data.DataColumn("CodArt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArt2)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnDescrizioneSuppl = New Global.System.Data.DataColumn("DescrizioneSuppl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneSuppl)
            Me.columnConversione = New Global.System.Data.DataColumn("Conversione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConversione)
            Me.columnPrezzoStandard = New Global.System.Data.DataColumn("PrezzoStandard", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoStandard)
            Me.columnSconti = New Global.System.Data.DataColumn("Sconti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconti)
            Me.columnCodiva = New Global.System.Data.DataColumn("Codiva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiva)
            Me.columnIdFornitore = New Global.System.Data.DataColumn("IdFornitore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdFornitore)
            Me.columnCostoStandard = New Global.System.Data.DataColumn("CostoStandard", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoStandard)
            Me.columnDataModifica = New Global.System.Data.DataColumn("DataModifica", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataModifica)
            Me.columnUbicazioni = New Global.System.Data.DataColumn("Ubicazioni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicazioni)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnPdc = New Global.System.Data.DataColumn("Pdc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdc)
            Me.columnNoteArticolo = New Global.System.Data.DataColumn("NoteArticolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteArticolo)
            Me.columnGestione = New Global.System.Data.DataColumn("Gestione", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestione)
            Me.columnCodcat = New Global.System.Data.DataColumn("Codcat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodcat)
            Me.columnScorta = New Global.System.Data.DataColumn("Scorta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScorta)
            Me.columnRicarico = New Global.System.Data.DataColumn("Ricarico", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRicarico)
            Me.columnNoteDescr = New Global.System.Data.DataColumn("NoteDescr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteDescr)
            Me.columnStampa = New Global.System.Data.DataColumn("Stampa", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampa)
            Me.columnStatoUso = New Global.System.Data.DataColumn("StatoUso", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoUso)
            Me.columnCodBarre = New Global.System.Data.DataColumn("CodBarre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodBarre)
            Me.columnPesoConf = New Global.System.Data.DataColumn("PesoConf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoConf)
            Me.columnOrdMin = New Global.System.Data.DataColumn("OrdMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdMin)
            Me.columnPezziConf = New Global.System.Data.DataColumn("PezziConf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPezziConf)
            Me.columnTempoAppr = New Global.System.Data.DataColumn("TempoAppr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempoAppr)
            Me.columnUm = New Global.System.Data.DataColumn("Um", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUm)
            Me.columnUm1 = New Global.System.Data.DataColumn("Um1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUm1)
            Me.columnVoceCR = New Global.System.Data.DataColumn("VoceCR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoceCR)
            Me.columnLivelloR = New Global.System.Data.DataColumn("LivelloR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLivelloR)
            Me.columnDimX = New Global.System.Data.DataColumn("DimX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimX)
            Me.columnDimY = New Global.System.Data.DataColumn("DimY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimY)
            Me.columnDimZ = New Global.System.Data.DataColumn("DimZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimZ)
            Me.columnRit_Soggetto = New Global.System.Data.DataColumn("Rit_Soggetto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRit_Soggetto)
            Me.columnIdRaee = New Global.System.Data.DataColumn("IdRaee", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRaee)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnNoteHTML = New Global.System.Data.DataColumn("NoteHTML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteHTML)
            Me.columnDispoFisica = New Global.System.Data.DataColumn("DispoFisica", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispoFisica)
            Me.columnDispoVirtuale = New Global.System.Data.DataColumn("DispoVirtuale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDispoVirtuale)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodart}, true))
            Me.columnCodart.AllowDBNull = false
            Me.columnCodart.Unique = true
            Me.columnCodart.MaxLength = 50
            Me.columnCodArt2.MaxLength = 50
            Me.columnDescrizione.MaxLength = 50
            Me.columnDescrizioneSuppl.MaxLength = 50
            Me.columnPrezzoStandard.AllowDBNull = false
            Me.columnSconti.MaxLength = 20
            Me.columnCodiva.MaxLength = 4
            Me.columnCostoStandard.AllowDBNull = false
            Me.columnUbicazioni.MaxLength = 20
            Me.columnPdc.MaxLength = 10
            Me.columnNoteArticolo.MaxLength = 2147483647
            Me.columnCodcat.MaxLength = 8
            Me.columnNoteDescr.MaxLength = 2147483647
            Me.columnStatoUso.AllowDBNull = false
            Me.columnCodBarre.MaxLength = 50
            Me.columnUm.MaxLength = 2
            Me.columnUm1.MaxLength = 2
            Me.columnVoceCR.MaxLength = 15
            Me.columnRit_Soggetto.AllowDBNull = false
            Me.columnMarca.MaxLength = 10
            Me.columnNoteHTML.MaxLength = 2147483647
            Me.columnDispoFisica.ReadOnly = true
            Me.columnDispoVirtuale.ReadOnly = true
            Me.columnPubblica.AllowDBNull = false
            Me.columnVetrina.AllowDBNull = false
            Me.columnPrezzoPromo.ReadOnly = true
            Me.columnEC_Preorder.AllowDBNull = false
            Me.columnEC_EscludiDaFeed.AllowDBNull = false
            Me.columnEC_SpedFissa.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewQ_ArticoliRow() As Q_ArticoliRow
            Return CType(Me.NewRow,Q_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q_ArticoliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q_ArticoliRowChanged(Me, New Q_ArticoliRowChangeEvent(CType(e.Row,Q_ArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q_ArticoliRowChanging(Me, New Q_ArticoliRowChangeEvent(CType(e.Row,Q_ArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q_ArticoliRowDeleted(Me, New Q_ArticoliRowChangeEvent(CType(e.Row,Q_ArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q_ArticoliRowDeleting(Me, New Q_ArticoliRowChangeEvent(CType(e.Row,Q_ArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQ_ArticoliRow(ByVal row As Q_ArticoliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WelsavioEntDataSet = New WelsavioEntDataSet()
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
            attribute2.FixedValue = "Q_ArticoliDataTable"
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
    Partial Public Class Q_CategorieDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_CategorieRow)
        
        Private columnCodCat As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q_Categorie"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q_CategorieRow
            Get
                Return CType(Me.Rows(index),Q_CategorieRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_CategorieRowChanging As Q_CategorieRowChangeEventHandler
        
    End Class
    
End Class
