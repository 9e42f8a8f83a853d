Namespace WelsavioProDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Zen_Q_ArticoliTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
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
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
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
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Zen_Q_Articoli"
            tableMapping.ColumnMappings.Add("ListinoPubblico", "ListinoPubblico")
            tableMapping.ColumnMappings.Add("Listino1", "Listino1")
            tableMapping.ColumnMappings.Add("Codart", "Codart")
            tableMapping.ColumnMappings.Add("CodArt2", "CodArt2")
            tableMapping.ColumnMappings.Add("Descrizione", "Descrizione")
            tableMapping.ColumnMappings.Add("Descr Suppl", "Descr Suppl")
            tableMapping.ColumnMappings.Add("Conversione", "Conversione")
            tableMapping.ColumnMappings.Add("Prezzo vendita", "Prezzo vendita")
            tableMapping.ColumnMappings.Add("ScArt1", "ScArt1")
            tableMapping.ColumnMappings.Add("ScArt2", "ScArt2")
            tableMapping.ColumnMappings.Add("Codiva", "Codiva")
            tableMapping.ColumnMappings.Add("FornAb", "FornAb")
            tableMapping.ColumnMappings.Add("Costo acquisto", "Costo acquisto")
            tableMapping.ColumnMappings.Add("Data acquisto", "Data acquisto")
            tableMapping.ColumnMappings.Add("Ubicazioni", "Ubicazioni")
            tableMapping.ColumnMappings.Add("Peso", "Peso")
            tableMapping.ColumnMappings.Add("Pdc", "Pdc")
            tableMapping.ColumnMappings.Add("Note Art", "Note Art")
            tableMapping.ColumnMappings.Add("Gestione", "Gestione")
            tableMapping.ColumnMappings.Add("Codcat", "Codcat")
            tableMapping.ColumnMappings.Add("Scorta", "Scorta")
            tableMapping.ColumnMappings.Add("Ricarico", "Ricarico")
            tableMapping.ColumnMappings.Add("NoteDescr", "NoteDescr")
            tableMapping.ColumnMappings.Add("Stampa", "Stampa")
            tableMapping.ColumnMappings.Add("StatoUso", "StatoUso")
            tableMapping.ColumnMappings.Add("CodBarre", "CodBarre")
            tableMapping.ColumnMappings.Add("TipoImb", "TipoImb")
            tableMapping.ColumnMappings.Add("TipoConf", "TipoConf")
            tableMapping.ColumnMappings.Add("PesoConf", "PesoConf")
            tableMapping.ColumnMappings.Add("OrdMin", "OrdMin")
            tableMapping.ColumnMappings.Add("PezziConf", "PezziConf")
            tableMapping.ColumnMappings.Add("PezziImb", "PezziImb")
            tableMapping.ColumnMappings.Add("TempoAppr", "TempoAppr")
            tableMapping.ColumnMappings.Add("Um", "Um")
            tableMapping.ColumnMappings.Add("Um1", "Um1")
            tableMapping.ColumnMappings.Add("Vini_NC", "Vini_NC")
            tableMapping.ColumnMappings.Add("Vini_Capacità", "Vini_Capacità")
            tableMapping.ColumnMappings.Add("Vini_Cod_Sfuso", "Vini_Cod_Sfuso")
            tableMapping.ColumnMappings.Add("CdiC", "CdiC")
            tableMapping.ColumnMappings.Add("Libero1", "Libero1")
            tableMapping.ColumnMappings.Add("Libero2", "Libero2")
            tableMapping.ColumnMappings.Add("Libero3", "Libero3")
            tableMapping.ColumnMappings.Add("Libero4", "Libero4")
            tableMapping.ColumnMappings.Add("Libero5", "Libero5")
            tableMapping.ColumnMappings.Add("Libero6", "Libero6")
            tableMapping.ColumnMappings.Add("CLavoroEst", "CLavoroEst")
            tableMapping.ColumnMappings.Add("ScArt3", "ScArt3")
            tableMapping.ColumnMappings.Add("ScArt4", "ScArt4")
            tableMapping.ColumnMappings.Add("VocediC", "VocediC")
            tableMapping.ColumnMappings.Add("LivelloR", "LivelloR")
            tableMapping.ColumnMappings.Add("LottoEco", "LottoEco")
            tableMapping.ColumnMappings.Add("ConsumoAnnuo", "ConsumoAnnuo")
            tableMapping.ColumnMappings.Add("CostoImmag", "CostoImmag")
            tableMapping.ColumnMappings.Add("CostoOrdine", "CostoOrdine")
            tableMapping.ColumnMappings.Add("Altezza", "Altezza")
            tableMapping.ColumnMappings.Add("Larghezza", "Larghezza")
            tableMapping.ColumnMappings.Add("Profondità", "Profondità")
            tableMapping.ColumnMappings.Add("SoggettoRi", "SoggettoRi")
            tableMapping.ColumnMappings.Add("Cod_RAEE", "Cod_RAEE")
            tableMapping.ColumnMappings.Add("ScortaMax", "ScortaMax")
            tableMapping.ColumnMappings.Add("Marca", "Marca")
            tableMapping.ColumnMappings.Add("IdUtenteIns", "IdUtenteIns")
            tableMapping.ColumnMappings.Add("CodStat", "CodStat")
            tableMapping.ColumnMappings.Add("PesoLordo", "PesoLordo")
            tableMapping.ColumnMappings.Add("Note Art2", "Note Art2")
            tableMapping.ColumnMappings.Add("Avvert", "Avvert")
            tableMapping.ColumnMappings.Add("NoteHTML", "NoteHTML")
            tableMapping.ColumnMappings.Add("PrezzoPubblico", "PrezzoPubblico")
            tableMapping.ColumnMappings.Add("PrezziListini", "PrezziListini")
            tableMapping.ColumnMappings.Add("Giacenza", "Giacenza")
            tableMapping.ColumnMappings.Add("QtaMinOrdine", "QtaMinOrdine")
            tableMapping.ColumnMappings.Add("Pubblica", "Pubblica")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.DorveNor.My.MySettings.Default.DevConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(3) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     ListinoPubblico, Listino1, Codart, CodArt2, Descrizione, [Descr Sup"& _ 
                "pl], Conversione, [Prezzo vendita], ScArt1, ScArt2, Codiva, FornAb, [Costo acqui"& _ 
                "sto], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      [Data acquisto], Ubicazioni, Peso, Pdc, [Note Art], Gestione, Codcat, Scorta, Ricarico, NoteD"& _ 
                "escr, Stampa, StatoUso, CodBarre, TipoImb, TipoConf, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      PesoConf, OrdMin, PezziConf, PezziI"& _ 
                "mb, TempoAppr, Um, Um1, Vini_NC, [Vini_Capacità], Vini_Cod_Sfuso, CdiC, Libero1,"& _ 
                " Libero2, Libero3, Libero4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Libero5, Libero6, CLavoroEst, ScArt3, ScArt4, VocediC, LivelloR, LottoEco, Consu"& _ 
                "moAnnuo, CostoImmag, CostoOrdine, Altezza, Larghezza, Profondità, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SoggettoR"& _ 
                "i, Cod_RAEE, ScortaMax, Marca, IdUtenteIns, CodStat, PesoLordo, [Note Art2], Avv"& _ 
                "ert, NoteHTML, PrezzoPubblico, PrezziListini, Giacenza, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      QtaMinOrdine, Publ"& _ 
                "ica"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Zen_Q_Articoli"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     ListinoPubblico, Listino1, Codart, CodArt2, Descrizione, [Descr Sup"& _ 
                "pl], Conversione, [Prezzo vendita], ScArt1, ScArt2, Codiva, FornAb, [Costo acqui"& _ 
                "sto], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      [Data acquisto], Ubicazioni, Peso, Pdc, [Note Art], Gestione, Codcat, Scorta, Ricarico, NoteD"& _ 
                "escr, Stampa, StatoUso, CodBarre, TipoImb, TipoConf, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      PesoConf, OrdMin, PezziConf, PezziI"& _ 
                "mb, TempoAppr, Um, Um1, Vini_NC, [Vini_Capacità], Vini_Cod_Sfuso, CdiC, Libero1,"& _ 
                " Libero2, Libero3, Libero4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Libero5, Libero6, CLavoroEst, ScArt3, ScArt4, VocediC, LivelloR, LottoEco, Consu"& _ 
                "moAnnuo, CostoImmag, CostoOrdine, Altezza, Larghezza, Profondità, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SoggettoR"& _ 
                "i, Cod_RAEE, ScortaMax, Marca, IdUtenteIns, CodStat, PesoLordo, [Note Art2], Avv"& _ 
                "ert, NoteHTML, PrezzoPubblico, PrezziListini, Giacenza, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      QtaMinOrdine, Publ"& _ 
                "ica"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Zen_Q_Articoli"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Pubblica = Tru"& _ 
                "e)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     ListinoPubblico, Listino1, Codart, CodArt2, Descrizione, [Descr Sup"& _ 
                "pl], Conversione, [Prezzo vendita], ScArt1, ScArt2, Codiva, FornAb, [Costo acqui"& _ 
                "sto], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      [Data acquisto], Ubicazioni, Peso, Pdc, [Note Art], Gestione, Codcat, Scorta, Ricarico, NoteD"& _ 
                "escr, Stampa, StatoUso, CodBarre, TipoImb, TipoConf, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      PesoConf, OrdMin, PezziConf, PezziI"& _ 
                "mb, TempoAppr, Um, Um1, Vini_NC, [Vini_Capacità], Vini_Cod_Sfuso, CdiC, Libero1,"& _ 
                " Libero2, Libero3, Libero4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Libero5, Libero6, CLavoroEst, ScArt3, ScArt4, VocediC, LivelloR, LottoEco, Consu"& _ 
                "moAnnuo, CostoImmag, CostoOrdine, Altezza, Larghezza, Profondità, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SoggettoR"& _ 
                "i, Cod_RAEE, ScortaMax, Marca, IdUtenteIns, CodStat, PesoLordo, [Note Art2], Avv"& _ 
                "ert, NoteHTML, PrezzoPubblico, PrezziListini, Giacenza, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      QtaMinOrdine, Publ"& _ 
                "ica"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Zen_Q_Articoli"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Pubblica = Fal"& _ 
                "se)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     ListinoPubblico, Listino1, Codart, CodArt2, Descrizione, [Descr Sup"& _ 
                "pl], Conversione, [Prezzo vendita], ScArt1, ScArt2, Codiva, FornAb, [Costo acqui"& _ 
                "sto], "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      [Data acquisto], Ubicazioni, Peso, Pdc, [Note Art], Gestione, Codcat, Scorta, Ricarico, NoteD"& _ 
                "escr, Stampa, StatoUso, CodBarre, TipoImb, TipoConf, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      PesoConf, OrdMin, PezziConf, PezziI"& _ 
                "mb, TempoAppr, Um, Um1, Vini_NC, [Vini_Capacità], Vini_Cod_Sfuso, CdiC, Libero1,"& _ 
                " Libero2, Libero3, Libero4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Libero5, Libero6, CLavoroEst, ScArt3, ScArt4, VocediC, LivelloR, LottoEco, Consu"& _ 
                "moAnnuo, CostoImmag, CostoOrdine, Altezza, Larghezza, Profondità, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SoggettoR"& _ 
                "i, Cod_RAEE, ScortaMax, Marca, IdUtenteIns, CodStat, PesoLordo, [Note Art2], Avv"& _ 
                "ert, NoteHTML, PrezzoPubblico, PrezziListini, Giacenza, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      QtaMinOrdine, Publ"& _ 
                "ica"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Zen_Q_Articoli"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Codart = ?)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codart", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Codart", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WelsavioProDataSet.Zen_Q_ArticoliDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As WelsavioProDataSet.Zen_Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As WelsavioProDataSet.Zen_Q_ArticoliDataTable = New WelsavioProDataSet.Zen_Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_InUso(ByVal dataTable As WelsavioProDataSet.Zen_Q_ArticoliDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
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
        Public Overloads Overridable Function GetData_InUso() As WelsavioProDataSet.Zen_Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As WelsavioProDataSet.Zen_Q_ArticoliDataTable = New WelsavioProDataSet.Zen_Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_NonInUso(ByVal dataTable As WelsavioProDataSet.Zen_Q_ArticoliDataTable) As Integer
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
        Public Overloads Overridable Function GetData_NonInUso() As WelsavioProDataSet.Zen_Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As WelsavioProDataSet.Zen_Q_ArticoliDataTable = New WelsavioProDataSet.Zen_Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodart(ByVal dataTable As WelsavioProDataSet.Zen_Q_ArticoliDataTable, ByVal Codart As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Codart Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function GetDataByCodart(ByVal Codart As String) As WelsavioProDataSet.Zen_Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Codart Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codart,String)
            End If
            Dim dataTable As WelsavioProDataSet.Zen_Q_ArticoliDataTable = New WelsavioProDataSet.Zen_Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
