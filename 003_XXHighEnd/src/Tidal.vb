' Wraps requests to the Tidal web API and the parsing of playlist and album identifiers. The
' public fields hold the session state: Token and CountryCode go into every query string,
' LogFileName names the log target, and ProxyClear records that a proxy setup has already
' happened. Each request method builds a relative query from these fields, downloads it with a new
' WebClient, logs each step and returns the raw response text. IsPlaylistID and GetTidalID work
' only on strings and make no request. Failure handling differs by method: some show a message box
' and return an empty string, SearchAlbumsOfArtist lets the exception escape, and GetAlbums and
' GetTracksForAlbum try up to three times.
Partial Public NotInheritable Class Tidal

    ''' <summary>
    ''' Concatenated unescaped into every request as the countryCode parameter, as Token is as the
    ''' token parameter, so both must be set before any request method runs.
    ''' </summary>
    Public CountryCode As String
    Public Token As String
    ''' <summary>
    ''' The first request sets this to True. SearchTrack and SearchFeatured call SetWebClientProxy
    ''' only while it is still False; the other request methods call it on every new client.
    ''' </summary>
    Public ProxyClear As Boolean
    Public LogFileName As String
    ''' <summary>
    ''' Runs its tests in a fixed order and the first match wins. When RemoveHTTP is True, the ByRef
    ''' AlbumName may come back shortened.
    ''' </summary>
    Public Function IsPlaylistID(ByRef AlbumName As String, ByVal RemoveHTTP As Boolean, Optional ByVal IsGUIDString As Boolean = False, Optional ByRef ReturnedGUID As String = "") As Boolean
        If IsGUIDString Then
            Dim startindex As Integer = -1
            startindex = AlbumName.IndexOf("{")
            If startindex <> -1 Then
                Dim endindex As Integer = -1
                endindex = AlbumName.IndexOf("}")
                ' A gap of 37 means exactly 36 characters sit between the braces, the length of a
                ' hyphenated GUID. ReturnedGUID keeps both braces, so it is 38 characters long.
                If endindex <> -1 AndAlso endindex - startindex = 37 Then
                    ReturnedGUID = AlbumName.Substring(startindex, endindex - startindex + 1)
                    Return True
                End If
            End If
        End If
        ' Any name containing "playlists", in any letter case, returns True whether or not it is
        ' truncated.
        If AlbumName.ToLower.Contains("playlists") Then
            If RemoveHTTP Then
                Dim startindex As Integer = -1
                startindex = AlbumName.ToLower.IndexOf("playlists")
                If startindex <> -1 Then
                    ' Keeps everything up to the end of "playlists", which is 9 characters long.
                    ' For example, "foo/playlists/abc" has startindex 4, so Left keeps 13
                    ' characters and gives "foo/playlists".
                    AlbumName = Left(AlbumName, startindex + 9)
                    Return True
                End If
            End If
            Return True
        End If
        If AlbumName.Length = 36 Then
            ' Checks only that hyphens sit in the 8-4-4-4-12 GUID layout; the other characters are
            ' not checked as hex digits.
            If AlbumName.Substring(8, 1) = "-" And AlbumName.Substring(13, 1) = "-" And AlbumName.Substring(18, 1) = "-" And AlbumName.Substring(23, 1) = "-" Then
                Return True
            End If
        End If
        ' These keywords count only when the name also holds a space and RemoveHTTP is True.
        ' Otherwise control falls through to the length test below.
        If AlbumName.ToLower.Contains("playlist") Or AlbumName.ToLower.Contains("favourites") Or AlbumName.ToLower.Contains("my activity") Then
            If AlbumName.ToLower.Contains(" ") Then
                If RemoveHTTP Then
                    Dim startindex As Integer = -1
                    startindex = AlbumName.ToLower.IndexOf(" ")
                    If startindex <> -1 Then
                        ' Keeps text up to and including the first space. For example, "My
                        ' Activity list" has the space at index 2, so it becomes "My ".
                        AlbumName = Left(AlbumName, startindex + 1)
                        Return True
                    End If
                End If
            End If
        End If
        If Not String.IsNullOrEmpty(AlbumName) Then
            ' Catch-all rule: any string of 36 or more characters is treated as a playlist ID,
            ' even with no GUID layout.
            If AlbumName.Length >= 36 Then
                Return True
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' For albums, returns the text inside the last {...} pair in Path, without the braces, or an
    ''' empty string when no such pair exists. For tracks, it hands Path to PathNameValidate
    ''' instead.
    ''' </summary>
    Public Shared Function GetTidalID(ByVal Path As String, ByVal IsTrack As Boolean) As String
        If IsTrack = False Then
            If Path.Contains("{") = False Or Path.Contains("}") = False Then
                Return ""
            Else
                Dim EndIndex As Integer = -1
                EndIndex = Path.LastIndexOf("}")
                Dim i As Integer = EndIndex
                ' Walks back from the last "}" to the nearest "{" before it. For example, "Artist
                ' {12345}\x" stops at index 7 with EndIndex 13, and Substring(8, 5) gives "12345".
                While i >= 0
                    If Path.Substring(i, 1) = "{" Then
                        Exit While
                    End If
                    i += -1
                End While
                ' A "}" with no "{" before it drives i to -1, so no ID is returned.
                If i <= -1 Then
                    Return ""
                Else
                    Return Path.Substring(i + 1, EndIndex - (i + 1))
                End If
            End If
        Else
            Return PathNameValidate(ResolvePath(Settings), Path)
        End If
    End Function
    Public Function SearchTrack(ByVal TrackName As String) As String
        Dim Offset As Integer = 0
        Log(LogFileName, True, "* Searching Track by it's name '" & TrackName, True, True)
        ' The name is percent-encoded with Uri.EscapeDataString. The query asks for ALBUMS even
        ' though it searches by track name, and passes Offset (0) as the limit.
        Dim TidalLink As String = "search" & "?" & "query" & "=" & Uri.EscapeDataString(TrackName) & "&" & "types" & "=" & "ALBUMS" & "&" & "token" & "=" & Token & "&" & "countryCode" & "=" & CountryCode & "&" & "limit" & "=" & Offset
        Dim wn As Net.WebClient = NewWebClient()
        If Not ProxyClear Then
            SetWebClientProxy(wn, Nothing)
            ProxyClear = True
        End If
        ApplyWebClientSettings(wn, SettingsIni.TidalLoginUseragent)
        Log(LogFileName, True, "* Start downloading Tidal Track search data for name '" & TrackName, True, True)
        Dim Answer As String = ""
        Try
            Answer = WebClientDownload(wn, TidalLink)
        Catch ex As Exception
            ' Err.Description holds the caught exception's message. The dialog is shown and Answer
            ' stays empty, so the caller gets "" rather than an exception.
            Dim Dialogresult As MsgBoxResult = MsgBox(Err.Description & vbNewLine, MsgBoxStyle.OkOnly)
        End Try
        Log(LogFileName, True, "* Download Tidal Track search data '" & TrackName, True, True)
        ' Runs after both success and failure, because the Catch above swallows the error.
        DisposeWebClient(wn)
        Log(LogFileName, True, "* Answer for name '" & TrackName & "' is '" & Answer, True, True)
        Return Answer
    End Function
    Public Function SearchAlbumsOfArtist(ByVal ArtistID As String) As String
        Dim Offset As Integer = 0
        ' Passes Offset, which is 0, as the limit value.
        Dim TidalLink As String = "artists" & "/" & ArtistID & "/" & "albums" & "?" & "token" & "=" & Token & "&" & "countryCode" & "=" & CountryCode & "&" & "limit" & "=" & Offset
        Log(LogFileName, True, "* Searching Albums of Artist '" & ArtistID, True, True)
        Dim wn As Net.WebClient = NewWebClient()
        Dim Answer As String = ""
        Log(LogFileName, True, "* Start downloading Tidal Albums of Artist '" & ArtistID, True, True)
        ' A failed download propagates to the caller after the WebClient is disposed.
        SetWebClientProxy(wn, Nothing)
        ApplyWebClientSettings(wn, SettingsIni.TidalLoginUseragent)
        If ProxyClear = False Then
            ProxyClear = True
        End If
        Try
            Answer = WebClientDownload(wn, TidalLink)
            Log(LogFileName, True, "* Downloading Tidal Albums of Artist '" & ArtistID, True, True)
        Finally
            DisposeWebClient(wn)
        End Try
        Log(LogFileName, True, "* Answer for Album search of Artist'" & ArtistID, True, True)
        Return Answer
    End Function
    Public Function SearchFeatured(ByVal FeatureType As String) As String
        Dim Offset As Integer = 0
        Log(LogFileName, True, "* Searching for featured '" & FeatureType, True, True)
        Dim TidalLink As String
        ' "recommended" maps to the featured/recommended endpoint. Any other FeatureType is put
        ' into the path as featured/<FeatureType>/playlists.
        If FeatureType = "recommended" Then
            TidalLink = "featured" & "/" & "recommended" & "?token=" & Token & "&" & "countryCode" & "=" & CountryCode & "&" & "limit" & "=" & Offset
        Else
            TidalLink = "featured" & "/" & FeatureType & "/" & "playlists" & "?token=" & Token & "&" & "countryCode" & "=" & CountryCode & "&" & "limit" & "=" & Offset
        End If
        Dim wn As Net.WebClient = NewWebClient()
        If ProxyClear = False Then
            SetWebClientProxy(wn, Nothing)
            ProxyClear = True
        End If
        ApplyWebClientSettings(wn, SettingsIni.TidalLoginUseragent)
        Log(LogFileName, True, "* Start downloading TidalLink '" & TidalLink, True, True)
        Log(LogFileName, True, "* Start downloading featured data for '" & FeatureType, True, True)

        Dim Answer As String = ""
        Try
            Answer = WebClientDownload(wn, TidalLink)
        Catch ex As Exception
            Dim Dialogresult As MsgBoxResult = MsgBox(Err.Description & vbNewLine, MsgBoxStyle.OkOnly)
        End Try

        Log(LogFileName, True, "* Download of featured data for '" & FeatureType, True, True)
        DisposeWebClient(wn)
        Log(LogFileName, True, "* Answer for featured '" & FeatureType & "' is '" & Answer, True, True)
        Return Answer
    End Function
    Public Function GetPlaylist(ByVal PlaylistID As String) As String
        Dim Offset As Integer = 0
        Log(LogFileName, True, "* Searching for Playlist ID '" & PlaylistID, True, True)
        ' Asks for the playlist itself with no limit parameter; SearchPlaylist fetches its items
        ' instead.
        Dim TidalLink As String = "playlists" & "/" & PlaylistID & "?" & "token=" & Token & "&" & "countryCode" & "=" & CountryCode
        Dim wn As Net.WebClient = NewWebClient()
        SetWebClientProxy(wn, Nothing)
        If ProxyClear = False Then
            ProxyClear = True
        End If
        ApplyWebClientSettings(wn, SettingsIni.TidalLoginUseragent)
        Log(LogFileName, True, "* Start downloading TidalLink '" & TidalLink, True, True)
        Log(LogFileName, True, "* Start downloading Playlist data of ID '" & PlaylistID, True, True)
        Dim Answer As String = ""
        Try
            Answer = WebClientDownload(wn, TidalLink)
        Catch ex As Exception
            Dim Dialogresult As MsgBoxResult = MsgBox(Err.Description & vbNewLine, MsgBoxStyle.OkOnly)
        End Try
        Log(LogFileName, True, "* Download of Playlist data of ID '" & PlaylistID, True, True)
        DisposeWebClient(wn)
        Log(LogFileName, True, "* Answer for Playlist search of ID '" & PlaylistID & "' is '" & Answer, True, True)
        Return Answer
    End Function
    Public Function SearchPlaylist(ByVal PlaylistID As String, ByVal Limit As String, ByVal Offset As String) As String
        Dim AllString As String = "all"
        Log(LogFileName, True, "* Searching Track by it's name '" & PlaylistID, True, True)
        ' Always requests limit=all for the playlist's items endpoint.
        Dim TidalLink As String = "playlists" & "/" & PlaylistID & "/" & "items" & "?" & "token=" & Token & "&" & "countryCode" & "=" & CountryCode & "&" & "limit" & "=" & AllString
        Dim wn As Net.WebClient = NewWebClient()
        SetWebClientProxy(wn, Nothing)
        If ProxyClear = False Then
            ProxyClear = True
        End If
        ApplyWebClientSettings(wn, SettingsIni.TidalLoginUseragent)
        Log(LogFileName, True, "* Start downloading TidalLink '" & TidalLink, True, True)
        Log(LogFileName, True, "* Start downloading Playlist data of ID '" & PlaylistID, True, True)
        Dim Answer As String = ""
        Try
            Answer = WebClientDownload(wn, TidalLink)
        Catch ex As Exception
            Dim Dialogresult As MsgBoxResult = MsgBox(Err.Description & vbNewLine, MsgBoxStyle.OkOnly)
        End Try
        Log(LogFileName, True, "* Download of Playlist data of ID '" & PlaylistID, True, True)
        DisposeWebClient(wn)
        Log(LogFileName, True, "* Answer for Playlist search of ID '" & PlaylistID & "' is '" & Answer, True, True)
        Return Answer
    End Function
    Public Function GetAlbums(ByVal AlbumsIDString As Object) As String
        Log(LogFileName, True, "* Start downloading Albums info search data for Album id'" & AlbumsIDString, True, True)
        Dim I3 As Integer = 0

        ' Tries up to three times, with a new WebClient on each attempt. The inner Finally
        ' disposes the client before any error reaches the outer Catch.
        Do

            I3 += 1
            Try
                Dim st2 As String = "albums/" & AlbumsIDString & "?token=" & Me.Token & "&countryCode=" & Me.CountryCode
                Dim Write As Net.WebClient = NewWebClient()
                Dim str As String = ""
                SetWebClientProxy(Write, Nothing)
                ApplyWebClientSettings(Write, SettingsIni.TidalLoginUseragent)
                If Not Me.ProxyClear Then
                    Me.ProxyClear = True
                End If
                Log(LogFileName, True, "* Start reading for Albums info search data for Album '" & st2, True, True)
                Try
                    str = WebClientDownload(Write, st2)
                    Log(LogFileName, True, "* Download of Albums info search data for Album ID '" & st2, True, True)
                Finally
                    DisposeWebClient(Write)
                End Try
                Log(LogFileName, True, "* Getting Albums info Finished for Album ID '" & AlbumsIDString, True, True)
                ' Assigning to the function name sets the return value that the final Return
                ' GetAlbums reads after leaving the loop.
                GetAlbums = str
                Exit Do
            Catch Ex As Exception

                ' Failures on attempts 1 and 2 are dropped silently and the loop retries. After
                ' the third failure the method returns "".
                If I3 > 2 Then
                    GetAlbums = ""
                    Exit Do
                End If
            End Try

        Loop
        Return GetAlbums
    End Function
    Public Function GetTracksForAlbum(ByVal AlbumID As String) As String
        Log(LogFileName, True, "* Start downloading Tracks for Album ID '" & AlbumID, True, True)
        Dim flag As Boolean = IsLoggedIn(False)
        Dim I3 As Integer = 0

        Do

            I3 += 1
            Try
                Dim ImageSize As Integer = 640
                ' Passes 640 as the limit on returned items, so at most that many items are asked
                ' for.
                Dim st1 As String = String.Concat(New String() {"albums/", AlbumID, "/items?token=", Me.Token, "&countryCode=", Me.CountryCode, "&limit=", CStr(ImageSize)})
                Dim Write As Net.WebClient = NewWebClient()
                Dim str As String = ""
                SetWebClientProxy(Write, Nothing)
                ApplyWebClientSettings(Write, SettingsIni.TidalLoginUseragent)
                If Not Me.ProxyClear Then
                    Me.ProxyClear = True
                End If
                Log(LogFileName, True, "* Start downloading for Albums infos search data for Album ID '" & st1, True, True)
                Try
                    str = WebClientDownload(Write, st1)
                    Log(LogFileName, True, "* End downloading Albums info for Album ID '" & st1, True, True)
                Finally
                    DisposeWebClient(Write)
                End Try
                Log(LogFileName, True, "* Finished downloading Album id for '" & AlbumID, True, True)
                GetTracksForAlbum = str
                Exit Do
            Catch exAS As Exception
                ' Every failed attempt is logged, not only the last one.
                Log(LogFileName, True, "* ERROR: Downloading Album id for '" & AlbumID & "' is '" & Err.Description, True, True)

                ' On the third failure the user sees a message box with the album ID and error
                ' text, and the method returns "".
                If I3 > 2 Then
                    Log(LogFileName, True, "* End downloading Album ID (no more retries)", True, True)
                    Dim tidalTokenPath As String() = New String() {"* ERROR: Downloading Album id for '", AlbumID, "'." & vbNewLine, Err.Description, vbNewLine}
                    Dim dialog As DialogResult = MessageBox.Show(String.Concat(tidalTokenPath), "Album not found")
                    GetTracksForAlbum = ""
                    Exit Do
                End If
            End Try

        Loop
        Return GetTracksForAlbum
    End Function
End Class
