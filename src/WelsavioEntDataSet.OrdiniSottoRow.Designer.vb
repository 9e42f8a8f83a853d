Option Strict Off
Option Explicit On

Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniSottoRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdiniSotto As OrdiniSottoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codart() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.CodartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codart' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.CodartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Descrizione() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.DescrizioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Descrizione' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.DescrizioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Quantità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.QuantitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Quantità' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.QuantitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Prezzo() As Double
            Get
                Return CType(Me(Me.tableOrdiniSotto.PrezzoColumn),Double)
            End Get
            Set
                Me(Me.tableOrdiniSotto.PrezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Um() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.UmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Um' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.UmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodIva() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.CodIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodIva' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.CodIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdc() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.PdcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pdc' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.PdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconti() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.ScontiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconti' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.ScontiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Consegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.ConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Consegna' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.ConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Movimento() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.MovimentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Movimento' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.MovimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QtàEvasa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.QtàEvasaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtàEvasa' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.QtàEvasaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Saldato() As Boolean
            Get
                Return CType(Me(Me.tableOrdiniSotto.SaldatoColumn),Boolean)
            End Get
            Set
                Me(Me.tableOrdiniSotto.SaldatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Totriga() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.TotrigaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totriga' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.TotrigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Provv() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.ProvvColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provv' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.ProvvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property List() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.ListColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'List' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.ListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteDescr() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.NoteDescrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteDescr' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.NoteDescrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codcat() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.CodcatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codcat' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.CodcatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tratt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.TrattColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tratt' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.TrattColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sped() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.SpedColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sped' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.SpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.Libero1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero1' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.Libero1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.Libero2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero2' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.Libero2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.Libero3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero3' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.Libero3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.Libero4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero4' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.Libero4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.Libero5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero5' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.Libero5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.Libero6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero6' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.Libero6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QDaEv() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.QDaEvColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QDaEv' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.QDaEvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ASaldo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.ASaldoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ASaldo' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.ASaldoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoImporto() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.TipoImportoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoImporto' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.TipoImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdPacchetto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.IdPacchettoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdPacchetto' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.IdPacchettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CausRiga() As String
            Get
                Return CType(Me(Me.tableOrdiniSotto.CausRigaColumn),String)
            End Get
            Set
                Me(Me.tableOrdiniSotto.CausRigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrigineSconti() As Byte
            Get
                Return CType(Me(Me.tableOrdiniSotto.OrigineScontiColumn),Byte)
            End Get
            Set
                Me(Me.tableOrdiniSotto.OrigineScontiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdRigaPadre() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.IdRigaPadreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdRigaPadre' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.IdRigaPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ragg() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.RaggColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ragg' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.RaggColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SaltoPagina() As Boolean
            Get
                Return CType(Me(Me.tableOrdiniSotto.SaltoPaginaColumn),Boolean)
            End Get
            Set
                Me(Me.tableOrdiniSotto.SaltoPaginaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvvImporto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.ProvvImportoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProvvImporto' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.ProvvImportoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvvSub() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.ProvvSubColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProvvSub' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.ProvvSubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvvImportoSub() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.ProvvImportoSubColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProvvImportoSub' nella tabella 'OrdiniSotto' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.ProvvImportoSubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdCalamaioSotto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.IdCalamaioSottoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdCalamaioSotto' nella tabella 'OrdiniSotto' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.IdCalamaioSottoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdCommessa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdiniSotto.IdCommessaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdCommessa' nella tabella 'OrdiniSotto' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdiniSotto.IdCommessaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
