Option Strict Off
Option Explicit On

Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Zen_Q_ArticoliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScArt4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.ScArt4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScArt4' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.ScArt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VocediC() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.VocediCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VocediC' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.VocediCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.LivelloRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloR' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.LivelloRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LottoEco() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.LottoEcoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LottoEco' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.LottoEcoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsumoAnnuo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.ConsumoAnnuoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConsumoAnnuo' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.ConsumoAnnuoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostoImmag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.CostoImmagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CostoImmag' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.CostoImmagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostoOrdine() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.CostoOrdineColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CostoOrdine' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.CostoOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Altezza() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.AltezzaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Altezza' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.AltezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Larghezza() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.LarghezzaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Larghezza' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.LarghezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Profondità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.ProfonditàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Profondità' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.ProfonditàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SoggettoRi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.SoggettoRiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SoggettoRi' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.SoggettoRiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cod_RAEE() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Cod_RAEEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cod_RAEE' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Cod_RAEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScortaMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.ScortaMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScortaMax' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.ScortaMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Marca' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdUtenteIns() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.IdUtenteInsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdUtenteIns' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.IdUtenteInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.CodStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodStat' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.CodStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PesoLordo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.PesoLordoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PesoLordo' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.PesoLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note_Art2() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Note_Art2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note Art2' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Note_Art2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Avvert() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.AvvertColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Avvert' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.AvvertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteHTML() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.NoteHTMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteHTML' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.NoteHTMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrezzoPubblico() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.PrezzoPubblicoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoPubblico' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.PrezzoPubblicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrezziListini() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.PrezziListiniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezziListini' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.PrezziListiniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Giacenza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.GiacenzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Giacenza' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.GiacenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QtaMinOrdine() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.QtaMinOrdineColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'QtaMinOrdine' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.QtaMinOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pubblica() As Short
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.PubblicaColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pubblica' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.PubblicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsListinoPubblicoNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.ListinoPubblicoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetListinoPubblicoNull()
            Me(Me.tableZen_Q_Articoli.ListinoPubblicoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsListino1Null() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.Listino1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetListino1Null()
            Me(Me.tableZen_Q_Articoli.Listino1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodartNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.CodartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodartNull()
            Me(Me.tableZen_Q_Articoli.CodartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodArt2Null() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.CodArt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodArt2Null()
            Me(Me.tableZen_Q_Articoli.CodArt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescrizioneNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.DescrizioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescrizioneNull()
            Me(Me.tableZen_Q_Articoli.DescrizioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescr_SupplNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.Descr_SupplColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescr_SupplNull()
            Me(Me.tableZen_Q_Articoli.Descr_SupplColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsConversioneNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.ConversioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetConversioneNull()
            Me(Me.tableZen_Q_Articoli.ConversioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrezzo_venditaNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.Prezzo_venditaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrezzo_venditaNull()
            Me(Me.tableZen_Q_Articoli.Prezzo_venditaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScArt1Null() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.ScArt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScArt1Null()
            Me(Me.tableZen_Q_Articoli.ScArt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScArt2Null() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.ScArt2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScArt2Null()
            Me(Me.tableZen_Q_Articoli.ScArt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodivaNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.CodivaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodivaNull()
            Me(Me.tableZen_Q_Articoli.CodivaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFornAbNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.FornAbColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFornAbNull()
            Me(Me.tableZen_Q_Articoli.FornAbColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCosto_acquistoNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.Costo_acquistoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCosto_acquistoNull()
            Me(Me.tableZen_Q_Articoli.Costo_acquistoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsData_acquistoNull() As Boolean
            Return Me.IsNull(Me.tableZen_Q_Articoli.Data_acquistoColumn)
        End Function
        
    End Class
    
End Class
