' Builds local TIDAL album folders from a search text or an ID, writes each album's ID file,
' quality info and cover art, and updates the info file caption; it also serves a cover-art
' refresh of folders that already exist. The search text becomes a list of album strings: one
' given ID, one ID taken from the name, or a comma-separated list read after a colon. A first pass
' reads titles and can filter them by exact match. A second pass hands each string to the album
' lookups through the shared TidalString member, applies the MQA settings, creates single or
' per-volume folders, and writes files and captions. An empty SessionID forces a token refresh
' first, and most exceptions restart the whole attempt.
Imports System.IO

Partial Public NotInheritable Class Tidal

    ''' <summary>
    ''' Returns True once every album string has been walked, even if some were skipped. It returns
    ''' False when there is no session, the path is empty or unreadable, the search finds no albums,
    ''' a folder path cannot be built, or the retries run out. FromGetCoverart switches to refresh
    ''' mode: only folders that already exist are used, and the ID file is named "coverart". A
    ''' non-empty WithGivenID skips the name lookup and is used directly as the album ID.
    ''' </summary>
    Public Function SearchTidalAlbum(ByVal AlbumSearchName As String, ByVal StreamingFilesPath As String, ByVal WithAlbums As Boolean, Optional FromGetCoverart As Boolean = False, Optional WithGivenID As String = "") As Boolean
        ' searches the albums or the covers
        ' and for TIDAL it creates the album folders and gets the cover
        Dim NewFolder As Boolean

        WriteToLogFile(LogFileName, False, "-------------------------------------", False, False)

        ' Counts attempts. The Catch block gives up once this passes 5, so the body runs at most
        ' six times. Each retry repeats the whole search from the start, including folder
        ' creation.
        Dim loopVar As Integer = 0
        Do
            loopVar = loopVar + 1
            Try

                ' No lookup below can run without a session. A failed refresh ends the call at
                ' once, with no retry.
                If SessionID = "" Then
                    If RequestNewAccessTokenFromRefreshToken(Me, False) = False Then
                        Return False
                    End If
                End If

                WriteToLogFile(LogFileName, False, "AlbumSearchName is: " & AlbumSearchName, False, False)

                ' In cover-art mode the folder path is required, so an empty path is reported to
                ' the user instead of being checked further.
                If FromGetCoverart = True And StreamingFilesPath = "" Then
                    Dim message As DialogResult = MessageBox.Show("the file path is empty", "Tidal", MessageBoxButtons.OK)
                    Return False
                End If

                If CheckCoverartDirectoryIsReadable(Me, StreamingFilesPath) = False Then
                    Return False
                End If

                Dim TitleMatched As Boolean
                Dim AlbumID, AlbumTitle As String
                Dim AlbumStringsCount As Integer
                Dim AlbumStrings As System.Collections.ArrayList
                Dim ArtistID, CoverID, ArtistFolderName, TidalQuality As String
                Dim WithArtistID As Boolean
                Dim IDFileName As String
                Dim SearchPosition As Integer
                Dim WithArtistOnly As Boolean
                Dim MQASuffix, MQAInfo As String
                Dim InfoRowCount As Integer
                Dim InfoCaption, ArtistName As String
                Dim SourceType, AlbumIDEntry As String
                Dim ArtistNameSearch As Integer
                Dim IDFileWriter As System.IO.StreamWriter
                Dim InfoRows, AlbumIDList As System.Collections.ArrayList
                Dim MQATrackID, MQAInfoFile As String
                Dim LastMQAAlbumID As String

                Dim WithSearchedAlbum As Boolean = False
                ' A " feat." marker asks for an exact title match in the first pass. The marker is
                ' removed so the remaining text can be compared with album titles.
                If AlbumSearchName.Contains(" feat.") Then
                    WithSearchedAlbum = True
                    AlbumSearchName = Replace(AlbumSearchName, " feat.", "")
                End If

                WithArtistOnly = False
                ArtistName = ""
                WithArtistID = False
                ArtistID = ""

                Dim AlbumCount As Integer
                Dim BitDepthInit, NormalizedFolderTitle, VolumeName, NewFolderPath, AlbumFolderPath, NumberOfVolumes, AlbumUrl, AlbumReleaseDate, AlbumVersion, SampleRateInit, VolumePath, ReleaseYear As String
                Dim DownloadSize, VolumeNo As Integer

                ' Picks the ID source. A given ID wins. A name that GetArtistNameForAlbum accepts
                ' is used as a single ID if CheckAlbumTitleForQobuzId passes; otherwise it is
                ' treated as artist-only and the ID list is read from the database ArtistID field.
                ' Any other name is passed through ReplaceCharacters and later parsed as a
                ' colon-prefixed list.
                If WithGivenID <> "" Then
                    ArtistID = GetCommaDecimalPoint(Me, WithGivenID)
                    WithArtistID = True
                Else
                    If GetArtistNameForAlbum(Me, AlbumSearchName, False, False, "") Then
                        If CheckAlbumTitleForQobuzId(AlbumSearchName) Then
                            WithArtistID = True
                            ArtistID = GetCommaDecimalPoint(Me, AlbumSearchName)
                            WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, once an ID encountered, ArtistID is: " & ArtistID, False, False)
                        Else
                            WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, once ArtistCode encountered, AlbumSearchName is: " & AlbumSearchName, False, False)
                            WithArtistOnly = True
                            ArtistName = BuildSearchNameString(Me, AlbumSearchName)
                            ArtistID = GetDBFieldContent(Me, AlbumSearchName, "ArtistID", "")
                        End If
                    Else
                        ArtistID = ReplaceCharacters(Me, AlbumSearchName)
                    End If
                End If

                ' When the normalized name is "MQA", the name is cleared and exact title matching
                ' is switched on, the same way the " feat." marker does it.
                If NormalizeSearchName(AlbumSearchName) = "MQA" Then
                    AlbumSearchName = " feat."
                    WithSearchedAlbum = True
                    AlbumSearchName = Replace(AlbumSearchName, " feat.", "")
                End If

                AlbumIDList = New System.Collections.ArrayList
                AlbumIDEntry = ""
                ArtistNameSearch = 0
                SearchPosition = 0
                ' Splits the list text: the part after the first colon is cut at each comma. For
                ' example "x:12,34,56" adds "12" and "34", then stops when no comma is left, with
                ' AlbumCount at 3. If there is no colon at all, the search counts as having found
                ' nothing.
                If Not WithArtistID Then
                    SearchPosition = InStr(ArtistID, ":")
                    If SearchPosition = 0 Then
                        WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, no albums found for: " & AlbumSearchName, False, False)
                        Return False
                    End If
                    ArtistID = Mid(ArtistID, SearchPosition + 1)
                    AlbumCount = 0
                    WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, reading the album list for: " & AlbumSearchName, False, False)
                    Do
                        AlbumCount += 1
                        SearchPosition = InStr(ArtistID, ",")
                        If SearchPosition <= 0 Then
                            WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, end of the album list for: " & AlbumSearchName, False, False)
                            Exit Do
                        End If
                        AlbumIDEntry = Mid(ArtistID, 1, SearchPosition - 1)
                        If AlbumIDEntry <> "" Then
                            AlbumIDList.Add(AlbumIDEntry)
                        End If
                        ArtistID = Mid(ArtistID, SearchPosition + 1)
                    Loop
                    WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, albums read: " & CStr(AlbumCount) & " for: " & AlbumSearchName, False, False)
                Else
                    ' With a direct ID, the list holds just that one entry.
                    AlbumIDEntry = ArtistID
                    If AlbumIDEntry <> "" Then
                        AlbumIDList.Add(AlbumIDEntry)
                    End If
                End If

                InfoCaption = ""
                SourceType = "album"
                InfoRows = New System.Collections.ArrayList
                InfoRowCount = 0
                ArtistFolderName = ""
                TitleMatched = False
                CoverID = ""
                AlbumID = ""
                AlbumTitle = ""
                AlbumStrings = New System.Collections.ArrayList

                ' ArtistID is reused as the loop variable. Each entry is copied into TidalString
                ' because the title and artist lookups below take no album string argument.
                For Each ArtistID In AlbumIDList
                    If Not WithSearchedAlbum Then
                        WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, album string: " & ArtistID, False, False)
                        If TitleMatched Then
                            WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, after an equal title, album string: " & ArtistID, False, False)
                        End If
                    End If
                    TidalString = ArtistID
                    If Not WithArtistOnly Then
                        AlbumTitle = GetTidalAlbumsInfoTitle(Me, "title", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                    Else
                        AlbumTitle = GetTidalAlbumsInfoTitle(Me, "title", ArtistNameSearch, SearchPosition, 0, 0, ArtistName, 0)
                    End If
                    ' Only artist-only searches that came from a " feat." or "MQA" name filter by
                    ' title. The match ignores case, and entries whose title differs are left out
                    ' of AlbumStrings entirely.
                    If WithArtistOnly = True And WithArtistID = False And WithSearchedAlbum = True Then
                        WriteToLogFile(LogFileName, False, "CHECK ALBUMTITLEFIRST, albumtitle is " & AlbumTitle, False, False)
                        If LCase(AlbumTitle) <> LCase(AlbumSearchName) Then
                            WriteToLogFile(LogFileName, False, "NO EQUAL TITLE!!, albumtitle is " & AlbumTitle, False, False)
                            Continue For
                        End If
                        WriteToLogFile(LogFileName, False, "EQUAL TITLE!!, albumtitle is " & AlbumTitle, False, False)
                        TitleMatched = True
                    Else
                        WriteToLogFile(LogFileName, False, "no title check, albumtitle is " & AlbumTitle, False, False)
                        TitleMatched = False
                    End If
                    ' Caps the title at 100 characters before cleaning it for use in a file or
                    ' folder name.
                    If Len(AlbumTitle) > 100 Then
                        AlbumTitle = Mid(AlbumTitle, 1, 100)
                    End If
                    AlbumTitle = MyReplaceCharactersInFolderFile(Me, AlbumTitle, True, False, False)
                    ArtistFolderName = GetTidalAlbumsInfoTitle(Me, "artist", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                    ArtistFolderName = MyReplaceCharactersInFolderFile(Me, ArtistFolderName, True, False, False)
                    ' Only entries that get past the title filter reach the second pass.
                    AlbumStrings.Add(ArtistID)
                Next

                ' This count drives the temp-folder cleanup at the end of each album.
                AlbumStringsCount = AlbumStrings.Count
                TidalQuality = ""
                MQASuffix = ""
                MQAInfo = ""
                LastMQAAlbumID = ""
                MQATrackID = ""
                MQAInfoFile = ""

                ' TidalString itself is the loop variable, so every lookup in this pass reads the
                ' current album string. The literal "null" marks an entry with no album and is
                ' skipped.
                For Each TidalString In AlbumStrings
                    If TidalString <> "null" Then
                        WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, reading the album details", False, False)
                        CoverID = GetTidalAlbumsInfoTitle(Me, "cover", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        If CoverID <> "null" Then
                            WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, CoverID is: " & CoverID, False, False)
                        End If
                        ' Artist-only searches put every album under a "Various Artists" folder
                        ' instead of reading the artist field.
                        If Not WithArtistOnly Then
                            ArtistFolderName = GetTidalAlbumsInfoTitle(Me, "artist", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        Else
                            ArtistFolderName = "Various Artists"
                        End If
                        ArtistFolderName = MyReplaceCharactersInFolderFile(Me, ArtistFolderName, True, False, False)
                        WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, ArtistFolderName is: " & ArtistFolderName, False, False)
                        WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, TidalString is: " & TidalString, False, False)
                        ' The first character is removed unless the string starts with "{". This
                        ' applies to a leading "[" and to any other leading character.
                        If Mid(TidalString, 1, 1) = "[" Then
                            TidalString = Mid(TidalString, 2)
                        ElseIf Mid(TidalString, 1, 1) <> "{" Then
                            TidalString = Mid(TidalString, 2)
                        End If
                        ' Only a plain name search reads the ID from the album string. A given-ID
                        ' search uses WithGivenID, and every other case uses the search name
                        ' itself as the ID.
                        If Not WithArtistOnly Then
                            If Not WithArtistID Then
                                AlbumID = GetTidalAlbumsInfoTitle(Me, "id", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                            ElseIf WithGivenID <> "" Then
                                AlbumID = WithGivenID
                            Else
                                AlbumID = AlbumSearchName
                            End If
                        Else
                            AlbumID = AlbumSearchName
                        End If
                        WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, AlbumID is: " & AlbumID, False, False)
                        ' An empty ID is only reported to the user; processing of this album
                        ' continues.
                        If AlbumID = "" Then
                            Dim str As DialogResult = MessageBox.Show("no album id found in SearchTidalAlbum")
                        End If
                        If Not WithArtistOnly Then
                            AlbumTitle = GetTidalAlbumsInfoTitle(Me, "title", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        End If
                        WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, AlbumTitle is: " & AlbumTitle, False, False)
                        ' Backslashes would create extra folder levels, and " - " would clash with
                        ' the year separator, so both are replaced in the title.
                        If AlbumTitle.Contains("\") Then
                            AlbumTitle = Replace(AlbumTitle, "\", "-")
                        End If
                        If AlbumTitle.Contains(" - ") Then
                            AlbumTitle = Replace(AlbumTitle, " - ", " ")
                        End If
                        WriteToLogFile(LogFileName, False, "in SearchTidalAlbum, AlbumTitle after replacing is: " & AlbumTitle, False, False)
                        ' An album with no title cannot name a folder, so it is skipped.
                        If AlbumTitle = "" Then
                            Continue For
                        End If
                        ReleaseYear = ""
                        ' Artist-only searches take the year from the first four characters of
                        ' releaseDate and add " - ", so "2019-05-03" becomes "2019 - ". Other
                        ' searches get the year text from GetTidalInfoDate.
                        If Not WithArtistOnly Then
                            ReleaseYear = GetTidalInfoDate(Me)
                        Else
                            ReleaseYear = GetTidalAlbumsInfoTitle(Me, "releaseDate", ArtistNameSearch, SearchPosition, 0, 0, ArtistName, 0)
                            ReleaseYear = Mid(ReleaseYear, 1, 4) & " - "
                        End If
                        AlbumVersion = GetTidalAlbumsInfoTitle(Me, "version", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        If AlbumVersion <> "" Then
                            AlbumVersion = " (" & AlbumVersion & ")"
                        End If
                        MQASuffix = ""
                        TidalQuality = GetTidalAlbumsInfoTitle(Me, "audioQuality", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        ' Applies the MQA settings. With SelectMQANoMQA, MQA albums are skipped.
                        ' With SelectMQAMQAOnly, every non-MQA album is skipped. An album that
                        ' passes as MQA gets the "MQA" suffix used in its folder name.
                        If TidalQuality = MQAQuality Then
                            If CBool(SelectMQANoMQA) Then
                                WriteToLogFile(LogFileName, False, "selectmqanomqa is TRUE, so no MQA", False, False)
                                Continue For
                            End If
                            MQASuffix = "MQA"
                        ElseIf CBool(SelectMQAMQAOnly) Then
                            WriteToLogFile(LogFileName, False, "selectmqamqaonly is TRUE, so only MQA", False, False)
                            Continue For
                        End If
                        NumberOfVolumes = GetTidalAlbumsInfoTitle(Me, "numberOfVolumes", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        ' Relative folder title in the form "Artist\Year - Title (Version)", for
                        ' example "Various Artists\2019 - Live (Deluxe)". It is cleaned again as a
                        ' whole before being joined to TidalPath.
                        NormalizedFolderTitle = MyReplaceCharactersInFolderFile(Me, ArtistFolderName & "\" & ReleaseYear & AlbumTitle & AlbumVersion, True, False, False)
                        ' In cover-art mode only albums whose folder already exists under
                        ' TidalPath are processed; nothing new is created.
                        If FromGetCoverart Then
                            If Not Directory.Exists(TidalPath & NormalizedFolderTitle) Then
                                WriteToLogFile(LogFileName, False, "CONTINUE FOR tidalpath+normalizedFOLDERTITLE in SEARCHTIDALALBUM, in GETCOVERART: " & NormalizedFolderTitle, False, False)
                                Continue For
                            End If
                            WriteToLogFile(LogFileName, False, "FOLDERTITLE EXISTS of tidalpath+normalizedFOLDERTITLE in SEARCHTIDALALBUM, in GETCOVERART: " & NormalizedFolderTitle, False, False)
                        End If
                        AlbumUrl = ""
                        If Not WithArtistOnly Then
                            AlbumUrl = GetTidalAlbumsInfoTitle(Me, "url", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        Else
                            AlbumUrl = GetTidalAlbumsInfoTitle(Me, "url", ArtistNameSearch, SearchPosition, 0, 0, ArtistName, 0)
                        End If
                        ' For non-artist searches, "link" is the fallback when "url" is empty. The
                        ' URL later forms the info caption and decides whether a caption is
                        ' written at all.
                        If Not WithArtistOnly Then
                            If AlbumUrl = "" Then
                                AlbumUrl = GetTidalAlbumsInfoTitle(Me, "link", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                            End If
                        End If
                        VolumeName = GetTidalAlbumsInfoTitle(Me, "volumeNumber", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        BitDepthInit = GetTidalAlbumsInfoTitle(Me, "bitDepth", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        SampleRateInit = GetTidalAlbumsInfoTitle(Me, "audioSampleRate", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        AlbumReleaseDate = GetTidalAlbumsInfoTitle(Me, "releaseDate", ArtistNameSearch, SearchPosition, 0, 0, "", 0)
                        WriteToLogFile(LogFileName, False, "NormalizedFolderTitle: " & NormalizedFolderTitle, False, False)
                        VolumePath = TidalPath
                        NewFolderPath = ""
                        AlbumFolderPath = ""
                        ' Artist-only albums are always handled as a single volume.
                        If WithArtistOnly Then
                            NumberOfVolumes = CStr(1)
                        End If
                        ' Single volume: a validated folder path plus the album ID suffix. That
                        ' folder is both the target and the album folder, and it is created if
                        ' missing. NewFolder records whether it was created now.
                        If CDbl(NumberOfVolumes) <= 1 Then
                            NewFolderPath = GetValidFolderPath(My.Settings, TidalPath & NormalizedFolderTitle, False, "") & GetAlbumIDSuffix(Me, AlbumID, MQASuffix)
                            AlbumFolderPath = NewFolderPath
                            If NewFolderPath = "" Then
                                Dim syg As DialogResult = MessageBox.Show("the album folder could not be determined", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Return False
                            End If
                            If Not Directory.Exists(NewFolderPath) Then
                                NewFolder = True
                                WriteToLogFile(LogFileName, False, "NewFolderPath doesn't exist, so nothing in it: " & NewFolderPath, False, False)
                                Directory.CreateDirectory(NewFolderPath)
                                WriteToLogFile(LogFileName, False, "created directory for it: " & NewFolderPath, False, False)
                            Else
                                NewFolder = False
                                WriteToLogFile(LogFileName, False, "NewFolderPath EXISTS: " & NewFolderPath, False, False)
                            End If
                        Else
                            ' Multi-volume MQA albums fetch their MQA info before the volume loop
                            ' so each new volume can store it. The track ID is the album ID plus
                            ' one, so "1000" gives "1001". The info goes to a temp file that is
                            ' deleted afterwards.
                            MQAInfo = ""
                            If TidalQuality = MQAQuality Then
                                MQAInfo = " "
                                MQATrackID = (Val(AlbumID) + 1).ToString
                                MQAInfoFile = Path.Combine(Path.GetTempPath(), MQATrackID & ".txt")
                                DownloadSize = 0
                                If Not RetrieveTidalTrackInfo(Me, MQATrackID, "track", MQAInfoFile, False, False, DownloadSize, 0D, "", MQAInfo) Then
                                    Dim MsgReturnValue As MsgBoxResult = MsgBox("error in retrieve MQA info in searchtidal: " & MQATrackID & " (" & Err.Description & ")", MsgBoxStyle.Critical, "Error retrieving MQA info")
                                    MQAInfo = ""
                                Else
                                    WriteToLogFile(LogFileName, False, "MQA info " & MQAInfo & " retrieved for: " & NewFolderPath, False, False)
                                End If
                                File.Delete(MQAInfoFile)
                            End If
                            ' One folder per volume, named with a two-digit CD number: volume 1
                            ' gives "... CD01\", volume 12 gives "... CD12\". The parent of each
                            ' volume folder is the album folder, where the cover art is saved.
                            For VolumeNo = 1 To CInt(NumberOfVolumes)
                                WriteToLogFile(LogFileName, False, "more volumes for: " & NormalizedFolderTitle, False, False)
                                VolumePath = TidalPath & NormalizedFolderTitle & GetAlbumIDSuffix(Me, AlbumID, MQASuffix) & " CD" & VolumeNo.ToString.PadLeft(2, "0"c) & "\"
                                WriteToLogFile(LogFileName, False, "VolumePath: " & VolumePath, False, False)
                                NewFolderPath = GetValidFolderPath(My.Settings, VolumePath, False, "")
                                AlbumFolderPath = My.Computer.FileSystem.GetParentPath(NewFolderPath)
                                WriteToLogFile(LogFileName, False, "AlbumFolderPath: " & AlbumFolderPath, False, False)
                                If NewFolderPath = "" Then
                                    Dim tbx As DialogResult = MessageBox.Show("the volume folder could not be determined", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                    Return False
                                End If
                                ' Only a newly created volume folder gets the "cover" ID file
                                ' holding the album ID, the MQA values in TidalInfo.ini, and the
                                ' cover art. Existing volume folders are left as they are.
                                If Not Directory.Exists(NewFolderPath) Then
                                    NewFolder = True
                                    WriteToLogFile(LogFileName, False, "volume folder doesn't exist, so nothing in it: " & NewFolderPath, False, False)
                                    Directory.CreateDirectory(NewFolderPath)
                                    WriteToLogFile(LogFileName, False, "created directory for it: " & NewFolderPath, False, False)
                                    IDFileName = "cover"
                                    If IDFileName <> "" Then
                                        If Not File.Exists(NewFolderPath & "\" & IDFileName) Then
                                            IDFileWriter = My.Computer.FileSystem.OpenTextFileWriter(NewFolderPath & "\" & IDFileName, False)
                                            IDFileWriter.Write(AlbumID)
                                            IDFileWriter.Close()
                                            If TidalQuality = MQAQuality Then
                                                WriteInfoFileValue(Me, NewFolderPath, "AudioQuality", TidalQuality, "TidalInfo.ini")
                                                WriteInfoFileValue(Me, NewFolderPath, "MQAInfo", MQAInfo, "TidalInfo.ini")
                                            End If
                                            SaveTidalCoverart(Me, AlbumFolderPath, CoverID)
                                        End If
                                    End If
                                Else
                                    NewFolder = False
                                    WriteToLogFile(LogFileName, False, "volume folder EXISTS: " & NewFolderPath, False, False)
                                End If
                            Next
                        End If
                        ' Chooses the ID file for single-volume folders: "cover" in normal mode,
                        ' "coverart" in cover-art mode. It is only chosen when that file is not
                        ' already there, so existing ID files are kept.
                        IDFileName = ""
                        If Not FromGetCoverart Then
                            If Not File.Exists(NewFolderPath & "\cover") Then
                                IDFileName = "cover"
                            End If
                        ElseIf Not File.Exists(NewFolderPath & "\coverart") Then
                            IDFileName = "coverart"
                        End If
                        WriteToLogFile(LogFileName, False, "IDFileName is set for: " & NewFolderPath, False, False)
                        ' The ID file, the quality value and the cover art are written only for
                        ' single-volume albums; the volume loop has already handled multi-volume
                        ' ones.
                        If CDbl(NumberOfVolumes) <= 1 Then
                            If IDFileName <> "" Then
                                If Not File.Exists(NewFolderPath & "\" & IDFileName) Then
                                    IDFileWriter = My.Computer.FileSystem.OpenTextFileWriter(NewFolderPath & "\" & IDFileName, False)
                                    IDFileWriter.Write(AlbumID)
                                    IDFileWriter.Close()
                                    If TidalQuality = MQAQuality Then
                                        WriteInfoFileValue(Me, NewFolderPath, "AudioQuality", TidalQuality, "TidalInfo.ini")
                                    End If
                                    SaveTidalCoverart(Me, AlbumFolderPath, CoverID)
                                End If
                            End If
                            WriteToLogFile(LogFileName, False, "album id written for: " & NewFolderPath, False, False)
                        End If
                        ' For MQA albums in non-artist searches, MQA info is fetched once per
                        ' album ID. LastMQAAlbumID stops a repeat when the same ID comes up again
                        ' in a row. The value is written to TidalInfo.ini only if
                        ' ReadInfoFileValue finds no MQAInfo yet, and the track info file in the
                        ' album folder is deleted afterwards.
                        If WithArtistOnly = False And TidalQuality = MQAQuality Then
                            If AlbumID <> LastMQAAlbumID Then
                                MQAInfo = " "
                                MQATrackID = (Val(AlbumID) + 1).ToString
                                MQAInfoFile = NewFolderPath & "\" & MQATrackID & ".txt"
                                DownloadSize = 0
                                If Not RetrieveTidalTrackInfo(Me, MQATrackID, "track", MQAInfoFile, False, False, DownloadSize, 0D, "", MQAInfo) Then
                                    Dim MsgReturnValue As MsgBoxResult = MsgBox("error in retrieve MQA info for album in searchtidal: " & MQATrackID & " (" & Err.Description & ")", MsgBoxStyle.Critical, "Error retrieving MQA info")
                                    MQAInfo = ""
                                Else
                                    If ReadInfoFileValue(Me, NewFolderPath, "MQAInfo", "Info") = "" Then
                                        WriteInfoFileValue(Me, NewFolderPath, "MQAInfo", MQAInfo, "TidalInfo.ini")
                                        WriteToLogFile(LogFileName, False, "MQA info " & MQAInfo & " written for: " & NewFolderPath, False, False)
                                    End If
                                End If
                                File.Delete(MQAInfoFile)
                                LastMQAAlbumID = AlbumID
                            End If
                        End If
                        ' Albums without a URL get no caption. Spaces in the URL become hyphens,
                        ' and the caption takes the form "tidal:<url>-album" or
                        ' "tidal:<url>-artist".
                        If AlbumUrl <> "" Then
                            AlbumUrl = Replace(AlbumUrl, " ", "-")
                            If Not WithArtistOnly Then
                                SourceType = "album"
                            Else
                                SourceType = "artist"
                            End If
                            InfoCaption = "tidal:" & AlbumUrl & "-" & SourceType
                            WriteToLogFile(LogFileName, False, "AlbumUrl is: " & AlbumUrl, False, False)
                            ' A newly created folder gets a caption that includes the MQA info. In
                            ' cover-art mode on an existing folder, the caption type becomes
                            ' "albumcover" or "artistcover" and the cover art is refreshed from
                            ' TIDAL. Any other existing folder gets a caption without MQA info.
                            If NewFolder Then
                                UpdateArtistInfofileCaption(Me, InfoRowCount, SourceType, CountryCode, "Tidal", InfoCaption, AlbumFolderPath & "\", InfoRows, "", TidalQuality, MQAInfo)
                            ElseIf FromGetCoverart Then
                                If Not WithArtistOnly Then
                                    SourceType = "albumcover"
                                Else
                                    SourceType = "artistcover"
                                End If
                                InfoCaption = "tidal:" & AlbumUrl & "-" & SourceType
                                UpdateArtistInfofileCaption(Me, InfoRowCount, SourceType, CountryCode, "Tidal", InfoCaption, AlbumFolderPath & "\", InfoRows, "cover", TidalQuality, "")
                                UpdateCoverartFromTidal(Me, AlbumID, NewFolderPath)
                            Else
                                UpdateArtistInfofileCaption(Me, InfoRowCount, SourceType, CountryCode, "Tidal", InfoCaption, AlbumFolderPath & "\", InfoRows, "", TidalQuality, "")
                            End If
                            ' For lists longer than 25 album strings, the TIDAL temp folder is
                            ' cleared after each captioned album.
                            If AlbumStringsCount > 25 Then
                                If Directory.Exists(My.Settings.TidalTempFolder) Then
                                    ClearFolder(My.Settings.TidalTempFolder, True)
                                    ClearFolder(My.Settings.TidalTempFolder, False)
                                End If
                            End If
                        End If
                        WriteToLogFile(LogFileName, False, "from SearchTidalAlbum, done for: " & NormalizedFolderTitle, False, False)
                    End If
                Next

                Return True

            Catch ex As Exception
                ' Logs the error and falls through to the next loop pass, which retries
                ' everything.
                WriteToLogFile(LogFileName, False, "from SearchTidalAlbum, error Making Tidal Albums: " & Err.Description, False, False)
                ' If the error text contains this marker, the call stops at once instead of
                ' retrying.
                If Err.Description.Contains("YOUR_TIDAL_TOKEN") Then
                    Return False
                End If
                If loopVar > 5 Then
                    Return False
                End If
            End Try
        Loop
    End Function

End Class
