' Helper routines for product synchronization, used without creating an instance. The article
' checksum table can be forced to report an article as changed. Template Access databases are
' copied into the profile folder when missing. An article's three category levels are resolved
' from prefixes of its category code, and those levels build the image folder and file names of
' each size. Images already on disk are scanned for the highest index, and a row checksum is
' computed. The category subpath is cached in shared state that lives until ClearCaches is called.
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO
Imports System.Reflection
Imports System.Collections.Specialized

''' <summary>
''' Only shared members are declared, and every database and path setting comes from
''' Current.Profile, so that profile must be set before any call.
''' </summary>
Public Class SyncUtil

#Region "Caches"

    ''' <summary>
    ''' Maps an article code to the subpath built by SottopercorsoCategoria, including Nothing when
    ''' the article has no category; StringDictionary stores keys in lower case, so codes differing
    ''' only by case share one entry.
    ''' </summary>
    Private Shared SottopercorsiCategorie As New StringDictionary

#End Region

    ''' <summary>
    ''' Svuota le cache
    ''' </summary>
    Public Shared Sub ClearCaches()

        ' Without this, category changes made after an article's first lookup keep giving the old
        ' subpath for the rest of the process.
        SottopercorsiCategorie.Clear()

    End Sub

#Region "Utilities"

    Public Shared Sub SegnaImmaginiModificate(ByVal Codart As String, ByVal Modificate As Boolean)

        ' Each call builds and disposes its own adapter, pointed at the main program database
        ' rather than the sync database.
        Dim ta As New DorveNor.WelsavioProDataSetTableAdapters.ArticoliTableAdapter
        ta.Connection.ConnectionString = Current.Profile.ConnectionString
        ta.ImpostaAggiornamentoImmagini(Modificate, Codart)
        ta.Dispose()

    End Sub

    Public Shared Sub SegnaArticoloModificato(ByVal Codart As String)

        ' The sync database is created from its template first, so the fill below never targets a
        ' missing file.
        EnsureSyncDBExists()
        Dim ta As New DorveNor.SyncDBDataSetTableAdapters.ChecksumsTableAdapter
        ta.Connection.ConnectionString = Current.Profile.SyncDBConnectionString
        Dim ds As New SyncDBDataSet
        ta.FillByCodart(ds.Checksums, Codart)

        ' No row means the article has never been checksummed, and nothing is written; only the
        ' first row is changed if several match.
        If ds.Checksums.Count > 0 Then

            ' The marker contains underscores and letters beyond a-f, so it can never equal the
            ' lowercase hex string from ComputeCheckSum and always compares as different.
            ds.Checksums(0).Checksum = "_modificato_"
            ta.Update(ds.Checksums)

        End If

        ta.Dispose()
        ds.Dispose()

    End Sub

#Region "Chiamate (STANDARD)"

#End Region

#Region "Database"

    Public Shared Sub EnsureSyncDBExists()

        Dim PercorsoDatabase As String = Current.Profile.SyncDBPath

        ' The copy runs only when the file is missing, so an existing database and its data are
        ' never overwritten.
        If Not File.Exists(PercorsoDatabase) Then

            ' The base folder is created first because File.Copy does not create missing
            ' directories.
            Util.EnsureDirectoryExists(Current.Profile.BasePath)
            ' The template is read from the folder holding the running assembly, so it must be
            ' deployed beside the executable.
            File.Copy(Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location), "ZenCart.mdb"), PercorsoDatabase)
            Dim fi As New FileInfo(PercorsoDatabase)
            ' Resetting attributes clears a read-only flag the copy may carry over from the
            ' template, so later updates can write to it.
            fi.Attributes = System.IO.FileAttributes.Normal

        End If

    End Sub

    Public Shared Sub EnsureImportDBExists()

        Dim PercorsoDatabase As String = Current.Profile.ImportDBPath

        If Not File.Exists(PercorsoDatabase) Then

            Util.EnsureDirectoryExists(Current.Profile.BasePath)
            ' Same pattern as EnsureSyncDBExists, using the import template and the profile's
            ' import path.
            File.Copy(Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location), "Import.mdb"), PercorsoDatabase)
            Dim fi As New FileInfo(PercorsoDatabase)
            fi.Attributes = System.IO.FileAttributes.Normal

        End If

    End Sub

    Public Shared Sub EnsureImport_NuoviDBExists()

        Dim PercorsoDatabase As String = Current.Profile.Import_NuoviDBPath

        If Not File.Exists(PercorsoDatabase) Then

            Util.EnsureDirectoryExists(Current.Profile.BasePath)
            ' Same pattern again, for the database of newly imported articles.
            File.Copy(Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location), "Import_Nuovi.mdb"), PercorsoDatabase)
            Dim fi As New FileInfo(PercorsoDatabase)
            fi.Attributes = System.IO.FileAttributes.Normal

        End If

    End Sub

