' A WPF dialog that lists synchronization profiles and lets the user pick, create, edit or delete
' them. The Loaded handler creates the SyncProfiles collection and binds it as the list's item
' source, so every other handler depends on Loaded having run first. The delete and per-item edit
' buttons find their profile by the key stored in the button's Tag. The create and edit paths open
' ProfileEditDialog and then either commit to the collection or call RevertToSaved. A double-click
' makes the chosen profile current and closes the dialog with DialogResult True, but only if its
' base path exists.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Input
Imports System.Windows.Media

Partial Public Class ProfileSelectorDialog

#Region "Fields"

    ''' <summary>
    ''' Holds the collection created in Loaded; the list box is bound to it, so Add, Remove and
    ''' UpdateProfile calls on it are what the list shows.
    ''' </summary>
    Private Profili As SyncProfiles

#End Region

#Region "Constructors"

    Public Sub New()
        InitializeComponent()
        Util.LoadWindowIcon(Me, My.Resources.Icon_Users)
    End Sub

#End Region

#Region "Event handlers"

    Private Sub EditProfileButton_Click(sender As Object, e As RoutedEventArgs) Handles EditProfileButton.Click
        ' The button's own label is the edit-mode state, so changing the label text here or in the
        ' XAML breaks the toggle.
        If EditProfileButton.Content = "Modifica" Then
            EditProfileButton.Content = "Fine"
            EditProfileButton.Background = SystemColors.ControlDarkDarkBrush
            EditProfileButton.Foreground = Brushes.White
            ' Tag carries the Visibility for edit mode; nothing in this file reads it back.
            EditProfileButton.Tag = Visibility.Visible
        Else
            EditProfileButton.Content = "Modifica"
            EditProfileButton.ClearValue(Button.BackgroundProperty)
            EditProfileButton.Foreground = Brushes.Black
            EditProfileButton.Tag = Visibility.Collapsed
        End If
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As RoutedEventArgs)
        If MessageBox.Show("Eliminare completamente il profilo di sincronizzazione selezionato? Nessun dato nel gestionale o nel sito di e-commerce verrà eliminato.", "Eliminare il profilo?", MessageBoxButton.YesNo, MessageBoxImage.Exclamation, MessageBoxResult.No) = MessageBoxResult.Yes Then
            Dim btn As Button = sender
            ' The clicked button's Tag is turned into the string key used to look the profile up
            ' in the collection.
            Dim Profilo As SyncProfile = Profili.Item(btn.Tag.ToString)
            Profili.Remove(Profilo)
        End If
    End Sub

    Private Sub EditButton_Click(sender As Object, e As RoutedEventArgs)
        Dim Btn As Button = sender
        Dim ProfiloDaEditare As SyncProfile = Profili.Item(Btn.Tag.ToString)
        Dim Editor As New ProfileEditDialog() With {.Profile = ProfiloDaEditare, .EditMode = True}
        ' ShowDialog returns a nullable Boolean, and GetValueOrDefault treats a window closed
        ' without a result the same as a cancel.
        If Editor.ShowDialog.GetValueOrDefault Then
            Profili.UpdateProfile(ProfiloDaEditare)
        Else
            ' A cancel reverts the whole collection rather than only the profile that was being
            ' edited.
            Profili.RevertToSaved()
        End If
    End Sub

    Private Sub NewProfileButton_Click(sender As Object, e As RoutedEventArgs)
        Dim NuovoProfilo As New SyncProfile() With {.ProfileName = "Profilo"}
        ' The editor opens in its default mode, with EditMode not set, unlike the edit path.
        Dim NuovoProfiloEditorAperto As Boolean = _
            (New ProfileEditDialog() With {.Profile = NuovoProfilo}).ShowDialog.GetValueOrDefault
        If NuovoProfiloEditorAperto Then
            Profili.Add(NuovoProfilo)
        Else
            Profili.RevertToSaved()
        End If

    End Sub

    Private Sub ProfileSelectorWindow_Loaded(sender As Object, e As RoutedEventArgs) Handles Me.Loaded
        Profili = New SyncProfiles()
        ProfilesListBox.ItemsSource = Profili
        ' Starts out matching the button's "Modifica" (not editing) state.
        EditProfileButton.Tag = Visibility.Collapsed
    End Sub

    Private Sub ProfilesListBox_MouseDoubleClick(sender As Object, e As MouseButtonEventArgs)
        If ProfilesListBox.SelectedItem IsNot Nothing Then
            Dim SelectedProfile As SyncProfile = ProfilesListBox.SelectedItem
            ' The profile is accepted only when its BasePath is an existing folder; otherwise a
            ' message is shown and the dialog stays open.
            If IO.Directory.Exists(SelectedProfile.BasePath) Then
                Current.Profile = SelectedProfile
                Me.DialogResult = True
            Else
                MessageBox.Show(Me, "Utilizzare il gestionale per definire il percorso base delle immagini.", "Percorso base immagini non definito", MessageBoxButton.OK, MessageBoxImage.Exclamation)
            End If
        End If
    End Sub

#End Region

End Class
