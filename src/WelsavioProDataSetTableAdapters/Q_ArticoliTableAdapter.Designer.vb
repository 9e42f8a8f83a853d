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
    Public Class Q_ArticoliTableAdapter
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
            tableMapping.DataSetTable = "Q_Articoli"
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
            tableMapping.ColumnMappings.Add("DispoFisica", "DispoFisica")
            tableMapping.ColumnMappings.Add("Pubblica", "Pubblica")
            tableMapping.ColumnMappings.Add("Vetrina", "Vetrina")
            tableMapping.ColumnMappings.Add("EC_Preorder", "EC_Preorder")
            tableMapping.ColumnMappings.Add("EC_PreorderData", "EC_PreorderData")
            tableMapping.ColumnMappings.Add("EC_EscludiDaFeed", "EC_EscludiDaFeed")
            tableMapping.ColumnMappings.Add("EC_SpedFissa", "EC_SpedFissa")
            tableMapping.ColumnMappings.Add("EC_SpedSpese", "EC_SpedSpese")
            tableMapping.ColumnMappings.Add("DataCreazione", "DataCreazione")
            tableMapping.ColumnMappings.Add("PrezzoPromo", "PrezzoPromo")
            tableMapping.ColumnMappings.Add("DispoVirtuale", "DispoVirtuale")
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
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(5) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codart, CodArt2, Descrizione, [Descr Suppl], Conversione, [Prez"& _ 
                "zo vendita], ScArt1, ScArt2, Codiva, FornAb, [Costo acquisto], [Data acquisto], U"& _ 
                "bicazioni, Peso, Pdc, [Note Art], Gestione, Codcat, Scorta, Ricarico, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         NoteDescr, Stampa,"& _ 
                " StatoUso, CodBarre, TipoImb, TipoConf, PesoConf, OrdMin, PezziConf, PezziImb, Te"& _ 
                "mpoAppr, Um, Um1, Vini_NC, [Vini_Capacità], Vini_Cod_Sfuso, CdiC, Libero1, Libero"& _ 
                "2, Libero3, Libero4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Libero5, Libero6, CLavoroEst, ScArt3, ScArt4,"& _ 
                " VocediC, LivelloR, LottoEco, ConsumoAnnuo, CostoImmag, CostoOrdine, Altezza, Lar"& _ 
                "ghezza, Profondità, SoggettoRi, Cod_RAEE, ScortaMax, Marca, IdUtenteIns, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "         "& _ 
                "                CodStat, PesoLordo, [Note Art2], Avvert, NoteHTML, DispoFisica, Pub"& _ 
                "blica, Vetrina, EC_Preorder, EC_PreorderData, EC_EscludiDaFeed, EC_SpedFissa, EC_"& _ 
                "SpedSpese, DataCreazione, PrezzoPromo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         DispoVirtuale" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Q_Articoli"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     COUNT(*) AS C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Q_Articoli" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE     (Codart = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codart", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Codart", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT A.Altezza, A.Avvert, A.CLavoroEst, A.CdiC, A.CodArt2, A.CodBarre, A.CodStat"& _ 
                ", A.Cod_RAEE, A.Codart, A.Codcat, A.Codiva, A.ConsumoAnnuo, A.Conversione, A.[Co"& _ 
                "sto acquisto], A.CostoImmag, A.CostoOrdine, A.[Data acquisto], A.DataCreazione, A"& _ 
                ".[Descr Suppl], A.Descrizione, A.DispoFisica, A.DispoVirtuale, A.EC_EscludiDaFeed"& _ 
                ", A.EC_Preorder, A.EC_PreorderData, A.EC_SpedFissa, A.EC_SpedSpese, A.FornAb, A.G"& _ 
                "estione, A.IdUtenteIns, A.Larghezza, A.Libero1, A.Libero2, A.Libero3, A.Libero4, "& _ 
                "A.Libero5, A.Libero6, A.LivelloR, A.LottoEco, A.Marca, A.[Note Art], A.[Note Art2"& _ 
                "], A.NoteDescr, A.NoteHTML, A.OrdMin, A.Pdc, A.Peso, A.PesoConf, A.PesoLordo, A.Pe"& _ 
                "zziConf, A.PezziImb, A.[Prezzo vendita], A.PrezzoPromo, A.Profondità, A.Pubblica,"& _ 
                " A.Ricarico, A.ScArt1, A.ScArt2, A.ScArt3, A.ScArt4, A.Scorta, A.ScortaMax, A.Sogg"& _ 
                "ettoRi, A.Stampa, A.StatoUso, A.TempoAppr, A.TipoConf, A.TipoImb, A.Ubicazioni, A"& _ 
                ".Um, A.Um1, A.Vetrina, A.[Vini_Capacità], A.Vini_Cod_Sfuso, A.Vini_NC, A.VocediC "& _ 
                "FROM ((Q_Articoli A LEFT OUTER JOIN Q_Categorie C ON A.Codcat = C.Codcat) LEFT OUT"& _ 
                "ER JOIN [Tabella iva] I ON A.Codiva = I.[Cod iva]) WHERE (A.Codiva IS NULL) AND ("& _ 
                "A.Codcat IS NULL OR NOT (C.Codcat IS NULL)) AND (A.Pubblica = True) OR (A.Codcat "& _ 
                "IS NULL OR NOT (C.Codcat IS NULL)) AND (A.Pubblica = True) AND (NOT (I.[Cod iva] "& _ 
                "IS NULL)) ORDER BY A.Codart"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Altezza, Avvert, CLavoroEst, CdiC, CodArt2, CodBarre, CodStat, Cod_RAEE, Co"& _ 
                "dart, Codcat, Codiva, ConsumoAnnuo, Conversione, [Costo acquisto], CostoImmag, C"& _ 
                "ostoOrdine, [Data acquisto], DataCreazione, [Descr Suppl], Descrizione, DispoFisi"& _ 
                "ca, DispoVirtuale, EC_EscludiDaFeed, EC_Preorder, EC_PreorderData, EC_SpedFissa, "& _ 
                "EC_SpedSpese, FornAb, Gestione, IdUtenteIns, Larghezza, Libero1, Libero2, Libero3"& _ 
                ", Libero4, Libero5, Libero6, LivelloR, LottoEco, Marca, [Note Art], [Note Art2], "& _ 
                "NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoConf, PesoLordo, PezziConf, PezziImb,"& _ 
                " [Prezzo vendita], PrezzoPromo, Profondità, Pubblica, Ricarico, ScArt1, ScArt2, S"& _ 
                "cArt3, ScArt4, Scorta, ScortaMax, SoggettoRi, Stampa, StatoUso, TempoAppr, TipoCo"& _ 
                "nf, TipoImb, Ubicazioni, Um, Um1, Vetrina, [Vini_Capacità], Vini_Cod_Sfuso, Vini_"& _ 
                "NC, VocediC FROM Q_Articoli WHERE (Pubblica = False) ORDER BY Codart"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Altezza, Avvert, CLavoroEst, CdiC, CodArt2, CodBarre, CodStat, Cod_RAEE, Co"& _ 
                "dart, Codcat, Codiva, ConsumoAnnuo, Conversione, [Costo acquisto], CostoImmag, C"& _ 
                "ostoOrdine, [Data acquisto], DataCreazione, [Descr Suppl], Descrizione, DispoFisi"& _ 
                "ca, DispoVirtuale, EC_EscludiDaFeed, EC_Preorder, EC_PreorderData, EC_SpedFissa, "& _ 
                "EC_SpedSpese, FornAb, Gestione, IdUtenteIns, Larghezza, Libero1, Libero2, Libero3"& _ 
                ", Libero4, Libero5, Libero6, LivelloR, LottoEco, Marca, [Note Art], [Note Art2], "& _ 
                "NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoConf, PesoLordo, PezziConf, PezziImb,"& _ 
                " [Prezzo vendita], PrezzoPromo, Profondità, Pubblica, Ricarico, ScArt1, ScArt2, S"& _ 
                "cArt3, ScArt4, Scorta, ScortaMax, SoggettoRi, Stampa, StatoUso, TempoAppr, TipoCo"& _ 
                "nf, TipoImb, Ubicazioni, Um, Um1, Vetrina, [Vini_Capacità], Vini_Cod_Sfuso, Vini_"& _ 
                "NC, VocediC FROM Q_Articoli WHERE (Codart = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codart", Global.System.Data.OleDb.OleDbType.WChar, 25, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Codart", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Altezza, Avvert, CLavoroEst, CdiC, CodArt2, CodBarre, CodStat, Cod_RAEE, Co"& _ 
                "dart, Codcat, Codiva, ConsumoAnnuo, Conversione, [Costo acquisto], CostoImmag, C"& _ 
                "ostoOrdine, [Data acquisto], DataCreazione, [Descr Suppl], Descrizione, DispoFisi"& _ 
                "ca, DispoVirtuale, EC_EscludiDaFeed, EC_Preorder, EC_PreorderData, EC_SpedFissa, "& _ 
                "EC_SpedSpese, FornAb, Gestione, IdUtenteIns, Larghezza, Libero1, Libero2, Libero3"& _ 
                ", Libero4, Libero5, Libero6, LivelloR, LottoEco, Marca, [Note Art], [Note Art2], "& _ 
                "NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoConf, PesoLordo, PezziConf, PezziImb,"& _ 
                " [Prezzo vendita], PrezzoPromo, Profondità, Pubblica, Ricarico, ScArt1, ScArt2, S"& _ 
                "cArt3, ScArt4, Scorta, ScortaMax, SoggettoRi, Stampa, StatoUso, TempoAppr, TipoCo"& _ 
                "nf, TipoImb, Ubicazioni, Um, Um1, Vetrina, [Vini_Capacità], Vini_Cod_Sfuso, Vini_"& _ 
                "NC, VocediC FROM Q_Articoli WHERE (Descrizione LIKE '%' + ? + '%') OR (? IS NULL)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Descrizione", Global.System.Data.OleDb.OleDbType.WChar, 255, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param4", Global.System.Data.OleDb.OleDbType.VarWChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WelsavioProDataSet.Q_ArticoliDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As WelsavioProDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As WelsavioProDataSet.Q_ArticoliDataTable = New WelsavioProDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_InUso(ByVal dataTable As WelsavioProDataSet.Q_ArticoliDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetData_InUso() As WelsavioProDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As WelsavioProDataSet.Q_ArticoliDataTable = New WelsavioProDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_NonInUso(ByVal dataTable As WelsavioProDataSet.Q_ArticoliDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetData_NonInUso() As WelsavioProDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As WelsavioProDataSet.Q_ArticoliDataTable = New WelsavioProDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodart(ByVal dataTable As WelsavioProDataSet.Q_ArticoliDataTable, ByVal Codart As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Codart Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codart,String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCodart(ByVal Codart As String) As WelsavioProDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Codart Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codart,String)
            End If
            Dim dataTable As WelsavioProDataSet.Q_ArticoliDataTable = New WelsavioProDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFiltri(ByVal dataTable As WelsavioProDataSet.Q_ArticoliDataTable, ByVal Descrizione As String, ByVal Param4 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Descrizione Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Descrizione,String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param4,String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByFiltri(ByVal Descrizione As String, ByVal Param4 As String) As WelsavioProDataSet.Q_ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Descrizione Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Descrizione,String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param4,String)
            End If
            Dim dataTable As WelsavioProDataSet.Q_ArticoliDataTable = New WelsavioProDataSet.Q_ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Conteggio(ByVal Codart As String) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            If (Codart Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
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
