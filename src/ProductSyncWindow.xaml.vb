Imports System.Windows
Imports System.Windows.Controls
Imports System.ComponentModel
Imports System.Windows.Threading
Imports System.IO
Imports System.IO.Path
Imports System.Text
Imports AlexPilotti.FTPS.Client


''' <summary>
''' Window that runs one synchronization pass on a background worker as soon as it loads, and shows
''' its progress on a set of progress bars. The pass updates a local checksum store, writes a
''' product file, and uploads the file and changed product images over FTPS. The worker thread never
''' touches a control directly: every bar change goes through the IProgresContext methods, which
''' queue the change on the window's Dispatcher. The window refuses to close while the worker is
''' busy.
''' </summary>
Public Class ProductSyncWindow
    Implements IProgresContext

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on Worker_DoWork and Worker_RunWorkerCompleted
    ''' attach automatically when New assigns the instance.
    ''' </summary>
    Private WithEvents Worker As BackgroundWorker = Nothing

    ''' <summary>
    ''' Calls Close, which still passes through DinProSyncWindow_Closing, so the window stays open
    ''' while a synchronization is running.
    ''' </summary>
    Private Sub closeButton_Click(sender As Object, e As RoutedEventArgs)
        Close()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and drives the whole pass in a fixed order: checksum comparison,
    ''' deletions, file build, file upload, image upload, and the checksum save. Any exception
    ''' closes the open connections and is rethrown, so it reaches Worker_RunWorkerCompleted as
    ''' e.Error.
    ''' </summary>
    Private Sub Sincronizza(Profile As SyncProfile)
        ' --- Assicura l'esistenza del database di sincronizzazione ---
        SyncUtil.EnsureSyncDBExists()

#Region "Dichiarazioni"
        ' One shared counter, reset to zero at the start of each phase. Each phase then feeds it
        ' to its own progress bar.
        Dim iProgresso As Integer ' contatore per l'avanzamento dell'elaborazione
        ' Empty tables built with the query's schema, so ImportRow can copy the selected rows into
        ' them. The first holds rows to publish and the second holds rows to retire. Both are read
        ' later by the file-building loops.
        Dim ArticoliDaPubblicare As WelsavioProDataSet.Zen_Q_ArticoliDataTable = New WelsavioProDataSet.Zen_Q_ArticoliDataTable
        Dim ArticoliNonPiuInUso As WelsavioProDataSet.Zen_Q_ArticoliDataTable = New WelsavioProDataSet.Zen_Q_ArticoliDataTable
        Dim Articoli As WelsavioProDataSet.ArticoliDataTable = Nothing
        Dim Articoli_Lingue As WelsavioProDataSet.Articoli_LingueDataTable = Nothing
        Dim Tabella_iva As WelsavioProDataSet.Tabella_ivaDataTable = Nothing
        Dim Marche As WelsavioProDataSet.Tabella_genericaDataTable = Nothing
        Dim TableAdapterArticoli As New WelsavioProDataSetTableAdapters.Zen_Q_ArticoliTableAdapter
        ' Every product-side adapter takes the profile's main connection string. Only the checksum
        ' adapter uses the separate sync database string.
        TableAdapterArticoli.Connection.ConnectionString = Profile.ConnectionString
        Dim ImageTableAdapter As New WelsavioProDataSetTableAdapters.ArticoliTableAdapter
        ImageTableAdapter.Connection.ConnectionString = Profile.ConnectionString
        Dim TabellaGenericaTableAdapter As New WelsavioProDataSetTableAdapters.Tabella_genericaTableAdapter
        TabellaGenericaTableAdapter.Connection.ConnectionString = Profile.ConnectionString
        Dim Articoli_LingueTableAdapter As New WelsavioProDataSetTableAdapters.Articoli_LingueTableAdapter
        Articoli_LingueTableAdapter.Connection.ConnectionString = Profile.ConnectionString
        Dim Tabella_ivaTableAdapter As New WelsavioProDataSetTableAdapters.Tabella_ivaTableAdapter
        Tabella_ivaTableAdapter.Connection.ConnectionString = Profile.ConnectionString
        Dim SyncTableChecksumsAdapter As New SyncDBDataSetTableAdapters.ChecksumsTableAdapter
        SyncTableChecksumsAdapter.Connection.ConnectionString = Profile.SyncDBConnectionString
        Dim sync As New SyncDBDataSet

        Try
            ' These three connections are opened explicitly because their adapters are called once
            ' per article. A table adapter leaves an already open connection open, which avoids
            ' reconnecting on each call. The other adapters open and close their own connections
            ' on every query.
            SyncTableChecksumsAdapter.Connection.Open()
            TabellaGenericaTableAdapter.Connection.Open()
            Tabella_ivaTableAdapter.Connection.Open()
            ' Keeps each FillByCodart call from clearing sync.Checksums. Rows added, edited or
            ' deleted for earlier articles then stay in the table as pending changes until the
            ' single Update at the end of the pass.
            SyncTableChecksumsAdapter.ClearBeforeFill = False
#End Region

