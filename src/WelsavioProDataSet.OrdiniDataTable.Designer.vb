Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdiniRow)
        
        Private columnId_Ord As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnN_Ord As Global.System.Data.DataColumn
        
        Private columnData_Ord As Global.System.Data.DataColumn
        
        Private columnId_anag As Global.System.Data.DataColumn
        
        Private columnRagione_sociale As Global.System.Data.DataColumn
        
        Private columnRag2 As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnLocalità As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnId_pagamento As Global.System.Data.DataColumn
        
        Private columnData_consegna As Global.System.Data.DataColumn
        
        Private columnStato As Global.System.Data.DataColumn
        
        Private columnCod_iva As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnTotImp As Global.System.Data.DataColumn
        
        Private columnTotNI As Global.System.Data.DataColumn
        
        Private columnTotIva As Global.System.Data.DataColumn
        
        Private columnTotdoc As Global.System.Data.DataColumn
        
        Private columnCodDiv As Global.System.Data.DataColumn
        
        Private columnCambio As Global.System.Data.DataColumn
        
        Private columnPorto As Global.System.Data.DataColumn
        
        Private columnCausale As Global.System.Data.DataColumn
        
        Private columnConfermato As Global.System.Data.DataColumn
        
        Private columnCausMag As Global.System.Data.DataColumn
        
        Private columnCodAg As Global.System.Data.DataColumn
        
        Private columnDest As Global.System.Data.DataColumn
        
        Private columnDestSped As Global.System.Data.DataColumn
        
        Private columnSconto1O As Global.System.Data.DataColumn
        
        Private columnSconto2O As Global.System.Data.DataColumn
        
        Private columnTrasp As Global.System.Data.DataColumn
        
        Private columnMezzo As Global.System.Data.DataColumn
        
        Private columnNomeContatto As Global.System.Data.DataColumn
        
        Private columnCodIvaCliente As Global.System.Data.DataColumn
        
        Private columnVsOrdineNumero As Global.System.Data.DataColumn
        
        Private columnVsOrdineData As Global.System.Data.DataColumn
        
        Private columnLibero1 As Global.System.Data.DataColumn
        
        Private columnLibero2 As Global.System.Data.DataColumn
        
        Private columnLibero3 As Global.System.Data.DataColumn
        
        Private columnLibero4 As Global.System.Data.DataColumn
        
        Private columnLibero5 As Global.System.Data.DataColumn
        
        Private columnLibero6 As Global.System.Data.DataColumn
        
        Private columnCodMag As Global.System.Data.DataColumn
        
        Private columnIdBanca As Global.System.Data.DataColumn
        
        Private columnListino As Global.System.Data.DataColumn
        
        Private columnIdContatto As Global.System.Data.DataColumn
        
        Private columnBanca As Global.System.Data.DataColumn
        
        Private columnFiliale As Global.System.Data.DataColumn
        
        Private columnIdOrdIniziale As Global.System.Data.DataColumn
        
        Private columnRif1 As Global.System.Data.DataColumn
        
        Private columnRif2 As Global.System.Data.DataColumn
        
        Private columnCodMag2 As Global.System.Data.DataColumn
        
        Private columnTipo_Ord As Global.System.Data.DataColumn
        
        Private columnImportoPartita As Global.System.Data.DataColumn
        
        Private columnTotaleIvato As Global.System.Data.DataColumn
        
        Private columnO_Cdic As Global.System.Data.DataColumn
        
        Private columnO_Comm As Global.System.Data.DataColumn
        
        Private columnCodVt As Global.System.Data.DataColumn
        
        Private columnCodVt1 As Global.System.Data.DataColumn
        
        Private columnDataProd As Global.System.Data.DataColumn
        
        Private columnO_Ncolli As Global.System.Data.DataColumn
        
        Private columnO_Peso As Global.System.Data.DataColumn
        
        Private columnSconto3O As Global.System.Data.DataColumn
        
        Private columnSconto4O As Global.System.Data.DataColumn
        
        Private columnSpeseIncasso As Global.System.Data.DataColumn
        
        Private columnCISpeseIncasso As Global.System.Data.DataColumn
        
        Private columnSpesebolli As Global.System.Data.DataColumn
        
        Private columnCISpeseBolli As Global.System.Data.DataColumn
        
        Private columnSpeseTrasporto As Global.System.Data.DataColumn
        
        Private columnCISpeseTrasporto As Global.System.Data.DataColumn
        
        Private columnScorporo As Global.System.Data.DataColumn
        
        Private columnIdUtenteIns As Global.System.Data.DataColumn
        
        Private columnO_PesoLordo As Global.System.Data.DataColumn
        
        Private columnO_Aspetto As Global.System.Data.DataColumn
        
        Private columnValidoFinoAl As Global.System.Data.DataColumn
        
        Private columnNumCivico As Global.System.Data.DataColumn
        
        Private columnIdUtenteStampa As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniRowChanging As OrdiniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniRowChanged As OrdiniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniRowDeleting As OrdiniRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event OrdiniRowDeleted As OrdiniRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddOrdiniRow(ByVal row As OrdiniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddOrdiniRow( _
                    ByVal Anno As Short,  _
                    ByVal N_Ord As Integer,  _
                    ByVal Data_Ord As Date,  _
                    ByVal Id_anag As Integer,  _
                    ByVal Ragione_sociale As String,  _
                    ByVal Rag2 As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal CAP As String,  _
                    ByVal Località As String,  _
                    ByVal Provincia As String,  _
                    ByVal Id_pagamento As String,  _
                    ByVal Data_consegna As Date,  _
                    ByVal Stato As Byte,  _
                    ByVal Cod_iva As String,  _
                    ByVal Note As String,  _
                    ByVal TotImp As Double,  _
                    ByVal TotNI As Double,  _
                    ByVal TotIva As Double,  _
                    ByVal Totdoc As Double,  _
                    ByVal CodDiv As String,  _
                    ByVal Cambio As Double,  _
                    ByVal Porto As String,  _
                    ByVal Causale As String,  _
                    ByVal Confermato As Boolean,  _
                    ByVal CausMag As String,  _
                    ByVal CodAg As String,  _
                    ByVal Dest As Integer,  _
                    ByVal DestSped As String,  _
                    ByVal Sconto1O As Double,  _
                    ByVal Sconto2O As Double,  _
                    ByVal Trasp As String,  _
                    ByVal Mezzo As String,  _
                    ByVal NomeContatto As String,  _
                    ByVal CodIvaCliente As String,  _
                    ByVal VsOrdineNumero As String,  _
                    ByVal VsOrdineData As Date,  _
                    ByVal Libero1 As String,  _
                    ByVal Libero2 As String,  _
                    ByVal Libero3 As Double,  _
                    ByVal Libero4 As Double,  _
                    ByVal Libero5 As Date,  _
                    ByVal Libero6 As Date,  _
                    ByVal CodMag As String,  _
                    ByVal IdBanca As Integer,  _
                    ByVal Listino As String,  _
                    ByVal IdContatto As Integer,  _
                    ByVal Banca As String,  _
                    ByVal Filiale As String,  _
                    ByVal IdOrdIniziale As Integer,  _
                    ByVal Rif1 As String,  _
                    ByVal Rif2 As String,  _
                    ByVal CodMag2 As String,  _
                    ByVal Tipo_Ord As String,  _
                    ByVal ImportoPartita As Double,  _
                    ByVal TotaleIvato As Double,  _
                    ByVal O_Cdic As String,  _
                    ByVal O_Comm As String,  _
                    ByVal CodVt As String,  _
                    ByVal CodVt1 As String,  _
                    ByVal DataProd As Date,  _
                    ByVal O_Ncolli As Double,  _
                    ByVal O_Peso As Double,  _
                    ByVal Sconto3O As Double,  _
                    ByVal Sconto4O As Double,  _
                    ByVal SpeseIncasso As Double,  _
                    ByVal CISpeseIncasso As String,  _
                    ByVal Spesebolli As Double,  _
                    ByVal CISpeseBolli As String,  _
                    ByVal SpeseTrasporto As Double,  _
                    ByVal CISpeseTrasporto As String,  _
                    ByVal Scorporo As Boolean,  _
                    ByVal IdUtenteIns As Integer,  _
                    ByVal O_PesoLordo As Double,  _
                    ByVal O_Aspetto As String,  _
                    ByVal ValidoFinoAl As Date,  _
                    ByVal NumCivico As String,  _
                    ByVal IdUtenteStampa As Integer) As OrdiniRow
            Dim rowOrdiniRow As OrdiniRow = CType(Me.NewRow,OrdiniRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Anno, N_Ord, Data_Ord, Id_anag, Ragione_sociale, Rag2, Indirizzo, CAP, Località, Provincia, Id_pagamento, Data_consegna, Stato, Cod_iva, Note, TotImp, TotNI, TotIva, Totdoc, CodDiv, Cambio, Porto, Causale, Confermato, CausMag, CodAg, Dest, DestSped, Sconto1O, Sconto2O, Trasp, Mezzo, NomeContatto, CodIvaCliente, VsOrdineNumero, VsOrdineData, Libero1, Libero2, Libero3, Libero4, Libero5, Libero6, CodMag, IdBanca, Listino, IdContatto, Banca, Filiale, IdOrdIniziale, Rif1, Rif2, CodMag2, Tipo_Ord, ImportoPartita, TotaleIvato, O_Cdic, O_Comm, CodVt, CodVt1, DataProd, O_Ncolli, O_Peso, Sconto3O, Sconto4O, SpeseIncasso, CISpeseIncasso, Spesebolli, CISpeseBolli, SpeseTrasporto, CISpeseTrasporto, Scorporo, IdUtenteIns, O_PesoLordo, O_Aspetto, ValidoFinoAl, NumCivico, IdUtenteStampa}
            rowOrdiniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdiniRow)
            Return rowOrdiniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById_Ord(ByVal Id_Ord As Integer) As OrdiniRow
            Return CType(Me.Rows.Find(New Object() {Id_Ord}),OrdiniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OrdiniDataTable = CType(MyBase.Clone,OrdiniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OrdiniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId_Ord = MyBase.Columns("Id Ord")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnN_Ord = MyBase.Columns("N Ord")
            Me.columnData_Ord = MyBase.Columns("Data Ord")
            Me.columnId_anag = MyBase.Columns("Id anag")
            Me.columnRagione_sociale = MyBase.Columns("Ragione sociale")
            Me.columnRag2 = MyBase.Columns("Rag2")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnId_pagamento = MyBase.Columns("Id pagamento")
            Me.columnData_consegna = MyBase.Columns("Data consegna")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnCod_iva = MyBase.Columns("Cod iva")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnTotImp = MyBase.Columns("TotImp")
            Me.columnTotNI = MyBase.Columns("TotNI")
            Me.columnTotIva = MyBase.Columns("TotIva")
            Me.columnTotdoc = MyBase.Columns("Totdoc")
            Me.columnCodDiv = MyBase.Columns("CodDiv")
            Me.columnCambio = MyBase.Columns("Cambio")
            Me.columnPorto = MyBase.Columns("Porto")
            Me.columnCausale = MyBase.Columns("Causale")
            Me.columnConfermato = MyBase.Columns("Confermato")
            Me.columnCausMag = MyBase.Columns("CausMag")
            Me.columnCodAg = MyBase.Columns("CodAg")
            Me.columnDest = MyBase.Columns("Dest")
            Me.columnDestSped = MyBase.Columns("DestSped")
            Me.columnSconto1O = MyBase.Columns("Sconto1O")
            Me.columnSconto2O = MyBase.Columns("Sconto2O")
            Me.columnTrasp = MyBase.Columns("Trasp")
            Me.columnMezzo = MyBase.Columns("Mezzo")
            Me.columnNomeContatto = MyBase.Columns("NomeContatto")
            Me.columnCodIvaCliente = MyBase.Columns("CodIvaCliente")
            Me.columnVsOrdineNumero = MyBase.Columns("VsOrdineNumero")
            Me.columnVsOrdineData = MyBase.Columns("VsOrdineData")
            Me.columnLibero1 = MyBase.Columns("Libero1")
            Me.columnLibero2 = MyBase.Columns("Libero2")
            Me.columnLibero3 = MyBase.Columns("Libero3")
            Me.columnLibero4 = MyBase.Columns("Libero4")
            Me.columnLibero5 = MyBase.Columns("Libero5")
            Me.columnLibero6 = MyBase.Columns("Libero6")
            Me.columnCodMag = MyBase.Columns("CodMag")
            Me.columnIdBanca = MyBase.Columns("IdBanca")
            Me.columnListino = MyBase.Columns("Listino")
            Me.columnIdContatto = MyBase.Columns("IdContatto")
            Me.columnBanca = MyBase.Columns("Banca")
            Me.columnFiliale = MyBase.Columns("Filiale")
            Me.columnIdOrdIniziale = MyBase.Columns("IdOrdIniziale")
            Me.columnRif1 = MyBase.Columns("Rif1")
            Me.columnRif2 = MyBase.Columns("Rif2")
            Me.columnCodMag2 = MyBase.Columns("CodMag2")
            Me.columnTipo_Ord = MyBase.Columns("Tipo Ord")
            Me.columnImportoPartita = MyBase.Columns("ImportoPartita")
            Me.columnTotaleIvato = MyBase.Columns("TotaleIvato")
            Me.columnO_Cdic = MyBase.Columns("O_Cdic")
            Me.columnO_Comm = MyBase.Columns("O_Comm")
            Me.columnCodVt = MyBase.Columns("CodVt")
            Me.columnCodVt1 = MyBase.Columns("CodVt1")
            Me.columnDataProd = MyBase.Columns("DataProd")
            Me.columnO_Ncolli = MyBase.Columns("O_Ncolli")
            Me.columnO_Peso = MyBase.Columns("O_Peso")
            Me.columnSconto3O = MyBase.Columns("Sconto3O")
            Me.columnSconto4O = MyBase.Columns("Sconto4O")
            Me.columnSpeseIncasso = MyBase.Columns("SpeseIncasso")
            Me.columnCISpeseIncasso = MyBase.Columns("CISpeseIncasso")
            Me.columnSpesebolli = MyBase.Columns("Spesebolli")
            Me.columnCISpeseBolli = MyBase.Columns("CISpeseBolli")
            Me.columnSpeseTrasporto = MyBase.Columns("SpeseTrasporto")
            Me.columnCISpeseTrasporto = MyBase.Columns("CISpeseTrasporto")
            Me.columnScorporo = MyBase.Columns("Scorporo")
            Me.columnIdUtenteIns = MyBase.Columns("IdUtenteIns")
            Me.columnO_PesoLordo = MyBase.Columns("O_PesoLordo")
            Me.columnO_Aspetto = MyBase.Columns("O_Aspetto")
            Me.columnValidoFinoAl = MyBase.Columns("ValidoFinoAl")
            Me.columnNumCivico = MyBase.Columns("NumCivico")
            Me.columnIdUtenteStampa = MyBase.Columns("IdUtenteStampa")
        End Sub
        
    End Class
    
End Class
