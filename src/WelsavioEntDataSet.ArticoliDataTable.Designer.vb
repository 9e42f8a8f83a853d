Option Strict Off
Option Explicit On

Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArticoli = CType(MyBase.Tables("Articoli"),ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticoli) Is Nothing) Then
                Me.tableArticoli.InitVars
            End If
        End If
        Me.tableCatMerc = CType(MyBase.Tables("CatMerc"),CatMercDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatMerc) Is Nothing) Then
                Me.tableCatMerc.InitVars
            End If
        End If
        Me.tableIva = CType(MyBase.Tables("Iva"),IvaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIva) Is Nothing) Then
                Me.tableIva.InitVars
            End If
        End If
        Me.tableArticoli_Lingue = CType(MyBase.Tables("Articoli_Lingue"),Articoli_LingueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticoli_Lingue) Is Nothing) Then
                Me.tableArticoli_Lingue.InitVars
            End If
        End If
        Me.tableGenerica = CType(MyBase.Tables("Generica"),GenericaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenerica) Is Nothing) Then
                Me.tableGenerica.InitVars
            End If
        End If
        Me.tableLingue = CType(MyBase.Tables("Lingue"),LingueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLingue) Is Nothing) Then
                Me.tableLingue.InitVars
            End If
        End If
        Me.tableArticoli_Marche = CType(MyBase.Tables("Articoli_Marche"),Articoli_MarcheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticoli_Marche) Is Nothing) Then
                Me.tableArticoli_Marche.InitVars
            End If
        End If
        Me.tableAnagrafica = CType(MyBase.Tables("Anagrafica"),AnagraficaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagrafica) Is Nothing) Then
                Me.tableAnagrafica.InitVars
            End If
        End If
        Me.tableAnagraficaSpedizioni = CType(MyBase.Tables("AnagraficaSpedizioni"),AnagraficaSpedizioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagraficaSpedizioni) Is Nothing) Then
                Me.tableAnagraficaSpedizioni.InitVars
            End If
        End If
        Me.tableQ_Articoli = CType(MyBase.Tables("Q_Articoli"),Q_ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_Articoli) Is Nothing) Then
                Me.tableQ_Articoli.InitVars
            End If
        End If
        Me.tableQ_Categorie = CType(MyBase.Tables("Q_Categorie"),Q_CategorieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_Categorie) Is Nothing) Then
                Me.tableQ_Categorie.InitVars
            End If
        End If
        Me.tableQ_Pagamenti = CType(MyBase.Tables("Q_Pagamenti"),Q_PagamentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_Pagamenti) Is Nothing) Then
                Me.tableQ_Pagamenti.InitVars
            End If
        End If
        Me.tableQ_Produttori = CType(MyBase.Tables("Q_Produttori"),Q_ProduttoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_Produttori) Is Nothing) Then
                Me.tableQ_Produttori.InitVars
            End If
        End If
        Me.tableListini = CType(MyBase.Tables("Listini"),ListiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListini) Is Nothing) Then
                Me.tableListini.InitVars
            End If
        End If
        Me.tableAnagraficaListini = CType(MyBase.Tables("AnagraficaListini"),AnagraficaListiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagraficaListini) Is Nothing) Then
                Me.tableAnagraficaListini.InitVars
            End If
        End If
        Me.tableOrdini = CType(MyBase.Tables("Ordini"),OrdiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdini) Is Nothing) Then
                Me.tableOrdini.InitVars
            End If
        End If
        Me.tableOrdiniSotto = CType(MyBase.Tables("OrdiniSotto"),OrdiniSottoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdiniSotto) Is Nothing) Then
                Me.tableOrdiniSotto.InitVars
            End If
        End If
        Me.tableQ_Anagrafica_Listini = CType(MyBase.Tables("Q_Anagrafica_Listini"),Q_Anagrafica_ListiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_Anagrafica_Listini) Is Nothing) Then
                Me.tableQ_Anagrafica_Listini.InitVars
            End If
        End If
        Me.tableDati_Azienda = CType(MyBase.Tables("Dati Azienda"),Dati_AziendaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDati_Azienda) Is Nothing) Then
                Me.tableDati_Azienda.InitVars
            End If
        End If
        Me.tableFotoDaCopiare = CType(MyBase.Tables("FotoDaCopiare"),FotoDaCopiareDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFotoDaCopiare) Is Nothing) Then
                Me.tableFotoDaCopiare.InitVars
            End If
        End If
        Me.tableT0_FotoTipi = CType(MyBase.Tables("T0_FotoTipi"),T0_FotoTipiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT0_FotoTipi) Is Nothing) Then
                Me.tableT0_FotoTipi.InitVars
            End If
        End If
        Me.relationFK_T0_Articoli_T0_Articoli = Me.Relations("FK_T0_Articoli_T0_Articoli")
        Me.relationFK_IVA_ARTICOLI = Me.Relations("FK_IVA_ARTICOLI")
        Me.relationFK_T0_Articoli_Lingue_T0_Articoli = Me.Relations("FK_T0_Articoli_Lingue_T0_Articoli")
        Me.relationFK_T0_Articoli_Lingue_T0_Lingue = Me.Relations("FK_T0_Articoli_Lingue_T0_Lingue")
        Me.relationFK__T0_Anagra__IdPar__5046D714 = Me.Relations("FK__T0_Anagra__IdPar__5046D714")
        Me.relationFK_IVA_ANAGRAFICA = Me.Relations("FK_IVA_ANAGRAFICA")
        Me.relationFK_T0_Anagrafica_T0_Lingue = Me.Relations("FK_T0_Anagrafica_T0_Lingue")
        Me.relationFK_TP_01_Cantieri_T0_Anagrafica = Me.Relations("FK_TP_01_Cantieri_T0_Anagrafica")
        Me.relationFK_T0_Articoli_LISTINI = Me.Relations("FK_T0_Articoli_LISTINI")
        Me.relationfk_Ordini_Anagrafica = Me.Relations("fk_Ordini_Anagrafica")
        Me.relationfk_Ordini_Spedizioni = Me.Relations("fk_Ordini_Spedizioni")
        Me.relationFK_T1_Ordini_TP_01_Cantieri = Me.Relations("FK_T1_Ordini_TP_01_Cantieri")
        Me.relationFK_T1_Ordini_sotto_T1_Ordini_sotto = Me.Relations("FK_T1_Ordini_sotto_T1_Ordini_sotto")
        Me.relationFK_IVA_ORDINI = Me.Relations("FK_IVA_ORDINI")
        Me.relationFK_T1_Ordini_sotto_T0_Articoli = Me.Relations("FK_T1_Ordini_sotto_T0_Articoli")
        Me.relationFK_T1_Ordini_sotto_T1_Ordini = Me.Relations("FK_T1_Ordini_sotto_T1_Ordini")
        Me.relationFK_Dati_Azienda_T0_Articoli = Me.Relations("FK_Dati Azienda_T0 Articoli")
        Me.relationFK_T0_Articoli_Foto_T0_Articoli = Me.Relations("FK_T0_Articoli_Foto_T0 Articoli")
        Me.relationFK_T0_Articoli_T0_Articoli_Marche = Me.Relations("FK_T0 Articoli_T0_Articoli_Marche")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "WelsavioEntDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/WelsavioEntDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableArticoli = New ArticoliDataTable()
        MyBase.Tables.Add(Me.tableArticoli)
        Me.tableCatMerc = New CatMercDataTable()
        MyBase.Tables.Add(Me.tableCatMerc)
        Me.tableIva = New IvaDataTable()
        MyBase.Tables.Add(Me.tableIva)
        Me.tableArticoli_Lingue = New Articoli_LingueDataTable()
        MyBase.Tables.Add(Me.tableArticoli_Lingue)
        Me.tableGenerica = New GenericaDataTable()
        MyBase.Tables.Add(Me.tableGenerica)
        Me.tableLingue = New LingueDataTable()
        MyBase.Tables.Add(Me.tableLingue)
        Me.tableArticoli_Marche = New Articoli_MarcheDataTable()
        MyBase.Tables.Add(Me.tableArticoli_Marche)
        Me.tableAnagrafica = New AnagraficaDataTable()
        MyBase.Tables.Add(Me.tableAnagrafica)
        Me.tableAnagraficaSpedizioni = New AnagraficaSpedizioniDataTable()
        MyBase.Tables.Add(Me.tableAnagraficaSpedizioni)
        Me.tableQ_Articoli = New Q_ArticoliDataTable()
        MyBase.Tables.Add(Me.tableQ_Articoli)
        Me.tableQ_Categorie = New Q_CategorieDataTable()
        MyBase.Tables.Add(Me.tableQ_Categorie)
        Me.tableQ_Pagamenti = New Q_PagamentiDataTable()
        MyBase.Tables.Add(Me.tableQ_Pagamenti)
        Me.tableQ_Produttori = New Q_ProduttoriDataTable()
        MyBase.Tables.Add(Me.tableQ_Produttori)
        Me.tableListini = New ListiniDataTable()
        MyBase.Tables.Add(Me.tableListini)
        Me.tableAnagraficaListini = New AnagraficaListiniDataTable()
        MyBase.Tables.Add(Me.tableAnagraficaListini)
        Me.tableOrdini = New OrdiniDataTable()
        MyBase.Tables.Add(Me.tableOrdini)
        Me.tableOrdiniSotto = New OrdiniSottoDataTable()
        MyBase.Tables.Add(Me.tableOrdiniSotto)
        Me.tableQ_Anagrafica_Listini = New Q_Anagrafica_ListiniDataTable()
        MyBase.Tables.Add(Me.tableQ_Anagrafica_Listini)
        Me.tableDati_Azienda = New Dati_AziendaDataTable()
        MyBase.Tables.Add(Me.tableDati_Azienda)
        Me.tableFotoDaCopiare = New FotoDaCopiareDataTable()
        MyBase.Tables.Add(Me.tableFotoDaCopiare)
        Me.tableT0_FotoTipi = New T0_FotoTipiDataTable()
        MyBase.Tables.Add(Me.tableT0_FotoTipi)
        Me.relationFK_T0_Articoli_T0_Articoli = New Global.System.Data.DataRelation("FK_T0_Articoli_T0_Articoli", New Global.System.Data.DataColumn() {Me.tableArticoli.CodartColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.CodArtMagazzinoColumn}, false)
        Me.Relations.Add(Me.relationFK_T0_Articoli_T0_Articoli)
        Me.relationFK_IVA_ARTICOLI = New Global.System.Data.DataRelation("FK_IVA_ARTICOLI", New Global.System.Data.DataColumn() {Me.tableIva.CodIvaColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.CodivaColumn}, false)
        Me.Relations.Add(Me.relationFK_IVA_ARTICOLI)
        Me.relationFK_T0_Articoli_Lingue_T0_Articoli = New Global.System.Data.DataRelation("FK_T0_Articoli_Lingue_T0_Articoli", New Global.System.Data.DataColumn() {Me.tableArticoli.CodartColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli_Lingue.CodArtColumn}, false)
        Me.Relations.Add(Me.relationFK_T0_Articoli_Lingue_T0_Articoli)
        Me.relationFK_T0_Articoli_Lingue_T0_Lingue = New Global.System.Data.DataRelation("FK_T0_Articoli_Lingue_T0_Lingue", New Global.System.Data.DataColumn() {Me.tableLingue.CodLinguaColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli_Lingue.CodLinguaColumn}, false)
        Me.Relations.Add(Me.relationFK_T0_Articoli_Lingue_T0_Lingue)
        Me.relationFK__T0_Anagra__IdPar__5046D714 = New Global.System.Data.DataRelation("FK__T0_Anagra__IdPar__5046D714", New Global.System.Data.DataColumn() {Me.tableAnagrafica.IdAnagColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafica.IdParentColumn}, false)
        Me.Relations.Add(Me.relationFK__T0_Anagra__IdPar__5046D714)
        Me.relationFK_IVA_ANAGRAFICA = New Global.System.Data.DataRelation("FK_IVA_ANAGRAFICA", New Global.System.Data.DataColumn() {Me.tableIva.CodIvaColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafica.CodIvaColumn}, false)
        Me.Relations.Add(Me.relationFK_IVA_ANAGRAFICA)
        Me.relationFK_T0_Anagrafica_T0_Lingue = New Global.System.Data.DataRelation("FK_T0_Anagrafica_T0_Lingue", New Global.System.Data.DataColumn() {Me.tableLingue.CodLinguaColumn}, New Global.System.Data.DataColumn() {Me.tableAnagrafica.LinguaPredefinitaColumn}, false)
        Me.Relations.Add(Me.relationFK_T0_Anagrafica_T0_Lingue)
        Me.relationFK_TP_01_Cantieri_T0_Anagrafica = New Global.System.Data.DataRelation("FK_TP_01_Cantieri_T0_Anagrafica", New Global.System.Data.DataColumn() {Me.tableAnagrafica.IdAnagColumn}, New Global.System.Data.DataColumn() {Me.tableAnagraficaSpedizioni.IdAnagColumn}, false)
        Me.Relations.Add(Me.relationFK_TP_01_Cantieri_T0_Anagrafica)
        Me.relationFK_T0_Articoli_LISTINI = New Global.System.Data.DataRelation("FK_T0_Articoli_LISTINI", New Global.System.Data.DataColumn() {Me.tableArticoli.CodartColumn}, New Global.System.Data.DataColumn() {Me.tableAnagraficaListini.CodArtColumn}, false)
        Me.Relations.Add(Me.relationFK_T0_Articoli_LISTINI)
        Me.relationfk_Ordini_Anagrafica = New Global.System.Data.DataRelation("fk_Ordini_Anagrafica", New Global.System.Data.DataColumn() {Me.tableAnagrafica.IdAnagColumn}, New Global.System.Data.DataColumn() {Me.tableOrdini.IdAnagColumn}, false)
        Me.Relations.Add(Me.relationfk_Ordini_Anagrafica)
        Me.relationfk_Ordini_Spedizioni = New Global.System.Data.DataRelation("fk_Ordini_Spedizioni", New Global.System.Data.DataColumn() {Me.tableAnagrafica.IdAnagColumn}, New Global.System.Data.DataColumn() {Me.tableOrdini.IdSedeColumn}, false)
        Me.Relations.Add(Me.relationfk_Ordini_Spedizioni)
        Me.relationFK_T1_Ordini_TP_01_Cantieri = New Global.System.Data.DataRelation("FK_T1_Ordini_TP_01_Cantieri", New Global.System.Data.DataColumn() {Me.tableAnagraficaSpedizioni.IdCantiereColumn}, New Global.System.Data.DataColumn() {Me.tableOrdini.IdCantiereColumn}, false)
        Me.Relations.Add(Me.relationFK_T1_Ordini_TP_01_Cantieri)
        Me.relationFK_T1_Ordini_sotto_T1_Ordini_sotto = New Global.System.Data.DataRelation("FK_T1_Ordini_sotto_T1_Ordini_sotto", New Global.System.Data.DataColumn() {Me.tableOrdiniSotto.IdSottoOrdColumn}, New Global.System.Data.DataColumn() {Me.tableOrdiniSotto.IdRigaPadreColumn}, false)
        Me.Relations.Add(Me.relationFK_T1_Ordini_sotto_T1_Ordini_sotto)
        Me.relationFK_IVA_ORDINI = New Global.System.Data.DataRelation("FK_IVA_ORDINI", New Global.System.Data.DataColumn() {Me.tableIva.CodIvaColumn}, New Global.System.Data.DataColumn() {Me.tableOrdiniSotto.CodIvaColumn}, false)
        Me.Relations.Add(Me.relationFK_IVA_ORDINI)
        Me.relationFK_T1_Ordini_sotto_T0_Articoli = New Global.System.Data.DataRelation("FK_T1_Ordini_sotto_T0_Articoli", New Global.System.Data.DataColumn() {Me.tableArticoli.CodartColumn}, New Global.System.Data.DataColumn() {Me.tableOrdiniSotto.CodartColumn}, false)
        Me.Relations.Add(Me.relationFK_T1_Ordini_sotto_T0_Articoli)
        Me.relationFK_T1_Ordini_sotto_T1_Ordini = New Global.System.Data.DataRelation("FK_T1_Ordini_sotto_T1_Ordini", New Global.System.Data.DataColumn() {Me.tableOrdini.IdOrdColumn}, New Global.System.Data.DataColumn() {Me.tableOrdiniSotto.IdOrdColumn}, false)
        Me.Relations.Add(Me.relationFK_T1_Ordini_sotto_T1_Ordini)
        Me.relationFK_Dati_Azienda_T0_Articoli = New Global.System.Data.DataRelation("FK_Dati Azienda_T0 Articoli", New Global.System.Data.DataColumn() {Me.tableArticoli.CodartColumn}, New Global.System.Data.DataColumn() {Me.tableDati_Azienda.CodArtAccontoColumn}, false)
        Me.Relations.Add(Me.relationFK_Dati_Azienda_T0_Articoli)
        Me.relationFK_T0_Articoli_Foto_T0_Articoli = New Global.System.Data.DataRelation("FK_T0_Articoli_Foto_T0 Articoli", New Global.System.Data.DataColumn() {Me.tableArticoli.CodartColumn}, New Global.System.Data.DataColumn() {Me.tableFotoDaCopiare.CodartColumn}, false)
        Me.Relations.Add(Me.relationFK_T0_Articoli_Foto_T0_Articoli)
        Me.relationFK_T0_Articoli_T0_Articoli_Marche = New Global.System.Data.DataRelation("FK_T0 Articoli_T0_Articoli_Marche", New Global.System.Data.DataColumn() {Me.tableArticoli_Marche.MarcaColumn}, New Global.System.Data.DataColumn() {Me.tableArticoli.MarcaColumn}, false)
        Me.Relations.Add(Me.relationFK_T0_Articoli_T0_Articoli_Marche)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeArticoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCatMerc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeIva() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeArticoli_Lingue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGenerica() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLingue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeArticoli_Marche() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnagrafica() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnagraficaSpedizioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQ_Articoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQ_Categorie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQ_Pagamenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQ_Produttori() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAnagraficaListini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOrdini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeOrdiniSotto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQ_Anagrafica_Listini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDati_Azienda() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFotoDaCopiare() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeT0_FotoTipi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As WelsavioEntDataSet = New WelsavioEntDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticoliRow)
        
        Private columnCodart As Global.System.Data.DataColumn
        
        Private columnCodArt2 As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnDescrizioneSuppl As Global.System.Data.DataColumn
        
        Private columnUm As Global.System.Data.DataColumn
        
        Private columnUm1 As Global.System.Data.DataColumn
        
        Private columnConversione As Global.System.Data.DataColumn
        
        Private columnPrezzoStandard As Global.System.Data.DataColumn
        
        Private columnSconti As Global.System.Data.DataColumn
        
        Private columnCodiva As Global.System.Data.DataColumn
        
        Private columnIdFornitore As Global.System.Data.DataColumn
        
        Private columnIdCliente As Global.System.Data.DataColumn
        
        Private columnCostoStandard As Global.System.Data.DataColumn
        
        Private columnDataModifica As Global.System.Data.DataColumn
        
        Private columnUbicazioni As Global.System.Data.DataColumn
        
        Private columnPeso As Global.System.Data.DataColumn
        
        Private columnPdc As Global.System.Data.DataColumn
        
        Private columnNoteArticolo As Global.System.Data.DataColumn
        
        Private columnGestione As Global.System.Data.DataColumn
        
        Private columnCodcat As Global.System.Data.DataColumn
        
        Private columnScorta As Global.System.Data.DataColumn
        
        Private columnRicarico As Global.System.Data.DataColumn
        
        Private columnNoteDescr As Global.System.Data.DataColumn
        
        Private columnStampa As Global.System.Data.DataColumn
        
        Private columnTempoAppr As Global.System.Data.DataColumn
        
        Private columnOrdMin As Global.System.Data.DataColumn
        
        Private columnCodBarre As Global.System.Data.DataColumn
        
        Private columnFotoArticolo As Global.System.Data.DataColumn
        
        Private columnOrdinato As Global.System.Data.DataColumn
        
        Private columnImpegnato As Global.System.Data.DataColumn
        
        Private columnCosto2 As Global.System.Data.DataColumn
        
        Private columnPrezzo2 As Global.System.Data.DataColumn
        
        Private columnScontiCosto As Global.System.Data.DataColumn
        
        Private columnIdVarMaster As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnPdcAcquisti As Global.System.Data.DataColumn
        
        Private columnCodDivAcquisto As Global.System.Data.DataColumn
        
        Private columnCostoValuta As Global.System.Data.DataColumn
        
        Private columnCodArtMagazzino As Global.System.Data.DataColumn
        
        Private columnVoceCR As Global.System.Data.DataColumn
        
        Private columnIDContoAnalitico As Global.System.Data.DataColumn
        
        Private columnCostoUltimo As Global.System.Data.DataColumn
        
        Private columnCostoMedio As Global.System.Data.DataColumn
        
        Private columnMatricole As Global.System.Data.DataColumn
        
        Private columnCommerciale As Global.System.Data.DataColumn
        
        Private columnDimX As Global.System.Data.DataColumn
        
        Private columnDimY As Global.System.Data.DataColumn
        
        Private columnDimZ As Global.System.Data.DataColumn
        
        Private columnRit_Soggetto As Global.System.Data.DataColumn
        
        Private columnIdRaee As Global.System.Data.DataColumn
        
        Private columnCertificazioni As Global.System.Data.DataColumn
        
        Private columnPesoConf As Global.System.Data.DataColumn
        
        Private columnPezziConf As Global.System.Data.DataColumn
        
        Private columnStatoUso As Global.System.Data.DataColumn
        
        Private columnGaranzia As Global.System.Data.DataColumn
        
        Private columnSchedaTecnica As Global.System.Data.DataColumn
        
        Private columnLivelloR As Global.System.Data.DataColumn
        
        Private columnFrequenzaR As Global.System.Data.DataColumn
        
        Private columnTipoListino As Global.System.Data.DataColumn
        
        Private columnInserisciListino As Global.System.Data.DataColumn
        
        Private columnLink_schema As Global.System.Data.DataColumn
        
        Private columnRiferimentoWEB As Global.System.Data.DataColumn
        
        Private columnDataCreazione As Global.System.Data.DataColumn
        
        Private columnCambio As Global.System.Data.DataColumn
        
        Private columnCodArtMov As Global.System.Data.DataColumn
        
        Private columnFirmware As Global.System.Data.DataColumn
        
        Private columnTempoProd As Global.System.Data.DataColumn
        
        Private columnPrezzoIvato As Global.System.Data.DataColumn
        
        Private columnPubblica As Global.System.Data.DataColumn
        
        Private columnVetrina As Global.System.Data.DataColumn
        
        Private columnPubblicaImmagini As Global.System.Data.DataColumn
        
        Private columnNoteHTML As Global.System.Data.DataColumn
        
        Private columnEC_Preorder As Global.System.Data.DataColumn
        
        Private columnEC_PreorderData As Global.System.Data.DataColumn
        
        Private columnEC_EscludiDaFeed As Global.System.Data.DataColumn
        
        Private columnEC_SpedFissa As Global.System.Data.DataColumn
        
        Private columnEC_SpedSpese As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArticoliRowChanging As ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArticoliRowChanged As ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArticoliRowDeleting As ArticoliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ArticoliRowDeleted As ArticoliRowChangeEventHandler
        
    End Class
    
End Class
