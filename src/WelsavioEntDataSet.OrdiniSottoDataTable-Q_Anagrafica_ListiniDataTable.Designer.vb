Option Strict Off
Option Explicit On

Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniSottoDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdiniSottoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIdSottoOrd = MyBase.Columns("IdSottoOrd")
            Me.columnIdOrd = MyBase.Columns("IdOrd")
            Me.columnNRiga = MyBase.Columns("NRiga")
            Me.columnCodart = MyBase.Columns("Codart")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnQuantità = MyBase.Columns("Quantità")
            Me.columnPrezzo = MyBase.Columns("Prezzo")
            Me.columnUm = MyBase.Columns("Um")
            Me.columnCodIva = MyBase.Columns("CodIva")
            Me.columnPdc = MyBase.Columns("Pdc")
            Me.columnSconti = MyBase.Columns("Sconti")
            Me.columnConsegna = MyBase.Columns("Consegna")
            Me.columnMovimento = MyBase.Columns("Movimento")
            Me.columnQtàEvasa = MyBase.Columns("QtàEvasa")
            Me.columnSaldato = MyBase.Columns("Saldato")
            Me.columnTotriga = MyBase.Columns("Totriga")
            Me.columnProvv = MyBase.Columns("Provv")
            Me.columnList = MyBase.Columns("List")
            Me.columnNoteDescr = MyBase.Columns("NoteDescr")
            Me.columnCodcat = MyBase.Columns("Codcat")
            Me.columnTratt = MyBase.Columns("Tratt")
            Me.columnSped = MyBase.Columns("Sped")
            Me.columnLibero1 = MyBase.Columns("Libero1")
            Me.columnLibero2 = MyBase.Columns("Libero2")
            Me.columnLibero3 = MyBase.Columns("Libero3")
            Me.columnLibero4 = MyBase.Columns("Libero4")
            Me.columnLibero5 = MyBase.Columns("Libero5")
            Me.columnLibero6 = MyBase.Columns("Libero6")
            Me.columnQDaEv = MyBase.Columns("QDaEv")
            Me.columnASaldo = MyBase.Columns("ASaldo")
            Me.columnTipoImporto = MyBase.Columns("TipoImporto")
            Me.columnIdPacchetto = MyBase.Columns("IdPacchetto")
            Me.columnCausRiga = MyBase.Columns("CausRiga")
            Me.columnOrigineSconti = MyBase.Columns("OrigineSconti")
            Me.columnIdRigaPadre = MyBase.Columns("IdRigaPadre")
            Me.columnRagg = MyBase.Columns("Ragg")
            Me.columnSaltoPagina = MyBase.Columns("SaltoPagina")
            Me.columnProvvImporto = MyBase.Columns("ProvvImporto")
            Me.columnProvvSub = MyBase.Columns("ProvvSub")
            Me.columnProvvImportoSub = MyBase.Columns("ProvvImportoSub")
            Me.columnIdCalamaioSotto = MyBase.Columns("IdCalamaioSotto")
            Me.columnIdCommessa = MyBase.Columns("IdCommessa")
            Me.columnIdCommessaSottoImp = MyBase.Columns("IdCommessaSottoImp")
            Me.columnIdCommessaSottoOrd = MyBase.Columns("IdCommessaSottoOrd")
            Me.columnQtàInProd = MyBase.Columns("QtàInProd")
            Me.columnQtàProdotta = MyBase.Columns("QtàProdotta")
            Me.columnSeqLancioProd = MyBase.Columns("SeqLancioProd")
            Me.columnRifNCommessa = MyBase.Columns("RifNCommessa")
            Me.columnRifAnnoCommessa = MyBase.Columns("RifAnnoCommessa")
            Me.columnRifAltroCommessa = MyBase.Columns("RifAltroCommessa")
            Me.columnIdSottoOrd_Coll = MyBase.Columns("IdSottoOrd_Coll")
            Me.columnIdSottoOrd_Paron = MyBase.Columns("IdSottoOrd_Paron")
            Me.columnDimX = MyBase.Columns("DimX")
            Me.columnDimY = MyBase.Columns("DimY")
            Me.columnDimZ = MyBase.Columns("DimZ")
            Me.columnIdCommessaSottoOrdLav = MyBase.Columns("IdCommessaSottoOrdLav")
            Me.columnCodDog = MyBase.Columns("CodDog")
            Me.columnRAEE = MyBase.Columns("RAEE")
            Me.columnConsegnaConf = MyBase.Columns("ConsegnaConf")
            Me.columnStatoOrdine = MyBase.Columns("StatoOrdine")
            Me.columnCostoStandard = MyBase.Columns("CostoStandard")
            Me.columnScontiCosto = MyBase.Columns("ScontiCosto")
            Me.columnIdCommessaSottoPrev = MyBase.Columns("IdCommessaSottoPrev")
            Me.columnIdAnagRif = MyBase.Columns("IdAnagRif")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIdSottoOrd = New Global.System.Data.DataColumn("IdSottoOrd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSottoOrd)
            Me.columnIdOrd = New Global.System.Data.DataColumn("IdOrd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdOrd)
            Me.columnNRiga = New Global.System.Data.DataColumn("NRiga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNRiga)
            Me.columnCodart = New Global.System.Data.DataColumn("Codart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodart)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnQuantità = New Global.System.Data.DataColumn("Quantità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantità)
            Me.columnPrezzo = New Global.System.Data.DataColumn("Prezzo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo)
            Me.columnUm = New Global.System.Data.DataColumn("Um", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUm)
            Me.columnCodIva = New Global.System.Data.DataColumn("CodIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodIva)
            Me.columnPdc = New Global.System.Data.DataColumn("Pdc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdc)
            Me.columnSconti = New Global.System.Data.DataColumn("Sconti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconti)
            Me.columnConsegna = New Global.System.Data.DataColumn("Consegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsegna)
            Me.columnMovimento = New Global.System.Data.DataColumn("Movimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovimento)
            Me.columnQtàEvasa = New Global.System.Data.DataColumn("QtàEvasa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtàEvasa)
            Me.columnSaldato = New Global.System.Data.DataColumn("Saldato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldato)
            Me.columnTotriga = New Global.System.Data.DataColumn("Totriga", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotriga)
            Me.columnProvv = New Global.System.Data.DataColumn("Provv", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvv)
            Me.columnList = New Global.System.Data.DataColumn("List", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnList)
            Me.columnNoteDescr = New Global.System.Data.DataColumn("NoteDescr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteDescr)
            Me.columnCodcat = New Global.System.Data.DataColumn("Codcat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodcat)
            Me.columnTratt = New Global.System.Data.DataColumn("Tratt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTratt)
            Me.columnSped = New Global.System.Data.DataColumn("Sped", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSped)
            Me.columnLibero1 = New Global.System.Data.DataColumn("Libero1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero1)
            Me.columnLibero2 = New Global.System.Data.DataColumn("Libero2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero2)
            Me.columnLibero3 = New Global.System.Data.DataColumn("Libero3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero3)
            Me.columnLibero4 = New Global.System.Data.DataColumn("Libero4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero4)
            Me.columnLibero5 = New Global.System.Data.DataColumn("Libero5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero5)
            Me.columnLibero6 = New Global.System.Data.DataColumn("Libero6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibero6)
            Me.columnQDaEv = New Global.System.Data.DataColumn("QDaEv", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQDaEv)
            Me.columnASaldo = New Global.System.Data.DataColumn("ASaldo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASaldo)
            Me.columnTipoImporto = New Global.System.Data.DataColumn("TipoImporto", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoImporto)
            Me.columnIdPacchetto = New Global.System.Data.DataColumn("IdPacchetto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPacchetto)
            Me.columnCausRiga = New Global.System.Data.DataColumn("CausRiga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausRiga)
            Me.columnOrigineSconti = New Global.System.Data.DataColumn("OrigineSconti", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigineSconti)
            Me.columnIdRigaPadre = New Global.System.Data.DataColumn("IdRigaPadre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdRigaPadre)
            Me.columnRagg = New Global.System.Data.DataColumn("Ragg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagg)
            Me.columnSaltoPagina = New Global.System.Data.DataColumn("SaltoPagina", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaltoPagina)
            Me.columnProvvImporto = New Global.System.Data.DataColumn("ProvvImporto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvImporto)
            Me.columnProvvSub = New Global.System.Data.DataColumn("ProvvSub", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvSub)
            Me.columnProvvImportoSub = New Global.System.Data.DataColumn("ProvvImportoSub", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvImportoSub)
            Me.columnIdCalamaioSotto = New Global.System.Data.DataColumn("IdCalamaioSotto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCalamaioSotto)
            Me.columnIdCommessa = New Global.System.Data.DataColumn("IdCommessa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCommessa)
            Me.columnIdCommessaSottoImp = New Global.System.Data.DataColumn("IdCommessaSottoImp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCommessaSottoImp)
            Me.columnIdCommessaSottoOrd = New Global.System.Data.DataColumn("IdCommessaSottoOrd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCommessaSottoOrd)
            Me.columnQtàInProd = New Global.System.Data.DataColumn("QtàInProd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtàInProd)
            Me.columnQtàProdotta = New Global.System.Data.DataColumn("QtàProdotta", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtàProdotta)
            Me.columnSeqLancioProd = New Global.System.Data.DataColumn("SeqLancioProd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeqLancioProd)
            Me.columnRifNCommessa = New Global.System.Data.DataColumn("RifNCommessa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifNCommessa)
            Me.columnRifAnnoCommessa = New Global.System.Data.DataColumn("RifAnnoCommessa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifAnnoCommessa)
            Me.columnRifAltroCommessa = New Global.System.Data.DataColumn("RifAltroCommessa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifAltroCommessa)
            Me.columnIdSottoOrd_Coll = New Global.System.Data.DataColumn("IdSottoOrd_Coll", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSottoOrd_Coll)
            Me.columnIdSottoOrd_Paron = New Global.System.Data.DataColumn("IdSottoOrd_Paron", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSottoOrd_Paron)
            Me.columnDimX = New Global.System.Data.DataColumn("DimX", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimX)
            Me.columnDimY = New Global.System.Data.DataColumn("DimY", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimY)
            Me.columnDimZ = New Global.System.Data.DataColumn("DimZ", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDimZ)
            Me.columnIdCommessaSottoOrdLav = New Global.System.Data.DataColumn("IdCommessaSottoOrdLav", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCommessaSottoOrdLav)
            Me.columnCodDog = New Global.System.Data.DataColumn("CodDog", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodDog)
            Me.columnRAEE = New Global.System.Data.DataColumn("RAEE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAEE)
            Me.columnConsegnaConf = New Global.System.Data.DataColumn("ConsegnaConf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsegnaConf)
            Me.columnStatoOrdine = New Global.System.Data.DataColumn("StatoOrdine", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatoOrdine)
            Me.columnCostoStandard = New Global.System.Data.DataColumn("CostoStandard", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoStandard)
            Me.columnScontiCosto = New Global.System.Data.DataColumn("ScontiCosto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontiCosto)
            Me.columnIdCommessaSottoPrev = New Global.System.Data.DataColumn("IdCommessaSottoPrev", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCommessaSottoPrev)
            Me.columnIdAnagRif = New Global.System.Data.DataColumn("IdAnagRif", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnagRif)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdSottoOrd}, true))
            Me.columnIdSottoOrd.AutoIncrement = true
            Me.columnIdSottoOrd.AutoIncrementSeed = -1
            Me.columnIdSottoOrd.AutoIncrementStep = -1
            Me.columnIdSottoOrd.AllowDBNull = false
            Me.columnIdSottoOrd.ReadOnly = true
            Me.columnIdSottoOrd.Unique = true
            Me.columnIdOrd.AllowDBNull = false
            Me.columnNRiga.AllowDBNull = false
            Me.columnCodart.MaxLength = 50
            Me.columnDescrizione.MaxLength = 50
            Me.columnPrezzo.AllowDBNull = false
            Me.columnUm.MaxLength = 2
            Me.columnCodIva.MaxLength = 4
            Me.columnPdc.MaxLength = 10
            Me.columnSconti.MaxLength = 20
            Me.columnMovimento.MaxLength = 1
            Me.columnSaldato.AllowDBNull = false
            Me.columnList.MaxLength = 4
            Me.columnNoteDescr.MaxLength = 1073741823
            Me.columnCodcat.MaxLength = 8
            Me.columnLibero1.MaxLength = 50
            Me.columnLibero2.MaxLength = 50
            Me.columnCausRiga.AllowDBNull = false
            Me.columnCausRiga.MaxLength = 2
            Me.columnOrigineSconti.AllowDBNull = false
            Me.columnRagg.MaxLength = 4
            Me.columnSaltoPagina.AllowDBNull = false
            Me.columnQtàInProd.AllowDBNull = false
            Me.columnQtàProdotta.AllowDBNull = false
            Me.columnRifAltroCommessa.MaxLength = 8
            Me.columnCodDog.MaxLength = 20
            Me.columnRAEE.AllowDBNull = false
            Me.columnStatoOrdine.ReadOnly = true
            Me.columnCostoStandard.AllowDBNull = false
            Me.columnScontiCosto.AllowDBNull = false
            Me.columnScontiCosto.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewOrdiniSottoRow() As OrdiniSottoRow
            Return CType(Me.NewRow,OrdiniSottoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OrdiniSottoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OrdiniSottoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.OrdiniSottoRowChangedEvent) Is Nothing) Then
                RaiseEvent OrdiniSottoRowChanged(Me, New OrdiniSottoRowChangeEvent(CType(e.Row,OrdiniSottoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.OrdiniSottoRowChangingEvent) Is Nothing) Then
                RaiseEvent OrdiniSottoRowChanging(Me, New OrdiniSottoRowChangeEvent(CType(e.Row,OrdiniSottoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.OrdiniSottoRowDeletedEvent) Is Nothing) Then
                RaiseEvent OrdiniSottoRowDeleted(Me, New OrdiniSottoRowChangeEvent(CType(e.Row,OrdiniSottoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.OrdiniSottoRowDeletingEvent) Is Nothing) Then
                RaiseEvent OrdiniSottoRowDeleting(Me, New OrdiniSottoRowChangeEvent(CType(e.Row,OrdiniSottoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveOrdiniSottoRow(ByVal row As OrdiniSottoRow)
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
            attribute2.FixedValue = "OrdiniSottoDataTable"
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
    Partial Public Class Q_Anagrafica_ListiniDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_Anagrafica_ListiniRow)
        
        Private columnIdListino As Global.System.Data.DataColumn
        
        Private columnListino As Global.System.Data.DataColumn
        
        Private columnCodArt As Global.System.Data.DataColumn
        
        Private columnIdAnag As Global.System.Data.DataColumn
        
        Private columnPrezzo As Global.System.Data.DataColumn
        
        Private columnSconti As Global.System.Data.DataColumn
        
        Private columnDataModifica As Global.System.Data.DataColumn
        
        Private columnQtaMin As Global.System.Data.DataColumn
        
        Private columnQtaMax As Global.System.Data.DataColumn
        
        Private columnUm As Global.System.Data.DataColumn
        
        Private columnUtenteModifica As Global.System.Data.DataColumn
        
        Private columnValidoDal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q_Anagrafica_Listini"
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
        Public ReadOnly Property IdListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdListino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListino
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
        Public ReadOnly Property DataModificaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataModifica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QtaMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtaMin
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_Anagrafica_ListiniRowChanging As Q_Anagrafica_ListiniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_Anagrafica_ListiniRowChanged As Q_Anagrafica_ListiniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_Anagrafica_ListiniRowDeleting As Q_Anagrafica_ListiniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Q_Anagrafica_ListiniRowDeleted As Q_Anagrafica_ListiniRowChangeEventHandler
        
    End Class
    
End Class