#End Region

#Region "Categorie"

    ''' <summary>
    ''' Descrive la prima categoria merceologica assegnata all'articolo
    ''' </summary>
    ''' <param name="Codart">Codice dell'articolo</param>
    ''' <returns>Descrizione della categoria merceologica dell'articolo</returns>

    Public Shared Function Categoria1(ByVal Codart As String) As Category

        ' The level is the category whose code equals the first two characters of the article's
        ' code, e.g. Codcat "01020304" looks up "01"; Nothing comes back for a missing article,
        ' null or short code, or no matching category row.
        Dim Result As Category = Nothing

        ' Categories are read only for WelsavioPro. For any other client program this returns
        ' Nothing.
        If Current.Profile.ClientProgram = SyncProfile.ProgramType.WelsavioProfessional Then

            Dim ta As New WelsavioProDataSetTableAdapters.ArticoliTableAdapter
            ta.Connection.ConnectionString = Current.Profile.ConnectionString
            Dim adt As WelsavioProDataSet.ArticoliDataTable = ta.GetDataByCodart(Codart)

            ' AndAlso keeps Substring from running on a null or one-character code, which would
            ' throw.
            If adt.Count > 0 AndAlso Not adt(0).IsCodcatNull AndAlso adt(0).Codcat.Length >= 2 Then

                Dim ta2 As New WelsavioProDataSetTableAdapters.Cat_mercTableAdapter
                ta2.Connection.ConnectionString = Current.Profile.ConnectionString
                Dim ctdt As WelsavioProDataSet.Cat_mercDataTable = ta2.GetDataByCodcat(adt(0).Codcat.Substring(0, 2))

                If ctdt.Count > 0 Then

                    Result = New Category
                    Result.Codcat = ctdt(0).Codcat
                    Result.Descrizione = ctdt(0).Descrizione

                End If

                ctdt.Dispose()
                ta2.Dispose()

            End If

            adt.Dispose()
            ta.Dispose()

        End If

        Return Result

    End Function

    ''' <summary>
    ''' Descrive la seconda categoria merceologica assegnata all'articolo
    ''' </summary>
    ''' <param name="Codart">Codice dell'articolo</param>
    ''' <returns>Descrizione della categoria merceologica dell'articolo</returns>

    Public Shared Function Categoria2(ByVal Codart As String) As Category

        ' Level two uses the first four characters, e.g. "01020304" looks up "0102"; codes of two
        ' or three characters give Nothing.
        Dim Result As Category = Nothing

        If Current.Profile.ClientProgram = SyncProfile.ProgramType.WelsavioProfessional Then

            Dim ta As New WelsavioProDataSetTableAdapters.ArticoliTableAdapter
            ta.Connection.ConnectionString = Current.Profile.ConnectionString
            Dim adt As WelsavioProDataSet.ArticoliDataTable = ta.GetDataByCodart(Codart)

            If adt.Count > 0 AndAlso Not adt(0).IsCodcatNull AndAlso adt(0).Codcat.Length >= 4 Then

                Dim ta2 As New WelsavioProDataSetTableAdapters.Cat_mercTableAdapter
                ta2.Connection.ConnectionString = Current.Profile.ConnectionString
                Dim ctdt As WelsavioProDataSet.Cat_mercDataTable = ta2.GetDataByCodcat(adt(0).Codcat.Substring(0, 4))

                If ctdt.Count > 0 Then

                    Result = New Category
                    Result.Codcat = ctdt(0).Codcat
                    Result.Descrizione = ctdt(0).Descrizione

                End If

                ctdt.Dispose()
                ta2.Dispose()

            End If

            adt.Dispose()
            ta.Dispose()

        End If

        Return Result

    End Function

    ''' <summary>
    ''' Descrive la terza categoria merceologica assegnata all'articolo
    ''' </summary>
    ''' <param name="Codart">Codice dell'articolo</param>
    ''' <returns>Descrizione della categoria merceologica dell'articolo</returns>

    Public Shared Function Categoria3(ByVal Codart As String) As Category

        Dim Result As Category = Nothing

        If Current.Profile.ClientProgram = SyncProfile.ProgramType.WelsavioProfessional Then

            Dim ta As New WelsavioProDataSetTableAdapters.ArticoliTableAdapter
            ta.Connection.ConnectionString = Current.Profile.ConnectionString
            Dim adt As WelsavioProDataSet.ArticoliDataTable = ta.GetDataByCodart(Codart)

            ' Level three needs a code of exactly eight characters and looks up the full code, so
            ' a six-character code yields no third level.
            If adt.Count > 0 AndAlso Not adt(0).IsCodcatNull AndAlso adt(0).Codcat.Length = 8 Then

                Dim ta2 As New WelsavioProDataSetTableAdapters.Cat_mercTableAdapter
                ta2.Connection.ConnectionString = Current.Profile.ConnectionString
                Dim ctdt As WelsavioProDataSet.Cat_mercDataTable = ta2.GetDataByCodcat(adt(0).Codcat)

                If ctdt.Count > 0 Then

                    Result = New Category
                    Result.Codcat = ctdt(0).Codcat
                    Result.Descrizione = ctdt(0).Descrizione

                End If

                ctdt.Dispose()
                ta2.Dispose()

            End If

            adt.Dispose()
            ta.Dispose()

        End If

        Return Result

    End Function

    ''' <summary>
    ''' Each level is queried separately, so one call opens six adapter queries. The result carries
    ''' the deepest code found, with descriptions joined by "^" from level one down, e.g.
    ''' "Abbigliamento^Maglie^Cotone".
    ''' </summary>
    Public Shared Function CategoriaAggregata(ByVal Codart As String) As Category

        Dim Result As Category = Nothing
        Dim c1 As Category = Categoria1(Codart)
        Dim c2 As Category = Categoria2(Codart)
        Dim c3 As Category = Categoria3(Codart)

        If c3 IsNot Nothing Then

            Result = New Category
            Result.Codcat = c3.Codcat
            ' A missing level takes the description of the next deeper level found.
            Dim d2 As String = If(c2 IsNot Nothing, c2.Descrizione, c3.Descrizione)
            Result.Descrizione = If(c1 IsNot Nothing, c1.Descrizione, d2) & "^" & d2 & "^" & c3.Descrizione

        ElseIf c2 IsNot Nothing Then

            Result = New Category
            Result.Codcat = c2.Codcat
            ' With only levels one and two, the string has two parts; with level one missing, the
            ' level-two description fills both.
            Result.Descrizione = If(c1 IsNot Nothing, c1.Descrizione, c2.Descrizione) & "^" & c2.Descrizione

        ElseIf c1 IsNot Nothing Then

            Result = New Category
            Result.Codcat = c1.Codcat
            Result.Descrizione = c1.Descrizione

        End If

        Return Result

    End Function

    ''' <summary>
    ''' Descrive il percorso delle immagini associato all'articolo nella sua accezione
    ''' "categoria di 1°, 2° e 3° livello"
    ''' </summary>
    ''' <param name="Codart">Codice dell'articolo</param>
    ''' <returns>Sottopercorso da accodare al percorso base delle immagini per
    ''' ottenere il percorso relativo all'articolo</returns>

    Public Shared Function SottopercorsoCategoria(ByVal Codart As String) As String

        ' The cache is checked first because building a path costs up to three category lookups,
        ' each with two queries.
        If SottopercorsiCategorie.ContainsKey(Codart) Then

            Return SottopercorsiCategorie.Item(Codart)

        Else

            Dim Result As String = Nothing
            Dim Livello1 As String
            Dim Livello2 As String
            Dim Livello3 As String
            Dim cc As Category

            ' Unlike CategoriaAggregata, the walk stops at the first missing level, so level three
            ' is not used when level two is absent.
            cc = Categoria1(Codart)

            If cc IsNot Nothing Then

                Livello1 = Util.MakeValidPathName(cc.Descrizione)
                cc = Categoria2(Codart)

                If cc IsNot Nothing Then

                    Livello2 = Util.MakeValidPathName(cc.Descrizione)
                    cc = Categoria3(Codart)

                    If cc IsNot Nothing Then

                        Livello3 = Util.MakeValidPathName(cc.Descrizione)
                        ' Each description is sanitized for file names, e.g.
                        ' "Abbigliamento\Maglie\Cotone" on Windows.
                        Result = Path.Combine(Path.Combine(Livello1, Livello2), Livello3)

                    Else
                        Result = Path.Combine(Livello1, Livello2)
                    End If

                Else
                    Result = Livello1
                End If

            End If

            ' Nothing is cached as well, so articles without categories are not queried again;
            ' this runs only after the ContainsKey miss, so Add never meets a duplicate key.
            SottopercorsiCategorie.Add(Codart, Result)

            Return Result

        End If

    End Function

#End Region

#Region "Immagini"

    ''' <summary>
    ''' The order selects folder and file-name suffix: Piccole has no suffix, Medie adds _MED and
    ''' Grandi adds _LRG.
    ''' </summary>
    Public Enum TipoImmagini
        Piccole
        Medie
        Grandi
    End Enum

    ''' <summary>
    ''' Restituisce il percorso completo delle immagini dell'articolo del tipo indicato
    ''' (piccole, medie) in rapporto al percorso radice delle immagini
    ''' </summary>
    ''' <param name="Codart">Codice articolo</param>
    ''' <param name="Tipo">Tipo di immagine piccole, medie o grandi</param>
    ''' <returns>Percorso completo</returns>

    Public Shared Function PercorsoImmaginiArticolo(ByVal Codart As String, ByVal Tipo As TipoImmagini) As String

        ' Small images, and any undefined enum value, fall to the base image folder.
        Dim Result As String
        Dim SottocartellaTipoImmagine As String

        Select Case Tipo
            Case TipoImmagini.Medie
                SottocartellaTipoImmagine = Current.Profile.ImagesMediumPath
            Case TipoImmagini.Grandi
                SottocartellaTipoImmagine = Current.Profile.ImagesLargePath
            Case Else
                SottocartellaTipoImmagine = Current.Profile.ImagesBasePath
        End Select

        ' The category subfolder is added only for ZenCart sites; other site types keep every
        ' image of one size in a single folder.
        If Current.Profile.CommerceSite = SyncProfile.SiteType.ZenCart Then

            Dim sottopercorso As String = SottopercorsoCategoria(Codart)

            If Not String.IsNullOrEmpty(sottopercorso) Then
                Result = Path.Combine(SottocartellaTipoImmagine, sottopercorso)
            Else
                Result = SottocartellaTipoImmagine
            End If

        Else
            Result = SottocartellaTipoImmagine
        End If

        Return Result

    End Function

    ''' <summary>
    ''' Restituisce il percorso completo dell'immagine associata all'articolo in base al suo
    ''' codice, al tipo e alla posizione progressiva
    ''' </summary>
    ''' <param name="Codart">Codice dell'articolo</param>
    ''' <param name="Tipo">Tipo di immagine (piccola, media o grande)</param>
    ''' <param name="Indice">Indice della posizione associata all'immagine rispetto a quelle
    ''' dell'articolo</param>
    ''' <returns>Percorso completo dell'immagine</returns>

    Public Shared Function PercorsoImmagineArticolo(ByVal Codart As String, ByVal Tipo As TipoImmagini, ByVal Indice As Integer) As String

        Dim Result As String

        ' Index 0 is the main image and has no number; other indexes are padded to two digits, so
        ' "AB/1" with Medie and 3 becomes "AB-1_03_MED.jpg" inside the medium folder.
        If Indice = 0 Then
            Result = Util.MakeValidPathName(Codart)
        Else
            Result = Util.MakeValidPathName(Codart) & "_" & Indice.ToString("00")
        End If

        Select Case Tipo
            Case TipoImmagini.Medie
                Result &= "_MED"
            Case TipoImmagini.Grandi
                Result &= "_LRG"
        End Select

        Result &= ".jpg"

        Return Path.Combine(PercorsoImmaginiArticolo(Codart, Tipo), Result)

    End Function

    ''' <summary>
    ''' Restituisce il percorso relativo al sito e al percorso radice delle immagini
    ''' dell'immagine dell'articolo indicato
    ''' </summary>
    ''' <param name="Codart">Articolo</param>
    ''' <returns>Percorso relativo dell'immagine</returns>

    Public Shared Function PercorsoRelativoImmagineSito(ByVal Codart As String) As String

        ' The name is always the main small image, without index or size suffix, and backslashes
        ' become forward slashes for a site URL, e.g. "Abbigliamento/Maglie/AB-1.jpg".
        Dim Result As String
        Dim sottopercorso As String = SottopercorsoCategoria(Codart)

        If Not String.IsNullOrEmpty(sottopercorso) Then
            Result = Path.Combine(sottopercorso, Util.MakeValidPathName(Codart) & ".jpg").Replace("\", "/")
        Else
            Result = (Util.MakeValidPathName(Codart) & ".jpg").Replace("\", "/")
        End If

        Return Result

    End Function

    ''' <summary>
    ''' Restituisce l'indice massimo delle immagini associate a un dato codice articolo
    ''' </summary>
    ''' <param name="Codart">Codice articolo</param>
    ''' <returns>Indice massimo delle immagini associate al codice articolo</returns>

    Public Shared Function IndiceMassimoImmagine(ByVal Codart As String) As Integer

        ' A missing folder or no matching files leaves that size at 0, so 0 means no numbered
        ' image was found.
        Dim Result As Integer = 0
        Dim IndiceMassimoPiccola As Integer = 0
        Dim IndiceMassimoMedia As Integer = 0
        Dim IndiceMassimoGrande As Integer = 0

        Dim PercorsoPiccola As String = PercorsoImmaginiArticolo(Codart, TipoImmagini.Piccole)
        Dim PercorsoMedia As String = PercorsoImmaginiArticolo(Codart, TipoImmagini.Medie)
        Dim PercorsoGrande As String = PercorsoImmaginiArticolo(Codart, TipoImmagini.Grandi)

        Try

            ' Piccola

            If Directory.Exists(PercorsoPiccola) Then

                ' The code is sanitized the same way as in PercorsoImmagineArticolo, so the
                ' pattern matches the names that method produces.
                Dim NomiFile() As String = Directory.GetFiles(PercorsoPiccola, Util.MakeValidPathName(Codart) & "_*.jpg")

                If NomiFile.Length > 0 Then

                    ' Max compares names as strings; with two-digit padding "_10" sorts after
                    ' "_09", so the greatest name holds the greatest index.
                    Dim NomeFileOmegaMaiuscolo As String = NomiFile.Select(Of String)(Function(f) Path.GetFileName(f)).Max

                    ' For "AB-1_07.jpg" the two characters after the last underscore are "07",
                    ' giving 7.
                    Dim IndiceString As String = NomeFileOmegaMaiuscolo.Substring(NomeFileOmegaMaiuscolo.LastIndexOf("_"c) + 1, 2)

                    ' When TryParse fails it sets the index to 0, so a name like "AB-1_x.jpg"
                    ' counts as no image.
                    If Integer.TryParse(IndiceString, IndiceMassimoPiccola) Then

                        IndiceMassimoPiccola = Convert.ToInt32(IndiceString)

                    End If

                End If

            End If

            ' Media

            If Directory.Exists(PercorsoMedia) Then

                Dim NomiFile() As String = Directory.GetFiles(PercorsoMedia, Util.MakeValidPathName(Codart) & "_*_MED.jpg")

                If NomiFile.Length > 0 Then

                    Dim NomeFileOmegaMaiuscolo As String = NomiFile.Select(Of String)(Function(f) Path.GetFileName(f)).Max

                    ' The size suffix goes first: "AB-1_07_MED.jpg" becomes "AB-1_07", so the last
                    ' underscore is now the one before the index.
                    NomeFileOmegaMaiuscolo = NomeFileOmegaMaiuscolo.Remove(NomeFileOmegaMaiuscolo.LastIndexOf("_"c))
                    Dim IndiceString As String = NomeFileOmegaMaiuscolo.Substring(NomeFileOmegaMaiuscolo.LastIndexOf("_"c) + 1, 2)

                    If Integer.TryParse(IndiceString, IndiceMassimoMedia) Then

                        IndiceMassimoMedia = Convert.ToInt32(NomeFileOmegaMaiuscolo.Substring(NomeFileOmegaMaiuscolo.LastIndexOf("_"c) + 1, 2))

                    End If

                End If

            End If

            ' Grande

            If Directory.Exists(PercorsoGrande) Then

                ' Same steps as for medium images, with the _LRG suffix.
                Dim NomiFile() As String = Directory.GetFiles(PercorsoGrande, Util.MakeValidPathName(Codart) & "_*_LRG.jpg")

                If NomiFile.Length > 0 Then

                    Dim NomeFileOmegaMaiuscolo As String = NomiFile.Select(Of String)(Function(f) Path.GetFileName(f)).Max

                    NomeFileOmegaMaiuscolo = NomeFileOmegaMaiuscolo.Remove(NomeFileOmegaMaiuscolo.LastIndexOf("_"c))
                    Dim IndiceString As String = NomeFileOmegaMaiuscolo.Substring(NomeFileOmegaMaiuscolo.LastIndexOf("_"c) + 1, 2)

                    If Integer.TryParse(IndiceString, IndiceMassimoGrande) Then

                        IndiceMassimoGrande = Convert.ToInt32(NomeFileOmegaMaiuscolo.Substring(NomeFileOmegaMaiuscolo.LastIndexOf("_"c) + 1, 2))

                    End If

                End If

            End If

            ' The highest index across the three sizes lets a new image get the next free number
            ' even when only one size exists.
            Result = Math.Max(Math.Max(IndiceMassimoPiccola, IndiceMassimoMedia), IndiceMassimoGrande)

        Catch ex As ArgumentOutOfRangeException
            ' Substring throws ArgumentOutOfRangeException when fewer than two characters follow
            ' the underscore; it is rethrown as a message that stops the synchronization.
            Throw New ApplicationException("Impossibile determinare l'indice massimo delle immagini" & _
                                           " dell'articolo con codice " & Codart & _
                                           ". Il codice articolo contiene caratteri non validi" & _
                                           " o le relative immagini hanno nomi file non validi." & _
                                           " La sincronizzazione è stata interrotta. Correggere" & _
                                           " l'anomalia e riprovare.")

        End Try

        Return Result

    End Function

    ''' <summary>
    ''' Descrive il tipo di immagine in lingua corrente
    ''' </summary>
    ''' <param name="Tipo">Tipo di immagine</param>
    ''' <param name="Plurale">True se i nomi devono essere scritti al plurale, False per i nomi
    ''' singolari</param>
    ''' <returns>Descrizione dell'immagine</returns>

    Public Shared Function DescriviTipoImmagine(ByVal Tipo As TipoImmagini, ByVal Plurale As Boolean) As String

        ' The words are Italian adjectives matching the feminine noun for image, singular or
        ' plural.
        Select Case Tipo

            Case TipoImmagini.Grandi
                If Plurale Then
                    Return "grandi"
                Else
                    Return "grande"
                End If

            Case TipoImmagini.Medie
                If Plurale Then
                    Return "medie"
                Else
                    Return "media"
                End If

            Case TipoImmagini.Piccole
                If Plurale Then
                    Return "piccole"
                Else
                    Return "piccola"
                End If

            ' Only reached for integer values outside the three defined members.
            Case Else
                Return Nothing

        End Select

    End Function

#End Region

#Region "Articolo"

    ''' <summary>
    ''' Calcola il checksum associato a una riga di dati
    ''' </summary>
    ''' <param name="row">Riga</param>
    ''' <returns>Identificativo checksum della riga</returns>

    Public Shared Function ComputeCheckSum(ByVal row As DataRow) As String

        ' The hash covers only the values and column names present in the row, so a change in any
        ' non-null column changes the result.
        Dim Str As String
        Dim sb As New StringBuilder
        Dim dt As DataTable = row.Table

        For Each col As DataColumn In dt.Columns
            ' Null columns are left out instead of written empty; values are turned to text with
            ' ToString, so their format follows the current culture.
            If Not row.IsNull(col.ColumnName) Then sb.Append("<" & col.ColumnName & ">" & row(col.ColumnName).ToString & "</" & col.ColumnName & ">")
        Next

        Str = sb.ToString

        Dim md5 As New MD5CryptoServiceProvider
        ' ASCII encoding replaces characters outside its range with "?", so values differing only
        ' in such characters hash the same.
        md5.ComputeHash(Encoding.ASCII.GetBytes(Str))
        Dim [byte] As Byte() = md5.Hash
        sb = New StringBuilder

        ' Each of the 16 MD5 bytes becomes two lowercase hex digits, giving a 32-character string.
        For Each b As Byte In [byte]
            sb.Append(b.ToString("x2"))
        Next

        Return sb.ToString

    End Function

#End Region

End Class

#End Region