#Region "Aggiornamento Articoli"
            ' Articles currently in use. Each one is checked against its stored checksum to decide
            ' whether it must appear in the output file.
            Dim ArticoliInUso As WelsavioProDataSet.Zen_Q_ArticoliDataTable = TableAdapterArticoli.GetData_InUso()
            UpdateMinimum(addProgressBar, 0)
            UpdateMaximum(addProgressBar, ArticoliInUso.Count)
            iProgresso = 0

            ' The progress value is posted before each item is processed, so the bar lags one step
            ' behind until Finish fills it.
            For Each RowZenArticoli As WelsavioProDataSet.Zen_Q_ArticoliRow In ArticoliInUso

                UpdateProgress(addProgressBar, iProgresso)
                ' Loads at most this article's stored checksum into the shared table. FindByCodart
                ' then looks it up by its key.
                SyncTableChecksumsAdapter.FillByCodart(sync.Checksums, RowZenArticoli.Codart)
                Dim dbRow As SyncDBDataSet.ChecksumsRow = sync.Checksums.FindByCodart(RowZenArticoli.Codart)
                ' Despite its name, this is the checksum of the current row data, which is
                ' compared with the stored one.
                Dim oldCheckSum As String = SyncUtil.ComputeCheckSum(RowZenArticoli)

                ' Three cases. With no stored row, a new checksum row is added and the article is
                ' queued. When the stored value differs, it is overwritten and the article is
                ' queued. When the values are equal, nothing is queued. For example, stored "X"
                ' against computed "Y" rewrites the row to "Y" and publishes the article.
                If dbRow Is Nothing Then
                    dbRow = sync.Checksums.NewChecksumsRow
                    dbRow.Codart = RowZenArticoli.Codart
                    dbRow.Checksum = oldCheckSum
                    sync.Checksums.AddChecksumsRow(dbRow)
                    ArticoliDaPubblicare.ImportRow(RowZenArticoli)
                ElseIf dbRow.Checksum <> oldCheckSum Then
                    dbRow.Checksum = oldCheckSum
                    ArticoliDaPubblicare.ImportRow(RowZenArticoli)
                End If

                iProgresso += 1

            Next

            Finish(addProgressBar)
#End Region

#Region "Eliminazione Articoli"
            ' Reuses the same variable for the articles no longer in use. Only this second table
            ' is still referenced when the disposal section runs.
            ArticoliInUso = TableAdapterArticoli.GetData_NonInUso()
            UpdateMinimum(deleteProgressBar, 0)
            UpdateMaximum(deleteProgressBar, ArticoliInUso.Count)
            iProgresso = 0

            For Each RowZenArticoli As WelsavioProDataSet.Zen_Q_ArticoliRow In ArticoliInUso
                UpdateProgress(deleteProgressBar, iProgresso)
                SyncTableChecksumsAdapter.FillByCodart(sync.Checksums, RowZenArticoli.Codart)
                Dim dbRow As SyncDBDataSet.ChecksumsRow = sync.Checksums.FindByCodart(RowZenArticoli.Codart)
                ' Only articles that have a stored checksum, and were therefore published before,
                ' are retired. Delete marks the row so that the final Update removes it from the
                ' sync database.
                If dbRow IsNot Nothing Then
                    dbRow.Delete()
                    ArticoliNonPiuInUso.ImportRow(RowZenArticoli)
                End If
                iProgresso += 1
            Next

            Finish(deleteProgressBar)

#End Region

