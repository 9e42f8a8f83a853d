Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Dati_AziendaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Dati_AziendaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIdAzienda = New Global.System.Data.DataColumn("IdAzienda", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAzienda)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnRagioneSociale2 = New Global.System.Data.DataColumn("RagioneSociale2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale2)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnProv = New Global.System.Data.DataColumn("Prov", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProv)
            Me.columnCodStato = New Global.System.Data.DataColumn("CodStato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodStato)
            Me.columnNumeroTelefono = New Global.System.Data.DataColumn("NumeroTelefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroTelefono)
            Me.columnNumeroFax = New Global.System.Data.DataColumn("NumeroFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFax)
            Me.columnPartitaIva = New Global.System.Data.DataColumn("PartitaIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaIva)
            Me.columnCodiceFiscale = New Global.System.Data.DataColumn("CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFiscale)
            Me.columnCodiceSia = New Global.System.Data.DataColumn("CodiceSia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceSia)
            Me.columnREA = New Global.System.Data.DataColumn("REA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREA)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnOggetto = New Global.System.Data.DataColumn("Oggetto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOggetto)
            Me.columnVersioneDati = New Global.System.Data.DataColumn("VersioneDati", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersioneDati)
            Me.columnB_Lotti = New Global.System.Data.DataColumn("B_Lotti", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_Lotti)
            Me.columnB_SottoScorta = New Global.System.Data.DataColumn("B_SottoScorta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_SottoScorta)
            Me.columnB_SottoGiacenza = New Global.System.Data.DataColumn("B_SottoGiacenza", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_SottoGiacenza)
            Me.columnB_SottoDisponibilità = New Global.System.Data.DataColumn("B_SottoDisponibilità", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnB_SottoDisponibilità)
            Me.columnVersioneXsql = New Global.System.Data.DataColumn("VersioneXsql", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersioneXsql)
            Me.columnDialogoListino = New Global.System.Data.DataColumn("DialogoListino", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDialogoListino)
            Me.columnDataUs = New Global.System.Data.DataColumn("DataUs", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataUs)
            Me.columnDataInizioAttività = New Global.System.Data.DataColumn("DataInizioAttività", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioAttività)
            Me.columnTipoEvasione = New Global.System.Data.DataColumn("TipoEvasione", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoEvasione)
            Me.columnMassivoReport = New Global.System.Data.DataColumn("MassivoReport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassivoReport)
            Me.columnDocSpeseIncassoCI = New Global.System.Data.DataColumn("DocSpeseIncassoCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSpeseIncassoCI)
            Me.columnDocSpeseBolliCI = New Global.System.Data.DataColumn("DocSpeseBolliCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSpeseBolliCI)
            Me.columnDocSpeseTrasportoCI = New Global.System.Data.DataColumn("DocSpeseTrasportoCI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSpeseTrasportoCI)
            Me.columnDocSpeseIncassoPdc = New Global.System.Data.DataColumn("DocSpeseIncassoPdc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSpeseIncassoPdc)
            Me.columnDocSpeseBolliPdc = New Global.System.Data.DataColumn("DocSpeseBolliPdc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSpeseBolliPdc)
            Me.columnDocSpeseTrasportoPdc = New Global.System.Data.DataColumn("DocSpeseTrasportoPdc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSpeseTrasportoPdc)
            Me.columnPdc3 = New Global.System.Data.DataColumn("Pdc3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPdc3)
            Me.columnDocCantieri = New Global.System.Data.DataColumn("DocCantieri", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocCantieri)
            Me.columnNoComboArticoli = New Global.System.Data.DataColumn("NoComboArticoli", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoComboArticoli)
            Me.columnUsaArcDoc = New Global.System.Data.DataColumn("UsaArcDoc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsaArcDoc)
            Me.columnSMTPServer = New Global.System.Data.DataColumn("SMTPServer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTPServer)
            Me.columnSMTPAuthentication = New Global.System.Data.DataColumn("SMTPAuthentication", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTPAuthentication)
            Me.columnSMTPUserName = New Global.System.Data.DataColumn("SMTPUserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTPUserName)
            Me.columnSMTPPassword = New Global.System.Data.DataColumn("SMTPPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTPPassword)
            Me.columnSenderAddress = New Global.System.Data.DataColumn("SenderAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSenderAddress)
            Me.columnSenderName = New Global.System.Data.DataColumn("SenderName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSenderName)
            Me.columnDocSpeseIncassoAccorpa = New Global.System.Data.DataColumn("DocSpeseIncassoAccorpa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocSpeseIncassoAccorpa)
            Me.columnNserie = New Global.System.Data.DataColumn("Nserie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNserie)
            Me.columnPFisica = New Global.System.Data.DataColumn("PFisica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFisica)
            Me.columnCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognome)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnSesso = New Global.System.Data.DataColumn("Sesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSesso)
            Me.columnDataNascita = New Global.System.Data.DataColumn("DataNascita", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataNascita)
            Me.columnComuneNascita = New Global.System.Data.DataColumn("ComuneNascita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComuneNascita)
            Me.columnProvinciaNascita = New Global.System.Data.DataColumn("ProvinciaNascita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvinciaNascita)
            Me.columnUsaContAnalitica = New Global.System.Data.DataColumn("UsaContAnalitica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsaContAnalitica)
            Me.columnPercorsoModelli = New Global.System.Data.DataColumn("PercorsoModelli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercorsoModelli)
            Me.columnCodArtAcconto = New Global.System.Data.DataColumn("CodArtAcconto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArtAcconto)
            Me.columnInizioEsercizioContabile = New Global.System.Data.DataColumn("InizioEsercizioContabile", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInizioEsercizioContabile)
            Me.columnTipoDocAutofattura = New Global.System.Data.DataColumn("TipoDocAutofattura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDocAutofattura)
            Me.columnDataInizioGestionale = New Global.System.Data.DataColumn("DataInizioGestionale", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioGestionale)
            Me.columnZendaren = New Global.System.Data.DataColumn("Zendaren", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZendaren)
            Me.columnTipoCodAnag = New Global.System.Data.DataColumn("TipoCodAnag", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCodAnag)
            Me.columnFormatCodAnag = New Global.System.Data.DataColumn("FormatCodAnag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormatCodAnag)
            Me.columnCodiceRI = New Global.System.Data.DataColumn("CodiceRI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceRI)
            Me.columnCapitaleSociale = New Global.System.Data.DataColumn("CapitaleSociale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitaleSociale)
            Me.columnCapitaleSocialeIV = New Global.System.Data.DataColumn("CapitaleSocialeIV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitaleSocialeIV)
            Me.columnUffIVA = New Global.System.Data.DataColumn("UffIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUffIVA)
            Me.columnTipoCodAnagForn = New Global.System.Data.DataColumn("TipoCodAnagForn", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCodAnagForn)
            Me.columnFormatCodAnagForn = New Global.System.Data.DataColumn("FormatCodAnagForn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormatCodAnagForn)
            Me.columnMantieniTipoDoc = New Global.System.Data.DataColumn("MantieniTipoDoc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMantieniTipoDoc)
            Me.columnMantieniTipoOrd = New Global.System.Data.DataColumn("MantieniTipoOrd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMantieniTipoOrd)
            Me.columnGarveren = New Global.System.Data.DataColumn("Garveren", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGarveren)
            Me.columnGiorniMax = New Global.System.Data.DataColumn("GiorniMax", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniMax)
            Me.columnPercorsoImmagini = New Global.System.Data.DataColumn("PercorsoImmagini", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercorsoImmagini)
            Me.columnPortoAddebitoSpese = New Global.System.Data.DataColumn("PortoAddebitoSpese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortoAddebitoSpese)
            Me.columnCausMagRimesseOrdini = New Global.System.Data.DataColumn("CausMagRimesseOrdini", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausMagRimesseOrdini)
            Me.columnAvvisoSpesePorto = New Global.System.Data.DataColumn("AvvisoSpesePorto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvvisoSpesePorto)
            Me.columnVideoTrend = New Global.System.Data.DataColumn("VideoTrend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVideoTrend)
            Me.columnBloccoDocSottoGiac = New Global.System.Data.DataColumn("BloccoDocSottoGiac", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloccoDocSottoGiac)
            Me.columnBloccoDocSottoMarg = New Global.System.Data.DataColumn("BloccoDocSottoMarg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloccoDocSottoMarg)
            Me.columnMargineMinimo = New Global.System.Data.DataColumn("MargineMinimo", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargineMinimo)
            Me.columnBloccoDocFuoriFido = New Global.System.Data.DataColumn("BloccoDocFuoriFido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloccoDocFuoriFido)
            Me.columnTipoCodart = New Global.System.Data.DataColumn("TipoCodart", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCodart)
            Me.columnFormatCodart = New Global.System.Data.DataColumn("FormatCodart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormatCodart)
            Me.columnPercorsoEsportazioneDocumenti = New Global.System.Data.DataColumn("PercorsoEsportazioneDocumenti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercorsoEsportazioneDocumenti)
            Me.columnEvadiGruppoUnico = New Global.System.Data.DataColumn("EvadiGruppoUnico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvadiGruppoUnico)
            Me.columnSMTPPort = New Global.System.Data.DataColumn("SMTPPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTPPort)
            Me.columnSMTPSsl = New Global.System.Data.DataColumn("SMTPSsl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTPSsl)
            Me.columnSMTPReadReceipt = New Global.System.Data.DataColumn("SMTPReadReceipt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTPReadReceipt)
            Me.columnSMTPDeliveryReceipt = New Global.System.Data.DataColumn("SMTPDeliveryReceipt", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTPDeliveryReceipt)
            Me.columnSalvaFiltriArticoli = New Global.System.Data.DataColumn("SalvaFiltriArticoli", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalvaFiltriArticoli)
            Me.columnTopComboArticoli = New Global.System.Data.DataColumn("TopComboArticoli", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTopComboArticoli)
            Me.columnPrirelix = New Global.System.Data.DataColumn("Prirelix", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrirelix)
            Me.columnEvadiCodPagOrdine = New Global.System.Data.DataColumn("EvadiCodPagOrdine", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvadiCodPagOrdine)
            Me.columnDecimaliUnitari = New Global.System.Data.DataColumn("DecimaliUnitari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimaliUnitari)
            Me.columnDecimaliTotale = New Global.System.Data.DataColumn("DecimaliTotale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimaliTotale)
            Me.columnBloccaPrezziLS = New Global.System.Data.DataColumn("BloccaPrezziLS", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloccaPrezziLS)
            Me.columnRevisioniAnag = New Global.System.Data.DataColumn("RevisioniAnag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevisioniAnag)
            Me.columnPrezziPerDataConsegna = New Global.System.Data.DataColumn("PrezziPerDataConsegna", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrezziPerDataConsegna)
            Me.columnStoricoListini = New Global.System.Data.DataColumn("StoricoListini", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoricoListini)
            Me.columnModEmail = New Global.System.Data.DataColumn("ModEmail", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModEmail)
            Me.columnTipoAgente = New Global.System.Data.DataColumn("TipoAgente", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAgente)
            Me.columnDocNoErroriNumerazione = New Global.System.Data.DataColumn("DocNoErroriNumerazione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocNoErroriNumerazione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdAzienda}, true))
            Me.columnIdAzienda.AutoIncrement = true
            Me.columnIdAzienda.AutoIncrementSeed = -1
            Me.columnIdAzienda.AutoIncrementStep = -1
            Me.columnIdAzienda.AllowDBNull = false
            Me.columnIdAzienda.ReadOnly = true
            Me.columnIdAzienda.Unique = true
            Me.columnRagioneSociale.AllowDBNull = false
            Me.columnRagioneSociale.MaxLength = 50
            Me.columnRagioneSociale2.MaxLength = 50
            Me.columnIndirizzo.MaxLength = 50
            Me.columnCAP.MaxLength = 8
            Me.columnLocalità.MaxLength = 50
            Me.columnProv.MaxLength = 2
            Me.columnCodStato.MaxLength = 10
            Me.columnNumeroTelefono.MaxLength = 15
            Me.columnNumeroFax.MaxLength = 15
            Me.columnPartitaIva.MaxLength = 13
            Me.columnCodiceFiscale.MaxLength = 16
            Me.columnCodiceSia.MaxLength = 5
            Me.columnREA.MaxLength = 20
            Me.columnURL.MaxLength = 255
            Me.columnEmail.MaxLength = 255
            Me.columnIva.AllowDBNull = false
            Me.columnOggetto.MaxLength = 10
            Me.columnB_Lotti.AllowDBNull = false
            Me.columnB_SottoScorta.AllowDBNull = false
            Me.columnB_SottoGiacenza.AllowDBNull = false
            Me.columnB_SottoDisponibilità.AllowDBNull = false
            Me.columnVersioneXsql.MaxLength = 10
            Me.columnDialogoListino.AllowDBNull = false
            Me.columnTipoEvasione.AllowDBNull = false
            Me.columnMassivoReport.MaxLength = 50
            Me.columnDocSpeseIncassoCI.MaxLength = 4
            Me.columnDocSpeseBolliCI.MaxLength = 4
            Me.columnDocSpeseTrasportoCI.MaxLength = 4
            Me.columnDocSpeseIncassoPdc.MaxLength = 10
            Me.columnDocSpeseBolliPdc.MaxLength = 10
            Me.columnDocSpeseTrasportoPdc.MaxLength = 10
            Me.columnDocCantieri.AllowDBNull = false
            Me.columnNoComboArticoli.AllowDBNull = false
            Me.columnUsaArcDoc.AllowDBNull = false
            Me.columnSMTPServer.MaxLength = 50
            Me.columnSMTPAuthentication.AllowDBNull = false
            Me.columnSMTPUserName.MaxLength = 50
            Me.columnSMTPPassword.MaxLength = 50
            Me.columnSenderAddress.MaxLength = 50
            Me.columnSenderName.MaxLength = 50
            Me.columnDocSpeseIncassoAccorpa.AllowDBNull = false
            Me.columnNserie.MaxLength = 10
            Me.columnPFisica.AllowDBNull = false
            Me.columnCognome.MaxLength = 26
            Me.columnNome.MaxLength = 25
            Me.columnSesso.MaxLength = 1
            Me.columnComuneNascita.MaxLength = 40
            Me.columnProvinciaNascita.MaxLength = 2
            Me.columnUsaContAnalitica.AllowDBNull = false
            Me.columnPercorsoModelli.MaxLength = 2147483647
            Me.columnCodArtAcconto.MaxLength = 50
            Me.columnInizioEsercizioContabile.AllowDBNull = false
            Me.columnTipoDocAutofattura.MaxLength = 2
            Me.columnZendaren.AllowDBNull = false
            Me.columnTipoCodAnag.AllowDBNull = false
            Me.columnFormatCodAnag.AllowDBNull = false
            Me.columnFormatCodAnag.MaxLength = 6
            Me.columnCodiceRI.MaxLength = 20
            Me.columnUffIVA.MaxLength = 50
            Me.columnTipoCodAnagForn.AllowDBNull = false
            Me.columnFormatCodAnagForn.AllowDBNull = false
            Me.columnFormatCodAnagForn.MaxLength = 6
            Me.columnMantieniTipoDoc.AllowDBNull = false
            Me.columnMantieniTipoOrd.AllowDBNull = false
            Me.columnGarveren.AllowDBNull = false
            Me.columnGiorniMax.AllowDBNull = false
            Me.columnPercorsoImmagini.MaxLength = 2147483647
            Me.columnPortoAddebitoSpese.MaxLength = 2147483647
            Me.columnCausMagRimesseOrdini.MaxLength = 4
            Me.columnAvvisoSpesePorto.AllowDBNull = false
            Me.columnVideoTrend.AllowDBNull = false
            Me.columnBloccoDocSottoGiac.AllowDBNull = false
            Me.columnBloccoDocSottoMarg.AllowDBNull = false
            Me.columnMargineMinimo.AllowDBNull = false
            Me.columnBloccoDocFuoriFido.AllowDBNull = false
            Me.columnTipoCodart.AllowDBNull = false
            Me.columnFormatCodart.AllowDBNull = false
            Me.columnFormatCodart.MaxLength = 20
            Me.columnPercorsoEsportazioneDocumenti.MaxLength = 255
            Me.columnEvadiGruppoUnico.AllowDBNull = false
            Me.columnSMTPPort.AllowDBNull = false
            Me.columnSMTPSsl.AllowDBNull = false
            Me.columnSMTPReadReceipt.AllowDBNull = false
            Me.columnSMTPDeliveryReceipt.AllowDBNull = false
            Me.columnSalvaFiltriArticoli.AllowDBNull = false
            Me.columnTopComboArticoli.AllowDBNull = false
            Me.columnPrirelix.AllowDBNull = false
            Me.columnEvadiCodPagOrdine.AllowDBNull = false
            Me.columnDecimaliUnitari.AllowDBNull = false
            Me.columnDecimaliTotale.AllowDBNull = false
            Me.columnBloccaPrezziLS.AllowDBNull = false
            Me.columnRevisioniAnag.AllowDBNull = false
            Me.columnPrezziPerDataConsegna.AllowDBNull = false
            Me.columnStoricoListini.AllowDBNull = false
            Me.columnModEmail.AllowDBNull = false
            Me.columnTipoAgente.AllowDBNull = false
            Me.columnDocNoErroriNumerazione.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDati_AziendaRow() As Dati_AziendaRow
            Return CType(Me.NewRow,Dati_AziendaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Dati_AziendaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Dati_AziendaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Dati_AziendaRowChanged(Me, New Dati_AziendaRowChangeEvent(CType(e.Row,Dati_AziendaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Dati_AziendaRowChanging(Me, New Dati_AziendaRowChangeEvent(CType(e.Row,Dati_AziendaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Dati_AziendaRowDeleted(Me, New Dati_AziendaRowChangeEvent(CType(e.Row,Dati_AziendaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Dati_AziendaRowDeleting(Me, New Dati_AziendaRowChangeEvent(CType(e.Row,Dati_AziendaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDati_AziendaRow(ByVal row As Dati_AziendaRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
