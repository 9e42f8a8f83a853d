Option Strict Off
Option Explicit On

Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnagraficaRow)
        
        Private columnIdAnag As Global.System.Data.DataColumn
        
        Private columnCodAnag As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnRagioneSociale As Global.System.Data.DataColumn
        
        Private columnRag2 As Global.System.Data.DataColumn
        
        Private columnIndirizzo As Global.System.Data.DataColumn
        
        Private columnCAP As Global.System.Data.DataColumn
        
        Private columnLocalità As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnPartitaIVA As Global.System.Data.DataColumn
        
        Private columnCodiceFiscale As Global.System.Data.DataColumn
        
        Private columnNumeroTelefono As Global.System.Data.DataColumn
        
        Private columnNumeroFax As Global.System.Data.DataColumn
        
        Private columnCell As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnInternet As Global.System.Data.DataColumn
        
        Private columnCodPag As Global.System.Data.DataColumn
        
        Private columnCodIva As Global.System.Data.DataColumn
        
        Private columnNsBanca As Global.System.Data.DataColumn
        
        Private columnGGscad As Global.System.Data.DataColumn
        
        Private columnAvvert As Global.System.Data.DataColumn
        
        Private columnSpese1 As Global.System.Data.DataColumn
        
        Private columnSpese2 As Global.System.Data.DataColumn
        
        Private columnFido As Global.System.Data.DataColumn
        
        Private columnSconti As Global.System.Data.DataColumn
        
        Private columnNotedoc As Global.System.Data.DataColumn
        
        Private columnNota As Global.System.Data.DataColumn
        
        Private columnnoscad1 As Global.System.Data.DataColumn
        
        Private columnnoscad2 As Global.System.Data.DataColumn
        
        Private columnnoscad3 As Global.System.Data.DataColumn
        
        Private columnnoscad4 As Global.System.Data.DataColumn
        
        Private columnCodPdc As Global.System.Data.DataColumn
        
        Private columnCodDiv As Global.System.Data.DataColumn
        
        Private columnPorto As Global.System.Data.DataColumn
        
        Private columnCausVendita As Global.System.Data.DataColumn
        
        Private columnCodvt As Global.System.Data.DataColumn
        
        Private columnCodag As Global.System.Data.DataColumn
        
        Private columnNazione As Global.System.Data.DataColumn
        
        Private columnSoggRI As Global.System.Data.DataColumn
        
        Private columnIndPF As Global.System.Data.DataColumn
        
        Private columnCapPF As Global.System.Data.DataColumn
        
        Private columnLocPF As Global.System.Data.DataColumn
        
        Private columnPR As Global.System.Data.DataColumn
        
        Private columnLocNascita As Global.System.Data.DataColumn
        
        Private columnPrNascita As Global.System.Data.DataColumn
        
        Private columnDataNascita As Global.System.Data.DataColumn
        
        Private columnSesso As Global.System.Data.DataColumn
        
        Private columnCausVers As Global.System.Data.DataColumn
        
        Private columnNatura As Global.System.Data.DataColumn
        
        Private columnDataCost As Global.System.Data.DataColumn
        
        Private columnCognome As Global.System.Data.DataColumn
        
        Private columnNome As Global.System.Data.DataColumn
        
        Private columnDocumento As Global.System.Data.DataColumn
        
        Private columnSesso1 As Global.System.Data.DataColumn
        
        Private columnLocNascita1 As Global.System.Data.DataColumn
        
        Private columnPrNascita1 As Global.System.Data.DataColumn
        
        Private columnDataNascita1 As Global.System.Data.DataColumn
        
        Private columnTipoIva As Global.System.Data.DataColumn
        
        Private columnTipoAcq As Global.System.Data.DataColumn
        
        Private columnFatt_Singola As Global.System.Data.DataColumn
        
        Private columnListino As Global.System.Data.DataColumn
        
        Private columnDescDoc As Global.System.Data.DataColumn
        
        Private columnModSconti As Global.System.Data.DataColumn
        
        Private columnCodCat As Global.System.Data.DataColumn
        
        Private columnIdParent As Global.System.Data.DataColumn
        
        Private columnArea As Global.System.Data.DataColumn
        
        Private columnBloccato As Global.System.Data.DataColumn
        
        Private columnMotivoBlocco As Global.System.Data.DataColumn
        
        Private columnIvaSosp As Global.System.Data.DataColumn
        
        Private columnModProvv As Global.System.Data.DataColumn
        
        Private columnProvv As Global.System.Data.DataColumn
        
        Private columnDataModifica As Global.System.Data.DataColumn
        
        Private columnNoteInterne As Global.System.Data.DataColumn
        
        Private columnLinguaPredefinita As Global.System.Data.DataColumn
        
        Private columnTipoCodArt As Global.System.Data.DataColumn
        
        Private columnPrivacyFirmata As Global.System.Data.DataColumn
        
        Private columnPrivacyData As Global.System.Data.DataColumn
        
        Private columnPrivacyStato As Global.System.Data.DataColumn
        
        Private columnCodAgSub As Global.System.Data.DataColumn
        
        Private columnNotaIntento As Global.System.Data.DataColumn
        
        Private columnProvvSub As Global.System.Data.DataColumn
        
        Private columnModProvvSub As Global.System.Data.DataColumn
        
        Private columnDesAttività As Global.System.Data.DataColumn
        
        Private columnDataIdent As Global.System.Data.DataColumn
        
        Private columnNonSoggettoAnti As Global.System.Data.DataColumn
        
        Private columnDocumento_Scadenza As Global.System.Data.DataColumn
        
        Private columnCodFiscPF As Global.System.Data.DataColumn
        
        Private columnNoPrezziDocumenti As Global.System.Data.DataColumn
        
        Private columnNoPrezziOrdini As Global.System.Data.DataColumn
        
        Private columnSpese3 As Global.System.Data.DataColumn
        
        Private columnScontiRiga As Global.System.Data.DataColumn
        
        Private columnScontiCalce As Global.System.Data.DataColumn
        
        Private columnRAEE As Global.System.Data.DataColumn
        
        Private columnNomeBreve As Global.System.Data.DataColumn
        
        Private columnRev As Global.System.Data.DataColumn
        
        Private columnTipoAgente As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnagraficaRowChanging As AnagraficaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnagraficaRowChanged As AnagraficaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnagraficaRowDeleting As AnagraficaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AnagraficaRowDeleted As AnagraficaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvv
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
        Public ReadOnly Property NoteInterneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteInterne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LinguaPredefinitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinguaPredefinita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoCodArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCodArt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrivacyFirmataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivacyFirmata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrivacyDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivacyData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrivacyStatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivacyStato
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
        Public ReadOnly Property NotaIntentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotaIntento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProvvSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvvSub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModProvvSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModProvvSub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DesAttivitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesAttività
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataIdentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataIdent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NonSoggettoAntiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonSoggettoAnti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Documento_ScadenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumento_Scadenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodFiscPFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFiscPF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoPrezziDocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoPrezziDocumenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NoPrezziOrdiniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoPrezziOrdini
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Spese3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpese3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScontiRigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScontiRiga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScontiCalceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScontiCalce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RAEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAEE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NomeBreveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeBreve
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoAgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAgente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AnagraficaRow
            Get
                Return CType(Me.Rows(index),AnagraficaRow)
            End Get
        End Property
        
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
                    ByVal RagioneSociale As String,  _
                    ByVal Rag2 As String,  _
                    ByVal Indirizzo As String,  _
                    ByVal CAP As String,  _
                    ByVal Località As String,  _
                    ByVal Provincia As String,  _
                    ByVal PartitaIVA As String,  _
                    ByVal CodiceFiscale As String,  _
                    ByVal NumeroTelefono As String,  _
                    ByVal NumeroFax As String,  _
                    ByVal Cell As String,  _
                    ByVal EMAIL As String,  _
                    ByVal Internet As String,  _
                    ByVal CodPag As String,  _
                    ByVal parentIvaRowByFK_IVA_ANAGRAFICA As IvaRow,  _
                    ByVal NsBanca As String,  _
                    ByVal GGscad As Byte,  _
                    ByVal Avvert As String,  _
                    ByVal Spese1 As Decimal,  _
                    ByVal Spese2 As Decimal,  _
                    ByVal Fido As Decimal,  _
                    ByVal Sconti As String,  _
                    ByVal Notedoc As Boolean,  _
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
                    ByVal TipoIva As Byte,  _
                    ByVal TipoAcq As String,  _
                    ByVal Fatt_Singola As Boolean,  _
                    ByVal Listino As String,  _
                    ByVal DescDoc As Byte,  _
                    ByVal ModSconti As Byte,  _
                    ByVal CodCat As String,  _
                    ByVal parentAnagraficaRowByFK__T0_Anagra__IdPar__5046D714 As AnagraficaRow,  _
                    ByVal Area As String,  _
                    ByVal Bloccato As Boolean,  _
                    ByVal MotivoBlocco As String,  _
                    ByVal IvaSosp As Boolean,  _
                    ByVal ModProvv As Byte,  _
                    ByVal Provv As Double,  _
                    ByVal DataModifica As Date,  _
                    ByVal NoteInterne As String,  _
                    ByVal parentLingueRowByFK_T0_Anagrafica_T0_Lingue As LingueRow,  _
                    ByVal TipoCodArt As Byte,  _
                    ByVal PrivacyFirmata As Boolean,  _
                    ByVal PrivacyData As Date,  _
                    ByVal PrivacyStato As Byte,  _
                    ByVal CodAgSub As String,  _
                    ByVal NotaIntento As String,  _
                    ByVal ProvvSub As Double,  _
                    ByVal ModProvvSub As Byte,  _
                    ByVal DesAttività As String,  _
                    ByVal DataIdent As Date,  _
                    ByVal NonSoggettoAnti As Boolean,  _
                    ByVal Documento_Scadenza As Date,  _
                    ByVal CodFiscPF As String,  _
                    ByVal NoPrezziDocumenti As Boolean,  _
                    ByVal NoPrezziOrdini As Boolean,  _
                    ByVal Spese3 As Decimal,  _
                    ByVal ScontiRiga As String,  _
                    ByVal ScontiCalce As String,  _
                    ByVal RAEE As Boolean,  _
                    ByVal NomeBreve As String,  _
                    ByVal Rev As Byte,  _
                    ByVal TipoAgente As Byte) As AnagraficaRow
            Dim rowAnagraficaRow As AnagraficaRow = CType(Me.NewRow,AnagraficaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodAnag, Tipo, RagioneSociale, Rag2, Indirizzo, CAP, Località, Provincia, PartitaIVA, CodiceFiscale, NumeroTelefono, NumeroFax, Cell, EMAIL, Internet, CodPag, Nothing, NsBanca, GGscad, Avvert, Spese1, Spese2, Fido, Sconti, Notedoc, Nota, noscad1, noscad2, noscad3, noscad4, CodPdc, CodDiv, Porto, CausVendita, Codvt, Codag, Nazione, SoggRI, IndPF, CapPF, LocPF, PR, LocNascita, PrNascita, DataNascita, Sesso, CausVers, Natura, DataCost, Cognome, Nome, Documento, Sesso1, LocNascita1, PrNascita1, DataNascita1, TipoIva, TipoAcq, Fatt_Singola, Listino, DescDoc, ModSconti, CodCat, Nothing, Area, Bloccato, MotivoBlocco, IvaSosp, ModProvv, Provv, DataModifica, NoteInterne, Nothing, TipoCodArt, PrivacyFirmata, PrivacyData, PrivacyStato, CodAgSub, NotaIntento, ProvvSub, ModProvvSub, DesAttività, DataIdent, NonSoggettoAnti, Documento_Scadenza, CodFiscPF, NoPrezziDocumenti, NoPrezziOrdini, Spese3, ScontiRiga, ScontiCalce, RAEE, NomeBreve, Rev, TipoAgente}
            If (Not (parentIvaRowByFK_IVA_ANAGRAFICA) Is Nothing) Then
                columnValuesArray(17) = parentIvaRowByFK_IVA_ANAGRAFICA(0)
            End If
            If (Not (parentAnagraficaRowByFK__T0_Anagra__IdPar__5046D714) Is Nothing) Then
                columnValuesArray(64) = parentAnagraficaRowByFK__T0_Anagra__IdPar__5046D714(0)
            End If
            If (Not (parentLingueRowByFK_T0_Anagrafica_T0_Lingue) Is Nothing) Then
                columnValuesArray(73) = parentLingueRowByFK_T0_Anagrafica_T0_Lingue(0)
            End If
            rowAnagraficaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnagraficaRow)
            Return rowAnagraficaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIdAnag(ByVal IdAnag As Integer) As AnagraficaRow
            Return CType(Me.Rows.Find(New Object() {IdAnag}),AnagraficaRow)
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
            Me.columnIdAnag = MyBase.Columns("IdAnag")
            Me.columnCodAnag = MyBase.Columns("CodAnag")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnRag2 = MyBase.Columns("Rag2")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnLocalità = MyBase.Columns("Località")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnPartitaIVA = MyBase.Columns("PartitaIVA")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnNumeroTelefono = MyBase.Columns("NumeroTelefono")
            Me.columnNumeroFax = MyBase.Columns("NumeroFax")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnInternet = MyBase.Columns("Internet")
            Me.columnCodPag = MyBase.Columns("CodPag")
            Me.columnCodIva = MyBase.Columns("CodIva")
            Me.columnNsBanca = MyBase.Columns("NsBanca")
            Me.columnGGscad = MyBase.Columns("GGscad")
            Me.columnAvvert = MyBase.Columns("Avvert")
            Me.columnSpese1 = MyBase.Columns("Spese1")
            Me.columnSpese2 = MyBase.Columns("Spese2")
            Me.columnFido = MyBase.Columns("Fido")
            Me.columnSconti = MyBase.Columns("Sconti")
            Me.columnNotedoc = MyBase.Columns("Notedoc")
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
            Me.columnTipoIva = MyBase.Columns("TipoIva")
            Me.columnTipoAcq = MyBase.Columns("TipoAcq")
            Me.columnFatt_Singola = MyBase.Columns("Fatt_Singola")
            Me.columnListino = MyBase.Columns("Listino")
            Me.columnDescDoc = MyBase.Columns("DescDoc")
            Me.columnModSconti = MyBase.Columns("ModSconti")
            Me.columnCodCat = MyBase.Columns("CodCat")
            Me.columnIdParent = MyBase.Columns("IdParent")
            Me.columnArea = MyBase.Columns("Area")
            Me.columnBloccato = MyBase.Columns("Bloccato")
            Me.columnMotivoBlocco = MyBase.Columns("MotivoBlocco")
            Me.columnIvaSosp = MyBase.Columns("IvaSosp")
            Me.columnModProvv = MyBase.Columns("ModProvv")
            Me.columnProvv = MyBase.Columns("Provv")
            Me.columnDataModifica = MyBase.Columns("DataModifica")
            Me.columnNoteInterne = MyBase.Columns("NoteInterne")
            Me.columnLinguaPredefinita = MyBase.Columns("LinguaPredefinita")
            Me.columnTipoCodArt = MyBase.Columns("TipoCodArt")
            Me.columnPrivacyFirmata = MyBase.Columns("PrivacyFirmata")
            Me.columnPrivacyData = MyBase.Columns("PrivacyData")
            Me.columnPrivacyStato = MyBase.Columns("PrivacyStato")
            Me.columnCodAgSub = MyBase.Columns("CodAgSub")
            Me.columnNotaIntento = MyBase.Columns("NotaIntento")
            Me.columnProvvSub = MyBase.Columns("ProvvSub")
            Me.columnModProvvSub = MyBase.Columns("ModProvvSub")
            Me.columnDesAttività = MyBase.Columns("DesAttività")
            Me.columnDataIdent = MyBase.Columns("DataIdent")
            Me.columnNonSoggettoAnti = MyBase.Columns("NonSoggettoAnti")
            Me.columnDocumento_Scadenza = MyBase.Columns("Documento_Scadenza")
            Me.columnCodFiscPF = MyBase.Columns("CodFiscPF")
            Me.columnNoPrezziDocumenti = MyBase.Columns("NoPrezziDocumenti")
            Me.columnNoPrezziOrdini = MyBase.Columns("NoPrezziOrdini")
            Me.columnSpese3 = MyBase.Columns("Spese3")
            Me.columnScontiRiga = MyBase.Columns("ScontiRiga")
            Me.columnScontiCalce = MyBase.Columns("ScontiCalce")
            Me.columnRAEE = MyBase.Columns("RAEE")
            Me.columnNomeBreve = MyBase.Columns("NomeBreve")
            Me.columnRev = MyBase.Columns("Rev")
            Me.columnTipoAgente = MyBase.Columns("TipoAgente")
        End Sub
        
    End Class
    
End Class
