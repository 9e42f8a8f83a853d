'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("WelsavioProDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableArticoli As ArticoliDataTable
    
    Private tableCat_merc As Cat_mercDataTable
    
    Private tableTabella_generica As Tabella_genericaDataTable
    
    Private tableArticoli_Lingue As Articoli_LingueDataTable
    
    Private tableTabella_iva As Tabella_ivaDataTable
    
    Private tableQ_Articoli As Q_ArticoliDataTable
    
    Private tableQ_Categorie As Q_CategorieDataTable
    
    Private tableMarche As MarcheDataTable
    
    Private tableModelli As ModelliDataTable
    
    Private tableModelli_Articoli As Modelli_ArticoliDataTable
    
    Private tableAnagrafica As AnagraficaDataTable
    
    Private tableQ_Pagamenti As Q_PagamentiDataTable
    
    Private tableAnagrafica_Spedizioni As Anagrafica_SpedizioniDataTable
    
    Private tableQ_Anagrafica_Listini As Q_Anagrafica_ListiniDataTable
    
    Private tableQ_Produttori As Q_ProduttoriDataTable
    
    Private tableZen_Q_Articoli As Zen_Q_ArticoliDataTable
    
    Private tableOrdini As OrdiniDataTable
    
    Private tableOrdini_sotto As Ordini_sottoDataTable
    
    Private relationMarche_Modelli As Global.System.Data.DataRelation
    
    Private _relationModelli_Modelli_Articoli As Global.System.Data.DataRelation
    
    Private _relationQ_Articoli_Modelli_Articoli As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("Cat merc")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_mercDataTable(ds.Tables("Cat merc")))
            End If
            If (Not (ds.Tables("Tabella generica")) Is Nothing) Then
                MyBase.Tables.Add(New Tabella_genericaDataTable(ds.Tables("Tabella generica")))
            End If
            If (Not (ds.Tables("Articoli_Lingue")) Is Nothing) Then
                MyBase.Tables.Add(New Articoli_LingueDataTable(ds.Tables("Articoli_Lingue")))
            End If
            If (Not (ds.Tables("Tabella iva")) Is Nothing) Then
                MyBase.Tables.Add(New Tabella_ivaDataTable(ds.Tables("Tabella iva")))
            End If
            If (Not (ds.Tables("Q_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New Q_ArticoliDataTable(ds.Tables("Q_Articoli")))
            End If
            If (Not (ds.Tables("Q_Categorie")) Is Nothing) Then
                MyBase.Tables.Add(New Q_CategorieDataTable(ds.Tables("Q_Categorie")))
            End If
            If (Not (ds.Tables("Marche")) Is Nothing) Then
                MyBase.Tables.Add(New MarcheDataTable(ds.Tables("Marche")))
            End If
            If (Not (ds.Tables("Modelli")) Is Nothing) Then
                MyBase.Tables.Add(New ModelliDataTable(ds.Tables("Modelli")))
            End If
            If (Not (ds.Tables("Modelli_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New Modelli_ArticoliDataTable(ds.Tables("Modelli_Articoli")))
            End If
            If (Not (ds.Tables("Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaDataTable(ds.Tables("Anagrafica")))
            End If
            If (Not (ds.Tables("Q_Pagamenti")) Is Nothing) Then
                MyBase.Tables.Add(New Q_PagamentiDataTable(ds.Tables("Q_Pagamenti")))
            End If
            If (Not (ds.Tables("Anagrafica Spedizioni")) Is Nothing) Then
                MyBase.Tables.Add(New Anagrafica_SpedizioniDataTable(ds.Tables("Anagrafica Spedizioni")))
            End If
            If (Not (ds.Tables("Q_Anagrafica_Listini")) Is Nothing) Then
                MyBase.Tables.Add(New Q_Anagrafica_ListiniDataTable(ds.Tables("Q_Anagrafica_Listini")))
            End If
            If (Not (ds.Tables("Q_Produttori")) Is Nothing) Then
                MyBase.Tables.Add(New Q_ProduttoriDataTable(ds.Tables("Q_Produttori")))
            End If
            If (Not (ds.Tables("Zen_Q_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New Zen_Q_ArticoliDataTable(ds.Tables("Zen_Q_Articoli")))
            End If
            If (Not (ds.Tables("Ordini")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniDataTable(ds.Tables("Ordini")))
            End If
            If (Not (ds.Tables("Ordini sotto")) Is Nothing) Then
                MyBase.Tables.Add(New Ordini_sottoDataTable(ds.Tables("Ordini sotto")))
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
    Public ReadOnly Property Cat_merc() As Cat_mercDataTable
        Get
            Return Me.tableCat_merc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tabella_generica() As Tabella_genericaDataTable
        Get
            Return Me.tableTabella_generica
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
    Public ReadOnly Property Tabella_iva() As Tabella_ivaDataTable
        Get
            Return Me.tableTabella_iva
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
    Public ReadOnly Property Marche() As MarcheDataTable
        Get
            Return Me.tableMarche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Modelli() As ModelliDataTable
        Get
            Return Me.tableModelli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Modelli_Articoli() As Modelli_ArticoliDataTable
        Get
            Return Me.tableModelli_Articoli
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
    Public ReadOnly Property Q_Pagamenti() As Q_PagamentiDataTable
        Get
            Return Me.tableQ_Pagamenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Anagrafica_Spedizioni() As Anagrafica_SpedizioniDataTable
        Get
            Return Me.tableAnagrafica_Spedizioni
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
    Public ReadOnly Property Q_Produttori() As Q_ProduttoriDataTable
        Get
            Return Me.tableQ_Produttori
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Zen_Q_Articoli() As Zen_Q_ArticoliDataTable
        Get
            Return Me.tableZen_Q_Articoli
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
    Public ReadOnly Property Ordini_sotto() As Ordini_sottoDataTable
        Get
            Return Me.tableOrdini_sotto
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
        Dim cln As WelsavioProDataSet = CType(MyBase.Clone,WelsavioProDataSet)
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
            If (Not (ds.Tables("Cat merc")) Is Nothing) Then
                MyBase.Tables.Add(New Cat_mercDataTable(ds.Tables("Cat merc")))
            End If
            If (Not (ds.Tables("Tabella generica")) Is Nothing) Then
                MyBase.Tables.Add(New Tabella_genericaDataTable(ds.Tables("Tabella generica")))
            End If
            If (Not (ds.Tables("Articoli_Lingue")) Is Nothing) Then
                MyBase.Tables.Add(New Articoli_LingueDataTable(ds.Tables("Articoli_Lingue")))
            End If
            If (Not (ds.Tables("Tabella iva")) Is Nothing) Then
                MyBase.Tables.Add(New Tabella_ivaDataTable(ds.Tables("Tabella iva")))
            End If
            If (Not (ds.Tables("Q_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New Q_ArticoliDataTable(ds.Tables("Q_Articoli")))
            End If
            If (Not (ds.Tables("Q_Categorie")) Is Nothing) Then
                MyBase.Tables.Add(New Q_CategorieDataTable(ds.Tables("Q_Categorie")))
            End If
            If (Not (ds.Tables("Marche")) Is Nothing) Then
                MyBase.Tables.Add(New MarcheDataTable(ds.Tables("Marche")))
            End If
            If (Not (ds.Tables("Modelli")) Is Nothing) Then
                MyBase.Tables.Add(New ModelliDataTable(ds.Tables("Modelli")))
            End If
            If (Not (ds.Tables("Modelli_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New Modelli_ArticoliDataTable(ds.Tables("Modelli_Articoli")))
            End If
            If (Not (ds.Tables("Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New AnagraficaDataTable(ds.Tables("Anagrafica")))
            End If
            If (Not (ds.Tables("Q_Pagamenti")) Is Nothing) Then
                MyBase.Tables.Add(New Q_PagamentiDataTable(ds.Tables("Q_Pagamenti")))
            End If
            If (Not (ds.Tables("Anagrafica Spedizioni")) Is Nothing) Then
                MyBase.Tables.Add(New Anagrafica_SpedizioniDataTable(ds.Tables("Anagrafica Spedizioni")))
            End If
            If (Not (ds.Tables("Q_Anagrafica_Listini")) Is Nothing) Then
                MyBase.Tables.Add(New Q_Anagrafica_ListiniDataTable(ds.Tables("Q_Anagrafica_Listini")))
            End If
            If (Not (ds.Tables("Q_Produttori")) Is Nothing) Then
                MyBase.Tables.Add(New Q_ProduttoriDataTable(ds.Tables("Q_Produttori")))
            End If
            If (Not (ds.Tables("Zen_Q_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New Zen_Q_ArticoliDataTable(ds.Tables("Zen_Q_Articoli")))
            End If
            If (Not (ds.Tables("Ordini")) Is Nothing) Then
                MyBase.Tables.Add(New OrdiniDataTable(ds.Tables("Ordini")))
            End If
            If (Not (ds.Tables("Ordini sotto")) Is Nothing) Then
                MyBase.Tables.Add(New Ordini_sottoDataTable(ds.Tables("Ordini sotto")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableArticoli = CType(MyBase.Tables("Articoli"),ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticoli) Is Nothing) Then
                Me.tableArticoli.InitVars
            End If
        End If
        Me.tableCat_merc = CType(MyBase.Tables("Cat merc"),Cat_mercDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCat_merc) Is Nothing) Then
                Me.tableCat_merc.InitVars
            End If
        End If
        Me.tableTabella_generica = CType(MyBase.Tables("Tabella generica"),Tabella_genericaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabella_generica) Is Nothing) Then
                Me.tableTabella_generica.InitVars
            End If
        End If
        Me.tableArticoli_Lingue = CType(MyBase.Tables("Articoli_Lingue"),Articoli_LingueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArticoli_Lingue) Is Nothing) Then
                Me.tableArticoli_Lingue.InitVars
            End If
        End If
        Me.tableTabella_iva = CType(MyBase.Tables("Tabella iva"),Tabella_ivaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabella_iva) Is Nothing) Then
                Me.tableTabella_iva.InitVars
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
        Me.tableMarche = CType(MyBase.Tables("Marche"),MarcheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMarche) Is Nothing) Then
                Me.tableMarche.InitVars
            End If
        End If
        Me.tableModelli = CType(MyBase.Tables("Modelli"),ModelliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelli) Is Nothing) Then
                Me.tableModelli.InitVars
            End If
        End If
        Me.tableModelli_Articoli = CType(MyBase.Tables("Modelli_Articoli"),Modelli_ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableModelli_Articoli) Is Nothing) Then
                Me.tableModelli_Articoli.InitVars
            End If
        End If
        Me.tableAnagrafica = CType(MyBase.Tables("Anagrafica"),AnagraficaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagrafica) Is Nothing) Then
                Me.tableAnagrafica.InitVars
            End If
        End If
        Me.tableQ_Pagamenti = CType(MyBase.Tables("Q_Pagamenti"),Q_PagamentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_Pagamenti) Is Nothing) Then
                Me.tableQ_Pagamenti.InitVars
            End If
        End If
        Me.tableAnagrafica_Spedizioni = CType(MyBase.Tables("Anagrafica Spedizioni"),Anagrafica_SpedizioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnagrafica_Spedizioni) Is Nothing) Then
                Me.tableAnagrafica_Spedizioni.InitVars
            End If
        End If
        Me.tableQ_Anagrafica_Listini = CType(MyBase.Tables("Q_Anagrafica_Listini"),Q_Anagrafica_ListiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_Anagrafica_Listini) Is Nothing) Then
                Me.tableQ_Anagrafica_Listini.InitVars
            End If
        End If
        Me.tableQ_Produttori = CType(MyBase.Tables("Q_Produttori"),Q_ProduttoriDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_Produttori) Is Nothing) Then
                Me.tableQ_Produttori.InitVars
            End If
        End If
        Me.tableZen_Q_Articoli = CType(MyBase.Tables("Zen_Q_Articoli"),Zen_Q_ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZen_Q_Articoli) Is Nothing) Then
                Me.tableZen_Q_Articoli.InitVars
            End If
        End If
        Me.tableOrdini = CType(MyBase.Tables("Ordini"),OrdiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdini) Is Nothing) Then
                Me.tableOrdini.InitVars
            End If
        End If
        Me.tableOrdini_sotto = CType(MyBase.Tables("Ordini sotto"),Ordini_sottoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOrdini_sotto) Is Nothing) Then
                Me.tableOrdini_sotto.InitVars
            End If
        End If
        Me.relationMarche_Modelli = Me.Relations("Marche_Modelli")
        Me._relationModelli_Modelli_Articoli = Me.Relations("Modelli_Modelli-Articoli")
        Me._relationQ_Articoli_Modelli_Articoli = Me.Relations("Q_Articoli_Modelli-Articoli")
    End Sub
    
End Class
