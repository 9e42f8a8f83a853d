Option Strict Off
Option Explicit On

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
    Public Class ArticoliTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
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
            tableMapping.DataSetTable = "Articoli"
            tableMapping.ColumnMappings.Add("Codart", "Codart")
            tableMapping.ColumnMappings.Add("CodArt2", "CodArt2")
            tableMapping.ColumnMappings.Add("Descrizione", "Descrizione")
            tableMapping.ColumnMappings.Add("DescrizioneSuppl", "DescrizioneSuppl")
            tableMapping.ColumnMappings.Add("Um", "Um")
            tableMapping.ColumnMappings.Add("Um1", "Um1")
            tableMapping.ColumnMappings.Add("Conversione", "Conversione")
            tableMapping.ColumnMappings.Add("PrezzoStandard", "PrezzoStandard")
            tableMapping.ColumnMappings.Add("Sconti", "Sconti")
            tableMapping.ColumnMappings.Add("Codiva", "Codiva")
            tableMapping.ColumnMappings.Add("IdFornitore", "IdFornitore")
            tableMapping.ColumnMappings.Add("IdCliente", "IdCliente")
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
            tableMapping.ColumnMappings.Add("TempoAppr", "TempoAppr")
            tableMapping.ColumnMappings.Add("OrdMin", "OrdMin")
            tableMapping.ColumnMappings.Add("CodBarre", "CodBarre")
            tableMapping.ColumnMappings.Add("FotoArticolo", "FotoArticolo")
            tableMapping.ColumnMappings.Add("Ordinato", "Ordinato")
            tableMapping.ColumnMappings.Add("Impegnato", "Impegnato")
            tableMapping.ColumnMappings.Add("Costo2", "Costo2")
            tableMapping.ColumnMappings.Add("Prezzo2", "Prezzo2")
            tableMapping.ColumnMappings.Add("ScontiCosto", "ScontiCosto")
            tableMapping.ColumnMappings.Add("IdVarMaster", "IdVarMaster")
            tableMapping.ColumnMappings.Add("Marca", "Marca")
            tableMapping.ColumnMappings.Add("PdcAcquisti", "PdcAcquisti")
            tableMapping.ColumnMappings.Add("CodDivAcquisto", "CodDivAcquisto")
            tableMapping.ColumnMappings.Add("CostoValuta", "CostoValuta")
            tableMapping.ColumnMappings.Add("CodArtMagazzino", "CodArtMagazzino")
            tableMapping.ColumnMappings.Add("VoceCR", "VoceCR")
            tableMapping.ColumnMappings.Add("IDContoAnalitico", "IDContoAnalitico")
            tableMapping.ColumnMappings.Add("CostoUltimo", "CostoUltimo")
            tableMapping.ColumnMappings.Add("CostoMedio", "CostoMedio")
            tableMapping.ColumnMappings.Add("Matricole", "Matricole")
            tableMapping.ColumnMappings.Add("Commerciale", "Commerciale")
            tableMapping.ColumnMappings.Add("DimX", "DimX")
            tableMapping.ColumnMappings.Add("DimY", "DimY")
            tableMapping.ColumnMappings.Add("DimZ", "DimZ")
            tableMapping.ColumnMappings.Add("Rit_Soggetto", "Rit_Soggetto")
            tableMapping.ColumnMappings.Add("IdRaee", "IdRaee")
            tableMapping.ColumnMappings.Add("Certificazioni", "Certificazioni")
            tableMapping.ColumnMappings.Add("PesoConf", "PesoConf")
            tableMapping.ColumnMappings.Add("PezziConf", "PezziConf")
            tableMapping.ColumnMappings.Add("StatoUso", "StatoUso")
            tableMapping.ColumnMappings.Add("Garanzia", "Garanzia")
            tableMapping.ColumnMappings.Add("SchedaTecnica", "SchedaTecnica")
            tableMapping.ColumnMappings.Add("LivelloR", "LivelloR")
            tableMapping.ColumnMappings.Add("FrequenzaR", "FrequenzaR")
            tableMapping.ColumnMappings.Add("TipoListino", "TipoListino")
            tableMapping.ColumnMappings.Add("InserisciListino", "InserisciListino")
            tableMapping.ColumnMappings.Add("Link_schema", "Link_schema")
            tableMapping.ColumnMappings.Add("RiferimentoWEB", "RiferimentoWEB")
            tableMapping.ColumnMappings.Add("DataCreazione", "DataCreazione")
            tableMapping.ColumnMappings.Add("Cambio", "Cambio")
            tableMapping.ColumnMappings.Add("CodArtMov", "CodArtMov")
            tableMapping.ColumnMappings.Add("Firmware", "Firmware")
            tableMapping.ColumnMappings.Add("TempoProd", "TempoProd")
            tableMapping.ColumnMappings.Add("PrezzoIvato", "PrezzoIvato")
            tableMapping.ColumnMappings.Add("Pubblica", "Pubblica")
            tableMapping.ColumnMappings.Add("Vetrina", "Vetrina")
            tableMapping.ColumnMappings.Add("PubblicaImmagini", "PubblicaImmagini")
            tableMapping.ColumnMappings.Add("NoteHTML", "NoteHTML")
            tableMapping.ColumnMappings.Add("EC_Preorder", "EC_Preorder")
            tableMapping.ColumnMappings.Add("EC_PreorderData", "EC_PreorderData")
            tableMapping.ColumnMappings.Add("EC_EscludiDaFeed", "EC_EscludiDaFeed")
            tableMapping.ColumnMappings.Add("EC_SpedFissa", "EC_SpedFissa")
            tableMapping.ColumnMappings.Add("EC_SpedSpese", "EC_SpedSpese")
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
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Codart, CodArt2, Descrizione, DescrizioneSuppl, Um, Um1, Conversione,"& _ 
                " PrezzoStandard, Sconti, Codiva, IdFornitore, IdCliente, CostoStandard, DataModi"& _ 
                "fica, Ubicazioni, Peso, Pdc, NoteArticolo, Gestione, Codcat, Scorta, Ricarico, N"& _ 
                "oteDescr, Stampa, TempoAppr, OrdMin, CodBarre, FotoArticolo, Ordinato, Impegnato"& _ 
                ", Costo2, Prezzo2, ScontiCosto, IdVarMaster, Marca, PdcAcquisti, CodDivAcquisto,"& _ 
                " CostoValuta, CodArtMagazzino, VoceCR, IDContoAnalitico, CostoUltimo, CostoMedio"& _ 
                ", Matricole, Commerciale, DimX, DimY, DimZ, Rit_Soggetto, IdRaee, Certificazioni"& _ 
                ", PesoConf, PezziConf, StatoUso, Garanzia, SchedaTecnica, LivelloR, FrequenzaR, "& _ 
                "TipoListino, InserisciListino, Link_schema, RiferimentoWEB, DataCreazione, Cambi"& _ 
                "o, CodArtMov, Firmware, TempoProd, PrezzoIvato, Pubblica, Vetrina, PubblicaImmag"& _ 
                "ini, NoteHTML, EC_Preorder, EC_PreorderData, EC_EscludiDaFeed, EC_SpedFissa, EC_"& _ 
                "SpedSpese"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         [T0 Articoli]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (PubblicaImmagini = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE    [T0 Articoli]"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              PubblicaImmagini = @PubblicaImmagini"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "WHERE     (Codart = @Original_Codart)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PubblicaImmagini", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "PubblicaImmagini", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codart", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Codart", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData_ImmaginiModificate() As WelsavioEntDataSet.ArticoliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As WelsavioEntDataSet.ArticoliDataTable = New WelsavioEntDataSet.ArticoliDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function ImpostaAggiornamentoImmagini(ByVal PubblicaImmagini As Global.System.Nullable(Of Boolean), ByVal Original_Codart As String) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            If (PubblicaImmagini.HasValue = true) Then
                command.Parameters(0).Value = CType(PubblicaImmagini.Value,Boolean)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Original_Codart Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codart")
            Else
                command.Parameters(1).Value = CType(Original_Codart,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
    End Class
    
End Namespace
