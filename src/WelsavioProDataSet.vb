' AnagraficaRow exposes each column of the Anagrafica table as a typed property, so callers get
' String, Byte, Decimal, Double, Date or Boolean values instead of the untyped DataRow indexer.
' Every getter reads the row's default version through the DataColumn held by tableAnagrafica and
' converts it with CType. Any InvalidCastException from that conversion is rethrown as a
' StrongTypingException that quotes the column and table name. Every setter writes straight back
' through the same indexer, so DataRow row state, edit versions and column type checks apply
' exactly as they do for untyped access. Option Strict Off lets callers pass values that need
' implicit narrowing, and those conversions happen at the call site before any setter runs.
Option Strict Off
Option Explicit On

Partial Public Class WelsavioProDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AnagraficaRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor. AccountCode reads and
        ''' writes the column named CC, not a column named AccountCode, so code or queries that
        ''' refer to the column by name must use CC.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AccountCode() As String
            Get
                ' The Try wraps only the conversion. A DBNull stored in CC cannot be converted by
                ' CType to String and raises InvalidCastException, which is the case the Catch
                ' turns into a typed error.
                Try 
                    ' Indexing with a DataColumn returns the default row version: the proposed
                    ' value while BeginEdit is open, otherwise the current one. A deleted row
                    ' throws DeletedRowInaccessibleException here, and this Catch does not
                    ' intercept it.
                    Return CType(Me(Me.tableAnagrafica.CCColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The InvalidCastException is kept as the inner exception. There is no null
                    ' return path, so callers that must tolerate a missing value have to test the
                    ' column for DBNull before reading the property.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CC' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer turns an Unchanged row into Modified and raises the
                ' table's column-changing events. The DataColumn's own type check, not this
                ' property, rejects values the column cannot hold.
                Me(Me.tableAnagrafica.CCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gg_scad maps to Gg_scadColumn, whose error message quotes the name as 'Gg scad' with a
        ''' space. The underscore exists only in the property name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gg_scad() As Byte
            Get
                Try 
                    ' CType to Byte limits the result to the range 0 through 255. A DBNull does
                    ' not read as 0; it takes the exception path below.
                    Return CType(Me(Me.tableAnagrafica.Gg_scadColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gg scad' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                ' The range is enforced before this line runs. Under Option Strict Off, a caller
                ' that passes an Integer 300 is narrowed implicitly at the call, which throws
                ' OverflowException, so the row is never changed.
                Me(Me.tableAnagrafica.Gg_scadColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Avvert is a String column. A stored empty string reads back as "", but DBNull raises the
        ''' exception, so the two states are not interchangeable for callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Avvert() As String
            Get
                Try 
                    ' Only InvalidCastException is translated. Any other exception thrown while
                    ' reading the row reaches the caller unchanged.
                    Return CType(Me(Me.tableAnagrafica.AvvertColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Avvert' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.AvvertColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Spese1 is returned as Decimal, so sums stay exact in base ten. For example, 0.1 plus 0.2
        ''' taken from two such values is exactly 0.3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spese1() As Decimal
            Get
                Try 
                    ' A DBNull in Spese1 does not read as zero. Totals built from this property
                    ' stop with StrongTypingException unless the caller checks the column first.
                    Return CType(Me(Me.tableAnagrafica.Spese1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Spese1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Spese1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Spese2 is a separate column from Spese1 with its own null state. A valid Spese1 says
        ''' nothing about whether this read will succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Spese2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Spese2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Spese2' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Spese2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sconto1 is a Double, unlike the Decimal Spese properties. In VB, an expression that
        ''' mixes Double and Decimal is evaluated as Double, so Spese1 * Sconto1 loses Decimal
        ''' exactness unless it is converted explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto1() As Double
            Get
                Try 
                    ' CType to Double returns the stored binary value. A value entered as 0.1 is
                    ' the nearest Double, not exactly one tenth.
                    Return CType(Me(Me.tableAnagrafica.Sconto1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Sconto1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sconto2 follows the same Double rules as Sconto1 but reads its own column. Each of the
        ''' two can be DBNull independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sconto2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Sconto2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto2' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Sconto2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nota is a free String column with the same read rule. An unset value throws rather than
        ''' returning Nothing or "".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nota() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.NotaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nota' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.NotaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' noscad1 through noscad4 are four independent Date columns. A caller that iterates over
        ''' them must handle DBNull for each one separately, because a value in one says nothing
        ''' about the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property noscad1() As Date
            Get
                Try 
                    ' VB's Date is System.DateTime, so the result always carries a time part. A
                    ' value stored without a time reads back as midnight.
                    Return CType(Me(Me.tableAnagrafica.noscad1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'noscad1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.noscad1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' noscad2 reads its own column. Its error message names 'noscad2', which tells you which
        ''' of the four dates was empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property noscad2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.noscad2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'noscad2' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.noscad2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' noscad3 has the same DBNull behaviour as the other noscad properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property noscad3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.noscad3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'noscad3' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.noscad3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' noscad4 is the last of the four Date columns and follows the same read and write rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property noscad4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.noscad4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'noscad4' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.noscad4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LedgerAccountCode is backed by the CodPdc column. The property name and the column name
        ''' differ, so the exception message and any SQL mention CodPdc.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LedgerAccountCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CodPdcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodPdc' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CodPdcColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CodDiv is a String column with the standard behaviour: conversion failure becomes
        ''' StrongTypingException, and writes go straight to the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodDiv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CodDivColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodDiv' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CodDivColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Porto is read and written as a String. No trimming or validation happens here, so the
        ''' value is stored exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Porto() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.PortoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Porto' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.PortoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CausVendita is a String column. As with the other code-like columns, no lookup or check
        ''' against another table happens in this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CausVendita() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CausVenditaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CausVendita' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CausVenditaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Codvt is a plain String accessor for its column of the same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codvt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CodvtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codvt' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CodvtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Codag is a plain String accessor for its column of the same name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Codag() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CodagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codag' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CodagColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zona is stored as given. An empty string is a valid stored value, while DBNull makes the
        ''' getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zona() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.ZonaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Zona' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.ZonaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nazione is a String column read and written directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.NazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazione' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.NazioneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SoggRI is a Boolean. DBNull does not read as False; it raises StrongTypingException, so
        ''' there is a third, unset state that callers must check for.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SoggRI() As Boolean
            Get
                Try 
                    ' CType to Boolean returns the stored flag as is. No default is applied when
                    ' the column is empty.
                    Return CType(Me(Me.tableAnagrafica.SoggRIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'SoggRI' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.SoggRIColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PersonAddress is backed by the IndPF column, so the error message and column lookups use
        ''' IndPF rather than the property name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.IndPFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndPF' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.IndPFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CapPF is held as a String, so a value such as "00100" keeps its leading zeros, which a
        ''' numeric column would drop.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CapPF() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CapPFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CapPF' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CapPFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PersonCity is backed by the LocPF column. Renaming the property does not rename the
        ''' column it maps to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.LocPFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LocPF' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.LocPFColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ProvinceCode is backed by the PR column, which is the name that appears in the exception
        ''' message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProvinceCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.PRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PR' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.PRColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LocNascita is a String column. LocNascita1 further down maps to a different column, and
        ''' the two are never kept in step by this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocNascita() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.LocNascitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LocNascita' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.LocNascitaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PrNascita reads its own column, separate from PrNascita1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrNascita() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.PrNascitaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrNascita' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.PrNascitaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataNascita converts to Date. As with the other date columns, an empty value throws
        ''' rather than returning Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataNascita() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.DataNascitaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataNascita' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.DataNascitaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sesso is a String column, distinct from Sesso1. Writing one leaves the other unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sesso() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.SessoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sesso' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.SessoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CausVers is a String column with the standard read and write behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CausVers() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CausVersColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CausVers' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CausVersColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Natura is a String column with the standard read and write behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Natura() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.NaturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Natura' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.NaturaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataCost is read through CType to Date. A DBNull value surfaces as StrongTypingException
        ''' naming 'DataCost'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataCost() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.DataCostColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCost' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.DataCostColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cognome and Nome are two separate String columns. Building a full name from them needs a
        ''' DBNull check on each column, since either one alone can be unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cognome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.CognomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cognome' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.CognomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nome follows the same pattern as Cognome and fails independently of it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nome() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nome' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.NomeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Documento is a String column stored exactly as passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Documento' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.DocumentoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sesso1 has its own column and its own null state. A valid Sesso does not guarantee this
        ''' read succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sesso1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.Sesso1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sesso1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.Sesso1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LocNascita1 reads the LocNascita1 column, not LocNascita.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LocNascita1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.LocNascita1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LocNascita1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.LocNascita1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PrNascita1 reads the PrNascita1 column. Its setter, like every setter here, writes
        ''' through the indexer, so the change is tracked until the row's changes are accepted or
        ''' rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrNascita1() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnagrafica.PrNascita1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PrNascita1' nella tabella 'Anagrafica' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnagrafica.PrNascita1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
