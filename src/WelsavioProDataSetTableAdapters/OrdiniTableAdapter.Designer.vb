Option Strict Off
Option Explicit On

Namespace WelsavioProDataSetTableAdapters
    
    Partial Public Class OrdiniTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Anno As Global.System.Nullable(Of Short), ByVal N_Ord As Global.System.Nullable(Of Integer), ByVal Data_Ord As Global.System.Nullable(Of Date), ByVal Id_anag As Global.System.Nullable(Of Integer), ByVal Ragione_sociale As String, ByVal Rag2 As String, ByVal Indirizzo As String, ByVal CAP As String, ByVal Località As String, ByVal Provincia As String, ByVal Id_pagamento As String, ByVal Data_consegna As Global.System.Nullable(Of Date), ByVal Stato As Global.System.Nullable(Of Byte), ByVal Cod_iva As String, ByVal Note As String, ByVal TotImp As Global.System.Nullable(Of Double), ByVal TotNI As Global.System.Nullable(Of Double), ByVal TotIva As Global.System.Nullable(Of Double), ByVal Totdoc As Global.System.Nullable(Of Double), ByVal CodDiv As String, ByVal Cambio As Global.System.Nullable(Of Double), ByVal Porto As String, ByVal Causale As String, ByVal Confermato As Boolean, ByVal CausMag As String, ByVal CodAg As String, ByVal Dest As Global.System.Nullable(Of Integer), ByVal DestSped As String, ByVal Sconto1O As Global.System.Nullable(Of Double), ByVal Sconto2O As Global.System.Nullable(Of Double), ByVal Trasp As String, ByVal Mezzo As String, ByVal NomeContatto As String, ByVal CodIvaCliente As String, ByVal VsOrdineNumero As String, ByVal VsOrdineData As Global.System.Nullable(Of Date), ByVal Libero1 As String, ByVal Libero2 As String, ByVal Libero3 As Global.System.Nullable(Of Double), ByVal Libero4 As Global.System.Nullable(Of Double), ByVal Libero5 As Global.System.Nullable(Of Date), ByVal Libero6 As Global.System.Nullable(Of Date), ByVal CodMag As String, ByVal IdBanca As Global.System.Nullable(Of Integer), ByVal Listino As String, ByVal IdContatto As Global.System.Nullable(Of Integer), ByVal Banca As String, ByVal Filiale As String, ByVal IdOrdIniziale As Global.System.Nullable(Of Integer), ByVal Rif1 As String, ByVal Rif2 As String, ByVal CodMag2 As String, ByVal Tipo_Ord As String, ByVal ImportoPartita As Global.System.Nullable(Of Double), ByVal TotaleIvato As Global.System.Nullable(Of Double), ByVal O_Cdic As String, ByVal O_Comm As String, ByVal CodVt As String, ByVal CodVt1 As String, ByVal DataProd As Global.System.Nullable(Of Date), ByVal O_Ncolli As Global.System.Nullable(Of Double), ByVal O_Peso As Global.System.Nullable(Of Double), ByVal Sconto3O As Global.System.Nullable(Of Double), ByVal Sconto4O As Global.System.Nullable(Of Double), ByVal SpeseIncasso As Global.System.Nullable(Of Double), ByVal CISpeseIncasso As String, ByVal Spesebolli As Global.System.Nullable(Of Double), ByVal CISpeseBolli As String, ByVal SpeseTrasporto As Global.System.Nullable(Of Double), ByVal CISpeseTrasporto As String, ByVal Scorporo As Boolean, ByVal IdUtenteIns As Global.System.Nullable(Of Integer), ByVal O_PesoLordo As Global.System.Nullable(Of Double), ByVal O_Aspetto As String, ByVal ValidoFinoAl As Global.System.Nullable(Of Date), ByVal NumCivico As String, ByVal IdUtenteStampa As Global.System.Nullable(Of Integer)) As Integer
            If (Anno.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Anno.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (N_Ord.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(N_Ord.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Data_Ord.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Data_Ord.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Id_anag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Id_anag.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Ragione_sociale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Ragione_sociale,String)
            End If
            If (Rag2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Rag2,String)
            End If
            If (Indirizzo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Indirizzo,String)
            End If
            If (CAP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(CAP,String)
            End If
            If (Località Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Località,String)
            End If
            If (Provincia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Provincia,String)
            End If
            If (Id_pagamento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Id_pagamento,String)
            End If
            If (Data_consegna.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Data_consegna.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Stato.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Stato.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Cod_iva Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Cod_iva,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Note,String)
            End If
            If (TotImp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(TotImp.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TotNI.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(TotNI.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TotIva.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(TotIva.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Totdoc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Totdoc.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (CodDiv Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(CodDiv,String)
            End If
            If (Cambio.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Cambio.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Porto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Porto,String)
            End If
            If (Causale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(Causale,String)
            End If
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Confermato,Boolean)
            If (CausMag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CausMag,String)
            End If
            If (CodAg Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CodAg,String)
            End If
            If (Dest.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Dest.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (DestSped Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(DestSped,String)
            End If
            If (Sconto1O.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Sconto1O.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Sconto2O.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Sconto2O.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Trasp Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Trasp,String)
            End If
            If (Mezzo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Mezzo,String)
            End If
            If (NomeContatto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(NomeContatto,String)
            End If
            If (CodIvaCliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(CodIvaCliente,String)
            End If
            If (VsOrdineNumero Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(VsOrdineNumero,String)
            End If
            If (VsOrdineData.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(VsOrdineData.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Libero1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Libero1,String)
            End If
            If (Libero2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Libero2,String)
            End If
            If (Libero3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Libero3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Libero4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Libero4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Libero5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Libero5.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Libero6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Libero6.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (CodMag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(CodMag,String)
            End If
            If (IdBanca.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(IdBanca.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Listino Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Listino,String)
            End If
            If (IdContatto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(IdContatto.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Banca Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Banca,String)
            End If
            If (Filiale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Filiale,String)
            End If
            If (IdOrdIniziale.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(IdOrdIniziale.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Rif1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Rif1,String)
            End If
            If (Rif2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Rif2,String)
            End If
            If (CodMag2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(CodMag2,String)
            End If
            If (Tipo_Ord Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Tipo_Ord,String)
            End If
            If (ImportoPartita.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(ImportoPartita.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (TotaleIvato.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(TotaleIvato.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (O_Cdic Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(O_Cdic,String)
            End If
            If (O_Comm Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(O_Comm,String)
            End If
            If (CodVt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(CodVt,String)
            End If
            If (CodVt1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(CodVt1,String)
            End If
            If (DataProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(DataProd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (O_Ncolli.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(O_Ncolli.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (O_Peso.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(O_Peso.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Sconto3O.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Sconto3O.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Sconto4O.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Sconto4O.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (SpeseIncasso.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(SpeseIncasso.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (CISpeseIncasso Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(CISpeseIncasso,String)
            End If
            If (Spesebolli.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(Spesebolli.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (CISpeseBolli Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(CISpeseBolli,String)
            End If
            If (SpeseTrasporto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(SpeseTrasporto.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (CISpeseTrasporto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(CISpeseTrasporto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(Scorporo,Boolean)
            If (IdUtenteIns.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(IdUtenteIns.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (O_PesoLordo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(O_PesoLordo.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (O_Aspetto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(O_Aspetto,String)
            End If
            If (ValidoFinoAl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(ValidoFinoAl.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (NumCivico Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(NumCivico,String)
            End If
            If (IdUtenteStampa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(IdUtenteStampa.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
