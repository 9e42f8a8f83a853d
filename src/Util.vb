' Shared helpers for the user interface and the sync code: file and folder paths, window icons,
' file-name sanitizing, parsing and formatting discount formulas, and cleaning connection strings.
' Everything is a stand-alone shared member, so no state is kept between calls.
Imports System.Windows.Media.Imaging
Imports System.Resources
Imports System.Text.RegularExpressions
Imports System.IO
Imports System.Windows
Imports System.Drawing

Public Class Util

    ''' <summary>
    ''' Descrive il percorso completo dell'immagine contenente l'icona utilizzata quando
    ''' la sincronizzazione è in corso
    ''' </summary>

    Public Shared ReadOnly Property DefaultImagePath()
        Get
            ' The icon file is resolved beside the running assembly, so it must be deployed with
            ' the executable.
            Return Path.Combine(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.Location), "Image_Sync_32.png")
        End Get
    End Property

    Public Shared Sub EnsureDirectoryExists(ByVal PathName As String)

        If Not Directory.Exists(PathName) Then
            ' CreateDirectory also creates any missing parent folders.
            Directory.CreateDirectory(PathName)
        End If

    End Sub

    ''' <summary>
    ''' Carica un'icona nell'icona associata a una finestra
    ''' </summary>
    ''' <param name="wnd">Finestra cui associare l'icona</param>
    ''' <param name="ico">Icona da associare</param>

    Public Shared Sub LoadWindowIcon(ByVal wnd As Window, ByVal ico As System.Drawing.Icon)

        Dim ms As New IO.MemoryStream
        ' The icon is written into memory because WPF window icons take an ImageSource, not a
        ' System.Drawing.Icon.
        ico.Save(ms)
        ' Save leaves the stream at its end; it is rewound so BitmapFrame decodes from the first
        ' byte.
        ms.Seek(0, IO.SeekOrigin.Begin)
        wnd.Icon = BitmapFrame.Create(ms)

    End Sub

    ''' <summary>
    ''' Restituisce una stringa ripulita dai caratteri non validi per i nomi file
    ''' Windows
    ''' </summary>
    ''' <param name="Name">Stringa originale</param>
    ''' <returns>Stringa ripulita</returns>

    Public Shared Function MakeValidPathName(ByVal Name As String) As String

        ' Regex.Escape keeps characters like "\" literal inside the character class, and "_" is
        ' added on purpose so article codes never contain the separator used in image names.
        Dim invalidChars As String = Regex.Escape(New String(Path.GetInvalidFileNameChars())) & "_"
        Dim PathRegExp As String = String.Format("[{0}]", invalidChars)
        ' Every matching character becomes "-", e.g. "AB_12/X" becomes "AB-12-X".
        Return Regex.Replace(Name, PathRegExp, "-")

    End Function

#Region "Calcoli"

    ''' <summary>
    ''' Returns one term of a formula like "10+5+2"; NumeroSconto 2 gives 5, or 0.05 when Dividi is
    ''' set. Numbers outside 1 to 4, or a missing term, give Nothing.
    ''' </summary>
    Public Shared Function RicavaSconto(ByVal Sconti As String, ByVal NumeroSconto As Integer, ByVal Dividi As Boolean) As Double?

        Dim Result As Double? = Nothing

        If Not String.IsNullOrEmpty(Sconti) Then

            Dim lista() As String = Sconti.Split("+".ToCharArray)

            Select Case NumeroSconto

                Case 1
                    If lista.Length >= 1 Then
                        ' Double.Parse uses the current culture and throws FormatException on text
                        ' that is not a number, including blank terms such as those in "10++5".
                        Result = Double.Parse(lista(0))
                        If Dividi Then Result = Math.Round(Result.Value / 100, 2)
                    End If

                Case 2
                    If lista.Length >= 2 Then
                        Result = Double.Parse(lista(1))
                        If Dividi Then Result = Math.Round(Result.Value / 100, 2)
                    End If

                Case 3
                    If lista.Length >= 3 Then
                        Result = Double.Parse(lista(2))
                        If Dividi Then Result = Math.Round(Result.Value / 100, 2)
                    End If

                Case 4
                    If lista.Length >= 4 Then
                        Result = Double.Parse(lista(3))
                        If Dividi Then Result = Math.Round(Result.Value / 100, 2)
                    End If

            End Select

        End If

        Return Result

    End Function

    ''' <summary>
    ''' Builds the reverse of RicavaSconto, e.g. 0.1, 0.05, Nothing, Nothing with Moltiplica gives
    ''' "10+5"; all Nothing gives "0".
    ''' </summary>
    Public Shared Function FormattaFormulaSconti(ByVal Sconto1 As Double?, ByVal Sconto2 As Double?, ByVal Sconto3 As Double?, ByVal Sconto4 As Double?, ByVal Moltiplica As Boolean) As String

        ' "0" stands for an empty formula, so a first discount of zero is replaced by the next one
        ' instead of producing "0+5".
        Dim Result As String = "0"

        ' Sconto1

        If Sconto1 IsNot Nothing Then
            If Moltiplica Then
                ' The rounded Double becomes text through implicit conversion, which follows the
                ' current culture.
                Result = Math.Round(Sconto1.Value * 100, 2)
            Else
                Result = Math.Round(Sconto1.Value, 2)
            End If
        End If

        ' Sconto2

        If Sconto2 IsNot Nothing Then
            If Moltiplica Then
                ' Missing discounts leave no gap: with only Sconto2 set to 0.05, the result is
                ' "5", not "0+5".
                If Result = "0" Then
                    Result = Math.Round(Sconto2.Value * 100, 2)
                Else
                    Result &= "+" & Math.Round(Sconto2.Value * 100, 2)
                End If
            Else
                If Result = 0 Then
                    Result = Math.Round(Sconto2.Value, 2)
                Else
                    Result &= "+" & Math.Round(Sconto2.Value, 2)
                End If
            End If
        End If

        ' Sconto3

        If Sconto3 IsNot Nothing Then
            If Moltiplica Then
                If Result = "0" Then
                    ' Without Moltiplica, discounts 3 and 4 are not rounded, unlike 1 and 2.
                    Result = Math.Round(Sconto3.Value * 100, 2)
                Else
                    Result &= "+" & Math.Round(Sconto3.Value * 100, 2)
                End If
            Else
                If Result = "0" Then
                    Result = Sconto3
                Else
                    Result &= "+" & Sconto3
                End If
            End If
        End If

        ' Sconto4

        If Sconto4 IsNot Nothing Then
            If Moltiplica Then
                If Result = "0" Then
                    Result = Math.Round(Sconto4.Value * 100, 2)
                Else
                    Result &= "+" & Math.Round(Sconto4.Value * 100, 2)
                End If
            Else
                If Result = "0" Then
                    Result = Sconto4
                Else
                    Result &= "+" & Sconto4
                End If
            End If
        End If

        ' The result is always a string, never Nothing, even when every discount is missing.
        Return Result

    End Function

#End Region

#Region "Database"

    ''' <summary>
    ''' Drops every segment mentioning the provider, matched without regard to case, so the rest can
    ''' be used where no provider keyword is accepted.
    ''' </summary>
    Public Shared Function PulisciStringaConnessioneAccess(ByVal StringaConnessione As String) As String

        ' Empty segments, such as one left by a trailing ";", are dropped before rejoining, so the
        ' output never ends with a separator.
        Dim lista() As String = StringaConnessione.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries)
        Dim temp As New System.Text.StringBuilder

        For i As Integer = 0 To lista.Length - 1

            If Not lista(i).ToLower.Contains("provider") Then

                ' The separator goes only between kept segments, so "Provider=X;Data Source=a.mdb"
                ' becomes "Data Source=a.mdb".
                If temp.Length > 0 Then
                    temp.Append(";")
                End If

                temp.Append(lista(i))

            End If

        Next

        Return temp.ToString

    End Function

#End Region

End Class
