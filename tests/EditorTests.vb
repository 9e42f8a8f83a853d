Imports System.Text.RegularExpressions
Imports System.Xml.Linq

''' <summary>
''' The profile editor, as far as it runs without a window.
''' </summary>
Public Class EditorTests

    <Fact>
    Public Sub ProfileEditorBindsOnlyPropertiesOfSyncProfile()
        ' Climbs four folders from the test output to the source XAML, so the test depends on that
        ' build folder layout.
        Dim xaml As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "ProfileEditWindow.xaml")
        Dim paths = From a In XDocument.Load(xaml).Descendants().Attributes("Text")
                    Let m = Regex.Match(a.Value, "Binding Path=(\w+)")
                    Where m.Success
                    Select m.Groups(1).Value
        ' Adding or removing a Text binding in the editor changes this count of 18.
        Assert.Equal(18, paths.Count())
        For Each p As String In paths
            ' GetProperty returns Nothing for a path that SyncProfile lacks.
            Assert.NotNull(GetType(SyncProfile).GetProperty(p))
        Next
    End Sub

End Class
