' Writes a new order row and reads back a single integer through the OleDb commands in the
' adapter's CommandCollection. Insert_Nuovi fills the 28 positional parameters of command 1 from
' its arguments, turning each absent Nullable or Nothing string into DBNull, then runs it and
' returns the count that ExecuteNonQuery reports. UltimoID runs command 2 as a scalar query and
' maps a null or missing result to an empty Nullable(Of Integer). Both methods handle the
' connection the same way: they open it only when it is not open and close it afterwards only if
' it had been closed, so a caller that opened it first keeps it open across several calls.
Option Strict Off
Option Explicit On

Namespace WelsavioProDataSetTableAdapters
    
    Partial Public Class OrdiniTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Each argument maps by position to one parameter of command 1, Anno to index 0 through
        ''' CodAg to index 27. OleDb binds parameters by order, not by name, so adding, removing or
        ''' reordering an argument means renumbering every index after it and matching the
        ''' placeholder order in the command text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function Insert_Nuovi(Anno As Global.System.Nullable(Of Short), N_Ord As Global.System.Nullable(Of Integer), Data_Ord As Global.System.Nullable(Of Date), Id_anag As Global.System.Nullable(Of Integer), Ragione_sociale As String, Rag2 As String, Indirizzo As String, CAP As String, Località As String, Provincia As String, Id_pagamento As String, Stato As Global.System.Nullable(Of Byte), Note As String, TotImp As Global.System.Nullable(Of Decimal), CodDiv As String, Cambio As Global.System.Nullable(Of Decimal), DestSped As String, Sconto1O As Global.System.Nullable(Of Decimal), Sconto2O As Global.System.Nullable(Of Decimal), Listino As String, Tipo_Ord As String, Sconto3O As Global.System.Nullable(Of Decimal), Sconto4O As Global.System.Nullable(Of Decimal), SpeseIncasso As Global.System.Nullable(Of Decimal), CISpeseIncasso As String, SpeseTrasporto As Global.System.Nullable(Of Decimal), CISpeseTrasporto As String, CodAg As String) As Integer
            ' Index 1 picks the insert command out of the collection. The parameter values set
            ' below stay on that shared command object after the call returns.
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(1)
            ' Value-type arguments arrive as Nullable. HasValue false means the column is stored
            ' as NULL, so an empty Anno writes DBNull rather than 0.
            If (Anno.HasValue = True) Then
                command.Parameters(0).Value = CType(Anno.Value,Short)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (N_Ord.HasValue = True) Then
                command.Parameters(1).Value = CType(N_Ord.Value,Integer)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Data_Ord.HasValue = True) Then
                command.Parameters(2).Value = CType(Data_Ord.Value,Date)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Id_anag.HasValue = True) Then
                command.Parameters(3).Value = CType(Id_anag.Value,Integer)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            ' Reference-type strings use Is Nothing instead of HasValue. Only Nothing becomes
            ' DBNull, and any other string is passed through unchanged.
            If (Ragione_sociale Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Ragione_sociale,String)
            End If
            If (Rag2 Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Rag2,String)
            End If
            If (Indirizzo Is Nothing) Then
                command.Parameters(6).Value = Global.System.DBNull.Value
            Else
                command.Parameters(6).Value = CType(Indirizzo,String)
            End If
            If (CAP Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(CAP,String)
            End If
            If (Località Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Località,String)
            End If
            If (Provincia Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Provincia,String)
            End If
            If (Id_pagamento Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(Id_pagamento,String)
            End If
            ' Stato is narrowed to Byte. A status that does not fit in a Byte can't reach this
            ' method, because the caller's conversion to Nullable(Of Byte) fails first.
            If (Stato.HasValue = True) Then
                command.Parameters(11).Value = CType(Stato.Value,Byte)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Note Is Nothing) Then
                command.Parameters(12).Value = Global.System.DBNull.Value
            Else
                command.Parameters(12).Value = CType(Note,String)
            End If
            ' TotImp, Cambio, the four Sconto values and both Spese amounts all travel as Decimal,
            ' which keeps currency values exact with no floating-point rounding.
            If (TotImp.HasValue = True) Then
                command.Parameters(13).Value = CType(TotImp.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CodDiv Is Nothing) Then
                command.Parameters(14).Value = Global.System.DBNull.Value
            Else
                command.Parameters(14).Value = CType(CodDiv,String)
            End If
            If (Cambio.HasValue = True) Then
                command.Parameters(15).Value = CType(Cambio.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (DestSped Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(DestSped,String)
            End If
            If (Sconto1O.HasValue = True) Then
                command.Parameters(17).Value = CType(Sconto1O.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Sconto2O.HasValue = True) Then
                command.Parameters(18).Value = CType(Sconto2O.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Listino Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(Listino,String)
            End If
            If (Tipo_Ord Is Nothing) Then
                command.Parameters(20).Value = Global.System.DBNull.Value
            Else
                command.Parameters(20).Value = CType(Tipo_Ord,String)
            End If
            If (Sconto3O.HasValue = True) Then
                command.Parameters(21).Value = CType(Sconto3O.Value,Decimal)
            Else
                command.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Sconto4O.HasValue = True) Then
                command.Parameters(22).Value = CType(Sconto4O.Value,Decimal)
            Else
                command.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (SpeseIncasso.HasValue = True) Then
                command.Parameters(23).Value = CType(SpeseIncasso.Value,Decimal)
            Else
                command.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CISpeseIncasso Is Nothing) Then
                command.Parameters(24).Value = Global.System.DBNull.Value
            Else
                command.Parameters(24).Value = CType(CISpeseIncasso,String)
            End If
            If (SpeseTrasporto.HasValue = True) Then
                command.Parameters(25).Value = CType(SpeseTrasporto.Value,Decimal)
            Else
                command.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (CISpeseTrasporto Is Nothing) Then
                command.Parameters(26).Value = Global.System.DBNull.Value
            Else
                command.Parameters(26).Value = CType(CISpeseTrasporto,String)
            End If
            If (CodAg Is Nothing) Then
                command.Parameters(27).Value = Global.System.DBNull.Value
            Else
                command.Parameters(27).Value = CType(CodAg,String)
            End If
            ' The state is captured before any Open call, because the Finally block needs the
            ' caller's original state to decide whether to close.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' ConnectionState is a flag enum, so the Open bit is tested with And rather than
            ' compared with =. For example, a state of Open Or Executing still counts as open, and
            ' Open is not called a second time.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            ' Try/Finally ensures that a connection this method opened is closed again even when
            ' ExecuteNonQuery throws. The exception itself still reaches the caller.
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                ' The connection is closed only when it started as Closed. If the caller had it
                ' open already, for example around a transaction or several inserts in a row, it
                ' is left open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' This is the affected-row count from ExecuteNonQuery, normally 1 for a single
            ' inserted row.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns the first column of the first row of command 2 as an Integer. The result has no
        ''' value when the query yields no rows or a NULL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overridable Function UltimoID() As Global.System.Nullable(Of Integer)
            ' Index 2 is the scalar command. It takes no parameters here, so it runs with whatever
            ' command text it holds.
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.CommandCollection(2)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                ' ExecuteScalar returns Nothing when the result set has no rows, and DBNull.Value
                ' when the first cell is NULL. Both cases are handled below.
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' The type is compared with GetType(DBNull) so that an SQL NULL is not passed to
            ' CType, where converting DBNull to Integer would throw.
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                ' Under Option Strict Off, CType also converts non-Integer numeric results. For
                ' example, a Decimal 42 becomes 42. A value outside the Integer range throws an
                ' OverflowException.
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
    End Class
    
End Namespace
