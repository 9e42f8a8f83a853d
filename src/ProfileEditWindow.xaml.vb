' Dialog for editing a SyncProfile, which is held as the window's DataContext so the XAML bindings
' read and write it directly. The caller sets Profile, and optionally EditMode, then shows the
' dialog modally. The Profile setter syncs the site combo box and the enabled fields under the
' p_Loading flag, so the SelectionChanged handler does not treat that sync as a user change. A
' user change of site type writes back to the profile, resets the image path and re-enables or
' clears the site fields. OK closes with True only after DatiOK accepts every checked field.
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Windows
Imports System.Windows.Controls

Public Class ProfileEditDialog
    ''' <summary>
    ''' When True, the profile name box is read-only.
    ''' </summary>
    Private p_EditMode As Boolean = False
    ''' <summary>
    ''' True only while the Profile setter runs; CommerceSiteComboBox_SelectionChanged does nothing
    ''' while it is set.
    ''' </summary>
    Private p_Loading As Boolean = False

    Public Property EditMode As Boolean
        Set(value As Boolean)
            If value Then p_EditMode = True Else p_EditMode = False
            ProfileNameTextBox.IsReadOnly = p_EditMode
        End Set
        Get
            Return p_EditMode
        End Get
    End Property

    Public Property Profile As SyncProfile
        Get
            Return CType(DataContext, SyncProfile)
        End Get
        Set(value As SyncProfile)
            p_Loading = True
            DataContext = value
            ' The combo item order must match the SiteType numeric values, e.g. value 1 selects
            ' the second item. Setting SelectedIndex raises SelectionChanged, which is why
            ' p_Loading is set first.
            CommerceSiteComboBox.SelectedIndex = Convert.ToInt32(value.CommerceSite)
            ' Must follow the DataContext assignment, because AbilitaControlli reads the site type
            ' from DataContext.
            AbilitaControlli()
            p_Loading = False
        End Set
    End Property

    Private Sub ConnectionStringButton_Click(sender As Object, e As RoutedEventArgs)
        Dim openf As New OpenFileDialog()
        openf.Title = "File dati di Welsavio Professional"
        openf.Filter = "File dati di MS Access (*.mdb)|*.mdb"
        ' ShowDialog returns a nullable Boolean; both False and Nothing skip the block.
        If openf.ShowDialog() Then

            Dim connBuilder As New OleDbConnectionStringBuilder
            connBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            connBuilder.DataSource = openf.FileName
            connBuilder.PersistSecurityInfo = True
            ConnectionStringTextBox.Text = connBuilder.ConnectionString
            ' Pushes the new text into the bound profile now rather than waiting for the binding's
            ' own update trigger.
            ConnectionStringTextBox.GetBindingExpression(TextBox.TextProperty).UpdateSource()
        End If
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As RoutedEventArgs)
        DialogResult = False
    End Sub

    Private Sub AbilitaControlli()
        ' The site fields are emptied only for this type; switching back re-enables them but
        ' leaves them blank.
        If CType(DataContext, SyncProfile).CommerceSite = SyncProfile.SiteType.ZenCart Then
            SiteURLLabel.IsEnabled = False
            SiteURLTextBox.Clear()
            SiteURLTextBox.IsEnabled = False
            SiteAdminLabel.IsEnabled = False
            SiteAdminTextBox.Clear()
            SiteAdminTextBox.IsEnabled = False
            SiteAdminPwdLabel.IsEnabled = False
            SiteAdminPwdTextBox.Clear()
            SiteAdminPwdTextBox.IsEnabled = False
        Else
            SiteURLLabel.IsEnabled = True
            SiteURLTextBox.IsEnabled = True
            SiteAdminLabel.IsEnabled = True
            SiteAdminTextBox.IsEnabled = True
            SiteAdminPwdLabel.IsEnabled = True
            SiteAdminPwdTextBox.IsEnabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stops at the first failing field. UInteger.TryParse rejects empty text, "-5" and "1.5", but
    ''' accepts "0". The site URL and admin fields are not checked.
    ''' </summary>
    Private Function DatiOK() As Boolean
        If ProfileNameTextBox.Text.Length = 0 Then Return False
        If ConnectionStringTextBox.Text.Length = 0 Then Return False
        If FtpServerTextBox.Text.Length = 0 Then Return False
        Dim dummynumber As UInteger
        If UInteger.TryParse(FtpPortTextBox.Text, dummynumber) = False Then Return False
        If FtpUserNameTextBox.Text.Length = 0 Then Return False
        If FtpPasswordTextBox.Text.Length = 0 Then Return False
        If FtpImagesRelativePathTextBox.Text.Length = 0 Then Return False
        If UInteger.TryParse(SmallImageWidthTextBox.Text, dummynumber) = False Then Return False
        If UInteger.TryParse(SmallImageHeightTextBox.Text, dummynumber) = False Then Return False
        If UInteger.TryParse(MediumImageWidthTextBox.Text, dummynumber) = False Then Return False
        If UInteger.TryParse(MediumImageHeightTextBox.Text, dummynumber) = False Then Return False
        If UInteger.TryParse(LargeImageWidthTextBox.Text, dummynumber) = False Then Return False
        If UInteger.TryParse(LargeImageHeightTextBox.Text, dummynumber) = False Then Return False
        Return True
    End Function

    Private Sub OkButton_Click(sender As Object, e As RoutedEventArgs)
        If DatiOK() = True Then
            DialogResult = True
        Else
            MessageBox.Show("Tutti i campi ad eccezione di ""Percorso iniziale"" sono obbligatori. " & _
                            "Inoltre, la porta FTP e le dimensioni in pixel delle immagini devono essere numeri interi.",
                            "Dati insufficienti",
                            MessageBoxButton.OK,
                            MessageBoxImage.Exclamation)
        End If

    End Sub

    Public Sub New()
        InitializeComponent()

        Util.LoadWindowIcon(Me, My.Resources.Resources.Icon_Options)
    End Sub

    Private Sub CommerceSiteComboBox_SelectionChanged(sender As Object, e As SelectionChangedEventArgs)
        If p_Loading = False Then
            ' Converts the item position to the enum, mirroring the mapping used in the Profile
            ' setter.
            CType(DataContext, SyncProfile).CommerceSite = CType(Convert.ToByte(CommerceSiteComboBox.SelectedIndex), SyncProfile.SiteType)
            ' Overwrites any path the user typed with the default for the chosen site type.
            If CommerceSiteComboBox.SelectedIndex = SyncProfile.SiteType.ZenCart Then
                FtpImagesRelativePathTextBox.Text = "images"
            Else
                FtpImagesRelativePathTextBox.Text = "images/catalog"
            End If
            AbilitaControlli()
        End If
    End Sub
End Class
