''' <summary>
''' Checks ToHTML on one text that mixes a tag with quotes, an entity, accents, all three line-break
''' forms and a surrogate pair, and checks Tronca below, at and above the length limit.
''' </summary>
Public Class StringExtensionsTests

    <Fact>
    Public Sub ToHTMLKeepsTagsQuotesAndSeparatorAndEncodesAccentsAndLineBreaks()
        Dim testo As String = "<p class=""x"">Città &amp; perché</p>" & vbCrLf & "È" & vbLf & "€" & vbCr & "😀 Casa^Cucina"
        Assert.Equal("<p class=""x"">Citt&#224; &amp; perch&#233;</p><br />&#200;<br />&#8364;<br />&#128512; Casa^Cucina", testo.ToHTML())
    End Sub

    <Fact>
    Public Sub TroncaCutsOnlyLongerTexts()
        Assert.Equal("abc", "abc".Tronca(4))
        Assert.Equal("abcd", "abcd".Tronca(4))
        Assert.Equal("abcd", "abcde".Tronca(4))
    End Sub

End Class
