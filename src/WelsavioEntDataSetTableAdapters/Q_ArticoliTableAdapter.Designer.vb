Namespace WelsavioEntDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Q_ArticoliTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Q_Articoli"
            tableMapping.ColumnMappings.Add("Codart", "Codart")
            tableMapping.ColumnMappings.Add("CodArt2", "CodArt2")
            tableMapping.ColumnMappings.Add("Descrizione", "Descrizione")
            tableMapping.ColumnMappings.Add("DescrizioneSuppl", "DescrizioneSuppl")
            tableMapping.ColumnMappings.Add("Conversione", "Conversione")
            tableMapping.ColumnMappings.Add("PrezzoStandard", "PrezzoStandard")
            tableMapping.ColumnMappings.Add("Sconti", "Sconti")
            tableMapping.ColumnMappings.Add("Codiva", "Codiva")
            tableMapping.ColumnMappings.Add("IdFornitore", "IdFornitore")
            tableMapping.ColumnMappings.Add("CostoStandard", "CostoStandard")
            tableMapping.ColumnMappings.Add("DataModifica", "DataModifica")
            tableMapping.ColumnMappings.Add("Ubicazioni", "Ubicazioni")
            tableMapping.ColumnMappings.Add("Peso", "Peso")
            tableMapping.ColumnMappings.Add("Pdc", "Pdc")
            tableMapping.ColumnMappings.Add("NoteArticolo", "NoteArticolo")
            tableMapping.ColumnMappings.Add("Gestione", "Gestione")
            tableMapping.ColumnMappings.Add("Codcat", "Codcat")
            tableMapping.ColumnMappings.Add("Scorta", "Scorta")
            tableMapping.ColumnMappings.Add("Ricarico", "Ricarico")
            tableMapping.ColumnMappings.Add("NoteDescr", "NoteDescr")
            tableMapping.ColumnMappings.Add("Stampa", "Stampa")
            tableMapping.ColumnMappings.Add("StatoUso", "StatoUso")
            tableMapping.ColumnMappings.Add("CodBarre", "CodBarre")
            tableMapping.ColumnMappings.Add("PesoConf", "PesoConf")
            tableMapping.ColumnMappings.Add("OrdMin", "OrdMin")
            tableMapping.ColumnMappings.Add("PezziConf", "PezziConf")
            tableMapping.ColumnMappings.Add("TempoAppr", "TempoAppr")
            tableMapping.ColumnMappings.Add("Um", "Um")
            tableMapping.ColumnMappings.Add("Um1", "Um1")
            tableMapping.ColumnMappings.Add("VoceCR", "VoceCR")
            tableMapping.ColumnMappings.Add("LivelloR", "LivelloR")
            tableMapping.ColumnMappings.Add("DimX", "DimX")
            tableMapping.ColumnMappings.Add("DimY", "DimY")
            tableMapping.ColumnMappings.Add("DimZ", "DimZ")
            tableMapping.ColumnMappings.Add("Rit_Soggetto", "Rit_Soggetto")
            tableMapping.ColumnMappings.Add("IdRaee", "IdRaee")
            tableMapping.ColumnMappings.Add("Marca", "Marca")
            tableMapping.ColumnMappings.Add("NoteHTML", "NoteHTML")
            tableMapping.ColumnMappings.Add("DispoFisica", "DispoFisica")
            tableMapping.ColumnMappings.Add("DispoVirtuale", "DispoVirtuale")
            tableMapping.ColumnMappings.Add("Pubblica", "Pubblica")
            tableMapping.ColumnMappings.Add("Vetrina", "Vetrina")
            tableMapping.ColumnMappings.Add("PrezzoPromo", "PrezzoPromo")
            tableMapping.ColumnMappings.Add("EC_Preorder", "EC_Preorder")
            tableMapping.ColumnMappings.Add("EC_PreorderData", "EC_PreorderData")
            tableMapping.ColumnMappings.Add("EC_EscludiDaFeed", "EC_EscludiDaFeed")
            tableMapping.ColumnMappings.Add("EC_SpedFissa", "EC_SpedFissa")
            tableMapping.ColumnMappings.Add("EC_SpedSpese", "EC_SpedSpese")
            tableMapping.ColumnMappings.Add("DataCreazione", "DataCreazione")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.DorveNor.My.MySettings.Default.DevEntConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codart, CodArt2, Descrizione, DescrizioneSuppl, Conversione, Prez"& _ 
                "zoStandard, Sconti, Codiva, IdFornitore, CostoStandard, DataModifica, Ubicazioni"& _ 
                ", Peso, Pdc, NoteArticolo, Gestione, Codcat, Scorta, Ricarico, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                   "& _ 
                "      NoteDescr, Stampa, StatoUso, CodBarre, PesoConf, OrdMin, PezziConf, Tempo"& _ 
                "Appr, Um, Um1, VoceCR, LivelloR, DimX, DimY, DimZ, Rit_Soggetto, IdRaee, Marca, "& _ 
                "NoteHTML, DispoFisica, DispoVirtuale, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "& _ 
                " Pubblica, Vetrina, PrezzoPromo, EC_Preorder, EC_PreorderData, EC_EscludiDaFeed"& _ 
                ", EC_SpedFissa, EC_SpedSpese, DataCreazione" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Q_Articoli"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     COUNT(*) AS Conteggio" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Q_Articoli" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (Codart = @Codart)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codart", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Codart", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        A.CodArt2, A.CodBarre, A.Codart, A.Codcat, A.Codiva, A.Conversion"& _ 
                "e, A.CostoStandard, A.DataCreazione, A.DataModifica, A.Descrizione, A.Descrizion"& _ 
                "eSuppl, A.DimX, A.DimY, A.DimZ, A.DispoFisica, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         A"& _ 
                ".DispoVirtuale, A.EC_EscludiDaFeed, A.EC_Preorder, A.EC_PreorderData, A.EC_Sped"& _ 
                "Fissa, A.EC_SpedSpese, A.Gestione, A.IdFornitore, A.IdRaee, A.LivelloR, A.Marca,"& _ 
                " A.NoteArticolo, A.NoteDescr, A.NoteHTML, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         A.OrdMin, A.Pd"& _ 
                "c, A.Peso, A.PesoConf, A.PezziConf, A.PrezzoPromo, A.PrezzoStandard, A.Pubblica,"& _ 
                " A.Ricarico, A.Rit_Soggetto, A.Sconti, A.Scorta, A.Stampa, A.StatoUso, A.TempoAp"& _ 
                "pr, A.Ubicazioni, A.Um, A.Um1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         A.Vetrina, A.VoceCR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Q_Articoli AS A LEFT O"& _ 
                "UTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Q_Categorie AS C ON A.Codcat = C.CodCat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (A"& _ 
                ".Codcat IS NULL) AND (A.Pubblica = 1) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         (A.Codcat"& _ 
                " IS NOT NULL) AND (A.Pubblica = 1) AND (C.CodCat IS NOT NULL)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY A.Codart"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        CodArt2, CodBarre, Codart, Codcat, Codiva, Conversione, CostoSta"& _ 
                "ndard, DataCreazione, DataModifica, Descrizione, DescrizioneSuppl, DimX, DimY, D"& _ 
                "imZ, DispoFisica, DispoVirtuale, EC_EscludiDaFeed, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         EC_P"& _ 
                "reorder, EC_PreorderData, EC_SpedFissa, EC_SpedSpese, Gestione, IdFornitore, IdRa"& _ 
                "ee, LivelloR, Marca, NoteArticolo, NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoC"& _ 
                "onf, PezziConf, PrezzoPromo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         PrezzoStandard, Pubblica"& _ 
                ", Ricarico, Rit_Soggetto, Sconti, Scorta, Stampa, StatoUso, TempoAppr, Ubicazion"& _ 
                "i, Um, Um1, Vetrina, VoceCR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Q_Articoli" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (Pubblica = 0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Cod"& _ 
                "art"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        CodArt2, CodBarre, Codart, Codcat, Codiva, Conversione, CostoSta"& _ 
                "ndard, DataCreazione, DataModifica, Descrizione, DescrizioneSuppl, DimX, DimY, D"& _ 
                "imZ, DispoFisica, DispoVirtuale, EC_EscludiDaFeed, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         EC_P"& _ 
                "reorder, EC_PreorderData, EC_SpedFissa, EC_SpedSpese, Gestione, IdFornitore, IdRa"& _ 
                "ee, LivelloR, Marca, NoteArticolo, NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoC"& _ 
                "onf, PezziConf, PrezzoPromo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         PrezzoStandard, Pubblica"& _ 
                ", Ricarico, Rit_Soggetto, Sconti, Scorta, Stampa, StatoUso, TempoAppr, Ubicazion"& _ 
                "i, Um, Um1, Vetrina, VoceCR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Q_Articoli" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (Codart = @Codart)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codart", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Codart", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT        CodArt2, CodBarre, Codart, Codcat, Codiva, Conversione, CostoSta"& _ 
                "ndard, DataCreazione, DataModifica, Descrizione, DescrizioneSuppl, DimX, DimY, D"& _ 
                "imZ, DispoFisica, DispoVirtuale, EC_EscludiDaFeed, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         EC_P"& _ 
                "reorder, EC_PreorderData, EC_SpedFissa, EC_SpedSpese, Gestione, IdFornitore, IdRa"& _ 
                "ee, LivelloR, Marca, NoteArticolo, NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoC"& _ 
                "onf, PezziConf, PrezzoPromo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         PrezzoStandard, Pubblica"& _ 
                ", Ricarico, Rit_Soggetto, Sconti, Scorta, Stampa, StatoUso, TempoAppr, Ubicazion"& _ 
                "i, Um, Um1, Vetrina, VoceCR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Q_Articoli" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (Descrizione LIKE "& _ 
                "N'%' + @Descrizione + N'%') OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         (@Descrizione IS NULL)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descrizione", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WelsavioEntDataSet.Q_ArticoliDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As WelsavioEntDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As WelsavioEntDataSet.Q_ArticoliDataTable = New WelsavioEntDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_InUso(ByVal dataTable As WelsavioEntDataSet.Q_ArticoliDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetData_InUso() As WelsavioEntDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As WelsavioEntDataSet.Q_ArticoliDataTable = New WelsavioEntDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_NonInUso(ByVal dataTable As WelsavioEntDataSet.Q_ArticoliDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetData_NonInUso() As WelsavioEntDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As WelsavioEntDataSet.Q_ArticoliDataTable = New WelsavioEntDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodart(ByVal dataTable As WelsavioEntDataSet.Q_ArticoliDataTable, ByVal Codart As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Codart Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codart")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codart,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCodart(ByVal Codart As String) As WelsavioEntDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Codart Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codart")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codart,String)
            End If
            Dim dataTable As WelsavioEntDataSet.Q_ArticoliDataTable = New WelsavioEntDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFiltri(ByVal dataTable As WelsavioEntDataSet.Q_ArticoliDataTable, ByVal Descrizione As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Descrizione Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Descrizione,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByFiltri(ByVal Descrizione As String) As WelsavioEntDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Descrizione Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Descrizione,String)
            End If
            Dim dataTable As WelsavioEntDataSet.Q_ArticoliDataTable = New WelsavioEntDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Conteggio(ByVal Codart As String) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (Codart Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codart")
            Else
                command.Parameters(0).Value = CType(Codart,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
    End Class
    
End Namespace
