Public Module StringExtensions

    ''' <summary>
    ''' Prepara un testo per un campo HTML del file Easy Populate di ZenCart: ogni a capo diventa
    ''' &lt;br /&gt; e ogni carattere non ASCII (le lettere accentate) un'entità numerica, così che la
    ''' riga resti una sola e non dipenda dalla codifica del file.
    ''' Tag, "&amp;" e il separatore di categoria "^" restano come sono (NoteHTML è già HTML) e le
    ''' virgolette le raddoppia il chiamante.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function ToHTML(ByVal Testo As String) As String
        Dim s As String = Testo.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)
        Dim sb As New System.Text.StringBuilder
        Dim i As Integer = 0
        While i < s.Length
            If s(i) = vbLf Then
                sb.Append("<br />")
            ElseIf Char.IsSurrogatePair(s, i) Then
                sb.Append("&#" & Char.ConvertToUtf32(s, i) & ";")
                i += 1
            ElseIf AscW(s(i)) > 127 Then
                sb.Append("&#" & AscW(s(i)) & ";")
            Else
                sb.Append(s(i))
            End If
            i += 1
        End While
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Il testo tagliato ad al più Lunghezza caratteri.
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()>
    Public Function Tronca(ByVal Testo As String, ByVal Lunghezza As Integer) As String
        Return If(Testo.Length > Lunghezza, Testo.Substring(0, Lunghezza), Testo)
    End Function

End Module
