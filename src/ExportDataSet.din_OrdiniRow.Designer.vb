Option Strict Off
Option Explicit On

Partial Public Class ExportDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class din_OrdiniRow
        Inherits Global.System.Data.DataRow
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceFiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CodiceFiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceFiscale' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CodiceFiscaleColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroTelefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.NumeroTelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroTelefono' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.NumeroTelefonoColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroFax() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.NumeroFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroFax' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.NumeroFaxColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cell() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cell' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CellColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdAnagSped() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.IdAnagSpedColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdAnagSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.IdAnagSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodSped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CodSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CodSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RagSocSped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.RagSocSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RagSocSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.RagSocSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IndirizzoSped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.IndirizzoSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndirizzoSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.IndirizzoSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAPSped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CAPSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAPSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CAPSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocalitàSped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.LocalitàSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LocalitàSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.LocalitàSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvinciaSped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.ProvinciaSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProvinciaSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.ProvinciaSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TelefonoSped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.TelefonoSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TelefonoSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.TelefonoSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FaxSped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.FaxSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FaxSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.FaxSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PartitaIVASped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.PartitaIVASpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PartitaIVASped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.PartitaIVASpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceFiscaleSped() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CodiceFiscaleSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceFiscaleSped' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CodiceFiscaleSpedColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodPag() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CodPagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodPag' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CodPagColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodListino() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CodListinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodListino' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CodListinoColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpesePag() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.SpesePagColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SpesePag' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.SpesePagColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SpeseTrasp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.SpeseTraspColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SpeseTrasp' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.SpeseTraspColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodIvaSpesePag() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CodIvaSpesePagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodIvaSpesePag' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CodIvaSpesePagColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodIvaSpeseTrasp() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CodIvaSpeseTraspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodIvaSpeseTrasp' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CodIvaSpeseTraspColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconti() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.ScontiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconti' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.ScontiColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScontiValore() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.ScontiValoreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScontiValore' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.ScontiValoreColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Totale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.TotaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.TotaleColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.NoteColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PF() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.PFColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PF' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.PFColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodVt() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CodVtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodVt' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CodVtColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codag() As String
            Get
                Try 
                    Return CType(Me(Me.tabledin_Ordini.CodagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codag' nella tabella 'din_Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledin_Ordini.CodagColumn) = value
            End Set
        End Property
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdOrdNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.IdOrdColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdOrdNull()
            Me(Me.tabledin_Ordini.IdOrdColumn) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNOrdNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.NOrdColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNOrdNull()
            Me(Me.tabledin_Ordini.NOrdColumn) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDataOrdNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.DataOrdColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDataOrdNull()
            Me(Me.tabledin_Ordini.DataOrdColumn) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnnoNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.AnnoColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnnoNull()
            Me(Me.tabledin_Ordini.AnnoColumn) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStatoNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.StatoColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStatoNull()
            Me(Me.tabledin_Ordini.StatoColumn) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUserIdNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.UserIdColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUserIdNull()
            Me(Me.tabledin_Ordini.UserIdColumn) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdAnagNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.IdAnagColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdAnagNull()
            Me(Me.tabledin_Ordini.IdAnagColumn) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodAnagNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.CodAnagColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodAnagNull()
            Me(Me.tabledin_Ordini.CodAnagColumn) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRagioneSocialeNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.RagioneSocialeColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRagioneSocialeNull()
            Me(Me.tabledin_Ordini.RagioneSocialeColumn) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRag2Null() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.Rag2Column)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRag2Null()
            Me(Me.tabledin_Ordini.Rag2Column) = Global.System.Convert.DBNull
        End Sub
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIndirizzoNull() As Boolean
            Return Me.IsNull(Me.tabledin_Ordini.IndirizzoColumn)
        End Function
        
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIndirizzoNull()
            Me(Me.tabledin_Ordini.IndirizzoColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
