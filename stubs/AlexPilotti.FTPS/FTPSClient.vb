' Stand-in for the AlexPilotti FTPS client, which no package registry serves: only the members the
' sync windows call. It works over explicit FTPS, TLS on the control and data channels
' (ESSLSupportMode.ControlAndDataChannelsRequired, all the callers ask for), by handing each call
' on to FluentFTP's FtpClient.
Namespace AlexPilotti.FTPS.Common

    Public Enum ETransferMode
        Ascii
        Binary
    End Enum

End Namespace

Namespace AlexPilotti.FTPS.Client

    Public Enum ESSLSupportMode
        ControlAndDataChannelsRequired
    End Enum

    Public Class FTPSClient
        Implements System.IDisposable

        Private ReadOnly client As New FluentFTP.FtpClient()

        Public Sub Connect(hostname As String, port As Integer, credential As System.Net.NetworkCredential,
                           sslSupportMode As ESSLSupportMode)
            client.Host = hostname
            client.Port = port
            client.Credentials = credential
            client.Config.EncryptionMode = FluentFTP.FtpEncryptionMode.Explicit
            client.Connect()
        End Sub

        ''' <summary>
        ''' The callers pass Nothing, Nothing, 0, 0, 0, Nothing: the server's certificate gets the
        ''' system's check, no client certificate is sent, and the TLS and timeout defaults stay.
        ''' </summary>
        Public Sub Connect(hostname As String, port As Integer, credential As System.Net.NetworkCredential,
                           sslSupportMode As ESSLSupportMode,
                           userValidateServerCertificate As System.Net.Security.RemoteCertificateValidationCallback,
                           x509ClientCert As System.Security.Cryptography.X509Certificates.X509Certificate,
                           sslMinKeyExchangeAlgStrength As Integer, sslMinCipherAlgStrength As Integer,
                           sslMinHashAlgStrength As Integer, timeout As Integer?)
            Connect(hostname, port, credential, sslSupportMode)
        End Sub

        ''' <summary>Throws when the folder does not exist.</summary>
        Public Sub SetCurrentDirectory(dirName As String)
            client.SetWorkingDirectory(dirName)
        End Sub

        Public Sub MakeDir(dirName As String)
            client.CreateDirectory(dirName, False)
        End Sub

        Public Sub SetTransferMode(transferMode As AlexPilotti.FTPS.Common.ETransferMode)
            Dim dataType As FluentFTP.FtpDataType = If(transferMode = AlexPilotti.FTPS.Common.ETransferMode.Ascii,
                                                       FluentFTP.FtpDataType.ASCII, FluentFTP.FtpDataType.Binary)
            client.Config.UploadDataType = dataType
            client.Config.DownloadDataType = dataType
        End Sub

        Public Sub PutFile(localFileName As String, remoteFileName As String)
            If client.UploadFile(localFileName, remoteFileName, FluentFTP.FtpRemoteExists.Overwrite) = FluentFTP.FtpStatus.Failed Then
                Throw New System.IO.IOException("Upload of " & localFileName & " failed.")
            End If
        End Sub

        Public Sub GetFile(remoteFileName As String, localFileName As String)
            If client.DownloadFile(localFileName, remoteFileName, FluentFTP.FtpLocalExists.Overwrite) = FluentFTP.FtpStatus.Failed Then
                Throw New System.IO.IOException("Download of " & remoteFileName & " failed.")
            End If
        End Sub

        Public Sub Close()
            client.Disconnect()
        End Sub

        Public Sub Dispose() Implements System.IDisposable.Dispose
            client.Dispose()
        End Sub

    End Class

End Namespace
