Option Strict Off
Option Explicit On

Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OrdiniRow
        Inherits Global.System.Data.DataRow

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
        Public Property Sconto1O() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Sconto1OColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1O' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Sconto1OColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto2O() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Sconto2OColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2O' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Sconto2OColumn) = value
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
        Public Property CodMag() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CodMagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodMag' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CodMagColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdBanca() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.IdBancaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdBanca' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.IdBancaColumn) = value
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
        Public Property IdOrdIniziale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.IdOrdInizialeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdOrdIniziale' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.IdOrdInizialeColumn) = value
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
        Public Property CodMag2() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CodMag2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodMag2' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CodMag2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tipo_Ord() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Tipo_OrdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tipo Ord' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Tipo_OrdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ImportoPartita() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.ImportoPartitaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoPartita' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.ImportoPartitaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TotaleIvato() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.TotaleIvatoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleIvato' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.TotaleIvatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Cdic() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.O_CdicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'O_Cdic' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.O_CdicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Comm() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.O_CommColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'O_Comm' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.O_CommColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodVt() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CodVtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodVt' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CodVtColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodVt1() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.CodVt1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodVt1' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.CodVt1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataProd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.DataProdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataProd' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.DataProdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Ncolli() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.O_NcolliColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'O_Ncolli' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.O_NcolliColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_Peso() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.O_PesoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'O_Peso' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.O_PesoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto3O() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOrdini.Sconto3OColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto3O' nella tabella 'Ordini' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrdini.Sconto3OColumn) = value
            End Set
        End Property

    End Class

End Class
