Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagraficaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIdAnag = New Global.System.Data.DataColumn("IdAnag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdAnag)
            Me.columnCodAnag = New Global.System.Data.DataColumn("CodAnag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAnag)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnRag2 = New Global.System.Data.DataColumn("Rag2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRag2)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnLocalità = New Global.System.Data.DataColumn("Località", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalità)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnPartitaIVA = New Global.System.Data.DataColumn("PartitaIVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaIVA)
            Me.columnCodiceFiscale = New Global.System.Data.DataColumn("CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFiscale)
            Me.columnNumeroTelefono = New Global.System.Data.DataColumn("NumeroTelefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroTelefono)
            Me.columnNumeroFax = New Global.System.Data.DataColumn("NumeroFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFax)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnInternet = New Global.System.Data.DataColumn("Internet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInternet)
            Me.columnCodPag = New Global.System.Data.DataColumn("CodPag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPag)
            Me.columnCodIva = New Global.System.Data.DataColumn("CodIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodIva)
            Me.columnNsBanca = New Global.System.Data.DataColumn("NsBanca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNsBanca)
            Me.columnGGscad = New Global.System.Data.DataColumn("GGscad", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGGscad)
            Me.columnAvvert = New Global.System.Data.DataColumn("Avvert", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvvert)
            Me.columnSpese1 = New Global.System.Data.DataColumn("Spese1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpese1)
            Me.columnSpese2 = New Global.System.Data.DataColumn("Spese2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpese2)
            Me.columnFido = New Global.System.Data.DataColumn("Fido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFido)
            Me.columnSconti = New Global.System.Data.DataColumn("Sconti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconti)
            Me.columnNotedoc = New Global.System.Data.DataColumn("Notedoc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotedoc)
            Me.columnNota = New Global.System.Data.DataColumn("Nota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota)
            Me.columnnoscad1 = New Global.System.Data.DataColumn("noscad1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoscad1)
            Me.columnnoscad2 = New Global.System.Data.DataColumn("noscad2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoscad2)
            Me.columnnoscad3 = New Global.System.Data.DataColumn("noscad3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoscad3)
            Me.columnnoscad4 = New Global.System.Data.DataColumn("noscad4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnoscad4)
            Me.columnCodPdc = New Global.System.Data.DataColumn("CodPdc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPdc)
            Me.columnCodDiv = New Global.System.Data.DataColumn("CodDiv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodDiv)
            Me.columnPorto = New Global.System.Data.DataColumn("Porto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorto)
            Me.columnCausVendita = New Global.System.Data.DataColumn("CausVendita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausVendita)
            Me.columnCodvt = New Global.System.Data.DataColumn("Codvt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodvt)
            Me.columnCodag = New Global.System.Data.DataColumn("Codag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodag)
            Me.columnNazione = New Global.System.Data.DataColumn("Nazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNazione)
            Me.columnSoggRI = New Global.System.Data.DataColumn("SoggRI", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoggRI)
            Me.columnIndPF = New Global.System.Data.DataColumn("IndPF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndPF)
            Me.columnCapPF = New Global.System.Data.DataColumn("CapPF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapPF)
            Me.columnLocPF = New Global.System.Data.DataColumn("LocPF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocPF)
            Me.columnPR = New Global.System.Data.DataColumn("PR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPR)
            Me.columnLocNascita = New Global.System.Data.DataColumn("LocNascita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocNascita)
            Me.columnPrNascita = New Global.System.Data.DataColumn("PrNascita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrNascita)
            Me.columnDataNascita = New Global.System.Data.DataColumn("DataNascita", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataNascita)
            Me.columnSesso = New Global.System.Data.DataColumn("Sesso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSesso)
            Me.columnCausVers = New Global.System.Data.DataColumn("CausVers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausVers)
            Me.columnNatura = New Global.System.Data.DataColumn("Natura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNatura)
            Me.columnDataCost = New Global.System.Data.DataColumn("DataCost", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCost)
            Me.columnCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognome)
            Me.columnNome = New Global.System.Data.DataColumn("Nome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNome)
            Me.columnDocumento = New Global.System.Data.DataColumn("Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumento)
            Me.columnSesso1 = New Global.System.Data.DataColumn("Sesso1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSesso1)
            Me.columnLocNascita1 = New Global.System.Data.DataColumn("LocNascita1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocNascita1)
            Me.columnPrNascita1 = New Global.System.Data.DataColumn("PrNascita1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrNascita1)
            Me.columnDataNascita1 = New Global.System.Data.DataColumn("DataNascita1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataNascita1)
            Me.columnTipoIva = New Global.System.Data.DataColumn("TipoIva", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoIva)
            Me.columnTipoAcq = New Global.System.Data.DataColumn("TipoAcq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAcq)
            Me.columnFatt_Singola = New Global.System.Data.DataColumn("Fatt_Singola", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatt_Singola)
            Me.columnListino = New Global.System.Data.DataColumn("Listino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListino)
            Me.columnDescDoc = New Global.System.Data.DataColumn("DescDoc", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescDoc)
            Me.columnModSconti = New Global.System.Data.DataColumn("ModSconti", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModSconti)
            Me.columnCodCat = New Global.System.Data.DataColumn("CodCat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCat)
            Me.columnIdParent = New Global.System.Data.DataColumn("IdParent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdParent)
            Me.columnArea = New Global.System.Data.DataColumn("Area", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea)
            Me.columnBloccato = New Global.System.Data.DataColumn("Bloccato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloccato)
            Me.columnMotivoBlocco = New Global.System.Data.DataColumn("MotivoBlocco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivoBlocco)
            Me.columnIvaSosp = New Global.System.Data.DataColumn("IvaSosp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaSosp)
            Me.columnModProvv = New Global.System.Data.DataColumn("ModProvv", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModProvv)
            Me.columnProvv = New Global.System.Data.DataColumn("Provv", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvv)
            Me.columnDataModifica = New Global.System.Data.DataColumn("DataModifica", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataModifica)
            Me.columnNoteInterne = New Global.System.Data.DataColumn("NoteInterne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteInterne)
            Me.columnLinguaPredefinita = New Global.System.Data.DataColumn("LinguaPredefinita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinguaPredefinita)
            Me.columnTipoCodArt = New Global.System.Data.DataColumn("TipoCodArt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCodArt)
            Me.columnPrivacyFirmata = New Global.System.Data.DataColumn("PrivacyFirmata", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivacyFirmata)
            Me.columnPrivacyData = New Global.System.Data.DataColumn("PrivacyData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivacyData)
            Me.columnPrivacyStato = New Global.System.Data.DataColumn("PrivacyStato", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivacyStato)
            Me.columnCodAgSub = New Global.System.Data.DataColumn("CodAgSub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAgSub)
            Me.columnNotaIntento = New Global.System.Data.DataColumn("NotaIntento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotaIntento)
            Me.columnProvvSub = New Global.System.Data.DataColumn("ProvvSub", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvvSub)
            Me.columnModProvvSub = New Global.System.Data.DataColumn("ModProvvSub", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModProvvSub)
            Me.columnDesAttività = New Global.System.Data.DataColumn("DesAttività", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesAttività)
            Me.columnDataIdent = New Global.System.Data.DataColumn("DataIdent", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataIdent)
            Me.columnNonSoggettoAnti = New Global.System.Data.DataColumn("NonSoggettoAnti", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonSoggettoAnti)
            Me.columnDocumento_Scadenza = New Global.System.Data.DataColumn("Documento_Scadenza", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumento_Scadenza)
            Me.columnCodFiscPF = New Global.System.Data.DataColumn("CodFiscPF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFiscPF)
            Me.columnNoPrezziDocumenti = New Global.System.Data.DataColumn("NoPrezziDocumenti", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoPrezziDocumenti)
            Me.columnNoPrezziOrdini = New Global.System.Data.DataColumn("NoPrezziOrdini", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoPrezziOrdini)
            Me.columnSpese3 = New Global.System.Data.DataColumn("Spese3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpese3)
            Me.columnScontiRiga = New Global.System.Data.DataColumn("ScontiRiga", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontiRiga)
            Me.columnScontiCalce = New Global.System.Data.DataColumn("ScontiCalce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontiCalce)
            Me.columnRAEE = New Global.System.Data.DataColumn("RAEE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAEE)
            Me.columnNomeBreve = New Global.System.Data.DataColumn("NomeBreve", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeBreve)
            Me.columnRev = New Global.System.Data.DataColumn("Rev", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRev)
            Me.columnTipoAgente = New Global.System.Data.DataColumn("TipoAgente", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAgente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdAnag}, true))
            Me.columnIdAnag.AutoIncrement = true
            Me.columnIdAnag.AutoIncrementSeed = 1
            Me.columnIdAnag.AllowDBNull = false
            Me.columnIdAnag.ReadOnly = true
            Me.columnIdAnag.Unique = true
            Me.columnCodAnag.AllowDBNull = false
            Me.columnCodAnag.MaxLength = 6
            Me.columnRagioneSociale.MaxLength = 50
            Me.columnRag2.MaxLength = 50
            Me.columnIndirizzo.MaxLength = 50
            Me.columnCAP.MaxLength = 8
            Me.columnLocalità.MaxLength = 30
            Me.columnProvincia.MaxLength = 2
            Me.columnPartitaIVA.MaxLength = 17
            Me.columnCodiceFiscale.MaxLength = 16
            Me.columnNumeroTelefono.MaxLength = 16
            Me.columnNumeroFax.MaxLength = 16
            Me.columnCell.MaxLength = 16
            Me.columnEMAIL.MaxLength = 50
            Me.columnInternet.MaxLength = 50
            Me.columnCodPag.AllowDBNull = false
            Me.columnCodPag.MaxLength = 5
            Me.columnCodIva.MaxLength = 4
            Me.columnNsBanca.MaxLength = 4
            Me.columnGGscad.AllowDBNull = false
            Me.columnAvvert.MaxLength = 40
            Me.columnSconti.MaxLength = 20
            Me.columnNotedoc.AllowDBNull = false
            Me.columnNota.MaxLength = 2147483647
            Me.columnCodPdc.MaxLength = 10
            Me.columnCodDiv.AllowDBNull = false
            Me.columnCodDiv.MaxLength = 4
            Me.columnPorto.MaxLength = 15
            Me.columnCausVendita.MaxLength = 20
            Me.columnCodvt.MaxLength = 4
            Me.columnCodag.MaxLength = 4
            Me.columnNazione.MaxLength = 4
            Me.columnSoggRI.AllowDBNull = false
            Me.columnIndPF.MaxLength = 35
            Me.columnCapPF.MaxLength = 8
            Me.columnLocPF.MaxLength = 30
            Me.columnPR.MaxLength = 2
            Me.columnLocNascita.MaxLength = 30
            Me.columnPrNascita.MaxLength = 2
            Me.columnSesso.MaxLength = 1
            Me.columnCausVers.MaxLength = 5
            Me.columnNatura.MaxLength = 15
            Me.columnCognome.MaxLength = 30
            Me.columnNome.MaxLength = 30
            Me.columnDocumento.MaxLength = 30
            Me.columnSesso1.MaxLength = 1
            Me.columnLocNascita1.MaxLength = 30
            Me.columnPrNascita1.MaxLength = 2
            Me.columnTipoAcq.MaxLength = 1
            Me.columnFatt_Singola.AllowDBNull = false
            Me.columnListino.MaxLength = 4
            Me.columnCodCat.MaxLength = 8
            Me.columnArea.MaxLength = 4
            Me.columnBloccato.AllowDBNull = false
            Me.columnMotivoBlocco.MaxLength = 50
            Me.columnIvaSosp.AllowDBNull = false
            Me.columnModProvv.AllowDBNull = false
            Me.columnDataModifica.AllowDBNull = false
            Me.columnNoteInterne.MaxLength = 2147483647
            Me.columnLinguaPredefinita.MaxLength = 3
            Me.columnTipoCodArt.AllowDBNull = false
            Me.columnPrivacyFirmata.AllowDBNull = false
            Me.columnCodAgSub.MaxLength = 4
            Me.columnNotaIntento.MaxLength = 2147483647
            Me.columnModProvvSub.AllowDBNull = false
            Me.columnDesAttività.MaxLength = 50
            Me.columnCodFiscPF.MaxLength = 16
            Me.columnNoPrezziDocumenti.AllowDBNull = false
            Me.columnNoPrezziOrdini.AllowDBNull = false
            Me.columnScontiRiga.MaxLength = 20
            Me.columnScontiCalce.MaxLength = 20
            Me.columnRAEE.AllowDBNull = false
            Me.columnNomeBreve.MaxLength = 50
            Me.columnRev.AllowDBNull = false
            Me.columnTipoAgente.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewAnagraficaRow() As AnagraficaRow
            Return CType(Me.NewRow,AnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnagraficaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AnagraficaRowChangedEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowChanged(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AnagraficaRowChangingEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowChanging(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AnagraficaRowDeletedEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowDeleted(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AnagraficaRowDeletingEvent) Is Nothing) Then
                RaiseEvent AnagraficaRowDeleting(Me, New AnagraficaRowChangeEvent(CType(e.Row,AnagraficaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveAnagraficaRow(ByVal row As AnagraficaRow)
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
            attribute2.FixedValue = "AnagraficaDataTable"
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
    Partial Public Class AnagraficaSpedizioniDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagraficaSpedizioniRow)
        
        Private columnIdCantiere As Global.System.Data.DataColumn
        
        Private columnIdAnag As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnLoc As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnDataInizio As Global.System.Data.DataColumn
        
        Private columnDataFine As Global.System.Data.DataColumn
        
        Private columnInUso As Global.System.Data.DataColumn
        
        Private columnPredefinito As Global.System.Data.DataColumn
        
        Private columnCodNazione As Global.System.Data.DataColumn
        
        Private columnPartitaIVA As Global.System.Data.DataColumn
        
        Private columnCodiceFiscale As Global.System.Data.DataColumn
        
        Private columnNumeroTelefono As Global.System.Data.DataColumn
        
        Private columnNumeroFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AnagraficaSpedizioni"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
