Imports System.IO
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Controls.Primitives
Imports System.Windows.Media.Imaging
Imports AlexPilotti.FTPS.Client
Imports AlexPilotti.FTPS.Common

Partial Public Class SyncWindow
    Implements IProgresContext

    ''' <summary>
    ''' Typed delegates matching the private UI-update methods below, so each public progress method
    ''' can hand its method and arguments to Dispatcher.BeginInvoke as one delegate object.
    ''' </summary>
    Private Delegate Sub FinishDelegate(bar As ProgressBar)
    Private Delegate Sub UpdateMimimumDelegate(bar As ProgressBar, mimimum As Double)
    Private Delegate Sub UpdateMaximumDelegate(bar As ProgressBar, maximum As Double)
    Private Delegate Sub UpdateProgressDelegate(bar As ProgressBar, progress As Double)

    ''' <summary>
    ''' Declared WithEvents so Worker_DoWork and Worker_RunWorkerCompleted can attach through their
    ''' Handles clauses; the instance itself is created in the constructor.
    ''' </summary>
    Private WithEvents Worker As BackgroundWorker = Nothing

    Private Sub closeButton_Click(sender As Object, e As RoutedEventArgs)
        Me.Close()
    End Sub

#Region "Metodi unici per diversi tipi"

    ''' <summary>
    ''' Returns a new code for an anagrafica record of the given type. It first asks the adapter for
    ''' a numeric proposal, and if that query throws for any reason it falls back to the general
    ''' proposal with a Nothing second argument. The first exception is swallowed, so the caller
    ''' cannot tell which path produced the code. If the fallback also throws, the exception
    ''' propagates to Sincronizza and ends the run.
    ''' </summary>
    Private Function NuovoCodAnag(ta As WelsavioEntDataSetTableAdapters.AnagraficaTableAdapter, tipo As Byte) As String
        Dim codanag As String = Nothing
        Try
            codanag = ta.ProponiCodiceNumerico(tipo)
        Catch ex As Exception
            codanag = ta.ProponiCodice(tipo, Nothing)
        End Try
        Return codanag
    End Function

#End Region

#Region "Sincronizzazione"

    ''' <summary>
    ''' Runs the whole synchronisation on the worker thread. It copies reference tables and changed
    ''' articles from the local database into a fresh import database, then uploads that database
    ''' and changed images over FTPS. It asks the site's web service to import and export, turns the
    ''' downloaded export database into new local anagrafica records, and uploads the new id mapping
    ''' before a final association call. Any exception leaves the method and reaches
    ''' Worker_RunWorkerCompleted as e.Error. Steps already done, such as uploads or local inserts,
    ''' are not undone. Inside this method Profile is the parameter, which hides the window's
    ''' Profile property.
    ''' </summary>
    Private Sub Sincronizza(Profile As SyncProfile)
        Dim StopTest As Boolean = False

        ' The three working database files are removed first, so no file left by an earlier or
        ' interrupted run is reused; the same deletion is repeated at the end of a successful run.
        If File.Exists(Profile.ImportDBPath) Then
            File.Delete(Profile.ImportDBPath)
        End If
        If File.Exists(Profile.Import_NuoviDBPath) Then
            File.Delete(Profile.Import_NuoviDBPath)
        End If
        If File.Exists(Profile.ExportDBPath) Then
            File.Delete(Profile.ExportDBPath)
        End If


        ' These calls run after the deletions, so they never find import files from a previous
        ' run; the import adapters below connect to the databases at these paths.
        SyncUtil.EnsureSyncDBExists()
        SyncUtil.EnsureImportDBExists()
        SyncUtil.EnsureImport_NuoviDBExists()

        ' Collects every article row that must be sent to the site in this run: new, changed, no
        ' longer in use, or deleted. Step 3 writes exactly these rows into the import database.
        Dim Din_ArticoliTableT As New WelsavioEntDataSet.Q_ArticoliDataTable
        ' Holds placeholder rows built for articles that still have a stored checksum but no
        ' longer exist locally.
        Dim Din_ArticoliDeletedTableT As New WelsavioEntDataSet.Q_ArticoliDataTable
        Dim Sito_ArticoliTableT As WelsavioEntDataSet.ArticoliDataTable = Nothing

        ' SyncDB.Checksums is the in-memory copy of stored checksums. Its pending additions,
        ' changes and deletions accumulate through the three article steps and are written back
        ' only by the single Update call after the site's import succeeds.
        Dim SyncDB As New SyncDBDataSet
        Dim ImportDB As New ImportDataSet
        Dim Import_NuoviDB As New Import_NuoviDataSet


        '--- Sincronizzazione tabelle di importazione

        ' Importazione Iva
        Dim Din_IvaTA As New WelsavioEntDataSetTableAdapters.IvaTableAdapter
        ' Each reference table follows the same pattern: the local adapter reads through
        ' Profile.ConnectionString, and the import-database table is emptied with EliminaTutto and
        ' refilled row by row. These tables therefore hold a full copy, not just changes.
        Din_IvaTA.Connection.ConnectionString = Profile.ConnectionString
        Dim Sito_IvaTA As New ImportDataSetTableAdapters.din_IVATableAdapter
        Sito_IvaTA.Connection.ConnectionString = Profile.ImportDBConnectionString
        Sito_IvaTA.Connection.Open()
        ' The import connection is opened explicitly, so the clear and every Insert in the loop
        ' reuse one open connection instead of the adapter opening and closing it per call.
        Sito_IvaTA.EliminaTutto()

        Dim Din_IvaTableT As WelsavioEntDataSet.IvaDataTable = Din_IvaTA.GetData()
        For Each din_ivaRow As WelsavioEntDataSet.IvaRow In Din_IvaTableT
            ' Nulls are replaced before the insert. A missing description becomes "Iva codice "
            ' plus the code, a missing rate becomes 0.0 and a missing type becomes 1. Each
            ' nullable flag counts as True only when it is non-null and set, so a row with
            ' Predefinito null is sent as False.
            Sito_IvaTA.Insert(din_ivaRow.CodIva, If(din_ivaRow.IsDescrizioneNull, "Iva codice " & din_ivaRow.CodIva, din_ivaRow.Descrizione), _
                       If(din_ivaRow.IsAliquotaNull, 0.0, din_ivaRow.Aliquota), _
                       If(din_ivaRow.IsTipoNull, 1, din_ivaRow.Tipo), not din_ivaRow.IsPredefinitoNull andalso din_ivaRow.Predefinito, _
                       not din_ivaRow.IsPlafondNull andalso din_ivaRow.Plafond, not din_ivaRow.IsIntraceeNull andalso din_ivaRow.Intracee, _
                       not din_ivaRow.IsEscludiNull andalso din_ivaRow.Escludi, not din_ivaRow.IsRCNull andalso din_ivaRow.RC, not din_ivaRow.IsOroNull andalso din_ivaRow.Oro)
        Next
        Sito_IvaTA.Connection.Close()
        ' Read after the loop and kept for step 3, where it fills in the VAT code of any article
        ' whose own Codiva is null.
        Dim CodIva_Predefinito As String = Din_IvaTA.CodIva_Predefinito

        Din_IvaTableT.Dispose()
        Sito_IvaTA.Dispose()
        Din_IvaTA.Dispose()

        ' -------------------------------- Importazione pagamenti ------------------------------

        Dim Din_PagamentiTA As New WelsavioEntDataSetTableAdapters.Q_PagamentiTableAdapter
        Din_PagamentiTA.Connection.ConnectionString = Profile.ConnectionString
        Dim Sito_PagamentiTA As New ImportDataSetTableAdapters.din_PagamentiTableAdapter
        Sito_PagamentiTA.Connection.ConnectionString = Profile.ImportDBConnectionString
        Sito_PagamentiTA.Connection.Open()
        Sito_PagamentiTA.EliminaTutto()

        Dim Din_PagamentiTableT As WelsavioEntDataSet.Q_PagamentiDataTable = Din_PagamentiTA.GetData()
        For Each din_pagamentoRow As WelsavioEntDataSet.Q_PagamentiRow In Din_PagamentiTableT
            ' FineMese, Tipo, Nscad, the six Scad values and Predefinito are read without null
            ' checks, so a null in any of them throws from the typed row and ends the run. A
            ' missing extra cost becomes 0, its missing VAT code Nothing, and a missing
            ' StatoPredOrd a Byte 0.
            Sito_PagamentiTA.Insert(din_pagamentoRow.CodPag,If(din_pagamentoRow.IsDescrizioneNull, "Pagamento " & din_pagamentoRow.CodPag, din_pagamentoRow.Descrizione),din_pagamentoRow.FineMese, _
                                    din_pagamentoRow.Tipo, din_pagamentoRow.Nscad, din_pagamentoRow.Scad1, din_pagamentoRow.Scad2, din_pagamentoRow.Scad3, din_pagamentoRow.Scad4, din_pagamentoRow.Scad5, din_pagamentoRow.Scad6, din_pagamentoRow.Predefinito, _
                                    If(din_pagamentoRow.IsCostoAggNull, 0, din_pagamentoRow.CostoAgg), If(din_pagamentoRow.IsCodIvaCostoAggNull, Nothing, din_pagamentoRow.CodIvaCostoAgg), If(din_pagamentoRow.IsStatoPredOrdNull, CType(0, Byte), din_pagamentoRow.StatoPredOrd))
        Next
        Sito_PagamentiTA.Connection.Close()
        ' Kept for the anagrafica records created later from the export database, which take this
        ' payment code when the site row has none.
        Dim CodPag_Predefinito As String = Din_PagamentiTA.CodPag_Predefinito

        Din_PagamentiTableT.Dispose()
        Sito_PagamentiTA.Dispose()
        Din_PagamentiTA.Dispose()

        ' Importazione listini
        Dim Din_ListiniTA As New WelsavioEntDataSetTableAdapters.ListiniTableAdapter
        Din_ListiniTA.Connection.ConnectionString = Profile.ConnectionString
        Dim Sito_ListiniTA As New ImportDataSetTableAdapters.din_ListiniTableAdapter
        Sito_ListiniTA.Connection.ConnectionString = Profile.ImportDBConnectionString
        Sito_ListiniTA.Connection.Open()
        Sito_ListiniTA.EliminaTutto()

        Dim Din_ListiniTableT As WelsavioEntDataSet.ListiniDataTable = Din_ListiniTA.GetData()
        For Each din_listinoRow As WelsavioEntDataSet.ListiniRow In Din_ListiniTableT
            ' A null start or end date is stored as Date.MinValue. The two Sistema calls after the
            ' loop run once over the whole table, after all rows are inserted and while the
            ' connection is still open.
            Sito_ListiniTA.Insert(din_listinoRow.CodListino, din_listinoRow.Descrizione, din_listinoRow.Anagrafica, If(din_listinoRow.IsDataInizioNull, Date.MinValue, din_listinoRow.DataInizio), If(din_listinoRow.IsDataFineNull, Date.MinValue, din_listinoRow.DataFine), din_listinoRow.Predefinito, din_listinoRow.ModScontiAnag)
        Next
        Sito_ListiniTA.SistemaDataInizio()
        Sito_ListiniTA.SistemaDataFine()
        Sito_ListiniTA.Connection.Close()

        Din_ListiniTableT.Dispose()
        Sito_ListiniTA.Dispose()
        Din_ListiniTA.Dispose()

        ' -------------------------------- Importazione categorie ------------------------------

        Dim Din_CategorieTA As New WelsavioEntDataSetTableAdapters.Q_CategorieTableAdapter
        Din_CategorieTA.Connection.ConnectionString = Profile.ConnectionString
        Dim Sito_CategorieTA As New ImportDataSetTableAdapters.din_CategorieTableAdapter
        Sito_CategorieTA.Connection.ConnectionString = Profile.ImportDBConnectionString
        Sito_CategorieTA.Connection.Open()
        Sito_CategorieTA.EliminaTutto()

        Dim Din_CategorieTableT As WelsavioEntDataSet.Q_CategorieDataTable = Din_CategorieTA.GetData()
        For Each din_categoriaRow As WelsavioEntDataSet.Q_CategorieRow In Din_CategorieTableT
            ' A missing description becomes "Categoria " followed by the code, so every imported
            ' category has a non-null description.
            Sito_CategorieTA.Insert(din_categoriaRow.CodCat, If(din_categoriaRow.IsDescrizioneNull, "Categoria " & din_categoriaRow.CodCat, din_categoriaRow.Descrizione))
        Next
        Sito_CategorieTA.Connection.Close()

        Din_CategorieTableT.Dispose()
        Sito_CategorieTA.Dispose()
        Din_CategorieTA.Dispose()
        ' -------------------------------- Importazione produttori ------------------------------------
        Dim Din_ProduttoriTA As New WelsavioEntDataSetTableAdapters.Q_ProduttoriTableAdapter
        Din_ProduttoriTA.Connection.ConnectionString = Profile.ConnectionString
        Dim Sito_ProduttoriTA As New ImportDataSetTableAdapters.din_MarcheTableAdapter
        Sito_ProduttoriTA.Connection.ConnectionString = Profile.ImportDBConnectionString
        Sito_ProduttoriTA.Connection.Open()
        Sito_ProduttoriTA.EliminaTutto()

        Dim Din_ProduttoriTableT As WelsavioEntDataSet.Q_ProduttoriDataTable = Din_ProduttoriTA.GetData()
        For Each din_produttoreRow As WelsavioEntDataSet.Q_ProduttoriRow In Din_ProduttoriTableT
            ' An empty producer description is replaced by its code before the insert; the change
            ' is made on the in-memory row only, and that table is disposed without being saved
            ' back.
            If din_produttoreRow.descrizione.Length = 0 Then din_produttoreRow.descrizione = din_produttoreRow.codtab
            Sito_ProduttoriTA.Insert(din_produttoreRow.codtab, din_produttoreRow.descrizione)
        Next
        Sito_ProduttoriTA.Connection.Close()

        Din_ProduttoriTableT.Dispose()
        Sito_ProduttoriTA.Dispose()
        Din_ProduttoriTA.Dispose()
        ' ----------------------------------- Importazione articoli -----------------------------------

        ' Rileva checksum dei codici articolo nel DB di sincronizzazione
        Dim Din_ArticoliTA As New WelsavioEntDataSetTableAdapters.Q_ArticoliTableAdapter
        Din_ArticoliTA.Connection.ConnectionString = Profile.ConnectionString
        ' Articles are compared by checksum. The sync database stores one checksum per Codart, and
        ' an article is sent again only when its current checksum differs from the stored one or
        ' none is stored.
        Dim SyncDB_ChecksumsTA As New SyncDBDataSetTableAdapters.ChecksumsTableAdapter
        SyncDB_ChecksumsTA.Connection.ConnectionString = Profile.SyncDBConnectionString
        ' With ClearBeforeFill off, every later FillByCodart adds rows to SyncDB.Checksums instead
        ' of replacing its contents, so the table grows with each article looked up.
        SyncDB_ChecksumsTA.ClearBeforeFill = False
        SyncDB_ChecksumsTA.Fill(SyncDB.Checksums)
        Din_ArticoliTA.Connection.Open()
        ' Elimina dal rilevamento checksum il codice articolo dei records eliminati
        For Each ChecksumsRow As SyncDBDataSet.ChecksumsRow In SyncDB.Checksums
            ' Counts local articles with this code; zero means the article was deleted locally
            ' after its checksum was stored.
            Dim cc As Integer? = Din_ArticoliTA.Conteggio(ChecksumsRow.Codart)
            If cc.Value = 0 Then
                ' Il checksum è relativo ad un articolo che nel frattempo è stato cancellato
                Dim DeletedArticoloRow As WelsavioEntDataSet.Q_ArticoliRow = Din_ArticoliDeletedTableT.NewQ_ArticoliRow

                DeletedArticoloRow.Codart = ChecksumsRow.Codart
                DeletedArticoloRow.Codiva = "20"
                DeletedArticoloRow.Descrizione = "ELIMINATO"
                DeletedArticoloRow.Vetrina = False
                DeletedArticoloRow.Pubblica = False
                DeletedArticoloRow.PrezzoStandard = 0.0
                DeletedArticoloRow.CostoStandard = 0.0
                DeletedArticoloRow.StatoUso = 0
                DeletedArticoloRow.Rit_Soggetto = False
                DeletedArticoloRow.EC_Preorder = False
                DeletedArticoloRow.EC_SpedFissa = False
                DeletedArticoloRow.EC_EscludiDaFeed = False

                ' Only collected here; whether it is actually sent depends on the checksum check
                ' in the deleted-articles loop further down.
                Din_ArticoliDeletedTableT.AddQ_ArticoliRow(DeletedArticoloRow)
            End If
        Next
        Din_ArticoliTA.Connection.Close()
        ' The full load was only needed to find deleted codes. Clearing it without marking rows
        ' deleted means the per-article FillByCodart calls below load only the rows they touch,
        ' and the later Update writes only those.
        SyncDB.Checksums.Clear()

        Dim StepCount As Integer
        Dim Din_ArticoliSorgenteT As WelsavioEntDataSet.Q_ArticoliDataTable

        ' Step 1 covers articles in use. If no checksum is stored, a new checksum row is added and
        ' the article is queued. If the stored checksum differs, it is updated and the article is
        ' queued. If it is equal, the article is skipped. For example, a stored "A" and a computed
        ' "B" for the same Codart queue the article and leave the row Modified for the later
        ' Update.
        Din_ArticoliSorgenteT = Din_ArticoliTA.GetData_InUso()
        UpdateMinimum(Me.step1ProgressBar, 0)
        UpdateMaximum(Me.step1ProgressBar, Din_ArticoliSorgenteT.Count)
        StepCount = 0
        SyncDB_ChecksumsTA.Connection.Open()
        For Each ArticoliRow As WelsavioEntDataSet.Q_ArticoliRow In Din_ArticoliSorgenteT
            UpdateProgress(Me.step1ProgressBar, StepCount)
            ' Loads the stored checksum for this code into the accumulating table, so FindByCodart
            ' on the next line can find it by key; a code with no stored checksum leaves the
            ' lookup Nothing.
            SyncDB_ChecksumsTA.FillByCodart(SyncDB.Checksums, ArticoliRow.Codart)
            Dim ChecksumsRow As SyncDBDataSet.ChecksumsRow = SyncDB.Checksums.FindByCodart(ArticoliRow.Codart)
            Dim NewChecksum As String = SyncUtil.ComputeCheckSum(ArticoliRow)
            If ChecksumsRow Is Nothing Then
                ChecksumsRow = SyncDB.Checksums.NewChecksumsRow()
                ChecksumsRow.Codart = ArticoliRow.Codart
                ChecksumsRow.Checksum = NewChecksum
                SyncDB.Checksums.AddChecksumsRow(ChecksumsRow)
                ' ImportRow copies the row with its values into the collected table, independent
                ' of the source table that is replaced by the next GetData call.
                Din_ArticoliTableT.ImportRow(ArticoliRow)
            Else
                If ChecksumsRow.Checksum <> NewChecksum Then
                    ChecksumsRow.Checksum = NewChecksum
                    Din_ArticoliTableT.ImportRow(ArticoliRow)
                End If
            End If
            StepCount += 1
        Next
        SyncDB_ChecksumsTA.Connection.Close()
        ' Finish is queued after the last UpdateProgress, so the bar ends at its maximum even
        ' though the loop last reported Count minus 1. With 10 articles, the loop reports 0 to 9
        ' and Finish sets 10.
        Me.Finish(Me.step1ProgressBar)

        ' Step 2 covers articles no longer in use. Only those that still have a stored checksum,
        ' meaning they were sent before, are queued. Their checksum row is marked deleted, so if
        ' the article comes back into use it counts as new in step 1.
        Din_ArticoliSorgenteT = Din_ArticoliTA.GetData_NonInUso()
        UpdateMinimum(Me.step2ProgressBar, 0)
        UpdateMaximum(Me.step2ProgressBar, Din_ArticoliSorgenteT.Count)
        StepCount = 0
        SyncDB_ChecksumsTA.Connection.Open()
        For Each ArticoliRow As WelsavioEntDataSet.Q_ArticoliRow In Din_ArticoliSorgenteT
            UpdateProgress(Me.step2ProgressBar, StepCount)
            SyncDB_ChecksumsTA.FillByCodart(SyncDB.Checksums, ArticoliRow.Codart)
            Dim ChecksumsRow As SyncDBDataSet.ChecksumsRow = SyncDB.Checksums.FindByCodart(ArticoliRow.Codart)
            If ChecksumsRow IsNot Nothing Then
                ' Il record non è più in uso: lo cancelliamo
                ChecksumsRow.Delete()
                Din_ArticoliTableT.ImportRow(ArticoliRow)
            End If
            StepCount += 1
        Next
        SyncDB_ChecksumsTA.Connection.Close()

        SyncDB_ChecksumsTA.Connection.Open()
        ' Articoli eliminati
        For Each ArticoliRow As WelsavioEntDataSet.Q_ArticoliRow In Din_ArticoliDeletedTableT
            ' A placeholder is queued only while a checksum row still exists for its code, and
            ' that row is marked deleted. After a successful Update the code has no stored
            ' checksum, so no placeholder is built for it in later runs.
            SyncDB_ChecksumsTA.FillByCodart(SyncDB.Checksums, ArticoliRow.Codart)
            Dim ChecksumsRow As SyncDBDataSet.ChecksumsRow = SyncDB.Checksums.FindByCodart(ArticoliRow.Codart)
            If ChecksumsRow IsNot Nothing Then
                ChecksumsRow.Delete()
                Din_ArticoliTableT.ImportRow(ArticoliRow)
            End If
        Next
        SyncDB_ChecksumsTA.Connection.Close()

        Din_ArticoliSorgenteT.Dispose()
        Din_ArticoliTA.Dispose()

        Me.Finish(Me.step2ProgressBar)

        UpdateMinimum(Me.step3ProgressBar, 0)
        ' The step 3 bar counts only the queued rows: with 3 new and 2 changed articles its
        ' maximum is 5, whatever the catalogue size.
        UpdateMaximum(Me.step3ProgressBar, Din_ArticoliTableT.Count)
        StepCount = 0

        Dim Sito_ArticoliTA As New ImportDataSetTableAdapters.din_ArticoliTableAdapter
        Sito_ArticoliTA.Connection.ConnectionString = Profile.ImportDBConnectionString

        ' The producer adapter disposed after the producer import is replaced with a new one here,
        ' used for the per-article producer check in the loop.
        Din_ProduttoriTA = New WelsavioEntDataSetTableAdapters.Q_ProduttoriTableAdapter
        Din_ProduttoriTA.Connection.ConnectionString = Profile.ConnectionString

        Sito_ArticoliTA.Connection.Open()
        ' The import article table is emptied, so after this step it holds only the articles
        ' queued in this run, unlike the reference tables, which hold full copies.
        Sito_ArticoliTA.EliminaTutto()

        Din_ProduttoriTA.Connection.Open()

        For Each Din_ArticoliRow As WelsavioEntDataSet.Q_ArticoliRow In Din_ArticoliTableT
            UpdateProgress(Me.step3ProgressBar, StepCount)

            ' Missing values get defaults: no description gives "Articolo " plus the code, no unit
            ' gives "PZ", no discounts "0", and no VAT code the default read in the VAT step. The
            ' total weight argument is Peso plus PesoConf with nulls as 0, so 1.2 and 0.3 give
            ' 1.5. PezziConf goes through CInt, which rounds halves to even, so 2.5 becomes 2. A
            ' Marca is passed only when Conta finds it among producers; otherwise Nothing.
            Sito_ArticoliTA.Insert(Din_ArticoliRow.Codart, If(Din_ArticoliRow.IsCodArt2Null, Nothing, Din_ArticoliRow.CodArt2), _
                                        If(Din_ArticoliRow.IsDescrizioneNull, "Articolo " & Din_ArticoliRow.Codart, Din_ArticoliRow.Descrizione), _
                                        If(Din_ArticoliRow.IsDescrizioneSupplNull, Nothing, Din_ArticoliRow.DescrizioneSuppl), _
                                        If(Din_ArticoliRow.IsUmNull, "PZ", Din_ArticoliRow.Um), _
                                        Din_ArticoliRow.PrezzoStandard, _
                                        If(Din_ArticoliRow.IsScontiNull, "0", Din_ArticoliRow.Sconti), _
                                        If(Din_ArticoliRow.IsCodivaNull, CodIva_Predefinito, Din_ArticoliRow.Codiva), _
                                        If(Din_ArticoliRow.IsNoteDescrNull, Nothing, Din_ArticoliRow.NoteDescr), _
                                        If(Din_ArticoliRow.IsNoteHTMLNull, Nothing, Din_ArticoliRow.NoteHTML), _
                                        If(Din_ArticoliRow.IsPesoNull, 0.0, Din_ArticoliRow.Peso), _
                                        If(Din_ArticoliRow.IsPesoConfNull, 0.0, Din_ArticoliRow.PesoConf), _
                                        CInt(If(Din_ArticoliRow.IsPezziConfNull, 0.0, Din_ArticoliRow.PezziConf)), _
                                        If(Din_ArticoliRow.IsPesoNull, 0.0, Din_ArticoliRow.Peso) + If(Din_ArticoliRow.IsPesoConfNull, 0.0, Din_ArticoliRow.PesoConf), _
                                        If(Din_ArticoliRow.IsDimXNull, 0.0, Din_ArticoliRow.DimX), _
                                        If(Din_ArticoliRow.IsDimYNull, 0.0, Din_ArticoliRow.DimY), _
                                        If(Din_ArticoliRow.IsDimZNull, 0.0, Din_ArticoliRow.DimZ), _
                                        If(Din_ArticoliRow.IsDispoFisicaNull, 0.0, Din_ArticoliRow.DispoFisica), _
                                        If(Din_ArticoliRow.IsDispoVirtualeNull, 0.0, Din_ArticoliRow.DispoVirtuale), _
                                        If(Din_ArticoliRow.IsCodcatNull, Nothing, Din_ArticoliRow.Codcat), _
                                        If(Not Din_ArticoliRow.IsMarcaNull AndAlso Din_ProduttoriTA.Conta(Din_ArticoliRow.Marca).Value > 0, Din_ArticoliRow.Marca, Nothing), _
                                        Din_ArticoliRow.Pubblica, _
                                        Din_ArticoliRow.Vetrina, _
                                        If(Not Din_ArticoliRow.IsPrezzoPromoNull, CType(Din_ArticoliRow.PrezzoPromo, Double?), Nothing), _
                                        Din_ArticoliRow.EC_Preorder, _
                                        If(Not Din_ArticoliRow.IsEC_PreorderDataNull, CType(Din_ArticoliRow.EC_PreorderData, Date?), Nothing), _
                                        Din_ArticoliRow.EC_EscludiDaFeed, _
                                        Din_ArticoliRow.EC_SpedFissa, _
                                        If(Not Din_ArticoliRow.IsEC_SpedSpeseNull, CType(Din_ArticoliRow.EC_SpedSpese, Double?), Nothing), _
                                        If(Not Din_ArticoliRow.IsDataCreazioneNull, CType(Din_ArticoliRow.DataCreazione, Date?), Nothing), _
                                        If(Not Din_ArticoliRow.IsTempoApprNull, CType(Din_ArticoliRow.TempoAppr, Int16?), Nothing))


            StepCount += 1
        Next
        Sito_ArticoliTA.Connection.Close()
        Din_ProduttoriTA.Connection.Close()
        Din_ProduttoriTA.Dispose()

        Me.Finish(Me.step3ProgressBar)

        ' Importazione anagrafica (per ora escluse le sedi di spedizione)
        Dim Din_AnagraficaTA As New WelsavioEntDataSetTableAdapters.AnagraficaTableAdapter
        Din_AnagraficaTA.Connection.ConnectionString = Profile.ConnectionString
        Dim Sito_AnagraficaTA As New ImportDataSetTableAdapters.din_AnagraficaTableAdapter
        Sito_AnagraficaTA.Connection.ConnectionString = Profile.ImportDBConnectionString
        Sito_AnagraficaTA.Connection.Open()
        Sito_AnagraficaTA.EliminaTutto()

        ' Only records of type 0 are read. Empty address and contact strings are turned into nulls
        ' before the insert, so the import database receives Nothing rather than empty text for
        ' them.
        Dim Din_AnagraficaTableT As WelsavioEntDataSet.AnagraficaDataTable = Din_AnagraficaTA.GetDataByTipo(0)
        For Each swt01_clientiRow As WelsavioEntDataSet.AnagraficaRow In Din_AnagraficaTableT
            ' verifica e correggi tutto cio che può far fallire la insert
            If Not swt01_clientiRow.IsIndirizzoNull AndAlso swt01_clientiRow.Indirizzo.Length = 0 Then swt01_clientiRow.SetIndirizzoNull()
            If Not swt01_clientiRow.IsCAPNull AndAlso swt01_clientiRow.CAP.Length = 0 Then swt01_clientiRow.SetCAPNull()
            If Not swt01_clientiRow.IsLocalitàNull AndAlso swt01_clientiRow.Località.Length = 0 Then swt01_clientiRow.SetLocalitàNull()
            If Not swt01_clientiRow.IsProvinciaNull AndAlso swt01_clientiRow.Provincia.Length = 0 Then swt01_clientiRow.SetProvinciaNull()
            If Not swt01_clientiRow.IsNumeroTelefonoNull AndAlso swt01_clientiRow.NumeroTelefono.Length = 0 Then swt01_clientiRow.SetNumeroTelefonoNull()
            If Not swt01_clientiRow.IsNumeroFaxNull AndAlso swt01_clientiRow.NumeroFax.Length = 0 Then swt01_clientiRow.SetNumeroFaxNull()
            If Not swt01_clientiRow.IsCellNull AndAlso swt01_clientiRow.Cell.Length = 0 Then swt01_clientiRow.SetCellNull()
            If Not swt01_clientiRow.IsInternetNull AndAlso swt01_clientiRow.Internet.Length = 0 Then swt01_clientiRow.SetInternetNull()
            If Not swt01_clientiRow.IsEMAILNull AndAlso swt01_clientiRow.EMAIL.Length = 0 Then swt01_clientiRow.SetEMAILNull()

            ' Rag2 is cut to its first 30 characters, so a 45-character value keeps characters 1
            ' to 30. A missing RagioneSociale becomes "Cliente " plus the code. CodPag is read
            ' without a null check, and the two literal "0" arguments are sent for every record.
            Sito_AnagraficaTA.Insert(swt01_clientiRow.IdAnag, swt01_clientiRow.CodAnag, swt01_clientiRow.Tipo, If(swt01_clientiRow.IsRagioneSocialeNull, "Cliente " & swt01_clientiRow.CodAnag, swt01_clientiRow.RagioneSociale), If(swt01_clientiRow.IsRag2Null, Nothing, If(swt01_clientiRow.Rag2.Length <= 30, swt01_clientiRow.Rag2, swt01_clientiRow.Rag2.Substring(0, 30))), _
                                        If(swt01_clientiRow.IsIndirizzoNull, Nothing, swt01_clientiRow.Indirizzo), If(swt01_clientiRow.IsCAPNull, Nothing, swt01_clientiRow.CAP), _
                                        If(swt01_clientiRow.IsLocalitàNull, Nothing, swt01_clientiRow.Località), If(swt01_clientiRow.IsProvinciaNull, Nothing, swt01_clientiRow.Provincia), If(swt01_clientiRow.IsPartitaIVANull, Nothing, swt01_clientiRow.PartitaIVA), If(swt01_clientiRow.IsCodiceFiscaleNull, Nothing, swt01_clientiRow.CodiceFiscale), If(swt01_clientiRow.IsNumeroTelefonoNull, Nothing, swt01_clientiRow.NumeroTelefono), _
                                        If(swt01_clientiRow.IsNumeroFaxNull, Nothing, swt01_clientiRow.NumeroFax), If(swt01_clientiRow.IsCellNull, Nothing, swt01_clientiRow.Cell), If(swt01_clientiRow.IsInternetNull, Nothing, swt01_clientiRow.Internet), If(swt01_clientiRow.IsEMAILNull, Nothing, swt01_clientiRow.EMAIL.Tronca(50)), swt01_clientiRow.CodPag, If(swt01_clientiRow.IsCodIvaNull, Nothing, swt01_clientiRow.CodIva), _
                                        If(swt01_clientiRow.IsNotaNull, Nothing, swt01_clientiRow.Nota), If(swt01_clientiRow.IsListinoNull, Nothing, swt01_clientiRow.Listino), "0", "0", If(swt01_clientiRow.IsCodagNull, Nothing, swt01_clientiRow.Codag))
        Next
        Sito_AnagraficaTA.Connection.Close()

        Din_AnagraficaTableT.Dispose()
        Sito_AnagraficaTA.Dispose()
        Din_AnagraficaTA.Dispose()

        ' Importazione prezzi
        Dim Din_ListiniArticoliTA As New WelsavioEntDataSetTableAdapters.Q_Anagrafica_ListiniTableAdapter
        Din_ListiniArticoliTA.Connection.ConnectionString = Profile.ConnectionString
        Dim Sito_ListiniArticoliTA As New ImportDataSetTableAdapters.din_Listini_ArticoliTableAdapter
        Sito_ListiniArticoliTA.Connection.ConnectionString = Profile.ImportDBConnectionString
        Sito_ListiniArticoliTA.Connection.Open()
        Sito_ListiniArticoliTA.EliminaTutto()

        Dim Din_ListiniArticoliTableT As WelsavioEntDataSet.Q_Anagrafica_ListiniDataTable = Din_ListiniArticoliTA.GetData()
        ' Price rows use defaults for missing values: IdAnag 0, discounts "0", minimum quantity
        ' 0.001, maximum quantity 0.0 and unit "PZ".
        For Each din_listini_articoliRow As WelsavioEntDataSet.Q_Anagrafica_ListiniRow In Din_ListiniArticoliTableT
            ' RINOMINARE SEMPRE LA COLONNA "id" CON "IdAnagArt" !!!!!
            Sito_ListiniArticoliTA.Insert(din_listini_articoliRow.IdListino, din_listini_articoliRow.Listino, din_listini_articoliRow.CodArt, If(din_listini_articoliRow.IsIdAnagNull, 0, din_listini_articoliRow.IdAnag), din_listini_articoliRow.Prezzo, If(din_listini_articoliRow.IsScontiNull, "0", din_listini_articoliRow.Sconti), If(din_listini_articoliRow.IsQtaMinNull, 0.001, din_listini_articoliRow.QtaMin), If(din_listini_articoliRow.IsQtaMaxNull, 0.0, din_listini_articoliRow.QtaMax), If(din_listini_articoliRow.IsUmNull, "PZ", din_listini_articoliRow.Um))
        Next
        Sito_ListiniArticoliTA.Connection.Close()

        Din_ListiniArticoliTableT.Dispose()
        Sito_ListiniArticoliTA.Dispose()
        Din_ListiniArticoliTA.Dispose()

        ' Importazione immagini

        UpdateMinimum(Me.step4ProgressBar, 0)
        ' Step 4 reports connection progress in fixed stages of 50, 75 and 100 out of 100, not
        ' measured work.
        UpdateMaximum(Me.step4ProgressBar, 100)

        ' The FTPS settings come from Current.Profile, while the database paths come from the
        ' Profile parameter; the credential built here is reused for the two later connections.
        Dim ftpClient As New FTPSClient()
        UpdateProgress(Me.step4ProgressBar, 50)
        Dim Cred As New System.Net.NetworkCredential(Current.Profile.FtpUserName, Current.Profile.FtpPassword)
        ' ControlAndDataChannelsRequired requires TLS on both the command and data channels. The
        ' Try that follows starts only after Connect returns, so a failed connection throws before
        ' there is anything to close.
        ftpClient.Connect(Current.Profile.FtpServer, Current.Profile.FtpPort, Cred, ESSLSupportMode.ControlAndDataChannelsRequired, Nothing, Nothing, 0, 0, 0, Nothing)
        Try
            UpdateProgress(Me.step4ProgressBar, 75)
            ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath)
            UpdateProgress(Me.step4ProgressBar, 100)

            UpdateMinimum(Me.step5ProgressBar, 0)
            UpdateMaximum(Me.step5ProgressBar, 1)
            ' The absolute remote path is built from the profile path, with a leading slash added
            ' when missing, so "www" and "/www" both lead to "/www/App_Data". The same rule is
            ' applied to the image folder and in the two later connections.
            If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
                ftpClient.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & "App_Data")
            Else
                ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & "App_Data")
            End If
            ftpClient.SetTransferMode(ETransferMode.Binary)
            ' The import database is uploaded under its local file name, with binary mode set
            ' first so the file bytes are transferred unchanged.
            ftpClient.PutFile(Profile.ImportDBPath, Path.GetFileName(Profile.ImportDBPath))
            UpdateProgress(Me.step5ProgressBar, 1)

            If Not StopTest Then
                Dim dati_AziendaTA As New WelsavioEntDataSetTableAdapters.Dati_AziendaTableAdapter()
                dati_AziendaTA.Connection.ConnectionString = Profile.ConnectionString
                Dim dati_AziendaTableT As WelsavioEntDataSet.Dati_AziendaDataTable = dati_AziendaTA.GetData()
                dati_AziendaTA.Dispose()

                ' The image root folder is read from the first company-data row; a table with no
                ' rows makes this indexing throw.
                Dim PercorsoImmaginiDE As String = If(dati_AziendaTableT(0).IsPercorsoImmaginiNull(), Nothing, dati_AziendaTableT(0).PercorsoImmagini)
                dati_AziendaTableT.Dispose()

                Dim FotoTA As New WelsavioEntDataSetTableAdapters.FotoDaCopiareTableAdapter()
                FotoTA.Connection.ConnectionString = Profile.ConnectionString
                ' Photos of the large-image type are converted at index 0. Photos of each type
                ' listed by T0_FotoTipi get indexes from 1 upward, so two listed types use indexes
                ' 1 and 2.
                Dim FotoRootT As WelsavioEntDataSet.FotoDaCopiareDataTable = FotoTA.GetData(Profile.IdTipoImmaginiGrandi.Value)
                CopiaFotoTemp(FotoRootT, PercorsoImmaginiDE, Profile.IdTipoImmaginiGrandi.Value, 0)
                FotoRootT.Dispose()

                Dim T0_FotoTipiTA As New WelsavioEntDataSetTableAdapters.T0_FotoTipiTableAdapter()
                T0_FotoTipiTA.Connection.ConnectionString = Profile.ConnectionString
                Dim T0_FotoTipiT As WelsavioEntDataSet.T0_FotoTipiDataTable = T0_FotoTipiTA.GetData(Profile.IdTipoImmaginiGrandi.Value)
                Dim c As Integer = T0_FotoTipiT.Count, i As Integer
                For i = 1 To c
                    Dim T0_FotoTipiRow As WelsavioEntDataSet.T0_FotoTipiRow = T0_FotoTipiT(i - 1)
                    Dim IdFotoTipo As Long = T0_FotoTipiRow.IdFotoTipo
                    ' IdFotoTipo is a Long but reaches GetData through CInt, while CopiaFotoTemp
                    ' receives the full Long for building the source folder name.
                    Dim FotoT As WelsavioEntDataSet.FotoDaCopiareDataTable = FotoTA.GetData(CInt(IdFotoTipo))
                    CopiaFotoTemp(FotoT, PercorsoImmaginiDE, IdFotoTipo, i)
                    FotoT.Dispose()
                Next
                T0_FotoTipiT.Dispose()
                T0_FotoTipiTA.Dispose()
                FotoTA.Dispose()

                Dim ArticoliTA As New WelsavioEntDataSetTableAdapters.ArticoliTableAdapter()
                ArticoliTA.Connection.ConnectionString = Profile.ConnectionString
                ArticoliTA.Connection.Open()
                Try
                    ' The adapter's connection stays open for the whole loop, so each
                    ' ImpostaAggiornamentoImmagini call reuses it; the Finally closes it even when
                    ' an FTP call throws.
                    Sito_ArticoliTableT = ArticoliTA.GetData_ImmaginiModificate()

                    UpdateMinimum(Me.step6ProgressBar, 0)
                    UpdateMaximum(Me.step6ProgressBar, Sito_ArticoliTableT.Count)

                    ftpClient.SetTransferMode(ETransferMode.Binary)

                    StepCount = 0
                    For Each ArticoliRow As WelsavioEntDataSet.ArticoliRow In Sito_ArticoliTableT
                        Dim FilePath As String
                        ' Caricato starts True for each article and turns False on any failed
                        ' upload of any size or index. It alone decides whether
                        ' ImpostaAggiornamentoImmagini is called for the article.
                        Dim Caricato As Boolean = True
                        UpdateProgress(Me.step6ProgressBar, StepCount)

                        ' Vado alla cartella delle immagini grandi
                        Dim di As Integer = SyncUtil.IndiceMassimoImmagine(ArticoliRow.Codart)
                        ' Reuses c, the photo-type count above, as the image index. The loop is
                        ' inclusive, so IndiceMassimoImmagine returning 2 checks indexes 0, 1 and
                        ' 2, each in small, medium and large size.
                        For c = 0 To di

                            ' Each upload first returns to the remote images root, because the
                            ' directory walk below leaves the client inside a nested folder.
                            FilePath = SyncUtil.PercorsoImmagineArticolo(ArticoliRow.Codart, SyncUtil.TipoImmagini.Piccole, c)
                            If File.Exists(FilePath) Then

                                If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
                                    ftpClient.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                                Else
                                    ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                                End If
                                ' The remote folders mirror the local ones below BasePath\Images.
                                ' For a file BasePath\Images\a\b\x.jpg the relative directory is
                                ' "a\b", which becomes "a/b" and the steps "a" then "b". A file
                                ' directly under Images gives an empty string and no folder
                                ' changes.
                                Dim NewDirs As String = Path.GetDirectoryName(FilePath.Substring(Path.Combine(Current.Profile.BasePath, "Images").Length + 1)).Replace("\", "/")
                                If Not String.IsNullOrEmpty(NewDirs) Then
                                    Dim NewDirsArray As String() = NewDirs.Split("/"c)
                                    ' Each level is entered if possible; if entering throws for
                                    ' whatever reason, the level is created and then entered, so
                                    ' missing remote folders are built one level at a time.
                                    For d = 0 To NewDirsArray.Length - 1
                                        Try
                                            ftpClient.SetCurrentDirectory(NewDirsArray(d))
                                        Catch ex As Exception
                                            ftpClient.MakeDir(NewDirsArray(d))
                                            ftpClient.SetCurrentDirectory(NewDirsArray(d))
                                        End Try
                                    Next
                                End If
                                ' A failed upload is shown to the user and the loop continues; the
                                ' message box blocks the worker thread until it is closed.
                                Try
                                    ftpClient.PutFile(FilePath, Path.GetFileName(FilePath))
                                Catch ex As Exception
                                    MessageBox.Show(ex.Message, "Errore pubblicazione " & FilePath, MessageBoxButton.OK, MessageBoxImage.Warning)
                                    Caricato = False
                                End Try
                            Else
                                If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
                                    ftpClient.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                                Else
                                    ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                                End If
                            End If

                            ' Medium and large images follow the same steps as the small one, each
                            ' returning to the images root before walking its own folders.
                            FilePath = SyncUtil.PercorsoImmagineArticolo(ArticoliRow.Codart, SyncUtil.TipoImmagini.Medie, c)
                            If File.Exists(FilePath) Then
                                If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
                                    ftpClient.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                                Else
                                    ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                                End If
                                Dim NewDirs As String = Path.GetDirectoryName(FilePath.Substring(Path.Combine(Current.Profile.BasePath, "Images").Length + 1)).Replace("\", "/")
                                If Not String.IsNullOrEmpty(NewDirs) Then
                                    Dim NewDirsArray As String() = NewDirs.Split("/"c)
                                    For d = 0 To NewDirsArray.Length - 1
                                        Try
                                            ftpClient.SetCurrentDirectory(NewDirsArray(d))
                                        Catch ex As Exception
                                            ftpClient.MakeDir(NewDirsArray(d))
                                            ftpClient.SetCurrentDirectory(NewDirsArray(d))
                                        End Try
                                    Next
                                End If
                                Try
                                    ftpClient.PutFile(FilePath, Path.GetFileName(FilePath))
                                Catch ex As Exception
                                    MessageBox.Show(ex.Message, "Errore pubblicazione " & FilePath, MessageBoxButton.OK, MessageBoxImage.Warning)
                                    Caricato = False
                                End Try
                            End If

                            FilePath = SyncUtil.PercorsoImmagineArticolo(ArticoliRow.Codart, SyncUtil.TipoImmagini.Grandi, c)
                            If File.Exists(FilePath) Then
                                If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
                                    ftpClient.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                                Else
                                    ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                                End If
                                Dim NewDirs As String = Path.GetDirectoryName(FilePath.Substring(Path.Combine(Current.Profile.BasePath, "Images").Length + 1)).Replace("\", "/")
                                If Not String.IsNullOrEmpty(NewDirs) Then
                                    Dim NewDirsArray As String() = NewDirs.Split("/"c)
                                    For d = 0 To NewDirsArray.Length - 1
                                        Try
                                            ftpClient.SetCurrentDirectory(NewDirsArray(d))
                                        Catch ex As Exception
                                            ftpClient.MakeDir(NewDirsArray(d))
                                            ftpClient.SetCurrentDirectory(NewDirsArray(d))
                                        End Try
                                    Next
                                End If
                                Try
                                    ftpClient.PutFile(FilePath, Path.GetFileName(FilePath))
                                Catch ex As Exception
                                    MessageBox.Show(ex.Message, "Errore pubblicazione " & FilePath, MessageBoxButton.OK, MessageBoxImage.Warning)
                                    Caricato = False
                                End Try
                            End If
                        Next
                        ' Only articles whose uploads all succeeded are passed with False; an
                        ' article with any failed upload keeps its current state in the local
                        ' database.
                        If Caricato Then ArticoliTA.ImpostaAggiornamentoImmagini(False, ArticoliRow.Codart)
                        StepCount += 1
                    Next
                Finally
                    ArticoliTA.Connection.Close()
                End Try
                ArticoliTA.Dispose()

                Sito_ArticoliTableT.Dispose()


                Me.Finish(Me.step6ProgressBar)

                Finish(Me.step7ProgressBar)
            End If
        Finally
            ' The first FTPS session ends here whatever happened above, so the web service calls
            ' below run with no FTP connection open.
            ftpClient.Close()
        End Try

        Dim webServiceUri As String = Profile.SiteURL
        ' The service address is the site URL with a trailing slash ensured before
        ' "SyncService.asmx" is appended, so a site URL with or without the final slash yields the
        ' same address.
        If Not webServiceUri.EndsWith("/") Then webServiceUri &= "/"
        webServiceUri &= "SyncService.asmx"

        Dim soapClient As New DorveNor.SyncServiceReference.SyncServiceSoapClient()
        soapClient.Endpoint.Address = New System.ServiceModel.EndpointAddress(webServiceUri)
        ' Both timeouts are set to 15 minutes, which bounds each blocking call to Importa, Esporta
        ' and AssociaAnagrafiche on this client.
        soapClient.Endpoint.Binding.ReceiveTimeout = New TimeSpan(0, 15, 0)
        soapClient.Endpoint.Binding.SendTimeout = New TimeSpan(0, 15, 0)

        ' A False status throws with the service's reason. That ends Sincronizza before the
        ' checksum Update, so the stored checksums stay as they were and the same articles are
        ' queued again on the next run.
        Dim syncResult As DorveNor.SyncServiceReference.SyncResult = soapClient.Importa(Profile.SiteAdmin, Profile.SiteAdminPwd)
        ' il metodo Importa comunica se va a buon fine o meno
        If Not syncResult.Status Then Throw New ApplicationException(syncResult.FailureReason)

        ' Il metodo importa, sebbene avvisato su quali articoli sono stati modificati, lo ha insuccesso o meno, procede ad aggiornare il database di sincronizzazione con l'ultima versione delle 
        ' condizioni di ciascun articolo rispetto a quanto ritrovato in Welsavio
        SyncDB_ChecksumsTA.Connection.Open()
        ' This single Update writes the checksum rows added, changed and deleted in the three
        ' article steps; it runs only after Importa reported success.
        SyncDB_ChecksumsTA.Update(SyncDB.Checksums)
        SyncDB_ChecksumsTA.Connection.Close()

        ' Esporta runs after the checksums are saved, so a failure here leaves the article state
        ' already recorded in place.
        syncResult = soapClient.Esporta(Profile.SiteAdmin, Profile.SiteAdminPwd)
        If Not syncResult.Status Then Throw New ApplicationException(syncResult.FailureReason)


        ' A second FTPS session downloads the export database from the same App_Data folder into
        ' ExportDBPath; any older local copy is deleted before the download.
        ftpClient = New FTPSClient()
        ftpClient.Connect(Current.Profile.FtpServer, Current.Profile.FtpPort, Cred, ESSLSupportMode.ControlAndDataChannelsRequired, Nothing, Nothing, 0, 0, 0, Nothing)
        ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath)

        If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
            ftpClient.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & "App_Data")
        Else
            ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & "App_Data")
        End If
        ftpClient.SetTransferMode(ETransferMode.Binary)

        If File.Exists(Profile.ExportDBPath) Then
            File.Delete(Profile.ExportDBPath)
        End If
        ftpClient.GetFile(Path.GetFileName(Profile.ExportDBPath), Profile.ExportDBPath)

        ftpClient.Close()

        Dim Din_AnagraficaTA2 As New ExportDataSetTableAdapters.din_AnagraficaTableAdapter
        Din_AnagraficaTA2.Connection.ConnectionString = Profile.ExportDBConnectionString
        Dim Din_AnagraficaSedTA2 As New ExportDataSetTableAdapters.din_Anagrafica_SpedizioniTableAdapter
        Din_AnagraficaSedTA2.Connection.ConnectionString = Profile.ExportDBConnectionString

        Dim DinEntAnagraficaTA As New WelsavioEntDataSetTableAdapters.AnagraficaTableAdapter
        DinEntAnagraficaTA.Connection.ConnectionString = Profile.ConnectionString
        Dim DinEntAnagraficaSedTA As New WelsavioEntDataSetTableAdapters.AnagraficaSpedizioniTableAdapter
        DinEntAnagraficaSedTA.Connection.ConnectionString = Profile.ConnectionString

        Dim Import_NuoviAnagraficaTA As New Import_NuoviDataSetTableAdapters.din_Anagrafica_NuoviTableAdapter
        Import_NuoviAnagraficaTA.Connection.ConnectionString = Profile.Import_NuoviDBConnectionString
        Dim Import_NuoviAnagraficaSedTA As New Import_NuoviDataSetTableAdapters.din_Anagrafica_Spedizioni_NuoviTableAdapter
        Import_NuoviAnagraficaSedTA.Connection.ConnectionString = Profile.Import_NuoviDBConnectionString

        ' These connections are opened once and stay open across the loops below, so each Insert
        ' and UltimoID call on them runs on the same connection. DinEntAnagraficaTA is instead
        ' opened per row.
        Import_NuoviAnagraficaTA.Connection.Open()
        Import_NuoviAnagraficaSedTA.Connection.Open()
        DinEntAnagraficaSedTA.Connection.Open()

        ' The new-records database is emptied, so when it is uploaded it contains only the
        ' mappings created in this run.
        Import_NuoviAnagraficaTA.EliminaTutto()
        Import_NuoviAnagraficaSedTA.EliminaTutto()

        Dim din_AnagraficaTT As ExportDataSet.din_AnagraficaDataTable = Din_AnagraficaTA2.GetData()
        For Each din_AnagraficaRow As ExportDataSet.din_AnagraficaRow In din_AnagraficaTT
            ' Only export rows without IdAnag are handled, meaning site users not yet linked to a
            ' local record; rows that already carry one are skipped here.
            If din_AnagraficaRow.IsIdAnagNull Then
                DinEntAnagraficaTA.Connection.Open()
                If Not din_AnagraficaRow.IsCodAnagNull AndAlso Not String.IsNullOrEmpty(din_AnagraficaRow.CodAnag) Then
                    DinEntAnagraficaTA.Connection.Close()
                    ' When the site gives a code, the local record is looked up by type 0 and that
                    ' code. If it is found, the mapping row carries its id and price list.
                    ' Otherwise a warning is shown and nothing is recorded for that user.
                    Dim idAnag As Integer? = DinEntAnagraficaTA.Trova_IdAnag(0, din_AnagraficaRow.CodAnag)
                    If idAnag.HasValue Then
                        Dim Listino As String = DinEntAnagraficaTA.Trova_Listino(0, din_AnagraficaRow.CodAnag)
                        ' Per l'amministrazione del sito: con il codice dell'anagrafica agganciata di seguito non c'è più alcun valore nella campo PartitaIva, Codice Fiscale ecc.
                        ' per ora occorre ripetere le operazioni manualmente ma sarebbe bene preriempire a Welsavio i dati
                        Import_NuoviAnagraficaTA.Insert(din_AnagraficaRow.UserId, idAnag.Value, din_AnagraficaRow.CodAnag, 0, Listino)
                    Else
                        MessageBox.Show("All'utente " & din_AnagraficaRow.RagioneSociale & " è stato collegato manualmente il codice " & din_AnagraficaRow.CodAnag & " nel sito ma in Welsavio non esiste alcun cliente con questo codice. Correggere l'associazione nel sito prima di ritentare la sincronizzazione o cancellare il codice nel sito in modo che venga importato come nuovo cliente.", "Associazione cliente Welsavio non valida", MessageBoxButton.OK, MessageBoxImage.Warning)
                    End If
                Else
                    ' Without a code, a new type-0 record is created with a code from
                    ' NuovoCodAnag. Empty PartitaIVA and CodiceFiscale are stored as Nothing, the
                    ' default payment code is used when CodPag is null, and the remaining columns
                    ' get fixed values.
                    Dim codAnagNuovo As String = NuovoCodAnag(DinEntAnagraficaTA, 0)
                    DinEntAnagraficaTA.Insert(codAnagNuovo, 0, din_AnagraficaRow.RagioneSociale, If(din_AnagraficaRow.IsRag2Null, Nothing, din_AnagraficaRow.Rag2), If(din_AnagraficaRow.IsIndirizzoNull, Nothing, din_AnagraficaRow.Indirizzo), If(din_AnagraficaRow.IsCAPNull, Nothing, din_AnagraficaRow.CAP), If(din_AnagraficaRow.IsLocalitàNull, Nothing, din_AnagraficaRow.Località), If(din_AnagraficaRow.IsProvinciaNull, Nothing, din_AnagraficaRow.Provincia), If(din_AnagraficaRow.IsPartitaIVANull, Nothing, If(din_AnagraficaRow.PartitaIVA.Length = 0, Nothing, din_AnagraficaRow.PartitaIVA)), If(din_AnagraficaRow.IsCodiceFiscaleNull, Nothing, If(din_AnagraficaRow.CodiceFiscale.Length = 0, Nothing, din_AnagraficaRow.CodiceFiscale)), If(din_AnagraficaRow.IsNumeroTelefonoNull, Nothing, din_AnagraficaRow.NumeroTelefono), If(din_AnagraficaRow.IsNumeroFaxNull, Nothing, din_AnagraficaRow.NumeroFax), If(din_AnagraficaRow.IsCellNull, Nothing, din_AnagraficaRow.Cell), If(din_AnagraficaRow.IsEmailNull, Nothing, din_AnagraficaRow.Email), If(din_AnagraficaRow.IsInternetNull, Nothing, din_AnagraficaRow.Internet), _
                                        If(din_AnagraficaRow.IsCodPagNull, CodPag_Predefinito, din_AnagraficaRow.CodPag), If(din_AnagraficaRow.IsCodIvaNull, Nothing, din_AnagraficaRow.CodIva), Nothing, 0, Nothing, New Decimal?(Decimal.Zero), New Decimal?(Decimal.Zero), New Decimal?(Decimal.Zero), Nothing, True, If(din_AnagraficaRow.IsNotaNull, Nothing, din_AnagraficaRow.Nota), _
                                        Nothing, Nothing, Nothing, Nothing, Nothing, "EURO", Nothing, Nothing, Nothing, Nothing, "IT", False, _
                                        Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                                        0, Nothing, False, If(din_AnagraficaRow.IsCodListinoNull, Nothing, din_AnagraficaRow.CodListino), 0, 1, Nothing, Nothing, Nothing, False, Nothing, False, 0, 0.0R, Date.Today, _
                                        Nothing, Nothing, 0, False, Nothing, 0, Nothing, Nothing, 0.0R, 0, Nothing, Nothing, Nothing, Nothing, Nothing, False, False, New Decimal?(Decimal.Zero), _
                                        If(din_AnagraficaRow.IsScontiRigaNull, Nothing, din_AnagraficaRow.ScontiRiga), If(din_AnagraficaRow.IsScontiCalceNull, Nothing, din_AnagraficaRow.ScontiCalce), False, din_AnagraficaRow.RagioneSociale, 0, 0)
                    ' UltimoID is read while the connection opened for this row is still open, so
                    ' it runs on the same connection as the Insert just before it.
                    Dim newIdAnag As Integer = Convert.ToInt32(DinEntAnagraficaTA.UltimoID())
                    DinEntAnagraficaTA.Connection.Close() ' da usare per l'inserimento successivo come id di ricerca
                    Import_NuoviAnagraficaTA.Insert(din_AnagraficaRow.UserId, newIdAnag, codAnagNuovo, 0, If(din_AnagraficaRow.IsCodListinoNull, Nothing, din_AnagraficaRow.CodListino))

                    ' sedi secondarie
                    Dim din_Anagrafica_SpedizioniT As ExportDataSet.din_Anagrafica_SpedizioniDataTable = Din_AnagraficaSedTA2.GetDataByUserId(din_AnagraficaRow.UserId)

                    ' Secondary addresses of the new user are inserted under the new local id; a
                    ' missing name becomes "Destinazione ", and the site's IdAnagSped is stored as
                    ' text in the record.
                    For Each din_Anagrafica_SpedizioniRow As ExportDataSet.din_Anagrafica_SpedizioniRow In din_Anagrafica_SpedizioniT
                        ' inserire querystring di insert anagrafica spedizioni
                        DinEntAnagraficaSedTA.Insert(newIdAnag, If(din_Anagrafica_SpedizioniRow.IsRagioneSocialeNull, "Destinazione ", din_Anagrafica_SpedizioniRow.RagioneSociale), If(din_Anagrafica_SpedizioniRow.IsIndirizzoNull, Nothing, din_Anagrafica_SpedizioniRow.Indirizzo), If(din_Anagrafica_SpedizioniRow.IsCAPNull, Nothing, din_Anagrafica_SpedizioniRow.CAP), If(din_Anagrafica_SpedizioniRow.IsLocalitàNull, Nothing, din_Anagrafica_SpedizioniRow.Località), If(din_Anagrafica_SpedizioniRow.IsProvinciaNull, Nothing, din_Anagrafica_SpedizioniRow.Provincia), din_Anagrafica_SpedizioniRow.IdAnagSped.ToString(), Date.Today, Nothing, True, If(din_Anagrafica_SpedizioniRow.IsPredefinitoNull, False, din_Anagrafica_SpedizioniRow.Predefinito), Nothing, If(din_Anagrafica_SpedizioniRow.IsPartitaIVANull, Nothing, din_Anagrafica_SpedizioniRow.PartitaIVA), If(din_Anagrafica_SpedizioniRow.IsCodiceFiscaleNull, Nothing, din_Anagrafica_SpedizioniRow.CodiceFiscale), If(din_Anagrafica_SpedizioniRow.IsNumeroTelefonoNull, Nothing, din_Anagrafica_SpedizioniRow.NumeroTelefono), If(din_Anagrafica_SpedizioniRow.IsNumeroFaxNull, Nothing, din_Anagrafica_SpedizioniRow.NumeroFax), If(din_Anagrafica_SpedizioniRow.IsEmailNull, Nothing, din_Anagrafica_SpedizioniRow.Email))
                        Dim newIdAnagSped As Integer = Convert.ToInt32(DinEntAnagraficaSedTA.UltimoID())
                        ' Each pair of site and local address ids is recorded with "01" in the
                        ' new-records database, which is uploaded further down.
                        Import_NuoviAnagraficaSedTA.Insert(din_Anagrafica_SpedizioniRow.IdAnagSped, newIdAnagSped, "01")
                    Next
                End If
            End If
        Next
        din_AnagraficaTT.Dispose()

        ' Le sedi di spedizione dei soli codici anagrafica già esistenti vengono inserite come record anagrafici senza la immissione del riferimento tra id anagrafica clienti del sito e i corrispondenti di Welsavio
        Dim din_Anagrafica_SpedizioniT2 As ExportDataSet.din_Anagrafica_SpedizioniDataTable = Din_AnagraficaSedTA2.GetData_ClientiEsistenti()

        ' Addresses added on the site for users already linked are inserted under the IdAnag given
        ' by the site row, and their id pairs are recorded the same way; no anagrafica mapping row
        ' is written for them.
        For Each din_Anagrafica_SpedizioniRow As ExportDataSet.din_Anagrafica_SpedizioniRow In din_Anagrafica_SpedizioniT2
            ' inserire querystring di insert anagrafica spedizioni
            DinEntAnagraficaSedTA.Insert(din_Anagrafica_SpedizioniRow.IdAnag, If(din_Anagrafica_SpedizioniRow.IsRagioneSocialeNull, "Destinazione ", din_Anagrafica_SpedizioniRow.RagioneSociale), If(din_Anagrafica_SpedizioniRow.IsIndirizzoNull, Nothing, din_Anagrafica_SpedizioniRow.Indirizzo), If(din_Anagrafica_SpedizioniRow.IsCAPNull, Nothing, din_Anagrafica_SpedizioniRow.CAP), If(din_Anagrafica_SpedizioniRow.IsLocalitàNull, Nothing, din_Anagrafica_SpedizioniRow.Località), If(din_Anagrafica_SpedizioniRow.IsProvinciaNull, Nothing, din_Anagrafica_SpedizioniRow.Provincia), din_Anagrafica_SpedizioniRow.IdAnagSped.ToString(), Date.Today, Nothing, True, If(din_Anagrafica_SpedizioniRow.IsPredefinitoNull, False, din_Anagrafica_SpedizioniRow.Predefinito), Nothing, If(din_Anagrafica_SpedizioniRow.IsPartitaIVANull, Nothing, din_Anagrafica_SpedizioniRow.PartitaIVA), If(din_Anagrafica_SpedizioniRow.IsCodiceFiscaleNull, Nothing, din_Anagrafica_SpedizioniRow.CodiceFiscale), If(din_Anagrafica_SpedizioniRow.IsNumeroTelefonoNull, Nothing, din_Anagrafica_SpedizioniRow.NumeroTelefono), If(din_Anagrafica_SpedizioniRow.IsNumeroFaxNull, Nothing, din_Anagrafica_SpedizioniRow.NumeroFax), If(din_Anagrafica_SpedizioniRow.IsEmailNull, Nothing, din_Anagrafica_SpedizioniRow.Email))
            Dim newIdAnagSped As Integer = Convert.ToInt32(DinEntAnagraficaSedTA.UltimoID())
            Import_NuoviAnagraficaSedTA.Insert(din_Anagrafica_SpedizioniRow.IdAnagSped, newIdAnagSped, "01")
        Next
        DinEntAnagraficaSedTA.Connection.Close()
        Import_NuoviAnagraficaSedTA.Connection.Close()
        Import_NuoviAnagraficaTA.Connection.Close()

        Din_AnagraficaTA2.Dispose()
        Din_AnagraficaSedTA2.Dispose()
        DinEntAnagraficaTA.Dispose()
        Import_NuoviAnagraficaTA.Dispose()
        Import_NuoviAnagraficaSedTA.Dispose()


        ' A third FTPS session uploads the new-records database; the step 4 bar is driven again,
        ' so it jumps back from 100 to 50 instead of starting at 0.
        ftpClient = New FTPSClient()
        UpdateProgress(Me.step4ProgressBar, 50)
        ftpClient.Connect(Current.Profile.FtpServer, Current.Profile.FtpPort, Cred, ESSLSupportMode.ControlAndDataChannelsRequired, Nothing, Nothing, 0, 0, 0, Nothing)
        UpdateProgress(Me.step4ProgressBar, 75)
        ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath)
        UpdateProgress(Me.step4ProgressBar, 100)

        UpdateMinimum(Me.step5ProgressBar, 0)
        UpdateMaximum(Me.step5ProgressBar, 1)
        If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
            ftpClient.SetCurrentDirectory("/" & Current.Profile.FtpInitialPath & "/" & "App_Data")
        Else
            ftpClient.SetCurrentDirectory(Current.Profile.FtpInitialPath & "/" & "App_Data")
        End If
        ftpClient.SetTransferMode(ETransferMode.Binary)
        ' Uploaded under its local file name into the same App_Data folder as the import database.
        ftpClient.PutFile(Profile.Import_NuoviDBPath, Path.GetFileName(Profile.Import_NuoviDBPath))
        ftpClient.Close()

        ' Poiché in ogni caso è possibile che siano stati importati utenti nuovi provvedo ad associarli ai codici anagrafica appena riallocati
        syncResult = soapClient.AssociaAnagrafiche(Profile.SiteAdmin, Profile.SiteAdminPwd)
        ' A False status throws here, so the working files below stay on disk until the next run
        ' deletes them at its start.
        If Not syncResult.Status Then Throw New ApplicationException(syncResult.FailureReason)

        SyncDB_ChecksumsTA.Dispose()
        Din_ArticoliTableT.Dispose()
        ftpClient.Dispose()

        ' After a successful run the working files are removed; the deletions at the start handle
        ' runs that stopped earlier.
        If File.Exists(Profile.ImportDBPath) Then
            File.Delete(Profile.ImportDBPath)
        End If
        If File.Exists(Profile.Import_NuoviDBPath) Then
            File.Delete(Profile.Import_NuoviDBPath)
        End If
        If File.Exists(Profile.ExportDBPath) Then
            File.Delete(Profile.ExportDBPath)
        End If

    End Sub

    ''' <summary>
    ''' Converts the listed photos of one type into three JPEG sizes on the local disk at the given
    ''' image index. Each source file under percorsoImmaginiDE\IdTipo is copied to a .tmp file and
    ''' decoded once. It is then scaled to the large, medium and small sizes from the profile and
    ''' saved at quality 75, after which the copy is deleted. A failure on one photo is reported,
    ''' and the loop moves on to the next.
    ''' </summary>
    Private Sub CopiaFotoTemp(fotoDaCopiareT As WelsavioEntDataSet.FotoDaCopiareDataTable, percorsoImmaginiDE As String, IdTipo As Long, indiceImmagine As Integer)

        For Each fotoDaCopiareRow As WelsavioEntDataSet.FotoDaCopiareRow In fotoDaCopiareT
            Try

                ' The extension is lowercased and tested with Like, so ".jpg", ".JPEG" and ".jpe"
                ' all match; other files are skipped without a message.
                If Path.GetExtension(fotoDaCopiareRow.NomeFile).ToLower Like ".jp*" Then
                    ' carica l'immagine in un BitmapImage
                    Dim SourceSiteFile As String = Path.Combine(Path.Combine(percorsoImmaginiDE, IdTipo.ToString()), fotoDaCopiareRow.NomeFile)

                    ' Copia il file della foto per evitare KO per apertura esclusiva prolungata
                    Dim SourceCopy As String = Path.ChangeExtension(SyncUtil.PercorsoImmagineArticolo(fotoDaCopiareRow.Codart, SyncUtil.TipoImmagini.Grandi, indiceImmagine), "tmp")
                    ' ChangeExtension keeps the folder, so this is the large-size folder, created
                    ' here if missing before both the copy and the large save.
                    Dim DirName As String = Path.GetDirectoryName(SourceCopy)
                    If Not Directory.Exists(DirName) Then
                        Directory.CreateDirectory(DirName)
                    End If
                    ' The overwrite flag lets a .tmp left by an earlier failed attempt be
                    ' replaced.
                    File.Copy(SourceSiteFile, SourceCopy, True)

                    '  prepara ed esegui la compressione delle immagini
                    '  salva l'immagine compressa sul percorso desiderato secondo la risoluzione od il quadrato massimo

                    ' Salva immagini RISOLUZIONE GRANDE
                    Dim destinationFilePath As String = SyncUtil.PercorsoImmagineArticolo(fotoDaCopiareRow.Codart, SyncUtil.TipoImmagini.Grandi, indiceImmagine)
                    ' OnLoad caching reads the whole file during decoding, so the .tmp copy is not
                    ' held open and can be deleted at the end. The cast to JpegBitmapDecoder
                    ' throws if the data is not JPEG, and that lands in the Catch below.
                    Dim originalJpeg As BitmapFrame = CType(BitmapDecoder.Create(New Uri(SourceCopy), BitmapCreateOptions.PreservePixelFormat, BitmapCacheOption.OnLoad), JpegBitmapDecoder).Frames(0)
                    Dim newJpeg As BitmapFrame = Nothing
                    ' All three sizes are scaled from the same original frame, each with the width
                    ' and height pair the profile gives for that size.
                    newJpeg = ImageUtil.ScaleFixedSize(originalJpeg, Current.Profile.LargeImageWidth, Current.Profile.LargeImageHeight)
                    Dim newJpegEncoder As New JpegBitmapEncoder()
                    newJpegEncoder.QualityLevel = 75
                    newJpegEncoder.Frames.Add(newJpeg)
                    ' FileMode.Create overwrites an existing image of the same size and index.
                    Using fs As New FileStream(destinationFilePath, FileMode.Create)
                        newJpegEncoder.Save(fs)
                    End Using

                    ' Salva immagini RISOLUZIONE MEDIA
                    destinationFilePath = SyncUtil.PercorsoImmagineArticolo(fotoDaCopiareRow.Codart, SyncUtil.TipoImmagini.Medie, indiceImmagine)
                    ' Se la cartella non esiste, crearla
                    DirName = Path.GetDirectoryName(destinationFilePath)
                    If Not Directory.Exists(DirName) Then
                        Directory.CreateDirectory(DirName)
                    End If
                    newJpeg = ImageUtil.ScaleFixedSize(originalJpeg, Current.Profile.MediumImageWidth, Current.Profile.MediumImageHeight)
                    newJpegEncoder = New JpegBitmapEncoder()
                    newJpegEncoder.QualityLevel = 75
                    newJpegEncoder.Frames.Add(newJpeg)
                    Using fs As New FileStream(destinationFilePath, FileMode.Create)
                        newJpegEncoder.Save(fs)
                    End Using

                    ' Salva immagini RISOLUZIONE PICCOLA
                    destinationFilePath = SyncUtil.PercorsoImmagineArticolo(fotoDaCopiareRow.Codart, SyncUtil.TipoImmagini.Piccole, indiceImmagine)
                    ' Se la cartella non esiste, crearla
                    DirName = Path.GetDirectoryName(destinationFilePath)
                    If Not Directory.Exists(DirName) Then
                        Directory.CreateDirectory(DirName)
                    End If
                    newJpeg = ImageUtil.ScaleFixedSize(originalJpeg, Current.Profile.SmallImageWidth, Current.Profile.SmallImageHeight)
                    newJpegEncoder = New JpegBitmapEncoder()
                    newJpegEncoder.QualityLevel = 75
                    newJpegEncoder.Frames.Add(newJpeg)
                    Using fs As New FileStream(destinationFilePath, FileMode.Create)
                        newJpegEncoder.Save(fs)
                    End Using

                    ' The copy is deleted only on success; an exception before this leaves the
                    ' .tmp in the large folder until File.Copy overwrites it in a later attempt.
                    File.Delete(SourceCopy)
                End If

            Catch ex As Exception
                ' The message box blocks the worker until closed. Then the photo is skipped and
                ' the loop goes on, so one bad file does not stop the synchronisation.
                MessageBox.Show("Si è verificato il seguente errore nel tentativo di preparare l'immagine con indice " & indiceImmagine.ToString() & " dell'articolo con codice " & fotoDaCopiareRow.Codart & ". Questa immagine non verrà aggiornata nel sito." & ControlChars.CrLf & ControlChars.CrLf & ex.ToString(), "Errore elaborazione immagine", MessageBoxButton.OK, MessageBoxImage.Warning)
            End Try
        Next
    End Sub

