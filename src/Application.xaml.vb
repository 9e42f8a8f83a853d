' Parses the command-line switches at startup to build a SyncProfile and publish it, with feature
' flags, on DorveNor.Current. /p (an Access data file path) and /c (a connection string) each load
' profile properties from the database, and the profile is accepted only if its BasePath directory
' exists. /a and /s just set flags. A failed check shows an error box and shuts down with a
' negative exit code: -1 for a bad data file, -2 for image-archive configuration, -3 when
' arguments were given but no profile was accepted.
Imports System.Windows

Public Class Application

    ' Application-level events, such as Startup, Exit, and DispatcherUnhandledException
    ' can be handled in this file.

    Private Sub Application_Startup(sender As Object, e As StartupEventArgs) Handles Me.Startup
        ' Set only when a /p or /c profile passes its checks; each accepted profile replaces one
        ' accepted earlier in the loop.
        Dim valid As Boolean = False
        ' With no arguments at all the handler does nothing, so no profile is set and no shutdown
        ' is requested.
        If e.Args.Length > 0 Then
            For i = 0 To e.Args.Length - 1
                Dim currentArg = e.Args(i)
                If currentArg.StartsWith("/") AndAlso currentArg.Length >= 2 Then
                    ' Only the first two characters are compared, ignoring case, so /P and /path
                    ' both select the /p case.
                    Select Case currentArg.ToLower.Substring(0, 2)
                        ' The value must be the next argument: for /p at index 0, Args.Length must
                        ' be at least 2 and Args(1) an existing file.
                        Case "/p"
                            ' Il percorso del file dati di Welsavio deve seguire il parametro /p
                            If e.Args.Length >= (i + 2) AndAlso IO.File.Exists(e.Args(i + 1)) Then
                                Dim filePath As String = e.Args(i + 1)
                                ' Prova a connettersi al database
                                Dim csb As New System.Data.OleDb.OleDbConnectionStringBuilder(My.Settings.DevConnectionString)
                                csb.DataSource = filePath
                                Dim p As New SyncProfile
                                p.ClientProgram = SyncProfile.ProgramType.WelsavioProfessional
                                p.ConnectionString = csb.ConnectionString
                                p.LoadPropertiesFromDb()
                                If IO.Directory.Exists(p.BasePath) Then
                                    '-- Percorso archivio immagini ok
                                    DorveNor.Current.Profile = p
                                    valid = True
                                Else
                                    MessageBox.Show("Non è stato configurato il percorso archivio immagini in Welsavio, oppure il percorso non è raggiungibile.", "Errore percorso archivio immagini", MessageBoxButton.OK, MessageBoxImage.Error)
                                    ' Return ends the handler so no later switch is processed
                                    ' after shutdown is requested.
                                    Shutdown(-2)
                                    Return
                                End If
                            Else
                                MessageBox.Show("Il percorso del file dati di Welsavio non è stato specificato o non è valido.", "Errore percorso file dati", MessageBoxButton.OK, MessageBoxImage.Error)
                                Shutdown(-1)
                                Return
                            End If
                        Case "/c"
                            ' Stringa di connessione al db di Welsavio Enterprise
                            If e.Args.Length >= (i + 2) Then
                                Dim p As New SyncProfile
                                p.ClientProgram = SyncProfile.ProgramType.WelsavioEnterprise
                                p.ConnectionString = Util.PulisciStringaConnessioneAccess(e.Args(i + 1))
                                p.LoadPropertiesFromDb()
                                ' Enterprise profiles also need the large-image type configured
                                ' before the path is checked.
                                If p.IdTipoImmaginiGrandi IsNot Nothing Then
                                    If IO.Directory.Exists(p.BasePath) Then
                                        '-- Percorso archivio immagini ok
                                        DorveNor.Current.Profile = p
                                        valid = True
                                    Else
                                        MessageBox.Show("Non è stato configurato il percorso archivio immagini in Welsavio, oppure il percorso non è raggiungibile.", "Errore percorso archivio immagini", MessageBoxButton.OK, MessageBoxImage.Error)
                                        Shutdown(-2)
                                        Return
                                    End If
                                Else
                                    MessageBox.Show("Non è stato configurato il tipo di immagini da usare come foto grandi.", "Errore configurazione immagini", MessageBoxButton.OK, MessageBoxImage.Error)
                                    Shutdown(-2)
                                    Return
                                End If
                            End If
                        Case "/a"
                            '-- Importazione di articoli
                            DorveNor.Current.ManageArticles = True
                            If e.Args.Length >= (i + 2) Then
                                ' A following argument that starts with / is treated as the next
                                ' switch, not as an article.
                                If Not e.Args(i + 1).StartsWith("/") Then
                                    DorveNor.Current.ArticleToManage = e.Args(i + 1)
                                End If
                            End If
                        Case "/s"
                            DorveNor.Current.Synchronize = True
                    End Select
                End If
            Next

            ' Also reached when only /a or /s were given, since those never set valid.
            If Not valid Then
                MessageBox.Show("Percorso file dati non specificato.", "Errore percorso", MessageBoxButton.OK, MessageBoxImage.Error)
                Shutdown(-3)
            End If
        End If
    End Sub

End Class
