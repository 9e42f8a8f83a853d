Imports System.Text.RegularExpressions
Imports System.Xml.Linq

''' <summary>
''' The profile editor and the article editor, as far as they run without a window.
''' </summary>
Public Class EditorTests

    <Fact>
    Public Sub ProfileEditorBindsOnlyPropertiesOfSyncProfile()
        Dim xaml As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "ProfileEditWindow.xaml")
        Dim paths = From a In XDocument.Load(xaml).Descendants().Attributes("Text")
                    Let m = Regex.Match(a.Value, "Binding Path=(\w+)")
                    Where m.Success
                    Select m.Groups(1).Value
        Assert.Equal(18, paths.Count())
        For Each p As String In paths
            Assert.NotNull(GetType(SyncProfile).GetProperty(p))
        Next
    End Sub

    <Fact>
    Public Sub ArticleImagesAreRowsKeyedByTheirIndex()
        Dim ds As New WorkingDataSet()
        For i As Integer = 0 To 2
            Dim r As WorkingDataSet.ImmaginiArticoloRow = ds.ImmaginiArticolo.NewImmaginiArticoloRow()
            r.ID = i
            If i = 1 Then r.PercorsoMedie = "AB_01_MED.jpg"
            ds.ImmaginiArticolo.AddImmaginiArticoloRow(r)
        Next
        Assert.Equal(3, (From im In ds.ImmaginiArticolo Select im.ID).Max + 1)
        Assert.Equal("AB_01_MED.jpg", ds.ImmaginiArticolo.FindByID(1).PercorsoMedie)
        Assert.True(ds.ImmaginiArticolo.FindByID(2).IsPercorsoMedieNull())
        Dim again As WorkingDataSet.ImmaginiArticoloRow = ds.ImmaginiArticolo.NewImmaginiArticoloRow()
        again.ID = 1
        Assert.Throws(Of ConstraintException)(Sub() ds.ImmaginiArticolo.AddImmaginiArticoloRow(again))

        Dim lingua As WorkingDataSet.DescrizioniInLinguaRow = ds.DescrizioniInLingua.NewDescrizioniInLinguaRow()
        lingua.CodLingua = "EN"
        lingua.NoteHTML = "<p>Table</p>"
        ds.DescrizioniInLingua.AddDescrizioniInLinguaRow(lingua)
        Assert.Equal(7, ds.DescrizioniInLingua.Columns.Count)
        Assert.True(ds.DescrizioniInLingua(0).IsDescrizioneNull())
    End Sub

End Class
