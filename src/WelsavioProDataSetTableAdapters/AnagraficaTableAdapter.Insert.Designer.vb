Namespace WelsavioProDataSetTableAdapters
    
    Partial Public Class AnagraficaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CodAnag As String, ByVal Tipo As Global.System.Nullable(Of Byte), ByVal Ragione_sociale As String, ByVal Rag2 As String, ByVal Indirizzo As String, ByVal CAP As String, ByVal Località As String, ByVal Provincia As String, ByVal PartitaIVA As String, ByVal Codice_Fiscale As String, ByVal NumeroTelefono As String, ByVal NumeroFax As String, ByVal Cell As String, ByVal Internet As String, ByVal NomeContatto As String, ByVal Id_pagamento As String, ByVal Cod_iva As String, ByVal NsBanca As String, ByVal Banca As String, ByVal Filiale As String, ByVal Abi As String, ByVal Cab As String, ByVal CC As String, ByVal Gg_scad As Global.System.Nullable(Of Byte), ByVal Avvert As String, ByVal Spese1 As Global.System.Nullable(Of Decimal), ByVal Spese2 As Global.System.Nullable(Of Decimal), ByVal Sconto1 As Global.System.Nullable(Of Double), ByVal Sconto2 As Global.System.Nullable(Of Double), ByVal Nota As String, ByVal noscad1 As Global.System.Nullable(Of Date), ByVal noscad2 As Global.System.Nullable(Of Date), ByVal noscad3 As Global.System.Nullable(Of Date), ByVal noscad4 As Global.System.Nullable(Of Date), ByVal CodPdc As String, ByVal CodDiv As String, ByVal Porto As String, ByVal CausVendita As String, ByVal Codvt As String, ByVal Codag As String, ByVal Zona As String, ByVal Nazione As String, ByVal SoggRI As Boolean, ByVal IndPF As String, ByVal CapPF As String, ByVal LocPF As String, ByVal PR As String, ByVal LocNascita As String, ByVal PrNascita As String, ByVal DataNascita As Global.System.Nullable(Of Date), ByVal Sesso As String, ByVal CausVers As String, ByVal Natura As String, ByVal DataCost As Global.System.Nullable(Of Date), ByVal Cognome As String, ByVal Nome As String, ByVal Documento As String, ByVal Sesso1 As String, ByVal LocNascita1 As String, ByVal PrNascita1 As String, ByVal DataNascita1 As Global.System.Nullable(Of Date), ByVal StatoUso As Global.System.Nullable(Of Byte), ByVal TipoAcq As String, ByVal TipoIva As String, ByVal Fatt_Singola As Boolean, ByVal Listino As String, ByVal DescDoc As Global.System.Nullable(Of Byte), ByVal ModSconti As Global.System.Nullable(Of Byte), ByVal Categoria As String, ByVal CodLingua As String, ByVal Email As String, ByVal FidoMax As Global.System.Nullable(Of Double), ByVal Cin As String, ByVal SpeseTMin As Global.System.Nullable(Of Double), ByVal SpeseTPerc As Global.System.Nullable(Of Double), ByVal SpeseTFisse As Global.System.Nullable(Of Double), ByVal DataIns As Global.System.Nullable(Of Date), ByVal GgOrdine As Global.System.Nullable(Of Integer), ByVal NoteInterne As String, ByVal NoteDoc As Global.System.Nullable(Of Integer), ByVal PrivacyStato As Global.System.Nullable(Of Byte), ByVal PrivacyDataInvio As Global.System.Nullable(Of Date), ByVal PrivacyProt As Global.System.Nullable(Of Integer), ByVal GgProd As Global.System.Nullable(Of Integer), ByVal Sconto3 As Global.System.Nullable(Of Double), ByVal Sconto4 As Global.System.Nullable(Of Double), ByVal PF As Boolean, ByVal Swift As String, ByVal Libero1_Anag As String, ByVal Libero2_Anag As String, ByVal Libero3_Anag As Global.System.Nullable(Of Double), ByVal Libero4_Anag As Global.System.Nullable(Of Double), ByVal Libero5_Anag As Global.System.Nullable(Of Date), ByVal Libero6_Anag As Global.System.Nullable(Of Date), ByVal IdUtenteIns As Global.System.Nullable(Of Integer), ByVal Provv As Global.System.Nullable(Of Double), ByVal NumCivico As String) As Integer
            If (CodAnag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodAnag,String)
            End If
            If (Tipo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Tipo.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Ragione_sociale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Ragione_sociale,String)
            End If
            If (Rag2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Rag2,String)
            End If
            If (Indirizzo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Indirizzo,String)
            End If
            If (CAP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(CAP,String)
            End If
            If (Località Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Località,String)
            End If
            If (Provincia Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Provincia,String)
            End If
            If (PartitaIVA Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PartitaIVA,String)
            End If
            If (Codice_Fiscale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Codice_Fiscale,String)
            End If
            If (NumeroTelefono Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(NumeroTelefono,String)
            End If
            If (NumeroFax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(NumeroFax,String)
            End If
            If (Cell Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cell,String)
            End If
            If (Internet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Internet,String)
            End If
            If (NomeContatto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(NomeContatto,String)
            End If
            If (Id_pagamento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Id_pagamento,String)
            End If
            If (Cod_iva Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Cod_iva,String)
            End If
            If (NsBanca Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(NsBanca,String)
            End If
            If (Banca Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Banca,String)
            End If
            If (Filiale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Filiale,String)
            End If
            If (Abi Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Abi,String)
            End If
            If (Cab Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Cab,String)
            End If
            If (CC Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(CC,String)
            End If
            If (Gg_scad.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Gg_scad.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Avvert Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Avvert,String)
            End If
            If (Spese1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Spese1.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Spese2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Spese2.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Sconto1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Sconto1.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Sconto2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Sconto2.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Nota Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Nota,String)
            End If
            If (noscad1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(noscad1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (noscad2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(noscad2.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (noscad3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(noscad3.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (noscad4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(noscad4.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (CodPdc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(CodPdc,String)
            End If
            If (CodDiv Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CodDiv,String)
            End If
            If (Porto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Porto,String)
            End If
            If (CausVendita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(CausVendita,String)
            End If
            If (Codvt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Codvt,String)
            End If
            If (Codag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Codag,String)
            End If
            If (Zona Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Zona,String)
            End If
            If (Nazione Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Nazione,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(SoggRI,Boolean)
            If (IndPF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(IndPF,String)
            End If
            If (CapPF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(CapPF,String)
            End If
            If (LocPF Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(LocPF,String)
            End If
            If (PR Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(PR,String)
            End If
            If (LocNascita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(LocNascita,String)
            End If
            If (PrNascita Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PrNascita,String)
            End If
            If (DataNascita.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(DataNascita.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Sesso Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(Sesso,String)
            End If
            If (CausVers Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(CausVers,String)
            End If
            If (Natura Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Natura,String)
            End If
            If (DataCost.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(DataCost.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Cognome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Cognome,String)
            End If
            If (Nome Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Nome,String)
            End If
            If (Documento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Documento,String)
            End If
            If (Sesso1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Sesso1,String)
            End If
            If (LocNascita1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(LocNascita1,String)
            End If
            If (PrNascita1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(PrNascita1,String)
            End If
            If (DataNascita1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(DataNascita1.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (StatoUso.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(StatoUso.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (TipoAcq Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(TipoAcq,String)
            End If
            If (TipoIva Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(TipoIva,String)
            End If
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Fatt_Singola,Boolean)
            If (Listino Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(Listino,String)
            End If
            If (DescDoc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(DescDoc.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (ModSconti.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(ModSconti.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Categoria Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(Categoria,String)
            End If
            If (CodLingua Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(CodLingua,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Email,String)
            End If
            If (FidoMax.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(FidoMax.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (Cin Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(Cin,String)
            End If
            If (SpeseTMin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(SpeseTMin.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (SpeseTPerc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(SpeseTPerc.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (SpeseTFisse.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(SpeseTFisse.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (DataIns.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(DataIns.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (GgOrdine.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(GgOrdine.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (NoteInterne Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(NoteInterne,String)
            End If
            If (NoteDoc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(NoteDoc.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (PrivacyStato.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(PrivacyStato.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PrivacyDataInvio.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(PrivacyDataInvio.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (PrivacyProt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(PrivacyProt.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (GgProd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(GgProd.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Sconto3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Sconto3.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (Sconto4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(Sconto4.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(86).Value = CType(PF,Boolean)
            If (Swift Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(Swift,String)
            End If
            If (Libero1_Anag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Libero1_Anag,String)
            End If
            If (Libero2_Anag Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(Libero2_Anag,String)
            End If
            If (Libero3_Anag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Libero3_Anag.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (Libero4_Anag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Libero4_Anag.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Libero5_Anag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Libero5_Anag.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (Libero6_Anag.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(Libero6_Anag.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (IdUtenteIns.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(IdUtenteIns.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (Provv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(Provv.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (NumCivico Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(NumCivico,String)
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
