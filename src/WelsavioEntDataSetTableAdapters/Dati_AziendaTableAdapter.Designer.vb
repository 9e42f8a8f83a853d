Option Strict Off
Option Explicit On

Namespace WelsavioEntDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Dati_AziendaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Dati Azienda"
            tableMapping.ColumnMappings.Add("IdAzienda", "IdAzienda")
            tableMapping.ColumnMappings.Add("RagioneSociale", "RagioneSociale")
            tableMapping.ColumnMappings.Add("RagioneSociale2", "RagioneSociale2")
            tableMapping.ColumnMappings.Add("Indirizzo", "Indirizzo")
            tableMapping.ColumnMappings.Add("CAP", "CAP")
            tableMapping.ColumnMappings.Add("Località", "Località")
            tableMapping.ColumnMappings.Add("Prov", "Prov")
            tableMapping.ColumnMappings.Add("CodStato", "CodStato")
            tableMapping.ColumnMappings.Add("NumeroTelefono", "NumeroTelefono")
            tableMapping.ColumnMappings.Add("NumeroFax", "NumeroFax")
            tableMapping.ColumnMappings.Add("PartitaIva", "PartitaIva")
            tableMapping.ColumnMappings.Add("CodiceFiscale", "CodiceFiscale")
            tableMapping.ColumnMappings.Add("CodiceSia", "CodiceSia")
            tableMapping.ColumnMappings.Add("REA", "REA")
            tableMapping.ColumnMappings.Add("URL", "URL")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("Iva", "Iva")
            tableMapping.ColumnMappings.Add("Oggetto", "Oggetto")
            tableMapping.ColumnMappings.Add("VersioneDati", "VersioneDati")
            tableMapping.ColumnMappings.Add("B_Lotti", "B_Lotti")
            tableMapping.ColumnMappings.Add("B_SottoScorta", "B_SottoScorta")
            tableMapping.ColumnMappings.Add("B_SottoGiacenza", "B_SottoGiacenza")
            tableMapping.ColumnMappings.Add("B_SottoDisponibilità", "B_SottoDisponibilità")
            tableMapping.ColumnMappings.Add("VersioneXsql", "VersioneXsql")
            tableMapping.ColumnMappings.Add("DialogoListino", "DialogoListino")
            tableMapping.ColumnMappings.Add("DataUs", "DataUs")
            tableMapping.ColumnMappings.Add("DataInizioAttività", "DataInizioAttività")
            tableMapping.ColumnMappings.Add("TipoEvasione", "TipoEvasione")
            tableMapping.ColumnMappings.Add("MassivoReport", "MassivoReport")
            tableMapping.ColumnMappings.Add("DocSpeseIncassoCI", "DocSpeseIncassoCI")
            tableMapping.ColumnMappings.Add("DocSpeseBolliCI", "DocSpeseBolliCI")
            tableMapping.ColumnMappings.Add("DocSpeseTrasportoCI", "DocSpeseTrasportoCI")
            tableMapping.ColumnMappings.Add("DocSpeseIncassoPdc", "DocSpeseIncassoPdc")
            tableMapping.ColumnMappings.Add("DocSpeseBolliPdc", "DocSpeseBolliPdc")
            tableMapping.ColumnMappings.Add("DocSpeseTrasportoPdc", "DocSpeseTrasportoPdc")
            tableMapping.ColumnMappings.Add("Pdc3", "Pdc3")
            tableMapping.ColumnMappings.Add("DocCantieri", "DocCantieri")
            tableMapping.ColumnMappings.Add("NoComboArticoli", "NoComboArticoli")
            tableMapping.ColumnMappings.Add("UsaArcDoc", "UsaArcDoc")
            tableMapping.ColumnMappings.Add("SMTPServer", "SMTPServer")
            tableMapping.ColumnMappings.Add("SMTPAuthentication", "SMTPAuthentication")
            tableMapping.ColumnMappings.Add("SMTPUserName", "SMTPUserName")
            tableMapping.ColumnMappings.Add("SMTPPassword", "SMTPPassword")
            tableMapping.ColumnMappings.Add("SenderAddress", "SenderAddress")
            tableMapping.ColumnMappings.Add("SenderName", "SenderName")
            tableMapping.ColumnMappings.Add("DocSpeseIncassoAccorpa", "DocSpeseIncassoAccorpa")
            tableMapping.ColumnMappings.Add("Nserie", "Nserie")
            tableMapping.ColumnMappings.Add("PFisica", "PFisica")
            tableMapping.ColumnMappings.Add("Cognome", "Cognome")
            tableMapping.ColumnMappings.Add("Nome", "Nome")
            tableMapping.ColumnMappings.Add("Sesso", "Sesso")
            tableMapping.ColumnMappings.Add("DataNascita", "DataNascita")
            tableMapping.ColumnMappings.Add("ComuneNascita", "ComuneNascita")
            tableMapping.ColumnMappings.Add("ProvinciaNascita", "ProvinciaNascita")
            tableMapping.ColumnMappings.Add("UsaContAnalitica", "UsaContAnalitica")
            tableMapping.ColumnMappings.Add("PercorsoModelli", "PercorsoModelli")
            tableMapping.ColumnMappings.Add("CodArtAcconto", "CodArtAcconto")
            tableMapping.ColumnMappings.Add("InizioEsercizioContabile", "InizioEsercizioContabile")
            tableMapping.ColumnMappings.Add("TipoDocAutofattura", "TipoDocAutofattura")
            tableMapping.ColumnMappings.Add("DataInizioGestionale", "DataInizioGestionale")
            tableMapping.ColumnMappings.Add("Zendaren", "Zendaren")
            tableMapping.ColumnMappings.Add("TipoCodAnag", "TipoCodAnag")
            tableMapping.ColumnMappings.Add("FormatCodAnag", "FormatCodAnag")
            tableMapping.ColumnMappings.Add("CodiceRI", "CodiceRI")
            tableMapping.ColumnMappings.Add("CapitaleSociale", "CapitaleSociale")
            tableMapping.ColumnMappings.Add("CapitaleSocialeIV", "CapitaleSocialeIV")
            tableMapping.ColumnMappings.Add("UffIVA", "UffIVA")
            tableMapping.ColumnMappings.Add("TipoCodAnagForn", "TipoCodAnagForn")
            tableMapping.ColumnMappings.Add("FormatCodAnagForn", "FormatCodAnagForn")
            tableMapping.ColumnMappings.Add("MantieniTipoDoc", "MantieniTipoDoc")
            tableMapping.ColumnMappings.Add("MantieniTipoOrd", "MantieniTipoOrd")
            tableMapping.ColumnMappings.Add("Garveren", "Garveren")
            tableMapping.ColumnMappings.Add("GiorniMax", "GiorniMax")
            tableMapping.ColumnMappings.Add("PercorsoImmagini", "PercorsoImmagini")
            tableMapping.ColumnMappings.Add("PortoAddebitoSpese", "PortoAddebitoSpese")
            tableMapping.ColumnMappings.Add("CausMagRimesseOrdini", "CausMagRimesseOrdini")
            tableMapping.ColumnMappings.Add("AvvisoSpesePorto", "AvvisoSpesePorto")
            tableMapping.ColumnMappings.Add("VideoTrend", "VideoTrend")
            tableMapping.ColumnMappings.Add("BloccoDocSottoGiac", "BloccoDocSottoGiac")
            tableMapping.ColumnMappings.Add("BloccoDocSottoMarg", "BloccoDocSottoMarg")
            tableMapping.ColumnMappings.Add("MargineMinimo", "MargineMinimo")
            tableMapping.ColumnMappings.Add("BloccoDocFuoriFido", "BloccoDocFuoriFido")
            tableMapping.ColumnMappings.Add("TipoCodart", "TipoCodart")
            tableMapping.ColumnMappings.Add("FormatCodart", "FormatCodart")
            tableMapping.ColumnMappings.Add("PercorsoEsportazioneDocumenti", "PercorsoEsportazioneDocumenti")
            tableMapping.ColumnMappings.Add("EvadiGruppoUnico", "EvadiGruppoUnico")
            tableMapping.ColumnMappings.Add("SMTPPort", "SMTPPort")
            tableMapping.ColumnMappings.Add("SMTPSsl", "SMTPSsl")
            tableMapping.ColumnMappings.Add("SMTPReadReceipt", "SMTPReadReceipt")
            tableMapping.ColumnMappings.Add("SMTPDeliveryReceipt", "SMTPDeliveryReceipt")
            tableMapping.ColumnMappings.Add("SalvaFiltriArticoli", "SalvaFiltriArticoli")
            tableMapping.ColumnMappings.Add("TopComboArticoli", "TopComboArticoli")
            tableMapping.ColumnMappings.Add("Prirelix", "Prirelix")
            tableMapping.ColumnMappings.Add("EvadiCodPagOrdine", "EvadiCodPagOrdine")
            tableMapping.ColumnMappings.Add("DecimaliUnitari", "DecimaliUnitari")
            tableMapping.ColumnMappings.Add("DecimaliTotale", "DecimaliTotale")
            tableMapping.ColumnMappings.Add("BloccaPrezziLS", "BloccaPrezziLS")
            tableMapping.ColumnMappings.Add("RevisioniAnag", "RevisioniAnag")
            tableMapping.ColumnMappings.Add("PrezziPerDataConsegna", "PrezziPerDataConsegna")
            tableMapping.ColumnMappings.Add("StoricoListini", "StoricoListini")
            tableMapping.ColumnMappings.Add("ModEmail", "ModEmail")
            tableMapping.ColumnMappings.Add("TipoAgente", "TipoAgente")
            tableMapping.ColumnMappings.Add("DocNoErroriNumerazione", "DocNoErroriNumerazione")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.DorveNor.My.MySettings.Default.DevEntConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     IdAzienda, RagioneSociale, RagioneSociale2, Indirizzo, CAP, Località,"& _ 
                " Prov, CodStato, NumeroTelefono, NumeroFax, PartitaIva, CodiceFiscale, CodiceSia"& _ 
                ", REA, URL, Email, Iva, Oggetto, VersioneDati, B_Lotti, B_SottoScorta, B_SottoGi"& _ 
                "acenza, B_SottoDisponibilità, VersioneXsql, DialogoListino, DataUs, DataInizioAt"& _ 
                "tività, TipoEvasione, MassivoReport, DocSpeseIncassoCI, DocSpeseBolliCI, DocSpes"& _ 
                "eTrasportoCI, DocSpeseIncassoPdc, DocSpeseBolliPdc, DocSpeseTrasportoPdc, Pdc3, "& _ 
                "DocCantieri, NoComboArticoli, UsaArcDoc, SMTPServer, SMTPAuthentication, SMTPUse"& _ 
                "rName, SMTPPassword, SenderAddress, SenderName, DocSpeseIncassoAccorpa, Nserie, "& _ 
                "PFisica, Cognome, Nome, Sesso, DataNascita, ComuneNascita, ProvinciaNascita, Usa"& _ 
                "ContAnalitica, PercorsoModelli, CodArtAcconto, InizioEsercizioContabile, TipoDoc"& _ 
                "Autofattura, DataInizioGestionale, Zendaren, TipoCodAnag, FormatCodAnag, CodiceR"& _ 
                "I, CapitaleSociale, CapitaleSocialeIV, UffIVA, TipoCodAnagForn, FormatCodAnagFor"& _ 
                "n, MantieniTipoDoc, MantieniTipoOrd, Garveren, GiorniMax, PercorsoImmagini, Port"& _ 
                "oAddebitoSpese, CausMagRimesseOrdini, AvvisoSpesePorto, VideoTrend, BloccoDocSot"& _ 
                "toGiac, BloccoDocSottoMarg, MargineMinimo, BloccoDocFuoriFido, TipoCodart, Forma"& _ 
                "tCodart, PercorsoEsportazioneDocumenti, EvadiGruppoUnico, SMTPPort, SMTPSsl, SMT"& _ 
                "PReadReceipt, SMTPDeliveryReceipt, SalvaFiltriArticoli, TopComboArticoli, Prirel"& _ 
                "ix, EvadiCodPagOrdine, DecimaliUnitari, DecimaliTotale, BloccaPrezziLS, Revision"& _ 
                "iAnag, PrezziPerDataConsegna, StoricoListini, ModEmail, TipoAgente, DocNoErroriN"& _ 
                "umerazione"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         [Dati Azienda]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As WelsavioEntDataSet.Dati_AziendaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As WelsavioEntDataSet.Dati_AziendaDataTable = New WelsavioEntDataSet.Dati_AziendaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
