Option Strict Off
Option Explicit On

Partial Public Class WelsavioEntDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Dati_AziendaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocSpeseIncassoCI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.DocSpeseIncassoCIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DocSpeseIncassoCI' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.DocSpeseIncassoCIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocSpeseBolliCI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.DocSpeseBolliCIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DocSpeseBolliCI' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.DocSpeseBolliCIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocSpeseTrasportoCI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.DocSpeseTrasportoCIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DocSpeseTrasportoCI' nella tabella 'Dati Azienda' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.DocSpeseTrasportoCIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocSpeseIncassoPdc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.DocSpeseIncassoPdcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DocSpeseIncassoPdc' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.DocSpeseIncassoPdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocSpeseBolliPdc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.DocSpeseBolliPdcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DocSpeseBolliPdc' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.DocSpeseBolliPdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocSpeseTrasportoPdc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.DocSpeseTrasportoPdcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DocSpeseTrasportoPdc' nella tabella 'Dati Azienda' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.DocSpeseTrasportoPdcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pdc3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.Pdc3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pdc3' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.Pdc3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocCantieri() As Byte
            Get
                Return CType(Me(Me.tableDati_Azienda.DocCantieriColumn),Byte)
            End Get
            Set
                Me(Me.tableDati_Azienda.DocCantieriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NoComboArticoli() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.NoComboArticoliColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.NoComboArticoliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsaArcDoc() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.UsaArcDocColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.UsaArcDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMTPServer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.SMTPServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMTPServer' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.SMTPServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMTPAuthentication() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.SMTPAuthenticationColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.SMTPAuthenticationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMTPUserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.SMTPUserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMTPUserName' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.SMTPUserNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMTPPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.SMTPPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SMTPPassword' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.SMTPPasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SenderAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.SenderAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SenderAddress' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.SenderAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SenderName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.SenderNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SenderName' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.SenderNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DocSpeseIncassoAccorpa() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.DocSpeseIncassoAccorpaColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.DocSpeseIncassoAccorpaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nserie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.NserieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nserie' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.NserieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PFisica() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.PFisicaColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.PFisicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cognome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.CognomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cognome' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.CognomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.NomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sesso() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.SessoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sesso' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.SessoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataNascita() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.DataNascitaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataNascita' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.DataNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ComuneNascita() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.ComuneNascitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ComuneNascita' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.ComuneNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvinciaNascita() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.ProvinciaNascitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ProvinciaNascita' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.ProvinciaNascitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UsaContAnalitica() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.UsaContAnaliticaColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.UsaContAnaliticaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PercorsoModelli() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.PercorsoModelliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercorsoModelli' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.PercorsoModelliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodArtAcconto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.CodArtAccontoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodArtAcconto' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.CodArtAccontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InizioEsercizioContabile() As Date
            Get
                Return CType(Me(Me.tableDati_Azienda.InizioEsercizioContabileColumn),Date)
            End Get
            Set
                Me(Me.tableDati_Azienda.InizioEsercizioContabileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoDocAutofattura() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.TipoDocAutofatturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoDocAutofattura' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.TipoDocAutofatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataInizioGestionale() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.DataInizioGestionaleColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioGestionale' nella tabella 'Dati Azienda' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.DataInizioGestionaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zendaren() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.ZendarenColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.ZendarenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoCodAnag() As Byte
            Get
                Return CType(Me(Me.tableDati_Azienda.TipoCodAnagColumn),Byte)
            End Get
            Set
                Me(Me.tableDati_Azienda.TipoCodAnagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FormatCodAnag() As String
            Get
                Return CType(Me(Me.tableDati_Azienda.FormatCodAnagColumn),String)
            End Get
            Set
                Me(Me.tableDati_Azienda.FormatCodAnagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodiceRI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.CodiceRIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceRI' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.CodiceRIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CapitaleSociale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.CapitaleSocialeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CapitaleSociale' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.CapitaleSocialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CapitaleSocialeIV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.CapitaleSocialeIVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CapitaleSocialeIV' nella tabella 'Dati Azienda' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.CapitaleSocialeIVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UffIVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDati_Azienda.UffIVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'UffIVA' nella tabella 'Dati Azienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDati_Azienda.UffIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoCodAnagForn() As Byte
            Get
                Return CType(Me(Me.tableDati_Azienda.TipoCodAnagFornColumn),Byte)
            End Get
            Set
                Me(Me.tableDati_Azienda.TipoCodAnagFornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FormatCodAnagForn() As String
            Get
                Return CType(Me(Me.tableDati_Azienda.FormatCodAnagFornColumn),String)
            End Get
            Set
                Me(Me.tableDati_Azienda.FormatCodAnagFornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MantieniTipoDoc() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.MantieniTipoDocColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.MantieniTipoDocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MantieniTipoOrd() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.MantieniTipoOrdColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.MantieniTipoOrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Garveren() As Boolean
            Get
                Return CType(Me(Me.tableDati_Azienda.GarverenColumn),Boolean)
            End Get
            Set
                Me(Me.tableDati_Azienda.GarverenColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
