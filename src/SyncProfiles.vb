' Keeps the list of sync profiles in step with the current user's registry: each profile is one
' subkey under a Profiles key, named by ProfileName and holding one value per stored property. The
' constructor and RevertToSaved fill the list from the registry, while Add, Insert, Remove,
' RemoveAt, Clear and UpdateProfile write the registry first and only then change the in-memory
' list. Each of these operations raises CollectionChanged with a Reset action instead of
' item-level details. The mutators are Overloads that hide the non-virtual Collection(Of T)
' members, so calls made through a base-class or interface reference change only the list and
' leave the registry untouched.
Imports Microsoft.Win32

Public Class SyncProfiles
    Inherits ObjectModel.Collection(Of SyncProfile)
    Implements Collections.Specialized.INotifyCollectionChanged
    Implements ComponentModel.INotifyPropertyChanged

    Public Event CollectionChanged As System.Collections.Specialized.NotifyCollectionChangedEventHandler Implements Collections.Specialized.INotifyCollectionChanged.CollectionChanged
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    ''' <summary>
    ''' A profile counts as existing when its subkey can be opened read-only. The key is closed at
    ''' once because only its presence matters.
    ''' </summary>
    Private Function ProfiloEsiste(ProfileName As String) As Boolean
        Dim k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Welsavio\DorveNor\Profiles\" & ProfileName, False)
        If k IsNot Nothing Then
            k.Close()
            Return True
        End If
        Return False
    End Function
    ''' <summary>
    ''' ProfileName is the subkey name, and IdTipoImmaginiGrandi and BasePath are not stored.
    ''' SetValue throws if a string property is Nothing. Integers become DWORD values, while the
    ''' Byte enum values are stored as strings, which CByte converts back when reading.
    ''' </summary>
    Private Sub ImpostaValoriChiave(k As RegistryKey, p As SyncProfile)
        k.SetValue("ClientProgram", CByte(p.ClientProgram))
        k.SetValue("CommerceSite", CByte(p.CommerceSite))
        k.SetValue("ConnectionString", p.ConnectionString)
        k.SetValue("IdAzienda", p.IdAzienda)
        k.SetValue("FtpServer", p.FtpServer)
        k.SetValue("FtpPort", p.FtpPort)
        k.SetValue("FtpUserName", p.FtpUserName)
        k.SetValue("FtpPassword", p.FtpPassword)
        k.SetValue("FtpInitialPath", p.FtpInitialPath)
        k.SetValue("FtpImagesRelativePath", p.FtpImagesRelativePath)
        k.SetValue("SmallImageWidth", p.SmallImageWidth)
        k.SetValue("SmallImageHeight", p.SmallImageHeight)
        k.SetValue("MediumImageWidth", p.MediumImageWidth)
        k.SetValue("MediumImageHeight", p.MediumImageHeight)
        k.SetValue("LargeImageWidth", p.LargeImageWidth)
        k.SetValue("LargeImageHeight", p.LargeImageHeight)
        k.SetValue("SiteURL", p.SiteURL)
        k.SetValue("SiteAdmin", p.SiteAdmin)
        k.SetValue("SiteAdminPwd", p.SiteAdminPwd)
    End Sub
    ''' <summary>
    ''' Each missing value falls back to the same default as the matching SyncProfile field
    ''' initializer, e.g. FtpPort 21 and small images 32x32.
    ''' </summary>
    Private Sub LeggiValoriChiave(k As RegistryKey, p As SyncProfile)
        p.ClientProgram = CType(CByte(k.GetValue("ClientProgram", SyncProfile.ProgramType.WelsavioProfessional)), SyncProfile.ProgramType)
        p.CommerceSite = CType(CByte(k.GetValue("CommerceSite", SyncProfile.SiteType.ZenCart)), SyncProfile.SiteType)
        p.ConnectionString = CStr(k.GetValue("ConnectionString", String.Empty))
        p.IdAzienda = CInt(k.GetValue("IdAzienda", 0))
        p.FtpServer = CStr(k.GetValue("FtpServer", String.Empty))
        p.FtpPort = CInt(k.GetValue("FtpPort", 21))
        p.FtpUserName = CStr(k.GetValue("FtpUserName", String.Empty))
        p.FtpPassword = CStr(k.GetValue("FtpPassword", String.Empty))
        p.FtpInitialPath = CStr(k.GetValue("FtpInitialPath", String.Empty))
        p.FtpImagesRelativePath = CStr(k.GetValue("FtpImagesRelativePath", String.Empty))
        p.SmallImageWidth = CInt(k.GetValue("SmallImageWidth", 32))
        p.SmallImageHeight = CInt(k.GetValue("SmallImageHeight", 32))
        p.MediumImageWidth = CInt(k.GetValue("MediumImageWidth", 64))
        p.MediumImageHeight = CInt(k.GetValue("MediumImageHeight", 64))
        p.LargeImageWidth = CInt(k.GetValue("LargeImageWidth", 256))
        p.LargeImageHeight = CInt(k.GetValue("LargeImageHeight", 256))
        p.SiteURL = CStr(k.GetValue("SiteURL", String.Empty))
        p.SiteAdmin = CStr(k.GetValue("SiteAdmin", String.Empty))
        p.SiteAdminPwd = CStr(k.GetValue("SiteAdminPwd", String.Empty))
    End Sub
    ''' <summary>
    ''' Profiles are added through MyBase.Add, so loading skips the registry write in Add, which
    ''' would throw because each key already exists. A missing Profiles key gives an empty list, and
    ''' one Reset event is raised per loaded profile.
    ''' </summary>
    Private Sub CaricaDalRegistro()
        Dim k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Welsavio\DorveNor\Profiles", False)
        If k IsNot Nothing Then
            Dim pn As String() = k.GetSubKeyNames()
            If pn.Length > 0 Then
                For Each profileName As String In pn
                    Dim pk As RegistryKey = k.OpenSubKey(profileName, False)
                    Dim p As New SyncProfile()
                    p.ProfileName = profileName
                    LeggiValoriChiave(pk, p)
                    MyBase.Add(p)
                    Dim args As New Collections.Specialized.NotifyCollectionChangedEventArgs(Collections.Specialized.NotifyCollectionChangedAction.Reset)
                    RaiseEvent CollectionChanged(Me, args)
                    pk.Close()
                Next
            End If
            k.Close()
        End If
    End Sub
    Default Public Overloads ReadOnly Property Item(ByVal name As String) As SyncProfile
        Get
            ' Returns the first profile with an equal name, or Nothing when none matches.
            Return Me.FirstOrDefault(Function(f) f.ProfileName = name)
        End Get
    End Property
    Default Public Overloads ReadOnly Property Item(ByVal IdAzienda As Integer) As SyncProfile
        Get
            ' Several profiles may share an IdAzienda (0 by default), in which case the first one
            ' in list order is returned.
            Return Me.FirstOrDefault(Function(f) f.IdAzienda = IdAzienda)
        End Get
    End Property
    ''' <summary>
    ''' Throws ApplicationException when a subkey with this name already exists.
    ''' </summary>
    Private Sub AggiungiAlRegistro(p As SyncProfile)
        If Not ProfiloEsiste(p.ProfileName) Then
            Dim k As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Welsavio\DorveNor\Profiles\" & p.ProfileName)
            ImpostaValoriChiave(k, p)
            k.Close()
        Else
            Throw New ApplicationException("Esiste già un profilo di sincronizzazione con il nome " & p.ProfileName & ".")
        End If
    End Sub
    ''' <summary>
    ''' The subkey is found by the current ProfileName, so renaming a profile and then calling
    ''' UpdateProfile throws unless a key with the new name exists; the old key is never moved.
    ''' </summary>
    Private Sub AggiornaNelRegistro(p As SyncProfile)
        If ProfiloEsiste(p.ProfileName) Then
            Dim k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Welsavio\DorveNor\Profiles\" & p.ProfileName, True)
            ImpostaValoriChiave(k, p)
            k.Close()
        Else
            Throw New ApplicationException("Non esiste alcun profilo di sincronizzazione con il nome " & p.ProfileName & ".")
        End If
    End Sub
    ''' <summary>
    ''' Removing a profile whose subkey is missing does nothing.
    ''' </summary>
    Private Sub RimuoviDalRegistro(p As SyncProfile)
        If ProfiloEsiste(p.ProfileName) Then
            Dim k As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Welsavio\DorveNor\Profiles", True)
            k.DeleteSubKey(p.ProfileName)
            k.Close()
        End If
    End Sub
    Public Overloads Sub Add(item As SyncProfile)
        ' The registry write comes first, so a duplicate name throws and the list is left
        ' unchanged.
        AggiungiAlRegistro(item)
        MyBase.Add(item)
        Dim args As New Collections.Specialized.NotifyCollectionChangedEventArgs(Collections.Specialized.NotifyCollectionChangedAction.Reset)
        RaiseEvent CollectionChanged(Me, args)
    End Sub
    Public Overloads Sub Clear()
        ' Enumerating here is allowed because only registry keys are deleted; the list itself is
        ' not modified until MyBase.Clear.
        For Each profile As SyncProfile In Me
            RimuoviDalRegistro(profile)
        Next
        MyBase.Clear()
        Dim args As New Collections.Specialized.NotifyCollectionChangedEventArgs(Collections.Specialized.NotifyCollectionChangedAction.Reset)
        RaiseEvent CollectionChanged(Me, args)
    End Sub
    Public Overloads Function Remove(item As SyncProfile) As Boolean
        ' The subkey is deleted by name even when the item is not in the list. The return value
        ' reflects only the in-memory removal.
        RimuoviDalRegistro(item)
        Dim removed As Boolean = MyBase.Remove(item)
        Dim args As New Collections.Specialized.NotifyCollectionChangedEventArgs(Collections.Specialized.NotifyCollectionChangedAction.Reset)
        RaiseEvent CollectionChanged(Me, args)
        Return removed
    End Function
    Public Overloads Sub Insert(index As Integer, item As SyncProfile)
        AggiungiAlRegistro(item)
        MyBase.Insert(index, item)
        Dim args As New Collections.Specialized.NotifyCollectionChangedEventArgs(Collections.Specialized.NotifyCollectionChangedAction.Reset)
        RaiseEvent CollectionChanged(Me, args)
    End Sub
    Public Sub UpdateProfile(item As SyncProfile)
        AggiornaNelRegistro(item)
        Dim args As New Collections.Specialized.NotifyCollectionChangedEventArgs(Collections.Specialized.NotifyCollectionChangedAction.Reset)
        RaiseEvent CollectionChanged(Me, args)
    End Sub
    Public Overloads Sub RemoveAt(index As Integer)
        ' The item is read first, so a bad index throws before any registry change.
        Dim p As SyncProfile = MyBase.Item(index)
        RimuoviDalRegistro(p)
        MyBase.RemoveAt(index)
        Dim args As New Collections.Specialized.NotifyCollectionChangedEventArgs(Collections.Specialized.NotifyCollectionChangedAction.Reset)
        RaiseEvent CollectionChanged(Me, args)
    End Sub
    ''' <summary>
    ''' New SyncProfile objects replace the old ones, so in-memory changes are discarded and
    ''' references held elsewhere no longer belong to the list.
    ''' </summary>
    Public Sub RevertToSaved()
        MyBase.Clear()
        CaricaDalRegistro()
        Dim args As New Collections.Specialized.NotifyCollectionChangedEventArgs(Collections.Specialized.NotifyCollectionChangedAction.Reset)
        RaiseEvent CollectionChanged(Me, args)
    End Sub
    Public Sub New()
        CaricaDalRegistro()
    End Sub
End Class
