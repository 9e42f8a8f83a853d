Option Strict Off
Option Explicit On

Namespace ExportDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class din_OrdiniTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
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
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "din_Ordini"
            tableMapping.ColumnMappings.Add("IdOrdine", "IdOrdine")
            tableMapping.ColumnMappings.Add("IdOrd", "IdOrd")
            tableMapping.ColumnMappings.Add("NOrd", "NOrd")
            tableMapping.ColumnMappings.Add("DataOrd", "DataOrd")
            tableMapping.ColumnMappings.Add("Anno", "Anno")
            tableMapping.ColumnMappings.Add("Stato", "Stato")
            tableMapping.ColumnMappings.Add("UserId", "UserId")
            tableMapping.ColumnMappings.Add("IdAnag", "IdAnag")
            tableMapping.ColumnMappings.Add("CodAnag", "CodAnag")
            tableMapping.ColumnMappings.Add("RagioneSociale", "RagioneSociale")
            tableMapping.ColumnMappings.Add("Rag2", "Rag2")
            tableMapping.ColumnMappings.Add("Indirizzo", "Indirizzo")
            tableMapping.ColumnMappings.Add("CAP", "CAP")
            tableMapping.ColumnMappings.Add("Località", "Località")
            tableMapping.ColumnMappings.Add("Provincia", "Provincia")
            tableMapping.ColumnMappings.Add("PartitaIVA", "PartitaIVA")
            tableMapping.ColumnMappings.Add("CodiceFiscale", "CodiceFiscale")
            tableMapping.ColumnMappings.Add("NumeroTelefono", "NumeroTelefono")
            tableMapping.ColumnMappings.Add("NumeroFax", "NumeroFax")
            tableMapping.ColumnMappings.Add("Cell", "Cell")
            tableMapping.ColumnMappings.Add("IdAnagSped", "IdAnagSped")
            tableMapping.ColumnMappings.Add("CodSped", "CodSped")
            tableMapping.ColumnMappings.Add("RagSocSped", "RagSocSped")
            tableMapping.ColumnMappings.Add("IndirizzoSped", "IndirizzoSped")
            tableMapping.ColumnMappings.Add("CAPSped", "CAPSped")
            tableMapping.ColumnMappings.Add("LocalitàSped", "LocalitàSped")
            tableMapping.ColumnMappings.Add("ProvinciaSped", "ProvinciaSped")
            tableMapping.ColumnMappings.Add("TelefonoSped", "TelefonoSped")
            tableMapping.ColumnMappings.Add("FaxSped", "FaxSped")
            tableMapping.ColumnMappings.Add("PartitaIVASped", "PartitaIVASped")
            tableMapping.ColumnMappings.Add("CodiceFiscaleSped", "CodiceFiscaleSped")
            tableMapping.ColumnMappings.Add("CodPag", "CodPag")
            tableMapping.ColumnMappings.Add("CodListino", "CodListino")
            tableMapping.ColumnMappings.Add("SpesePag", "SpesePag")
            tableMapping.ColumnMappings.Add("SpeseTrasp", "SpeseTrasp")
            tableMapping.ColumnMappings.Add("CodIvaSpesePag", "CodIvaSpesePag")
            tableMapping.ColumnMappings.Add("CodIvaSpeseTrasp", "CodIvaSpeseTrasp")
            tableMapping.ColumnMappings.Add("Sconti", "Sconti")
            tableMapping.ColumnMappings.Add("ScontiValore", "ScontiValore")
            tableMapping.ColumnMappings.Add("Totale", "Totale")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("PF", "PF")
            tableMapping.ColumnMappings.Add("CodVt", "CodVt")
            tableMapping.ColumnMappings.Add("Codag", "Codag")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.DorveNor.My.MySettings.Default.DevExportConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IdOrdine], [IdOrd], [NOrd], [DataOrd], [Anno], [Stato], [UserId], [IdAna"& _ 
                "g], [CodAnag], [RagioneSociale], [Rag2], [Indirizzo], [CAP], [Località], [Provin"& _ 
                "cia], [PartitaIVA], [CodiceFiscale], [NumeroTelefono], [NumeroFax], [Cell], [IdA"& _ 
                "nagSped], [CodSped], [RagSocSped], [IndirizzoSped], [CAPSped], [LocalitàSped], ["& _ 
                "ProvinciaSped], [TelefonoSped], [FaxSped], [PartitaIVASped], [CodiceFiscaleSped]"& _ 
                ", [CodPag], [CodListino], [SpesePag], [SpeseTrasp], [CodIvaSpesePag], [CodIvaSpe"& _ 
                "seTrasp], [Sconti], [ScontiValore], [Totale], [Note], [PF], [CodVt], [Codag] FRO"& _ 
                "M [din_Ordini]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ExportDataSet.din_OrdiniDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As ExportDataSet.din_OrdiniDataTable = New ExportDataSet.din_OrdiniDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
