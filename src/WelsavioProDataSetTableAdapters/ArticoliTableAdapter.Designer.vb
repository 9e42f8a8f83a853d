Option Strict Off
Option Explicit On

Namespace WelsavioProDataSetTableAdapters
    
    Partial Public Class ArticoliTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.DorveNor.My.MySettings.Default.DevConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(6) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codart, CodArt2, Descrizione, [Descr Suppl], Conversione, [Prezzo vendita], " & _
                    "ScArt1, ScArt2, Codiva, FornAb, [Costo acquisto], [Data acquisto], Ubicazioni, Peso, Pdc, [Note Art], " & _
                    "Gestione, Codcat, Scorta, Ricarico, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         NoteDescr, Stampa, " & _
                    "StatoUso, CodBarre, TipoImb, TipoConf, PesoConf, OrdMin, PezziConf, PezziImb, TempoAppr, Um, Um1, " & _
                    "Vini_NC, [Vini_Capacità], Vini_Cod_Sfuso, CdiC, Libero1, Libero2, Libero3, Libero4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Libero5, " & _
                    "Libero6, CLavoroEst, ScArt3, ScArt4, VocediC, LivelloR, LottoEco, ConsumoAnnuo, CostoImmag, CostoOrdine, " & _
                    "Altezza, Larghezza, Profondità, SoggettoRi, Cod_RAEE, ScortaMax, Marca, IdUtenteIns, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         CodStat, " & _
                    "PesoLordo, [Note Art2], Avvert, NoteHTML, EC_Imm_Update, EC_Pubblica, EC_Vetrina, EC_Preorder, " & _
                    "EC_PreorderData, EC_EscludiDaFeed, EC_SpedFissa, EC_SpedSpese" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Articoli"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Altezza, Avvert, CLavoroEst, CdiC, CodArt2, CodBarre, CodStat, Cod_RAEE, " & _
                    "Codart, Codcat, Codiva, ConsumoAnnuo, Conversione, [Costo acquisto], CostoImmag, CostoOrdine, " & _
                    "[Data acquisto], [Descr Suppl], Descrizione, EC_EscludiDaFeed, EC_Imm_Update, EC_Preorder, " & _
                    "EC_PreorderData, EC_Pubblica, EC_SpedFissa, EC_SpedSpese, EC_Vetrina, FornAb, Gestione, " & _
                    "IdUtenteIns, Larghezza, Libero1, Libero2, Libero3, Libero4, Libero5, Libero6, LivelloR, " & _
                    "LottoEco, Marca, [Note Art], [Note Art2], NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoConf, " & _
                    "PesoLordo, PezziConf, PezziImb, [Prezzo vendita], Profondità, Ricarico, ScArt1, ScArt2, " & _
                    "ScArt3, ScArt4, Scorta, ScortaMax, SoggettoRi, Stampa, StatoUso, TempoAppr, TipoConf, " & _
                    "TipoImb, Ubicazioni, Um, Um1, [Vini_Capacità], Vini_Cod_Sfuso, Vini_NC, VocediC FROM Articoli " & _
                    "WHERE (EC_Imm_Update = True)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Altezza, Avvert, CLavoroEst, CdiC, CodArt2, CodBarre, CodStat, Cod_RAEE, " & _
                    "Codart, Codcat, Codiva, ConsumoAnnuo, Conversione, [Costo acquisto], CostoImmag, CostoOrdine, " & _
                    "[Data acquisto], [Descr Suppl], Descrizione, EC_EscludiDaFeed, EC_Imm_Update, EC_Preorder, " & _
                    "EC_PreorderData, EC_Pubblica, EC_SpedFissa, EC_SpedSpese, EC_Vetrina, FornAb, Gestione, " & _
                    "IdUtenteIns, Larghezza, Libero1, Libero2, Libero3, Libero4, Libero5, Libero6, LivelloR, " & _
                    "LottoEco, Marca, [Note Art], [Note Art2], NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoConf, " & _
                    "PesoLordo, PezziConf, PezziImb, [Prezzo vendita], Profondità, Ricarico, ScArt1, ScArt2, " & _
                    "ScArt3, ScArt4, Scorta, ScortaMax, SoggettoRi, Stampa, StatoUso, TempoAppr, TipoConf, " & _
                    "TipoImb, Ubicazioni, Um, Um1, [Vini_Capacità], Vini_Cod_Sfuso, Vini_NC, VocediC FROM Articoli " & _
                    "WHERE (StatoUso < 10) ORDER BY Codart"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT Altezza, Avvert, CLavoroEst, CdiC, CodArt2, CodBarre, CodStat, Cod_RAEE, " & _
                    "Codart, Codcat, Codiva, ConsumoAnnuo, Conversione, [Costo acquisto], CostoImmag, CostoOrdine, " & _
                    "[Data acquisto], [Descr Suppl], Descrizione, EC_EscludiDaFeed, EC_Imm_Update, EC_Preorder, " & _
                    "EC_PreorderData, EC_Pubblica, EC_SpedFissa, EC_SpedSpese, EC_Vetrina, FornAb, Gestione, " & _
                    "IdUtenteIns, Larghezza, Libero1, Libero2, Libero3, Libero4, Libero5, Libero6, LivelloR, " & _
                    "LottoEco, Marca, [Note Art], [Note Art2], NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoConf, " & _
                    "PesoLordo, PezziConf, PezziImb, [Prezzo vendita], Profondità, Ricarico, ScArt1, ScArt2, " & _
                    "ScArt3, ScArt4, Scorta, ScortaMax, SoggettoRi, Stampa, StatoUso, TempoAppr, TipoConf, " & _
                    "TipoImb, Ubicazioni, Um, Um1, [Vini_Capacità], Vini_Cod_Sfuso, Vini_NC, VocediC FROM Articoli " & _
                    "WHERE (StatoUso >= 10) ORDER BY Codart"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Altezza, Avvert, CLavoroEst, CdiC, CodArt2, CodBarre, CodStat, Cod_RAEE, " & _
                    "Codart, Codcat, Codiva, ConsumoAnnuo, Conversione, [Costo acquisto], CostoImmag, CostoOrdine, " & _
                    "[Data acquisto], [Descr Suppl], Descrizione, EC_EscludiDaFeed, EC_Imm_Update, EC_Preorder, " & _
                    "EC_PreorderData, EC_Pubblica, EC_SpedFissa, EC_SpedSpese, EC_Vetrina, FornAb, Gestione, " & _
                    "IdUtenteIns, Larghezza, Libero1, Libero2, Libero3, Libero4, Libero5, Libero6, LivelloR, " & _
                    "LottoEco, Marca, [Note Art], [Note Art2], NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoConf, " & _
                    "PesoLordo, PezziConf, PezziImb, [Prezzo vendita], Profondità, Ricarico, ScArt1, ScArt2, " & _
                    "ScArt3, ScArt4, Scorta, ScortaMax, SoggettoRi, Stampa, StatoUso, TempoAppr, TipoConf, " & _
                    "TipoImb, Ubicazioni, Um, Um1, [Vini_Capacità], Vini_Cod_Sfuso, Vini_NC, VocediC FROM Articoli " & _
                    "WHERE (Codart = ?)"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Codart", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Codart", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Altezza, Avvert, CLavoroEst, CdiC, CodArt2, CodBarre, CodStat, Cod_RAEE, " & _
                    "Codart, Codcat, Codiva, ConsumoAnnuo, Conversione, [Costo acquisto], CostoImmag, CostoOrdine, " & _
                    "[Data acquisto], [Descr Suppl], Descrizione, EC_EscludiDaFeed, EC_Imm_Update, EC_Preorder, " & _
                    "EC_PreorderData, EC_Pubblica, EC_SpedFissa, EC_SpedSpese, EC_Vetrina, FornAb, Gestione, " & _
                    "IdUtenteIns, Larghezza, Libero1, Libero2, Libero3, Libero4, Libero5, Libero6, LivelloR, " & _
                    "LottoEco, Marca, [Note Art], [Note Art2], NoteDescr, NoteHTML, OrdMin, Pdc, Peso, PesoConf, " & _
                    "PesoLordo, PezziConf, PezziImb, [Prezzo vendita], Profondità, Ricarico, ScArt1, ScArt2, " & _
                    "ScArt3, ScArt4, Scorta, ScortaMax, SoggettoRi, Stampa, StatoUso, TempoAppr, TipoConf, " & _
                    "TipoImb, Ubicazioni, Um, Um1, [Vini_Capacità], Vini_Cod_Sfuso, Vini_NC, VocediC FROM Articoli " & _
                    "WHERE (Descrizione LIKE '%' + ? + '%') OR (? IS NULL)"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Descrizione", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Descrizione", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Param4", Global.System.Data.OleDb.OleDbType.VarWChar, 1024, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "UPDATE    Articoli" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SET              EC_Imm_Update = ?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   " & _
                    "  (Codart = ?)"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EC_Imm_Update", Global.System.Data.OleDb.OleDbType.Boolean, 2, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EC_Imm_Update", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Original_Codart", Global.System.Data.OleDb.OleDbType.WChar, 50, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Codart", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As WelsavioProDataSet.ArticoliDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As WelsavioProDataSet.ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As WelsavioProDataSet.ArticoliDataTable = New WelsavioProDataSet.ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_ImmaginiModificate(ByVal dataTable As WelsavioProDataSet.ArticoliDataTable) As Integer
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
        Public Overloads Overridable Function GetData_ImmaginiModificate() As WelsavioProDataSet.ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As WelsavioProDataSet.ArticoliDataTable = New WelsavioProDataSet.ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_InUso(ByVal dataTable As WelsavioProDataSet.ArticoliDataTable) As Integer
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
        Public Overloads Overridable Function GetData_InUso() As WelsavioProDataSet.ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As WelsavioProDataSet.ArticoliDataTable = New WelsavioProDataSet.ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function Fill_NonInUso(ByVal dataTable As WelsavioProDataSet.ArticoliDataTable) As Integer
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
        Public Overloads Overridable Function GetData_NonInUso() As WelsavioProDataSet.ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As WelsavioProDataSet.ArticoliDataTable = New WelsavioProDataSet.ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCodart(ByVal dataTable As WelsavioProDataSet.ArticoliDataTable, ByVal Codart As String) As Integer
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
        Public Overloads Overridable Function GetDataByCodart(ByVal Codart As String) As WelsavioProDataSet.ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Codart Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codart")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Codart,String)
            End If
            Dim dataTable As WelsavioProDataSet.ArticoliDataTable = New WelsavioProDataSet.ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByFiltri(ByVal dataTable As WelsavioProDataSet.ArticoliDataTable, ByVal Descrizione As String, ByVal Param4 As String) As Integer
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
        Public Overloads Overridable Function GetDataByFiltri(ByVal Descrizione As String, ByVal Param4 As String) As WelsavioProDataSet.ArticoliDataTable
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
            Dim dataTable As WelsavioProDataSet.ArticoliDataTable = New WelsavioProDataSet.ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As WelsavioProDataSet.ArticoliDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As WelsavioProDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Articoli")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
