Imports System.Text.RegularExpressions

''' <summary>
''' The image rules of the article and sync jobs, with an Enterprise profile on the shop's own site,
''' so no category is read from a database and every image of a size stays in one folder.
''' </summary>
<Collection("Current.Profile")>
Public Class SyncUtilTests

    ''' <summary>
    ''' Sets the shared Current.Profile that SyncUtil reads; the Current.Profile collection keeps
    ''' these tests from running in parallel with others that set it.
    ''' </summary>
    Private Shared Function UseProfile() As SyncProfile
        Dim p As New SyncProfile()
        p.ProfileName = "images-" & Guid.NewGuid().ToString("N")
        p.ClientProgram = SyncProfile.ProgramType.WelsavioEnterprise
        p.CommerceSite = SyncProfile.SiteType.DinECommerce
        Current.Profile = p
        Return p
    End Function

    <Fact>
    Public Sub ImagePathsCarryTheIndexAndTheSize()
        Dim p As SyncProfile = UseProfile()
        ' Index 0 adds no suffix and index 2 adds _02; the underscore in the code becomes a
        ' hyphen.
        Assert.Equal(Path.Combine(p.ImagesBasePath, "AB-1.jpg"), SyncUtil.PercorsoImmagineArticolo("AB_1", SyncUtil.TipoImmagini.Piccole, 0))
        Assert.Equal(Path.Combine(p.ImagesBasePath, "AB-1_02.jpg"), SyncUtil.PercorsoImmagineArticolo("AB_1", SyncUtil.TipoImmagini.Piccole, 2))
        ' Medium and large images go to their own folders, with _MED or _LRG after any index.
        Assert.Equal(Path.Combine(p.ImagesMediumPath, "AB-1_MED.jpg"), SyncUtil.PercorsoImmagineArticolo("AB_1", SyncUtil.TipoImmagini.Medie, 0))
        Assert.Equal(Path.Combine(p.ImagesLargePath, "AB-1_12_LRG.jpg"), SyncUtil.PercorsoImmagineArticolo("AB_1", SyncUtil.TipoImmagini.Grandi, 12))
        Assert.Equal("AB-1.jpg", SyncUtil.PercorsoRelativoImmagineSito("AB_1"))
    End Sub

    <Fact>
    Public Sub IndiceMassimoImmagineTakesTheHighestIndexOfTheThreeSizes()
        UseProfile()
        ' With no image files the highest index is 0.
        Assert.Equal(0, SyncUtil.IndiceMassimoImmagine("AB"))

        ' ABC starts with AB, but its index 9 must not count for AB.
        For Each f As String In {SyncUtil.PercorsoImmagineArticolo("AB", SyncUtil.TipoImmagini.Piccole, 2),
                                 SyncUtil.PercorsoImmagineArticolo("AB", SyncUtil.TipoImmagini.Medie, 5),
                                 SyncUtil.PercorsoImmagineArticolo("AB", SyncUtil.TipoImmagini.Grandi, 3),
                                 SyncUtil.PercorsoImmagineArticolo("ABC", SyncUtil.TipoImmagini.Grandi, 9)}
            Directory.CreateDirectory(Path.GetDirectoryName(f))
            File.WriteAllText(f, "")
        Next
        ' The medium image's 5 beats 2 and 3, and the 9 of ABC is ignored.
        Assert.Equal(5, SyncUtil.IndiceMassimoImmagine("AB"))

        ' An extra medium file, AB_7_MED.jpg, which is not in the form the path builder writes,
        ' makes the scan throw instead of returning an index.
        File.WriteAllText(Path.Combine(Current.Profile.ImagesMediumPath, "AB_7_MED.jpg"), "")
        Assert.Throws(Of ApplicationException)(Function() SyncUtil.IndiceMassimoImmagine("AB"))
    End Sub

    <Fact>
    Public Sub ComputeCheckSumSkipsNullColumnsAndFollowsTheValues()
        Dim dt As New DataTable()
        dt.Columns.Add("Codart")
        dt.Columns.Add("Descrizione")
        Dim row As DataRow = dt.Rows.Add("AB", DBNull.Value)

        Dim alone As New DataTable()
        alone.Columns.Add("Codart")
        Dim sum As String = SyncUtil.ComputeCheckSum(row)

        Assert.Matches(New Regex("^[0-9a-f]{32}$"), sum)
        ' A null column adds nothing, so the row with a null description sums the same as a row
        ' holding only the code.
        Assert.Equal(SyncUtil.ComputeCheckSum(alone.Rows.Add("AB")), sum)
        row("Descrizione") = "Tavolo"
        ' Filling the null column changes the sum.
        Assert.NotEqual(sum, SyncUtil.ComputeCheckSum(row))
    End Sub

End Class
