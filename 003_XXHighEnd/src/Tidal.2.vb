' Looks up an artist through StaticSignal.GetSearchResults, cuts the reply into artist entries,
' fetches each matching artist's page with DryCue.GetPage and splits that page into album parts.
' Each album that passes the name and quality filters gets either one album folder or one folder
' per volume under TidalPath, with a tag file, tags and a cover. When FromGetCoverart is set, the
' album is instead checked against an existing CoverartPath. Albums that have info text produce a
' row through ArtistInfoWriter.WriteRow. An outer loop repeats the whole search after an exception
' until Cpt passes its limit, and an inner loop repeats the artist pass in cover-art mode with
' NumberOfTry advanced each time.
Imports System.IO
Imports Sentinels

Partial Public NotInheritable Class Tidal

    ''' <summary>
    ''' Every exit returns a Boolean built from a Constants value, so callers can tell the exits
    ''' apart only through those values. A trailing StringTable 3650 marker in ArtistSearchName or
    ''' AlbumSearchName switches that name to partial matching. AlbumSearchName and CoverartPath are
    ''' read only for album filtering and for the cover-art branch.
    ''' </summary>
    Public Function SearchTidalArtist(ByVal ArtistSearchName As String, ByVal StreamingFilesPath As String, ByVal WithAlbums As Boolean, Optional ByVal FromGetCoverart As Boolean = False, Optional ByVal AlbumSearchName As String = "", Optional ByVal CoverartPath As String = "") As Boolean

        ' Declared at method scope with no initializer, so it starts False. It is assigned only on
        ' the non-cover-art paths, so in cover-art mode it stays False for the whole call.
        Dim NewFolderCreated As Boolean
        ' Cpt counts passes of the outer retry loop. The Catch at the end returns once Cpt exceeds
        ' the 28692 limit, and each finished cover-art pass resets it to the 28672 value, so later
        ' passes get a fresh allowance for exceptions.
        Dim Cpt As Integer = Constants.GetInt(27128)
        Dim NumberOfTry As Integer
        ' NumberOfTry selects the album-matching tier used in cover-art mode. It is overwritten
        ' below when the album name carries the partial-match marker, and after each cover-art
        ' pass it grows by the 28668 step.
        NumberOfTry = Constants.GetInt(27132)
        ' Outer retry loop. Each exception caught at the bottom sends control back here, so the
        ' session check, the path check and the search request all run again.
        Do
            Cpt += Constants.GetInt(27136)
            Try
                ' When the SessionID comparison with the empty string gives the 27144 result, a
                ' login check runs through SingletonHolder254.IsLoggedIn. The search ends before
                ' any request only if that check also fails.
                If Holder135.Compare(SessionID, "", Constants.GetInt(27140) <> 0) = Constants.GetInt(27144) Then
                    If Not SingletonHolder254.IsLoggedIn(Me, Constants.GetInt(27148) <> 0) Then
                        Return Constants.GetInt(27152) <> 0
                    End If
                End If

                ' Every Sentinel060.Log call writes to LogFileName with flag arguments taken from
                ' Constants, and none of their results are used here.
                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27156) <> 0, StringTable.GetString(397431) & ArtistSearchName, Constants.GetInt(27160) <> 0, Constants.GetInt(27164) <> 0)

                ' FromGetCoverart is turned into 0 or 1 and combined with a check of
                ' StreamingFilesPath against the empty string. That combination shows a dialog and
                ' ends the call before Sentinel006.CheckPath runs.
                If If(FromGetCoverart, 1, 0) = Constants.GetInt(27168) And Holder135.Compare(StreamingFilesPath, "", Constants.GetInt(27172) <> 0) = Constants.GetInt(27176) Then
                    Dim Result As DialogResult = Sentinel066.ShowDialog(StringTable.GetString(397518), StringTable.GetString(397648), CType(Constants.GetInt(27180), MessageBoxButtons))
                    Return Constants.GetInt(27184) <> 0
                End If
                ' A False result from Sentinel006.CheckPath on StreamingFilesPath ends the call
                ' before any page is requested.
                If Not Sentinel006.CheckPath(Me, StreamingFilesPath) Then
                    Return Constants.GetInt(27188) <> 0
                End If

                ' Locals are declared once here and reused across artist entries and albums.
                ' Per-pass values are reset at the top of the inner loop and per-album values
                ' inside the album loop, so any new local must be reset in the matching place.
                Dim AlbumId As String
                Dim ArtistPageHeader As String
                Dim tracklisturl As String
                Dim AlbumList As ArrayList
                Dim AlbumPart As String
                Dim PictureUrl As String
                Dim ArtistNameFound As Boolean
                Dim artisturl As String
                Dim artistname As String
                Dim PagePart As String
                Dim EndIndex As Integer
                Dim AltIndex As Integer
                Dim LineIndex As Integer
                Dim InfoLine As String
                Dim InfoRow As String
                Dim RateLimiter As Integer
                Dim RowType As String
                Dim Separator As String
                Dim AltSeparator As String
                Dim ArtistEntry As String
                Dim StartIndex As Integer
                Dim EntryCount As Integer
                Dim writer As StreamWriter
                Dim PageHeader As String
                Dim FoundCoverartImage As Bitmap
                Dim FoundAlbums As ArrayList
                Dim ArtistEntries As ArrayList

                Dim AlbumPartialMatch As Boolean
                ' Both partial-match flags take their default from the low byte of a Constants
                ' value. The marker checks below can switch each flag on its own.
                Dim ArtistPartialMatch As Boolean = (Constants.GetInt(27192) And &HFF) <> 0
                AlbumPartialMatch = (Constants.GetInt(27196) And &HFF) <> 0
                ' A search name that contains the StringTable 3650 marker switches artist matching
                ' from whole-name equality to substring containment. The marker is removed, so it
                ' takes no part in the search request or in the comparison.
                If SingletonHolder0183.Contains(ArtistSearchName, StringTable.GetString(3650)) Then
                    ArtistPartialMatch = (Constants.GetInt(27200) And &HFF) <> 0
                    ArtistSearchName = Holder219.Replace(ArtistSearchName, StringTable.GetString(3650), "")
                End If
                ' The same marker on AlbumSearchName sets album partial matching. It also
                ' overrides NumberOfTry, which changes the cover-art tier the first pass starts
                ' with.
                If SingletonHolder0183.Contains(AlbumSearchName, StringTable.GetString(3650)) Then
                    AlbumPartialMatch = (Constants.GetInt(27204) And &HFF) <> 0
                    AlbumSearchName = Holder219.Replace(AlbumSearchName, StringTable.GetString(3650), "")
                    NumberOfTry = Constants.GetInt(27208)
                End If

                Dim LastAlbumId As String
                Dim AlbumCount As Integer
                Dim AlbumIndex As Integer
                Dim ArtistPage As String
                Dim Quality As String
                Dim TagFileName As String
                Dim QualitySuffix As String
                Dim MqaInfo As String
                Dim SampleName As String
                Dim SamplePath As String
                Dim OneAlbum As String
                Dim albumname As String
                Dim AlbumFolder As String
                Dim TargetPath As String
                Dim CoverPath As String
                Dim NumberOfVolumes As Integer
                Dim AlbumInfo As String
                Dim VolumePath As String
                Dim ExtraInfo2 As String
                Dim ExtraInfo1 As String
                Dim ExtraInfo4 As String
                Dim EditionText As String
                Dim ExtraInfo3 As String
                Dim FolderPrefix As String
                Dim VolumeIndex As Integer
                Dim DownloadTries As Integer

                ' The search reply is split at the first 397699 marker into a header and a body of
                ' artist entries. If IndexOf returns the 27220 value, no split is made and the
                ' call returns at once.
                PagePart = StaticSignal.GetSearchResults(Me, ArtistSearchName)
                PageHeader = ""
                ArtistEntries = Holder279.CreateList()
                ArtistEntry = ""
                StartIndex = Constants.GetInt(27212)
                EndIndex = Constants.GetInt(27216)
                EndIndex = Holder169.IndexOf(PagePart, StringTable.GetString(397699))
                If EndIndex = Constants.GetInt(27220) Then
                    Return Constants.GetInt(27224) <> 0
                End If
                PageHeader = Holder160.Substring(PagePart, Constants.GetInt(27228), EndIndex - Constants.GetInt(27232))
                ' The entry loop below ends only when the 12149 search falls to the 27248 bound or
                ' below. Each Holder171.Left call with a marker position therefore has to move
                ' PagePart past the text already read; wrong offsets here can make the loop run
                ' without end.
                PagePart = Holder171.Left(PagePart, EndIndex + Constants.GetInt(27236))
                ' EntryCount grows once per pass, including the last pass that finds no marker,
                ' and it does not limit the loop.
                EntryCount = Constants.GetInt(27240)
                Do
                    EntryCount += Constants.GetInt(27244)
                    EndIndex = Holder169.IndexOf(PagePart, StringTable.GetString(12149))
                    If EndIndex <= Constants.GetInt(27248) Then
                        Exit Do
                    End If
                    ' Each entry is the text before the next 12149 marker, taken from the 27252
                    ' offset.
                    ArtistEntry = Holder160.Substring(PagePart, Constants.GetInt(27252), EndIndex - Constants.GetInt(27256))
                    ' Empty entries are not added to ArtistEntries, and PagePart is
                    ' advanced past every entry.
                    If Holder135.Compare(ArtistEntry, "", Constants.GetInt(27260) <> 0) <> Constants.GetInt(27264) Then
                        Holder325.AddItem(ArtistEntries, ArtistEntry)
                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27268) <> 0, StringTable.GetString(397716) & ArtistEntry, Constants.GetInt(27272) <> 0, Constants.GetInt(27276) <> 0)
                    End If
                    PagePart = Holder171.Left(PagePart, EndIndex + Constants.GetInt(27280))
                Loop

                ' Inner pass loop: one pass over all artist entries. Outside cover-art mode it
                ' runs once. In cover-art mode it repeats with a larger NumberOfTry until the
                ' 28660 limit, or until a row is written and the call returns.
                Do
                    ' Per-pass state is reset here, so a repeated cover-art pass never sees album
                    ' lists, ids or the ArtistNameFound flag from the previous pass. ArtistEntries
                    ' is kept and reused without a new search request.
                    FoundCoverartImage = Nothing
                    InfoLine = ""
                    InfoRow = ""
                    RowType = StringTable.GetString(397805)
                    RateLimiter = Constants.GetInt(27284)
                    FoundAlbums = Holder279.CreateList()
                    LineIndex = Constants.GetInt(27288)
                    artistname = ""
                    artisturl = ""
                    ArtistNameFound = (Constants.GetInt(27292) And &HFF) <> 0
                    PictureUrl = ""
                    AlbumId = ""
                    ArtistPageHeader = ""
                    AlbumList = Holder279.CreateList()
                    tracklisturl = ""
                    AlbumPart = ""
                    Separator = ""
                    AltSeparator = ""
                    AltIndex = Constants.GetInt(27296)

                    ' PagePart is reused as the loop variable. Its earlier search-page content is
                    ' not read again after the entry loop above.
                    For Each PagePart In ArtistEntries
                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27300) <> 0, StringTable.GetString(397828) & PagePart, Constants.GetInt(27304) <> 0, Constants.GetInt(27308) <> 0)
                        ' In exact mode only the first entry whose name equals the search name is
                        ' processed: once ArtistNameFound is set, the next iteration leaves the
                        ' loop. Partial mode goes through every entry whose name contains the
                        ' search name.
                        If Not ArtistPartialMatch Then
                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(27312) <> 0, StringTable.GetString(397943) & PagePart, Constants.GetInt(27316) <> 0, Constants.GetInt(27320) <> 0)
                            If ArtistNameFound Then
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27324) <> 0, StringTable.GetString(398026) & PagePart, Constants.GetInt(27328) <> 0, Constants.GetInt(27332) <> 0)
                                Exit For
                            End If
                        End If
                        ' AlbumList is emptied for each entry, so albums of an earlier artist are
                        ' never processed twice. The same list object is the one iterated later.
                        Holder303.ClearList(AlbumList)
                        StartIndex = Holder169.IndexOf(PagePart, StringTable.GetString(398097))
                        EndIndex = Holder169.IndexOf(PagePart, StringTable.GetString(398108))
                        ' The URL starts at the 398097 marker plus the 27336 offset and ends
                        ' before the 398108 marker, shortened by two Constants amounts. For
                        ' example, with markers at 10 and 60 it starts at 10 plus the offset and
                        ' is 50 characters long minus both amounts. A missing marker here raises
                        ' into the outer Catch, which restarts the whole search.
                        artisturl = Holder160.Substring(PagePart, StartIndex + Constants.GetInt(27336), EndIndex - StartIndex - Constants.GetInt(27340) - Constants.GetInt(27344))
                        StartIndex = Holder169.IndexOf(PagePart, StringTable.GetString(398123))
                        EndIndex = Holder169.IndexOf(PagePart, StringTable.GetString(398138))
                        artistname = Holder160.Substring(PagePart, StartIndex + Constants.GetInt(27348), EndIndex - StartIndex - Constants.GetInt(27352) - Constants.GetInt(27356))
                        ' When the name contains the 398151 string, only the text from the 27360
                        ' start up to the 398176 string is kept, so just that leading part is
                        ' compared with the search name.
                        If SingletonHolder0183.Contains(artistname, StringTable.GetString(398151)) Then
                            EndIndex = Holder169.IndexOf(artistname, StringTable.GetString(398176))
                            artistname = Holder160.Substring(artistname, Constants.GetInt(27360), EndIndex - Constants.GetInt(27364))
                        End If
                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27368) <> 0, StringTable.GetString(398205) & artisturl & StringTable.GetString(398284) & artistname, Constants.GetInt(27372) <> 0, Constants.GetInt(27376) <> 0)
                        If Not ArtistPartialMatch Then
                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(27380) <> 0, StringTable.GetString(398291) & artistname, Constants.GetInt(27384) <> 0, Constants.GetInt(27388) <> 0)
                            ' Exact mode lower-cases both names before Holder135.Compare, so
                            ' letter case never decides a match. A different name skips the entry
                            ' and leaves ArtistNameFound unchanged.
                            If Holder135.Compare(Holder166.ToLower(artistname), Holder166.ToLower(ArtistSearchName), Constants.GetInt(27392) <> 0) <> Constants.GetInt(27396) Then
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27400) <> 0, StringTable.GetString(398382) & artistname, Constants.GetInt(27404) <> 0, Constants.GetInt(27408) <> 0)
                                Continue For
                            End If
                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(27412) <> 0, StringTable.GetString(398447) & artistname, Constants.GetInt(27416) <> 0, Constants.GetInt(27420) <> 0)
                            ' Setting the flag here makes the check at the top of the loop exit on
                            ' the next entry, after this artist's albums have been processed.
                            ArtistNameFound = (Constants.GetInt(27424) And &HFF) <> 0
                        ElseIf Not SingletonHolder0183.Contains(Holder166.ToLower(artistname), Holder166.ToLower(ArtistSearchName)) Then
                            Continue For
                        Else
                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(27428) <> 0, StringTable.GetString(398504) & artistname, Constants.GetInt(27432) <> 0, Constants.GetInt(27436) <> 0)
                        End If
                        ' Names longer than the 27440 limit are cut to the 27448 length from the
                        ' 27444 start and then cleaned. The album loop later overwrites artistname
                        ' with a value from NullSlot.Ask, and folder names use that later value.
                        If Holder168.GetLength(artistname) > Constants.GetInt(27440) Then
                            artistname = Holder160.Substring(artistname, Constants.GetInt(27444), Constants.GetInt(27448))
                        End If
                        artistname = NeutralEmblem.Clean(Me, artistname, Constants.GetInt(27452) <> 0, Constants.GetInt(27456) <> 0, Constants.GetInt(27460) <> 0)
                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27464) <> 0, StringTable.GetString(398607) & artisturl, Constants.GetInt(27468) <> 0, Constants.GetInt(27472) <> 0)
                        ' The artist page is fetched for each matching entry and split at the
                        ' 398739 marker into ArtistPageHeader and the album body. If IndexOf
                        ' returns the 27496 value, only a log line is written and none of this
                        ' entry's albums is processed, but the loop moves on to the next entry.
                        ArtistPage = DryCue.GetPage(Me, artisturl)
                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27476) <> 0, StringTable.GetString(398668) & Holder160.Substring(ArtistPage, Constants.GetInt(27480), Constants.GetInt(27484)), Constants.GetInt(27488) <> 0, Constants.GetInt(27492) <> 0)
                        EndIndex = Holder169.IndexOf(ArtistPage, StringTable.GetString(398739))
                        If EndIndex = Constants.GetInt(27496) Then
                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(27500) <> 0, StringTable.GetString(398748), Constants.GetInt(27504) <> 0, Constants.GetInt(27508) <> 0)
                        Else
                            ArtistPageHeader = Holder160.Substring(ArtistPage, Constants.GetInt(27512), EndIndex - Constants.GetInt(27516))
                            ArtistPage = Holder171.Left(ArtistPage, EndIndex - Constants.GetInt(27520) + Constants.GetInt(27524))
                            ' After the header is dropped, the page is cut again at the 398882
                            ' marker. A result shorter than the 27528 length ends the whole call,
                            ' not just this entry, and with it any cover-art passes still to come.
                            ArtistPage = Holder171.Left(ArtistPage, Holder169.IndexOf(ArtistPage, StringTable.GetString(398882)))
                            If Holder168.GetLength(ArtistPage) < Constants.GetInt(27528) Then
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27532) <> 0, StringTable.GetString(398895), Constants.GetInt(27536) <> 0, Constants.GetInt(27540) <> 0)
                                Return Constants.GetInt(27544) <> 0
                            End If
                            ' A fixed 27548 amount is removed before the album split starts.
                            ArtistPage = Holder171.Left(ArtistPage, Constants.GetInt(27548))
                            ' Album-splitting loop. Each pass cuts off one album part at whichever
                            ' of the two separators comes first.
                            Do
                                Separator = StringTable.GetString(398964)
                                EndIndex = Holder169.IndexOf(ArtistPage, Separator)
                                AltSeparator = StringTable.GetString(398997)
                                AltIndex = Holder169.IndexOf(ArtistPage, AltSeparator)
                                ' If the primary separator search returns the 27552 value, the
                                ' alternate is used. Otherwise the alternate wins only when it
                                ' lies above the 27556 bound and before the primary. For example,
                                ' primary at 120 and alternate at 80 gives EndIndex 80 with the
                                ' alternate's length; an alternate at 200 keeps 120.
                                If EndIndex = Constants.GetInt(27552) Then
                                    EndIndex = AltIndex
                                    Separator = AltSeparator
                                ElseIf AltIndex > Constants.GetInt(27556) AndAlso AltIndex < EndIndex Then
                                    EndIndex = AltIndex
                                    Separator = AltSeparator
                                End If
                                ' When the chosen position is at or below the 27560 bound, the
                                ' whole remaining page becomes the last album part, so the final
                                ' album is kept even without a trailing separator.
                                If EndIndex <= Constants.GetInt(27560) Then
                                    AlbumPart = ArtistPage
                                    Holder325.AddItem(AlbumList, AlbumPart)
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(27584) <> 0, StringTable.GetString(399078) & AlbumPart, Constants.GetInt(27588) <> 0, Constants.GetInt(27592) <> 0)
                                    Exit Do
                                End If
                                ' An album part is the text from the 27564 start up to the
                                ' separator. The page then advances by EndIndex plus the chosen
                                ' separator's length, which is why Separator must always change
                                ' together with EndIndex above.
                                AlbumPart = Holder160.Substring(ArtistPage, Constants.GetInt(27564), EndIndex)
                                Holder325.AddItem(AlbumList, AlbumPart)
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27568) <> 0, StringTable.GetString(399038) & AlbumPart, Constants.GetInt(27572) <> 0, Constants.GetInt(27576) <> 0)
                                ArtistPage = Holder171.Left(ArtistPage, EndIndex + Holder168.GetLength(Separator))
                                ' Splitting stops as soon as the rest of the page lacks the 399063
                                ' text, even if separators remain. That remainder is then dropped
                                ' and not added as an album.
                                If Not SingletonHolder0183.Contains(ArtistPage, StringTable.GetString(399063)) Then
                                    Exit Do
                                End If
                                ' Otherwise a fixed 27580 amount is removed before the next
                                ' separator search.
                                ArtistPage = Holder171.Left(ArtistPage, Constants.GetInt(27580))
                            Loop

                            ' AlbumCount is taken once per artist entry. It later decides whether
                            ' the client temp folder is cleared after each written row.
                            AlbumCount = SingletonHolder1123.Count(AlbumList)
                            Quality = ""
                            QualitySuffix = ""
                            MqaInfo = ""
                            ' LastAlbumId is reset for each artist entry, so the sample probe
                            ' below runs again for that artist's first album whose Quality equals
                            ' MQAQuality.
                            LastAlbumId = ""
                            SampleName = ""
                            SamplePath = ""
                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(27596) <> 0, StringTable.GetString(399103) & Holder415.ToText(AlbumCount), Constants.GetInt(27600) <> 0, Constants.GetInt(27604) <> 0)
                            AlbumIndex = Constants.GetInt(27608)

                            ' This loop only logs the album parts; processing happens in the next
                            ' loop.
                            For Each OneAlbum In AlbumList
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27612) <> 0, StringTable.GetString(399172) & OneAlbum, Constants.GetInt(27616) <> 0, Constants.GetInt(27620) <> 0)
                            Next

                            ' Per-album loop. Every field is read through NullSlot.Ask with its
                            ' own StringTable key, together with the StartIndex/EndIndex pair and
                            ' Constants arguments.
                            For Each TidalString In AlbumList
                                ' AlbumIndex counts up from the 27608 start and gives each album a
                                ' running number in the log.
                                AlbumIndex += Constants.GetInt(27624)
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27628) <> 0, StringTable.GetString(399283) & Holder415.ToText(AlbumIndex) & StringTable.GetString(61840) & TidalString, Constants.GetInt(27632) <> 0, Constants.GetInt(27636) <> 0)
                                PictureUrl = NullSlot.Ask(Me, StringTable.GetString(399394), StartIndex, EndIndex, Constants.GetInt(27640), Constants.GetInt(27644), "", Constants.GetInt(27648))
                                ' The picture URL is logged unless it equals the 399403 string. It
                                ' is later handed unchanged to RegistryEntry234.SaveCover.
                                If Holder135.Compare(PictureUrl, StringTable.GetString(399403), Constants.GetInt(27652) <> 0) <> Constants.GetInt(27656) Then
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(27660) <> 0, StringTable.GetString(399414) & PictureUrl, Constants.GetInt(27664) <> 0, Constants.GetInt(27668) <> 0)
                                End If
                                ' The artist name is read again for each album and cleaned, and
                                ' AlbumFolder is built from this value.
                                artistname = NullSlot.Ask(Me, StringTable.GetString(399521), StartIndex, EndIndex, Constants.GetInt(27672), Constants.GetInt(27676), "", Constants.GetInt(27680))
                                artistname = NeutralEmblem.Clean(Me, artistname, Constants.GetInt(27684) <> 0, Constants.GetInt(27688) <> 0, Constants.GetInt(27692) <> 0)
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27696) <> 0, StringTable.GetString(399530) & artistname, Constants.GetInt(27700) <> 0, Constants.GetInt(27704) <> 0)
                                AlbumId = NullSlot.Ask(Me, StringTable.GetString(399617), StartIndex, EndIndex, Constants.GetInt(27708), Constants.GetInt(27712), "", Constants.GetInt(27716))
                                albumname = NullSlot.Ask(Me, StringTable.GetString(399622), StartIndex, EndIndex, Constants.GetInt(27720), Constants.GetInt(27724), "", Constants.GetInt(27728))
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27732) <> 0, StringTable.GetString(399633) & albumname, Constants.GetInt(27736) <> 0, Constants.GetInt(27740) <> 0)
                                ' The 1411 string also joins artistname to the album part in
                                ' AlbumFolder and joins target paths to file names, so it is
                                ' replaced inside albumname first. The 61840 string, the separator
                                ' in the album log line, is replaced in the same way.
                                If SingletonHolder0183.Contains(albumname, StringTable.GetString(1411)) Then
                                    albumname = Holder219.Replace(albumname, StringTable.GetString(1411), StringTable.GetString(399718))
                                End If
                                If SingletonHolder0183.Contains(albumname, StringTable.GetString(61840)) Then
                                    albumname = Holder219.Replace(albumname, StringTable.GetString(61840), StringTable.GetString(399721))
                                End If
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(27744) <> 0, StringTable.GetString(399728) & albumname, Constants.GetInt(27748) <> 0, Constants.GetInt(27752) <> 0)
                                AlbumFolder = ""
                                NumberOfVolumes = Constants.GetInt(27756)
                                AlbumInfo = ""
                                ' A failure while reading one album's fields is logged, and
                                ' that album is skipped.
                                ' AlbumFolder, NumberOfVolumes and AlbumInfo are reset just
                                ' before, so they never carry over from the previous album.
                                Try
                                    ' Albums with an empty name are skipped before any filtering.
                                    If Holder135.Compare(albumname, "", Constants.GetInt(27760) <> 0) = Constants.GetInt(27764) Then
                                        Continue For
                                    End If
                                    ' Album filtering runs only when AlbumSearchName is non-empty
                                    ' and the lower-cased names differ, so an exact
                                    ' case-insensitive match always passes.
                                    If Holder135.Compare(AlbumSearchName, "", Constants.GetInt(27768) <> 0) <> Constants.GetInt(27772) Then
                                        If Holder135.Compare(Holder166.ToLower(albumname), Holder166.ToLower(AlbumSearchName), Constants.GetInt(27776) <> 0) <> Constants.GetInt(27780) Then
                                            ' Cover-art mode picks a tier from NumberOfTry. The
                                            ' 27784 tier skips every non-exact match, the 27800
                                            ' tier accepts album names that contain the search
                                            ' name, and the 27816 tier accepts album names
                                            ' contained in the search name. A NumberOfTry matching
                                            ' none of the three lets every album through.
                                            If FromGetCoverart Then
                                                If NumberOfTry = Constants.GetInt(27784) Then
                                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(27788) <> 0, StringTable.GetString(399813) & AlbumSearchName & StringTable.GetString(399961) & albumname, Constants.GetInt(27792) <> 0, Constants.GetInt(27796) <> 0)
                                                    Continue For
                                                ElseIf NumberOfTry = Constants.GetInt(27800) Then
                                                    ' For example, the search "live" passes the album
                                                    ' "Live at Home" here, because the lower-cased album
                                                    ' name contains it.
                                                    If Not SingletonHolder0183.Contains(Holder166.ToLower(albumname), Holder166.ToLower(AlbumSearchName)) Then
                                                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27804) <> 0, StringTable.GetString(399970) & AlbumSearchName & StringTable.GetString(399961) & albumname, Constants.GetInt(27808) <> 0, Constants.GetInt(27812) <> 0)
                                                        Continue For
                                                    End If
                                                ElseIf NumberOfTry = Constants.GetInt(27816) Then
                                                    ' For example, the search "live at home (deluxe)"
                                                    ' passes the album "Live at Home" here, because the
                                                    ' search contains the album name.
                                                    If Not SingletonHolder0183.Contains(Holder166.ToLower(AlbumSearchName), Holder166.ToLower(albumname)) Then
                                                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27820) <> 0, StringTable.GetString(400118) & AlbumSearchName & StringTable.GetString(399961) & albumname, Constants.GetInt(27824) <> 0, Constants.GetInt(27828) <> 0)
                                                        Continue For
                                                    End If
                                                End If
                                            Else
                                                ' Outside cover-art mode a differing name is
                                                ' accepted only in partial mode, and only when it
                                                ' contains the search name. In exact mode such an
                                                ' album is always skipped.
                                                If AlbumPartialMatch Then
                                                    If Not SingletonHolder0183.Contains(Holder166.ToLower(albumname), Holder166.ToLower(AlbumSearchName)) Then
                                                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27836) <> 0, StringTable.GetString(400266) & albumname, Constants.GetInt(27840) <> 0, Constants.GetInt(27844) <> 0)
                                                        Continue For
                                                    End If
                                                Else
                                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(27848) <> 0, StringTable.GetString(400400) & albumname, Constants.GetInt(27852) <> 0, Constants.GetInt(27856) <> 0)
                                                    Continue For
                                                End If
                                            End If
                                        End If
                                    End If
                                    ' The prefix from PaleBeacon.GetFolderPrefix sits between the
                                    ' artist name and the album name in AlbumFolder.
                                    FolderPrefix = PaleBeacon.GetFolderPrefix(Me)
                                    ' A non-empty edition text is wrapped in the 400536 and 8204
                                    ' strings before it is appended to the folder name; an empty
                                    ' one adds nothing.
                                    EditionText = NullSlot.Ask(Me, StringTable.GetString(400503), StartIndex, EndIndex, Constants.GetInt(27860), Constants.GetInt(27864), "", Constants.GetInt(27868))
                                    If Holder135.Compare(EditionText, "", Constants.GetInt(27872) <> 0) <> Constants.GetInt(27876) Then
                                        EditionText = StringTable.GetString(400536) & EditionText & StringTable.GetString(8204)
                                    End If
                                    ' QualitySuffix is cleared for each album, so an earlier
                                    ' MQAQuality album cannot pass its suffix into this album's
                                    ' name from BareTag.BuildName.
                                    QualitySuffix = ""
                                    Quality = NullSlot.Ask(Me, StringTable.GetString(400541), StartIndex, EndIndex, Constants.GetInt(27880), Constants.GetInt(27884), "", Constants.GetInt(27888))
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(27892) <> 0, StringTable.GetString(400566) & Quality, Constants.GetInt(27896) <> 0, Constants.GetInt(27900) <> 0)
                                    ' An album whose Quality equals MQAQuality is dropped when the
                                    ' SelectMQANoMQA option is set, and otherwise gets the 394302
                                    ' suffix. Any other quality is dropped when SelectMQAMQAOnly
                                    ' is set. With neither option set, every album passes.
                                    If Holder135.Compare(Quality, MQAQuality, Constants.GetInt(27904) <> 0) = Constants.GetInt(27908) Then
                                        If Holder229.IsOptionSet(SelectMQANoMQA) Then
                                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(27912) <> 0, StringTable.GetString(400639), Constants.GetInt(27916) <> 0, Constants.GetInt(27920) <> 0)
                                            Continue For
                                        End If
                                        QualitySuffix = StringTable.GetString(394302)
                                    ElseIf Holder229.IsOptionSet(SelectMQAMQAOnly) Then
                                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27924) <> 0, StringTable.GetString(400795), Constants.GetInt(27928) <> 0, Constants.GetInt(27932) <> 0)
                                        Continue For
                                    End If
                                    ' Holder010.Ceiling rounds the volume count up, so 2.5 becomes
                                    ' an upper bound of 3 for the volume loop. The result chooses
                                    ' between the one-folder branch and the per-volume branch.
                                    NumberOfVolumes = Holder010.Ceiling(NullSlot.Ask(Me, StringTable.GetString(400947), StartIndex, EndIndex, Constants.GetInt(27936), Constants.GetInt(27940), "", Constants.GetInt(27944)))
                                    AlbumFolder = NeutralEmblem.Clean(Me, artistname & StringTable.GetString(1411) & FolderPrefix & albumname & EditionText, Constants.GetInt(27972) <> 0, Constants.GetInt(27976) <> 0, Constants.GetInt(27980) <> 0)
                                    If FromGetCoverart Then
                                        ' In cover-art mode an album is skipped unless
                                        ' CoverartPath already exists. This mode creates no
                                        ' folders.
                                        If Not RegistryEntry354.FileExists(CoverartPath) Then
                                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(27984) <> 0, StringTable.GetString(400978) & AlbumFolder, Constants.GetInt(27988) <> 0, Constants.GetInt(27992) <> 0)
                                            Continue For
                                        End If
                                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(27996) <> 0, StringTable.GetString(401182) & AlbumFolder, Constants.GetInt(28000) <> 0, Constants.GetInt(28004) <> 0)
                                    End If
                                    ' AlbumInfo falls back to a second key when the first gives an
                                    ' empty value. If both are empty, no row is written for this
                                    ' album.
                                    AlbumInfo = NullSlot.Ask(Me, StringTable.GetString(401275), StartIndex, EndIndex, Constants.GetInt(28008), Constants.GetInt(28012), "", Constants.GetInt(28016))
                                    If Holder135.Compare(AlbumInfo, "", Constants.GetInt(28020) <> 0) = Constants.GetInt(28024) Then
                                        AlbumInfo = NullSlot.Ask(Me, StringTable.GetString(401296), StartIndex, EndIndex, Constants.GetInt(28028), Constants.GetInt(28032), "", Constants.GetInt(28036))
                                    End If
                                    ' ExtraInfo1 to ExtraInfo4 are read inside the Try, so a
                                    ' failure on any of them also skips the album.
                                    ExtraInfo1 = NullSlot.Ask(Me, StringTable.GetString(401307), StartIndex, EndIndex, Constants.GetInt(28040), Constants.GetInt(28044), "", Constants.GetInt(28048))
                                    ExtraInfo2 = NullSlot.Ask(Me, StringTable.GetString(401328), StartIndex, EndIndex, Constants.GetInt(28052), Constants.GetInt(28056), "", Constants.GetInt(28060))
                                    ExtraInfo3 = NullSlot.Ask(Me, StringTable.GetString(401357), StartIndex, EndIndex, Constants.GetInt(28064), Constants.GetInt(28068), "", Constants.GetInt(28072))
                                    ExtraInfo4 = NullSlot.Ask(Me, StringTable.GetString(401380), StartIndex, EndIndex, Constants.GetInt(28076), Constants.GetInt(28080), "", Constants.GetInt(28084))
                                Catch ex As Exception
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(28088) <> 0, StringTable.GetString(401421), Constants.GetInt(28092) <> 0, Constants.GetInt(28096) <> 0)
                                    Continue For
                                End Try

                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(28100) <> 0, StringTable.GetString(401466), Constants.GetInt(28104) <> 0, Constants.GetInt(28108) <> 0)
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(28112) <> 0, StringTable.GetString(401634) & AlbumFolder, Constants.GetInt(28116) <> 0, Constants.GetInt(28120) <> 0)
                                ' The three paths are reset here, so a branch that does not assign
                                ' them cannot reuse the previous album's paths.
                                VolumePath = TidalPath
                                TargetPath = ""
                                CoverPath = ""
                                If Not FromGetCoverart Then
                                    ' An album whose volume count is not above the 28124 limit
                                    ' gets one folder: the built path for TidalPath plus
                                    ' AlbumFolder, followed by the BareTag.BuildName part from
                                    ' AlbumId and QualitySuffix. The cover goes to the same place.
                                    If NumberOfVolumes <= Constants.GetInt(28124) Then
                                        TargetPath = QuietFlag.BuildPath(AppContext.ContextFactory.GetClient(), TidalPath & AlbumFolder, Constants.GetInt(28128) <> 0, "") & BareTag.BuildName(Me, AlbumId, QualitySuffix)
                                        CoverPath = TargetPath
                                        ' An empty TargetPath shows an error and ends the whole
                                        ' call, not just this album.
                                        If Holder135.Compare(TargetPath, "", Constants.GetInt(28132) <> 0) = Constants.GetInt(28136) Then
                                            Dim PathResult As DialogResult = SingletonHolder1603.ShowError(StringTable.GetString(401727), StringTable.GetString(402067), CType(Constants.GetInt(28140), MessageBoxButtons), CType(Constants.GetInt(28144), MessageBoxIcon))
                                            Return Constants.GetInt(28148) <> 0
                                        End If
                                        ' NewFolderCreated records whether the folder had to be
                                        ' created in this call. The row branch at the end of the
                                        ' album reads it.
                                        If Not RegistryEntry354.FileExists(TargetPath) Then
                                            NewFolderCreated = (Constants.GetInt(28152) And &HFF) <> 0
                                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(28156) <> 0, StringTable.GetString(402098) & TargetPath, Constants.GetInt(28160) <> 0, Constants.GetInt(28164) <> 0)
                                            Dim AlbumDirectory As DirectoryInfo = RegistryEntry294.CreateDirectoryInfo(TargetPath)
                                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(28168) <> 0, StringTable.GetString(402223) & TargetPath, Constants.GetInt(28172) <> 0, Constants.GetInt(28176) <> 0)
                                        Else
                                            NewFolderCreated = (Constants.GetInt(28180) And &HFF) <> 0
                                        End If
                                    Else
                                        MqaInfo = ""
                                        If Holder135.Compare(Quality, MQAQuality, Constants.GetInt(28184) <> 0) = Constants.GetInt(28188) Then
                                            MqaInfo = StringTable.GetString(3653)
                                            ' For multi-volume MQAQuality albums, a sample is
                                            ' first downloaded to the system temp folder to fill
                                            ' MqaInfo for the per-volume tags. The sample name
                                            ' comes from RegistryEntry174.CreateRef over a size
                                            ' figure for AlbumId plus a Constants double. A failed
                                            ' download shows a message and leaves MqaInfo empty,
                                            ' but the volumes are still created.
                                            SampleName = RegistryEntry174.CreateRef(SingletonHolder0243.MeasureSize(AlbumId) + Constants.GetDouble(28192))
                                            SamplePath = Path.Combine(Path.GetTempPath(), SampleName & StringTable.GetString(402346))
                                            If Not SingletonHolder3142.TryDownload(Me, SampleName, StringTable.GetString(402357), SamplePath, Constants.GetInt(28204) <> 0, Constants.GetInt(28208) <> 0, Constants.GetInt(28200), 0D, "", MqaInfo) Then
                                                Dim DownloadAnswer As MsgBoxResult = SingletonHolder3762.ShowVbMessage(StringTable.GetString(402374) & SampleName & StringTable.GetString(393318) & Err.Description & StringTable.GetString(10655), CType(Constants.GetInt(28236), MsgBoxStyle), StringTable.GetString(402429))
                                                MqaInfo = ""
                                            Else
                                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(28240) <> 0, StringTable.GetString(402591) & MqaInfo & StringTable.GetString(402640) & TargetPath, Constants.GetInt(28244) <> 0, Constants.GetInt(28248) <> 0)
                                            End If
                                            ' The temporary sample is released whether or not the
                                            ' download worked.
                                            SingletonHolder0042.Release(SamplePath)
                                        End If
                                        Dim FirstVolume As Integer = Constants.GetInt(28252)
                                        ' One folder per volume from FirstVolume to
                                        ' NumberOfVolumes. Each path is the album path plus the
                                        ' 402663 string, VolumeIndex passed through
                                        ' RegistryEntry414.Repeat, and a closing 1411 string.
                                        For VolumeIndex = FirstVolume To NumberOfVolumes Step Constants.GetInt(28396)
                                            VolumePath = TidalPath & AlbumFolder
                                            TargetPath = QuietFlag.BuildPath(AppContext.ContextFactory.GetClient(), VolumePath, Constants.GetInt(28288) <> 0, "")
                                            ' CoverPath is the album-level path without the volume
                                            ' part, so each volume's SaveCover call uses the same
                                            ' target. After the loop, TargetPath holds the last
                                            ' volume's path, which the later sample step uses.
                                            CoverPath = Holder192.Resolve(Holder323.ResolvePath(AppContext.Settings), TargetPath) & BareTag.BuildName(Me, AlbumId, QualitySuffix)
                                            TargetPath = Holder192.Resolve(Holder323.ResolvePath(AppContext.Settings), TargetPath) & BareTag.BuildName(Me, AlbumId, QualitySuffix) & StringTable.GetString(402663) & RegistryEntry414.Repeat(Holder164.Box(VolumeIndex), Constants.GetInt(28312), ChrW(Constants.GetInt(28316))) & StringTable.GetString(1411)
                                            ' An empty volume path shows an error and ends the
                                            ' whole call.
                                            If Holder135.Compare(TargetPath, "", Constants.GetInt(28324) <> 0) = Constants.GetInt(28328) Then
                                                Dim VolumeResult As DialogResult = SingletonHolder1603.ShowError(StringTable.GetString(402670), StringTable.GetString(402067), CType(Constants.GetInt(28332), MessageBoxButtons), CType(Constants.GetInt(28336), MessageBoxIcon))
                                                Return Constants.GetInt(28340) <> 0
                                            End If
                                            If Not RegistryEntry354.FileExists(TargetPath) Then
                                                NewFolderCreated = (Constants.GetInt(28344) And &HFF) <> 0
                                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(28348) <> 0, StringTable.GetString(402098) & TargetPath, Constants.GetInt(28352) <> 0, Constants.GetInt(28356) <> 0)
                                                Dim VolumeDirectory As DirectoryInfo = RegistryEntry294.CreateDirectoryInfo(TargetPath)
                                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(28360) <> 0, StringTable.GetString(402223) & TargetPath, Constants.GetInt(28364) <> 0, Constants.GetInt(28368) <> 0)
                                                ' The tag file and cover are written only for a
                                                ' volume folder created in this call, and only if
                                                ' the tag file is absent, so existing volumes are
                                                ' left as they are.
                                                TagFileName = StringTable.GetString(403010)
                                                If Holder135.Compare(TagFileName, "", Constants.GetInt(28372) <> 0) <> Constants.GetInt(28376) Then
                                                    If Not Holder379.Exists(TargetPath & StringTable.GetString(1411) & TagFileName) Then
                                                        writer = SingletonHolder068.CreateWriter(Holder323.ResolvePath(AppContext.Settings), TargetPath & StringTable.GetString(1411) & TagFileName, Constants.GetInt(28380) <> 0)
                                                        Holder274.WriteTag(writer, AlbumId)
                                                        Holder273.CloseWriter(writer)
                                                        ' Volumes of MQAQuality albums also get the quality
                                                        ' and the MqaInfo found above written as tags
                                                        ' through SingletonHolder1592.UpdateTag.
                                                        If Holder135.Compare(Quality, MQAQuality, Constants.GetInt(28384) <> 0) = Constants.GetInt(28388) Then
                                                            SingletonHolder1592.UpdateTag(Me, TargetPath, StringTable.GetString(403047), Quality, StringTable.GetString(403078))
                                                            SingletonHolder1592.UpdateTag(Me, TargetPath, StringTable.GetString(392058), MqaInfo, StringTable.GetString(403078))
                                                        End If
                                                        RegistryEntry234.SaveCover(Me, CoverPath, PictureUrl)
                                                    End If
                                                End If
                                            Else
                                                ' With several volumes, NewFolderCreated ends up
                                                ' reflecting only the last volume checked.
                                                NewFolderCreated = (Constants.GetInt(28392) And &HFF) <> 0
                                            End If
                                        Next
                                    End If
                                Else
                                    ' Cover-art mode works directly on CoverartPath.
                                    TargetPath = CoverartPath
                                End If

                                If Not FromGetCoverart Then
                                    TagFileName = ""
                                    ' TagFileName is set only when the 403101 file is absent under
                                    ' TargetPath. An empty TagFileName skips the tag writing
                                    ' below.
                                    If Not Holder379.Exists(TargetPath & StringTable.GetString(403101)) Then
                                        TagFileName = StringTable.GetString(403010)
                                    End If
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(28400) <> 0, StringTable.GetString(403216) & TargetPath, Constants.GetInt(28404) <> 0, Constants.GetInt(28408) <> 0)
                                    ' One-folder albums get their tag file and cover here, since
                                    ' the volume loop did this only for multi-volume albums.
                                    ' Unlike that loop, this step does not require a new folder,
                                    ' only a missing tag file, and it writes no MqaInfo tag.
                                    If NumberOfVolumes <= Constants.GetInt(28412) Then
                                        If Holder135.Compare(TagFileName, "", Constants.GetInt(28416) <> 0) <> Constants.GetInt(28420) Then
                                            If Not Holder379.Exists(TargetPath & StringTable.GetString(1411) & TagFileName) Then
                                                writer = SingletonHolder068.CreateWriter(Holder323.ResolvePath(AppContext.Settings), TargetPath & StringTable.GetString(1411) & TagFileName, Constants.GetInt(28424) <> 0)
                                                Holder274.WriteTag(writer, AlbumId)
                                                Holder273.CloseWriter(writer)
                                                If Holder135.Compare(Quality, MQAQuality, Constants.GetInt(28428) <> 0) = Constants.GetInt(28432) Then
                                                    SingletonHolder1592.UpdateTag(Me, TargetPath, StringTable.GetString(403047), Quality, StringTable.GetString(403078))
                                                End If
                                                RegistryEntry234.SaveCover(Me, CoverPath, PictureUrl)
                                            End If
                                        End If
                                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(28436) <> 0, StringTable.GetString(403337) & TargetPath, Constants.GetInt(28440) <> 0, Constants.GetInt(28444) <> 0)
                                    End If
                                End If

                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(28448) <> 0, StringTable.GetString(403438) & Holder415.ToText(NumberOfVolumes), Constants.GetInt(28452) <> 0, Constants.GetInt(28456) <> 0)
                                ' MQAQuality albums are probed with a sample downloaded into
                                ' TargetPath. LastAlbumId holds only the previous probed id, so an
                                ' id is skipped only when the album just before it had the same
                                ' id.
                                If Holder135.Compare(Quality, MQAQuality, Constants.GetInt(28460) <> 0) = Constants.GetInt(28464) Then
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(28468) <> 0, StringTable.GetString(403525), Constants.GetInt(28472) <> 0, Constants.GetInt(28476) <> 0)
                                    If Holder135.Compare(AlbumId, LastAlbumId, Constants.GetInt(28480) <> 0) <> Constants.GetInt(28484) Then
                                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(28488) <> 0, StringTable.GetString(403538), Constants.GetInt(28492) <> 0, Constants.GetInt(28496) <> 0)
                                        MqaInfo = StringTable.GetString(3653)
                                        SampleName = RegistryEntry174.CreateRef(SingletonHolder0243.MeasureSize(AlbumId) + Constants.GetDouble(28500))
                                        SamplePath = TargetPath & StringTable.GetString(1411) & SampleName & StringTable.GetString(402346)
                                        ' DownloadTries starts from the 28508 value and is passed
                                        ' to TryDownload. If it equals the 28548 value after a
                                        ' failed download, the whole call ends.
                                        DownloadTries = Constants.GetInt(28508)
                                        If Not SingletonHolder3142.TryDownload(Me, SampleName, StringTable.GetString(402357), SamplePath, Constants.GetInt(28512) <> 0, Constants.GetInt(28516) <> 0, DownloadTries, 0D, "", MqaInfo) Then
                                            Dim RetryAnswer As MsgBoxResult = SingletonHolder3762.ShowVbMessage(StringTable.GetString(402374) & SampleName & StringTable.GetString(393318) & Err.Description & StringTable.GetString(10655), CType(Constants.GetInt(28544), MsgBoxStyle), StringTable.GetString(402429))
                                            MqaInfo = ""
                                            If DownloadTries = Constants.GetInt(28548) Then
                                                Return Constants.GetInt(28552) <> 0
                                            End If
                                        Else
                                            ' After a successful download the MqaInfo tag is
                                            ' written only when NeutralBeacon.ReadTag returns an
                                            ' empty value, so an existing tag is kept.
                                            If Holder135.Compare(NeutralBeacon.ReadTag(Me, TargetPath, StringTable.GetString(392058), StringTable.GetString(392079)), "", Constants.GetInt(28556) <> 0) = Constants.GetInt(28560) Then
                                                SingletonHolder1592.UpdateTag(Me, TargetPath, StringTable.GetString(392058), MqaInfo, StringTable.GetString(403078))
                                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(28564) <> 0, StringTable.GetString(403551) & MqaInfo & StringTable.GetString(402640) & TargetPath, Constants.GetInt(28568) <> 0, Constants.GetInt(28572) <> 0)
                                            End If
                                        End If
                                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(28576) <> 0, StringTable.GetString(403606) & MqaInfo & StringTable.GetString(402640) & TargetPath, Constants.GetInt(28580) <> 0, Constants.GetInt(28584) <> 0)
                                        ' The sample file is released in both outcomes.
                                        ' LastAlbumId is then set, so a directly following album
                                        ' with the same id skips this step.
                                        SingletonHolder0042.Release(SamplePath)
                                        LastAlbumId = AlbumId
                                    End If
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(28588) <> 0, StringTable.GetString(403647), Constants.GetInt(28592) <> 0, Constants.GetInt(28596) <> 0)
                                End If

                                ' Albums with empty AlbumInfo get no row. Otherwise the 3653
                                ' string in AlbumInfo is replaced by 391082, and InfoRow joins the
                                ' 403683 prefix, AlbumInfo, 391082 and RowType.
                                If Holder135.Compare(AlbumInfo, "", Constants.GetInt(28600) <> 0) <> Constants.GetInt(28604) Then
                                    AlbumInfo = Holder219.Replace(AlbumInfo, StringTable.GetString(3653), StringTable.GetString(391082))
                                    RowType = StringTable.GetString(403660)
                                    InfoRow = StringTable.GetString(403683) & AlbumInfo & StringTable.GetString(391082) & RowType
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(28608) <> 0, StringTable.GetString(403760) & AlbumInfo, Constants.GetInt(28612) <> 0, Constants.GetInt(28616) <> 0)
                                    ' A newly created folder writes its row with CoverPath. In
                                    ' cover-art mode NewFolderCreated is always False, so that
                                    ' mode always writes with the 403866 row type, CoverartPath
                                    ' and the 403889 argument, then returns. The first album with
                                    ' AlbumInfo that reaches this point therefore ends a cover-art
                                    ' call.
                                    If NewFolderCreated Then
                                        ArtistInfoWriter.WriteRow(Me, LineIndex, RowType, CountryCode, StringTable.GetString(403861), InfoRow, CoverPath & StringTable.GetString(1411), FoundAlbums, "", Quality, MqaInfo)
                                    Else
                                        If FromGetCoverart Then
                                            RowType = StringTable.GetString(403866)
                                            InfoRow = StringTable.GetString(403683) & AlbumInfo & StringTable.GetString(391082) & RowType
                                            ArtistInfoWriter.WriteRow(Me, LineIndex, RowType, CountryCode, StringTable.GetString(403861), InfoRow, CoverartPath & StringTable.GetString(1411), FoundAlbums, StringTable.GetString(403889), Quality, MqaInfo)
                                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(28620) <> 0, StringTable.GetString(403910) & CoverartPath, Constants.GetInt(28624) <> 0, Constants.GetInt(28628) <> 0)
                                            Return Constants.GetInt(28632) <> 0
                                        End If
                                        ' An existing folder outside cover-art mode still gets its
                                        ' row, with the same arguments as a new folder.
                                        ArtistInfoWriter.WriteRow(Me, LineIndex, RowType, CountryCode, StringTable.GetString(403861), InfoRow, CoverPath & StringTable.GetString(1411), FoundAlbums, "", Quality, MqaInfo)
                                    End If
                                    ' When the artist has more albums than the 28636 limit, the
                                    ' client temp folder is cleared after each written row, once
                                    ' with each of two flag values.
                                    If AlbumCount > Constants.GetInt(28636) Then
                                        If SingletonHolder3502.Exists(AppContext.ContextFactory.GetClient().GetTempFolder()) Then
                                            Holder190.ClearFolder(AppContext.ContextFactory.GetClient().GetTempFolder(), Constants.GetInt(28640) <> 0)
                                            Holder190.ClearFolder(AppContext.ContextFactory.GetClient().GetTempFolder(), Constants.GetInt(28644) <> 0)
                                        End If
                                    End If
                                End If
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(28648) <> 0, StringTable.GetString(403995) & AlbumFolder, Constants.GetInt(28652) <> 0, Constants.GetInt(28656) <> 0)
                            Next
                        End If
                    Next

                    ' Outside cover-art mode the pass loop ends after one pass, and the method
                    ' returns the 28676 value.
                    If Not FromGetCoverart Then
                        Exit Do
                    End If
                    ' Cover-art passes stop at the 28660 limit. Otherwise NumberOfTry moves on, so
                    ' the next pass uses a different album tier, and Cpt is reset.
                    If NumberOfTry >= Constants.GetInt(28660) Then
                        Return Constants.GetInt(28664) <> 0
                    End If
                    NumberOfTry += Constants.GetInt(28668)
                    Cpt = Constants.GetInt(28672)
                Loop
                Return Constants.GetInt(28676) <> 0
            Catch ex As Exception
                ' Any exception not caught by the per-album Try is logged here. The call returns
                ' once Cpt exceeds the 28692 limit; below that, the outer loop starts again from
                ' the session check and sends the search request again.
                Sentinel060.Log(Me, LogFileName, Constants.GetInt(28680) <> 0, StringTable.GetString(404018) & Err.Description, Constants.GetInt(28684) <> 0, Constants.GetInt(28688) <> 0)
                If Cpt > Constants.GetInt(28692) Then
                    Return Constants.GetInt(28696) <> 0
                End If
            End Try
        Loop
    End Function

End Class
