Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrdini As OrdiniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Banca() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.BancaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Banca' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.BancaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Filiale() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.FilialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Filiale' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.FilialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rif1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Rif1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rif1' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Rif1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rif2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Rif2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Rif2' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Rif2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataConsegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.DataConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.DataConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stato() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.StatoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stato' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.StatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodIva() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CodIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodIva' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CodIvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Totdoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.TotdocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totdoc' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.TotdocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodDiv() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CodDivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodDiv' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CodDivColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cambio() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CambioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cambio' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CambioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Porto() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.PortoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Porto' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.PortoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Causale() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CausaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Causale' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CausaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Magazzino() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.MagazzinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Magazzino' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.MagazzinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CausMag() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CausMagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CausMag' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CausMagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodAg() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CodAgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodAg' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CodAgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dest() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.DestColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Dest' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.DestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DestSped() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.DestSpedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DestSped' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.DestSpedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trasp() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.TraspColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Trasp' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.TraspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mezzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.MezzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mezzo' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.MezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NomeContatto() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.NomeContattoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeContatto' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.NomeContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodIvaCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CodIvaClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodIvaCliente' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CodIvaClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VsOrdineNumero() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.VsOrdineNumeroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VsOrdineNumero' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.VsOrdineNumeroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VsOrdineData() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.VsOrdineDataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VsOrdineData' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.VsOrdineDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Libero1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero1' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Libero1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Libero2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero2' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Libero2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Libero3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero3' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Libero3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Libero4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero4' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Libero4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Libero5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero5' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Libero5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Libero6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero6' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Libero6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Listino() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.ListinoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Listino' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.ListinoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.ScontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.ScontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdMag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.IdMagColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdMag' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.IdMagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdContatto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.IdContattoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdContatto' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.IdContattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdCantiere() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.IdCantiereColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdCantiere' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.IdCantiereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SiglaPreparatore() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.SiglaPreparatoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SiglaPreparatore' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.SiglaPreparatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdVt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.IdVtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdVt' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.IdVtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StampaTotale() As Boolean
            Get
                Return CType(Me(Me.tableOrdini.StampaTotaleColumn),Boolean)
            End Get
            Set
                Me(Me.tableOrdini.StampaTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodAgSub() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CodAgSubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodAgSub' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CodAgSubColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