#Region "Compilazione file"
            UpdateMinimum(buildFileProgressBar, 0)
            ' One step per output row: every changed article plus every retired one.
            UpdateMaximum(buildFileProgressBar, ArticoliDaPubblicare.Count + ArticoliNonPiuInUso.Count)
            iProgresso = 0
            Dim sb As New StringBuilder
            ' Each language row adds two columns to the header and two fields to every data row,
            ' so the column count grows with the number of languages.
            Dim Lingue As WelsavioProDataSet.Tabella_genericaDataTable = TabellaGenericaTableAdapter.GetData_Lingue()
            ' The txt setting gives tab-separated fields with no quoting. Empty fields become a
            ' single space, and embedded quotes are left as they are, because the replacement maps
            ' a quote to itself. Otherwise the output is comma-separated and every field is
            ' wrapped in double quotes. Embedded quotes are then doubled, so AB"1 becomes "AB""1",
            ' and an empty field becomes "".
            Dim fieldSeparator As String = If(My.Settings.UseTxtExtensionForZenCart, vbTab, ",")
            Dim wrapOpen As String = If(My.Settings.UseTxtExtensionForZenCart, "", """")
            Dim wrapEmpty As String = If(My.Settings.UseTxtExtensionForZenCart, " ", """""")
            ' wrapOpen also serves as the closing wrapper on every field. wrapClose is only the
            ' character searched for when escaping.
            Dim wrapClose = """"
            Dim escapedWrapClose = If(My.Settings.UseTxtExtensionForZenCart, """", """""")

            ' --- header del file ---
            sb.Append("v_products_model" + fieldSeparator)
            sb.Append("v_products_image" + fieldSeparator)
            For Each RowLingua As WelsavioProDataSet.Tabella_genericaRow In Lingue
                sb.Append("v_products_name_" + RowLingua.c1 + fieldSeparator)
                sb.Append("v_products_description_" + RowLingua.c1 + fieldSeparator)
            Next
            sb.Append("v_products_weight" + fieldSeparator)
            sb.Append("v_manufacturers_name" + fieldSeparator)
            sb.Append("v_categories_name_1" + fieldSeparator)
            sb.Append("v_categories_name_2" + fieldSeparator)
            sb.Append("v_categories_name_3" + fieldSeparator)
            sb.Append("v_products_price" + fieldSeparator)
            sb.Append("v_products_quantity" + fieldSeparator)
            sb.Append("v_tax_class_title" + fieldSeparator)
            sb.Append("v_date_added" + fieldSeparator)
            sb.Append("v_min_order_quant" + fieldSeparator)
            sb.Append("v_products_price_w" + fieldSeparator)
            sb.Append("v_status" + fieldSeparator)
            ' In txt mode every line, including the header, ends with this marker after the
            ' trailing field separator.
            If My.Settings.UseTxtExtensionForZenCart Then sb.Append("EOREOR")
            sb.AppendLine()

            ' --- righe del file ---
            For Each RowZenArticoli As WelsavioProDataSet.Zen_Q_ArticoliRow In ArticoliDaPubblicare
                UpdateProgress(buildFileProgressBar, iProgresso)

                ' codart
                sb.Append(wrapOpen + RowZenArticoli.Codart.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)

                ' Immagine
                If File.Exists(SyncUtil.PercorsoImmagineArticolo(RowZenArticoli.Codart, SyncUtil.TipoImmagini.Piccole, 0)) Then
                    sb.Append(wrapOpen + SyncUtil.PercorsoRelativoImmagineSito(RowZenArticoli.Codart) + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapEmpty + fieldSeparator)
                End If

                ' Descrizione e noteHTML multilingua
                For Each rowLingua As WelsavioProDataSet.Tabella_genericaRow In Lingue
                    ' The default language reads the article's own fields. Every other language
                    ' queries Articoli_Lingue by article code and language code, once per article
                    ' and language.
                    If rowLingua.predefinito Then
                        If Not RowZenArticoli.IsDescrizioneNull Then
                            sb.Append(wrapOpen + RowZenArticoli.Descrizione.ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        Else
                            sb.Append(wrapEmpty + fieldSeparator)
                        End If

                        ' The long description prefers NoteHTML, with CRLF pairs turned into
                        ' spaces before HTML conversion, so no line break falls inside a field. It
                        ' falls back to NoteDescr, then to an empty field.
                        If Not RowZenArticoli.IsNoteHTMLNull Then
                            sb.Append(wrapOpen + RowZenArticoli.NoteHTML.Replace(vbCrLf, " ").ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        ElseIf Not RowZenArticoli.IsNoteDescrNull Then
                            sb.Append(wrapOpen + RowZenArticoli.NoteDescr.ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        Else
                            sb.Append(wrapEmpty + fieldSeparator)
                        End If
                    Else
                        Articoli_Lingue = Articoli_LingueTableAdapter.GetDataByCodartCodLingua(RowZenArticoli.Codart, rowLingua.codtab)

                        ' With no translation row, two empty fields are still written so the row
                        ' keeps the header's column count.
                        If Articoli_Lingue.Count > 0 Then
                            If Not Articoli_Lingue(0).IsDescrizioneNull Then
                                sb.Append(wrapOpen + Articoli_Lingue(0).Descrizione.ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                            Else
                                sb.Append(wrapEmpty + fieldSeparator)
                            End If

                            If Not Articoli_Lingue(0).IsNoteHTMLNull Then
                                sb.Append(wrapOpen + Articoli_Lingue(0).NoteHTML.Replace(vbCrLf, " ").ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                            ElseIf Not Articoli_Lingue(0).IsNoteDescrNull Then
                                sb.Append(wrapOpen + Articoli_Lingue(0).NoteDescr.ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                            Else
                                sb.Append(wrapEmpty + fieldSeparator)
                            End If
                        Else
                            sb.Append(wrapEmpty + fieldSeparator)
                            sb.Append(wrapEmpty + fieldSeparator)
                        End If
                    End If
                Next

                ' Peso
                If Not RowZenArticoli.IsPesoNull Then
                    ' The number's ToString follows the current culture, so a comma decimal
                    ' separator is turned into a dot. For example, 1,5 is written as 1.5.
                    sb.Append(wrapOpen + RowZenArticoli.Peso.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapOpen + "0" + wrapOpen + fieldSeparator)
                End If

                ' Produttore
                If Not RowZenArticoli.IsMarcaNull Then
                    ' Brand description is looked up per article. A missing brand row or a null
                    ' description gives an empty field.
                    Marche = TabellaGenericaTableAdapter.GetMarcaData(RowZenArticoli.Marca)
                    If Marche.Count > 0 AndAlso Not Marche(0).IsdescrizioneNull Then
                        sb.Append(wrapOpen + Marche(0).descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                Else
                    sb.Append(wrapEmpty + fieldSeparator)
                End If

                ' Categorie
                If My.Settings.UseTxtExtensionForZenCart Then
                    ' --- più campi ---
                    Dim cat = SyncUtil.Categoria1(RowZenArticoli.Codart)
                    If Not cat Is Nothing AndAlso Not String.IsNullOrEmpty(cat.Descrizione) Then
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                    cat = SyncUtil.Categoria2(RowZenArticoli.Codart)
                    If Not cat Is Nothing AndAlso Not String.IsNullOrEmpty(cat.Descrizione) Then
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                    cat = SyncUtil.Categoria3(RowZenArticoli.Codart)
                    If Not cat Is Nothing AndAlso Not String.IsNullOrEmpty(cat.Descrizione) Then
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                Else
                    ' --- campo unico che duplica la stessa categoria su 3 (pessima soluzione ma unica alternativa ad un file csv pazzesco) ---
                    Dim cat = SyncUtil.CategoriaAggregata(RowZenArticoli.Codart)
                    If Not cat Is Nothing AndAlso Not String.IsNullOrEmpty(cat.Descrizione) Then
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                        sb.Append(wrapEmpty + fieldSeparator)
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                End If

                ' Prezzo pubblico
                If Not RowZenArticoli.IsPrezzoPubblicoNull Then
                    ' Rounded to four decimals before formatting. For example, 12.345678 becomes
                    ' 12.3457.
                    sb.Append(wrapOpen + Math.Round(RowZenArticoli.PrezzoPubblico, 4).ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapOpen + "0" + wrapOpen + fieldSeparator)
                End If

                ' Giacenza
                If Not RowZenArticoli.IsGiacenzaNull Then
                    sb.Append(wrapOpen + RowZenArticoli.Giacenza.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    ' A null stock value is written as 99999 rather than left empty.
                    sb.Append(wrapOpen + "99999" + wrapOpen + fieldSeparator)
                End If

                ' Iva
                If Not RowZenArticoli.IsCodivaNull Then
                    ' VAT description is looked up by code. A missing code, a missing row or a
                    ' null description all produce the literal "-- nessuno --".
                    Tabella_iva = Tabella_ivaTableAdapter.GetDataByCod_iva(RowZenArticoli.Codiva)
                    If Tabella_iva.Count > 0 AndAlso Not Tabella_iva(0).IsDescrizioneNull Then
                        sb.Append(wrapOpen + Tabella_iva(0).Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapOpen + "-- nessuno --" + wrapOpen + fieldSeparator)
                    End If
                Else
                    sb.Append(wrapOpen + "-- nessuno --" + wrapOpen + fieldSeparator)
                End If

                ' Data di aggiunta del prodotto
                sb.Append(wrapOpen + "2000-00-00 09:00:00" + wrapOpen + fieldSeparator)

                ' Quantità minima acquistabile
                If Not RowZenArticoli.IsQtaMinOrdineNull Then
                    sb.Append(wrapOpen + RowZenArticoli.QtaMinOrdine.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    ' 0R.ToString() yields "0", so the Replace has nothing to change here.
                    sb.Append(wrapOpen + 0R.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                End If

                ' Prezzi da listini
                If Not RowZenArticoli.IsPrezziListiniNull Then
                    ' PrezziListini is already a string. Every comma in it becomes a dot, not only
                    ' decimal separators.
                    sb.Append(wrapOpen + RowZenArticoli.PrezziListini.Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapOpen + 0R.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                End If

                ' Stato del prodotto
                sb.Append(wrapOpen + "1" + wrapOpen + fieldSeparator)

                ' --- fine della riga ---
                If My.Settings.UseTxtExtensionForZenCart Then sb.Append("EOREOR")
                sb.AppendLine()

                iProgresso += 1
            Next

            ' Produces rows in the same layout as the loop above, from the retired articles. The
            ' only difference is the status field value "9".
            For Each RowZenArticoli As WelsavioProDataSet.Zen_Q_ArticoliRow In ArticoliNonPiuInUso
                UpdateProgress(buildFileProgressBar, iProgresso)

                ' codart
                sb.Append(wrapOpen + RowZenArticoli.Codart.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)

                ' Immagine
                If File.Exists(SyncUtil.PercorsoImmagineArticolo(RowZenArticoli.Codart, SyncUtil.TipoImmagini.Piccole, 0)) Then
                    sb.Append(wrapOpen + SyncUtil.PercorsoRelativoImmagineSito(RowZenArticoli.Codart) + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapEmpty + fieldSeparator)
                End If

                ' Descrizione e noteHTML multilingua
                For Each rowLingua As WelsavioProDataSet.Tabella_genericaRow In Lingue
                    If rowLingua.predefinito Then
                        If Not RowZenArticoli.IsDescrizioneNull Then
                            sb.Append(wrapOpen + RowZenArticoli.Descrizione.ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        Else
                            sb.Append(wrapEmpty + fieldSeparator)
                        End If

                        If Not RowZenArticoli.IsNoteHTMLNull Then
                            sb.Append(wrapOpen + RowZenArticoli.NoteHTML.Replace(vbCrLf, " ").ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        ElseIf Not RowZenArticoli.IsNoteDescrNull Then
                            sb.Append(wrapOpen + RowZenArticoli.NoteDescr.ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        Else
                            sb.Append(wrapEmpty + fieldSeparator)
                        End If
                    Else
                        Articoli_Lingue = Articoli_LingueTableAdapter.GetDataByCodartCodLingua(RowZenArticoli.Codart, rowLingua.codtab)

                        If Articoli_Lingue.Count > 0 Then
                            If Not Articoli_Lingue(0).IsDescrizioneNull Then
                                sb.Append(wrapOpen + Articoli_Lingue(0).Descrizione.ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                            Else
                                sb.Append(wrapEmpty + fieldSeparator)
                            End If

                            If Not Articoli_Lingue(0).IsNoteHTMLNull Then
                                sb.Append(wrapOpen + Articoli_Lingue(0).NoteHTML.Replace(vbCrLf, " ").ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                            ElseIf Not Articoli_Lingue(0).IsNoteDescrNull Then
                                sb.Append(wrapOpen + Articoli_Lingue(0).NoteDescr.ToHTML.Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                            Else
                                sb.Append(wrapEmpty + fieldSeparator)
                            End If
                        Else
                            sb.Append(wrapEmpty + fieldSeparator)
                            sb.Append(wrapEmpty + fieldSeparator)
                        End If
                    End If
                Next

                ' Peso
                If Not RowZenArticoli.IsPesoNull Then
                    sb.Append(wrapOpen + RowZenArticoli.Peso.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapOpen + "0" + wrapOpen + fieldSeparator)
                End If

                ' Produttore
                If Not RowZenArticoli.IsMarcaNull Then
                    Marche = TabellaGenericaTableAdapter.GetMarcaData(RowZenArticoli.Marca)
                    If Marche.Count > 0 AndAlso Not Marche(0).IsdescrizioneNull Then
                        sb.Append(wrapOpen + Marche(0).descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                Else
                    sb.Append(wrapEmpty + fieldSeparator)
                End If

                ' Categorie
                If My.Settings.UseTxtExtensionForZenCart Then
                    ' --- più campi ---
                    Dim cat = SyncUtil.Categoria1(RowZenArticoli.Codart)
                    If Not cat Is Nothing AndAlso Not String.IsNullOrEmpty(cat.Descrizione) Then
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                    cat = SyncUtil.Categoria2(RowZenArticoli.Codart)
                    If Not cat Is Nothing AndAlso Not String.IsNullOrEmpty(cat.Descrizione) Then
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                    cat = SyncUtil.Categoria3(RowZenArticoli.Codart)
                    If Not cat Is Nothing AndAlso Not String.IsNullOrEmpty(cat.Descrizione) Then
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                Else
                    ' --- campo unico che duplica la stessa categoria su 3 (pessima soluzione ma unica alternativa ad un file csv pazzesco) ---
                    Dim cat = SyncUtil.CategoriaAggregata(RowZenArticoli.Codart)
                    If Not cat Is Nothing AndAlso Not String.IsNullOrEmpty(cat.Descrizione) Then
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                        sb.Append(wrapOpen + cat.Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapEmpty + fieldSeparator)
                        sb.Append(wrapEmpty + fieldSeparator)
                        sb.Append(wrapEmpty + fieldSeparator)
                    End If
                End If

                ' Prezzo pubblico
                If Not RowZenArticoli.IsPrezzoPubblicoNull Then
                    sb.Append(wrapOpen + Math.Round(RowZenArticoli.PrezzoPubblico, 4).ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapOpen + "0" + wrapOpen + fieldSeparator)
                End If

                ' Giacenza
                If Not RowZenArticoli.IsGiacenzaNull Then
                    sb.Append(wrapOpen + RowZenArticoli.Giacenza.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapOpen + "99999" + wrapOpen + fieldSeparator)
                End If

                ' Iva
                If Not RowZenArticoli.IsCodivaNull Then
                    Tabella_iva = Tabella_ivaTableAdapter.GetDataByCod_iva(RowZenArticoli.Codiva)
                    If Tabella_iva.Count > 0 AndAlso Not Tabella_iva(0).IsDescrizioneNull Then
                        sb.Append(wrapOpen + Tabella_iva(0).Descrizione.ToHTML().Replace(wrapClose, escapedWrapClose) + wrapOpen + fieldSeparator)
                    Else
                        sb.Append(wrapOpen + "-- nessuno --" + wrapOpen + fieldSeparator)
                    End If
                Else
                    sb.Append(wrapOpen + "-- nessuno --" + wrapOpen + fieldSeparator)
                End If

                ' Data di aggiunta del prodotto
                sb.Append(wrapOpen + "2000-00-00 09:00:00" + wrapOpen + fieldSeparator)

                ' Quantità minima acquistabile
                If Not RowZenArticoli.IsQtaMinOrdineNull Then
                    sb.Append(wrapOpen + RowZenArticoli.QtaMinOrdine.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapOpen + 0R.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                End If

                ' Prezzi da listini
                If Not RowZenArticoli.IsPrezziListiniNull Then
                    sb.Append(wrapOpen + RowZenArticoli.PrezziListini.Replace(",", ".") + wrapOpen + fieldSeparator)
                Else
                    sb.Append(wrapOpen + 0R.ToString().Replace(",", ".") + wrapOpen + fieldSeparator)
                End If

                ' Stato del prodotto
                sb.Append(wrapOpen + "9" + wrapOpen + fieldSeparator)

                ' --- fine della riga ---
                If My.Settings.UseTxtExtensionForZenCart Then sb.Append("EOREOR")
                sb.AppendLine()
                iProgresso += 1
            Next

            ' The extension follows the same setting as the field format, and the file is placed
            ' directly under the profile's base path. Any earlier file is deleted and replaced.
            ' WriteAllText with no encoding argument writes UTF-8.
            Dim targetFilePath As String = Combine(Profile.BasePath, If(My.Settings.UseTxtExtensionForZenCart, "articoli.txt", "articoli.csv"))
            If File.Exists(targetFilePath) Then File.Delete(targetFilePath)
            File.WriteAllText(targetFilePath, sb.ToString())
            Finish(buildFileProgressBar)

#End Region

#Region "Pubblicazione sito"

            ' Declared outside the Try because the image upload below reuses these credentials for
            ' its second connection.
            Dim cred As Net.NetworkCredential
            UpdateMinimum(connectProgressBar, 0)
            UpdateMaximum(connectProgressBar, 100)
            ' The FTP settings are read from Current.Profile, while the database connections above
            ' use the Profile argument. The connection requires TLS on both the control and data
            ' channels.
            Dim FTPClient As FTPSClient = New FTPSClient
            Try
                UpdateProgress(connectProgressBar, 50)
                cred = New Net.NetworkCredential( _
                    Current.Profile.FtpUserName, _
                    Current.Profile.FtpPassword)

                FTPClient.Connect( _
                    Current.Profile.FtpServer, _
                    Current.Profile.FtpPort, _
                    cred, _
                    ESSLSupportMode.ControlAndDataChannelsRequired)


                UpdateProgress(connectProgressBar, 75)
                ' Changes to the configured initial path first. A nonexistent path therefore fails
                ' here, before anything is uploaded.
                FTPClient.SetCurrentDirectory(Current.Profile.FtpInitialPath)
                UpdateProgress(connectProgressBar, 100)

                UpdateMinimum(uploadFileProgressBar, 0)
                UpdateMaximum(uploadFileProgressBar, 1)

                ' Builds an absolute path ending in the temp folder, adding a leading slash when
                ' missing. For example, "shop" becomes "/shop/temp" and "/shop" becomes
                ' "/shop/temp".
                If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
                    FTPClient.SetCurrentDirectory("/" + Current.Profile.FtpInitialPath + "/temp")
                Else
                    FTPClient.SetCurrentDirectory(Current.Profile.FtpInitialPath + "/temp")
                End If

                ' ASCII mode for the text file. The remote name is the local file name without its
                ' directory.
                FTPClient.SetTransferMode(AlexPilotti.FTPS.Common.ETransferMode.Ascii)
                FTPClient.PutFile(targetFilePath, GetFileName(targetFilePath))
                UpdateProgress(uploadFileProgressBar, 1)
                FTPClient.Close()
            Catch
                FTPClient.Dispose()
                Throw
            End Try

            ' Opened only here, which is why the outer Catch also closes it.
            ImageTableAdapter.Connection.Open()
            Articoli = ImageTableAdapter.GetData_ImmaginiModificate()
            UpdateMinimum(uploadImagesProgressBar, 0)
            ' The collection loop advances the counter once per article, and the upload loop
            ' continues the same counter once per image.
            UpdateMaximum(uploadImagesProgressBar, Articoli.Count * 2)
            Dim FtpImages As New List(Of FtpImage)
            Dim FtpImage As FtpImage = Nothing


            iProgresso = 0
            For Each articolo As WelsavioProDataSet.ArticoliRow In Articoli
                UpdateProgress(uploadImagesProgressBar, iProgresso)
                ' For every index from 0 to the highest one, the small, medium and large variants
                ' are checked. Only files that exist locally are queued.
                Dim indiceMassimoImmagine As Integer = SyncUtil.IndiceMassimoImmagine(articolo.Codart)
                For i As Integer = 0 To indiceMassimoImmagine
                    Dim pathImmagine As String = SyncUtil.PercorsoImmagineArticolo(articolo.Codart, SyncUtil.TipoImmagini.Piccole, i)
                    If File.Exists(pathImmagine) Then
                        ' Takes the part of the path after BasePath\Images\ (the +1 skips the
                        ' separator), keeps its directory, and switches to forward slashes. For
                        ' example, BasePath\Images\a\b\x.jpg gives "a/b". This relies on image
                        ' paths lying under that folder.
                        Dim relativePath As String = Path.GetDirectoryName(pathImmagine.Substring(Path.Combine(Current.Profile.BasePath, "Images").Length + 1)).Replace("\", "/")
                        FtpImage = New FtpImage(articolo.Codart, pathImmagine, relativePath)
                        FtpImages.Add(FtpImage)
                    End If
                    pathImmagine = SyncUtil.PercorsoImmagineArticolo(articolo.Codart, SyncUtil.TipoImmagini.Medie, i)
                    If File.Exists(pathImmagine) Then
                        Dim relativePath As String = Path.GetDirectoryName(pathImmagine.Substring(Path.Combine(Current.Profile.BasePath, "Images").Length + 1)).Replace("\", "/")
                        FtpImage = New FtpImage(articolo.Codart, pathImmagine, relativePath)
                        FtpImages.Add(FtpImage)
                    End If
                    pathImmagine = SyncUtil.PercorsoImmagineArticolo(articolo.Codart, SyncUtil.TipoImmagini.Grandi, i)
                    If File.Exists(pathImmagine) Then
                        Dim relativePath As String = Path.GetDirectoryName(pathImmagine.Substring(Path.Combine(Current.Profile.BasePath, "Images").Length + 1)).Replace("\", "/")
                        FtpImage = New FtpImage(articolo.Codart, pathImmagine, relativePath)
                        FtpImages.Add(FtpImage)
                    End If
                Next
                iProgresso += 1
            Next

            If FtpImages.Count > 0 Then
                ' A fresh connection for the images, using the same server, port, TLS mode and
                ' credentials as the file upload.
                FTPClient = New FTPSClient
                FTPClient.Connect( _
                    Current.Profile.FtpServer, _
                    Current.Profile.FtpPort, _
                    cred, _
                    ESSLSupportMode.ControlAndDataChannelsRequired)

                ' Collects the code of every article with at least one failed image upload.
                Dim codartFalliti As New HashSet(Of String)
                For Each FtpImage In FtpImages
                    UpdateProgress(uploadImagesProgressBar, iProgresso)

                    ' Each image starts again from the absolute images root, built like the temp
                    ' path above. The relative folder walk below then always begins from the same
                    ' place.
                    If Not Current.Profile.FtpInitialPath.StartsWith("/") Then
                        FTPClient.SetCurrentDirectory("/" + Current.Profile.FtpInitialPath + "/" + Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                    Else
                        FTPClient.SetCurrentDirectory(Current.Profile.FtpInitialPath + "/" + Current.Profile.FtpImagesRelativePath.Replace("\", "/"))
                    End If

                    If Not String.IsNullOrEmpty(FtpImage.CartellaRemota) Then
                        Dim pathElements As String() = FtpImage.CartellaRemota.Split("/"c)
                        For i As Integer = 0 To pathElements.Length - 1

                            ' A failed directory change is treated as a missing folder: it is
                            ' created and then entered. For example, "a/b" creates a and b as
                            ' needed, one level at a time.
                            Try
                                FTPClient.SetCurrentDirectory(pathElements(i))
                            Catch ex As Exception
                                FTPClient.MakeDir(pathElements(i))
                                FTPClient.SetCurrentDirectory(pathElements(i))
                            End Try

                        Next
                    End If

                    ' An upload failure is shown to the user and recorded, and the loop moves on
                    ' to the next image instead of aborting the pass.
                    Try
                        FTPClient.PutFile(FtpImage.PercorsoLocale, GetFileName(FtpImage.PercorsoLocale))
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Errore pubblicazione " + GetFileName(FtpImage.PercorsoLocale), MessageBoxButton.OK, MessageBoxImage.Exclamation)
                        codartFalliti.Add(FtpImage.Codart)
                    End Try


                    iProgresso += 1

                Next
                ' ImpostaAggiornamentoImmagini(False, ...) is called once per queued image, not
                ' per article, and is skipped for any article in the failed set. Articles with no
                ' existing image file are never queued, so they are not touched here.
                For Each FtpImage In FtpImages
                    If Not codartFalliti.Contains(FtpImage.Codart) Then ImageTableAdapter.ImpostaAggiornamentoImmagini(False, FtpImage.Codart)
                Next
                FTPClient.Close()
            End If

            ImageTableAdapter.Connection.Close()
            Finish(uploadImagesProgressBar)
#End Region

#Region "Ultime operazioni"

            ' No work is tied to this bar; it is simply filled at this point.
            Finish(disconnectProgressBar)

            ' Writes every pending added, changed and deleted checksum row in one call. It runs
            ' only after the file and images are uploaded, so a failure earlier in the pass leaves
            ' the stored checksums unchanged.
            SyncTableChecksumsAdapter.Update(sync.Checksums)

            SyncTableChecksumsAdapter.Connection.Close()
            TabellaGenericaTableAdapter.Connection.Close()
            Tabella_ivaTableAdapter.Connection.Close()

#End Region

#Region "Dispose"
            ' Releases adapters and tables. ArticoliInUso now refers to the not-in-use table
            ' loaded for the deletion phase.
            SyncTableChecksumsAdapter.Dispose()
            Articoli_LingueTableAdapter.Dispose()
            TabellaGenericaTableAdapter.Dispose()
            TableAdapterArticoli.Dispose()
            ImageTableAdapter.Dispose()

            ArticoliNonPiuInUso.Dispose()
            ArticoliDaPubblicare.Dispose()
            ArticoliInUso.Dispose()
            Lingue.Dispose()

            ' Dispose dei DataTable
            If Not Articoli Is Nothing Then Articoli.Dispose()
            If Not Articoli_Lingue Is Nothing Then Articoli_Lingue.Dispose()
            If Not Marche Is Nothing Then Marche.Dispose()
            If Not Tabella_iva Is Nothing Then Tabella_iva.Dispose()

            '	Dispose delle strutture non gestite accessorie
            FTPClient.Dispose()
        Catch
            ' Closes every connection the method may have opened and rethrows, so the worker
            ' reports the original exception.
            SyncTableChecksumsAdapter.Connection.Close()
            TabellaGenericaTableAdapter.Connection.Close()
            Tabella_ivaTableAdapter.Connection.Close()
            ImageTableAdapter.Connection.Close()
            Throw
        End Try
#End Region

    End Sub

#Region "interfaccia IProgresContext"
    ''' <summary>
    ''' Deve rispondere False
    ''' </summary>
    ReadOnly Property Canceled(Bar As ProgressBar) As Boolean Implements IProgresContext.Canceled
        Get
            ' Ignores the bar argument, so no caller going through IProgresContext ever sees a
            ' cancellation request.
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Returns the shared current profile rather than the argument passed to Sincronizza.
    ''' </summary>
    Public ReadOnly Property Profile As SyncProfile Implements IProgresContext.Profile
        Get
            Return Current.Profile
        End Get
    End Property

#End Region

#Region "Progress, Update"
    ''' <summary>
    ''' Runs on the UI thread and reads Maximum at that moment, so it picks up an UpdateMaximum
    ''' queued before it.
    ''' </summary>
    Private Sub FinishMethod(bar As ProgressBar)

        bar.SetValue(ProgressBar.ValueProperty, bar.GetValue(ProgressBar.MaximumProperty))

    End Sub

    Private Delegate Sub FinishDelegate(bar As ProgressBar)

    ''' <summary>
    ''' Safe to call from the worker thread. BeginInvoke queues FinishMethod on the window's
    ''' Dispatcher and returns immediately. Calls made at the same priority run in the order they
    ''' were queued.
    ''' </summary>
    Public Sub Finish(bar As ProgressBar) Implements IProgresContext.Finish

        Dim del As New FinishDelegate(AddressOf FinishMethod)

        Dispatcher.BeginInvoke(del, DispatcherPriority.Background, bar)

    End Sub

    ''' <summary>
    ''' Runs on the UI thread and sets the bar's Minimum.
    ''' </summary>
    Private Sub UpdateMimimumMethod(bar As ProgressBar, mimimum As Double)

        bar.SetValue(ProgressBar.MinimumProperty, mimimum)

    End Sub

    Private Delegate Sub UpdateMimimumDelegate(bar As ProgressBar, mimimum As Double)

    ''' <summary>
    ''' Same pattern as Finish: queues the Minimum change at Background priority without waiting for
    ''' it.
    ''' </summary>
    Public Sub UpdateMinimum(bar As ProgressBar, mimimum As Double) Implements IProgresContext.UpdateMinimum

        Dim del As New UpdateMimimumDelegate(AddressOf UpdateMimimumMethod)

        Dispatcher.BeginInvoke(del, DispatcherPriority.Background, bar, mimimum)

    End Sub

    ''' <summary>
    ''' Runs on the UI thread and sets the bar's Maximum.
    ''' </summary>
    Private Sub UpdateMaximumMethod(bar As ProgressBar, maximum As Double)

        bar.SetValue(ProgressBar.MaximumProperty, maximum)

    End Sub

    Private Delegate Sub UpdateMaximumDelegate(bar As ProgressBar, maximum As Double)

    ''' <summary>
    ''' Queued asynchronously at the same priority as UpdateProgress. A maximum set before a loop
    ''' therefore applies before that loop's progress values.
    ''' </summary>
    Public Sub UpdateMaximum(bar As ProgressBar, maximum As Double) Implements IProgresContext.UpdateMaximum

        Dim del As New UpdateMaximumDelegate(AddressOf UpdateMaximumMethod)

        Dispatcher.BeginInvoke(del, DispatcherPriority.Background, bar, maximum)

    End Sub

    ''' <summary>
    ''' Runs on the UI thread and sets the bar's Value.
    ''' </summary>
    Private Sub UpdateProgressMethod(bar As ProgressBar, progress As Double)

        bar.SetValue(ProgressBar.ValueProperty, progress)

    End Sub

    Private Delegate Sub UpdateProgressDelegate(bar As ProgressBar, progress As Double)

    ''' <summary>
    ''' Called once per processed item, so a long phase can queue many pending updates on the
    ''' Dispatcher. Each update is applied in order at Background priority.
    ''' </summary>
    Public Sub UpdateProgress(bar As ProgressBar, progress As Double) Implements IProgresContext.UpdateProgress

        Dim del As New UpdateProgressDelegate(AddressOf UpdateProgressMethod)

        Dispatcher.BeginInvoke(del, DispatcherPriority.Background, bar, progress)

    End Sub

#End Region
    ''' <summary>
    ''' Starts the pass as soon as the window is shown, passing the current profile as the worker
    ''' argument.
    ''' </summary>
    Private Sub DinProSyncWindow_Loaded(sender As Object, e As RoutedEventArgs)
        Worker.RunWorkerAsync(Current.Profile)
    End Sub

    ''' <summary>
    ''' InitializeComponent runs first, so the progress bars exist before any worker code can post
    ''' updates to them.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta dalla finestra di progettazione.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Worker = New BackgroundWorker
        Worker.WorkerSupportsCancellation = True
        Worker.WorkerReportsProgress = True
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread. Exceptions are not caught here, so the BackgroundWorker passes
    ''' them to RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub Worker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles Worker.DoWork
        Dim request As SyncProfile = DirectCast(e.Argument, SyncProfile)
        Sincronizza(request)
    End Sub


    ''' <summary>
    ''' Shows exactly one message: cancelled, error with the full exception text including the stack
    ''' trace, or success.
    ''' </summary>
    Private Sub Worker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Worker.RunWorkerCompleted
        If e.Cancelled Then
            MessageBox.Show("L'operazione è stata annullata.", "Operazione annullata", MessageBoxButton.OK, MessageBoxImage.Exclamation)
        ElseIf e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.ToString(), "Si è verificato un errore", MessageBoxButton.OK, MessageBoxImage.Error)
        Else
            MessageBox.Show("Operazione completata con successo.", "Sincronizzato", MessageBoxButton.OK, MessageBoxImage.Information)
        End If
    End Sub

    ''' <summary>
    ''' Cancels closing while the worker is busy, so the window and its Dispatcher stay alive while
    ''' progress updates are still being posted to them.
    ''' </summary>
    Private Sub DinProSyncWindow_Closing(sender As Object, e As CancelEventArgs)
        If Worker.IsBusy Then
            MessageBox.Show("Attendere il completamento dell'operazione.", "Impossibile chiudere", MessageBoxButton.OK, MessageBoxImage.Exclamation)
            e.Cancel = True
        End If
    End Sub
End Class
