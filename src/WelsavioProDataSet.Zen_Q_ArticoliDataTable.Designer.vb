Option Strict Off
Option Explicit On

Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Zen_Q_ArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of Zen_Q_ArticoliRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Zen_Q_ArticoliDataTable = CType(MyBase.Clone,Zen_Q_ArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Zen_Q_ArticoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnListinoPubblico = MyBase.Columns("ListinoPubblico")
            Me.columnListino1 = MyBase.Columns("Listino1")
            Me.columnCodart = MyBase.Columns("Codart")
            Me.columnCodArt2 = MyBase.Columns("CodArt2")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnDescr_Suppl = MyBase.Columns("Descr Suppl")
            Me.columnConversione = MyBase.Columns("Conversione")
            Me.columnPrezzo_vendita = MyBase.Columns("Prezzo vendita")
            Me.columnScArt1 = MyBase.Columns("ScArt1")
            Me.columnScArt2 = MyBase.Columns("ScArt2")
            Me.columnCodiva = MyBase.Columns("Codiva")
            Me.columnFornAb = MyBase.Columns("FornAb")
            Me.columnCosto_acquisto = MyBase.Columns("Costo acquisto")
            Me.columnData_acquisto = MyBase.Columns("Data acquisto")
            Me.columnUbicazioni = MyBase.Columns("Ubicazioni")
            Me.columnPeso = MyBase.Columns("Peso")
            Me.columnPdc = MyBase.Columns("Pdc")
            Me.columnNote_Art = MyBase.Columns("Note Art")
            Me.columnGestione = MyBase.Columns("Gestione")
            Me.columnCodcat = MyBase.Columns("Codcat")
            Me.columnScorta = MyBase.Columns("Scorta")
            Me.columnRicarico = MyBase.Columns("Ricarico")
            Me.columnNoteDescr = MyBase.Columns("NoteDescr")
            Me.columnStampa = MyBase.Columns("Stampa")
            Me.columnStatoUso = MyBase.Columns("StatoUso")
            Me.columnCodBarre = MyBase.Columns("CodBarre")
            Me.columnTipoImb = MyBase.Columns("TipoImb")
            Me.columnTipoConf = MyBase.Columns("TipoConf")
            Me.columnPesoConf = MyBase.Columns("PesoConf")
            Me.columnOrdMin = MyBase.Columns("OrdMin")
            Me.columnPezziConf = MyBase.Columns("PezziConf")
            Me.columnPezziImb = MyBase.Columns("PezziImb")
            Me.columnTempoAppr = MyBase.Columns("TempoAppr")
            Me.columnUm = MyBase.Columns("Um")
            Me.columnUm1 = MyBase.Columns("Um1")
            Me.columnVini_NC = MyBase.Columns("Vini_NC")
            Me.columnVini_Capacità = MyBase.Columns("Vini_Capacità")
            Me.columnVini_Cod_Sfuso = MyBase.Columns("Vini_Cod_Sfuso")
            Me.columnCdiC = MyBase.Columns("CdiC")
            Me.columnLibero1 = MyBase.Columns("Libero1")
            Me.columnLibero2 = MyBase.Columns("Libero2")
            Me.columnLibero3 = MyBase.Columns("Libero3")
            Me.columnLibero4 = MyBase.Columns("Libero4")
            Me.columnLibero5 = MyBase.Columns("Libero5")
            Me.columnLibero6 = MyBase.Columns("Libero6")
            Me.columnCLavoroEst = MyBase.Columns("CLavoroEst")
            Me.columnScArt3 = MyBase.Columns("ScArt3")
            Me.columnScArt4 = MyBase.Columns("ScArt4")
            Me.columnVocediC = MyBase.Columns("VocediC")
            Me.columnLivelloR = MyBase.Columns("LivelloR")
            Me.columnLottoEco = MyBase.Columns("LottoEco")
            Me.columnConsumoAnnuo = MyBase.Columns("ConsumoAnnuo")
            Me.columnCostoImmag = MyBase.Columns("CostoImmag")
            Me.columnCostoOrdine = MyBase.Columns("CostoOrdine")
            Me.columnAltezza = MyBase.Columns("Altezza")
            Me.columnLarghezza = MyBase.Columns("Larghezza")
            Me.columnProfondità = MyBase.Columns("Profondità")
            Me.columnSoggettoRi = MyBase.Columns("SoggettoRi")
            Me.columnCod_RAEE = MyBase.Columns("Cod_RAEE")
            Me.columnScortaMax = MyBase.Columns("ScortaMax")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnIdUtenteIns = MyBase.Columns("IdUtenteIns")
            Me.columnCodStat = MyBase.Columns("CodStat")
            Me.columnPesoLordo = MyBase.Columns("PesoLordo")
            Me.columnNote_Art2 = MyBase.Columns("Note Art2")
            Me.columnAvvert = MyBase.Columns("Avvert")
            Me.columnNoteHTML = MyBase.Columns("NoteHTML")
            Me.columnPrezzoPubblico = MyBase.Columns("PrezzoPubblico")
            Me.columnPrezziListini = MyBase.Columns("PrezziListini")
            Me.columnGiacenza = MyBase.Columns("Giacenza")
            Me.columnQtaMinOrdine = MyBase.Columns("QtaMinOrdine")
            Me.columnPubblica = MyBase.Columns("Pubblica")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnListinoPubblico = New Global.System.Data.DataColumn("ListinoPubblico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListinoPubblico)
            Me.columnListino1 = New Global.System.Data.DataColumn("Listino1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListino1)
            Me.columnCodart = New Global.System.Data.DataColumn("Codart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodart)
            Me.columnCodArt2 = New Global.System.Data.DataColumn("CodArt2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArt2)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnDescr_Suppl = New Global.System.Data.DataColumn("Descr Suppl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescr_Suppl)
            Me.columnConversione = New Global.System.Data.DataColumn("Conversione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConversione)
            Me.columnPrezzo_vendita = New Global.System.Data.DataColumn("Prezzo vendita", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzo_vendita)
            Me.columnScArt1 = New Global.System.Data.DataColumn("ScArt1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScArt1)
            Me.columnScArt2 = New Global.System.Data.DataColumn("ScArt2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScArt2)
            Me.columnCodiva = New Global.System.Data.DataColumn("Codiva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiva)
            Me.columnFornAb = New Global.System.Data.DataColumn("FornAb", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFornAb)
            Me.columnCosto_acquisto = New Global.System.Data.DataColumn("Costo acquisto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto_acquisto)
            Me.columnData_acquisto = New Global.System.Data.DataColumn("Data acquisto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_acquisto)
            Me.columnUbicazioni = New Global.System.Data.DataColumn("Ubicazioni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUbicazioni)
            Me.columnPeso = New Global.System.Data.DataColumn("Peso", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeso)
            Me.columnPdc = New Global.System.Data.DataColumn("Pdc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdc)
            Me.columnNote_Art = New Global.System.Data.DataColumn("Note Art", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote_Art)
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
            Me.columnTipoImb = New Global.System.Data.DataColumn("TipoImb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoImb)
            Me.columnTipoConf = New Global.System.Data.DataColumn("TipoConf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoConf)
            Me.columnPesoConf = New Global.System.Data.DataColumn("PesoConf", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoConf)
            Me.columnOrdMin = New Global.System.Data.DataColumn("OrdMin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdMin)
            Me.columnPezziConf = New Global.System.Data.DataColumn("PezziConf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPezziConf)
            Me.columnPezziImb = New Global.System.Data.DataColumn("PezziImb", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPezziImb)
            Me.columnTempoAppr = New Global.System.Data.DataColumn("TempoAppr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempoAppr)
            Me.columnUm = New Global.System.Data.DataColumn("Um", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUm)
            Me.columnUm1 = New Global.System.Data.DataColumn("Um1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUm1)
            Me.columnVini_NC = New Global.System.Data.DataColumn("Vini_NC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVini_NC)
            Me.columnVini_Capacità = New Global.System.Data.DataColumn("Vini_Capacità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVini_Capacità)
            Me.columnVini_Cod_Sfuso = New Global.System.Data.DataColumn("Vini_Cod_Sfuso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVini_Cod_Sfuso)
            Me.columnCdiC = New Global.System.Data.DataColumn("CdiC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCdiC)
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
            Me.columnCLavoroEst = New Global.System.Data.DataColumn("CLavoroEst", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLavoroEst)
            Me.columnScArt3 = New Global.System.Data.DataColumn("ScArt3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScArt3)
            Me.columnScArt4 = New Global.System.Data.DataColumn("ScArt4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScArt4)
            Me.columnVocediC = New Global.System.Data.DataColumn("VocediC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVocediC)
            Me.columnLivelloR = New Global.System.Data.DataColumn("LivelloR", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLivelloR)
            Me.columnLottoEco = New Global.System.Data.DataColumn("LottoEco", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLottoEco)
            Me.columnConsumoAnnuo = New Global.System.Data.DataColumn("ConsumoAnnuo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumoAnnuo)
            Me.columnCostoImmag = New Global.System.Data.DataColumn("CostoImmag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoImmag)
            Me.columnCostoOrdine = New Global.System.Data.DataColumn("CostoOrdine", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoOrdine)
            Me.columnAltezza = New Global.System.Data.DataColumn("Altezza", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltezza)
            Me.columnLarghezza = New Global.System.Data.DataColumn("Larghezza", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLarghezza)
            Me.columnProfondità = New Global.System.Data.DataColumn("Profondità", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfondità)
            Me.columnSoggettoRi = New Global.System.Data.DataColumn("SoggettoRi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoggettoRi)
            Me.columnCod_RAEE = New Global.System.Data.DataColumn("Cod_RAEE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_RAEE)
            Me.columnScortaMax = New Global.System.Data.DataColumn("ScortaMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScortaMax)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnIdUtenteIns = New Global.System.Data.DataColumn("IdUtenteIns", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdUtenteIns)
            Me.columnCodStat = New Global.System.Data.DataColumn("CodStat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodStat)
            Me.columnPesoLordo = New Global.System.Data.DataColumn("PesoLordo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPesoLordo)
            Me.columnNote_Art2 = New Global.System.Data.DataColumn("Note Art2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote_Art2)
            Me.columnAvvert = New Global.System.Data.DataColumn("Avvert", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvvert)
            Me.columnNoteHTML = New Global.System.Data.DataColumn("NoteHTML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteHTML)
            Me.columnPrezzoPubblico = New Global.System.Data.DataColumn("PrezzoPubblico", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezzoPubblico)
            Me.columnPrezziListini = New Global.System.Data.DataColumn("PrezziListini", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezziListini)
            Me.columnGiacenza = New Global.System.Data.DataColumn("Giacenza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiacenza)
            Me.columnQtaMinOrdine = New Global.System.Data.DataColumn("QtaMinOrdine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtaMinOrdine)
            Me.columnPubblica = New Global.System.Data.DataColumn("Pubblica", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPubblica)
            Me.columnListinoPubblico.ReadOnly = true
            Me.columnListinoPubblico.MaxLength = 255
            Me.columnListino1.ReadOnly = true
            Me.columnListino1.MaxLength = 255
            Me.columnCodart.MaxLength = 50
            Me.columnCodArt2.MaxLength = 50
            Me.columnDescrizione.MaxLength = 255
            Me.columnDescr_Suppl.MaxLength = 255
            Me.columnCodiva.MaxLength = 4
            Me.columnUbicazioni.MaxLength = 20
            Me.columnPdc.MaxLength = 8
            Me.columnNote_Art.MaxLength = 536870910
            Me.columnCodcat.MaxLength = 8
            Me.columnNoteDescr.MaxLength = 536870910
            Me.columnCodBarre.MaxLength = 50
            Me.columnTipoImb.MaxLength = 4
            Me.columnTipoConf.MaxLength = 4
            Me.columnUm.MaxLength = 4
            Me.columnUm1.MaxLength = 4
            Me.columnVini_NC.MaxLength = 15
            Me.columnVini_Cod_Sfuso.MaxLength = 16
            Me.columnCdiC.MaxLength = 8
            Me.columnLibero1.MaxLength = 50
            Me.columnLibero2.MaxLength = 50
            Me.columnVocediC.MaxLength = 4
            Me.columnCod_RAEE.MaxLength = 4
            Me.columnMarca.MaxLength = 4
            Me.columnCodStat.MaxLength = 12
            Me.columnNote_Art2.MaxLength = 536870910
            Me.columnAvvert.MaxLength = 80
            Me.columnNoteHTML.MaxLength = 536870910
            Me.columnPrezzoPubblico.ReadOnly = true
            Me.columnPrezziListini.MaxLength = 50
            Me.columnGiacenza.ReadOnly = true
            Me.columnQtaMinOrdine.ReadOnly = true
            Me.columnPubblica.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Zen_Q_ArticoliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Zen_Q_ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Zen_Q_ArticoliRowChangedEvent) Is Nothing) Then
                RaiseEvent Zen_Q_ArticoliRowChanged(Me, New Zen_Q_ArticoliRowChangeEvent(CType(e.Row,Zen_Q_ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Zen_Q_ArticoliRowChangingEvent) Is Nothing) Then
                RaiseEvent Zen_Q_ArticoliRowChanging(Me, New Zen_Q_ArticoliRowChangeEvent(CType(e.Row,Zen_Q_ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Zen_Q_ArticoliRowDeletedEvent) Is Nothing) Then
                RaiseEvent Zen_Q_ArticoliRowDeleted(Me, New Zen_Q_ArticoliRowChangeEvent(CType(e.Row,Zen_Q_ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Zen_Q_ArticoliRowDeletingEvent) Is Nothing) Then
                RaiseEvent Zen_Q_ArticoliRowDeleting(Me, New Zen_Q_ArticoliRowChangeEvent(CType(e.Row,Zen_Q_ArticoliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As WelsavioProDataSet = New WelsavioProDataSet()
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
            attribute2.FixedValue = "Zen_Q_ArticoliDataTable"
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
