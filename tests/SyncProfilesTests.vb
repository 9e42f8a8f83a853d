Imports Microsoft.Win32

''' <summary>
''' tests.runsettings gives the test run a home folder of its own, where Mono keeps the current
''' user's registry; each run starts without profiles. Mono writes key names in lower case.
''' </summary>
Public Class SyncProfilesTests

    ''' <summary>
    ''' Runs once before any test in the class; the False argument keeps it from throwing when the
    ''' key is absent.
    ''' </summary>
    Shared Sub New()
        Registry.CurrentUser.DeleteSubKeyTree("Software\Welsavio", False)
    End Sub

    ''' <summary>
    ''' Sets each field that the reload test compares, so a field lost in saving shows up as a
    ''' mismatch.
    ''' </summary>
    Private Shared Function NewProfile(name As String) As SyncProfile
        Dim p As New SyncProfile()
        p.ProfileName = name
        p.ClientProgram = SyncProfile.ProgramType.WelsavioEnterprise
        p.CommerceSite = SyncProfile.SiteType.DinEcommerce
        p.FtpServer = "ftp.local"
        p.FtpPort = 2121
        p.IdAzienda = 7
        p.SiteURL = "http://localhost/"
        Return p
    End Function

    ''' <summary>
    ''' A new SyncProfiles reads the stored profiles afresh, so the result shows what was saved
    ''' rather than another list's memory; an unknown name gives Nothing.
    ''' </summary>
    Private Shared Function Reloaded(name As String) As SyncProfile
        Dim profiles As New SyncProfiles()
        Return profiles(name)
    End Function

    <Fact>
    Public Sub AddSavesTheProfileAndANewListReadsItBack()
        ' The GUID suffix keeps the names of different tests apart.
        Dim name As String = "add-" & Guid.NewGuid().ToString("N")
        Dim profiles As New SyncProfiles()
        profiles.Add(NewProfile(name))

        Dim loaded As SyncProfile = Reloaded(name)
        Assert.NotNull(loaded)
        Assert.Equal(SyncProfile.ProgramType.WelsavioEnterprise, loaded.ClientProgram)
        Assert.Equal(SyncProfile.SiteType.DinEcommerce, loaded.CommerceSite)
        Assert.Equal("ftp.local", loaded.FtpServer)
        Assert.Equal(2121, loaded.FtpPort)
        Assert.Equal(7, loaded.IdAzienda)
        Assert.Equal("http://localhost/", loaded.SiteURL)
        ' A second Add with a name already in use throws ApplicationException.
        Assert.Throws(Of ApplicationException)(Sub() profiles.Add(NewProfile(name)))
    End Sub

    <Fact>
    Public Sub EditsStayUnsavedUntilUpdateProfileAndRemoveDeletesTheProfile()
        Dim name As String = "edit-" & Guid.NewGuid().ToString("N")
        Dim profiles As New SyncProfiles()
        profiles.Add(NewProfile(name))

        profiles(name).FtpServer = "unsaved"
        ' RevertToSaved drops the in-memory edit and restores the stored value.
        profiles.RevertToSaved()
        Assert.Equal("ftp.local", profiles(name).FtpServer)

        profiles(name).FtpServer = "saved"
        ' Only UpdateProfile writes the edit, as the fresh list read next shows.
        profiles.UpdateProfile(profiles(name))
        Assert.Equal("saved", Reloaded(name).FtpServer)

        ' Remove returns True, and the profile is gone both from this list and from the store.
        Assert.True(profiles.Remove(profiles(name)))
        Assert.Null(profiles(name))
        Assert.Null(Reloaded(name))
    End Sub

    <Fact>
    Public Sub AnEnterpriseProfileWorksInAFolderOfItsOwn()
        ' The underscore becomes a hyphen and the space stays, giving the folder Shop A-1.
        Dim p As SyncProfile = NewProfile("Shop A_1")
        Dim expected As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DorveNor", "Shop A-1")
        Assert.Equal(expected, p.BasePath)
        Assert.Equal(Path.Combine(expected, "ZenCart.mdb"), p.SyncDBPath)
        Assert.Equal(Path.Combine(expected, "Import.mdb"), p.ImportDBPath)
        Assert.Equal(Path.Combine(expected, "Images", "medium"), p.ImagesMediumPath)
        Assert.Equal(Path.Combine(expected, "Images", "large"), p.ImagesLargePath)
    End Sub

End Class
