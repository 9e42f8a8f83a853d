Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagraficaRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnagraficaRowDeleted As AnagraficaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddAnagraficaRow(ByVal row As AnagraficaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddAnagraficaRow( _
                    ByVal CodAnag As String,  _
                    ByVal Tipo As Byte,  _
                    ByVal Ragione_sociale As String,  _
                    ByVal Rag2 As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal CAP As String,  _
                    ByVal Località As String,  _
                    ByVal Provincia As String,  _
                    ByVal PartitaIVA As String,  _
                    ByVal Codice_Fiscale As String,  _
                    ByVal NumeroTelefono As String,  _
                    ByVal NumeroFax As String,  _
                    ByVal Cell As String,  _
                    ByVal Internet As String,  _
                    ByVal NomeContatto As String,  _
                    ByVal Id_pagamento As String,  _
                    ByVal Cod_iva As String,  _
                    ByVal NsBanca As String,  _
                    ByVal Banca As String,  _
                    ByVal Filiale As String,  _
                    ByVal Abi As String,  _
                    ByVal Cab As String,  _
                    ByVal CC As String,  _
                    ByVal Gg_scad As Byte,  _
                    ByVal Avvert As String,  _
                    ByVal Spese1 As Decimal,  _
                    ByVal Spese2 As Decimal,  _
                    ByVal Sconto1 As Double,  _
                    ByVal Sconto2 As Double,  _
                    ByVal Nota As String,  _
                    ByVal noscad1 As Date,  _
                    ByVal noscad2 As Date,  _
                    ByVal noscad3 As Date,  _
                    ByVal noscad4 As Date,  _
                    ByVal CodPdc As String,  _
                    ByVal CodDiv As String,  _
                    ByVal Porto As String,  _
                    ByVal CausVendita As String,  _
                    ByVal Codvt As String,  _
                    ByVal Codag As String,  _
                    ByVal Zona As String,  _
                    ByVal Nazione As String,  _
                    ByVal SoggRI As Boolean,  _
                    ByVal IndPF As String,  _
                    ByVal CapPF As String,  _
                    ByVal LocPF As String,  _
                    ByVal PR As String,  _
                    ByVal LocNascita As String,  _
                    ByVal PrNascita As String,  _
                    ByVal DataNascita As Date,  _
                    ByVal Sesso As String,  _
                    ByVal CausVers As String,  _
                    ByVal Natura As String,  _
                    ByVal DataCost As Date,  _
                    ByVal Cognome As String,  _
                    ByVal Nome As String,  _
                    ByVal Documento As String,  _
                    ByVal Sesso1 As String,  _
                    ByVal LocNascita1 As String,  _
                    ByVal PrNascita1 As String,  _
                    ByVal DataNascita1 As Date,  _
                    ByVal StatoUso As Byte,  _
                    ByVal TipoAcq As String,  _
                    ByVal TipoIva As String,  _
                    ByVal Fatt_Singola As Boolean,  _
                    ByVal Listino As String,  _
                    ByVal DescDoc As Byte,  _
                    ByVal ModSconti As Byte,  _
                    ByVal Categoria As String,  _
                    ByVal CodLingua As String,  _
                    ByVal FidoMax As Double,  _
                    ByVal Cin As String,  _
                    ByVal SpeseTMin As Double,  _
                    ByVal SpeseTPerc As Double,  _
                    ByVal SpeseTFisse As Double,  _
                    ByVal DataIns As Date,  _
                    ByVal GgOrdine As Integer,  _
                    ByVal NoteInterne As String,  _
                    ByVal NoteDoc As Integer,  _
                    ByVal PrivacyStato As Byte,  _
                    ByVal PrivacyDataInvio As Date,  _
                    ByVal PrivacyProt As Integer,  _
                    ByVal GgProd As Integer,  _
                    ByVal Sconto3 As Double,  _
                    ByVal Sconto4 As Double,  _
                    ByVal PF As Boolean,  _
                    ByVal Swift As String,  _
                    ByVal Libero1_Anag As String,  _
                    ByVal Libero2_Anag As String,  _
                    ByVal Libero3_Anag As Double,  _
                    ByVal Libero4_Anag As Double,  _
                    ByVal Libero5_Anag As Date,  _
                    ByVal Libero6_Anag As Date,  _
                    ByVal IdUtenteIns As Integer,  _
                    ByVal Provv As Double,  _
                    ByVal NumCivico As String,  _
                    ByVal Email As String) As AnagraficaRow
            Dim rowAnagraficaRow As AnagraficaRow = CType(Me.NewRow,AnagraficaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodAnag, Tipo, Ragione_sociale, Rag2, Indirizzo, CAP, Località, Provincia, PartitaIVA, Codice_Fiscale, NumeroTelefono, NumeroFax, Cell, Internet, NomeContatto, Id_pagamento, Cod_iva, NsBanca, Banca, Filiale, Abi, Cab, CC, Gg_scad, Avvert, Spese1, Spese2, Sconto1, Sconto2, Nota, noscad1, noscad2, noscad3, noscad4, CodPdc, CodDiv, Porto, CausVendita, Codvt, Codag, Zona, Nazione, SoggRI, IndPF, CapPF, LocPF, PR, LocNascita, PrNascita, DataNascita, Sesso, CausVers, Natura, DataCost, Cognome, Nome, Documento, Sesso1, LocNascita1, PrNascita1, DataNascita1, StatoUso, TipoAcq, TipoIva, Fatt_Singola, Listino, DescDoc, ModSconti, Categoria, CodLingua, FidoMax, Cin, SpeseTMin, SpeseTPerc, SpeseTFisse, DataIns, GgOrdine, NoteInterne, NoteDoc, PrivacyStato, PrivacyDataInvio, PrivacyProt, GgProd, Sconto3, Sconto4, PF, Swift, Libero1_Anag, Libero2_Anag, Libero3_Anag, Libero4_Anag, Libero5_Anag, Libero6_Anag, IdUtenteIns, Provv, NumCivico, Email}
            rowAnagraficaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagraficaRow)
            Return rowAnagraficaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_anag(ByVal Id_anag As Integer) As AnagraficaRow
            Return CType(Me.Rows.Find(New Object() {Id_anag}),AnagraficaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnagraficaDataTable = CType(MyBase.Clone,AnagraficaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnagraficaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_anag = MyBase.Columns("Id anag")
            Me.columnCodAnag = MyBase.Columns("CodAnag")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnRagione_sociale = MyBase.Columns("Ragione sociale")
            Me.columnRag2 = MyBase.Columns("Rag2")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPartitaIVA = MyBase.Columns("PartitaIVA")
            Me.columnCodice_Fiscale = MyBase.Columns("Codice Fiscale")
            Me.columnNumeroTelefono = MyBase.Columns("NumeroTelefono")
            Me.columnNumeroFax = MyBase.Columns("NumeroFax")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnInternet = MyBase.Columns("Internet")
            Me.columnNomeContatto = MyBase.Columns("NomeContatto")
            Me.columnId_pagamento = MyBase.Columns("Id pagamento")
            Me.columnCod_iva = MyBase.Columns("Cod iva")
            Me.columnNsBanca = MyBase.Columns("NsBanca")
            Me.columnBanca = MyBase.Columns("Banca")
            Me.columnFiliale = MyBase.Columns("Filiale")
            Me.columnAbi = MyBase.Columns("Abi")
            Me.columnCab = MyBase.Columns("Cab")
            Me.columnCC = MyBase.Columns("CC")
            Me.columnGg_scad = MyBase.Columns("Gg scad")
            Me.columnAvvert = MyBase.Columns("Avvert")
            Me.columnSpese1 = MyBase.Columns("Spese1")
            Me.columnSpese2 = MyBase.Columns("Spese2")
            Me.columnSconto1 = MyBase.Columns("Sconto1")
            Me.columnSconto2 = MyBase.Columns("Sconto2")
            Me.columnNota = MyBase.Columns("Nota")
            Me.columnnoscad1 = MyBase.Columns("noscad1")
            Me.columnnoscad2 = MyBase.Columns("noscad2")
            Me.columnnoscad3 = MyBase.Columns("noscad3")
            Me.columnnoscad4 = MyBase.Columns("noscad4")
            Me.columnCodPdc = MyBase.Columns("CodPdc")
            Me.columnCodDiv = MyBase.Columns("CodDiv")
            Me.columnPorto = MyBase.Columns("Porto")
            Me.columnCausVendita = MyBase.Columns("CausVendita")
            Me.columnCodvt = MyBase.Columns("Codvt")
            Me.columnCodag = MyBase.Columns("Codag")
            Me.columnZona = MyBase.Columns("Zona")
            Me.columnNazione = MyBase.Columns("Nazione")
            Me.columnSoggRI = MyBase.Columns("SoggRI")
            Me.columnIndPF = MyBase.Columns("IndPF")
            Me.columnCapPF = MyBase.Columns("CapPF")
            Me.columnLocPF = MyBase.Columns("LocPF")
            Me.columnPR = MyBase.Columns("PR")
            Me.columnLocNascita = MyBase.Columns("LocNascita")
            Me.columnPrNascita = MyBase.Columns("PrNascita")
            Me.columnDataNascita = MyBase.Columns("DataNascita")
            Me.columnSesso = MyBase.Columns("Sesso")
            Me.columnCausVers = MyBase.Columns("CausVers")
            Me.columnNatura = MyBase.Columns("Natura")
            Me.columnDataCost = MyBase.Columns("DataCost")
            Me.columnCognome = MyBase.Columns("Cognome")
            Me.columnNome = MyBase.Columns("Nome")
            Me.columnDocumento = MyBase.Columns("Documento")
            Me.columnSesso1 = MyBase.Columns("Sesso1")
            Me.columnLocNascita1 = MyBase.Columns("LocNascita1")
            Me.columnPrNascita1 = MyBase.Columns("PrNascita1")
            Me.columnDataNascita1 = MyBase.Columns("DataNascita1")
            Me.columnStatoUso = MyBase.Columns("StatoUso")
            Me.columnTipoAcq = MyBase.Columns("TipoAcq")
            Me.columnTipoIva = MyBase.Columns("TipoIva")
            Me.columnFatt_Singola = MyBase.Columns("Fatt_Singola")
            Me.columnListino = MyBase.Columns("Listino")
            Me.columnDescDoc = MyBase.Columns("DescDoc")
            Me.columnModSconti = MyBase.Columns("ModSconti")
            Me.columnCategoria = MyBase.Columns("Categoria")
            Me.columnCodLingua = MyBase.Columns("CodLingua")
            Me.columnFidoMax = MyBase.Columns("FidoMax")
            Me.columnCin = MyBase.Columns("Cin")
            Me.columnSpeseTMin = MyBase.Columns("SpeseTMin")
            Me.columnSpeseTPerc = MyBase.Columns("SpeseTPerc")
            Me.columnSpeseTFisse = MyBase.Columns("SpeseTFisse")
            Me.columnDataIns = MyBase.Columns("DataIns")
            Me.columnGgOrdine = MyBase.Columns("GgOrdine")
            Me.columnNoteInterne = MyBase.Columns("NoteInterne")
            Me.columnNoteDoc = MyBase.Columns("NoteDoc")
            Me.columnPrivacyStato = MyBase.Columns("PrivacyStato")
            Me.columnPrivacyDataInvio = MyBase.Columns("PrivacyDataInvio")
            Me.columnPrivacyProt = MyBase.Columns("PrivacyProt")
            Me.columnGgProd = MyBase.Columns("GgProd")
            Me.columnSconto3 = MyBase.Columns("Sconto3")
            Me.columnSconto4 = MyBase.Columns("Sconto4")
            Me.columnPF = MyBase.Columns("PF")
            Me.columnSwift = MyBase.Columns("Swift")
            Me.columnLibero1_Anag = MyBase.Columns("Libero1_Anag")
            Me.columnLibero2_Anag = MyBase.Columns("Libero2_Anag")
            Me.columnLibero3_Anag = MyBase.Columns("Libero3_Anag")
            Me.columnLibero4_Anag = MyBase.Columns("Libero4_Anag")
            Me.columnLibero5_Anag = MyBase.Columns("Libero5_Anag")
            Me.columnLibero6_Anag = MyBase.Columns("Libero6_Anag")
            Me.columnIdUtenteIns = MyBase.Columns("IdUtenteIns")
            Me.columnProvv = MyBase.Columns("Provv")
            Me.columnNumCivico = MyBase.Columns("NumCivico")
            Me.columnEmail = MyBase.Columns("Email")
        End Sub
        
    End Class
    
End Class
