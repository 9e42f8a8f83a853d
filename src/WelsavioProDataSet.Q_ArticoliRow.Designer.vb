Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_ArticoliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UnitOfMeasure() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.UmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Um"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.UmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SecondaryUnitOfMeasure() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Um1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Um1"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Um1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vini_NC() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Vini_NCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Vini_NC"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Vini_NCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vini_Capacità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Vini_CapacitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Vini_Capacità"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Vini_CapacitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vini_Cod_Sfuso() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Vini_Cod_SfusoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Vini_Cod_Sfuso"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Vini_Cod_SfusoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProductGroupCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.CdiCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "CdiC"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.CdiCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Libero1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Libero1"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Libero1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Libero2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Libero2"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Libero2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Libero3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Libero3"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Libero3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Libero4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Libero4"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Libero4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Libero5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Libero5"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Libero5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Libero6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Libero6"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Libero6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLavoroEst() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.CLavoroEstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "CLavoroEst"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.CLavoroEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArticleDiscount3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.ScArt3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "ScArt3"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.ScArt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ArticleDiscount4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.ScArt4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "ScArt4"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.ScArt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VocediC() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.VocediCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "VocediC"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.VocediCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.LivelloRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "LivelloR"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.LivelloRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LottoEco() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.LottoEcoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "LottoEco"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.LottoEcoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ConsumoAnnuo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.ConsumoAnnuoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "ConsumoAnnuo"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.ConsumoAnnuoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostoImmag() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.CostoImmagColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "CostoImmag"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.CostoImmagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostoOrdine() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.CostoOrdineColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "CostoOrdine"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.CostoOrdineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Altezza() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.AltezzaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Altezza"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.AltezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Larghezza() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.LarghezzaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Larghezza"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.LarghezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Profondità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.ProfonditàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Profondità"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.ProfonditàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SoggettoRi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.SoggettoRiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "SoggettoRi"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.SoggettoRiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cod_RAEE() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Cod_RAEEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Cod_RAEE"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Cod_RAEEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScortaMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.ScortaMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "ScortaMax"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.ScortaMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Marca"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdUtenteIns() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.IdUtenteInsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "IdUtenteIns"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.IdUtenteInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.CodStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "CodStat"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.CodStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PesoLordo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.PesoLordoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "PesoLordo"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.PesoLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note_Art2() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Note_Art2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Note Art2"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Note_Art2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Avvert() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.AvvertColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Avvert"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.AvvertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteHTML() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.NoteHTMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "NoteHTML"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.NoteHTMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispoFisica() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.DispoFisicaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "DispoFisica"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.DispoFisicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pubblica() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.PubblicaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Pubblica"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.PubblicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vetrina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.VetrinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '"& _
                            "Vetrina"&"' nella tabella '"&"Q_Articoli"&"' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.VetrinaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
