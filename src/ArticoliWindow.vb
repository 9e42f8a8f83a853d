' Lets the user search articles by a text filter, browse them in a sortable list, open one in a
' modal dialog, and copy one article's image files onto other selected articles. The Loaded
' handler resolves the dataset and view source from the window resources and sets the adapter's
' connection string, so it must run before any search fills the Articoli table. The search button
' and Enter in the search box both refill the table. Clicking a column header sorts the list and
' marks the column with an adorner. Ctrl+C in the list stores an article code that a later Ctrl+V
' uses as the image source.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Documents
Imports System.Windows.Input

Partial Public Class ArticoliWindow

    ''' <summary>
    ''' Taken from the window resources in the Loaded handler and Nothing before it, so a search run
    ''' earlier fails inside Popola's Try and is shown as an error.
    ''' </summary>
    Dim welsavioProDataSet As WelsavioProDataSet
    Dim articoliViewSource As System.Windows.Data.CollectionViewSource
    ''' <summary>
    ''' Created with the window, but its connection string is replaced on load with the one from
    ''' Current.Profile.
    ''' </summary>
    Dim articoliTableAdapter As New WelsavioProDataSetTableAdapters.ArticoliTableAdapter
    ''' <summary>
    ''' The header currently sorted on, paired with _CurAdorner below; both stay Nothing until the
    ''' first header click and are always assigned together.
    ''' </summary>
    Private _CurSortCol As GridViewColumnHeader = Nothing
    Private _CurAdorner As SortAdorner = Nothing
    ''' <summary>
    ''' Article code stored by Ctrl+C and kept until the window closes or the next Ctrl+C; Nothing
    ''' or empty makes Ctrl+V show a warning instead of pasting.
    ''' </summary>
    Private articoloCopiato As String = Nothing

    ''' <summary>
    ''' Reloads the Articoli table from the database, replacing its rows, and moves focus to the
    ''' list only when rows came back, so the arrow keys work there at once. The wait cursor is
    ''' reset on both the success and the error path.
    ''' </summary>
    Private Sub Popola()
        Try
            Me.Cursor = Input.Cursors.Wait
            ' The same search text is passed as both filter arguments of FillByFiltri.
            articoliTableAdapter.FillByFiltri(welsavioProDataSet.Articoli, searchTextBox.Text, searchTextBox.Text)
            Me.Cursor = Input.Cursors.Arrow
            If welsavioProDataSet.Articoli.Count > 0 Then
                articoliListView.Focus()
            End If
        Catch ex As Exception
            Me.Cursor = Input.Cursors.Arrow
            MessageBox.Show(ex.ToString, "Errore ricerca", MessageBoxButton.OK, MessageBoxImage.Error)
        End Try
    End Sub

    Private Sub searchButton_Click(sender As Object, e As RoutedEventArgs)
        Popola()
    End Sub

    Private Sub DinProArticoliWindow_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        Try
            ' FindResource throws if a key is missing; the Catch below reports it, and the fields
            ' stay unset.
            welsavioProDataSet = DirectCast(FindResource("WelsavioProDataSet"), WelsavioProDataSet)
            articoliViewSource = DirectCast(FindResource("ArticoliViewSource"), System.Windows.Data.CollectionViewSource)

            articoliTableAdapter.Connection.ConnectionString = Current.Profile.ConnectionString

            searchTextBox.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Errore caricamento maschera", MessageBoxButton.OK, MessageBoxImage.Error)
        End Try
    End Sub

    Private Sub searchTextBox_PreviewKeyUp(sender As Object, e As Input.KeyEventArgs) Handles searchTextBox.PreviewKeyUp
        If e.Key = Key.Enter Then
            Popola()
        End If
    End Sub

    ''' <summary>
    ''' The header's Tag holds the name of the property to sort by. A click on a new column always
    ''' sorts ascending. Repeated clicks on the same column alternate: ascending, then descending,
    ''' then ascending again, because newDir only changes when the current adorner shows ascending.
    ''' </summary>
    Private Sub GridViewColumnHeader_Click(sender As Object, e As RoutedEventArgs)
        Dim column As GridViewColumnHeader = sender
        Dim sortBy As String = column.Tag

        ' Removes the old arrow and the old sort so the list never holds more than one
        ' SortDescription or adorner.
        If _CurSortCol IsNot Nothing Then
            AdornerLayer.GetAdornerLayer(_CurSortCol).Remove(_CurAdorner)
            articoliListView.Items.SortDescriptions.Clear()
        End If

        Dim newDir As ListSortDirection = ListSortDirection.Ascending
        ' _CurAdorner is set whenever _CurSortCol is, so it is not Nothing once the first test
        ' passes.
        If _CurSortCol Is column AndAlso _CurAdorner.Direction = newDir Then
            newDir = ListSortDirection.Descending
        End If

        _CurSortCol = column
        _CurAdorner = New SortAdorner(_CurSortCol, newDir)
        AdornerLayer.GetAdornerLayer(_CurSortCol).Add(_CurAdorner)
        articoliListView.Items.SortDescriptions.Add(New SortDescription(sortBy, newDir))
    End Sub

    ''' <summary>
    ''' Does nothing when no row is selected. SelectedItem is a DataRowView, so its Row is cast to
    ''' the typed row to read Codart for the modal dialog.
    ''' </summary>
    Private Sub ApriArticoloSelezionato()
        If articoliListView.SelectedIndex >= 0 Then
            Dim articoloSelezionato As WelsavioProDataSet.ArticoliRow = CType(CType(articoliListView.SelectedItem, DataRowView).Row, WelsavioProDataSet.ArticoliRow)
            Dim dialog As New DorveNor.ArticleWindow With {.Codart = articoloSelezionato.Codart}
            dialog.ShowDialog()
        End If
    End Sub

    Private Sub articoliListView_MouseDoubleClick(sender As Object, e As MouseButtonEventArgs)
        ApriArticoloSelezionato()
    End Sub

    ''' <summary>
    ''' Enter is marked handled before the dialog opens, so the key does not go on to the list's
    ''' default handling.
    ''' </summary>
    Private Sub articoliListView_PreviewKeyUp(sender As Object, e As Input.KeyEventArgs)
        If e.Key = Key.Enter Then
            e.Handled = True
            ApriArticoloSelezionato()
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+C only records the code of SelectedItem, the first selected row; the image files are
    ''' read only at paste time, so Ctrl+V copies whatever the source article has on disk at that
    ''' moment.
    ''' </summary>
    Private Sub articoliListView_PreviewKeyDown(sender As Object, e As Input.KeyEventArgs)
        ' Copia immagini
        If articoliListView.SelectedIndex >= 0 Then
            If e.Key = Key.C Then
                If e.KeyboardDevice.IsKeyDown(Key.LeftCtrl) OrElse e.KeyboardDevice.IsKeyDown(Key.RightCtrl) Then
                    e.Handled = True
                    Dim articoloSelezionato As WelsavioProDataSet.ArticoliRow = CType(CType(articoliListView.SelectedItem, DataRowView).Row, WelsavioProDataSet.ArticoliRow)
                    articoloCopiato = articoloSelezionato.Codart
                    MessageBox.Show("Immagini ""copiate"". Usare <Ctrl>+V su uno o più articoli per ""incollarle"".", "Immagini copiate", MessageBoxButton.OK, MessageBoxImage.Information)
                End If
            End If
        End If

        ' Incolla immagini
        If articoliListView.SelectedItems.Count > 0 Then
            ' Ctrl+V needs at least one selected row. The source article may be among the selected
            ' rows; it is skipped further down.
            If e.Key = Key.V Then
                If e.KeyboardDevice.IsKeyDown(Key.LeftCtrl) OrElse e.KeyboardDevice.IsKeyDown(Key.RightCtrl) Then
                    e.Handled = True
                    If Not String.IsNullOrEmpty(articoloCopiato) Then
                        If MessageBox.Show("""Incollare"" le immagini copiate negli articoli selezionati, sovrascrivendo le eventuali immagini omologhe?", "Incollare?", MessageBoxButton.YesNo, MessageBoxImage.Question) = MessageBoxResult.Yes Then
                            Try
                                Me.Cursor = Input.Cursors.Wait

                                ' Creo un dataset temporaneo. Lo uso come raccoglitore delle immagini dell'articolo copiato.
                                Dim workingDataSet As New WorkingDataSet
                                ' Builds one row per image index from 0 to IndiceMassimoImmagine
                                ' inclusive, so a maximum of 2 gives rows with ID 0, 1 and 2. For
                                ' each of the three sizes, the path is stored only if that file
                                ' exists, so a null column means the source has no file of that
                                ' size at that index.
                                For i = 0 To SyncUtil.IndiceMassimoImmagine(articoloCopiato)
                                    Dim nuovoRigo = workingDataSet.ImmaginiArticolo.NewImmaginiArticoloRow
                                    nuovoRigo.ID = i

                                    Dim srcFilePath As String
                                    srcFilePath = SyncUtil.PercorsoImmagineArticolo(articoloCopiato, SyncUtil.TipoImmagini.Piccole, i)
                                    If IO.File.Exists(srcFilePath) Then
                                        nuovoRigo.PercorsoPiccole = srcFilePath
                                    End If

                                    srcFilePath = SyncUtil.PercorsoImmagineArticolo(articoloCopiato, SyncUtil.TipoImmagini.Medie, i)
                                    If IO.File.Exists(srcFilePath) Then
                                        nuovoRigo.PercorsoMedie = srcFilePath
                                    End If

                                    srcFilePath = SyncUtil.PercorsoImmagineArticolo(articoloCopiato, SyncUtil.TipoImmagini.Grandi, i)
                                    If IO.File.Exists(srcFilePath) Then
                                        nuovoRigo.PercorsoGrandi = srcFilePath
                                    End If

                                    workingDataSet.ImmaginiArticolo.AddImmaginiArticoloRow(nuovoRigo)
                                Next

                                ' Incollo le immagini nidondo quelle già presenti.
                                For Each articoloDestinazioneItem As DataRowView In articoliListView.SelectedItems
                                    Dim articoloDestinazione As WelsavioProDataSet.ArticoliRow = CType(articoloDestinazioneItem.Row, WelsavioProDataSet.ArticoliRow)
                                    ' Skips the source article, so it is never copied onto itself
                                    ' or stripped of its own images.
                                    If articoloDestinazione.Codart <> articoloCopiato Then
                                        For Each immaginiArticoloItem In workingDataSet.ImmaginiArticolo
                                            Dim immaginiArticolo As WorkingDataSet.ImmaginiArticoloRow = immaginiArticoloItem

                                            ' Destination paths use the same index ID as the
                                            ' source, so each image lands in the same slot on the
                                            ' destination article.
                                            Dim dstPathPiccole As String = SyncUtil.PercorsoImmagineArticolo(articoloDestinazione.Codart, SyncUtil.TipoImmagini.Piccole, immaginiArticolo.ID)
                                            Dim dstPathMedie As String = SyncUtil.PercorsoImmagineArticolo(articoloDestinazione.Codart, SyncUtil.TipoImmagini.Medie, immaginiArticolo.ID)
                                            Dim dstPathGrandi As String = SyncUtil.PercorsoImmagineArticolo(articoloDestinazione.Codart, SyncUtil.TipoImmagini.Grandi, immaginiArticolo.ID)
                                            Dim dstDir As String

                                            ' Piccole
                                            If Not immaginiArticolo.IsPercorsoPiccoleNull Then
                                                ' Creates the target folder first, because File.Copy
                                                ' does not create directories; True lets the copy
                                                ' overwrite an existing file.
                                                dstDir = IO.Path.GetDirectoryName(dstPathPiccole)
                                                If Not IO.Directory.Exists(dstDir) Then
                                                    IO.Directory.CreateDirectory(dstDir)
                                                End If
                                                IO.File.Copy(immaginiArticolo.PercorsoPiccole, dstPathPiccole, True)
                                            ElseIf IO.File.Exists(dstPathPiccole) Then
                                                IO.File.Delete(dstPathPiccole)
                                            End If

                                            ' Medie
                                            If Not immaginiArticolo.IsPercorsoMedieNull Then
                                                dstDir = IO.Path.GetDirectoryName(dstPathMedie)
                                                If Not IO.Directory.Exists(dstDir) Then
                                                    IO.Directory.CreateDirectory(dstDir)
                                                End If
                                                IO.File.Copy(immaginiArticolo.PercorsoMedie, dstPathMedie, True)
                                            ElseIf IO.File.Exists(dstPathMedie) Then
                                                IO.File.Delete(dstPathMedie)
                                            End If

                                            ' Grandi
                                            If Not immaginiArticolo.IsPercorsoGrandiNull Then
                                                dstDir = IO.Path.GetDirectoryName(dstPathGrandi)
                                                If Not IO.Directory.Exists(dstDir) Then
                                                    IO.Directory.CreateDirectory(dstDir)
                                                End If
                                                IO.File.Copy(immaginiArticolo.PercorsoGrandi, dstPathGrandi, True)
                                            ElseIf IO.File.Exists(dstPathGrandi) Then
                                                IO.File.Delete(dstPathGrandi)
                                            End If

                                            ' Runs once for every copied index, always with True,
                                            ' flagging the destination article's images as
                                            ' changed.
                                            SyncUtil.SegnaImmaginiModificate(articoloDestinazione.Codart, True)
                                        Next
                                    End If
                                Next

                                ' Reached only when every destination was processed without error.
                                workingDataSet.ImmaginiArticolo.Clear()

                                workingDataSet.Dispose()

                                MessageBox.Show("Immagini ""incollate"" con successo.", "Operazione completata", MessageBoxButton.OK, MessageBoxImage.Information)
                            Catch ex As Exception
                                ' An error stops the paste at the file that failed; files already
                                ' copied or deleted for earlier articles and indices stay as they
                                ' are.
                                MessageBox.Show(ex.ToString, "Errore durante la copia", MessageBoxButton.OK, MessageBoxImage.Error)
                            Finally
                                ' Runs on both paths, so the wait cursor never stays after success
                                ' or failure.
                                Me.Cursor = Input.Cursors.Arrow
                            End Try
                        End If
                    Else
                        MessageBox.Show("Non è stato scelto alcun articolo da cui copiare le immagini. Selezionare un articolo e premere <Ctrl>+C per farlo.", "Nessun'immagine copiata", MessageBoxButton.OK, MessageBoxImage.Warning)
                    End If
                End If
            End If
        End If
    End Sub

End Class
