' Works as a launcher: on load it makes sure a profile is active, showing a modal selector if
' Current.Profile is unset and closing if that dialog is not accepted. If Current.ManageArticles
' or Current.Synchronize is set, it opens the matching modal window, chosen by the profile's
' ClientProgram and CommerceSite, and then closes itself. Otherwise the window stays open and its
' menu handlers offer the same two actions.
Imports System.Windows

Public Class MainForm

    Private Sub MainWindow_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        If Not Current.Profile Is Nothing Then
            ' Do nothing
        ElseIf New ProfileSelectorDialog().ShowDialog <> True Then
            ' Se il profilo non viene caricato, uscire dal programma
            Me.Close()
            ' Close does not end this handler, so without this exit the branches below would read
            ' Current.Profile while it may still be Nothing.
            Exit Sub
        End If

        ' ManageArticles is checked first, so when both flags are set Synchronize is ignored.
        If Current.ManageArticles Then
            ' Opzione gestione articoli
            Select Case Current.Profile.ClientProgram
                Case SyncProfile.ProgramType.WelsavioProfessional
                    ' A non-empty ArticleToManage opens the single-article window for that code;
                    ' an empty or Nothing value opens the article list instead.
                    If Not String.IsNullOrEmpty(Current.ArticleToManage) Then
                        Dim q As New ArticleWindow
                        q.Codart = Current.ArticleToManage
                        q.ShowDialog()
                    Else
                        Dim d As New ArticoliWindow
                        d.ShowDialog()
                    End If
                Case Else
                    MessageBox.Show(Me, "Usare Welsavio Enterprise per gestire gli articoli e le immagini.",
                                    "Funzione non disponibile", MessageBoxButton.OK, MessageBoxImage.Exclamation)
            End Select
            Me.Close()
        ElseIf Current.Synchronize Then
            ' Opzione sincronizza
            Select Case Current.Profile.ClientProgram
                Case SyncProfile.ProgramType.WelsavioProfessional
                    ' Example: WelsavioProfessional with DinEcommerce opens DinProSyncDWindow, and
                    ' with any other site opens ProductSyncWindow; other client programs get
                    ' SyncWindow only for DinECommerce and a warning otherwise.
                    If Current.Profile.CommerceSite <> SyncProfile.SiteType.DinEcommerce Then
                        Dim d As New ProductSyncWindow
                        d.ShowDialog()
                    Else
                        Dim d As New DinProSyncDWindow
                        d.ShowDialog()
                    End If
                Case Else
                    If Current.Profile.CommerceSite = SyncProfile.SiteType.DinECommerce Then
                        Dim d As New SyncWindow
                        d.ShowDialog()
                    Else
                        MessageBox.Show(Me, "La sincronizzazione di Welsavio Enterprise con Zen Cart non è al momento implementata.",
                                        "Funzione non ancora implementata", MessageBoxButton.OK, MessageBoxImage.Exclamation)
                    End If
            End Select
            Me.Close()
        End If
    End Sub

    Public Sub New()
        InitializeComponent()
        Util.LoadWindowIcon(Me, My.Resources.Inon_Vortex)
    End Sub

    Private Sub esciMenuItem_Click(sender As Object, e As RoutedEventArgs)
        Me.Close()
    End Sub

    Private Sub articoliMenuItem_Click(sender As Object, e As RoutedEventArgs)
        ' Unlike Loaded, this skips the ArticleToManage shortcut and keeps the window open
        ' afterwards; it relies on Current.Profile being set, which Loaded enforces by closing the
        ' window when no profile is chosen.
        Select Case Current.Profile.ClientProgram
            Case SyncProfile.ProgramType.WelsavioProfessional
                Dim d As New ArticoliWindow
                d.ShowDialog()
            Case Else
                MessageBox.Show(Me, "Usare Welsavio Enterprise per gestire gli articoli e le immagini.",
                                "Funzione non disponibile", MessageBoxButton.OK, MessageBoxImage.Exclamation)
        End Select

    End Sub

    Private Sub sincronizzaMenuItem_Click(sender As Object, e As RoutedEventArgs)
        ' Uses the same routing as the Synchronize branch in Loaded, but does not close the window
        ' afterwards.
        Select Case Current.Profile.ClientProgram
            Case SyncProfile.ProgramType.WelsavioProfessional
                If Current.Profile.CommerceSite <> SyncProfile.SiteType.DinEcommerce Then
                    Dim d As New ProductSyncWindow
                    d.ShowDialog()
                Else
                    Dim d As New DinProSyncDWindow
                    d.ShowDialog()
                End If
            Case Else
                If Current.Profile.CommerceSite = SyncProfile.SiteType.DinECommerce Then
                    Dim d As New SyncWindow
                    d.ShowDialog()
                Else
                    MessageBox.Show(Me, "La sincronizzazione di Welsavio Enterprise con Zen Cart non è al momento implementata.",
                                    "Funzione non ancora implementata", MessageBoxButton.OK, MessageBoxImage.Exclamation)
                End If
        End Select
    End Sub
End Class
