Option Strict Off
Option Explicit On

Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniDataTable
        Inherits Global.System.Data.TypedTableBase(Of OrdiniRow)
        
        Private columnIdOrd As Global.System.Data.DataColumn
        
        Private columnTipoOrd As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnNOrd As Global.System.Data.DataColumn
        
        Private columnDataOrd As Global.System.Data.DataColumn
        
        Private columnIdAnag As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnRag2 As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnLocalità As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnCodPag As Global.System.Data.DataColumn
        
        Private columnIdSede As Global.System.Data.DataColumn
        
        Private columnBanca As Global.System.Data.DataColumn
        
        Private columnFiliale As Global.System.Data.DataColumn
        
        Private columnRif1 As Global.System.Data.DataColumn
        
        Private columnRif2 As Global.System.Data.DataColumn
        
        Private columnDataConsegna As Global.System.Data.DataColumn
        
        Private columnStato As Global.System.Data.DataColumn
        
        Private columnCodIva As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnTotdoc As Global.System.Data.DataColumn
        
        Private columnCodDiv As Global.System.Data.DataColumn
        
        Private columnCambio As Global.System.Data.DataColumn
        
        Private columnPorto As Global.System.Data.DataColumn
        
        Private columnCausale As Global.System.Data.DataColumn
        
        Private columnMagazzino As Global.System.Data.DataColumn
        
        Private columnCausMag As Global.System.Data.DataColumn
        
        Private columnCodAg As Global.System.Data.DataColumn
        
        Private columnDest As Global.System.Data.DataColumn
        
        Private columnDestSped As Global.System.Data.DataColumn
        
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
        
        Private columnListino As Global.System.Data.DataColumn
        
        Private columnSconto As Global.System.Data.DataColumn
        
        Private columnIdMag As Global.System.Data.DataColumn
        
        Private columnIdContatto As Global.System.Data.DataColumn
        
        Private columnIdCantiere As Global.System.Data.DataColumn
        
        Private columnSiglaPreparatore As Global.System.Data.DataColumn
        
        Private columnIdVt As Global.System.Data.DataColumn
        
        Private columnStampaTotale As Global.System.Data.DataColumn
        
        Private columnCodAgSub As Global.System.Data.DataColumn
        
        Private columnIdBanca As Global.System.Data.DataColumn
        
        Private columnIdCommessa As Global.System.Data.DataColumn
        
        Private columnIdCommessaImp As Global.System.Data.DataColumn
        
        Private columnIdCommessaGruppoImp As Global.System.Data.DataColumn
        
        Private columnGruppoImp As Global.System.Data.DataColumn
        
        Private columnSeqLancioProd As Global.System.Data.DataColumn
        
        Private columnNoteSped As Global.System.Data.DataColumn
        
        Private columnIdVt2 As Global.System.Data.DataColumn
        
        Private columnSpese2 As Global.System.Data.DataColumn
        
        Private columnCISpese2 As Global.System.Data.DataColumn
        
        Private columnTotImp As Global.System.Data.DataColumn
        
        Private columnTotNI As Global.System.Data.DataColumn
        
        Private columnTotEs As Global.System.Data.DataColumn
        
        Private columnTotIva As Global.System.Data.DataColumn
        
        Private columnTotDocIvato As Global.System.Data.DataColumn
        
        Private columnDataConsegnaConf As Global.System.Data.DataColumn
        
        Private columnGGPreavviso As Global.System.Data.DataColumn
        
        Private columnRev As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SiglaPreparatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiglaPreparatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdVtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdVt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StampaTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampaTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodAgSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodAgSub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdBancaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdBanca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdCommessaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCommessa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdCommessaImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCommessaImp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdCommessaGruppoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCommessaGruppoImp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GruppoImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppoImp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SeqLancioProdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeqLancioProd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteSpedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteSped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdVt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdVt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spese2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpese2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CISpese2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCISpese2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotImpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotImp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotNI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotEsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotEs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotDocIvatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotDocIvato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataConsegnaConfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataConsegnaConf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GGPreavvisoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGGPreavviso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RevColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRev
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As OrdiniRow
            Get
                Return CType(Me.Rows(index),OrdiniRow)
            End Get
        End Property
        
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
                    ByVal TipoOrd As String,  _
                    ByVal Anno As Short,  _
                    ByVal NOrd As Integer,  _
                    ByVal DataOrd As Date,  _
                    ByVal parentAnagraficaRowByfk_Ordini_Anagrafica As AnagraficaRow,  _
                    ByVal RagioneSociale As String,  _
                    ByVal Rag2 As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal CAP As String,  _
                    ByVal Località As String,  _
                    ByVal Provincia As String,  _
                    ByVal CodPag As String,  _
                    ByVal parentAnagraficaRowByfk_Ordini_Spedizioni As AnagraficaRow,  _
                    ByVal Banca As String,  _
                    ByVal Filiale As String,  _
                    ByVal Rif1 As String,  _
                    ByVal Rif2 As String,  _
                    ByVal DataConsegna As Date,  _
                    ByVal Stato As Byte,  _
                    ByVal CodIva As String,  _
                    ByVal Note As String,  _
                    ByVal Totdoc As Decimal,  _
                    ByVal CodDiv As String,  _
                    ByVal Cambio As Double,  _
                    ByVal Porto As String,  _
                    ByVal Causale As String,  _
                    ByVal Magazzino As String,  _
                    ByVal CausMag As String,  _
                    ByVal CodAg As String,  _
                    ByVal Dest As Integer,  _
                    ByVal DestSped As String,  _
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
                    ByVal Listino As String,  _
                    ByVal Sconto As String,  _
                    ByVal IdMag As Integer,  _
                    ByVal IdContatto As Integer,  _
                    ByVal parentAnagraficaSpedizioniRowByFK_T1_Ordini_TP_01_Cantieri As AnagraficaSpedizioniRow,  _
                    ByVal SiglaPreparatore As String,  _
                    ByVal IdVt As Integer,  _
                    ByVal StampaTotale As Boolean,  _
                    ByVal CodAgSub As String,  _
                    ByVal IdBanca As Integer,  _
                    ByVal IdCommessa As Integer,  _
                    ByVal IdCommessaImp As Integer,  _
                    ByVal IdCommessaGruppoImp As Integer,  _
                    ByVal GruppoImp As String,  _
                    ByVal SeqLancioProd As Integer,  _
                    ByVal NoteSped As String,  _
                    ByVal IdVt2 As Integer,  _
                    ByVal Spese2 As Decimal,  _
                    ByVal CISpese2 As String,  _
                    ByVal TotImp As Decimal,  _
                    ByVal TotNI As Decimal,  _
                    ByVal TotEs As Decimal,  _
                    ByVal TotIva As Decimal,  _
                    ByVal TotDocIvato As Decimal,  _
                    ByVal DataConsegnaConf As Date,  _
                    ByVal GGPreavviso As Integer,  _
                    ByVal Rev As Byte) As OrdiniRow
            Dim rowOrdiniRow As OrdiniRow = CType(Me.NewRow,OrdiniRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TipoOrd, Anno, NOrd, DataOrd, Nothing, RagioneSociale, Rag2, Indirizzo, CAP, Località, Provincia, CodPag, Nothing, Banca, Filiale, Rif1, Rif2, DataConsegna, Stato, CodIva, Note, Totdoc, CodDiv, Cambio, Porto, Causale, Magazzino, CausMag, CodAg, Dest, DestSped, Trasp, Mezzo, NomeContatto, CodIvaCliente, VsOrdineNumero, VsOrdineData, Libero1, Libero2, Libero3, Libero4, Libero5, Libero6, Listino, Sconto, IdMag, IdContatto, Nothing, SiglaPreparatore, IdVt, StampaTotale, CodAgSub, IdBanca, IdCommessa, IdCommessaImp, IdCommessaGruppoImp, GruppoImp, SeqLancioProd, NoteSped, IdVt2, Spese2, CISpese2, TotImp, TotNI, TotEs, TotIva, TotDocIvato, DataConsegnaConf, GGPreavviso, Rev}
            If (Not (parentAnagraficaRowByfk_Ordini_Anagrafica) Is Nothing) Then
                columnValuesArray(5) = parentAnagraficaRowByfk_Ordini_Anagrafica(0)
            End If
            If (Not (parentAnagraficaRowByfk_Ordini_Spedizioni) Is Nothing) Then
                columnValuesArray(13) = parentAnagraficaRowByfk_Ordini_Spedizioni(0)
            End If
            If (Not (parentAnagraficaSpedizioniRowByFK_T1_Ordini_TP_01_Cantieri) Is Nothing) Then
                columnValuesArray(48) = parentAnagraficaSpedizioniRowByFK_T1_Ordini_TP_01_Cantieri(0)
            End If
            rowOrdiniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOrdiniRow)
            Return rowOrdiniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdOrd(ByVal IdOrd As Integer) As OrdiniRow
            Return CType(Me.Rows.Find(New Object() {IdOrd}),OrdiniRow)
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
            Me.columnIdOrd = MyBase.Columns("IdOrd")
            Me.columnTipoOrd = MyBase.Columns("TipoOrd")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnNOrd = MyBase.Columns("NOrd")
            Me.columnDataOrd = MyBase.Columns("DataOrd")
            Me.columnIdAnag = MyBase.Columns("IdAnag")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnRag2 = MyBase.Columns("Rag2")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnCodPag = MyBase.Columns("CodPag")
            Me.columnIdSede = MyBase.Columns("IdSede")
            Me.columnBanca = MyBase.Columns("Banca")
            Me.columnFiliale = MyBase.Columns("Filiale")
            Me.columnRif1 = MyBase.Columns("Rif1")
            Me.columnRif2 = MyBase.Columns("Rif2")
            Me.columnDataConsegna = MyBase.Columns("DataConsegna")
            Me.columnStato = MyBase.Columns("Stato")
            Me.columnCodIva = MyBase.Columns("CodIva")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnTotdoc = MyBase.Columns("Totdoc")
            Me.columnCodDiv = MyBase.Columns("CodDiv")
            Me.columnCambio = MyBase.Columns("Cambio")
            Me.columnPorto = MyBase.Columns("Porto")
            Me.columnCausale = MyBase.Columns("Causale")
            Me.columnMagazzino = MyBase.Columns("Magazzino")
            Me.columnCausMag = MyBase.Columns("CausMag")
            Me.columnCodAg = MyBase.Columns("CodAg")
            Me.columnDest = MyBase.Columns("Dest")
            Me.columnDestSped = MyBase.Columns("DestSped")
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
            Me.columnListino = MyBase.Columns("Listino")
            Me.columnSconto = MyBase.Columns("Sconto")
            Me.columnIdMag = MyBase.Columns("IdMag")
            Me.columnIdContatto = MyBase.Columns("IdContatto")
            Me.columnIdCantiere = MyBase.Columns("IdCantiere")
            Me.columnSiglaPreparatore = MyBase.Columns("SiglaPreparatore")
            Me.columnIdVt = MyBase.Columns("IdVt")
            Me.columnStampaTotale = MyBase.Columns("StampaTotale")
            Me.columnCodAgSub = MyBase.Columns("CodAgSub")
            Me.columnIdBanca = MyBase.Columns("IdBanca")
            Me.columnIdCommessa = MyBase.Columns("IdCommessa")
            Me.columnIdCommessaImp = MyBase.Columns("IdCommessaImp")
            Me.columnIdCommessaGruppoImp = MyBase.Columns("IdCommessaGruppoImp")
            Me.columnGruppoImp = MyBase.Columns("GruppoImp")
            Me.columnSeqLancioProd = MyBase.Columns("SeqLancioProd")
            Me.columnNoteSped = MyBase.Columns("NoteSped")
            Me.columnIdVt2 = MyBase.Columns("IdVt2")
            Me.columnSpese2 = MyBase.Columns("Spese2")
            Me.columnCISpese2 = MyBase.Columns("CISpese2")
            Me.columnTotImp = MyBase.Columns("TotImp")
            Me.columnTotNI = MyBase.Columns("TotNI")
            Me.columnTotEs = MyBase.Columns("TotEs")
            Me.columnTotIva = MyBase.Columns("TotIva")
            Me.columnTotDocIvato = MyBase.Columns("TotDocIvato")
            Me.columnDataConsegnaConf = MyBase.Columns("DataConsegnaConf")
            Me.columnGGPreavviso = MyBase.Columns("GGPreavviso")
            Me.columnRev = MyBase.Columns("Rev")
        End Sub
        
    End Class
    
End Class
