Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ImportDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ImportDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabledin_Anagrafica As din_AnagraficaDataTable
    
    Private tabledin_Anagrafica_Spedizioni As din_Anagrafica_SpedizioniDataTable
    
    Private tabledin_Articoli As din_ArticoliDataTable
    
    Private tabledin_Categorie As din_CategorieDataTable
    
    Private tabledin_IVA As din_IVADataTable
    
    Private tabledin_Listini As din_ListiniDataTable
    
    Private tabledin_Listini_Articoli As din_Listini_ArticoliDataTable
    
    Private tabledin_Pagamenti As din_PagamentiDataTable
    
    Private tableros_Marche As ros_MarcheDataTable
    
    Private tableros_Modelli As ros_ModelliDataTable
    
    Private tableros_Modelli_Articoli As ros_Modelli_ArticoliDataTable
    
    Private tabledin_Marche As din_MarcheDataTable
    
    Private relationdin_IVAdin_Anagrafica As Global.System.Data.DataRelation
    
    Private relationdin_Pagamentidin_Anagrafica As Global.System.Data.DataRelation
    
    Private relationdin_Anagraficadin_Anagrafica_Spedizioni As Global.System.Data.DataRelation
    
    Private relationdin_Categoriedin_Articoli As Global.System.Data.DataRelation
    
    Private relationdin_IVAdin_Articoli As Global.System.Data.DataRelation
    
    Private relationdin_Listinidin_Listini_Articoli As Global.System.Data.DataRelation
    
    Private relationros_Marcheros_Modelli As Global.System.Data.DataRelation
    
    Private relationros_Modelliros_Modelli_Articoli As Global.System.Data.DataRelation
    
    Private relationdin_Marchedin_Articoli As Global.System.Data.DataRelation
    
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
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("din_Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New din_AnagraficaDataTable(ds.Tables("din_Anagrafica")))
            End If
            If (Not (ds.Tables("din_Anagrafica_Spedizioni")) Is Nothing) Then
                MyBase.Tables.Add(New din_Anagrafica_SpedizioniDataTable(ds.Tables("din_Anagrafica_Spedizioni")))
            End If
            If (Not (ds.Tables("din_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New din_ArticoliDataTable(ds.Tables("din_Articoli")))
            End If
            If (Not (ds.Tables("din_Categorie")) Is Nothing) Then
                MyBase.Tables.Add(New din_CategorieDataTable(ds.Tables("din_Categorie")))
            End If
            If (Not (ds.Tables("din_IVA")) Is Nothing) Then
                MyBase.Tables.Add(New din_IVADataTable(ds.Tables("din_IVA")))
            End If
            If (Not (ds.Tables("din_Listini")) Is Nothing) Then
                MyBase.Tables.Add(New din_ListiniDataTable(ds.Tables("din_Listini")))
            End If
            If (Not (ds.Tables("din_Listini_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New din_Listini_ArticoliDataTable(ds.Tables("din_Listini_Articoli")))
            End If
            If (Not (ds.Tables("din_Pagamenti")) Is Nothing) Then
                MyBase.Tables.Add(New din_PagamentiDataTable(ds.Tables("din_Pagamenti")))
            End If
            If (Not (ds.Tables("ros_Marche")) Is Nothing) Then
                MyBase.Tables.Add(New ros_MarcheDataTable(ds.Tables("ros_Marche")))
            End If
            If (Not (ds.Tables("ros_Modelli")) Is Nothing) Then
                MyBase.Tables.Add(New ros_ModelliDataTable(ds.Tables("ros_Modelli")))
            End If
            If (Not (ds.Tables("ros_Modelli_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New ros_Modelli_ArticoliDataTable(ds.Tables("ros_Modelli_Articoli")))
            End If
            If (Not (ds.Tables("din_Marche")) Is Nothing) Then
                MyBase.Tables.Add(New din_MarcheDataTable(ds.Tables("din_Marche")))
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
    Public ReadOnly Property din_Anagrafica() As din_AnagraficaDataTable
        Get
            Return Me.tabledin_Anagrafica
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property din_Anagrafica_Spedizioni() As din_Anagrafica_SpedizioniDataTable
        Get
            Return Me.tabledin_Anagrafica_Spedizioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property din_Articoli() As din_ArticoliDataTable
        Get
            Return Me.tabledin_Articoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property din_Categorie() As din_CategorieDataTable
        Get
            Return Me.tabledin_Categorie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property din_IVA() As din_IVADataTable
        Get
            Return Me.tabledin_IVA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property din_Listini() As din_ListiniDataTable
        Get
            Return Me.tabledin_Listini
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property din_Listini_Articoli() As din_Listini_ArticoliDataTable
        Get
            Return Me.tabledin_Listini_Articoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property din_Pagamenti() As din_PagamentiDataTable
        Get
            Return Me.tabledin_Pagamenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ros_Marche() As ros_MarcheDataTable
        Get
            Return Me.tableros_Marche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ros_Modelli() As ros_ModelliDataTable
        Get
            Return Me.tableros_Modelli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ros_Modelli_Articoli() As ros_Modelli_ArticoliDataTable
        Get
            Return Me.tableros_Modelli_Articoli
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property din_Marche() As din_MarcheDataTable
        Get
            Return Me.tabledin_Marche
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
        Dim cln As ImportDataSet = CType(MyBase.Clone,ImportDataSet)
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
            If (Not (ds.Tables("din_Anagrafica")) Is Nothing) Then
                MyBase.Tables.Add(New din_AnagraficaDataTable(ds.Tables("din_Anagrafica")))
            End If
            If (Not (ds.Tables("din_Anagrafica_Spedizioni")) Is Nothing) Then
                MyBase.Tables.Add(New din_Anagrafica_SpedizioniDataTable(ds.Tables("din_Anagrafica_Spedizioni")))
            End If
            If (Not (ds.Tables("din_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New din_ArticoliDataTable(ds.Tables("din_Articoli")))
            End If
            If (Not (ds.Tables("din_Categorie")) Is Nothing) Then
                MyBase.Tables.Add(New din_CategorieDataTable(ds.Tables("din_Categorie")))
            End If
            If (Not (ds.Tables("din_IVA")) Is Nothing) Then
                MyBase.Tables.Add(New din_IVADataTable(ds.Tables("din_IVA")))
            End If
            If (Not (ds.Tables("din_Listini")) Is Nothing) Then
                MyBase.Tables.Add(New din_ListiniDataTable(ds.Tables("din_Listini")))
            End If
            If (Not (ds.Tables("din_Listini_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New din_Listini_ArticoliDataTable(ds.Tables("din_Listini_Articoli")))
            End If
            If (Not (ds.Tables("din_Pagamenti")) Is Nothing) Then
                MyBase.Tables.Add(New din_PagamentiDataTable(ds.Tables("din_Pagamenti")))
            End If
            If (Not (ds.Tables("ros_Marche")) Is Nothing) Then
                MyBase.Tables.Add(New ros_MarcheDataTable(ds.Tables("ros_Marche")))
            End If
            If (Not (ds.Tables("ros_Modelli")) Is Nothing) Then
                MyBase.Tables.Add(New ros_ModelliDataTable(ds.Tables("ros_Modelli")))
            End If
            If (Not (ds.Tables("ros_Modelli_Articoli")) Is Nothing) Then
                MyBase.Tables.Add(New ros_Modelli_ArticoliDataTable(ds.Tables("ros_Modelli_Articoli")))
            End If
            If (Not (ds.Tables("din_Marche")) Is Nothing) Then
                MyBase.Tables.Add(New din_MarcheDataTable(ds.Tables("din_Marche")))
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
        Me.tabledin_Anagrafica = CType(MyBase.Tables("din_Anagrafica"),din_AnagraficaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledin_Anagrafica) Is Nothing) Then
                Me.tabledin_Anagrafica.InitVars
            End If
        End If
        Me.tabledin_Anagrafica_Spedizioni = CType(MyBase.Tables("din_Anagrafica_Spedizioni"),din_Anagrafica_SpedizioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledin_Anagrafica_Spedizioni) Is Nothing) Then
                Me.tabledin_Anagrafica_Spedizioni.InitVars
            End If
        End If
        Me.tabledin_Articoli = CType(MyBase.Tables("din_Articoli"),din_ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledin_Articoli) Is Nothing) Then
                Me.tabledin_Articoli.InitVars
            End If
        End If
        Me.tabledin_Categorie = CType(MyBase.Tables("din_Categorie"),din_CategorieDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledin_Categorie) Is Nothing) Then
                Me.tabledin_Categorie.InitVars
            End If
        End If
        Me.tabledin_IVA = CType(MyBase.Tables("din_IVA"),din_IVADataTable)
        If (initTable = true) Then
            If (Not (Me.tabledin_IVA) Is Nothing) Then
                Me.tabledin_IVA.InitVars
            End If
        End If
        Me.tabledin_Listini = CType(MyBase.Tables("din_Listini"),din_ListiniDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledin_Listini) Is Nothing) Then
                Me.tabledin_Listini.InitVars
            End If
        End If
        Me.tabledin_Listini_Articoli = CType(MyBase.Tables("din_Listini_Articoli"),din_Listini_ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledin_Listini_Articoli) Is Nothing) Then
                Me.tabledin_Listini_Articoli.InitVars
            End If
        End If
        Me.tabledin_Pagamenti = CType(MyBase.Tables("din_Pagamenti"),din_PagamentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledin_Pagamenti) Is Nothing) Then
                Me.tabledin_Pagamenti.InitVars
            End If
        End If
        Me.tableros_Marche = CType(MyBase.Tables("ros_Marche"),ros_MarcheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableros_Marche) Is Nothing) Then
                Me.tableros_Marche.InitVars
            End If
        End If
        Me.tableros_Modelli = CType(MyBase.Tables("ros_Modelli"),ros_ModelliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableros_Modelli) Is Nothing) Then
                Me.tableros_Modelli.InitVars
            End If
        End If
        Me.tableros_Modelli_Articoli = CType(MyBase.Tables("ros_Modelli_Articoli"),ros_Modelli_ArticoliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableros_Modelli_Articoli) Is Nothing) Then
                Me.tableros_Modelli_Articoli.InitVars
            End If
        End If
        Me.tabledin_Marche = CType(MyBase.Tables("din_Marche"),din_MarcheDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledin_Marche) Is Nothing) Then
                Me.tabledin_Marche.InitVars
            End If
        End If
        Me.relationdin_IVAdin_Anagrafica = Me.Relations("din_IVAdin_Anagrafica")
        Me.relationdin_Pagamentidin_Anagrafica = Me.Relations("din_Pagamentidin_Anagrafica")
        Me.relationdin_Anagraficadin_Anagrafica_Spedizioni = Me.Relations("din_Anagraficadin_Anagrafica_Spedizioni")
        Me.relationdin_Categoriedin_Articoli = Me.Relations("din_Categoriedin_Articoli")
        Me.relationdin_IVAdin_Articoli = Me.Relations("din_IVAdin_Articoli")
        Me.relationdin_Listinidin_Listini_Articoli = Me.Relations("din_Listinidin_Listini_Articoli")
        Me.relationros_Marcheros_Modelli = Me.Relations("ros_Marcheros_Modelli")
        Me.relationros_Modelliros_Modelli_Articoli = Me.Relations("ros_Modelliros_Modelli_Articoli")
        Me.relationdin_Marchedin_Articoli = Me.Relations("din_Marchedin_Articoli")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ImportDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ImportDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledin_Anagrafica = New din_AnagraficaDataTable()
        MyBase.Tables.Add(Me.tabledin_Anagrafica)
        Me.tabledin_Anagrafica_Spedizioni = New din_Anagrafica_SpedizioniDataTable()
        MyBase.Tables.Add(Me.tabledin_Anagrafica_Spedizioni)
        Me.tabledin_Articoli = New din_ArticoliDataTable()
        MyBase.Tables.Add(Me.tabledin_Articoli)
        Me.tabledin_Categorie = New din_CategorieDataTable()
        MyBase.Tables.Add(Me.tabledin_Categorie)
        Me.tabledin_IVA = New din_IVADataTable()
        MyBase.Tables.Add(Me.tabledin_IVA)
        Me.tabledin_Listini = New din_ListiniDataTable()
        MyBase.Tables.Add(Me.tabledin_Listini)
        Me.tabledin_Listini_Articoli = New din_Listini_ArticoliDataTable()
        MyBase.Tables.Add(Me.tabledin_Listini_Articoli)
        Me.tabledin_Pagamenti = New din_PagamentiDataTable()
        MyBase.Tables.Add(Me.tabledin_Pagamenti)
        Me.tableros_Marche = New ros_MarcheDataTable()
        MyBase.Tables.Add(Me.tableros_Marche)
        Me.tableros_Modelli = New ros_ModelliDataTable()
        MyBase.Tables.Add(Me.tableros_Modelli)
        Me.tableros_Modelli_Articoli = New ros_Modelli_ArticoliDataTable()
        MyBase.Tables.Add(Me.tableros_Modelli_Articoli)
        Me.tabledin_Marche = New din_MarcheDataTable()
        MyBase.Tables.Add(Me.tabledin_Marche)
        Me.relationdin_IVAdin_Anagrafica = New Global.System.Data.DataRelation("din_IVAdin_Anagrafica", New Global.System.Data.DataColumn() {Me.tabledin_IVA.CodIvaColumn}, New Global.System.Data.DataColumn() {Me.tabledin_Anagrafica.CodIvaColumn}, false)
        Me.Relations.Add(Me.relationdin_IVAdin_Anagrafica)
        Me.relationdin_Pagamentidin_Anagrafica = New Global.System.Data.DataRelation("din_Pagamentidin_Anagrafica", New Global.System.Data.DataColumn() {Me.tabledin_Pagamenti.CodPagColumn}, New Global.System.Data.DataColumn() {Me.tabledin_Anagrafica.CodPagColumn}, false)
        Me.Relations.Add(Me.relationdin_Pagamentidin_Anagrafica)
        Me.relationdin_Anagraficadin_Anagrafica_Spedizioni = New Global.System.Data.DataRelation("din_Anagraficadin_Anagrafica_Spedizioni", New Global.System.Data.DataColumn() {Me.tabledin_Anagrafica.IdAnagColumn}, New Global.System.Data.DataColumn() {Me.tabledin_Anagrafica_Spedizioni.IdAnagColumn}, false)
        Me.Relations.Add(Me.relationdin_Anagraficadin_Anagrafica_Spedizioni)
        Me.relationdin_Categoriedin_Articoli = New Global.System.Data.DataRelation("din_Categoriedin_Articoli", New Global.System.Data.DataColumn() {Me.tabledin_Categorie.CodCatColumn}, New Global.System.Data.DataColumn() {Me.tabledin_Articoli.CodCatColumn}, false)
        Me.Relations.Add(Me.relationdin_Categoriedin_Articoli)
        Me.relationdin_IVAdin_Articoli = New Global.System.Data.DataRelation("din_IVAdin_Articoli", New Global.System.Data.DataColumn() {Me.tabledin_IVA.CodIvaColumn}, New Global.System.Data.DataColumn() {Me.tabledin_Articoli.CodIvaColumn}, false)
        Me.Relations.Add(Me.relationdin_IVAdin_Articoli)
        Me.relationdin_Listinidin_Listini_Articoli = New Global.System.Data.DataRelation("din_Listinidin_Listini_Articoli", New Global.System.Data.DataColumn() {Me.tabledin_Listini.CodListinoColumn}, New Global.System.Data.DataColumn() {Me.tabledin_Listini_Articoli.CodListinoColumn}, false)
        Me.Relations.Add(Me.relationdin_Listinidin_Listini_Articoli)
        Me.relationros_Marcheros_Modelli = New Global.System.Data.DataRelation("ros_Marcheros_Modelli", New Global.System.Data.DataColumn() {Me.tableros_Marche.IdMarcaColumn}, New Global.System.Data.DataColumn() {Me.tableros_Modelli.IdMarcaColumn}, false)
        Me.Relations.Add(Me.relationros_Marcheros_Modelli)
        Me.relationros_Modelliros_Modelli_Articoli = New Global.System.Data.DataRelation("ros_Modelliros_Modelli_Articoli", New Global.System.Data.DataColumn() {Me.tableros_Modelli.IdModelloColumn}, New Global.System.Data.DataColumn() {Me.tableros_Modelli_Articoli.IdModelloColumn}, false)
        Me.Relations.Add(Me.relationros_Modelliros_Modelli_Articoli)
        Me.relationdin_Marchedin_Articoli = New Global.System.Data.DataRelation("din_Marchedin_Articoli", New Global.System.Data.DataColumn() {Me.tabledin_Marche.MarcaColumn}, New Global.System.Data.DataColumn() {Me.tabledin_Articoli.MarcaColumn}, false)
        Me.Relations.Add(Me.relationdin_Marchedin_Articoli)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedin_Anagrafica() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedin_Anagrafica_Spedizioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedin_Articoli() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedin_Categorie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedin_IVA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedin_Listini() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedin_Listini_Articoli() As Boolean
        Return false
    End Function
    
End Class
