Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Zen_Q_ArticoliRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FornAb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.FornAbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FornAb' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.FornAbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Costo_acquisto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Costo_acquistoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Costo acquisto' nella tabella 'Zen_Q_Articoli' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Costo_acquistoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Data_acquisto() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Data_acquistoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data acquisto' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Data_acquistoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ubicazioni() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.UbicazioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ubicazioni' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.UbicazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Peso() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.PesoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Peso' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.PesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdc() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.PdcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pdc' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.PdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Note_Art() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Note_ArtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note Art' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Note_ArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gestione() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.GestioneColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gestione' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.GestioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codcat() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.CodcatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codcat' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.CodcatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Scorta() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.ScortaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scorta' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.ScortaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ricarico() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.RicaricoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ricarico' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.RicaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoteDescr() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.NoteDescrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NoteDescr' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.NoteDescrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Stampa() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.StampaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stampa' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.StampaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StatoUso() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.StatoUsoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StatoUso' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.StatoUsoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodBarre() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.CodBarreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodBarre' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.CodBarreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoImb() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.TipoImbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoImb' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.TipoImbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoConf() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.TipoConfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoConf' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.TipoConfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PesoConf() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.PesoConfColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PesoConf' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.PesoConfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OrdMin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.OrdMinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrdMin' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.OrdMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PezziConf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.PezziConfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PezziConf' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.PezziConfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PezziImb() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.PezziImbColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PezziImb' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.PezziImbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TempoAppr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.TempoApprColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TempoAppr' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.TempoApprColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Um() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.UmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Um' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.UmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Um1() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Um1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Um1' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Um1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vini_NC() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Vini_NCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Vini_NC' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Vini_NCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vini_Capacità() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Vini_CapacitàColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Vini_Capacità' nella tabella 'Zen_Q_Articoli' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Vini_CapacitàColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vini_Cod_Sfuso() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Vini_Cod_SfusoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Vini_Cod_Sfuso' nella tabella 'Zen_Q_Articoli' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Vini_Cod_SfusoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CdiC() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.CdiCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CdiC' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.CdiCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero1() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Libero1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero1' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Libero1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero2() As String
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Libero2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero2' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Libero2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Libero3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero3' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Libero3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Libero4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero4' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Libero4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Libero5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero5' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Libero5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Libero6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.Libero6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Libero6' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.Libero6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLavoroEst() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.CLavoroEstColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CLavoroEst' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.CLavoroEstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScArt3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableZen_Q_Articoli.ScArt3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScArt3' nella tabella 'Zen_Q_Articoli' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableZen_Q_Articoli.ScArt3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