#End Region

#Region "IProgresContext"

    ''' <summary>
    ''' Returns False for every bar, so code that checks this property through IProgresContext never
    ''' sees a cancellation from this window.
    ''' </summary>
    Public ReadOnly Property Canceled(bar As ProgressBar) As Boolean Implements IProgresContext.Canceled
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Returns Current.Profile; inside Sincronizza the parameter of the same name hides this
    ''' property.
    ''' </summary>
    Public ReadOnly Property Profile As SyncProfile Implements IProgresContext.Profile
        Get
            Return Current.Profile
        End Get
    End Property

    ''' <summary>
    ''' Runs on the UI thread and copies the bar's current Maximum into Value, completing the bar
    ''' whatever range was set.
    ''' </summary>
    Private Sub FinishMethod(bar As ProgressBar)
        bar.SetValue(RangeBase.ValueProperty, bar.GetValue(RangeBase.MaximumProperty))
    End Sub

    ''' <summary>
    ''' Each public progress method wraps its private counterpart in a delegate and queues it with
    ''' Dispatcher.BeginInvoke, because the worker thread cannot set ProgressBar properties
    ''' directly. BeginInvoke returns at once, and calls queued at the same Background priority run
    ''' in order, so a Finish queued after UpdateMaximum sees the new maximum.
    ''' </summary>
    Public Sub Finish(bar As ProgressBar) Implements IProgresContext.Finish
        Dim action As New FinishDelegate(AddressOf FinishMethod)
        Dispatcher.BeginInvoke(action, System.Windows.Threading.DispatcherPriority.Background, New Object() {bar})
    End Sub

    Private Sub UpdateMimimumMethod(bar As ProgressBar, mimimum As Double)
        bar.SetValue(RangeBase.MinimumProperty, mimimum)
    End Sub

    ''' <summary>
    ''' Uses the same queuing as Finish; the minimum is boxed into the argument array together with
    ''' the bar.
    ''' </summary>
    Public Sub UpdateMinimum(bar As ProgressBar, mimimum As Double) Implements IProgresContext.UpdateMinimum
        Dim action As New UpdateMimimumDelegate(AddressOf UpdateMimimumMethod)
        Dispatcher.BeginInvoke(action, System.Windows.Threading.DispatcherPriority.Background, New Object() {bar, mimimum})
    End Sub

    Private Sub UpdateMaximumMethod(bar As ProgressBar, maximum As Double)
        bar.SetValue(RangeBase.MaximumProperty, maximum)
    End Sub

    Public Sub UpdateMaximum(bar As ProgressBar, maximum As Double) Implements IProgresContext.UpdateMaximum
        Dim action As New UpdateMaximumDelegate(AddressOf UpdateMaximumMethod)
        Dispatcher.BeginInvoke(action, System.Windows.Threading.DispatcherPriority.Background, New Object() {bar, maximum})
    End Sub

    Private Sub UpdateProgressMethod(bar As ProgressBar, progress As Double)
        bar.SetValue(RangeBase.ValueProperty, progress)
    End Sub

    ''' <summary>
    ''' Called once per row in the article and image loops, so each row queues one Background item
    ''' on the UI dispatcher.
    ''' </summary>
    Public Sub UpdateProgress(bar As ProgressBar, progress As Double) Implements IProgresContext.UpdateProgress
        Dim action As New UpdateProgressDelegate(AddressOf UpdateProgressMethod)
        Dispatcher.BeginInvoke(action, System.Windows.Threading.DispatcherPriority.Background, New Object() {bar, progress})
    End Sub

