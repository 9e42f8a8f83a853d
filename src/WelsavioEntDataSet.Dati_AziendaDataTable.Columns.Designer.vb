Option Strict Off
Option Explicit On

Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Dati_AziendaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Dati_AziendaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CausMagRimesseOrdiniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausMagRimesseOrdini
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AvvisoSpesePortoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvvisoSpesePorto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VideoTrendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVideoTrend
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BloccoDocSottoGiacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloccoDocSottoGiac
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BloccoDocSottoMargColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloccoDocSottoMarg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MargineMinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargineMinimo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BloccoDocFuoriFidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloccoDocFuoriFido
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoCodartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCodart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FormatCodartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormatCodart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PercorsoEsportazioneDocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercorsoEsportazioneDocumenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EvadiGruppoUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvadiGruppoUnico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMTPPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMTPPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMTPSslColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMTPSsl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMTPReadReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMTPReadReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMTPDeliveryReceiptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMTPDeliveryReceipt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SalvaFiltriArticoliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalvaFiltriArticoli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TopComboArticoliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTopComboArticoli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrirelixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrirelix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EvadiCodPagOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvadiCodPagOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DecimaliUnitariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimaliUnitari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DecimaliTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimaliTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BloccaPrezziLSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloccaPrezziLS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RevisioniAnagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevisioniAnag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrezziPerDataConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrezziPerDataConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StoricoListiniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoricoListini
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAgente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DocNoErroriNumerazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNoErroriNumerazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Dati_AziendaRow
            Get
                Return CType(Me.Rows(index),Dati_AziendaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Dati_AziendaRowChanging As Dati_AziendaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Dati_AziendaRowChanged As Dati_AziendaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Dati_AziendaRowDeleting As Dati_AziendaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Dati_AziendaRowDeleted As Dati_AziendaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDati_AziendaRow(ByVal row As Dati_AziendaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDati_AziendaRow( _
                    ByVal RagioneSociale As String,  _
                    ByVal RagioneSociale2 As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal CAP As String,  _
                    ByVal Località As String,  _
                    ByVal Prov As String,  _
                    ByVal CodStato As String,  _
                    ByVal NumeroTelefono As String,  _
                    ByVal NumeroFax As String,  _
                    ByVal PartitaIva As String,  _
                    ByVal CodiceFiscale As String,  _
                    ByVal CodiceSia As String,  _
                    ByVal REA As String,  _
                    ByVal URL As String,  _
                    ByVal Email As String,  _
                    ByVal Iva As Byte,  _
                    ByVal Oggetto As String,  _
                    ByVal VersioneDati As Integer,  _
                    ByVal B_Lotti As Boolean,  _
                    ByVal B_SottoScorta As Boolean,  _
                    ByVal B_SottoGiacenza As Boolean,  _
                    ByVal B_SottoDisponibilità As Boolean,  _
                    ByVal VersioneXsql As String,  _
                    ByVal DialogoListino As Boolean,  _
                    ByVal DataUs As Date,  _
                    ByVal DataInizioAttività As Date,  _
                    ByVal TipoEvasione As Byte,  _
                    ByVal MassivoReport As String,  _
                    ByVal DocSpeseIncassoCI As String,  _
                    ByVal DocSpeseBolliCI As String,  _
                    ByVal DocSpeseTrasportoCI As String,  _
                    ByVal DocSpeseIncassoPdc As String,  _
                    ByVal DocSpeseBolliPdc As String,  _
                    ByVal DocSpeseTrasportoPdc As String,  _
                    ByVal Pdc3 As Boolean,  _
                    ByVal DocCantieri As Byte,  _
                    ByVal NoComboArticoli As Boolean,  _
                    ByVal UsaArcDoc As Boolean,  _
                    ByVal SMTPServer As String,  _
                    ByVal SMTPAuthentication As Boolean,  _
                    ByVal SMTPUserName As String,  _
                    ByVal SMTPPassword As String,  _
                    ByVal SenderAddress As String,  _
                    ByVal SenderName As String,  _
                    ByVal DocSpeseIncassoAccorpa As Boolean,  _
                    ByVal Nserie As String,  _
                    ByVal PFisica As Boolean,  _
                    ByVal Cognome As String,  _
                    ByVal Nome As String,  _
                    ByVal Sesso As String,  _
                    ByVal DataNascita As Date,  _
                    ByVal ComuneNascita As String,  _
                    ByVal ProvinciaNascita As String,  _
                    ByVal UsaContAnalitica As Boolean,  _
                    ByVal PercorsoModelli As String,  _
                    ByVal parentArticoliRowByFK_Dati_Azienda_T0_Articoli As ArticoliRow,  _
                    ByVal InizioEsercizioContabile As Date,  _
                    ByVal TipoDocAutofattura As String,  _
                    ByVal DataInizioGestionale As Date,  _
                    ByVal Zendaren As Boolean,  _
                    ByVal TipoCodAnag As Byte,  _
                    ByVal FormatCodAnag As String,  _
                    ByVal CodiceRI As String,  _
                    ByVal CapitaleSociale As Decimal,  _
                    ByVal CapitaleSocialeIV As Decimal,  _
                    ByVal UffIVA As String,  _
                    ByVal TipoCodAnagForn As Byte,  _
                    ByVal FormatCodAnagForn As String,  _
                    ByVal MantieniTipoDoc As Boolean,  _
                    ByVal MantieniTipoOrd As Boolean,  _
                    ByVal Garveren As Boolean,  _
                    ByVal GiorniMax As Integer,  _
                    ByVal PercorsoImmagini As String,  _
                    ByVal PortoAddebitoSpese As String,  _
                    ByVal CausMagRimesseOrdini As String,  _
                    ByVal AvvisoSpesePorto As Boolean,  _
                    ByVal VideoTrend As Boolean,  _
                    ByVal BloccoDocSottoGiac As Boolean,  _
                    ByVal BloccoDocSottoMarg As Boolean,  _
                    ByVal MargineMinimo As Double,  _
                    ByVal BloccoDocFuoriFido As Boolean,  _
                    ByVal TipoCodart As Byte,  _
                    ByVal FormatCodart As String,  _
                    ByVal PercorsoEsportazioneDocumenti As String,  _
                    ByVal EvadiGruppoUnico As Boolean,  _
                    ByVal SMTPPort As Integer,  _
                    ByVal SMTPSsl As Boolean,  _
                    ByVal SMTPReadReceipt As Boolean,  _
                    ByVal SMTPDeliveryReceipt As Boolean,  _
                    ByVal SalvaFiltriArticoli As Boolean,  _
                    ByVal TopComboArticoli As Integer,  _
                    ByVal Prirelix As Boolean,  _
                    ByVal EvadiCodPagOrdine As Boolean,  _
                    ByVal DecimaliUnitari As Integer,  _
                    ByVal DecimaliTotale As Integer,  _
                    ByVal BloccaPrezziLS As Boolean,  _
                    ByVal RevisioniAnag As Boolean,  _
                    ByVal PrezziPerDataConsegna As Boolean,  _
                    ByVal StoricoListini As Boolean,  _
                    ByVal ModEmail As Byte,  _
                    ByVal TipoAgente As Byte,  _
                    ByVal DocNoErroriNumerazione As Boolean) As Dati_AziendaRow
            Dim rowDati_AziendaRow As Dati_AziendaRow = CType(Me.NewRow,Dati_AziendaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RagioneSociale, RagioneSociale2, Indirizzo, CAP, Località, Prov, CodStato, NumeroTelefono, NumeroFax, PartitaIva, CodiceFiscale, CodiceSia, REA, URL, Email, Iva, Oggetto, VersioneDati, B_Lotti, B_SottoScorta, B_SottoGiacenza, B_SottoDisponibilità, VersioneXsql, DialogoListino, DataUs, DataInizioAttività, TipoEvasione, MassivoReport, DocSpeseIncassoCI, DocSpeseBolliCI, DocSpeseTrasportoCI, DocSpeseIncassoPdc, DocSpeseBolliPdc, DocSpeseTrasportoPdc, Pdc3, DocCantieri, NoComboArticoli, UsaArcDoc, SMTPServer, SMTPAuthentication, SMTPUserName, SMTPPassword, SenderAddress, SenderName, DocSpeseIncassoAccorpa, Nserie, PFisica, Cognome, Nome, Sesso, DataNascita, ComuneNascita, ProvinciaNascita, UsaContAnalitica, PercorsoModelli, Nothing, InizioEsercizioContabile, TipoDocAutofattura, DataInizioGestionale, Zendaren, TipoCodAnag, FormatCodAnag, CodiceRI, CapitaleSociale, CapitaleSocialeIV, UffIVA, TipoCodAnagForn, FormatCodAnagForn, MantieniTipoDoc, MantieniTipoOrd, Garveren, GiorniMax, PercorsoImmagini, PortoAddebitoSpese, CausMagRimesseOrdini, AvvisoSpesePorto, VideoTrend, BloccoDocSottoGiac, BloccoDocSottoMarg, MargineMinimo, BloccoDocFuoriFido, TipoCodart, FormatCodart, PercorsoEsportazioneDocumenti, EvadiGruppoUnico, SMTPPort, SMTPSsl, SMTPReadReceipt, SMTPDeliveryReceipt, SalvaFiltriArticoli, TopComboArticoli, Prirelix, EvadiCodPagOrdine, DecimaliUnitari, DecimaliTotale, BloccaPrezziLS, RevisioniAnag, PrezziPerDataConsegna, StoricoListini, ModEmail, TipoAgente, DocNoErroriNumerazione}
            If (Not (parentArticoliRowByFK_Dati_Azienda_T0_Articoli) Is Nothing) Then
                columnValuesArray(56) = parentArticoliRowByFK_Dati_Azienda_T0_Articoli(0)
            End If
            rowDati_AziendaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDati_AziendaRow)
            Return rowDati_AziendaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdAzienda(ByVal IdAzienda As Integer) As Dati_AziendaRow
            Return CType(Me.Rows.Find(New Object() {IdAzienda}),Dati_AziendaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Dati_AziendaDataTable = CType(MyBase.Clone,Dati_AziendaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Dati_AziendaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIdAzienda = MyBase.Columns("IdAzienda")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnRagioneSociale2 = MyBase.Columns("RagioneSociale2")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnProv = MyBase.Columns("Prov")
            Me.columnCodStato = MyBase.Columns("CodStato")
            Me.columnNumeroTelefono = MyBase.Columns("NumeroTelefono")
            Me.columnNumeroFax = MyBase.Columns("NumeroFax")
            Me.columnPartitaIva = MyBase.Columns("PartitaIva")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnCodiceSia = MyBase.Columns("CodiceSia")
            Me.columnREA = MyBase.Columns("REA")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnOggetto = MyBase.Columns("Oggetto")
            Me.columnVersioneDati = MyBase.Columns("VersioneDati")
            Me.columnB_Lotti = MyBase.Columns("B_Lotti")
            Me.columnB_SottoScorta = MyBase.Columns("B_SottoScorta")
            Me.columnB_SottoGiacenza = MyBase.Columns("B_SottoGiacenza")
            Me.columnB_SottoDisponibilità = MyBase.Columns("B_SottoDisponibilità")
            Me.columnVersioneXsql = MyBase.Columns("VersioneXsql")
            Me.columnDialogoListino = MyBase.Columns("DialogoListino")
            Me.columnDataUs = MyBase.Columns("DataUs")
            Me.columnDataInizioAttività = MyBase.Columns("DataInizioAttività")
            Me.columnTipoEvasione = MyBase.Columns("TipoEvasione")
            Me.columnMassivoReport = MyBase.Columns("MassivoReport")
            Me.columnDocSpeseIncassoCI = MyBase.Columns("DocSpeseIncassoCI")
            Me.columnDocSpeseBolliCI = MyBase.Columns("DocSpeseBolliCI")
            Me.columnDocSpeseTrasportoCI = MyBase.Columns("DocSpeseTrasportoCI")
            Me.columnDocSpeseIncassoPdc = MyBase.Columns("DocSpeseIncassoPdc")
            Me.columnDocSpeseBolliPdc = MyBase.Columns("DocSpeseBolliPdc")
            Me.columnDocSpeseTrasportoPdc = MyBase.Columns("DocSpeseTrasportoPdc")
            Me.columnPdc3 = MyBase.Columns("Pdc3")
            Me.columnDocCantieri = MyBase.Columns("DocCantieri")
            Me.columnNoComboArticoli = MyBase.Columns("NoComboArticoli")
            Me.columnUsaArcDoc = MyBase.Columns("UsaArcDoc")
            Me.columnSMTPServer = MyBase.Columns("SMTPServer")
            Me.columnSMTPAuthentication = MyBase.Columns("SMTPAuthentication")
            Me.columnSMTPUserName = MyBase.Columns("SMTPUserName")
            Me.columnSMTPPassword = MyBase.Columns("SMTPPassword")
            Me.columnSenderAddress = MyBase.Columns("SenderAddress")
            Me.columnSenderName = MyBase.Columns("SenderName")
            Me.columnDocSpeseIncassoAccorpa = MyBase.Columns("DocSpeseIncassoAccorpa")
            Me.columnNserie = MyBase.Columns("Nserie")
            Me.columnPFisica = MyBase.Columns("PFisica")
            Me.columnCognome = MyBase.Columns("Cognome")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnSesso = MyBase.Columns("Sesso")
            Me.columnDataNascita = MyBase.Columns("DataNascita")
            Me.columnComuneNascita = MyBase.Columns("ComuneNascita")
            Me.columnProvinciaNascita = MyBase.Columns("ProvinciaNascita")
            Me.columnUsaContAnalitica = MyBase.Columns("UsaContAnalitica")
            Me.columnPercorsoModelli = MyBase.Columns("PercorsoModelli")
            Me.columnCodArtAcconto = MyBase.Columns("CodArtAcconto")
            Me.columnInizioEsercizioContabile = MyBase.Columns("InizioEsercizioContabile")
            Me.columnTipoDocAutofattura = MyBase.Columns("TipoDocAutofattura")
            Me.columnDataInizioGestionale = MyBase.Columns("DataInizioGestionale")
            Me.columnZendaren = MyBase.Columns("Zendaren")
            Me.columnTipoCodAnag = MyBase.Columns("TipoCodAnag")
            Me.columnFormatCodAnag = MyBase.Columns("FormatCodAnag")
            Me.columnCodiceRI = MyBase.Columns("CodiceRI")
            Me.columnCapitaleSociale = MyBase.Columns("CapitaleSociale")
            Me.columnCapitaleSocialeIV = MyBase.Columns("CapitaleSocialeIV")
            Me.columnUffIVA = MyBase.Columns("UffIVA")
            Me.columnTipoCodAnagForn = MyBase.Columns("TipoCodAnagForn")
            Me.columnFormatCodAnagForn = MyBase.Columns("FormatCodAnagForn")
            Me.columnMantieniTipoDoc = MyBase.Columns("MantieniTipoDoc")
            Me.columnMantieniTipoOrd = MyBase.Columns("MantieniTipoOrd")
            Me.columnGarveren = MyBase.Columns("Garveren")
            Me.columnGiorniMax = MyBase.Columns("GiorniMax")
            Me.columnPercorsoImmagini = MyBase.Columns("PercorsoImmagini")
            Me.columnPortoAddebitoSpese = MyBase.Columns("PortoAddebitoSpese")
            Me.columnCausMagRimesseOrdini = MyBase.Columns("CausMagRimesseOrdini")
            Me.columnAvvisoSpesePorto = MyBase.Columns("AvvisoSpesePorto")
            Me.columnVideoTrend = MyBase.Columns("VideoTrend")
            Me.columnBloccoDocSottoGiac = MyBase.Columns("BloccoDocSottoGiac")
            Me.columnBloccoDocSottoMarg = MyBase.Columns("BloccoDocSottoMarg")
            Me.columnMargineMinimo = MyBase.Columns("MargineMinimo")
            Me.columnBloccoDocFuoriFido = MyBase.Columns("BloccoDocFuoriFido")
            Me.columnTipoCodart = MyBase.Columns("TipoCodart")
            Me.columnFormatCodart = MyBase.Columns("FormatCodart")
            Me.columnPercorsoEsportazioneDocumenti = MyBase.Columns("PercorsoEsportazioneDocumenti")
            Me.columnEvadiGruppoUnico = MyBase.Columns("EvadiGruppoUnico")
            Me.columnSMTPPort = MyBase.Columns("SMTPPort")
            Me.columnSMTPSsl = MyBase.Columns("SMTPSsl")
            Me.columnSMTPReadReceipt = MyBase.Columns("SMTPReadReceipt")
            Me.columnSMTPDeliveryReceipt = MyBase.Columns("SMTPDeliveryReceipt")
            Me.columnSalvaFiltriArticoli = MyBase.Columns("SalvaFiltriArticoli")
            Me.columnTopComboArticoli = MyBase.Columns("TopComboArticoli")
            Me.columnPrirelix = MyBase.Columns("Prirelix")
            Me.columnEvadiCodPagOrdine = MyBase.Columns("EvadiCodPagOrdine")
            Me.columnDecimaliUnitari = MyBase.Columns("DecimaliUnitari")
            Me.columnDecimaliTotale = MyBase.Columns("DecimaliTotale")
            Me.columnBloccaPrezziLS = MyBase.Columns("BloccaPrezziLS")
            Me.columnRevisioniAnag = MyBase.Columns("RevisioniAnag")
            Me.columnPrezziPerDataConsegna = MyBase.Columns("PrezziPerDataConsegna")
            Me.columnStoricoListini = MyBase.Columns("StoricoListini")
            Me.columnModEmail = MyBase.Columns("ModEmail")
            Me.columnTipoAgente = MyBase.Columns("TipoAgente")
            Me.columnDocNoErroriNumerazione = MyBase.Columns("DocNoErroriNumerazione")
        End Sub
        
    End Class
    
End Class
