' Edits one article. On load, the window fetches the article by Codart and builds in-memory rows
' in the shared working dataset: one row per language description and one per numbered image set.
' The XAML controls bind to those rows. The image buttons resize a chosen JPEG, or another size of
' the same set, to the profile's fixed width and height and overwrite the file on disk straight
' away. Description edits reach the database only when OK runs ScriviLingue. Codart must be set
' before the window loads, and the other methods rely on the article row and working tables that
' the load handler fills.
Imports System.IO
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Windows.Media.Imaging

Public Class ArticleWindow

    ''' <summary>
    ''' Article key. The load handler queries by it through its backing field, and the image methods
    ''' build file paths from it, so it has to be assigned before the window is shown.
    ''' </summary>
    Public Property Codart As String

    ''' <summary>
    ''' Taken from the window resources at load, so it is the same instance the XAML resource refers
    ''' to. It holds the editable language rows and image-set rows.
    ''' </summary>
    Private workingDataSet As WorkingDataSet
    ''' <summary>
    ''' Holds the database-side tables for the article, its translations and the lookup table. Each
    ''' adapter below fills one of them, and the same tables are refilled and reused for each query.
    ''' </summary>
    Private welsavioProDataSet As WelsavioProDataSet
    ''' <summary>
    ''' All three adapters get the profile's connection string in the load handler before any query
    ''' runs.
    ''' </summary>
    Private articoliTableAdapter As WelsavioProDataSetTableAdapters.ArticoliTableAdapter
    Private articoli_LingueTableAdapter As WelsavioProDataSetTableAdapters.Articoli_LingueTableAdapter
    Private tabella_genericaTableAdapter As WelsavioProDataSetTableAdapters.Tabella_genericaTableAdapter

    ''' <summary>
    ''' Creates the dataset and adapters, then loads the article. Only if a row came back does it
    ''' fill the labels and the language and image tables. With no match the window stays empty and
    ''' the two helpers, which index Articoli(0), are never called.
    ''' </summary>
    Private Sub DinProArticoloWindow_Loaded(sender As System.Object, e As System.Windows.RoutedEventArgs)

        workingDataSet = CType(Me.FindResource("WorkingDataSet"), WorkingDataSet)

        'WelsavioPro DataSet
        welsavioProDataSet = New WelsavioProDataSet
        articoliTableAdapter = New WelsavioProDataSetTableAdapters.ArticoliTableAdapter
        articoliTableAdapter.Connection.ConnectionString = Current.Profile.ConnectionString
        articoli_LingueTableAdapter = New WelsavioProDataSetTableAdapters.Articoli_LingueTableAdapter
        articoli_LingueTableAdapter.Connection.ConnectionString = Current.Profile.ConnectionString
        tabella_genericaTableAdapter = New WelsavioProDataSetTableAdapters.Tabella_genericaTableAdapter
        tabella_genericaTableAdapter.Connection.ConnectionString = Current.Profile.ConnectionString

        ' Reads the backing field of Codart. Only the first returned row is used below.
        articoliTableAdapter.FillByCodart(welsavioProDataSet.Articoli, _codart)

        If welsavioProDataSet.Articoli.Count > 0 Then

            Dim art As WelsavioProDataSet.ArticoliRow = welsavioProDataSet.Articoli(0)

            codartLabel.Content = art.Codart
            If Not art.IsDescrizioneNull Then
                descrizioneLabel.Content = art.Descrizione
            Else
                descrizioneLabel.Content = "Articolo senza descrizione"
            End If


            ' Both helpers take the article from Articoli(0), which is why they run only inside
            ' this check.
            LeggiLingue()

            LeggiImmagini()
        End If

    End Sub

    ''' <summary>
    ''' Writes each language row of the working table back to the database. The default language
    ''' goes into the article's own fields. Any other language is inserted or updated in
    ''' Articoli_Lingue when it has some text, and its existing record is deleted when all four
    ''' fields are null. Each language is saved with its own Update, so a failure partway leaves
    ''' earlier languages already written and the exception reaches OkButton_Click.
    ''' </summary>
    Private Sub ScriviLingue()
        If welsavioProDataSet.Articoli.Count > 0 Then

            For Each descRow In workingDataSet.DescrizioniInLingua

                ' Controlliamo se è la lingua predefinita
                tabella_genericaTableAdapter.FillBy_CodTabTipo(welsavioProDataSet.Tabella_generica,
                                                               descRow.CodLingua,
                                                               CByte(74))
                ' The default flag is read from the first lookup row, and a language with no
                ' lookup row is handled as non-default. Example: a non-default language whose four
                ' fields are all null falls to the last branch, and its translation record, if
                ' any, is deleted.
                If welsavioProDataSet.Tabella_generica.Count > 0 AndAlso welsavioProDataSet.Tabella_generica(0).predefinito Then


                    ' Dobbiamo editare la tabella Articoli
                    Dim artRow As WelsavioProDataSet.ArticoliRow = welsavioProDataSet.Articoli(0)

                    ' Each field is either copied or explicitly set to null, so clearing a text
                    ' box clears the database column too instead of keeping the old text.
                    If Not descRow.IsDescrizioneNull Then
                        artRow.Descrizione = descRow.Descrizione
                    Else
                        artRow.SetDescrizioneNull()
                    End If

                    If Not descRow.IsDescr_supplNull Then
                        artRow.Descr_Suppl = descRow.Descr_suppl
                    Else
                        artRow.SetDescr_SupplNull()
                    End If

                    If Not descRow.IsNoteDescrNull Then
                        artRow.NoteDescr = descRow.NoteDescr
                    Else
                        artRow.SetNoteDescrNull()
                    End If

                    If Not descRow.IsNoteHTMLNull Then
                        artRow.NoteHTML = descRow.NoteHTML
                    Else
                        artRow.SetNoteHTMLNull()
                    End If

                    ' Sends every pending change of the Articoli table, including the image flag
                    ' that the image methods set on the same row earlier.
                    articoliTableAdapter.Update(welsavioProDataSet.Articoli)

                ElseIf Not descRow.IsDescrizioneNull OrElse
                       Not descRow.IsDescr_supplNull OrElse
                       Not descRow.IsNoteDescrNull OrElse
                       Not descRow.IsNoteHTMLNull Then

                    ' Dobbiamo editare la tabella Articoli_Lingue
                    articoli_LingueTableAdapter.FillByCodartCodLingua(welsavioProDataSet.Articoli_Lingue, descRow.Codart, descRow.CodLingua)
                    ' The fill above loads the existing translation for this article and language,
                    ' if there is one. The branch below either edits that row or starts a new one
                    ' with the two key fields set.
                    Dim linRow As WelsavioProDataSet.Articoli_LingueRow

                    If welsavioProDataSet.Articoli_Lingue.Count = 0 Then
                        linRow = welsavioProDataSet.Articoli_Lingue.NewArticoli_LingueRow
                        linRow.Codart = descRow.Codart
                        linRow.CodLingua = descRow.CodLingua
                    Else
                        linRow = welsavioProDataSet.Articoli_Lingue(0)
                    End If

                    If Not descRow.IsDescrizioneNull Then
                        linRow.Descrizione = descRow.Descrizione
                    Else
                        linRow.SetDescrizioneNull()
                    End If

                    If Not descRow.IsDescr_supplNull Then
                        linRow.Descr_suppl = descRow.Descr_suppl
                    Else
                        linRow.SetDescr_supplNull()
                    End If

                    If Not descRow.IsNoteDescrNull Then
                        linRow.NoteDescr = descRow.NoteDescr
                    Else
                        linRow.SetNoteDescrNull()
                    End If

                    If Not descRow.IsNoteHTMLNull Then
                        linRow.NoteHTML = descRow.NoteHTML
                    Else
                        linRow.SetNoteHTMLNull()
                    End If

                    ' The count is tested again after the fields are set. A new row has not been
                    ' added yet, so the count is still zero and the row is added once; an existing
                    ' row was edited in place and needs no add.
                    If welsavioProDataSet.Articoli_Lingue.Count = 0 Then
                        welsavioProDataSet.Articoli_Lingue.AddArticoli_LingueRow(linRow)
                    End If

                    ' Inserts the new row or writes the edited one.
                    articoli_LingueTableAdapter.Update(welsavioProDataSet.Articoli_Lingue)

                Else

                    ' Nessun contenuto nel record, quindi dobbiamo cancellare la eventuale Articoli_Lingue
                    articoli_LingueTableAdapter.FillByCodartCodLingua(welsavioProDataSet.Articoli_Lingue, descRow.Codart, descRow.CodLingua)
                    ' Delete only marks the row, and the Update that follows removes it from the
                    ' database. When no record existed nothing is sent.
                    If welsavioProDataSet.Articoli_Lingue.Count > 0 Then
                        welsavioProDataSet.Articoli_Lingue(0).Delete()
                        articoli_LingueTableAdapter.Update(welsavioProDataSet.Articoli_Lingue)
                    End If

                End If

            Next


        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the image-set table from disk. It creates one row per index from 0 up to and
    ''' including the highest index reported for the article. Each row holds the small, medium and
    ''' large paths only where that file exists. Example: a highest index of 2 gives rows 0, 1 and
    ''' 2, and a set with only a large file gets a row whose other two paths stay null.
    ''' </summary>
    Private Sub LeggiImmagini()
        ' Wait cursor during disk access. The Finally block resets it even when an exception was
        ' shown.
        Me.Cursor = Cursors.Wait
        Try

            ' Rows are looked up by ID elsewhere (FindByID), so the table is emptied before IDs
            ' from 0 are added again.
            workingDataSet.ImmaginiArticolo.Clear()
            Dim artRow As WelsavioProDataSet.ArticoliRow = welsavioProDataSet.Articoli(0)

            For i As Integer = 0 To SyncUtil.IndiceMassimoImmagine(artRow.Codart)
                Dim imRow As WorkingDataSet.ImmaginiArticoloRow = workingDataSet.ImmaginiArticolo.NewImmaginiArticoloRow
                imRow.ID = i
                Dim imPath As String = SyncUtil.PercorsoImmagineArticolo(artRow.Codart, SyncUtil.TipoImmagini.Piccole, i)
                If IO.File.Exists(imPath) Then imRow.PercorsoPiccole = imPath

                imPath = SyncUtil.PercorsoImmagineArticolo(artRow.Codart, SyncUtil.TipoImmagini.Medie, i)
                If IO.File.Exists(imPath) Then imRow.PercorsoMedie = imPath

                imPath = SyncUtil.PercorsoImmagineArticolo(artRow.Codart, SyncUtil.TipoImmagini.Grandi, i)
                If IO.File.Exists(imPath) Then imRow.PercorsoGrandi = imPath

                workingDataSet.ImmaginiArticolo.AddImmaginiArticoloRow(imRow)
            Next

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Errore caricamento immagini", MessageBoxButton.OK, MessageBoxImage.Error)
        Finally
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' Fills the language working table with one row per language returned by Fill_Lingue. A
    ''' language without a translation still gets a row, with its four text fields left null so it
    ''' can be typed into. ScriviLingue later reads these rows back in the same shape.
    ''' </summary>
    Private Sub LeggiLingue()
        Me.Cursor = Cursors.Wait
        Try

            workingDataSet.DescrizioniInLingua.Clear()

            Dim artRow As WelsavioProDataSet.ArticoliRow = welsavioProDataSet.Articoli(0)

            tabella_genericaTableAdapter.Fill_Lingue(welsavioProDataSet.Tabella_generica)

            For Each lingua In welsavioProDataSet.Tabella_generica
                If lingua.predefinito Then
                    ' Lingua predefinita: prendiamo le informazioni dalla tabella Articoli (e non dalla tabella Articoli_Lingue)
                    Dim lingRow As WorkingDataSet.DescrizioniInLinguaRow = workingDataSet.DescrizioniInLingua.NewDescrizioniInLinguaRow

                    lingRow.Codart = artRow.Codart
                    lingRow.CodLingua = lingua.codtab

                    ' With a null language description the label falls back to the code. Example:
                    ' code EN gives "Lingua EN (pred.)".
                    If Not lingua.IsdescrizioneNull Then
                        lingRow.Lingua = lingua.descrizione & " (pred.)"
                    Else
                        lingRow.Lingua = "Lingua " & lingua.codtab & " (pred.)"
                    End If

                    ' Null article fields are left unset, so the working row keeps them null
                    ' rather than an empty string; ScriviLingue relies on that null test.
                    If Not artRow.IsDescrizioneNull Then lingRow.Descrizione = artRow.Descrizione

                    If Not artRow.IsDescr_SupplNull Then lingRow.Descr_suppl = artRow.Descr_Suppl

                    If Not artRow.IsNoteDescrNull Then lingRow.NoteDescr = artRow.NoteDescr

                    If Not artRow.IsNoteHTMLNull Then lingRow.NoteHTML = artRow.NoteHTML


                    workingDataSet.DescrizioniInLingua.AddDescrizioniInLinguaRow(lingRow)


                Else

                    Dim lingRow As WorkingDataSet.DescrizioniInLinguaRow = workingDataSet.DescrizioniInLingua.NewDescrizioniInLinguaRow
                    lingRow.Codart = artRow.Codart
                    lingRow.CodLingua = lingua.codtab

                    If Not lingua.IsdescrizioneNull Then
                        lingRow.Lingua = lingua.descrizione
                    Else
                        lingRow.Lingua = "Lingua " & lingua.codtab
                    End If

                    ' The shared Articoli_Lingue table is refilled for each language, and only its
                    ' first row is read.
                    articoli_LingueTableAdapter.FillByCodartCodLingua(welsavioProDataSet.Articoli_Lingue,
                                                                      artRow.Codart, lingua.codtab)

                    If welsavioProDataSet.Articoli_Lingue.Count > 0 Then
                        Dim artLingRow As WelsavioProDataSet.Articoli_LingueRow = welsavioProDataSet.Articoli_Lingue(0)

                        If Not artLingRow.IsDescrizioneNull Then lingRow.Descrizione = artLingRow.Descrizione
                        If Not artLingRow.IsDescr_supplNull Then lingRow.Descr_suppl = artLingRow.Descr_suppl
                        If Not artLingRow.IsNoteDescrNull Then lingRow.NoteDescr = artLingRow.NoteDescr
                        If Not artLingRow.IsNoteHTMLNull Then lingRow.NoteHTML = artLingRow.NoteHTML

                    End If
                    ' Aggiungiamo la riga alla tabella temporanea
                    workingDataSet.DescrizioniInLingua.AddDescrizioniInLinguaRow(lingRow)

                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Errore lettura descrizioni", MessageBoxButton.OK, MessageBoxImage.Error)
        Finally
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' Finds the HTML notes box by name inside the Grid that directly contains the clicked button.
    ''' The button and that text box must therefore share one Grid and name scope.
    ''' </summary>
    Private Sub editHTMLButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)

        Dim noteHTMLTextBox As TextBox = CType(CType(CType(sender, Button).Parent, Grid).FindName("noteHTMLTextBox"), TextBox)

        Dim winEditor As New HtmlEditorWindow
        winEditor.HTML = noteHTMLTextBox.Text

        ' ShowDialog gives a nullable Boolean, and only True copies the edited HTML back.
        If winEditor.ShowDialog Then
            noteHTMLTextBox.Text = winEditor.HTML
            ' Setting Text in code is pushed to the bound row explicitly here, rather than waiting
            ' for the binding's own update trigger, so the working row holds the new HTML before
            ' OK is pressed.
            noteHTMLTextBox.GetBindingExpression(TextBox.TextProperty).UpdateSource()
        End If

    End Sub

    ''' <summary>
    ''' Saves the language rows, then passes the article code to SyncUtil.SegnaArticoloModificato
    ''' and sets DialogResult to True, which closes the dialog. An exception from any step is shown
    ''' and leaves the window open. Whatever ScriviLingue had already written stays in the database.
    ''' </summary>
    Private Sub OkButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Try
            ScriviLingue()
            If welsavioProDataSet.Articoli.Count > 0 Then SyncUtil.SegnaArticoloModificato(welsavioProDataSet.Articoli(0).Codart)
            DialogResult = True
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Si è verificato un errore", MessageBoxButton.OK, MessageBoxImage.Error)
        End Try
    End Sub

    Private Sub CancelButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        ' Closes with False and saves no description edits. Image files changed through the
        ' buttons were already written to disk before this point.
        DialogResult = False
    End Sub

    ''' <summary>
    ''' Produces one size of a set from another size of the same set. It reads the source JPEG,
    ''' scales it to the profile's fixed width and height for the destination size, re-encodes it at
    ''' quality 75 and overwrites the destination file. It then points the set row at the new file
    ''' and flags the article's images as updated. Avvisa False skips the confirmation, which
    ''' InserisciNuovaImmagine uses to cascade after a new large image. A missing source only shows
    ''' a warning.
    ''' </summary>
    Private Sub CopiaImmagine(ID As Integer, TipoOrigine As SyncUtil.TipoImmagini, TipoDestinazione As SyncUtil.TipoImmagini, Optional Avvisa As Boolean = True)
        Try

            Dim sourcePath As String = SyncUtil.PercorsoImmagineArticolo(Codart, TipoOrigine, ID)

            ' ESEGUIAMO L'OPERAZIONE DI COPIA SOLO SE ESISTE L'IMMAGINE DA COPIARE
            If IO.File.Exists(sourcePath) Then

                ' Verifichiamo che l'utente voglia copiare l'immagine
                If (Not Avvisa) OrElse _
                    MessageBox.Show("Creare un'immagine " & SyncUtil.DescriviTipoImmagine(TipoDestinazione, False) &
                                    " a partire dall'immagine " & SyncUtil.DescriviTipoImmagine(TipoOrigine, False) &
                                    " selezionata? Questa operazione causerà una perdita di qualità visibile nell'immagine di destinazione.",
                                    "Duplicare l'immagine?",
                                    MessageBoxButton.YesNo, MessageBoxImage.Question) = Windows.MessageBoxResult.Yes Then

                    Me.Cursor = Cursors.Wait

                    ' ====================
                    ' LEGGIAMO L'IMMAGINE SORGENTE
                    ' ====================

                    Dim destPath As String = SyncUtil.PercorsoImmagineArticolo(Codart, TipoDestinazione, ID)

                    ' The decoder is cast to JpegBitmapDecoder, so a source whose content is not
                    ' JPEG makes the cast throw, and the Catch below reports it.
                    Dim srcImage As BitmapFrame = CType(BitmapDecoder.Create(New Uri(sourcePath), BitmapCreateOptions.PreservePixelFormat, BitmapCacheOption.None), JpegBitmapDecoder).Frames(0)
                    Dim scaledImage As BitmapFrame = Nothing

                    ' ====================
                    ' SCALIAMO L'IMMAGINE
                    ' ====================
                    Select Case TipoDestinazione
                        Case SyncUtil.TipoImmagini.Piccole
                            scaledImage = ImageUtil.ScaleFixedSize(srcImage, Current.Profile.SmallImageWidth, Current.Profile.SmallImageHeight)
                        Case SyncUtil.TipoImmagini.Medie
                            scaledImage = ImageUtil.ScaleFixedSize(srcImage, Current.Profile.MediumImageWidth, Current.Profile.MediumImageHeight)
                        Case SyncUtil.TipoImmagini.Grandi
                            scaledImage = ImageUtil.ScaleFixedSize(srcImage, Current.Profile.LargeImageWidth, Current.Profile.LargeImageHeight)
                    End Select

                    ' Salviamo l'immagine scalata
                    Dim newImage As New JpegBitmapEncoder
                    ' Re-encoding a scaled copy at quality 75 is the quality loss the confirmation
                    ' prompt warns about.
                    newImage.QualityLevel = 75
                    newImage.Frames.Add(scaledImage)

                    ' ====================
                    ' SALVIAMO L'IMMAGINE SU DISCO
                    ' ====================

                    ' Creiamo il path se non esiste
                    Dim destDir As String = Path.GetDirectoryName(destPath)
                    If Not IO.Directory.Exists(destDir) Then IO.Directory.CreateDirectory(destDir)

                    ' Prima di rileggere l'immagine da disco, la rimuoviamo dalla ImageTable
                    ' in modo tale che non sia bloccata dalle operazioni di binding e su disco
                    Dim imArticoloRow As WorkingDataSet.ImmaginiArticoloRow = workingDataSet.ImmaginiArticolo.FindByID(ID)
                    Select Case TipoDestinazione
                        Case SyncUtil.TipoImmagini.Piccole
                            imArticoloRow.PercorsoPiccole = Util.DefaultImagePath
                        Case SyncUtil.TipoImmagini.Medie
                            imArticoloRow.PercorsoMedie = Util.DefaultImagePath
                        Case SyncUtil.TipoImmagini.Grandi
                            imArticoloRow.PercorsoGrandi = Util.DefaultImagePath
                    End Select

                    ' FileMode.Create replaces any existing file at the destination path.
                    Using newFile As New FileStream(destPath, FileMode.Create)
                        newImage.Save(newFile)
                    End Using

                    ' Eventuale impostazione del percorso nella tabella delle immagini
                    Select Case TipoDestinazione
                        ' Setting the real path after the write changes the bound value again, so
                        ' controls reading it show the file just saved.
                        Case SyncUtil.TipoImmagini.Piccole
                            imArticoloRow.PercorsoPiccole = destPath
                        Case SyncUtil.TipoImmagini.Medie
                            imArticoloRow.PercorsoMedie = destPath
                        Case SyncUtil.TipoImmagini.Grandi
                            imArticoloRow.PercorsoGrandi = destPath
                    End Select

                    ' Set on the in-memory article row only. It reaches the database with the next
                    ' Articoli update in ScriviLingue.
                    welsavioProDataSet.Articoli(0).EC_Imm_Update = True

                    Me.Cursor = Cursors.Arrow
                End If

            Else

                MessageBox.Show("L'immagine " & SyncUtil.DescriviTipoImmagine(TipoOrigine, False) & " non esiste.",
                                "Operazione non valida",
                                MessageBoxButton.OK, MessageBoxImage.Warning)

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Errore duplicazione immagine", MessageBoxButton.OK, MessageBoxImage.Error)
        Finally
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a JPEG file and stores it as the chosen size of set ID. The file is scaled and
    ''' re-encoded the same way as in CopiaImmagine. Cancelling the file dialog changes nothing.
    ''' Replacing the large image also regenerates the medium and small images from it.
    ''' </summary>
    Private Sub InserisciNuovaImmagine(ID As Integer, Tipo As SyncUtil.TipoImmagini)
        Dim fileOpenDialog As New Microsoft.Win32.OpenFileDialog
        fileOpenDialog.Filter = "Immagine JPEG (*.jpg;*.jpeg)|*.jpg;*.jpeg"

        Try

            ' Eventuale Titolo
            Select Case Tipo
                Case SyncUtil.TipoImmagini.Piccole
                    fileOpenDialog.Title = "Inserisci immagine piccola"
                Case SyncUtil.TipoImmagini.Medie
                    fileOpenDialog.Title = "Inserisci immagine media"
                Case SyncUtil.TipoImmagini.Grandi
                    fileOpenDialog.Title = "Inserisci immagine grande"
            End Select

            ' ShowDialog returns a nullable Boolean, and only an explicit True proceeds.
            If fileOpenDialog.ShowDialog Then

                Me.Cursor = Cursors.Wait

                ' ====================
                ' LEGGIAMO L'IMMAGINE SORGENTE
                ' ====================

                Dim srcImage As BitmapFrame = CType(BitmapDecoder.Create(New Uri(fileOpenDialog.FileName), BitmapCreateOptions.PreservePixelFormat, BitmapCacheOption.None), JpegBitmapDecoder).Frames(0)
                Dim scaledImage As BitmapFrame = Nothing

                ' ====================
                ' SCALIAMO L'IMMAGINE
                ' ====================
                Select Case Tipo
                    Case SyncUtil.TipoImmagini.Piccole
                        scaledImage = ImageUtil.ScaleFixedSize(srcImage, Current.Profile.SmallImageWidth, Current.Profile.SmallImageHeight)
                    Case SyncUtil.TipoImmagini.Medie
                        scaledImage = ImageUtil.ScaleFixedSize(srcImage, Current.Profile.MediumImageWidth, Current.Profile.MediumImageHeight)
                    Case SyncUtil.TipoImmagini.Grandi
                        scaledImage = ImageUtil.ScaleFixedSize(srcImage, Current.Profile.LargeImageWidth, Current.Profile.LargeImageHeight)
                End Select

                ' Salviamo l'immagine scalata
                Dim newImage As New JpegBitmapEncoder
                newImage.QualityLevel = 75
                newImage.Frames.Add(scaledImage)

                ' ====================
                ' SALVIAMO L'IMMAGINE SU DISCO
                ' ====================

                Dim destPath As String = SyncUtil.PercorsoImmagineArticolo(Codart, Tipo, ID)

                ' Creiamo il path se non esiste
                Dim destDir As String = Path.GetDirectoryName(destPath)
                If Not IO.Directory.Exists(destDir) Then IO.Directory.CreateDirectory(destDir)

                ' Prima di rileggere l'immagine da disco, la rimuoviamo dalla ImageTable
                ' in modo tale che non sia bloccata dalle operazioni di binding e su disco
                Dim imArticoloRow As WorkingDataSet.ImmaginiArticoloRow = workingDataSet.ImmaginiArticolo.FindByID(ID)
                Select Case Tipo
                    Case SyncUtil.TipoImmagini.Piccole
                        imArticoloRow.PercorsoPiccole = Util.DefaultImagePath
                    Case SyncUtil.TipoImmagini.Medie
                        imArticoloRow.PercorsoMedie = Util.DefaultImagePath
                    Case SyncUtil.TipoImmagini.Grandi
                        imArticoloRow.PercorsoGrandi = Util.DefaultImagePath
                End Select


                Using newFile As New FileStream(destPath, FileMode.Create)
                    newImage.Save(newFile)
                End Using

                ' Aggiornamento del percorso
                Select Case Tipo
                    Case SyncUtil.TipoImmagini.Piccole
                        imArticoloRow.PercorsoPiccole = destPath
                    Case SyncUtil.TipoImmagini.Medie
                        imArticoloRow.PercorsoMedie = destPath
                    Case SyncUtil.TipoImmagini.Grandi
                        imArticoloRow.PercorsoGrandi = destPath

                        ' Abbiamo appena sovrascritto l'immagine grande, che è l'originale
                        ' Ricopiamo i set più piccoli senza chiedere conferma
                        CopiaImmagine(ID, SyncUtil.TipoImmagini.Grandi, SyncUtil.TipoImmagini.Medie, False)
                        ' Runs after the medium copy above, so the small image is made from the
                        ' medium just written and not from an older medium file.
                        CopiaImmagine(ID, SyncUtil.TipoImmagini.Medie, SyncUtil.TipoImmagini.Piccole, False)

                End Select

                ' Segniamo il fatto che l'immagine è stata modificata
                welsavioProDataSet.Articoli(0).EC_Imm_Update = True


                Me.Cursor = Cursors.Arrow
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Errore aggiunta immagine", MessageBoxButton.OK, MessageBoxImage.Error)
        Finally
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub browseSmallButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Dim browseSmallButton As Button = CType(sender, Button)
        ' Tag carries the set ID. The three browse handlers differ only in the size they pass.
        InserisciNuovaImmagine(Convert.ToInt32(browseSmallButton.Tag), SyncUtil.TipoImmagini.Piccole)
    End Sub

    Private Sub browseMedButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Dim browseMedButton As Button = CType(sender, Button)
        InserisciNuovaImmagine(Convert.ToInt32(browseMedButton.Tag), SyncUtil.TipoImmagini.Medie)
    End Sub

    Private Sub browseLargeButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Dim browseLargeButton As Button = CType(sender, Button)
        InserisciNuovaImmagine(Convert.ToInt32(browseLargeButton.Tag), SyncUtil.TipoImmagini.Grandi)
    End Sub

    ''' <summary>
    ''' Set 0 is never removed. IDs above 0 lose their files and their row after confirmation. Set 0
    ''' only has its existing files deleted and those paths nulled, and its row is kept. Both
    ''' prompts default to No.
    ''' </summary>
    Private Sub deleteSetButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Dim deleteSetButton As Button = CType(sender, Button)

        Dim id As Integer = Convert.ToInt32(deleteSetButton.Tag)

        Try

            If id > 0 Then
                ' Eliminazione di una riga e relativo set
                If MessageBox.Show("Eliminare il set di immagini selezionato?", "Eliminare il set di immagini?", MessageBoxButton.YesNo, MessageBoxImage.Warning, MessageBoxResult.No) = MessageBoxResult.Yes Then

                    ' Each path is checked for null and for an existing file, so a size that was
                    ' never saved is skipped.
                    Dim imRow As WorkingDataSet.ImmaginiArticoloRow = workingDataSet.ImmaginiArticolo.FindByID(id)

                    ' Molto dolorosamente, dobbiamo cancellare i files
                    If Not imRow.IsPercorsoGrandiNull AndAlso File.Exists(imRow.PercorsoGrandi) Then File.Delete(imRow.PercorsoGrandi)
                    If Not imRow.IsPercorsoMedieNull AndAlso File.Exists(imRow.PercorsoMedie) Then File.Delete(imRow.PercorsoMedie)
                    If Not imRow.IsPercorsoPiccoleNull AndAlso File.Exists(imRow.PercorsoPiccole) Then File.Delete(imRow.PercorsoPiccole)

                    ' The row was added in memory rather than loaded, so Delete detaches it from
                    ' the table at once instead of marking it for a later update.
                    imRow.Delete()
                End If

            Else
                ' Cancellazione delle immagini del set numero 0, ma non della riga!
                If MessageBox.Show("Non è possibile eliminare il set di immagini predefinito (0). Cancellare comunque le immagini?", "Svuotare il set?", MessageBoxButton.YesNo, MessageBoxImage.Warning, MessageBoxResult.No) = MessageBoxResult.Yes Then

                    Dim imRow As WorkingDataSet.ImmaginiArticoloRow = workingDataSet.ImmaginiArticolo.FindByID(id)

                    ' Molto dolorosamente, dobbiamo cancellare i files
                    If Not imRow.IsPercorsoGrandiNull AndAlso File.Exists(imRow.PercorsoGrandi) Then
                        File.Delete(imRow.PercorsoGrandi)
                        ' The path is nulled only when its file existed and was deleted. A path to
                        ' a missing file stays as it was.
                        imRow.SetPercorsoGrandiNull()
                    End If

                    If Not imRow.IsPercorsoMedieNull AndAlso File.Exists(imRow.PercorsoMedie) Then
                        File.Delete(imRow.PercorsoMedie)
                        imRow.SetPercorsoMedieNull()
                    End If

                    If Not imRow.IsPercorsoPiccoleNull AndAlso File.Exists(imRow.PercorsoPiccole) Then
                        File.Delete(imRow.PercorsoPiccole)
                        imRow.SetPercorsoPiccoleNull()
                    End If

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "Errore durante l'eliminazione", MessageBoxButton.OK, MessageBoxImage.Error)
        End Try

    End Sub

    Private Sub med2SmallButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Dim t As Button = CType(sender, Button)
        ' Tag carries the set ID. The four copy handlers call CopiaImmagine with the confirmation
        ' enabled, passing source size first and destination size second.
        Dim id As Integer = Convert.ToInt32(t.Tag)
        CopiaImmagine(id, SyncUtil.TipoImmagini.Medie, SyncUtil.TipoImmagini.Piccole)
    End Sub

    Private Sub small2MedButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Dim t As Button = CType(sender, Button)
        Dim id As Integer = Convert.ToInt32(t.Tag)
        CopiaImmagine(id, SyncUtil.TipoImmagini.Piccole, SyncUtil.TipoImmagini.Medie)
    End Sub

    Private Sub large2MedButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Dim t As Button = CType(sender, Button)
        Dim id As Integer = Convert.ToInt32(t.Tag)
        CopiaImmagine(id, SyncUtil.TipoImmagini.Grandi, SyncUtil.TipoImmagini.Medie)
    End Sub

    Private Sub med2LargeButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        Dim t As Button = CType(sender, Button)
        Dim id As Integer = Convert.ToInt32(t.Tag)
        ' Medium is the source here and the large file is overwritten. The InserisciNuovaImmagine
        ' cascade is not triggered from this path.
        CopiaImmagine(id, SyncUtil.TipoImmagini.Medie, SyncUtil.TipoImmagini.Grandi)
    End Sub

    Private Sub NewImageRowButton_Click(sender As System.Object, e As System.Windows.RoutedEventArgs)
        If MessageBox.Show("Aggiungere un nuovo set di immagini a questo articolo? Se non verrà inserita almeno un'immagine nel nuovo set, il set verrà automaticamente eliminato alla chiusura della maschera.",
                           "Nuovo set?",
                           MessageBoxButton.YesNo,
                           MessageBoxImage.Question) = MessageBoxResult.Yes Then

            ' The new ID is the next after the current highest, so gaps are not reused. Example:
            ' with sets 0, 1 and 3, the new set gets ID 4. No file is written until an image is
            ' inserted into it.
            Dim newId As Integer = (From im In workingDataSet.ImmaginiArticolo Select im.ID).Max + 1

            Dim imRow As WorkingDataSet.ImmaginiArticoloRow = workingDataSet.ImmaginiArticolo.NewImmaginiArticoloRow
            imRow.ID = newId
            workingDataSet.ImmaginiArticolo.AddImmaginiArticoloRow(imRow)
        End If
    End Sub

End Class
