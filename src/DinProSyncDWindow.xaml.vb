Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports DorveNor.WelsavioProDataSetTableAdapters

''' <summary>
''' WPF window that runs one full synchronisation with the web site on a BackgroundWorker as soon as
''' it is loaded. It fills progress bars through the dispatcher and refuses to close while the
''' worker is still busy. It also implements IProgresContext, so the same progress methods are
''' available to code that takes that interface.
''' </summary>
Public Class DinProSyncDWindow
	Implements IProgresContext
	''' <summary>
	''' Declared WithEvents so that the Handles clauses on Worker_DoWork and
	''' Worker_RunWorkerCompleted attach to the instance created in the constructor. It is created
	''' once per window, so each window runs at most one synchronisation at a time.
	''' </summary>
	Private WithEvents Worker As BackgroundWorker = Nothing
	''' <summary>
	''' Close raises the Closing event, so while the worker is busy DinProSyncWindow_Closing cancels
	''' the close and the window stays open.
	''' </summary>
	Private Sub closeButton_Click(sender As Object, e As RoutedEventArgs)
		Me.Close()
	End Sub
	''' <summary>
	''' Runs on the worker thread and performs every stage in a fixed order. It rebuilds the import
	''' database from local data, uploads it and any changed images over FTPS, and asks the site
	''' service to import it. It then downloads the export database, turns new customers,
	''' destinations and orders into local records, uploads the id mappings and asks the service to
	''' link the customers. Any exception or failed service call ends the run and reaches
	''' Worker_RunWorkerCompleted through e.Error.
	''' </summary>
	Private Sub Sincronizza(Profile As SyncProfile)
		' Leftover files from a run that stopped early are removed before the Ensure calls below
		' create fresh databases. The files are deleted again only at the very end of a successful
		' run, so an aborted run can leave them behind until the next start.
		If IO.File.Exists(Profile.ImportDBPath) Then IO.File.Delete(Profile.ImportDBPath)
		If IO.File.Exists(Profile.Import_NuoviDBPath) Then IO.File.Delete(Profile.Import_NuoviDBPath)
		If IO.File.Exists(Profile.ExportDBPath) Then IO.File.Delete(Profile.ExportDBPath)

		SyncUtil.EnsureSyncDBExists()
		SyncUtil.EnsureImportDBExists()
		SyncUtil.EnsureImport_NuoviDBExists()
		'Note: nel process separato aprire e chiudere immediatamente le connessioni al database. Nel thread grafico non è invece necessario per non tenere occupate le connessioni in settori non gestiti dall'oggetto Progress

		'STEP 1: SCARICO NELLA DIN_ARTICOLI_*.* DI SYNCDBDATASET E PREPARO LA LISTA DEI PRODOTTI CHE DOVREBBERO ESSERE RIMOSSI E AGGIORNATI SUL SITO
		Dim Counter As Integer
		' DataIn collects every article row that must be sent to the site: new, changed, no longer
		' in use, or deleted locally. Its row count sizes the third progress bar.
		Dim DataIn = New WelsavioProDataSet.Q_ArticoliDataTable
		Dim DataPurge_Br = New WelsavioProDataSet.Q_ArticoliDataTable	'Ho bisogno di un Q_ArticoliDataTable invece che di un singolo Q_ArticoliRow per poter gestire il FillByCodart come gli altri
		Dim GruppoSito As WelsavioProDataSet.Q_ArticoliDataTable = Nothing
		Dim SyncDB As New SyncDBDataSet
		Dim ImportDB As New ImportDataSet
		Dim Import_NuoviDB As New Import_NuoviDataSet

		Dim Tabella_ivaTableAdapter As New WelsavioProDataSetTableAdapters.Tabella_ivaTableAdapter
		Tabella_ivaTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		Dim din_IVATableAdapter As New ImportDataSetTableAdapters.din_IVATableAdapter
		din_IVATableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		' Each copy block below follows the same pattern: open the target connection, empty the
		' table with EliminaTutto, then insert every source row again. The import database
		' therefore always holds a full snapshot rather than only differences.
		din_IVATableAdapter.Connection.Open()
		din_IVATableAdapter.EliminaTutto()
		Dim oDB_IVA As WelsavioProDataSet.Tabella_ivaDataTable = Tabella_ivaTableAdapter.GetData
		For Each Iva As WelsavioProDataSet.Tabella_ivaRow In oDB_IVA
			' Null source columns get defaults so the insert never receives DBNull. A missing
			' description becomes "Iva codice " plus the code, a missing rate becomes 0, a missing
			' type becomes 1, and each missing flag becomes False through the short-circuit
			' AndAlso.
			din_IVATableAdapter.Insert(Iva.Cod_iva, If(Iva.IsDescrizioneNull, "Iva codice " & Iva.Cod_iva, Iva.Descrizione), If(Iva.IsAliquotaNull, 0, Iva.Aliquota), If(Iva.IsTipoNull, CByte(1), Iva.Tipo), (Not Iva.IsPredefinitoNull AndAlso Iva.Predefinito), (Not Iva.IsPlafondNull AndAlso Iva.Plafond), (Not Iva.IsINTRACEENull AndAlso Iva.INTRACEE), (Not Iva.IsEscludiNull AndAlso Iva.Escludi), (Not Iva.IsRCNull AndAlso Iva.RC), (Not Iva.IsOroNull AndAlso Iva.Oro))
		Next
		din_IVATableAdapter.Connection.Close()
		' The default VAT code read here is used later as the fallback for articles whose Codiva
		' is null when they are written to din_Articoli.
		Dim CodIvaPredefinito As String = Tabella_ivaTableAdapter.Codiva_Predefinito()
		oDB_IVA.Dispose()
		din_IVATableAdapter.Dispose()
		Tabella_ivaTableAdapter.Dispose()

		Dim Q_PagamentiTableAdapter As New WelsavioProDataSetTableAdapters.Q_PagamentiTableAdapter
		Q_PagamentiTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		Dim din_PagamentiTableAdapter As New ImportDataSetTableAdapters.din_PagamentiTableAdapter
		din_PagamentiTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		din_PagamentiTableAdapter.Connection.Open()
		din_PagamentiTableAdapter.EliminaTutto()
		Dim oDB_Pagamenti As WelsavioProDataSet.Q_PagamentiDataTable = Q_PagamentiTableAdapter.GetData
		For Each Pagamento As WelsavioProDataSet.Q_PagamentiRow In oDB_Pagamenti
			' The scad2 to scad6 values are wrapped in Byte? because the adapter's Insert takes
			' nullable bytes for them, but a null source column is still written as 0, not as
			' null. StatoPredOrd is converted to Byte explicitly.
			din_PagamentiTableAdapter.Insert(Pagamento.Id_pagamento, If(Pagamento.IsDescrizioneNull, "Pagamento " & Pagamento.Id_pagamento, Pagamento.Descrizione), (Not Pagamento.IsFine_meseNull AndAlso Pagamento.Fine_mese), If(Pagamento.IsTipoNull, CByte(0), Pagamento.Tipo), If(Pagamento.Isn_scadNull, CByte(1), Pagamento.n_scad), If(Pagamento.Isscad1Null, CByte(0), Pagamento.scad1), New Byte?(If(Pagamento.Isscad2Null, CByte(0), Pagamento.scad2)), New Byte?(If(Pagamento.Isscad3Null, CByte(0), Pagamento.scad3)), New Byte?(If(Pagamento.Isscad4Null, CByte(0), Pagamento.scad4)), New Byte?(If(Pagamento.Isscad5Null, CByte(0), Pagamento.scad5)), New Byte?(If(Pagamento.Isscad6Null, CByte(0), Pagamento.scad6)), (Not Pagamento.IsPredefinitoNull AndAlso Pagamento.Predefinito), If(Pagamento.IsCostoAggNull, 0, Pagamento.CostoAgg), If(Pagamento.IsCodIvaCostoAggNull, Nothing, Pagamento.CodIvaCostoAgg), If(Pagamento.IsStatoPredOrdNull, CByte(0), CByte(Pagamento.StatoPredOrd)))
		Next
		din_PagamentiTableAdapter.Connection.Close()
		' The default payment id read here becomes the payment of every exported customer whose
		' Id_pagamento is null.
		Dim IdPagamento_Predefinito As String = Q_PagamentiTableAdapter.IdPagamento_Predefinito
		oDB_Pagamenti.Dispose()
		din_PagamentiTableAdapter.Dispose()
		Q_PagamentiTableAdapter.Dispose()

		Dim Tabella_genericaTableAdapter As New WelsavioProDataSetTableAdapters.Tabella_genericaTableAdapter
		Tabella_genericaTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		Dim din_ListiniTableAdapter As New ImportDataSetTableAdapters.din_ListiniTableAdapter
		din_ListiniTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		din_ListiniTableAdapter.Connection.Open()
		din_ListiniTableAdapter.EliminaTutto()
		' Only the rows returned by GetDataByTipo(5) are copied as price lists. c1 decides the
		' byte flag: null gives 0, "V" gives 0, and any other value gives 1. c3 and c4 go through
		' CDate when present.
		Dim oDB_Listini As WelsavioProDataSet.Tabella_genericaDataTable = Tabella_genericaTableAdapter.GetDataByTipo(5)
		For Each Listino As WelsavioProDataSet.Tabella_genericaRow In oDB_Listini
			din_ListiniTableAdapter.Insert(Listino.codtab, If(Listino.IsdescrizioneNull, "Listino " & Listino.codtab, Listino.descrizione), If(Listino.Isc1Null, CByte(0), If(Listino.c1 = "V", CByte(0), CByte(1))), If(Listino.Isc3Null, Nothing, CDate(Listino.c3)), If(Listino.Isc4Null, Nothing, CDate(Listino.c4)), (Not Listino.IspredefinitoNull AndAlso Listino.predefinito), CByte(0))		'La colonna è byte e, se valorizzata come booleana, TRUE=-1 e non 1
		Next
		din_ListiniTableAdapter.SistemaDataInizio() 'Se le date inizio e fine sono invertite, le scambia. Non deve scombinare nulla anche perchè di norma date inizio e fine sono tutte nulle
		din_ListiniTableAdapter.SistemaDataFine()
		din_ListiniTableAdapter.Connection.Close()
		oDB_Listini.Dispose()
		din_ListiniTableAdapter.Dispose()
		Tabella_genericaTableAdapter.Dispose()

		Dim Q_CategorieTableAdapter As New WelsavioProDataSetTableAdapters.Q_CategorieTableAdapter
		Q_CategorieTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		Dim din_CategorieTableAdapter As New ImportDataSetTableAdapters.din_CategorieTableAdapter
		din_CategorieTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		din_CategorieTableAdapter.Connection.Open()
		din_CategorieTableAdapter.EliminaTutto()
		Dim oDB_Categorie As WelsavioProDataSet.Q_CategorieDataTable = Q_CategorieTableAdapter.GetData
		For Each Categoria As WelsavioProDataSet.Q_CategorieRow In oDB_Categorie
			din_CategorieTableAdapter.Insert(Categoria.Codcat, If(Categoria.IsDescrizioneNull, "Categoria " & Categoria.Codcat, Categoria.Descrizione))
		Next
		din_CategorieTableAdapter.Connection.Close()
		oDB_Categorie.Dispose()
		din_CategorieTableAdapter.Dispose()
		Q_CategorieTableAdapter.Dispose()

		Dim Q_ProduttoriTableAdapter As New WelsavioProDataSetTableAdapters.Q_ProduttoriTableAdapter
		Q_ProduttoriTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		Dim din_MarcheTableAdapter As New ImportDataSetTableAdapters.din_MarcheTableAdapter
		din_MarcheTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		din_MarcheTableAdapter.Connection.Open()
		din_MarcheTableAdapter.EliminaTutto()
		Dim oDB_Produttori As WelsavioProDataSet.Q_ProduttoriDataTable = Q_ProduttoriTableAdapter.GetData
		For Each Produttore As WelsavioProDataSet.Q_ProduttoriRow In oDB_Produttori
			' Producers without a codtab are skipped, because the code is the key of din_Marche.
			' Articles later keep their Marca only if Conta finds a matching producer.
			If Not Produttore.IscodtabNull Then din_MarcheTableAdapter.Insert(Produttore.codtab, If(Produttore.IsdescrizioneNull, "Marca " & Produttore.codtab, Produttore.descrizione))
		Next
		din_MarcheTableAdapter.Connection.Close()
		oDB_Produttori.Dispose()
		din_MarcheTableAdapter.Dispose()
		Q_ProduttoriTableAdapter.Dispose()

		Dim Q_ArticoliTableAdapter As New WelsavioProDataSetTableAdapters.Q_ArticoliTableAdapter
		Q_ArticoliTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		Dim Q_ProduttoriTableAdapterTemp As Q_ProduttoriTableAdapter
		Dim ChecksumsTableAdapter As New SyncDBDataSetTableAdapters.ChecksumsTableAdapter
		ChecksumsTableAdapter.Connection.ConnectionString = Profile.SyncDBConnectionString
		' With ClearBeforeFill off, each later FillByCodart call adds to SyncDB.Checksums instead
		' of replacing it. This keeps every new, changed and deleted checksum row in memory until
		' the single Update after the site import has succeeded.
		ChecksumsTableAdapter.ClearBeforeFill = False
		' Loads all stored checksums once, to find the articles that have a checksum but no longer
		' exist locally.
		ChecksumsTableAdapter.Fill(SyncDB.Checksums)
		Q_ArticoliTableAdapter.Connection.Open()
		For Each Checksum As SyncDBDataSet.ChecksumsRow In SyncDB.Checksums
			' A count of zero means the stored checksum belongs to an article that is gone. A
			' placeholder row with that code, description "ELIMINATO" and both Vetrina and
			' Pubblica set to False is queued so the site receives the article as unpublished.
			Dim Ricerca = Q_ArticoliTableAdapter.Conteggio(Checksum.Codart)
			If Ricerca.Value = 0 Then
				Dim EliminatoRow As WelsavioProDataSet.Q_ArticoliRow = DataPurge_Br.NewQ_ArticoliRow
				EliminatoRow.Codart = Checksum.Codart
				EliminatoRow.Codiva = "21"
				EliminatoRow.Descrizione = "ELIMINATO"
				EliminatoRow.Vetrina = False
				EliminatoRow.Pubblica = False
				DataPurge_Br.AddQ_ArticoliRow(EliminatoRow)
			End If
		Next
		Q_ArticoliTableAdapter.Connection.Close()
		' Clear drops the rows without marking them deleted, so the later Update issues no deletes
		' for them. The loops below then start from an empty table and reload each checksum on
		' demand.
		SyncDB.Checksums.Clear()

		' Articles returned by GetData_InUso are compared against their stored checksum; only
		' those that differ, or have none, are added to DataIn.
		GruppoSito = Q_ArticoliTableAdapter.GetData_InUso()
		UpdateMinimum(step1ProgressBar, 0)
		UpdateMaximum(step1ProgressBar, GruppoSito.Count)
		Counter = 0
		ChecksumsTableAdapter.Connection.Open()
		For Each ArticoloSito As WelsavioProDataSet.Q_ArticoliRow In GruppoSito
			UpdateProgress(step1ProgressBar, Counter)
			' The Fill only adds this article's stored checksum row, if any, to the table.
			' FindByCodart then looks it up by key, and it returns Nothing when the article has
			' never been synchronised.
			ChecksumsTableAdapter.FillByCodart(SyncDB.Checksums, ArticoloSito.Codart)
			Dim CheckSum As SyncDBDataSet.ChecksumsRow = SyncDB.Checksums.FindByCodart(ArticoloSito.Codart)
			' The checksum is computed from the full article row by SyncUtil.ComputeCheckSum.
			' Equal strings mean nothing relevant changed, so the article is skipped and not
			' resent.
			Dim CheckSumStr As String = SyncUtil.ComputeCheckSum(ArticoloSito)
			If CheckSum Is Nothing Then					'Nessuno dei record ha mai avuto il checksum
				CheckSum = SyncDB.Checksums.NewChecksumsRow
				CheckSum.Codart = ArticoloSito.Codart
				CheckSum.Checksum = CheckSumStr
				SyncDB.Checksums.AddChecksumsRow(CheckSum)
				DataIn.ImportRow(ArticoloSito)
			ElseIf Not (CheckSum.Checksum = CheckSumStr) Then	'E' stato trovato un record ma le informazioni non sono aggiornate
				CheckSum.Checksum = CheckSumStr
				DataIn.ImportRow(ArticoloSito)
			End If
			Counter += 1
		Next
		ChecksumsTableAdapter.Connection.Close()
		Finish(step1ProgressBar)

		' An article that has left the in-use set is sent once more, and its checksum row is
		' marked deleted. After the Update that follows the site import, the checksum is gone, so
		' on later runs the loop finds Nothing and the article is no longer sent.
		GruppoSito = Q_ArticoliTableAdapter.GetData_NonInUso()
		UpdateMinimum(step2ProgressBar, 0)
		UpdateMaximum(step2ProgressBar, GruppoSito.Count)
		Counter = 0
		ChecksumsTableAdapter.Connection.Open()
		For Each ArticoloSito As WelsavioProDataSet.Q_ArticoliRow In GruppoSito
			UpdateProgress(step2ProgressBar, Counter)
			ChecksumsTableAdapter.FillByCodart(SyncDB.Checksums, ArticoloSito.Codart)
			Dim CheckSum As SyncDBDataSet.ChecksumsRow = SyncDB.Checksums.FindByCodart(ArticoloSito.Codart)
			If Not CheckSum Is Nothing Then 'Difficilmente dovrebbe essere null, viceversa significa che non è stato trovato il checksum
				CheckSum.Delete()
				DataIn.ImportRow(ArticoloSito)
			End If
			Counter += 1
		Next
		ChecksumsTableAdapter.Connection.Close()
		ChecksumsTableAdapter.Connection.Open()
		' The placeholders built from orphaned checksums go through the same rule: the checksum
		' row is marked deleted and the placeholder is queued in DataIn. The Counter is not
		' advanced here because this loop has no progress bar.
		For Each ArticoloSito As WelsavioProDataSet.Q_ArticoliRow In DataPurge_Br
			ChecksumsTableAdapter.FillByCodart(SyncDB.Checksums, ArticoloSito.Codart)
			Dim CheckSum As SyncDBDataSet.ChecksumsRow = SyncDB.Checksums.FindByCodart(ArticoloSito.Codart)
			If Not CheckSum Is Nothing Then 'Difficilmente dovrebbe essere null, viceversa significa che non è stato trovato il checksum
				CheckSum.Delete()
				DataIn.ImportRow(ArticoloSito)
			End If
		Next
		ChecksumsTableAdapter.Connection.Close()
		GruppoSito.Dispose()
		Q_ArticoliTableAdapter.Dispose()
		Finish(step2ProgressBar)

		UpdateMinimum(step3ProgressBar, 0)
		UpdateMaximum(step3ProgressBar, DataIn.Count)
		Counter = 0
		Dim din_ArticoliTableAdapter As New ImportDataSetTableAdapters.din_ArticoliTableAdapter
		din_ArticoliTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		Q_ProduttoriTableAdapterTemp = New Q_ProduttoriTableAdapter
		Q_ProduttoriTableAdapterTemp.Connection.ConnectionString = Profile.ConnectionString
		din_ArticoliTableAdapter.Connection.Open()
		' The din_Articoli table is emptied even when DataIn is empty, so the site then receives
		' an empty article set for this run.
		din_ArticoliTableAdapter.EliminaTutto()
		' Q_ProduttoriTableAdapterTemp stays open for the whole loop because Conta is called once
		' per article that has a Marca.
		Q_ProduttoriTableAdapterTemp.Connection.Open()
		For Each ArticoloSito As WelsavioProDataSet.Q_ArticoliRow In DataIn
			UpdateProgress(step3ProgressBar, Counter)
			' Null columns get defaults ("PZ" unit, 0 for numbers, the default VAT code). The four
			' article discounts are combined into one value by Util.FormattaFormulaSconti. Marca
			' is kept only if Conta finds the producer and becomes Nothing otherwise. Optional
			' prices and dates use empty nullables rather than 0.
			din_ArticoliTableAdapter.Insert(ArticoloSito.Codart, If(ArticoloSito.IsCodArt2Null, Nothing, ArticoloSito.CodArt2), If(ArticoloSito.IsDescrizioneNull, "Articolo " & ArticoloSito.Codart, ArticoloSito.Descrizione), If(ArticoloSito.IsDescr_SupplNull, Nothing, ArticoloSito.Descr_Suppl), If(ArticoloSito.IsUmNull, "PZ", ArticoloSito.UnitOfMeasure), If(ArticoloSito.IsPrezzo_venditaNull, 0, ArticoloSito.Prezzo_vendita), Util.FormattaFormulaSconti(If(ArticoloSito.IsScArt1Null, 0, ArticoloSito.ScArt1), If(ArticoloSito.IsScArt2Null, 0, ArticoloSito.ScArt2), If(ArticoloSito.IsScArt3Null, 0, ArticoloSito.ArticleDiscount3), If(ArticoloSito.IsScArt4Null, 0, ArticoloSito.ArticleDiscount4), True), If(ArticoloSito.IsCodivaNull, CodIvaPredefinito, ArticoloSito.Codiva), If(ArticoloSito.IsNoteDescrNull, Nothing, ArticoloSito.NoteDescr), If(ArticoloSito.IsNoteHTMLNull, Nothing, ArticoloSito.NoteHTML), If(ArticoloSito.IsPesoNull, 0, ArticoloSito.Peso), If(ArticoloSito.IsPesoConfNull, 0, ArticoloSito.PesoConf), If(ArticoloSito.IsPezziConfNull, 0, ArticoloSito.PezziConf), If(ArticoloSito.IsPesoLordoNull, 0, ArticoloSito.PesoLordo), If(ArticoloSito.IsLarghezzaNull, 0, ArticoloSito.Larghezza), If(ArticoloSito.IsAltezzaNull, 0, ArticoloSito.Altezza), If(ArticoloSito.IsProfonditàNull, 0, ArticoloSito.Profondità), If(ArticoloSito.IsDispoFisicaNull, 0, ArticoloSito.DispoFisica), If(ArticoloSito.IsDispoVirtualeNull, 0, ArticoloSito.DispoVirtuale), If(ArticoloSito.IsCodcatNull, Nothing, ArticoloSito.Codcat), If(ArticoloSito.IsMarcaNull, Nothing, If(Q_ProduttoriTableAdapterTemp.Conta(ArticoloSito.Marca).Value > 0, ArticoloSito.Marca, Nothing)), ArticoloSito.Pubblica, ArticoloSito.Vetrina, If(ArticoloSito.IsPrezzoPromoNull, New Double?, ArticoloSito.PrezzoPromo), (Not ArticoloSito.IsEC_PreorderNull AndAlso ArticoloSito.EC_Preorder), If(ArticoloSito.IsEC_PreorderDataNull, New Date?, ArticoloSito.EC_PreorderData), (Not ArticoloSito.IsEC_EscludiDaFeedNull AndAlso ArticoloSito.EC_EscludiDaFeed), (Not ArticoloSito.IsEC_SpedFissaNull AndAlso ArticoloSito.EC_SpedFissa), If(ArticoloSito.IsEC_SpedSpeseNull, New Double?, ArticoloSito.EC_SpedSpese), If(ArticoloSito.IsDataCreazioneNull, New Date?, ArticoloSito.DataCreazione), If(ArticoloSito.IsTempoApprNull, New Short?, CShort(ArticoloSito.TempoAppr)))
			Counter += 1
		Next
		din_ArticoliTableAdapter.Connection.Close()
		Q_ProduttoriTableAdapterTemp.Connection.Close()
		Q_ProduttoriTableAdapterTemp.Dispose()
		Finish(step3ProgressBar)

		Dim AnagraficaTableAdapter As New WelsavioProDataSetTableAdapters.AnagraficaTableAdapter
		AnagraficaTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		Dim din_AnagraficaTableAdapter As New ImportDataSetTableAdapters.din_AnagraficaTableAdapter
		din_AnagraficaTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		din_AnagraficaTableAdapter.Connection.Open()
		din_AnagraficaTableAdapter.EliminaTutto()
		' Only the customer rows from GetDataByTipo(0) are exported. Type 0 is the same value used
		' later when looking up and creating customers from the site.
		Dim oDB_Anagrafica As WelsavioProDataSet.AnagraficaDataTable = AnagraficaTableAdapter.GetDataByTipo(0)
		For Each Anag As WelsavioProDataSet.AnagraficaRow In oDB_Anagrafica
			' A missing CodAnag is written as "ERRORE" and a missing name becomes "Cliente " plus
			' the code. Email passes through Tronca(50), and a null payment falls back to the
			' default payment id read earlier.
			din_AnagraficaTableAdapter.Insert(Anag.Id_anag, If(Anag.IsCodAnagNull, "ERRORE", Anag.CodAnag), Anag.Tipo, If(Anag.IsRagione_socialeNull, "Cliente " & Anag.CodAnag, Anag.Ragione_sociale), If(Anag.IsRag2Null, Nothing, Anag.Rag2), If(Anag.IsIndirizzoNull, Nothing, Anag.Indirizzo), If(Anag.IsCAPNull, Nothing, Anag.CAP), If(Anag.IsLocalitàNull, Nothing, Anag.Località), If(Anag.IsProvinciaNull, Nothing, Anag.Provincia), If(Anag.IsPartitaIVANull, Nothing, Anag.PartitaIVA), If(Anag.IsCodice_FiscaleNull, Nothing, Anag.Codice_Fiscale), If(Anag.IsNumeroTelefonoNull, Nothing, Anag.NumeroTelefono), If(Anag.IsNumeroFaxNull, Nothing, Anag.NumeroFax), If(Anag.IsCellNull, Nothing, Anag.Cell), If(Anag.IsInternetNull, Nothing, Anag.Internet), If(Anag.IsEmailNull, Nothing, Anag.Email.Tronca(50)), If(Anag.IsId_pagamentoNull, IdPagamento_Predefinito, Anag.Id_pagamento), If(Anag.IsCod_ivaNull, Nothing, Anag.Cod_iva), If(Anag.IsNotaNull, Nothing, Anag.Nota), If(Anag.IsListinoNull, Nothing, Anag.Listino), "0", "0", If(Anag.IsCodagNull, Nothing, Anag.Codag))
		Next
		din_AnagraficaTableAdapter.Connection.Close()
		oDB_Anagrafica.Dispose()
		din_AnagraficaTableAdapter.Dispose()
		AnagraficaTableAdapter.Dispose()

		Dim Q_Anagrafica_ListiniTableAdapter As New WelsavioProDataSetTableAdapters.Q_Anagrafica_ListiniTableAdapter
		Q_Anagrafica_ListiniTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		Dim din_Listini_ArticoliTableAdapter As New ImportDataSetTableAdapters.din_Listini_ArticoliTableAdapter
		din_Listini_ArticoliTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		din_Listini_ArticoliTableAdapter.Connection.Open()
		din_Listini_ArticoliTableAdapter.EliminaTutto()
		Dim oDB_Listini_Articoli As WelsavioProDataSet.Q_Anagrafica_ListiniDataTable = Q_Anagrafica_ListiniTableAdapter.GetData
		For Each ListinoArticolo As WelsavioProDataSet.Q_Anagrafica_ListiniRow In oDB_Listini_Articoli
			' Missing values become 0, except QtaMin, which becomes 0.001. The unit is always
			' "PZ", and the four discounts are combined by Util.FormattaFormulaSconti as for
			' articles.
			din_Listini_ArticoliTableAdapter.Insert(ListinoArticolo.ID_LISTINO, ListinoArticolo.Listino, ListinoArticolo.CodArt, If(ListinoArticolo.IsId_anagNull, 0, ListinoArticolo.Id_anag), If(ListinoArticolo.IsPrezzoNull, 0, ListinoArticolo.Prezzo), Util.FormattaFormulaSconti(If(ListinoArticolo.IsSconto1Null, 0, ListinoArticolo.Sconto1), If(ListinoArticolo.IsSconto2Null, CSng(0), ListinoArticolo.Sconto2), If(ListinoArticolo.IsSconto3Null, 0, ListinoArticolo.Sconto3), If(ListinoArticolo.IsSconto4Null, 0, ListinoArticolo.Sconto4), True), If(ListinoArticolo.IsQtaMinNull, 0.001, ListinoArticolo.QtaMin), If(ListinoArticolo.IsQtaMaxNull, 0, ListinoArticolo.QtaMax), "PZ")
		Next
		din_Listini_ArticoliTableAdapter.Connection.Close()
		oDB_Listini_Articoli.Dispose()
		din_Listini_ArticoliTableAdapter.Dispose()
		Q_Anagrafica_ListiniTableAdapter.Dispose()

		Dim MarcheTableAdapter As New WelsavioProDataSetTableAdapters.MarcheTableAdapter
		Dim ModelliTableAdapter As New WelsavioProDataSetTableAdapters.ModelliTableAdapter
		Dim Modelli_ArticoliTableAdapter As New WelsavioProDataSetTableAdapters.Modelli_ArticoliTableAdapter
		Dim ros_MarcheTableAdapter As New ImportDataSetTableAdapters.ros_MarcheTableAdapter
		Dim ros_ModelliTableAdapter As New ImportDataSetTableAdapters.ros_ModelliTableAdapter
		Dim ros_Modelli_ArticoliTableAdapter As New ImportDataSetTableAdapters.ros_Modelli_ArticoliTableAdapter
		MarcheTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		ModelliTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		Modelli_ArticoliTableAdapter.Connection.ConnectionString = Profile.ConnectionString
		ros_MarcheTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		ros_ModelliTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		ros_Modelli_ArticoliTableAdapter.Connection.ConnectionString = Profile.ImportDBConnectionString
		ros_MarcheTableAdapter.Connection.Open()
		' The empty Catch swallows any error while copying brands, so the run goes on to models.
		' Finally still closes the connection whether or not the copy succeeded.
		Try
			ros_MarcheTableAdapter.EliminaTutto()
			Dim MarchePortae As WelsavioProDataSet.MarcheDataTable = MarcheTableAdapter.GetData
			For Each Marca As WelsavioProDataSet.MarcheRow In MarchePortae
				ros_MarcheTableAdapter.Insert(Marca.IdMarca, If(Marca.IsMarcaNull, "Marca " & Marca.IdMarca.ToString, Marca.Marca))
			Next
			MarchePortae.Dispose()
		Catch
		Finally
			ros_MarcheTableAdapter.Connection.Close()
		End Try
		ros_ModelliTableAdapter.Connection.Open()
		Try
			ros_ModelliTableAdapter.EliminaTutto()
			' GetData_RI supplies the models. A failure anywhere in this block is swallowed in the
			' same way as for brands.
			Dim ModelliPortati As WelsavioProDataSet.ModelliDataTable = ModelliTableAdapter.GetData_RI
			For Each Modello As WelsavioProDataSet.ModelliRow In ModelliPortati
				ros_ModelliTableAdapter.Insert(Modello.IdModello, Modello.Marca, If(Modello.IsModelloNull, "Modello " & Modello.IdModello.ToString, Modello.Modello))
			Next
			ModelliPortati.Dispose()
		Catch
		Finally
			ros_ModelliTableAdapter.Connection.Close()
		End Try
		ros_Modelli_ArticoliTableAdapter.Connection.Open()
		Try
			ros_Modelli_ArticoliTableAdapter.EliminaTutto()
			Dim ModelliArticoliPortati As WelsavioProDataSet.Modelli_ArticoliDataTable = Modelli_ArticoliTableAdapter.GetData_RI
			For Each ModelliArticoli As WelsavioProDataSet.Modelli_ArticoliRow In ModelliArticoliPortati
				' Each link is inserted in its own Try, so one failing row is skipped and the rest
				' of the links are still copied.
				Try
					ros_Modelli_ArticoliTableAdapter.Insert(ModelliArticoli.IdModello, ModelliArticoli.Codart)
				Catch
					'Errore: provavo a scrivere informazioni di un articolo che poi è stato eliminato. Non rilevante
				End Try
			Next
			ModelliArticoliPortati.Dispose()
		Catch
		Finally
			ros_Modelli_ArticoliTableAdapter.Connection.Close()
		End Try
		MarcheTableAdapter.Dispose()
		ModelliTableAdapter.Dispose()
		Modelli_ArticoliTableAdapter.Dispose()
		ros_MarcheTableAdapter.Dispose()
		ros_ModelliTableAdapter.Dispose()
		ros_Modelli_ArticoliTableAdapter.Dispose()

		UpdateMinimum(step4ProgressBar, 0)
		' The FTPS steps use fixed values 50, 75 and 100 on a scale of 100, so this bar only shows
		' connect, change directory and ready.
		UpdateMaximum(step4ProgressBar, 100)
		Dim ftps As New AlexPilotti.FTPS.Client.FTPSClient
		UpdateProgress(step4ProgressBar, 50)
		Dim Credenziali As New System.Net.NetworkCredential(Current.Profile.FtpUserName, Current.Profile.FtpPassword)
		' ControlAndDataChannelsRequired makes the connection require encryption on both the
		' command channel and the file transfers. The same credentials object is reused for the
		' two later connections.
		ftps.Connect(Current.Profile.FtpServer, Current.Profile.FtpPort, Credenziali, AlexPilotti.FTPS.Client.ESSLSupportMode.ControlAndDataChannelsRequired, Nothing, Nothing, 0, 0, 0, Nothing)
		Try
			UpdateProgress(step4ProgressBar, 75)
			ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath)
			UpdateProgress(step4ProgressBar, 100)

			UpdateMinimum(step5ProgressBar, 0)
			UpdateMaximum(step5ProgressBar, 1)
			' A leading slash is added when missing, so the change is always absolute. For
			' example, "www" and "/www" both lead to "/www/App_Data".
			If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
				ftps.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/App_Data")
			Else
				ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/App_Data")
			End If
			ftps.SetTransferMode(AlexPilotti.FTPS.Common.ETransferMode.Binary)
			' The import database keeps its local file name on the server, in the App_Data folder
			' just entered.
			ftps.PutFile(Profile.ImportDBPath, IO.Path.GetFileName(Profile.ImportDBPath))
			UpdateProgress(step5ProgressBar, 1)

			Dim ArticoliTableAdapter As New WelsavioProDataSetTableAdapters.ArticoliTableAdapter
			ArticoliTableAdapter.Connection.ConnectionString = Profile.ConnectionString
			ArticoliTableAdapter.Connection.Open()
			Try
				' Only articles flagged as having modified images are processed. The flag is
				' cleared per article below, and only when all of its uploads succeed.
				Dim ArticoliCaricati As WelsavioProDataSet.ArticoliDataTable = ArticoliTableAdapter.GetData_ImmaginiModificate()
				UpdateMinimum(step6ProgressBar, 0)
				UpdateMaximum(step6ProgressBar, ArticoliCaricati.Count)
				ftps.SetTransferMode(AlexPilotti.FTPS.Common.ETransferMode.Binary)
				Counter = 0
				For Each ArticoloCaricato As WelsavioProDataSet.ArticoliRow In ArticoliCaricati
					UpdateProgress(step6ProgressBar, Counter)
					Dim PercorsoFileImmagine As String
					Dim NCartella As String
					Dim vCartelle() As String
					Dim Indice As Integer
					' Image indexes run from 0 to IndiceMassimoImmagine inclusive. For each index
					' the small, medium and large files are tried in that order.
					Dim IndiceMassimo As Integer = SyncUtil.IndiceMassimoImmagine(ArticoloCaricato.Codart)
					Dim ErroreImmagini As Boolean = False
					For Indice = 0 To IndiceMassimo
						PercorsoFileImmagine = SyncUtil.PercorsoImmagineArticolo(ArticoloCaricato.Codart, SyncUtil.TipoImmagini.Piccole, Indice)
						' Before every upload the current directory is reset to the images root,
						' because the walk below leaves the session inside the previous file's
						' subfolder. Backslashes in FtpImagesRelativePath are turned into forward
						' slashes for the server.
						If IO.File.Exists(PercorsoFileImmagine) Then
							If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
								ftps.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
							Else
								ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
							End If
							' The relative folder is taken after the BasePath\Images prefix and
							' its separator. For example, "C:\B\Images\a\b\x.jpg" becomes
							' "a\b\x.jpg", then directory "a\b", then "a/b". Each segment is
							' entered, or created first if entering it throws.
							NCartella = IO.Path.GetDirectoryName(PercorsoFileImmagine.Substring(IO.Path.Combine(Current.Profile.BasePath, "Images").Length + 1)).Replace("\", "/")
							If Not String.IsNullOrEmpty(NCartella) Then
								vCartelle = NCartella.Split("/"c)
								For j = 0 To vCartelle.Length - 1
									Try
										ftps.SetCurrentDirectory(vCartelle(j))
									Catch ex As Exception
										ftps.MakeDir(vCartelle(j))
										ftps.SetCurrentDirectory(vCartelle(j))
									End Try
								Next
							End If
							Try
								ftps.PutFile(PercorsoFileImmagine, IO.Path.GetFileName(PercorsoFileImmagine))
							Catch ex As Exception
								' A failed upload is reported and the loop goes on with the next
								' file. ErroreImmagini keeps the article's flag set so its images
								' are tried again on the next run.
								System.Windows.MessageBox.Show(ex.Message, "Errore pubblicazione " & PercorsoFileImmagine, System.Windows.MessageBoxButton.OK, System.Windows.MessageBoxImage.Exclamation)
								ErroreImmagini = True
							End Try
						Else
							' When the file is missing, the session is still moved back to the
							' images root so the next size starts from a known directory.
							If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
								ftps.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
							Else
								ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
							End If
						End If

						PercorsoFileImmagine = SyncUtil.PercorsoImmagineArticolo(ArticoloCaricato.Codart, SyncUtil.TipoImmagini.Medie, Indice)
						If IO.File.Exists(PercorsoFileImmagine) Then
							If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
								ftps.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
							Else
								ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
							End If
							NCartella = IO.Path.GetDirectoryName(PercorsoFileImmagine.Substring(IO.Path.Combine(Current.Profile.BasePath, "Images").Length + 1)).Replace("\", "/")
							If Not String.IsNullOrEmpty(NCartella) Then
								vCartelle = NCartella.Split("/"c)
								For j = 0 To vCartelle.Length - 1
									Try
										ftps.SetCurrentDirectory(vCartelle(j))
									Catch ex As Exception
										ftps.MakeDir(vCartelle(j))
										ftps.SetCurrentDirectory(vCartelle(j))
									End Try
								Next
							End If
							Try
								ftps.PutFile(PercorsoFileImmagine, IO.Path.GetFileName(PercorsoFileImmagine))
							Catch ex As Exception
								System.Windows.MessageBox.Show(ex.Message, "Errore pubblicazione " & PercorsoFileImmagine, System.Windows.MessageBoxButton.OK, System.Windows.MessageBoxImage.Exclamation)
								ErroreImmagini = True
							End Try
						End If

						PercorsoFileImmagine = SyncUtil.PercorsoImmagineArticolo(ArticoloCaricato.Codart, SyncUtil.TipoImmagini.Grandi, Indice)
						If IO.File.Exists(PercorsoFileImmagine) Then
							If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
								ftps.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
							Else
								ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
							End If
							NCartella = IO.Path.GetDirectoryName(PercorsoFileImmagine.Substring(IO.Path.Combine(Current.Profile.BasePath, "Images").Length + 1)).Replace("\", "/")
							If Not String.IsNullOrEmpty(NCartella) Then
								vCartelle = NCartella.Split("/"c)
								For j = 0 To vCartelle.Length - 1
									Try
										ftps.SetCurrentDirectory(vCartelle(j))
									Catch ex As Exception
										ftps.MakeDir(vCartelle(j))
										ftps.SetCurrentDirectory(vCartelle(j))
									End Try
								Next
							End If
							Try
								ftps.PutFile(PercorsoFileImmagine, IO.Path.GetFileName(PercorsoFileImmagine))
							Catch ex As Exception
								System.Windows.MessageBox.Show(ex.Message, "Errore pubblicazione " & PercorsoFileImmagine, System.Windows.MessageBoxButton.OK, System.Windows.MessageBoxImage.Exclamation)
								ErroreImmagini = True
							End Try
						End If
					Next
					' The flag is cleared only when every existing file for every index uploaded
					' without error. A single failure leaves the article queued for the next run.
					If Not ErroreImmagini Then ArticoliTableAdapter.ImpostaAggiornamentoImmagini(False, ArticoloCaricato.Codart)
					Counter += 1
				Next
				ArticoliCaricati.Dispose()
			Finally
				ArticoliTableAdapter.Connection.Close()
			End Try
			ArticoliTableAdapter.Dispose()
			Finish(step6ProgressBar)
		Finally
			' The Finally closes the FTPS session even when an upload or database step throws. The
			' exception itself still ends the run.
			ftps.Close()
		End Try

		' Step 7 is marked complete before the web service calls. Those calls have no progress of
		' their own.
		Finish(step7ProgressBar)

		Dim SiteURL As String = Profile.SiteURL
		' A trailing slash is added only when missing, so a site URL with or without one yields
		' the same SyncService.asmx endpoint.
		If Not SiteURL.EndsWith("/") Then SiteURL = SiteURL & "/"
		SiteURL = SiteURL & "SyncService.asmx"

		Dim Service As New SyncServiceReference.SyncServiceSoapClient
		Service.Endpoint.Address = New System.ServiceModel.EndpointAddress(SiteURL)
		' Send and receive timeouts are raised to 15 minutes because each service call can run a
		' full import or export on the site before it answers.
		Service.Endpoint.Binding.ReceiveTimeout = New TimeSpan(0, 15, 0)
		Service.Endpoint.Binding.SendTimeout = New TimeSpan(0, 15, 0)
		Dim SER As SyncServiceReference.SyncResult
		SER = Service.Importa(Profile.SiteAdmin, Profile.SiteAdminPwd)
		' A failed import throws before the checksums are saved. The next run therefore still sees
		' the same articles as new or changed and sends them again.
		If SER.Status = False Then Throw New System.ApplicationException(SER.FailureReason)
		ChecksumsTableAdapter.Connection.Open()
		' This single Update writes every checksum insert, change and delete gathered in steps 1
		' and 2. It runs only after the site has confirmed the import.
		ChecksumsTableAdapter.Update(SyncDB.Checksums)
		ChecksumsTableAdapter.Connection.Close()

		SER = Service.Esporta(Profile.SiteAdmin, Profile.SiteAdminPwd)
		If SER.Status = False Then Throw New System.ApplicationException(SER.FailureReason)
		ftps = New AlexPilotti.FTPS.Client.FTPSClient
		ftps.Connect(Current.Profile.FtpServer, Current.Profile.FtpPort, Credenziali, AlexPilotti.FTPS.Client.ESSLSupportMode.ControlAndDataChannelsRequired, Nothing, Nothing, 0, 0, 0, Nothing)
		ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath)
		If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
			ftps.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/App_Data")
		Else
			ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/App_Data")
		End If
		ftps.SetTransferMode(AlexPilotti.FTPS.Common.ETransferMode.Binary)
		' Any local copy is deleted before the download, so GetFile writes the database the site
		' has just produced.
		If IO.File.Exists(Profile.ExportDBPath) Then IO.File.Delete(Profile.ExportDBPath)
		ftps.GetFile(IO.Path.GetFileName(Profile.ExportDBPath), Profile.ExportDBPath)
		ftps.Close()

		'STEP 7: CONVERTO I NUOVI CLIENTI NELLE TABELLE DI APPOGGIO. LE TABELLE DI APPOGGIO PER NUOVI CLIENTI E NUOVI ORDINI, ATTENZIONE: UNA VOLTA CHE I CLIENTI SONO STATI IMPORTATI SONO "CLIENTI WELSAVIO" COME TUTTI GLI ALTRI, QUINDI NON TERRANNO TRACCIA DELLA LORO ORIGINE E POTRANNO ESSERE INDISTINTAMENTE VISIBILI/MODIFICABILI DA WELSAVIO
		Dim din_AnagraficaTableAdapterTemp As New ExportDataSetTableAdapters.din_AnagraficaTableAdapter
		' From here on, three sources take part: the export database read from the site, the local
		' database where records are created, and the Import_Nuovi database, which stores the
		' pairs of site id and new local id that are uploaded at the end.
		Dim din_Anagrafica_SpedizioniTableAdapterTemp As New ExportDataSetTableAdapters.din_Anagrafica_SpedizioniTableAdapter
		Dim AnagraficaTableAdapterTemp As New WelsavioProDataSetTableAdapters.AnagraficaTableAdapter
		Dim Anagrafica_SpedizioniTableAdapterTemp As New WelsavioProDataSetTableAdapters.Anagrafica_SpedizioniTableAdapter
		din_AnagraficaTableAdapterTemp.Connection.ConnectionString = Profile.ExportDBConnectionString
		din_Anagrafica_SpedizioniTableAdapterTemp.Connection.ConnectionString = Profile.ExportDBConnectionString
		AnagraficaTableAdapterTemp.Connection.ConnectionString = Profile.ConnectionString
		Anagrafica_SpedizioniTableAdapterTemp.Connection.ConnectionString = Profile.ConnectionString
		Dim din_Anagrafica_NuoviTableAdapter As New Import_NuoviDataSetTableAdapters.din_Anagrafica_NuoviTableAdapter
		din_Anagrafica_NuoviTableAdapter.Connection.ConnectionString = Profile.Import_NuoviDBConnectionString
		Dim din_Anagrafica_Spedizioni_NuoviTableAdapter As New Import_NuoviDataSetTableAdapters.din_Anagrafica_Spedizioni_NuoviTableAdapter
		din_Anagrafica_Spedizioni_NuoviTableAdapter.Connection.ConnectionString = Profile.Import_NuoviDBConnectionString
		din_Anagrafica_NuoviTableAdapter.Connection.Open()
		din_Anagrafica_Spedizioni_NuoviTableAdapter.Connection.Open()
		Anagrafica_SpedizioniTableAdapterTemp.Connection.Open()
		din_Anagrafica_NuoviTableAdapter.EliminaTutto()
		din_Anagrafica_Spedizioni_NuoviTableAdapter.EliminaTutto()
		Dim din_AnagraficaDT As ExportDataSet.din_AnagraficaDataTable = din_AnagraficaTableAdapterTemp.GetData
		For Each Anagrafica As ExportDataSet.din_AnagraficaRow In din_AnagraficaDT
			' Only customers without an IdAnag are handled in this loop. Customers that already
			' carry a local id are not created again.
			If Anagrafica.IsIdAnagNull Then
				AnagraficaTableAdapterTemp.Connection.Open()
				If Not Anagrafica.IsCodAnagNull AndAlso Not String.IsNullOrEmpty(Anagrafica.CodAnag) Then
					AnagraficaTableAdapterTemp.Connection.Close()
					' A code typed on the site is looked up among type 0 customers. When found,
					' only a mapping with the existing id and its price list is stored and no
					' customer is created. When not found, the user is warned and the customer is
					' skipped.
					Dim ResId_anag As Integer? = AnagraficaTableAdapterTemp.TrovaId_anag(0, Anagrafica.CodAnag)
					If ResId_anag.HasValue Then
						Dim Listino As String = AnagraficaTableAdapterTemp.TrovaListino(0, Anagrafica.CodAnag)
						din_Anagrafica_NuoviTableAdapter.Insert(Anagrafica.UserId, ResId_anag, Anagrafica.CodAnag, 0, Listino)
					Else
						System.Windows.MessageBox.Show("All'utente " & Anagrafica.RagioneSociale & " è stato collegato manualmente il codice " & Anagrafica.CodAnag & " nel sito ma in Welsavio non esiste alcun cliente con questo codice. Correggere l'associazione nel sito prima di ritentare la sincronizzazione o cancellare il codice nel sito in modo che venga importato come nuovo cliente.", "Associazione cliente Welsavio non valida", MessageBoxButton.OK, MessageBoxImage.Exclamation)
					End If
				Else
					Dim CodAnag As String = AnagraficaTableAdapterTemp.NuovoCodAnag(0)
					' When LunghezzaCodAnag returns Nothing, a length of 6 is used, and a longer
					' generated code keeps only its last characters. For example, "0001234" with
					' length 6 becomes "001234".
					Dim Lunghezza As Integer = If(AnagraficaTableAdapterTemp.LunghezzaCodAnag, 6)
					If CodAnag.Length > Lunghezza Then CodAnag = CodAnag.Substring(CodAnag.Length - Lunghezza)
					' The address is cut to its first 35 characters before the insert. Empty tax
					' and VAT numbers are stored as Nothing instead of empty strings.
					If Not Anagrafica.IsIndirizzoNull AndAlso Anagrafica.Indirizzo.Length > 35 Then Anagrafica.Indirizzo = Anagrafica.Indirizzo.Substring(0, 35)
					' A type 0 customer is created from the site data. Currency "EURO", country
					' "IT" and today's date are fixed, and every column the site does not supply
					' is Nothing, 0 or False.
					AnagraficaTableAdapterTemp.Insert(CodAnag, 0, Anagrafica.RagioneSociale, If(Anagrafica.IsRag2Null, Nothing, Anagrafica.Rag2), If(Anagrafica.IsIndirizzoNull, Nothing, Anagrafica.Indirizzo), If(Anagrafica.IsCAPNull, Nothing, Anagrafica.CAP), If(Anagrafica.IsLocalitàNull, Nothing, Anagrafica.Località), If(Anagrafica.IsProvinciaNull, Nothing, Anagrafica.Provincia), If(Anagrafica.IsPartitaIVANull, Nothing, If(Anagrafica.PartitaIVA.Length = 0, Nothing, Anagrafica.PartitaIVA)), If(Anagrafica.IsCodiceFiscaleNull, Nothing, If(Anagrafica.CodiceFiscale.Length = 0, Nothing, Anagrafica.CodiceFiscale)), If(Anagrafica.IsNumeroTelefonoNull, Nothing, Anagrafica.NumeroTelefono), If(Anagrafica.IsNumeroFaxNull, Nothing, Anagrafica.NumeroFax), If(Anagrafica.IsCellNull, Nothing, Anagrafica.Cell), If(Anagrafica.IsInternetNull, Nothing, Anagrafica.Internet), Nothing, If(Anagrafica.IsCodPagNull, Nothing, Anagrafica.CodPag), If(Anagrafica.IsCodIvaNull, Nothing, Anagrafica.CodIva), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, Nothing, 0, 0, 0, 0, If(Anagrafica.IsNotaNull, Nothing, Anagrafica.Nota), Nothing, Nothing, Nothing, Nothing, Nothing, "EURO", Nothing, Nothing, Nothing, Nothing, Nothing, "IT", False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "0", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, False, If(Anagrafica.IsCodListinoNull, Nothing, Anagrafica.CodListino), 0, 0, Nothing, Nothing, If(Anagrafica.IsEmailNull, Nothing, Anagrafica.Email), 0, Nothing, 0, 0, 0, DateTime.Today, 0, Nothing, 0, 0, Nothing, Nothing, 0, 0, 0, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, Nothing)
					' UltimoID is read right after the Insert and before the connection is closed.
					' Its value becomes the local id for the mapping row and for this customer's
					' destinations.
					Dim NewId_anag As Integer = CInt(AnagraficaTableAdapterTemp.UltimoID)
					AnagraficaTableAdapterTemp.Connection.Close()
					din_Anagrafica_NuoviTableAdapter.Insert(Anagrafica.UserId, NewId_anag, CodAnag, 0, If(Anagrafica.IsCodListinoNull, Nothing, Anagrafica.CodListino))
					Dim din_Anagrafica_SpedizioniDT As ExportDataSet.din_Anagrafica_SpedizioniDataTable = din_Anagrafica_SpedizioniTableAdapterTemp.GetDataByUserId(Anagrafica.UserId)
					For Each Sped In din_Anagrafica_SpedizioniDT
						' Every destination of the new customer, matched by UserId, is created
						' with code "01". A missing name becomes "Destinazione ". The site id and
						' new id of each destination are stored as a pair for the final
						' association.
						Anagrafica_SpedizioniTableAdapterTemp.Insert(NewId_anag, "01", If(Sped.IsRagioneSocialeNull, "Destinazione ", Sped.RagioneSociale), If(Sped.IsIndirizzoNull, Nothing, Sped.Indirizzo), If(Sped.IsCAPNull, Nothing, Sped.CAP), If(Sped.IsLocalitàNull, Nothing, Sped.Località), If(Sped.IsProvinciaNull, Nothing, Sped.Provincia), If(Sped.IsNumeroTelefonoNull, Nothing, Sped.NumeroTelefono), If(Sped.IsNumeroFaxNull, Nothing, Sped.NumeroFax), (Not Sped.IsPredefinitoNull AndAlso Sped.Predefinito), False, Nothing, Nothing, If(Sped.IsCodNazioneNull, Nothing, Sped.CodNazione), If(Sped.IsEmailNull, Nothing, Sped.Email), Nothing, If(Sped.IsPartitaIVANull, Nothing, Sped.PartitaIVA), Nothing, Nothing)
						Dim NewIdSped As Integer = CInt(Anagrafica_SpedizioniTableAdapterTemp.UltimoID)
						din_Anagrafica_Spedizioni_NuoviTableAdapter.Insert(Sped.IdAnagSped, NewIdSped, "01")
					Next
				End If
			End If
		Next
		din_AnagraficaDT.Dispose()

		'STEP 8: CONVERTO I NUOVI ORDINI NELLE TABELLE DI APPOGGIO
		Dim NewDin_Anag_Sped As ExportDataSet.din_Anagrafica_SpedizioniDataTable = din_Anagrafica_SpedizioniTableAdapterTemp.GetData_ClientiEsistenti
		AnagraficaTableAdapterTemp.Connection.Open()
		For Each NuovaDinSped In NewDin_Anag_Sped
			Dim ResTrova As Integer? = AnagraficaTableAdapterTemp.ContaId_anag(NuovaDinSped.IdAnag)
			If ResTrova.Value > 0 Then
				Anagrafica_SpedizioniTableAdapterTemp.Insert(NuovaDinSped.IdAnag, "01", If(NuovaDinSped.IsRagioneSocialeNull, "Destinazione ", NuovaDinSped.RagioneSociale), If(NuovaDinSped.IsIndirizzoNull, Nothing, NuovaDinSped.Indirizzo), If(NuovaDinSped.IsCAPNull, Nothing, NuovaDinSped.CAP), If(NuovaDinSped.IsLocalitàNull, Nothing, NuovaDinSped.Località), If(NuovaDinSped.IsProvinciaNull, Nothing, NuovaDinSped.Provincia), If(NuovaDinSped.IsNumeroTelefonoNull, Nothing, NuovaDinSped.NumeroTelefono), If(NuovaDinSped.IsNumeroFaxNull, Nothing, NuovaDinSped.NumeroFax), (Not NuovaDinSped.IsPredefinitoNull AndAlso NuovaDinSped.Predefinito), False, Nothing, Nothing, If(NuovaDinSped.IsCodNazioneNull, Nothing, NuovaDinSped.CodNazione), If(NuovaDinSped.IsEmailNull, Nothing, NuovaDinSped.Email), Nothing, If(NuovaDinSped.IsPartitaIVANull, Nothing, NuovaDinSped.PartitaIVA), Nothing, Nothing)
				Dim NewIdSped As Integer = CInt(Anagrafica_SpedizioniTableAdapterTemp.UltimoID)
				din_Anagrafica_Spedizioni_NuoviTableAdapter.Insert(NuovaDinSped.IdAnagSped, NewIdSped, "01")
			End If
		Next
		AnagraficaTableAdapterTemp.Connection.Close()
		Anagrafica_SpedizioniTableAdapterTemp.Connection.Close()
		din_Anagrafica_Spedizioni_NuoviTableAdapter.Connection.Close()
		din_Anagrafica_NuoviTableAdapter.Connection.Close()
		din_AnagraficaTableAdapterTemp.Dispose()
		din_Anagrafica_SpedizioniTableAdapterTemp.Dispose()
		AnagraficaTableAdapterTemp.Dispose()
		Anagrafica_SpedizioniTableAdapterTemp.Dispose()
		din_Anagrafica_NuoviTableAdapter.Dispose()
		din_Anagrafica_Spedizioni_NuoviTableAdapter.Dispose()

		Dim din_OrdiniTableAdapterTemp As New ExportDataSetTableAdapters.din_OrdiniTableAdapter
		din_OrdiniTableAdapterTemp.Connection.ConnectionString = Profile.ExportDBConnectionString
		Dim din_Ordini_RigheTableAdapterTemp As New ExportDataSetTableAdapters.din_Ordini_RigheTableAdapter
		din_Ordini_RigheTableAdapterTemp.Connection.ConnectionString = Profile.ExportDBConnectionString
		Dim OrdiniTableAdapterTemp As New WelsavioProDataSetTableAdapters.OrdiniTableAdapter
		OrdiniTableAdapterTemp.Connection.ConnectionString = Profile.ConnectionString
		Dim Ordini_sottoTableAdapterTemp As New WelsavioProDataSetTableAdapters.Ordini_sottoTableAdapter
		Ordini_sottoTableAdapterTemp.Connection.ConnectionString = Profile.ConnectionString
		Dim din_Ordini_NuoviTableAdapter As New Import_NuoviDataSetTableAdapters.din_Ordini_NuoviTableAdapter
		din_Ordini_NuoviTableAdapter.Connection.ConnectionString = Profile.Import_NuoviDBConnectionString
		Dim din_Ordini_Righe_NuoviTableAdapter As New Import_NuoviDataSetTableAdapters.din_Ordini_Righe_NuoviTableAdapter
		din_Ordini_Righe_NuoviTableAdapter.Connection.ConnectionString = Profile.Import_NuoviDBConnectionString
		din_Ordini_NuoviTableAdapter.Connection.Open()
		din_Ordini_Righe_NuoviTableAdapter.Connection.Open()
		din_Ordini_NuoviTableAdapter.EliminaTutto()
		din_Ordini_Righe_NuoviTableAdapter.EliminaTutto()
		' The local customer connection stays open for the whole order loop, because each order
		' first checks with ContaId_anag that its customer still exists.
		Dim din_Ordini As ExportDataSet.din_OrdiniDataTable = din_OrdiniTableAdapterTemp.GetData
		AnagraficaTableAdapterTemp.Connection.Open()
		For Each DinOrd In din_Ordini
			Dim Cerca As Integer? = AnagraficaTableAdapterTemp.ContaId_anag(DinOrd.IdAnag)
			If Cerca.Value > 0 Then
				OrdiniTableAdapterTemp.Connection.Open()
				' Fixed values fill what the site does not send: 255, "EURO", 1 and "CW". The
				' order's discount value is split into four discounts by Util.RicavaSconto with
				' indexes 1 to 4. Missing expense VAT codes default to "21" for payment and "22"
				' for transport.
				OrdiniTableAdapterTemp.Insert_Nuovi(DinOrd.Anno, DinOrd.NOrd, DinOrd.DataOrd, DinOrd.IdAnag, If(DinOrd.IsRagioneSocialeNull, Nothing, DinOrd.RagioneSociale), If(DinOrd.IsRag2Null, Nothing, DinOrd.Rag2), If(DinOrd.IsIndirizzoNull, Nothing, DinOrd.Indirizzo), If(DinOrd.IsCAPNull, Nothing, DinOrd.CAP), If(DinOrd.IsLocalitàNull, Nothing, DinOrd.Località), If(DinOrd.IsProvinciaNull, Nothing, DinOrd.Provincia), If(DinOrd.IsCodPagNull, Nothing, DinOrd.CodPag), 255, If(DinOrd.IsNoteNull, Nothing, DinOrd.Note), If(DinOrd.IsTotaleNull, 0, DinOrd.Totale), "EURO", 1, If(DinOrd.IsCodSpedNull, Nothing, DinOrd.CodSped), If(DinOrd.IsScontiNull, CDec(0), Util.RicavaSconto(DinOrd.Sconti, 1, True)), If(DinOrd.IsScontiNull, CDec(0), Util.RicavaSconto(DinOrd.Sconti, 2, True)), If(DinOrd.IsCodListinoNull, Nothing, DinOrd.CodListino), "CW", If(DinOrd.IsScontiNull, CDec(0), Util.RicavaSconto(DinOrd.Sconti, 3, True)), If(DinOrd.IsScontiNull, CDec(0), Util.RicavaSconto(DinOrd.Sconti, 4, True)), If(DinOrd.IsSpesePagNull, 0, CDec(DinOrd.SpesePag)), If(DinOrd.IsCodIvaSpesePagNull, "21", DinOrd.CodIvaSpesePag), If(DinOrd.IsSpeseTraspNull, 0, CDec(DinOrd.SpeseTrasp)), If(DinOrd.IsCodIvaSpeseTraspNull, "22", DinOrd.CodIvaSpeseTrasp), If(DinOrd.IsCodagNull, Nothing, DinOrd.Codag))	'Inserisce direttamente il totale del tabellare per i nuovi ordini per non dover mettere i risultati della vista sulla capacità del tableadapter
				Dim UltimoOrdNew As Integer = CInt(OrdiniTableAdapterTemp.UltimoID)
				OrdiniTableAdapterTemp.Connection.Close()
				' The pair of site order id and new local id is stored so the site can later link
				' its order to the local one.
				din_Ordini_NuoviTableAdapter.Insert(DinOrd.IdOrdine, UltimoOrdNew)
				Dim din_Ordini_RigheDT As ExportDataSet.din_Ordini_RigheDataTable = din_Ordini_RigheTableAdapterTemp.GetDataByIdOrdine(DinOrd.IdOrdine)
				For Each OrdRig As ExportDataSet.din_Ordini_RigheRow In din_Ordini_RigheDT
					Ordini_sottoTableAdapterTemp.Connection.Open()
					' Each line is inserted with the new order id and the order's price list. Its
					' discounts are split the same way as the order's, and missing VAT codes
					' default to "21". The new line id is recorded for each site line.
					Ordini_sottoTableAdapterTemp.Insert_Nuovi(If(OrdRig.IsNRigaNull, 0, OrdRig.NRiga), UltimoOrdNew, If(OrdRig.IsCodArtNull, Nothing, OrdRig.CodArt), If(OrdRig.IsDescrizioneNull, Nothing, OrdRig.Descrizione), If(OrdRig.IsQuantitàNull, CDec(0), CDec(OrdRig.Quantità)), If(OrdRig.IsPrezzoNull, 0, CDec(OrdRig.Prezzo)), If(OrdRig.IsCodIvaNull, "21", OrdRig.CodIva), If(OrdRig.IsScontiNull, CDec(0), Util.RicavaSconto(OrdRig.Sconti, 1, True)), If(OrdRig.IsScontiNull, CDec(0), Util.RicavaSconto(OrdRig.Sconti, 2, True)), If(OrdRig.IsTotRigaNull, CDec(0), CDec(OrdRig.TotRiga)), If(DinOrd.IsCodListinoNull, Nothing, DinOrd.CodListino), If(OrdRig.IsNoteDescrNull, Nothing, OrdRig.NoteDescr), If(OrdRig.IsUmNull, Nothing, OrdRig.Um), If(OrdRig.IsScontiNull, CDec(0), Util.RicavaSconto(OrdRig.Sconti, 3, True)), If(OrdRig.IsScontiNull, CDec(0), Util.RicavaSconto(OrdRig.Sconti, 4, True)))
					Dim UltimoOrdRigaNew As Integer = CInt(Ordini_sottoTableAdapterTemp.UltimoID)
					Ordini_sottoTableAdapterTemp.Connection.Close()
					din_Ordini_Righe_NuoviTableAdapter.Insert(OrdRig.IdRigaOrdine, UltimoOrdRigaNew)
				Next
			Else
				' The order and its lines are skipped, and after the warning the loop goes on with
				' the remaining orders.
				System.Windows.MessageBox.Show("L'ordine " & DinOrd.NOrd.ToString & " del sito non è stato importato in quanto il cliente " & DinOrd.RagioneSociale & " è stato eliminato da Welsavio o è assocato a un cliente inesistente. Correggere l'associazione prima di sincronizzare nuovamente. Tento di importare gli eventuali ordini rimanenti", "Ordine con cliente errato", System.Windows.MessageBoxButton.OK, System.Windows.MessageBoxImage.Exclamation)
			End If
		Next
		AnagraficaTableAdapterTemp.Connection.Close()
		din_Ordini_Righe_NuoviTableAdapter.Connection.Close()
		din_Ordini_NuoviTableAdapter.Connection.Close()
		din_Ordini.Dispose()
		din_Ordini_Righe_NuoviTableAdapter.Dispose()
		din_Ordini_NuoviTableAdapter.Dispose()
		din_Ordini_RigheTableAdapterTemp.Dispose()
		din_OrdiniTableAdapterTemp.Dispose()
		Ordini_sottoTableAdapterTemp.Dispose()
		OrdiniTableAdapterTemp.Dispose()

		ftps = New AlexPilotti.FTPS.Client.FTPSClient
		' The step 4 and step 5 bars are reused to show the second upload. Step 5 is set back to a
		' range of 0 to 1 before the transfer.
		UpdateProgress(step4ProgressBar, 50)
		ftps.Connect(Current.Profile.FtpServer, Current.Profile.FtpPort, Credenziali, AlexPilotti.FTPS.Client.ESSLSupportMode.ControlAndDataChannelsRequired, Nothing, Nothing, 0, 0, 0, Nothing)
		UpdateProgress(step4ProgressBar, 75)
		ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath)
		UpdateProgress(step4ProgressBar, 100)

		UpdateMinimum(step5ProgressBar, 0)
		UpdateMaximum(step5ProgressBar, 1)
		If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
			ftps.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/App_Data")
		Else
			ftps.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/App_Data")
		End If
		ftps.SetTransferMode(AlexPilotti.FTPS.Common.ETransferMode.Binary)
		' The mapping database goes to App_Data under its local file name, where the association
		' call below expects it.
		ftps.PutFile(Profile.Import_NuoviDBPath, IO.Path.GetFileName(Profile.Import_NuoviDBPath))
		ftps.Close()

		'A questo punto non resta che chiamare l'associazione delle anagrafiche
		SER = Service.AssociaAnagrafiche(Profile.SiteAdmin, Profile.SiteAdminPwd)
		' A failed association throws before the cleanup, so the local database files stay until
		' the start of the next run deletes them.
		If SER.Status = False Then Throw New System.ApplicationException(SER.FailureReason)

		ChecksumsTableAdapter.Dispose()
		DataIn.Dispose()
		ftps.Dispose()
		' The temporary databases are removed only here, once every stage has completed.
		If IO.File.Exists(Profile.ImportDBPath) Then IO.File.Delete(Profile.ImportDBPath)
		If IO.File.Exists(Profile.Import_NuoviDBPath) Then IO.File.Delete(Profile.Import_NuoviDBPath)
		If IO.File.Exists(Profile.ExportDBPath) Then IO.File.Delete(Profile.ExportDBPath)
	End Sub
	''' <summary>
	''' Each delegate matches one of the private methods below, so BeginInvoke can pass the progress
	''' bar and value to it on the UI thread.
	''' </summary>
	Private Delegate Sub UpdateMaximumDelegate(bar As ProgressBar, maximum As Double)
	Private Delegate Sub UpdateMimimumDelegate(bar As ProgressBar, mimimum As Double)
	Private Delegate Sub UpdateProgressDelegate(bar As ProgressBar, progress As Double)
	Private Delegate Sub FinishDelegate(bar As ProgressBar)
	''' <summary>
	''' Runs on the UI thread through the dispatcher. SetValue on the dependency property is the
	''' same as setting Value.
	''' </summary>
	Private Sub UpdateProgressMethod(bar As ProgressBar, progress As Double)
		bar.SetValue(ProgressBar.ValueProperty, progress)
	End Sub
	''' <summary>
	''' BeginInvoke queues the change and returns at once, so the worker never waits for the UI. The
	''' ProgressBar itself is only touched on the thread that owns it.
	''' </summary>
	Public Sub UpdateProgress(bar As ProgressBar, progress As Double) Implements IProgresContext.UpdateProgress
		Dim d As New UpdateProgressDelegate(AddressOf UpdateProgressMethod)
		Me.Dispatcher.BeginInvoke(d, Windows.Threading.DispatcherPriority.Background, bar, progress)
	End Sub
	Private Sub UpdateMaximumMethod(bar As ProgressBar, maximum As Double)
		bar.SetValue(ProgressBar.MaximumProperty, maximum)
	End Sub
	Private Sub UpdateMimimumMethod(bar As ProgressBar, mimimum As Double)
		bar.SetValue(ProgressBar.MinimumProperty, mimimum)
	End Sub
	Public Sub UpdateMaximum(bar As ProgressBar, maximum As Double) Implements IProgresContext.UpdateMaximum
		Dim d As New UpdateMaximumDelegate(AddressOf UpdateMaximumMethod)
		Me.Dispatcher.BeginInvoke(d, Windows.Threading.DispatcherPriority.Background, bar, maximum)
	End Sub
	Public Sub UpdateMinimum(bar As ProgressBar, mimimum As Double) Implements IProgresContext.UpdateMinimum
		Dim d As New UpdateMimimumDelegate(AddressOf UpdateMimimumMethod)
		Me.Dispatcher.BeginInvoke(d, Windows.Threading.DispatcherPriority.Background, bar, mimimum)
	End Sub
	Private Sub FinishMethod(bar As ProgressBar)
		' The maximum is read when this runs on the UI thread. Since calls of the same priority
		' are processed in the order queued, an UpdateMaximum issued before Finish has already
		' been applied by then.
		bar.SetValue(ProgressBar.ValueProperty, bar.GetValue(ProgressBar.MaximumProperty))
	End Sub
	Public Sub Finish(bar As ProgressBar) Implements IProgresContext.Finish
		Dim d As New FinishDelegate(AddressOf FinishMethod)
		Me.Dispatcher.BeginInvoke(d, Windows.Threading.DispatcherPriority.Background, bar)
	End Sub
	''' <summary>
	''' Returns False for every bar, so code that checks the context for cancellation always goes
	''' on.
	''' </summary>
	Public ReadOnly Property Canceled(bar As ProgressBar) As Boolean Implements IProgresContext.Canceled
		Get
			Return False
		End Get
	End Property
	Public ReadOnly Property Profile As SyncProfile Implements IProgresContext.Profile
		Get
			' Returns the shared current profile, the same one the Loaded handler passes to the
			' worker.
			Return Current.Profile
		End Get
	End Property
	Private Sub DinProSyncWindow_Loaded(sender As Object, e As RoutedEventArgs)
		' The worker starts as soon as the window has loaded, with the current profile as its
		' argument, so no user action is needed to begin.
		Worker.RunWorkerAsync(Current.Profile)
	End Sub
	Public Sub New()
		InitializeComponent()
		' The worker is created after InitializeComponent, and the WithEvents field wires the
		' handlers as it is assigned.
		Worker = New BackgroundWorker
		Worker.WorkerSupportsCancellation = True
		Worker.WorkerReportsProgress = True
	End Sub
	Private Sub Worker_DoWork(sender As Object, e As DoWorkEventArgs) Handles Worker.DoWork
		' e.Argument holds the profile given to RunWorkerAsync. The synchronisation uses this copy
		' of the reference rather than reading the shared profile again.
		Dim Profilo As SyncProfile = e.Argument
		Me.Sincronizza(Profilo)
	End Sub
	''' <summary>
	''' Runs on the UI thread once Sincronizza ends. Any exception it threw, including a failed
	''' service result, arrives in e.Error and is shown in full through ToString.
	''' </summary>
	Private Sub Worker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
		If e.Cancelled Then
			System.Windows.MessageBox.Show("L'operazione è stata annullata.", "Operazione annullata", System.Windows.MessageBoxButton.OK, System.Windows.MessageBoxImage.Exclamation)
		ElseIf Not (e.Error Is Nothing) Then
			System.Windows.MessageBox.Show(e.Error.ToString, "Si è verificato un errore", System.Windows.MessageBoxButton.OK, System.Windows.MessageBoxImage.Error)
		Else
			System.Windows.MessageBox.Show("Operazione completata con successo.", "Sincronizzato", System.Windows.MessageBoxButton.OK, System.Windows.MessageBoxImage.Asterisk)
		End If
	End Sub
	Private Sub DinProSyncWindow_Closing(sender As Object, e As CancelEventArgs)
		' Blocks closing while the worker runs, because the worker keeps database connections,
		' FTPS sessions and the window's progress bars in use until it finishes.
		If Worker.IsBusy Then
			System.Windows.MessageBox.Show("Attendere il completamento dell'operazione.", "Impossibile chiudere", System.Windows.MessageBoxButton.OK, System.Windows.MessageBoxImage.Exclamation)
			e.Cancel = True
		End If
	End Sub
End Class
