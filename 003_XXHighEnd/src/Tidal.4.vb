' SearchTidalTrack looks up a track name, splits the looked-up text into result items, keeps the
' items that pass the name, artist-filter and MQA checks, and for each kept item builds album and
' track paths, creates folders, writes a tag file, saves a cover and writes a row through
' ArtistInfoWriter. Data moves in two passes: the first loop fills SearchResults from
' ResultTableArray, and the second loop walks SearchResults through the public TidalString field
' while reading values with NullSlot.Ask. SessionID, TidalPath, MQAQuality and the two option
' objects are read here but never assigned, so they need to be set before the call. TidalString is
' overwritten as both loops run. The whole search sits in a retry loop that repeats only after a
' caught exception, until a counter passes a limit.
Imports Sentinels

Partial Public NotInheritable Class Tidal

    ''' <summary>
    ''' Checked against the empty string at the start of every attempt; depending on that result,
    ''' the login check runs before anything else.
    ''' </summary>
    Public SessionID As String
    ''' <summary>
    ''' Base location for the Tidal folders. It is prepended to AlbumPath and TrackPath in the
    ''' single-folder and cover-art checks, but used as the format pattern when per-volume paths are
    ''' built.
    ''' </summary>
    Public TidalPath As String
    ''' <summary>
    ''' Holds the result item currently being handled. Both loops overwrite it, so its value after a
    ''' call is whatever the last processed item left.
    ''' </summary>
    Public TidalString As String

    ''' <summary>
    ''' Compared with the MQA line read for each result; that comparison decides whether the MQA
    ''' type prefix is applied and which of the two option objects can skip the item.
    ''' </summary>
    Public MQAQuality As String

    ''' <summary>
    ''' Option checked through Holder229.IsOptionSet; when set, results whose MQA line matches
    ''' MQAQuality are skipped.
    ''' </summary>
    Public SelectMQANoMQA As Object
    ''' <summary>
    ''' Option checked through Holder229.IsOptionSet; when set, results whose MQA line does not
    ''' match MQAQuality are skipped.
    ''' </summary>
    Public SelectMQAMQAOnly As Object

    ''' <summary>
    ''' FromGetCoverart changes several steps. It bypasses the empty-path dialog, requires AlbumPath
    ''' and TrackPath to already exist under TidalPath, picks a different tag-file name, and writes
    ''' its rows with an extra argument followed by Sentinel126.NotifyCover. WithAlbums is not read
    ''' in the body shown.
    ''' </summary>
    Public Function SearchTidalTrack(ByVal TrackSearchName As String, ByVal StreamingFilesPath As String, ByVal WithAlbums As Boolean, Optional ByVal FromGetCoverart As Boolean = False) As Boolean

        ' Declared outside the Try, so it survives a retry. Each result that reaches the folder
        ' step assigns it before the row-writing branch reads it.
        Dim FolderCreated As Boolean
        Dim Counter As Integer
        ' Receives the result of every dialog and message box in the method; no branch reads it
        ' afterwards.
        Dim ReturnValue As DialogResult

        ' Entry log written once per call, before the retry loop, so retries do not repeat it.
        Sentinel060.Log(Me, LogFileName, Constants.GetInt(30164) <> 0, StringTable.GetString(407977), Constants.GetInt(30168) <> 0, Constants.GetInt(30172) <> 0)

        ' Start value of the attempt counter. Each pass adds a constant step, and the Catch block
        ' compares the counter with a limit to decide whether another attempt is made.
        Counter = Constants.GetInt(30176)
        Do
            Counter += Constants.GetInt(30180)
            ' Every path inside this Try ends in a Return. Control returns to the top of the Do
            ' loop only when an exception is caught and the counter has not yet passed the limit.
            Try

                ' The login check runs only when comparing SessionID with the empty string yields
                ' the configured constant. Otherwise the existing session is used as is.
                If Holder135.Compare(SessionID, "", Constants.GetInt(30184) <> 0) = Constants.GetInt(30188) Then

                    If Not SingletonHolder254.IsLoggedIn(Me, Constants.GetInt(30192) <> 0) Then
                        ' Ends the call without searching when the login check fails. Like every
                        ' exit in this method, the Boolean returned is built from a constant.
                        Return Constants.GetInt(30196) <> 0
                    End If
                End If

                Sentinel060.Log(Me, LogFileName, Constants.GetInt(30200) <> 0, Holder357.Concat(StringTable.GetString(408046), TrackSearchName), Constants.GetInt(30204) <> 0, Constants.GetInt(30208) <> 0)

                ' The non-short-circuit And evaluates both sides. The dialog can appear only when
                ' FromGetCoverart matches the constant, so the cover-art path skips it, and only
                ' when the StreamingFilesPath comparison also matches.
                If (If(FromGetCoverart, 1, 0) = Constants.GetInt(30212)) And (Holder135.Compare(StreamingFilesPath, "", Constants.GetInt(30216) <> 0) = Constants.GetInt(30220)) Then
                    ' Warns about StreamingFilesPath and then stops. The dialog's answer is kept
                    ' in ReturnValue but does not change the outcome.
                    ReturnValue = Sentinel066.ShowDialog(StringTable.GetString(404207), StringTable.GetString(397648), CType(Constants.GetInt(30224), MessageBoxButtons))

                    Return Constants.GetInt(30228) <> 0

                End If

                ' Stops before any lookup if Sentinel006.CheckPath rejects StreamingFilesPath.
                If Not Sentinel006.CheckPath(Me, StreamingFilesPath) Then
                    Return Constants.GetInt(30232) <> 0
                End If

                Dim AlbumName As String
                Dim FullTrackFileNameWithPath As String
                Dim ArtistName As String
                Dim ArtistNameSearchSting As String
                Dim TagFileName As String
                Dim Position As Integer
                Dim TidalStringArrayIndex As Integer
                Dim ConvertHREncoderFlacPath As String
                Dim ConvertArgument As String
                Dim NumOfConvertFiles As Integer
                Dim EntryType As String
                Dim TidalTrackLine1 As String
                Dim TidalCollectionNumber As Integer
                Dim I As Integer
                Dim StreamWriter As IO.StreamWriter
                Dim TidalTrackLine As String
                Dim Bitmap As Bitmap
                Dim AlbumTableArray As ArrayList
                Dim ResultTableArray As ArrayList
                Dim DoNotSearchAlternative As Boolean
                Dim AlbumLibItem As String
                Dim LogFolderName As String
                Dim ResultTableItem As String
                Dim NumberOfHits As Integer
                Dim TealFileName As String
                Dim AutoSearchText As String
                Dim SearchResults As ArrayList
                Dim FileText As String
                Dim CoverArt As String

                ' Set again if the search name carries the marker entry. It later decides whether
                ' the exact-name check applies to each result.
                Dim TrackMarkerFound As Boolean = Constants.GetInt(30236) <> 0

                ' When the marker entry appears in the name, it is stripped from TrackSearchName
                ' so the stripped text is what gets looked up and compared. The flag records that
                ' it was present.
                If SingletonHolder0183.Contains(TrackSearchName, StringTable.GetString(3650)) Then

                    TrackMarkerFound = Constants.GetInt(30240) <> 0

                    TrackSearchName = Holder219.Replace(TrackSearchName, StringTable.GetString(3650), "")

                End If

                FileText = ""
                LogFolderName = ""

                ' Selects the source of the text. If the lower-cased name contains this entry, a
                ' prefix of the name becomes LogFolderName and the text comes from
                ' SingletonHolder135.GetTidalDirName. Otherwise it comes from
                ' SingletonHolder074.SearchFileContent, and LogFolderName stays empty.
                If SingletonHolder0183.Contains(Holder166.ToLower(TrackSearchName), StringTable.GetString(30712)) Then

                    LogFolderName = SingletonHolder1863.GetLinePrefix(TrackSearchName, Constants.GetInt(30244) <> 0)

                    FileText = SingletonHolder135.GetTidalDirName(Me, LogFolderName, Constants.GetInt(30248) <> 0)

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30252) <> 0, Holder357.Concat(StringTable.GetString(408131), FileText), Constants.GetInt(30256) <> 0, Constants.GetInt(30260) <> 0)

                Else
                    FileText = SingletonHolder074.SearchFileContent(Me, TrackSearchName)
                End If

                TidalTrackLine = ""
                ' Collects the raw result items cut out of FileText. The first loop reads from it.
                ResultTableArray = Holder279.CreateList()

                TidalTrackLine1 = ""

                ' TidalCollectionNumber is not reassigned after this point. Every NullSlot.Ask
                ' call that takes it, and the Left cut of TidalString for the album name, see this
                ' one value.
                TidalCollectionNumber = Constants.GetInt(30264)

                Position = Constants.GetInt(30268)

                ' This comparison against LogFolderName recurs throughout the method and separates
                ' the SearchFileContent source from the GetTidalDirName source.
                If Holder135.Compare(LogFolderName, "", Constants.GetInt(30272) <> 0) = Constants.GetInt(30276) Then

                    ' Looks for the end marker in the searched text. If IndexOf returns the
                    ' sentinel value, the method returns without any results.
                    Position = Holder169.IndexOf(FileText, StringTable.GetString(397699))

                    If Position = Constants.GetInt(30280) Then
                        Return Constants.GetInt(30284) <> 0
                    End If

                    ' The text before the marker becomes TidalTrackLine. It is only logged; later
                    ' steps work from FileText and ResultTableArray.
                    TidalTrackLine = Holder160.Substring(FileText, Constants.GetInt(30288), Position - Constants.GetInt(30292))

                Else
                    ' With a LogFolderName, the whole directory text stands in for the track line.
                    TidalTrackLine = FileText

                End If

                Sentinel060.Log(Me, LogFileName, Constants.GetInt(30296) <> 0, Holder223.Format(StringTable.GetString(408202), FileText, StringTable.GetString(408247), Holder415.ToText(Position)), Constants.GetInt(30300) <> 0, Constants.GetInt(30304) <> 0)
                Sentinel060.Log(Me, LogFileName, Constants.GetInt(30308) <> 0, Holder357.Concat(StringTable.GetString(408270), TidalTrackLine), Constants.GetInt(30312) <> 0, Constants.GetInt(30316) <> 0)

                If Holder135.Compare(LogFolderName, "", Constants.GetInt(30320) <> 0) = Constants.GetInt(30324) Then
                    ' Cuts FileText with Position from the marker search above, so the splitting
                    ' loop below works on the cut text.
                    FileText = Holder171.Left(FileText, Position + Constants.GetInt(30328))
                End If

                Sentinel060.Log(Me, LogFileName, Constants.GetInt(30332) <> 0, Holder357.Concat(StringTable.GetString(408202), FileText), Constants.GetInt(30336) <> 0, Constants.GetInt(30340) <> 0)

                I = Constants.GetInt(30344)

                ' The SearchFileContent text holds several items and is split into pieces. The
                ' GetTidalDirName text is added to ResultTableArray as a single item.
                If Holder135.Compare(LogFolderName, "", Constants.GetInt(30348) <> 0) = Constants.GetInt(30352) Then

                    Do

                        I += Constants.GetInt(30356)

                        ' Position is the separator index adjusted by a constant. When the result
                        ' falls to or below the threshold, no further separator remains and
                        ' splitting ends.
                        Position = Holder169.IndexOf(FileText, StringTable.GetString(408315)) - Constants.GetInt(30360)

                        If Position <= Constants.GetInt(30364) Then
                            Exit Do
                        End If

                        ' The piece before the separator becomes one item. It is added only if its
                        ' comparison with the empty string differs from the constant, and only
                        ' then is FileText cut down by Holder171.Left for the next pass.
                        TidalTrackLine1 = Holder160.Substring(FileText, Constants.GetInt(30368), Position - Constants.GetInt(30372))

                        If Holder135.Compare(TidalTrackLine1, "", Constants.GetInt(30376) <> 0) <> Constants.GetInt(30380) Then
                            Holder325.AddItem(ResultTableArray, TidalTrackLine1)
                            FileText = Holder171.Left(FileText, Position + Constants.GetInt(30384))
                        End If

                    Loop

                Else

                    Holder325.AddItem(ResultTableArray, FileText)

                End If

                Bitmap = Nothing

                ConvertHREncoderFlacPath = ""
                ConvertArgument = ""
                ' Default row type. The PictureLink block replaces it for each result that reaches
                ' it.
                EntryType = StringTable.GetString(397805)
                NumOfConvertFiles = Constants.GetInt(30388)
                AlbumTableArray = Holder279.CreateList()
                ' Row index passed to ArtistInfoWriter.WriteRow for every row. This method does
                ' not change it.
                TidalStringArrayIndex = Constants.GetInt(30392)
                AlbumName = ""

                ' The client's current filter text is taken once per attempt. Every candidate's
                ' artist is checked against it in the first loop.
                ArtistNameSearchSting = SingletonHolder0163.AsString(Sentinels.AppContext.ContextFactory.GetClient().GetFilterText())

                ArtistName = ""
                FullTrackFileNameWithPath = ""

                ' Set in the exact-name branch, but no later code here reads it.
                DoNotSearchAlternative = Constants.GetInt(30396) <> 0

                CoverArt = ""
                AlbumLibItem = ""
                ResultTableItem = ""
                TealFileName = ""

                SearchResults = Holder279.CreateList()

                AutoSearchText = ""

                ' First pass: reuses FileText as the loop variable and keeps only the items whose
                ' name and artist pass the checks. Survivors are added unchanged to SearchResults.
                For Each FileText In ResultTableArray

                    ' The following Ask call gets only Me and an empty text argument, so the
                    ' current item is made available only by copying it into this field first.
                    TidalString = FileText

                    ResultTableItem = NullSlot.Ask(Me, StringTable.GetString(399622), TidalCollectionNumber, Position, Constants.GetInt(30400), Constants.GetInt(30404), "", Constants.GetInt(30408))

                    ' The name checks apply only to the SearchFileContent source. Items from a
                    ' LogFolderName lookup skip them.
                    If Holder135.Compare(LogFolderName, "", Constants.GetInt(30412) <> 0) = Constants.GetInt(30416) Then

                        ' Without the marker, the item's name, lower-cased, must compare equal to
                        ' the lower-cased search name or the item is skipped. With the marker, any
                        ' name is accepted.
                        If Not TrackMarkerFound Then
                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(30420) <> 0, Holder357.Concat(StringTable.GetString(408324), ResultTableItem), Constants.GetInt(30424) <> 0, Constants.GetInt(30428) <> 0)
                            If Holder135.Compare(Holder166.ToLower(ResultTableItem), Holder166.ToLower(TrackSearchName), Constants.GetInt(30432) <> 0) <> Constants.GetInt(30436) Then
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(30440) <> 0, Holder357.Concat(StringTable.GetString(408411), ResultTableItem), Constants.GetInt(30444) <> 0, Constants.GetInt(30448) <> 0)
                                Continue For

                            End If
                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(30452) <> 0, Holder357.Concat(StringTable.GetString(408474), ResultTableItem), Constants.GetInt(30456) <> 0, Constants.GetInt(30460) <> 0)
                            DoNotSearchAlternative = Constants.GetInt(30464) <> 0

                        Else

                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(30468) <> 0, Holder357.Concat(StringTable.GetString(408529), ResultTableItem), Constants.GetInt(30472) <> 0, Constants.GetInt(30476) <> 0)
                            DoNotSearchAlternative = Constants.GetInt(30480) <> 0

                        End If
                    End If

                    ' Names longer than the length constant are cut by Holder160.Substring before
                    ' cleaning. This keeps the text passed to NeutralEmblem.Clean and shown in
                    ' logs within that length.
                    If Holder168.GetLength(ResultTableItem) > Constants.GetInt(30484) Then
                        ResultTableItem = Holder160.Substring(ResultTableItem, Constants.GetInt(30488), Constants.GetInt(30492))
                    End If

                    ResultTableItem = NeutralEmblem.Clean(Me, ResultTableItem, Constants.GetInt(30496) <> 0, Constants.GetInt(30500) <> 0, Constants.GetInt(30504) <> 0)

                    ' The artist read here is used only for the filter test below. The second loop
                    ' reads the artist again from TrackDetails.
                    ArtistName = NullSlot.Ask(Me, StringTable.GetString(399521), TidalCollectionNumber, Position, Constants.GetInt(30508), Constants.GetInt(30512), "", Constants.GetInt(30516))

                    ArtistName = NeutralEmblem.Clean(Me, ArtistName, Constants.GetInt(30520) <> 0, Constants.GetInt(30524) <> 0, Constants.GetInt(30528) <> 0)

                    ' The artist filter applies only when the filter text differs from the empty
                    ' string.
                    If Holder135.Compare(ArtistNameSearchSting, "", Constants.GetInt(30532) <> 0) <> Constants.GetInt(30536) Then

                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(30540) <> 0, Holder357.Concat(StringTable.GetString(408628), ArtistNameSearchSting), Constants.GetInt(30544) <> 0, Constants.GetInt(30548) <> 0)

                        ' The filter is tested for the same marker entry used on the track name.
                        ' With the marker, the artist only has to contain the rest of the filter,
                        ' with both sides lower-cased. Without it, the lower-cased artist must
                        ' compare equal to the lower-cased filter.
                        If SingletonHolder0183.Contains(ArtistNameSearchSting, StringTable.GetString(3650)) Then

                            Dim ArtistFilterText As String = Holder219.Replace(ArtistNameSearchSting, StringTable.GetString(3650), "")

                            If Not SingletonHolder0183.Contains(Holder166.ToLower(ArtistName), Holder166.ToLower(ArtistFilterText)) Then
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(30552) <> 0, Holder223.Format(StringTable.GetString(408711), ResultTableItem, StringTable.GetString(408863), ArtistName), Constants.GetInt(30556) <> 0, Constants.GetInt(30560) <> 0)
                                Continue For
                            End If

                        ElseIf Holder135.Compare(Holder166.ToLower(ArtistName), Holder166.ToLower(ArtistNameSearchSting), Constants.GetInt(30564) <> 0) <> Constants.GetInt(30568) Then

                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(30572) <> 0, Holder223.Format(StringTable.GetString(408886), ResultTableItem, StringTable.GetString(408863), ArtistName), Constants.GetInt(30576) <> 0, Constants.GetInt(30580) <> 0)
                            Continue For

                        End If

                    End If

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30584) <> 0, Holder223.Format(StringTable.GetString(409038), ResultTableItem, StringTable.GetString(408863), ArtistName), Constants.GetInt(30588) <> 0, Constants.GetInt(30592) <> 0)

                    ' FileText is the loop variable here, so the whole item, not the shortened
                    ' name, goes into SearchResults.
                    Holder325.AddItem(SearchResults, FileText)

                Next

                ' Counted once before the second pass. Each result whose PictureLink is non-empty
                ' checks this count to decide whether to clear the temp folder.
                NumberOfHits = SingletonHolder1123.Count(SearchResults)

                ' Second pass: the control variable is the public TidalString field, so each
                ' result is exposed on the instance while it is handled.
                For Each TidalString In SearchResults

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30596) <> 0, StringTable.GetString(409109), Constants.GetInt(30600) <> 0, Constants.GetInt(30604) <> 0)

                    CoverArt = NullSlot.Ask(Me, StringTable.GetString(399394), TidalCollectionNumber, Position, Constants.GetInt(30608), Constants.GetInt(30612), "", Constants.GetInt(30616))

                    ' The track name is cut to a fixed length with Holder171.Left, and that
                    ' shortened name drives the filter, session lookup, folder and tag names.
                    Dim TidalTrackName As String = Holder171.Left(NullSlot.Ask(Me, StringTable.GetString(409200), TidalCollectionNumber, Position, Constants.GetInt(30620), Constants.GetInt(30624), "", Constants.GetInt(30628)), Constants.GetInt(30632))

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30636) <> 0, Holder357.Concat(StringTable.GetString(409211), TidalTrackName), Constants.GetInt(30640) <> 0, Constants.GetInt(30644) <> 0)

                    Dim TrackDetails As String
                    Dim Log1 As String
                    Dim AlbumPath As String
                    Dim TrackPath As String
                    Dim MQAQualityLine As String
                    Dim AlbumFolder As String
                    Dim TidalDirNameNew As String
                    ' Starts from a constant and is set when SingletonHolder013.TryFilter accepts
                    ' a non-empty track name. It decides which row type strings are used later.
                    Dim FilterMatched As Boolean = Constants.GetInt(30648) <> 0
                    Dim TypePrefix As String
                    Dim VolumeCountText As String
                    Dim PictureLink As String
                    Dim TidalServer As String
                    Dim AlbumVersion As String
                    Dim Log2 As String
                    Dim NumberOfVolumes As Integer
                    Dim TidalPathLocal As String
                    Dim FolderPrefix As String
                    Dim VolumeNumber As Integer
                    Dim PathParts As String()

                    If Not PatternMatcher.IsEmpty(TidalTrackName) Then
                        If SingletonHolder013.TryFilter(Me, TidalTrackName, Constants.GetInt(30652) <> 0, Constants.GetInt(30656) <> 0, "") Then
                            FilterMatched = Constants.GetInt(30660) <> 0
                        End If
                    End If

                    ' TrackDetails supplies the text from which the artist, volume count and album
                    ' version are read, instead of the current item.
                    TrackDetails = Sentinel418.FindSession(Me, TidalTrackName)

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30664) <> 0, Holder357.Concat(StringTable.GetString(409232), TrackDetails), Constants.GetInt(30668) <> 0, Constants.GetInt(30672) <> 0)

                    ' This replaces the artist from the first loop with the one read from
                    ' TrackDetails. It is then cleaned and used in all paths built below.
                    ArtistName = NullSlot.Ask(Me, StringTable.GetString(399521), Constants.GetInt(30676), Constants.GetInt(30680), Constants.GetInt(30684), Constants.GetInt(30688), TrackDetails, Constants.GetInt(30692))

                    VolumeCountText = NullSlot.Ask(Me, StringTable.GetString(400947), TidalCollectionNumber, Position, Constants.GetInt(30696), Constants.GetInt(30700), TrackDetails, Constants.GetInt(30704))

                    ArtistName = NeutralEmblem.Clean(Me, ArtistName, Constants.GetInt(30708) <> 0, Constants.GetInt(30712) <> 0, Constants.GetInt(30716) <> 0)

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30720) <> 0, Holder223.Format(StringTable.GetString(409261), ArtistName, StringTable.GetString(409346), CoverArt), Constants.GetInt(30724) <> 0, Constants.GetInt(30728) <> 0)

                    ' If the leading characters of TidalString do not match this entry, the field
                    ' is cut with Holder171.Left. The album name below is read from the cut value.
                    If Holder135.Compare(Holder160.Substring(TidalString, Constants.GetInt(30732), Constants.GetInt(30736)), StringTable.GetString(405676), Constants.GetInt(30740) <> 0) <> Constants.GetInt(30744) Then
                        TidalString = Holder171.Left(TidalString, Constants.GetInt(30748))
                    End If

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30752) <> 0, Holder357.Concat(StringTable.GetString(409367), TidalString), Constants.GetInt(30756) <> 0, Constants.GetInt(30760) <> 0)

                    ' With a LogFolderName, the album library item is read from FileText. After
                    ' the first loop FileText holds what that loop left, not the current result.
                    ' The value is then cut by Holder171.Left.
                    If Holder135.Compare(LogFolderName, "", Constants.GetInt(30764) <> 0) = Constants.GetInt(30768) Then
                        AlbumLibItem = NullSlot.Ask(Me, StringTable.GetString(399617), TidalCollectionNumber, Position, Constants.GetInt(30772), Constants.GetInt(30776), "", Constants.GetInt(30780))
                    Else
                        AlbumLibItem = NullSlot.Ask(Me, StringTable.GetString(399617), TidalCollectionNumber, Position, Constants.GetInt(30784), Constants.GetInt(30788), FileText, Constants.GetInt(30792))
                        AlbumLibItem = Holder171.Left(AlbumLibItem, Constants.GetInt(30796))
                    End If

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30800) <> 0, Holder357.Concat(StringTable.GetString(409438), AlbumLibItem), Constants.GetInt(30804) <> 0, Constants.GetInt(30808) <> 0)

                    ' A non-empty AlbumLibItem that begins with this entry is cut by
                    ' Holder171.Left. The cut value goes into the tag file, the folder name and
                    ' the cover notice.
                    If Holder135.Compare(AlbumLibItem, "", Constants.GetInt(30812) <> 0) <> Constants.GetInt(30816) Then
                        If Holder135.Compare(Holder160.Substring(AlbumLibItem, Constants.GetInt(30820), Constants.GetInt(30824)), StringTable.GetString(61863), Constants.GetInt(30828) <> 0) = Constants.GetInt(30832) Then
                            AlbumLibItem = Holder171.Left(AlbumLibItem, Constants.GetInt(30836))
                        End If
                    End If

                    ' An empty AlbumLibItem raises a message only. Processing continues with the
                    ' empty value.
                    If Holder135.Compare(AlbumLibItem, "", Constants.GetInt(30840) <> 0) = Constants.GetInt(30844) Then
                        ReturnValue = RegistryEntry345.ShowMessage(StringTable.GetString(409499))
                    End If

                    ResultTableItem = NullSlot.Ask(Me, StringTable.GetString(399622), TidalCollectionNumber, Position, Constants.GetInt(30848), Constants.GetInt(30852), "", Constants.GetInt(30856))

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30860) <> 0, Holder357.Concat(StringTable.GetString(409566), ResultTableItem), Constants.GetInt(30864) <> 0, Constants.GetInt(30868) <> 0)

                    ' Entries 1411 and 61840 are replaced by other entries in the name. The same
                    ' two entries are later inserted between the parts of AlbumPath and TrackPath.
                    If SingletonHolder0183.Contains(ResultTableItem, StringTable.GetString(1411)) Then
                        ResultTableItem = Holder219.Replace(ResultTableItem, StringTable.GetString(1411), StringTable.GetString(399718))
                    End If

                    If SingletonHolder0183.Contains(ResultTableItem, StringTable.GetString(61840)) Then
                        ResultTableItem = Holder219.Replace(ResultTableItem, StringTable.GetString(61840), StringTable.GetString(399721))
                    End If

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30872) <> 0, Holder357.Concat(StringTable.GetString(409649), ResultTableItem), Constants.GetInt(30876) <> 0, Constants.GetInt(30880) <> 0)

                    ' The album name takes two reads: first from the start of TidalString cut to
                    ' TidalCollectionNumber characters, then a second key applied to that result.
                    ' It gets the same two replacements as the item name.
                    AlbumName = NullSlot.Ask(Me, StringTable.GetString(409200), TidalCollectionNumber, Position, Constants.GetInt(30884), Constants.GetInt(30888), Holder171.Left(TidalString, TidalCollectionNumber), Constants.GetInt(30892))
                    AlbumName = NullSlot.Ask(Me, StringTable.GetString(399622), TidalCollectionNumber, Position, Constants.GetInt(30896), Constants.GetInt(30900), AlbumName, Constants.GetInt(30904))

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30908) <> 0, Holder357.Concat(StringTable.GetString(409732), AlbumName), Constants.GetInt(30912) <> 0, Constants.GetInt(30916) <> 0)

                    If SingletonHolder0183.Contains(AlbumName, StringTable.GetString(1411)) Then
                        AlbumName = Holder219.Replace(AlbumName, StringTable.GetString(1411), StringTable.GetString(399718))
                    End If

                    If SingletonHolder0183.Contains(AlbumName, StringTable.GetString(61840)) Then
                        AlbumName = Holder219.Replace(AlbumName, StringTable.GetString(61840), StringTable.GetString(399721))
                    End If

                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(30920) <> 0, Holder357.Concat(StringTable.GetString(409815), AlbumName), Constants.GetInt(30924) <> 0, Constants.GetInt(30928) <> 0)

                    ' The first branch is empty. When the album name's comparison with the empty
                    ' string yields the constant, the result produces no folders, files or rows.
                    If Holder135.Compare(AlbumName, "", Constants.GetInt(30932) <> 0) = Constants.GetInt(30936) Then

                    Else

                        FolderPrefix = PaleBeacon.GetPrefix(Me)

                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(30940) <> 0, Holder357.Concat(StringTable.GetString(409898), FolderPrefix), Constants.GetInt(30944) <> 0, Constants.GetInt(30948) <> 0)

                        ' A non-empty version is joined between two entries before becoming the
                        ' last path part. An empty version adds nothing.
                        AlbumVersion = NullSlot.Ask(Me, StringTable.GetString(400503), TidalCollectionNumber, Position, Constants.GetInt(30952), Constants.GetInt(30956), TrackDetails, Constants.GetInt(30960))

                        If Holder135.Compare(AlbumVersion, "", Constants.GetInt(30964) <> 0) <> Constants.GetInt(30968) Then
                            AlbumVersion = SingletonHolder4002.Join(StringTable.GetString(400536), AlbumVersion, StringTable.GetString(8204))
                        End If

                        ' The path is artist, separator entry, folder prefix, album and version,
                        ' placed by constant indexes and then joined and cleaned. AlbumPath serves
                        ' only the cover-art existence check.
                        PathParts = New String(Constants.GetInt(30972) - 1) {}
                        PathParts(Constants.GetInt(30976)) = ArtistName
                        PathParts(Constants.GetInt(30980)) = StringTable.GetString(1411)
                        PathParts(Constants.GetInt(30984)) = FolderPrefix
                        PathParts(Constants.GetInt(30988)) = AlbumName
                        PathParts(Constants.GetInt(30992)) = AlbumVersion

                        AlbumPath = NeutralEmblem.Clean(Me, Holder061.JoinArray(PathParts), Constants.GetInt(30996) <> 0, Constants.GetInt(31000) <> 0, Constants.GetInt(31004) <> 0)

                        ' In cover-art mode, a result whose album path does not yet exist under
                        ' TidalPath is skipped. This mode only acts on existing folders.
                        If FromGetCoverart Then

                            If Not RegistryEntry354.FileExists(Holder357.Concat(TidalPath, AlbumPath)) Then
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(31008) <> 0, Holder357.Concat(StringTable.GetString(409963), AlbumPath), Constants.GetInt(31012) <> 0, Constants.GetInt(31016) <> 0)
                                Continue For
                            End If

                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(31020) <> 0, Holder357.Concat(StringTable.GetString(410165), AlbumPath), Constants.GetInt(31024) <> 0, Constants.GetInt(31028) <> 0)
                        End If

                        ' A track name containing this entry is cut by Holder171.Left before it is
                        ' used in the track path, tag file and folder names.
                        If SingletonHolder0183.Contains(TidalTrackName, StringTable.GetString(398882)) Then
                            TidalTrackName = Holder171.Left(TidalTrackName, Constants.GetInt(31032))
                        End If

                        ' The volume count is the measured size of the read value, rounded and
                        ' converted with CInt. For example, a measured 2.4 would give 2. Only the
                        ' per-volume branch uses it.
                        NumberOfVolumes = CInt(Holder184.Round(SingletonHolder0243.MeasureSize(NullSlot.Ask(Me, StringTable.GetString(410256), TidalCollectionNumber, Position, Constants.GetInt(31036), Constants.GetInt(31040), "", Constants.GetInt(31044)))))

                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(31048) <> 0, Holder357.Concat(StringTable.GetString(410281), Holder415.ToText(NumberOfVolumes)), Constants.GetInt(31052) <> 0, Constants.GetInt(31056) <> 0)
                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(31060) <> 0, Holder357.Concat(StringTable.GetString(410396), FolderPrefix), Constants.GetInt(31064) <> 0, Constants.GetInt(31068) <> 0)

                        ' TrackPath extends the album layout with the item name, placing the
                        ' separator entries between artist, prefix, album and item. It is checked
                        ' for existence in cover-art mode and is the base of the single-folder
                        ' path.
                        PathParts = New String(Constants.GetInt(31072) - 1) {}
                        PathParts(Constants.GetInt(31076)) = ArtistName
                        PathParts(Constants.GetInt(31080)) = StringTable.GetString(61840)
                        PathParts(Constants.GetInt(31084)) = FolderPrefix
                        PathParts(Constants.GetInt(31088)) = AlbumName
                        PathParts(Constants.GetInt(31092)) = StringTable.GetString(1411)
                        PathParts(Constants.GetInt(31096)) = ResultTableItem

                        TrackPath = NeutralEmblem.Clean(Me, Holder061.JoinArray(PathParts), Constants.GetInt(31100) <> 0, Constants.GetInt(31104) <> 0, Constants.GetInt(31108) <> 0)

                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(31112) <> 0, Holder357.Concat(StringTable.GetString(410465), TrackPath), Constants.GetInt(31116) <> 0, Constants.GetInt(31120) <> 0)

                        If FromGetCoverart Then

                            If Not RegistryEntry354.FileExists(Holder357.Concat(TidalPath, TrackPath)) Then
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(31124) <> 0, Holder357.Concat(StringTable.GetString(409963), TrackPath), Constants.GetInt(31128) <> 0, Constants.GetInt(31132) <> 0)
                                Continue For
                            End If

                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(31136) <> 0, Holder357.Concat(StringTable.GetString(410165), TrackPath), Constants.GetInt(31140) <> 0, Constants.GetInt(31144) <> 0)
                        End If

                        ' PictureLink decides further down whether a row is written at all. An
                        ' empty link means no row and no temp-folder cleanup for this result.
                        PictureLink = NullSlot.Ask(Me, StringTable.GetString(401296), TidalCollectionNumber, Position, Constants.GetInt(31148), Constants.GetInt(31152), "", Constants.GetInt(31156))
                        Log1 = NullSlot.Ask(Me, StringTable.GetString(401328), TidalCollectionNumber, Position, Constants.GetInt(31160), Constants.GetInt(31164), "", Constants.GetInt(31168))
                        Log2 = NullSlot.Ask(Me, StringTable.GetString(401357), TidalCollectionNumber, Position, Constants.GetInt(31172), Constants.GetInt(31176), "", Constants.GetInt(31180))
                        TidalServer = NullSlot.Ask(Me, StringTable.GetString(401380), TidalCollectionNumber, Position, Constants.GetInt(31184), Constants.GetInt(31188), "", Constants.GetInt(31192))

                        TypePrefix = ""

                        ' The MQA line read for the result both filters it and chooses TypePrefix.
                        ' TypePrefix stays empty unless the line matches MQAQuality and the no-MQA
                        ' option is not set.
                        MQAQualityLine = NullSlot.Ask(Me, StringTable.GetString(400541), TidalCollectionNumber, Position, Constants.GetInt(31196), Constants.GetInt(31200), "", Constants.GetInt(31204))

                        If Holder135.Compare(MQAQualityLine, MQAQuality, Constants.GetInt(31208) <> 0) = Constants.GetInt(31212) Then

                            If Holder229.IsOptionSet(SelectMQANoMQA) Then
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(31216) <> 0, StringTable.GetString(410570), Constants.GetInt(31220) <> 0, Constants.GetInt(31224) <> 0)
                                Continue For
                            End If
                            TypePrefix = StringTable.GetString(394302)

                        ElseIf Holder229.IsOptionSet(SelectMQAMQAOnly) Then

                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(31228) <> 0, StringTable.GetString(410724), Constants.GetInt(31232) <> 0, Constants.GetInt(31236) <> 0)
                            Continue For

                        End If

                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(31240) <> 0, Holder357.Concat(StringTable.GetString(410874), TrackPath), Constants.GetInt(31244) <> 0, Constants.GetInt(31248) <> 0)

                        ' Starts from the field for each result. The per-volume branch replaces it
                        ' with formatted paths, and the single-folder branch leaves it as is.
                        TidalPathLocal = TidalPath

                        AlbumFolder = ""
                        TidalDirNameNew = ""

                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(31252) <> 0, Holder357.Concat(StringTable.GetString(410965), VolumeCountText), Constants.GetInt(31256) <> 0, Constants.GetInt(31260) <> 0)

                        ' A parsed volume count at or below the constant gives one folder under
                        ' TidalPath plus TrackPath. A larger count goes to the per-volume branch.
                        If SingletonHolder396.Parse(VolumeCountText) <= Constants.GetDouble(31264) Then

                            If Holder135.Compare(LogFolderName, "", Constants.GetInt(31272) <> 0) = Constants.GetInt(31276) Then
                                ' The folder name uses the track name when the comparison on
                                ' LogFolderName yields the constant, and the album library item
                                ' otherwise. TypePrefix is applied either way.
                                AlbumFolder = QuietFlag.BuildPath(Sentinels.AppContext.ContextFactory.GetClient(), Holder357.Concat(TidalPath, TrackPath), Constants.GetInt(31280) <> 0, Holder357.Concat(StringTable.GetString(411044), BareTag.BuildName(Me, TidalTrackName, TypePrefix)))
                            Else
                                AlbumFolder = QuietFlag.BuildPath(Sentinels.AppContext.ContextFactory.GetClient(), Holder357.Concat(TidalPath, TrackPath), Constants.GetInt(31284) <> 0, Holder357.Concat(StringTable.GetString(411044), BareTag.BuildName(Me, AlbumLibItem, TypePrefix)))
                            End If

                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(31288) <> 0, Holder357.Concat(StringTable.GetString(411059), AlbumFolder), Constants.GetInt(31292) <> 0, Constants.GetInt(31296) <> 0)

                            TidalDirNameNew = AlbumFolder

                            ' If QuietFlag.BuildPath yields a value matching the empty-string
                            ' comparison, an error dialog is shown and the whole call ends,
                            ' leaving any remaining results unprocessed.
                            If Holder135.Compare(AlbumFolder, "", Constants.GetInt(31300) <> 0) = Constants.GetInt(31304) Then
                                ReturnValue = SingletonHolder1603.ShowError(StringTable.GetString(401727), StringTable.GetString(402067), CType(Constants.GetInt(31308), MessageBoxButtons), CType(Constants.GetInt(31312), MessageBoxIcon))
                                Return Constants.GetInt(31316) <> 0
                            End If

                            ' FolderCreated records whether this call made the folder. That choice
                            ' later selects the plain row or the cover-art row.
                            If Not RegistryEntry354.FileExists(AlbumFolder) Then
                                FolderCreated = Constants.GetInt(31320) <> 0
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(31324) <> 0, Holder357.Concat(StringTable.GetString(411086), AlbumFolder), Constants.GetInt(31328) <> 0, Constants.GetInt(31332) <> 0)
                                RegistryEntry294.CreateDirectoryInfo(AlbumFolder)
                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(31336) <> 0, Holder357.Concat(StringTable.GetString(411209), AlbumFolder), Constants.GetInt(31340) <> 0, Constants.GetInt(31344) <> 0)
                            Else
                                FolderCreated = Constants.GetInt(31348) <> 0
                            End If

                        Else

                            ' Start and end are both NumberOfVolumes, so with a nonzero step the
                            ' body runs once, for that single volume number.
                            For VolumeNumber = NumberOfVolumes To NumberOfVolumes Step Constants.GetInt(31460)

                                ' TidalPath is used as the format pattern. Its arguments are the
                                ' cleaned artist-album text, an entry, and the volume number
                                ' expanded by RegistryEntry414.Repeat with a constant count and
                                ' character.
                                TidalPathLocal = Holder223.Format(TidalPath, NeutralEmblem.Clean(Me, SingletonHolder4002.Join(ArtistName, StringTable.GetString(61840), AlbumName), Constants.GetInt(31352) <> 0, Constants.GetInt(31356) <> 0, Constants.GetInt(31360) <> 0), StringTable.GetString(402663), RegistryEntry414.Repeat(Holder164.Box(VolumeNumber), Constants.GetInt(31364), ChrW(Constants.GetInt(31368))))

                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(31372) <> 0, Holder357.Concat(StringTable.GetString(411330), TidalPathLocal), Constants.GetInt(31376) <> 0, Constants.GetInt(31380) <> 0)

                                ' The cover and row path comes from the resolved settings path
                                ' joined with the volume path, plus the built track folder name.
                                TidalDirNameNew = Holder357.Concat(Holder192.Resolve(Holder323.ResolvePath(Sentinels.AppContext.Settings), TidalPathLocal), BareTag.BuildName(Me, TidalTrackName, TypePrefix))

                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(31384) <> 0, Holder357.Concat(StringTable.GetString(411363), TidalDirNameNew), Constants.GetInt(31388) <> 0, Constants.GetInt(31392) <> 0)

                                ' The folder is formatted from the volume path with the item name
                                ' and folder name. TidalPathLocal then takes this value, so the
                                ' first formatted path is not used further.
                                AlbumFolder = Holder223.Format(TidalPathLocal, StringTable.GetString(411404), ResultTableItem, BareTag.BuildName(Me, TidalTrackName, TypePrefix))
                                TidalPathLocal = AlbumFolder

                                Sentinel060.Log(Me, LogFileName, Constants.GetInt(31396) <> 0, Holder357.Concat(StringTable.GetString(411427), TidalPathLocal), Constants.GetInt(31400) <> 0, Constants.GetInt(31404) <> 0)

                                ' As in the single-folder branch, an empty result ends the whole
                                ' call after the error dialog.
                                If Holder135.Compare(AlbumFolder, "", Constants.GetInt(31408) <> 0) = Constants.GetInt(31412) Then
                                    ReturnValue = SingletonHolder1603.ShowError(StringTable.GetString(402670), StringTable.GetString(402067), CType(Constants.GetInt(31416), MessageBoxButtons), CType(Constants.GetInt(31420), MessageBoxIcon))
                                    Return Constants.GetInt(31424) <> 0
                                End If

                                If Not RegistryEntry354.FileExists(AlbumFolder) Then
                                    FolderCreated = Constants.GetInt(31428) <> 0
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(31432) <> 0, Holder357.Concat(StringTable.GetString(411086), AlbumFolder), Constants.GetInt(31436) <> 0, Constants.GetInt(31440) <> 0)
                                    RegistryEntry294.CreateDirectoryInfo(AlbumFolder)
                                    Sentinel060.Log(Me, LogFileName, Constants.GetInt(31444) <> 0, Holder357.Concat(StringTable.GetString(411209), AlbumFolder), Constants.GetInt(31448) <> 0, Constants.GetInt(31452) <> 0)
                                Else
                                    FolderCreated = Constants.GetInt(31456) <> 0
                                End If

                            Next

                        End If

                        TagFileName = ""

                        ' The tag file name depends on the mode: regular searches and cover-art
                        ' calls each check their own marker file in AlbumFolder. If that marker
                        ' exists, TagFileName stays empty and nothing is written.
                        If Not FromGetCoverart Then
                            If Not Holder379.Exists(Holder357.Concat(AlbumFolder, StringTable.GetString(403101))) Then
                                TagFileName = StringTable.GetString(403010)
                            End If
                        ElseIf Not Holder379.Exists(Holder357.Concat(AlbumFolder, StringTable.GetString(403140))) Then
                            TagFileName = StringTable.GetString(403179)
                        End If

                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(31464) <> 0, Holder357.Concat(StringTable.GetString(411460), AlbumFolder), Constants.GetInt(31468) <> 0, Constants.GetInt(31472) <> 0)

                        ' The tag file is written only if it does not already exist. It holds the
                        ' track name and the album library item, and the writer is closed before
                        ' the cover is saved to TidalDirNameNew.
                        If Holder135.Compare(TagFileName, "", Constants.GetInt(31476) <> 0) <> Constants.GetInt(31480) Then
                            If Not Holder379.Exists(SingletonHolder4002.Join(AlbumFolder, StringTable.GetString(1411), TagFileName)) Then
                                StreamWriter = SingletonHolder068.CreateWriter(Holder323.ResolvePath(Sentinels.AppContext.Settings), SingletonHolder4002.Join(AlbumFolder, StringTable.GetString(1411), TagFileName), Constants.GetInt(31484) <> 0)
                                Holder274.WriteTag(StreamWriter, TidalTrackName)
                                Holder274.WriteTag(StreamWriter, AlbumLibItem)
                                Holder273.CloseWriter(StreamWriter)
                                RegistryEntry234.SaveCover(Me, TidalDirNameNew, CoverArt)
                            End If
                        End If

                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(31488) <> 0, Holder357.Concat(StringTable.GetString(411579), AlbumFolder), Constants.GetInt(31492) <> 0, Constants.GetInt(31496) <> 0)

                        If Holder135.Compare(PictureLink, "", Constants.GetInt(31500) <> 0) <> Constants.GetInt(31504) Then

                            ' An entry in the link is replaced by another, and with a
                            ' LogFolderName a further entry is removed, before the link is
                            ' formatted into ConvertArgument.
                            PictureLink = Holder219.Replace(PictureLink, StringTable.GetString(3653), StringTable.GetString(391082))

                            If Holder135.Compare(LogFolderName, "", Constants.GetInt(31508) <> 0) <> Constants.GetInt(31512) Then
                                PictureLink = Holder219.Replace(PictureLink, StringTable.GetString(411678), "")
                            End If

                            ' The row type depends on FilterMatched. The cover-art branch below
                            ' picks from a different pair of strings and rebuilds ConvertArgument.
                            If Not FilterMatched Then
                                EntryType = StringTable.GetString(403660)
                            Else
                                EntryType = StringTable.GetString(407726)
                            End If

                            ConvertArgument = Holder223.Format(StringTable.GetString(403683), PictureLink, StringTable.GetString(391082), EntryType)

                            Sentinel060.Log(Me, LogFileName, Constants.GetInt(31516) <> 0, Holder357.Concat(StringTable.GetString(411683), PictureLink), Constants.GetInt(31520) <> 0, Constants.GetInt(31524) <> 0)

                            ' There are three row variants. A newly created folder gets a plain
                            ' row. An existing folder in cover-art mode gets a row with an extra
                            ' argument and a Sentinel126.NotifyCover call. An existing folder
                            ' otherwise gets the plain row.
                            If FolderCreated Then
                                ArtistInfoWriter.WriteRow(Me, TidalStringArrayIndex, EntryType, CountryCode, StringTable.GetString(403861), ConvertArgument, Holder357.Concat(TidalDirNameNew, StringTable.GetString(1411)), AlbumTableArray, "", MQAQualityLine, "")
                            ElseIf FromGetCoverart Then

                                If FilterMatched Then
                                    EntryType = StringTable.GetString(403866)
                                Else
                                    EntryType = StringTable.GetString(407848)
                                End If

                                ConvertArgument = Holder223.Format(StringTable.GetString(403683), PictureLink, StringTable.GetString(391082), EntryType)

                                ArtistInfoWriter.WriteRow(Me, TidalStringArrayIndex, EntryType, CountryCode, StringTable.GetString(403861), ConvertArgument, Holder357.Concat(TidalDirNameNew, StringTable.GetString(1411)), AlbumTableArray, StringTable.GetString(403889), MQAQualityLine, "")

                                Sentinel126.NotifyCover(Me, AlbumLibItem, AlbumFolder)
                            Else
                                ArtistInfoWriter.WriteRow(Me, TidalStringArrayIndex, EntryType, CountryCode, StringTable.GetString(403861), ConvertArgument, Holder357.Concat(TidalDirNameNew, StringTable.GetString(1411)), AlbumTableArray, "", MQAQualityLine, "")
                            End If

                            ' When the hit count passes the constant, the client temp folder is
                            ' cleared twice with different flag values. This runs per result that
                            ' has a picture link, not once per call.
                            If NumberOfHits > Constants.GetInt(31528) Then
                                If SingletonHolder3502.Exists(Sentinels.AppContext.ContextFactory.GetClient().GetTempFolder()) Then
                                    Holder190.ClearFolder(Sentinels.AppContext.ContextFactory.GetClient().GetTempFolder(), Constants.GetInt(31532) <> 0)
                                    Holder190.ClearFolder(Sentinels.AppContext.ContextFactory.GetClient().GetTempFolder(), Constants.GetInt(31536) <> 0)
                                End If
                            End If

                        End If

                        Sentinel060.Log(Me, LogFileName, Constants.GetInt(31540) <> 0, Holder357.Concat(StringTable.GetString(403995), TrackPath), Constants.GetInt(31544) <> 0, Constants.GetInt(31548) <> 0)

                    End If

                Next

                ' Reached after every result has been handled. Results skipped with Continue For
                ' do not change this outcome.
                Return Constants.GetInt(31552) <> 0

            Catch ex As Exception

                ' The exception is written to the trace. Unless the counter has passed the limit,
                ' the Do loop runs the whole search again from the session check.
                System.Diagnostics.Trace.TraceError(ex.ToString())

                If Counter > Constants.GetInt(31556) Then
                    ' Stops retrying once the counter exceeds the limit.
                    Return Constants.GetInt(31560) <> 0
                End If

            End Try
        Loop

    End Function

End Class
