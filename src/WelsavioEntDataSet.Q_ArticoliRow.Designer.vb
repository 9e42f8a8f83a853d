Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_ArticoliRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ_Articoli As Q_ArticoliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrizioneSuppl() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.DescrizioneSupplColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrizioneSuppl' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.DescrizioneSupplColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Conversione() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.ConversioneColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Conversione' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.ConversioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrezzoStandard() As Double
            Get
                Return CType(Me(Me.tableQ_Articoli.PrezzoStandardColumn),Double)
            End Get
            Set
                Me(Me.tableQ_Articoli.PrezzoStandardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconti() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.ScontiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconti' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.ScontiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codiva() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.CodivaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codiva' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.CodivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdFornitore() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.IdFornitoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdFornitore' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.IdFornitoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CostoStandard() As Double
            Get
                Return CType(Me(Me.tableQ_Articoli.CostoStandardColumn),Double)
            End Get
            Set
                Me(Me.tableQ_Articoli.CostoStandardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataModifica() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.DataModificaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataModifica' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.DataModificaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ubicazioni() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.UbicazioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ubicazioni' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.UbicazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Peso() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.PesoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Peso' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdc() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.PdcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pdc' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.PdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteArticolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.NoteArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteArticolo' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.NoteArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gestione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.GestioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gestione' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.GestioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codcat() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.CodcatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codcat' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.CodcatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scorta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.ScortaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scorta' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.ScortaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ricarico() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.RicaricoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ricarico' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.RicaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteDescr() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.NoteDescrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteDescr' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.NoteDescrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stampa() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.StampaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stampa' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.StampaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatoUso() As Byte
            Get
                Return CType(Me(Me.tableQ_Articoli.StatoUsoColumn),Byte)
            End Get
            Set
                Me(Me.tableQ_Articoli.StatoUsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodBarre() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.CodBarreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodBarre' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.CodBarreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PesoConf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.PesoConfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PesoConf' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.PesoConfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrdMin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.OrdMinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrdMin' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.OrdMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PezziConf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.PezziConfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PezziConf' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.PezziConfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TempoAppr() As Short
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.TempoApprColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoAppr' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.TempoApprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Um() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.UmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Um' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.UmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Um1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.Um1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Um1' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.Um1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VoceCR() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.VoceCRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'VoceCR' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.VoceCRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloR() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.LivelloRColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloR' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.LivelloRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DimX() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.DimXColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DimX' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.DimXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DimY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.DimYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DimY' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.DimYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DimZ() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.DimZColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DimZ' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.DimZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Rit_Soggetto() As Boolean
            Get
                Return CType(Me(Me.tableQ_Articoli.Rit_SoggettoColumn),Boolean)
            End Get
            Set
                Me(Me.tableQ_Articoli.Rit_SoggettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IdRaee() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.IdRaeeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdRaee' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.IdRaeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Marca' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteHTML() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.NoteHTMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteHTML' nella tabella 'Q_Articoli' è DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DispoFisica' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.DispoFisicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DispoVirtuale() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.DispoVirtualeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DispoVirtuale' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.DispoVirtualeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pubblica() As Boolean
            Get
                Return CType(Me(Me.tableQ_Articoli.PubblicaColumn),Boolean)
            End Get
            Set
                Me(Me.tableQ_Articoli.PubblicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vetrina() As Boolean
            Get
                Return CType(Me(Me.tableQ_Articoli.VetrinaColumn),Boolean)
            End Get
            Set
                Me(Me.tableQ_Articoli.VetrinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrezzoPromo() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_Articoli.PrezzoPromoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrezzoPromo' nella tabella 'Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_Articoli.PrezzoPromoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