#End Region

    ''' <summary>
    ''' Starts the worker with Current.Profile as its argument; RunWorkerAsync throws
    ''' InvalidOperationException if the worker is already busy.
    ''' </summary>
    Private Sub DinProSyncDWindow_Loaded(sender As Object, e As RoutedEventArgs)
        Worker.RunWorkerAsync(Current.Profile)
    End Sub

    ''' <summary>
    ''' The worker is created after InitializeComponent, so it exists before any Loaded handler can
    ''' start it.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Worker = New BackgroundWorker()
        Worker.WorkerSupportsCancellation = True
        Worker.WorkerReportsProgress = True
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread, with the profile given to RunWorkerAsync as its argument. Any
    ''' exception from Sincronizza is caught by BackgroundWorker and passed on to
    ''' RunWorkerCompleted.
    ''' </summary>
    Private Sub Worker_DoWork(sender As Object, e As DoWorkEventArgs) Handles Worker.DoWork
        Dim args As Object = e.Argument

        Dim Profile As SyncProfile = DirectCast(args, SyncProfile)

        Sincronizza(Profile)

    End Sub

    ''' <summary>
    ''' Runs on the UI thread once DoWork ends. An exception thrown anywhere in Sincronizza,
    ''' including the ApplicationException from a failed service call, is shown in full through
    ''' e.Error, and only a run without one shows the success message.
    ''' </summary>
    Private Sub Worker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted

        If e.Cancelled = True Then
            MessageBox.Show("L'operazione è stata annullata.", "Operazione annullata", MessageBoxButton.OK, MessageBoxImage.Warning)

        ElseIf e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.ToString(), "Si è verificato un errore", MessageBoxButton.OK, MessageBoxImage.Error)

        Else

            MessageBox.Show("Operazione completata con successo.", "Sincronizzato", MessageBoxButton.OK, MessageBoxImage.Information)

        End If

    End Sub

    ''' <summary>
    ''' Refuses to close while the worker is running, since Sincronizza keeps queuing updates to
    ''' this window's progress bars until it ends.
    ''' </summary>
    Private Sub DinProSyncDWindow_Closing(sender As Object, e As CancelEventArgs)
        If Worker.IsBusy Then
            MessageBox.Show("Attendere il completamento dell'operazione.", "Impossibile chiudere", MessageBoxButton.OK, MessageBoxImage.Warning)
            e.Cancel = True
        End If
    End Sub

End Class
