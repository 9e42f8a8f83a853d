Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticoliRow)
        
        Private columnCodart As Global.System.Data.DataColumn
        
        Private columnCodArt2 As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnDescr_Suppl As Global.System.Data.DataColumn
        
        Private columnConversione As Global.System.Data.DataColumn
        
        Private columnPrezzo_vendita As Global.System.Data.DataColumn
        
        Private columnScArt1 As Global.System.Data.DataColumn
        
        Private columnScArt2 As Global.System.Data.DataColumn
        
        Private columnCodiva As Global.System.Data.DataColumn
        
        Private columnFornAb As Global.System.Data.DataColumn
        
        Private columnCosto_acquisto As Global.System.Data.DataColumn
        
        Private columnData_acquisto As Global.System.Data.DataColumn
        
        Private columnUbicazioni As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        Private columnPdc As Global.System.Data.DataColumn
        
        Private columnNote_Art As Global.System.Data.DataColumn
        
        Private columnGestione As Global.System.Data.DataColumn
        
        Private columnCodcat As Global.System.Data.DataColumn
        
        Private columnScorta As Global.System.Data.DataColumn
        
        Private columnRicarico As Global.System.Data.DataColumn
        
        Private columnNoteDescr As Global.System.Data.DataColumn
        
        Private columnStampa As Global.System.Data.DataColumn
        
        Private columnStatoUso As Global.System.Data.DataColumn
        
        Private columnCodBarre As Global.System.Data.DataColumn
        
        Private columnTipoImb As Global.System.Data.DataColumn
        
        Private columnTipoConf As Global.System.Data.DataColumn
        
        Private columnPesoConf As Global.System.Data.DataColumn
        
        Private columnOrdMin As Global.System.Data.DataColumn
        
        Private columnPezziConf As Global.System.Data.DataColumn
        
        Private columnPezziImb As Global.System.Data.DataColumn
        
        Private columnTempoAppr As Global.System.Data.DataColumn
        
        Private columnUm As Global.System.Data.DataColumn
        
        Private columnUm1 As Global.System.Data.DataColumn
        
        Private columnVini_NC As Global.System.Data.DataColumn
        
        Private columnVini_Capacità As Global.System.Data.DataColumn
        
        Private columnVini_Cod_Sfuso As Global.System.Data.DataColumn
        
        Private columnCdiC As Global.System.Data.DataColumn
        
        Private columnLibero1 As Global.System.Data.DataColumn
        
        Private columnLibero2 As Global.System.Data.DataColumn
        
        Private columnLibero3 As Global.System.Data.DataColumn
        
        Private columnLibero4 As Global.System.Data.DataColumn
        
        Private columnLibero5 As Global.System.Data.DataColumn
        
        Private columnLibero6 As Global.System.Data.DataColumn
        
        Private columnCLavoroEst As Global.System.Data.DataColumn
        
        Private columnScArt3 As Global.System.Data.DataColumn
        
        Private columnScArt4 As Global.System.Data.DataColumn
        
        Private columnVocediC As Global.System.Data.DataColumn
        
        Private columnLivelloR As Global.System.Data.DataColumn
        
        Private columnLottoEco As Global.System.Data.DataColumn
        
        Private columnConsumoAnnuo As Global.System.Data.DataColumn
        
        Private columnCostoImmag As Global.System.Data.DataColumn
        
        Private columnCostoOrdine As Global.System.Data.DataColumn
        
        Private columnAltezza As Global.System.Data.DataColumn
        
        Private columnLarghezza As Global.System.Data.DataColumn
        
        Private columnProfondità As Global.System.Data.DataColumn
        
        Private columnSoggettoRi As Global.System.Data.DataColumn
        
        Private columnCod_RAEE As Global.System.Data.DataColumn
        
        Private columnScortaMax As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnIdUtenteIns As Global.System.Data.DataColumn
        
        Private columnCodStat As Global.System.Data.DataColumn
        
        Private columnPesoLordo As Global.System.Data.DataColumn
        
        Private columnNote_Art2 As Global.System.Data.DataColumn
        
        Private columnAvvert As Global.System.Data.DataColumn
        
        Private columnNoteHTML As Global.System.Data.DataColumn
        
        Private columnEC_Imm_Update As Global.System.Data.DataColumn
        
        Private columnEC_Pubblica As Global.System.Data.DataColumn
        
        Private columnEC_Vetrina As Global.System.Data.DataColumn
        
        Private columnEC_Preorder As Global.System.Data.DataColumn
        
        Private columnEC_PreorderData As Global.System.Data.DataColumn
        
        Private columnEC_EscludiDaFeed As Global.System.Data.DataColumn
        
        Private columnEC_SpedFissa As Global.System.Data.DataColumn
        
        Private columnEC_SpedSpese As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VocediCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVocediC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LivelloRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLivelloR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LottoEcoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLottoEco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsumoAnnuoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumoAnnuo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostoImmagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostoImmag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostoOrdineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostoOrdine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AltezzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltezza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LarghezzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLarghezza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProfonditàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProfondità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoggettoRiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoggettoRi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cod_RAEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_RAEE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScortaMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScortaMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdUtenteInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdUtenteIns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PesoLordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPesoLordo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Note_Art2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote_Art2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AvvertColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvvert
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoteHTMLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteHTML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EC_Imm_UpdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC_Imm_Update
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EC_PubblicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC_Pubblica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EC_VetrinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC_Vetrina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EC_PreorderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC_Preorder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EC_PreorderDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC_PreorderData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EC_EscludiDaFeedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC_EscludiDaFeed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EC_SpedFissaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC_SpedFissa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EC_SpedSpeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEC_SpedSpese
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ArticoliRow
            Get
                Return CType(Me.Rows(index),ArticoliRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArticoliRowChanging As ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArticoliRowChanged As ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArticoliRowDeleting As ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArticoliRowDeleted As ArticoliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddArticoliRow(ByVal row As ArticoliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddArticoliRow( _
                    ByVal Codart As String,  _
                    ByVal CodArt2 As String,  _
                    ByVal Descrizione As String,  _
                    ByVal Descr_Suppl As String,  _
                    ByVal Conversione As Double,  _
                    ByVal Prezzo_vendita As Double,  _
                    ByVal ScArt1 As Double,  _
                    ByVal ScArt2 As Double,  _
                    ByVal Codiva As String,  _
                    ByVal FornAb As Integer,  _
                    ByVal Costo_acquisto As Double,  _
                    ByVal Data_acquisto As Date,  _
                    ByVal Ubicazioni As String,  _
                    ByVal Peso As Double,  _
                    ByVal Pdc As String,  _
                    ByVal Note_Art As String,  _
                    ByVal Gestione As Byte,  _
                    ByVal Codcat As String,  _
                    ByVal Scorta As Double,  _
                    ByVal Ricarico As Double,  _
                    ByVal NoteDescr As String,  _
                    ByVal Stampa As Byte,  _
                    ByVal StatoUso As Byte,  _
                    ByVal CodBarre As String,  _
                    ByVal TipoImb As String,  _
                    ByVal TipoConf As String,  _
                    ByVal PesoConf As Double,  _
                    ByVal OrdMin As Integer,  _
                    ByVal PezziConf As Integer,  _
                    ByVal PezziImb As Integer,  _
                    ByVal TempoAppr As Integer,  _
                    ByVal Um As String,  _
                    ByVal Um1 As String,  _
                    ByVal Vini_NC As String,  _
                    ByVal Vini_Capacità As Double,  _
                    ByVal Vini_Cod_Sfuso As String,  _
                    ByVal CdiC As String,  _
                    ByVal Libero1 As String,  _
                    ByVal Libero2 As String,  _
                    ByVal Libero3 As Double,  _
                    ByVal Libero4 As Double,  _
                    ByVal Libero5 As Date,  _
                    ByVal Libero6 As Date,  _
                    ByVal CLavoroEst As Boolean,  _
                    ByVal ScArt3 As Double,  _
                    ByVal ScArt4 As Double,  _
                    ByVal VocediC As String,  _
                    ByVal LivelloR As Double,  _
                    ByVal LottoEco As Double,  _
                    ByVal ConsumoAnnuo As Double,  _
                    ByVal CostoImmag As Double,  _
                    ByVal CostoOrdine As Double,  _
                    ByVal Altezza As Double,  _
                    ByVal Larghezza As Double,  _
                    ByVal Profondità As Double,  _
                    ByVal SoggettoRi As Boolean,  _
                    ByVal Cod_RAEE As String,  _
                    ByVal ScortaMax As Double,  _
                    ByVal Marca As String,  _
                    ByVal IdUtenteIns As Integer,  _
                    ByVal CodStat As String,  _
                    ByVal PesoLordo As Double,  _
                    ByVal Note_Art2 As String,  _
                    ByVal Avvert As String,  _
                    ByVal NoteHTML As String,  _
                    ByVal EC_Imm_Update As Boolean,  _
                    ByVal EC_Pubblica As Boolean,  _
                    ByVal EC_Vetrina As Boolean,  _
                    ByVal EC_Preorder As Boolean,  _
                    ByVal EC_PreorderData As Date,  _
                    ByVal EC_EscludiDaFeed As Boolean,  _
                    ByVal EC_SpedFissa As Boolean,  _
                    ByVal EC_SpedSpese As Double) As ArticoliRow
            Dim rowArticoliRow As ArticoliRow = CType(Me.NewRow,ArticoliRow)
            Dim columnValuesArray() As Object = New Object() {Codart, CodArt2, Descrizione, Descr_Suppl, Conversione, Prezzo_vendita, ScArt1, ScArt2, Codiva, FornAb, Costo_acquisto, Data_acquisto, Ubicazioni, Peso, Pdc, Note_Art, Gestione, Codcat, Scorta, Ricarico, NoteDescr, Stampa, StatoUso, CodBarre, TipoImb, TipoConf, PesoConf, OrdMin, PezziConf, PezziImb, TempoAppr, Um, Um1, Vini_NC, Vini_Capacità, Vini_Cod_Sfuso, CdiC, Libero1, Libero2, Libero3, Libero4, Libero5, Libero6, CLavoroEst, ScArt3, ScArt4, VocediC, LivelloR, LottoEco, ConsumoAnnuo, CostoImmag, CostoOrdine, Altezza, Larghezza, Profondità, SoggettoRi, Cod_RAEE, ScortaMax, Marca, IdUtenteIns, CodStat, PesoLordo, Note_Art2, Avvert, NoteHTML, EC_Imm_Update, EC_Pubblica, EC_Vetrina, EC_Preorder, EC_PreorderData, EC_EscludiDaFeed, EC_SpedFissa, EC_SpedSpese}
            rowArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowArticoliRow)
            Return rowArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByCodart(ByVal Codart As String) As ArticoliRow
            Return CType(Me.Rows.Find(New Object() {Codart}),ArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ArticoliDataTable = CType(MyBase.Clone,ArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ArticoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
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
            Me.columnEC_Imm_Update = MyBase.Columns("EC_Imm_Update")
            Me.columnEC_Pubblica = MyBase.Columns("EC_Pubblica")
            Me.columnEC_Vetrina = MyBase.Columns("EC_Vetrina")
            Me.columnEC_Preorder = MyBase.Columns("EC_Preorder")
            Me.columnEC_PreorderData = MyBase.Columns("EC_PreorderData")
            Me.columnEC_EscludiDaFeed = MyBase.Columns("EC_EscludiDaFeed")
            Me.columnEC_SpedFissa = MyBase.Columns("EC_SpedFissa")
            Me.columnEC_SpedSpese = MyBase.Columns("EC_SpedSpese")
        End Sub
        
    End Class
    
End Class
