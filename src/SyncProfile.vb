' Holds the settings of one synchronization profile: the client database connection, company id,
' FTP target, three image sizes, site admin credentials and a root folder. The local database
' files, their OleDb connection strings and the image folders are all derived from that root
' folder. The setters only store values, while LoadPropertiesFromDb overwrites most fields from
' the first row with Tipo 126 of a settings table in the client database, using OleDb or SqlClient
' depending on ClientProgram. BasePath is computed on first read and cached in p_BasePath, which
' the loaders can also fill, and every path and connection-string property is built on top of it.
' Because the class carries the Synchronization attribute and inherits ContextBoundObject, the
' runtime lets only one thread at a time run inside an instance.
Imports System.Runtime.Remoting.Contexts

<Synchronization()>
Public Class SyncProfile
    Inherits ContextBoundObject
    ''' <summary>
    ''' Stored as a Byte. Value 0 is the default and selects the OleDb/Access branch in BasePath and
    ''' LoadPropertiesFromDb; any other value takes the local-folder and SqlClient branches.
    ''' </summary>
    Public Enum ProgramType As Byte
        WelsavioProfessional = 0
        WelsavioEnterprise = 1
    End Enum
    ''' <summary>
    ''' Stored as a Byte. The loaders map column n1 = 1 to value 1 and n1 = 2 to value 0, and only
    ''' value 1 makes them read the site admin fields.
    ''' </summary>
    Public Enum SiteType As Byte
        ZenCart = 0
        DinECommerce = 1
    End Enum
    ''' <summary>
    ''' Used as the registry subkey name by SyncProfiles and as the folder name under local
    ''' application data for non-default program types. It stays Nothing until set.
    ''' </summary>
    Private p_ProfileName As String
    ''' <summary>
    ''' These initializers match the fallbacks SyncProfiles uses when a registry value is missing,
    ''' so a new profile and one with absent values start out identical.
    ''' </summary>
    Private p_ClientProgram As ProgramType = ProgramType.WelsavioProfessional
    Private p_CommerceSite As SiteType = SiteType.ZenCart
    Private p_ConnectionString As String = String.Empty
    Private p_IdAzienda As Integer = 0
    Private p_FtpServer As String = String.Empty
    Private p_FtpPort As Integer = 21
    Private p_FtpUserName As String = String.Empty
    Private p_FtpPassword As String = String.Empty
    Private p_FtpInitialPath As String = String.Empty
    Private p_FtpImagesRelativePath As String = String.Empty
    ''' <summary>
    ''' Small, medium and large sizes come in width/height pairs, and the loaders replace all six
    ''' together or none of them.
    ''' </summary>
    Private p_SmallImageWidth As Integer = 32
    Private p_SmallImageHeight As Integer = 32
    Private p_MediumImageWidth As Integer = 64
    Private p_MediumImageHeight As Integer = 64
    Private p_LargeImageWidth As Integer = 256
    Private p_LargeImageHeight As Integer = 256
    Private p_SiteURL As String = String.Empty
    Private p_SiteAdmin As String = String.Empty
    Private p_SiteAdminPwd As String = String.Empty
    ''' <summary>
    ''' Nullable: it stays Nothing unless the SQL Server loader finds a non-null n3, because neither
    ''' the Access loader nor the registry code sets it.
    ''' </summary>
    Private p_IdTipoImmaginiGrandi As Integer? = Nothing
    ''' <summary>
    ''' Cache for BasePath, where an empty string means not yet resolved. It is filled from the Note
    ''' column by the loaders or lazily by BasePath.
    ''' </summary>
    Private p_BasePath As String = String.Empty
    Public Property ProfileName As String
        Get
            Return p_ProfileName
        End Get
        Set(value As String)
            p_ProfileName = value
        End Set
    End Property
    Public Property ClientProgram As ProgramType
        Get
            Return p_ClientProgram
        End Get
        Set(value As ProgramType)
            p_ClientProgram = value
        End Set
    End Property
    Public Property CommerceSite As SiteType
        Get
            Return p_CommerceSite
        End Get
        Set(value As SiteType)
            p_CommerceSite = value
        End Set
    End Property
    Public Property ConnectionString As String
        Get
            Return p_ConnectionString
        End Get
        Set(value As String)
            p_ConnectionString = value
        End Set
    End Property
    Public Property IdAzienda As Integer
        Get
            Return p_IdAzienda
        End Get
        Set(value As Integer)
            p_IdAzienda = value
        End Set
    End Property
    Public Property FtpServer As String
        Get
            Return p_FtpServer
        End Get
        Set(value As String)
            p_FtpServer = value
        End Set
    End Property
    Public Property FtpPort As Integer
        Get
            Return p_FtpPort
        End Get
        Set(value As Integer)
            p_FtpPort = value
        End Set
    End Property
    Public Property FtpUserName As String
        Get
            Return p_FtpUserName
        End Get
        Set(value As String)
            p_FtpUserName = value
        End Set
    End Property
    Public Property FtpPassword As String
        Get
            Return p_FtpPassword
        End Get
        Set(value As String)
            p_FtpPassword = value
        End Set
    End Property
    Public Property FtpInitialPath As String
        Get
            Return p_FtpInitialPath
        End Get
        Set(value As String)
            p_FtpInitialPath = value
        End Set
    End Property
    Public Property FtpImagesRelativePath As String
        Get
            Return p_FtpImagesRelativePath
        End Get
        Set(value As String)
            p_FtpImagesRelativePath = value
        End Set
    End Property
    Public Property SmallImageWidth As Integer
        Get
            Return p_SmallImageWidth
        End Get
        Set(value As Integer)
            p_SmallImageWidth = value
        End Set
    End Property
    Public Property SmallImageHeight As Integer
        Get
            Return p_SmallImageHeight
        End Get
        Set(value As Integer)
            p_SmallImageHeight = value
        End Set
    End Property
    Public Property MediumImageWidth As Integer
        Get
            Return p_MediumImageWidth
        End Get
        Set(value As Integer)
            p_MediumImageWidth = value
        End Set
    End Property
    Public Property MediumImageHeight As Integer
        Get
            Return p_MediumImageHeight
        End Get
        Set(value As Integer)
            p_MediumImageHeight = value
        End Set
    End Property
    Public Property LargeImageWidth As Integer
        Get
            Return p_LargeImageWidth
        End Get
        Set(value As Integer)
            p_LargeImageWidth = value
        End Set
    End Property
    Public Property LargeImageHeight As Integer
        Get
            Return p_LargeImageHeight
        End Get
        Set(value As Integer)
            p_LargeImageHeight = value
        End Set
    End Property
    Public Property SiteURL As String
        Get
            Return p_SiteURL
        End Get
        Set(value As String)
            p_SiteURL = value
        End Set
    End Property
    Public Property SiteAdmin As String
        Get
            Return p_SiteAdmin
        End Get
        Set(value As String)
            p_SiteAdmin = value
        End Set
    End Property
    Public Property SiteAdminPwd As String
        Get
            Return p_SiteAdminPwd
        End Get
        Set(value As String)
            p_SiteAdminPwd = value
        End Set
    End Property
    Public Property IdTipoImmaginiGrandi As Integer?
        Get
            Return p_IdTipoImmaginiGrandi
        End Get
        Set(value As Integer?)
            p_IdTipoImmaginiGrandi = value
        End Set
    End Property
    ''' <summary>
    ''' While p_BasePath is empty, each read tries again, so a failing query opens a new connection
    ''' on every access until it yields a value. A value already set by LoadPropertiesFromDb skips
    ''' all of this.
    ''' </summary>
    Public ReadOnly Property BasePath As String
        Get
            If String.IsNullOrEmpty(p_BasePath) Then
                ' The default program type reads the folder from the Note column of the settings
                ' row. A missing row or a null Note leaves the cache empty, and an empty string is
                ' returned.
                If ClientProgram = ProgramType.WelsavioProfessional Then
                    ' Declared outside Try so that Finally can dispose whatever was created before
                    ' a failure.
                    Dim cn As OleDb.OleDbConnection = Nothing
                    Dim cmd As OleDb.OleDbCommand = Nothing
                    Try
                        cn = New OleDb.OleDbConnection(p_ConnectionString)
                        cmd = New OleDb.OleDbCommand("SELECT TOP 1 [Note] FROM [Tabella generica] WHERE (tipo = 126)", cn)
                        cn.Open()
                        Dim obj As Object = cmd.ExecuteScalar()
                        cn.Close()
                        If obj IsNot Nothing AndAlso obj IsNot DBNull.Value Then
                            p_BasePath = obj.ToString()
                        End If
                    Catch ex As Exception
                        ' Any error, such as a bad connection string or a missing table, is
                        ' swallowed and yields an empty path instead of an exception.
                        p_BasePath = String.Empty
                    Finally
                        If cmd IsNot Nothing Then cmd.Dispose()
                        If cn IsNot Nothing Then
                            ' Closed here only if still open, since an exception between Open and
                            ' Close leaves the connection open.
                            If cn.State = ConnectionState.Open Then
                                cn.Close()
                            End If
                            cn.Dispose()
                        End If
                    End Try
                Else
                    ' Other program types use a per-user folder, e.g. profile "Shop A" gives
                    ' %LOCALAPPDATA%\DorveNor\<MakeValidPathName("Shop A")>.
                    Dim appDataPath As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
                    p_BasePath = System.IO.Path.Combine(System.IO.Path.Combine(appDataPath, "DorveNor"), Util.MakeValidPathName(ProfileName))
                End If
            End If
            Return p_BasePath
        End Get
    End Property
    Public ReadOnly Property SyncDBPath As String
        Get
            ' Each database file sits directly under BasePath. When BasePath is empty,
            ' Path.Combine returns just the file name, so the path becomes relative to the current
            ' directory.
            Return System.IO.Path.Combine(BasePath, "ZenCart.mdb")
        End Get
    End Property
    Public ReadOnly Property ExportDBPath As String
        Get
            Return System.IO.Path.Combine(BasePath, "Export.mdb")
        End Get
    End Property
    Public ReadOnly Property Import_NuoviDBPath As String
        Get
            Return System.IO.Path.Combine(BasePath, "Import_Nuovi.mdb")
        End Get
    End Property
    Public ReadOnly Property ImportDBPath As String
        Get
            Return System.IO.Path.Combine(BasePath, "Import.mdb")
        End Get
    End Property
    Public ReadOnly Property SyncDBConnectionString As String
        Get
            ' The connection string from settings serves as a template, and only its Data Source
            ' is replaced, so the provider and other keywords are kept. For example, BasePath
            ' C:\Sync makes the Export connection string point to C:\Sync\Export.mdb.
            Dim cnStringBuilder As New OleDb.OleDbConnectionStringBuilder(My.Settings.DevSyncDBConnectionString)
            cnStringBuilder.DataSource = SyncDBPath
            Return cnStringBuilder.ConnectionString
        End Get
    End Property
    Public ReadOnly Property ExportDBConnectionString As String
        Get
            Dim cnStringBuilder As New OleDb.OleDbConnectionStringBuilder(My.Settings.DevExportConnectionString)
            cnStringBuilder.DataSource = ExportDBPath
            Return cnStringBuilder.ConnectionString
        End Get
    End Property
    Public ReadOnly Property Import_NuoviDBConnectionString As String
        Get
            Dim cnStringBuilder As New OleDb.OleDbConnectionStringBuilder(My.Settings.DevImport_NuoviConnectionString)
            cnStringBuilder.DataSource = Import_NuoviDBPath
            Return cnStringBuilder.ConnectionString
        End Get
    End Property
    Public ReadOnly Property ImportDBConnectionString As String
        Get
            Dim cnStringBuilder As New OleDb.OleDbConnectionStringBuilder(My.Settings.DevImportConnectionString)
            cnStringBuilder.DataSource = ImportDBPath
            Return cnStringBuilder.ConnectionString
        End Get
    End Property
    Public ReadOnly Property ImagesBasePath As String
        Get
            Return System.IO.Path.Combine(BasePath, "Images")
        End Get
    End Property
    Public ReadOnly Property ImagesMediumPath As String
        Get
            ' Image folders nest under BasePath\Images; for example, BasePath C:\Sync gives
            ' C:\Sync\Images\medium and C:\Sync\Images\large.
            Return System.IO.Path.Combine(ImagesBasePath, "medium")
        End Get
    End Property
    Public ReadOnly Property ImagesLargePath As String
        Get
            Return System.IO.Path.Combine(ImagesBasePath, "large")
        End Get
    End Property
    ''' <summary>
    ''' Only the first row with Tipo 126 is used, and any field whose column is null keeps its
    ''' current value. Errors from opening, reading or converting are not caught, so they reach the
    ''' caller with the fields assigned so far already changed.
    ''' </summary>
    Private Sub LoadPropertiesFromAccessDb()
        Using cn As New OleDb.OleDbConnection(p_ConnectionString), cmd As New OleDb.OleDbCommand("SELECT * FROM [Tabella Generica] WHERE (Tipo = 126)", cn)
            cn.Open()
            cmd.CommandType = CommandType.Text
            Using dr As OleDb.OleDbDataReader = cmd.ExecuteReader()
                If dr.Read Then
                    Dim ordinal As Integer = dr.GetOrdinal("classificazione")
                    If Not dr.IsDBNull(ordinal) Then
                        ' classificazione holds six semicolon-separated integers in the order
                        ' small w/h, medium w/h, large w/h, e.g. "40;40;120;120;400;400". Fewer
                        ' than six parts leaves every size unchanged, extra parts are ignored, and
                        ' a non-numeric part makes Convert.ToInt32 throw.
                        Dim split As String() = dr.GetString(ordinal).Split(";"c)
                        If split.Length >= 6 Then
                            p_SmallImageWidth = Convert.ToInt32(split(0))
                            p_SmallImageHeight = Convert.ToInt32(split(1))
                            p_MediumImageWidth = Convert.ToInt32(split(2))
                            p_MediumImageHeight = Convert.ToInt32(split(3))
                            p_LargeImageWidth = Convert.ToInt32(split(4))
                            p_LargeImageHeight = Convert.ToInt32(split(5))
                        End If
                    End If
                    ordinal = dr.GetOrdinal("n1")
                    If Not dr.IsDBNull(ordinal) Then
                        ' GetDouble requires a floating-point column. n1 values other than 1 or 2
                        ' leave CommerceSite as it was.
                        Dim n1 As Double = dr.GetDouble(ordinal)
                        If n1 = 1 Then
                            p_CommerceSite = SiteType.DinECommerce
                        ElseIf n1 = 2 Then
                            p_CommerceSite = SiteType.ZenCart
                        End If
                    End If
                    ordinal = dr.GetOrdinal("n2")
                    If Not dr.IsDBNull(ordinal) Then
                        ' CInt rounds halves to the nearest even number, so 21.0 gives 21 and
                        ' 2121.5 gives 2122.
                        p_FtpPort = CInt(dr.GetDouble(ordinal))
                    End If
                    ordinal = dr.GetOrdinal("c3")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpUserName = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("c4")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpPassword = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("d2")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpServer = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("d3")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpInitialPath = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("d4")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpImagesRelativePath = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("Note")
                    If Not dr.IsDBNull(ordinal) Then
                        ' Filling p_BasePath here means a later BasePath read returns this value
                        ' without opening its own connection.
                        p_BasePath = dr.GetString(ordinal)
                    End If
                    ' This relies on n1 having been read above: the admin name, password and site
                    ' URL are loaded only for SiteType value 1, and for value 0 they keep their
                    ' prior values.
                    If p_CommerceSite = SiteType.DinECommerce Then
                        ordinal = dr.GetOrdinal("c5")
                        If Not dr.IsDBNull(ordinal) Then
                            p_SiteAdmin = dr.GetString(ordinal)
                        End If
                        ordinal = dr.GetOrdinal("descrizione")
                        If Not dr.IsDBNull(ordinal) Then
                            p_SiteAdminPwd = dr.GetString(ordinal)
                        End If
                        ordinal = dr.GetOrdinal("c6")
                        If Not dr.IsDBNull(ordinal) Then
                            p_SiteURL = dr.GetString(ordinal)
                        End If
                    End If
                End If
                dr.Close()
                cn.Close()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Uses the same column mapping as the Access loader, run against SQL Server and table [T0
    ''' Generica], and additionally reads n3. Any change to the mapping has to be made in both
    ''' methods.
    ''' </summary>
    Private Sub LoadPropertiesFromSqlDb()
        Using cn As New SqlClient.SqlConnection(p_ConnectionString), cmd As New SqlClient.SqlCommand("SELECT * FROM [T0 Generica] WHERE (Tipo = 126)", cn)
            cn.Open()
            cmd.CommandType = CommandType.Text
            Using dr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                If dr.Read Then
                    Dim ordinal As Integer = dr.GetOrdinal("classificazione")
                    If Not dr.IsDBNull(ordinal) Then
                        Dim split As String() = dr.GetString(ordinal).Split(";"c)
                        If split.Length >= 6 Then
                            p_SmallImageWidth = Convert.ToInt32(split(0))
                            p_SmallImageHeight = Convert.ToInt32(split(1))
                            p_MediumImageWidth = Convert.ToInt32(split(2))
                            p_MediumImageHeight = Convert.ToInt32(split(3))
                            p_LargeImageWidth = Convert.ToInt32(split(4))
                            p_LargeImageHeight = Convert.ToInt32(split(5))
                        End If
                    End If
                    ordinal = dr.GetOrdinal("n1")
                    If Not dr.IsDBNull(ordinal) Then
                        Dim n1 As Double = dr.GetDouble(ordinal)
                        If n1 = 1 Then
                            p_CommerceSite = SiteType.DinECommerce
                        ElseIf n1 = 2 Then
                            p_CommerceSite = SiteType.ZenCart
                        End If
                    End If
                    ordinal = dr.GetOrdinal("n2")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpPort = CInt(dr.GetDouble(ordinal))
                    End If
                    ordinal = dr.GetOrdinal("n3")
                    If Not dr.IsDBNull(ordinal) Then
                        ' n3 is rounded by CInt just like the port. A null n3 leaves the previous
                        ' value, which starts as Nothing.
                        p_IdTipoImmaginiGrandi = CInt(dr.GetDouble(ordinal))
                    End If
                    ordinal = dr.GetOrdinal("c3")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpUserName = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("c4")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpPassword = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("d2")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpServer = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("d3")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpInitialPath = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("d4")
                    If Not dr.IsDBNull(ordinal) Then
                        p_FtpImagesRelativePath = dr.GetString(ordinal)
                    End If
                    ordinal = dr.GetOrdinal("Note")
                    If Not dr.IsDBNull(ordinal) Then
                        p_BasePath = dr.GetString(ordinal)
                    End If
                    If p_CommerceSite = SiteType.DinECommerce Then
                        ordinal = dr.GetOrdinal("c5")
                        If Not dr.IsDBNull(ordinal) Then
                            p_SiteAdmin = dr.GetString(ordinal)
                        End If
                        ordinal = dr.GetOrdinal("descrizione")
                        If Not dr.IsDBNull(ordinal) Then
                            p_SiteAdminPwd = dr.GetString(ordinal)
                        End If
                        ordinal = dr.GetOrdinal("c6")
                        If Not dr.IsDBNull(ordinal) Then
                            p_SiteURL = dr.GetString(ordinal)
                        End If
                    End If
                End If
                dr.Close()
                cn.Close()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Does nothing when ConnectionString is empty or Nothing. ClientProgram must be set
    ''' beforehand, because it picks both the provider and the table name.
    ''' </summary>
    Public Sub LoadPropertiesFromDb()
        If Not String.IsNullOrEmpty(p_ConnectionString) Then
            If ClientProgram = ProgramType.WelsavioProfessional Then
                LoadPropertiesFromAccessDb()
            Else
                LoadPropertiesFromSqlDb()
            End If
        End If
    End Sub
End Class
