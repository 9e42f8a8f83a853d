'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("WelsavioEntDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableArticoli As ArticoliDataTable
    
    Private tableCatMerc As CatMercDataTable
    
    Private tableIva As IvaDataTable
    
    Private tableArticoli_Lingue As Articoli_LingueDataTable
    
    Private tableGenerica As GenericaDataTable
    
    Private tableLingue As LingueDataTable
    
    Private tableArticoli_Marche As Articoli_MarcheDataTable
    
    Private tableAnagrafica As AnagraficaDataTable
    
    Private tableAnagraficaSpedizioni As AnagraficaSpedizioniDataTable
    
    Private tableQ_Articoli As Q_ArticoliDataTable
    
    Private tableQ_Categorie As Q_CategorieDataTable
    
    Private tableQ_Pagamenti As Q_PagamentiDataTable
    
    Private tableQ_Produttori As Q_ProduttoriDataTable
    
    Private tableListini As ListiniDataTable
    
    Private tableAnagraficaListini As AnagraficaListiniDataTable
    
    Private tableOrdini As OrdiniDataTable
    
    Private tableOrdiniSotto As OrdiniSottoDataTable
    
    Private tableQ_Anagrafica_Listini As Q_Anagrafica_ListiniDataTable
    
    Private tableDati_Azienda As Dati_AziendaDataTable
    
    Private tableFotoDaCopiare As FotoDaCopiareDataTable
    
    Private tableT0_FotoTipi As T0_FotoTipiDataTable
    
    Private relationFK_T0_Articoli_T0_Articoli As Global.System.Data.DataRelation
    
    Private relationFK_IVA_ARTICOLI As Global.System.Data.DataRelation
    
    Private relationFK_T0_Articoli_Lingue_T0_Articoli As Global.System.Data.DataRelation
    
    Private relationFK_T0_Articoli_Lingue_T0_Lingue As Global.System.Data.DataRelation
    
    Private relationFK__T0_Anagra__IdPar__5046D714 As Global.System.Data.DataRelation
    
    Private relationFK_IVA_ANAGRAFICA As Global.System.Data.DataRelation
    
    Private relationFK_T0_Anagrafica_T0_Lingue As Global.System.Data.DataRelation
    
    Private relationFK_TP_01_Cantieri_T0_Anagrafica As Global.System.Data.DataRelation
    
    Private relationFK_T0_Articoli_LISTINI As Global.System.Data.DataRelation
    
    Private relationfk_Ordini_Anagrafica As Global.System.Data.DataRelation
    
    Private relationfk_Ordini_Spedizioni As Global.System.Data.DataRelation
    
    Private relationFK_T1_Ordini_TP_01_Cantieri As Global.System.Data.DataRelation
    
    Private relationFK_T1_Ordini_sotto_T1_Ordini_sotto As Global.System.Data.DataRelation
    
    Private relationFK_IVA_ORDINI As Global.System.Data.DataRelation
    
    Private relationFK_T1_Ordini_sotto_T0_Articoli As Global.System.Data.DataRelation
    
    Private relationFK_T1_Ordini_sotto_T1_Ordini As Global.System.Data.DataRelation
    
    Private relationFK_Dati_Azienda_T0_Articoli As Global.System.Data.DataRelation
    
    Private relationFK_T0_Articoli_Foto_T0_Articoli As Global.System.Data.DataRelation
    
    Private relationFK_T0_Articoli_T0_Articoli_Marche As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New ArticoliDataTable(ds.Tables("Articoli")))
            End If
            If (Not (ds.Tables("CatMerc")) Is Nothing) Then
                MyBase.Tables.Add(New CatMercDataTable(ds.Tables("CatMerc")))
            End If
            If (Not (ds.Tables("Iva")) Is Nothing) Then
                MyBase.Tables.Add(New IvaDataTable(ds.Tables("Iva")))
            End If
            If (Not (ds.Tables("Articoli_Lingue")) Is Nothing) Then
                MyBase.Tables.Add(New Articoli_LingueDataTable(ds.Tables("Articoli_Lingue")))
            End If
            If (Not (ds.Tables("Generica")) Is Nothing) Then
                MyBase.Tables.Add(New GenericaDataTable(ds.Tables("Generica")))
            End If
            If (Not (ds.Tables("Lingue")) Is Nothing) Then
                MyBase.Tables.Add(New LingueDataTable(ds.Tables("Lingue")))
            End If
            If (Not (ds.Tables("Articoli_Marche")) Is Nothing) Then
                MyBase.Tables.Add(New Articoli_MarcheDataTable(ds.Tables("Articoli_Marche")))
            End If
            If (Not (ds.Tables("Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaDataTable(ds.Tables("Anagrafica")))
            End If
            If (Not (ds.Tables("AnagraficaSpedizioni")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaSpedizioniDataTable(ds.Tables("AnagraficaSpedizioni")))
            End If
            If (Not (ds.Tables("Q_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New Q_ArticoliDataTable(ds.Tables("Q_Articoli")))
            End If
            If (Not (ds.Tables("Q_Categorie")) Is Nothing) Then
                MyBase.Tables.Add(New Q_CategorieDataTable(ds.Tables("Q_Categorie")))
            End If
            If (Not (ds.Tables("Q_Pagamenti")) Is Nothing) Then
                MyBase.Tables.Add(New Q_PagamentiDataTable(ds.Tables("Q_Pagamenti")))
            End If
            If (Not (ds.Tables("Q_Produttori")) Is Nothing) Then
                MyBase.Tables.Add(New Q_ProduttoriDataTable(ds.Tables("Q_Produttori")))
            End If
            If (Not (ds.Tables("Listini")) Is Nothing) Then
                MyBase.Tables.Add(New ListiniDataTable(ds.Tables("Listini")))
            End If
            If (Not (ds.Tables("AnagraficaListini")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaListiniDataTable(ds.Tables("AnagraficaListini")))
            End If
            If (Not (ds.Tables("Ordini")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniDataTable(ds.Tables("Ordini")))
            End If
            If (Not (ds.Tables("OrdiniSotto")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniSottoDataTable(ds.Tables("OrdiniSotto")))
            End If
            If (Not (ds.Tables("Q_Anagrafica_Listini")) Is Nothing) Then
                MyBase.Tables.Add(New Q_Anagrafica_ListiniDataTable(ds.Tables("Q_Anagrafica_Listini")))
            End If
            If (Not (ds.Tables("Dati Azienda")) Is Nothing) Then
                MyBase.Tables.Add(New Dati_AziendaDataTable(ds.Tables("Dati Azienda")))
            End If
            If (Not (ds.Tables("FotoDaCopiare")) Is Nothing) Then
                MyBase.Tables.Add(New FotoDaCopiareDataTable(ds.Tables("FotoDaCopiare")))
            End If
            If (Not (ds.Tables("T0_FotoTipi")) Is Nothing) Then
                MyBase.Tables.Add(New T0_FotoTipiDataTable(ds.Tables("T0_FotoTipi")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articoli() As ArticoliDataTable
        Get
            Return Me.tableArticoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CatMerc() As CatMercDataTable
        Get
            Return Me.tableCatMerc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Iva() As IvaDataTable
        Get
            Return Me.tableIva
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articoli_Lingue() As Articoli_LingueDataTable
        Get
            Return Me.tableArticoli_Lingue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Generica() As GenericaDataTable
        Get
            Return Me.tableGenerica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lingue() As LingueDataTable
        Get
            Return Me.tableLingue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Articoli_Marche() As Articoli_MarcheDataTable
        Get
            Return Me.tableArticoli_Marche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anagrafica() As AnagraficaDataTable
        Get
            Return Me.tableAnagrafica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AnagraficaSpedizioni() As AnagraficaSpedizioniDataTable
        Get
            Return Me.tableAnagraficaSpedizioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_Articoli() As Q_ArticoliDataTable
        Get
            Return Me.tableQ_Articoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_Categorie() As Q_CategorieDataTable
        Get
            Return Me.tableQ_Categorie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_Pagamenti() As Q_PagamentiDataTable
        Get
            Return Me.tableQ_Pagamenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_Produttori() As Q_ProduttoriDataTable
        Get
            Return Me.tableQ_Produttori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Listini() As ListiniDataTable
        Get
            Return Me.tableListini
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AnagraficaListini() As AnagraficaListiniDataTable
        Get
            Return Me.tableAnagraficaListini
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ordini() As OrdiniDataTable
        Get
            Return Me.tableOrdini
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OrdiniSotto() As OrdiniSottoDataTable
        Get
            Return Me.tableOrdiniSotto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_Anagrafica_Listini() As Q_Anagrafica_ListiniDataTable
        Get
            Return Me.tableQ_Anagrafica_Listini
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dati_Azienda() As Dati_AziendaDataTable
        Get
            Return Me.tableDati_Azienda
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FotoDaCopiare() As FotoDaCopiareDataTable
        Get
            Return Me.tableFotoDaCopiare
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T0_FotoTipi() As T0_FotoTipiDataTable
        Get
            Return Me.tableT0_FotoTipi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As WelsavioEntDataSet = CType(MyBase.Clone,WelsavioEntDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New ArticoliDataTable(ds.Tables("Articoli")))
            End If
            If (Not (ds.Tables("CatMerc")) Is Nothing) Then
                MyBase.Tables.Add(New CatMercDataTable(ds.Tables("CatMerc")))
            End If
            If (Not (ds.Tables("Iva")) Is Nothing) Then
                MyBase.Tables.Add(New IvaDataTable(ds.Tables("Iva")))
            End If
            If (Not (ds.Tables("Articoli_Lingue")) Is Nothing) Then
                MyBase.Tables.Add(New Articoli_LingueDataTable(ds.Tables("Articoli_Lingue")))
            End If
            If (Not (ds.Tables("Generica")) Is Nothing) Then
                MyBase.Tables.Add(New GenericaDataTable(ds.Tables("Generica")))
            End If
            If (Not (ds.Tables("Lingue")) Is Nothing) Then
                MyBase.Tables.Add(New LingueDataTable(ds.Tables("Lingue")))
            End If
            If (Not (ds.Tables("Articoli_Marche")) Is Nothing) Then
                MyBase.Tables.Add(New Articoli_MarcheDataTable(ds.Tables("Articoli_Marche")))
            End If
            If (Not (ds.Tables("Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaDataTable(ds.Tables("Anagrafica")))
            End If
            If (Not (ds.Tables("AnagraficaSpedizioni")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaSpedizioniDataTable(ds.Tables("AnagraficaSpedizioni")))
            End If
            If (Not (ds.Tables("Q_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New Q_ArticoliDataTable(ds.Tables("Q_Articoli")))
            End If
            If (Not (ds.Tables("Q_Categorie")) Is Nothing) Then
                MyBase.Tables.Add(New Q_CategorieDataTable(ds.Tables("Q_Categorie")))
            End If
            If (Not (ds.Tables("Q_Pagamenti")) Is Nothing) Then
                MyBase.Tables.Add(New Q_PagamentiDataTable(ds.Tables("Q_Pagamenti")))
            End If
            If (Not (ds.Tables("Q_Produttori")) Is Nothing) Then
                MyBase.Tables.Add(New Q_ProduttoriDataTable(ds.Tables("Q_Produttori")))
            End If
            If (Not (ds.Tables("Listini")) Is Nothing) Then
                MyBase.Tables.Add(New ListiniDataTable(ds.Tables("Listini")))
            End If
            If (Not (ds.Tables("AnagraficaListini")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaListiniDataTable(ds.Tables("AnagraficaListini")))
            End If
            If (Not (ds.Tables("Ordini")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniDataTable(ds.Tables("Ordini")))
            End If
            If (Not (ds.Tables("OrdiniSotto")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniSottoDataTable(ds.Tables("OrdiniSotto")))
            End If
            If (Not (ds.Tables("Q_Anagrafica_Listini")) Is Nothing) Then
                MyBase.Tables.Add(New Q_Anagrafica_ListiniDataTable(ds.Tables("Q_Anagrafica_Listini")))
            End If
            If (Not (ds.Tables("Dati Azienda")) Is Nothing) Then
                MyBase.Tables.Add(New Dati_AziendaDataTable(ds.Tables("Dati Azienda")))
            End If
            If (Not (ds.Tables("FotoDaCopiare")) Is Nothing) Then
                MyBase.Tables.Add(New FotoDaCopiareDataTable(ds.Tables("FotoDaCopiare")))
            End If
            If (Not (ds.Tables("T0_FotoTipi")) Is Nothing) Then
                MyBase.Tables.Add(New T0_FotoTipiDataTable(ds.Tables("T0_FotoTipi")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
