Option Strict Off
Option Explicit On

Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNumCivicoNull() As Boolean
            Return Me.IsNull(Me.tableOrdini.NumCivicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNumCivicoNull()
            Me(Me.tableOrdini.NumCivicoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdUtenteStampaNull() As Boolean
            Return Me.IsNull(Me.tableOrdini.IdUtenteStampaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdUtenteStampaNull()
            Me(Me.tableOrdini.IdUtenteStampaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Ordini_sottoRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdini_sotto As Ordini_sottoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOrdini_sotto = CType(Me.Table,Ordini_sottoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_sottoOrd() As Integer
            Get
                Return CType(Me(Me.tableOrdini_sotto.id_sottoOrdColumn),Integer)
            End Get
            Set
                Me(Me.tableOrdini_sotto.id_sottoOrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ordine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.OrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ordine' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.OrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_ord() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Id_ordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Id ord' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Id_ordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codart() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.CodartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codart' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.CodartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.QuantitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Quantità' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.QuantitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prezzo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.PrezzoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Prezzo' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cod_iva() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Cod_ivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod iva' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Cod_ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdc() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.PdcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pdc' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.PdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Sconto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Sconto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Sconto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Sconto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Consegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.ConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Consegna' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.ConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qtà_Evasa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Qtà_EvasaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qtà Evasa' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Qtà_EvasaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saldato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.SaldatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Saldato' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.SaldatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Totriga() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.TotrigaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totriga' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.TotrigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Provv() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.ProvvColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provv' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property List() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.ListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'List' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.ListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteDescr() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.NoteDescrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteDescr' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.NoteDescrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property A_saldo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.A_saldoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'A saldo' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.A_saldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q_DA_EV() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Q_DA_EVColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Q DA EV' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Q_DA_EVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Master() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.MasterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Master' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.MasterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tratt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.TrattColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tratt' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.TrattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sped() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.SpedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sped' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Libero1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero1' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Libero1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Libero2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero2' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Libero2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Libero3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero3' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Libero3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Libero4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero4' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Libero4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Libero5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero5' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Libero5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Libero6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero6' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Libero6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Omaggi() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.OmaggiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Omaggi' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.OmaggiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qtà1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Qtà1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qtà1' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Qtà1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qtà2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Qtà2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qtà2' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Qtà2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Qtà3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.Qtà3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Qtà3' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.Qtà3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Npezzi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.NpezziColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Npezzi' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.NpezziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Um() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini_sotto.UmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Um' nella tabella 'Ordini sotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini_sotto.UmColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
