' Scans numbered pages for album entries, checks a text list of album numbers against another
' file, fetches cover art for one album and stamps downloaded images with quality badges. Page
' addresses come from RegistryEntry177.BuildAddress(TrackNumber), and fields are cut out of the
' page text by NullSlot.Ask. Results go to the class's LogFileName through Sentinel060.Log. The
' cover-art path reads and writes class state (SessionID, TidalString, CountryCode, MQAQuality)
' and hands its result to ArtistInfoWriter.WriteRow. The image helper downloads a file, lists its
' sanitized name in the caller's collection and, for names carrying a marker, draws overlays onto
' the picture and moves it back over the download. Every step size, limit, flag and text is looked
' up in Sentinels.Constants or StringTable, so behaviour changes live there and not here.
Imports System.IO
Imports Sentinels

Partial Public NotInheritable Class Tidal

#Region "Tidal get MQA Albums"

    ''' <summary>
    ''' Walks TrackNumber through page numbers, reading each page and logging album ID, title,
    ''' artist, quality and rate whenever the quality check passes and the ID differs from the last
    ''' one logged. Each pass takes one fixed step right after reading and, on parsed pages, may
    ''' take a second or third step depending on the AlbumID tests further down. The scan ends only
    ''' when TrackNumber is below LowestID or a second configured floor.
    ''' </summary>
    Sub GetMQAAlbums()

        Dim LoggedIn As Boolean = SingletonHolder254.IsLoggedIn(Me, Sentinels.Constants.GetInt(32980) <> 0)

        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32984) <> 0, StringTable.GetString(416508), Sentinels.Constants.GetInt(32988) <> 0, Sentinels.Constants.GetInt(32992) <> 0)

        Dim Counter As Long
        Dim AlbumID, ArtistName As String
        Dim TrackNumber, LowestID As Long
        Dim Remainder, AlbumTitle As String
        Dim AudioQuality As String = ""
        Dim Direction As String
        Dim EndPosition As Integer
        Dim Found, Cont As Boolean
        Dim LastAlbumID As Long
        Dim StartPosition As Integer
        Dim MQARate As String = ""

        ' Counters, positions, flags and IDs all start from configured constants rather than
        ' literals, so the starting page, the floor and the step sizes are changed in
        ' Sentinels.Constants, not in this method.
        AlbumID = ""
        Cont = (Sentinels.Constants.GetInt(32996) And &HFF) <> 0
        ' StartPosition is passed into the first NullSlot.Ask call on each parsed page and is then
        ' tested to decide whether artist and title are extracted; no statement in this method
        ' assigns it again after this line.
        StartPosition = Sentinels.Constants.GetInt(33000)
        EndPosition = Sentinels.Constants.GetInt(33004)
        TrackNumber = Sentinels.Constants.GetInt(33008)
        LowestID = Sentinels.Constants.GetInt(33012)
        ' LastAlbumID keeps the most recently logged ID across passes, so a run of pages that
        ' yield the same album writes only one log line.
        LastAlbumID = Sentinels.Constants.GetInt(33016)
        Remainder = ""
        ArtistName = ""
        AlbumTitle = ""
        Counter = Sentinels.Constants.GetInt(33020)
        Direction = StringTable.GetString(416533)
        Found = Sentinels.Constants.GetInt(33024) <> 0
        Dim PageText As String
        Dim LoopCount As Long = Sentinels.Constants.GetInt(33028)

        ' Logs the starting TrackNumber before the first bound check, so the log shows where the
        ' scan began even if it stops at once.
        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33032) <> 0, Holder357.Concat(StringTable.GetString(416536), NumberText.FromLong(TrackNumber)), Sentinels.Constants.GetInt(33036) <> 0, Sentinels.Constants.GetInt(33040) <> 0)

        LoopCount = Sentinels.Constants.GetInt(33044)
        ' The loop has no condition of its own. Its only exit is the Return inside the bound
        ' check, which runs at the start of every pass.
        Do
            LoopCount += Sentinels.Constants.GetInt(33048)

            ' Two floors apply: LowestID and a second constant, and falling below either stops the
            ' scan. VB's Or evaluates both sides, which costs nothing here because both are plain
            ' comparisons.
            If TrackNumber < LowestID Or TrackNumber < Sentinels.Constants.GetInt(33308) Then

                ' The final TrackNumber is logged before the message box, so the log records where
                ' the scan stopped even if the dialog is never answered.
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33312) <> 0, Holder357.Concat(StringTable.GetString(416689), NumberText.FromLong(TrackNumber)), Sentinels.Constants.GetInt(33316) <> 0, Sentinels.Constants.GetInt(33320) <> 0)
                Dim EndResult As MsgBoxResult = SingletonHolder3762.ShowVbMessage(StringTable.GetString(416708), CType(Sentinels.Constants.GetInt(33324), MsgBoxStyle), Nothing)
                Return

            End If

            ' The same address is built from the same TrackNumber for the browser, its refresh and
            ' ReadPage. TrackNumber must not change between these three calls, or the browser and
            ' the text read would refer to different pages.
            SingletonHolder432.SetAddress(SingletonHolder2103.GetBrowser(Sentinels.AppContext.ContextFactory.GetClient()), RegistryEntry177.BuildAddress(TrackNumber))
            SingletonHolder2343.Refresh(SingletonHolder2103.GetBrowser(Sentinels.AppContext.ContextFactory.GetClient()))
            PageText = SingletonHolder135.ReadPage(Me, RegistryEntry177.BuildAddress(TrackNumber), Sentinels.Constants.GetInt(33052) <> 0)
            ' TrackNumber is stepped immediately after reading. From here on in this pass, both
            ' the number logged and the number compared with MeasureSize(AlbumID) are already the
            ' next page's number, not that of the page whose text is in PageText.
            TrackNumber -= Sentinels.Constants.GetInt(33056)

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33060) <> 0, NumberText.FromLong(TrackNumber), Sentinels.Constants.GetInt(33064) <> 0, Sentinels.Constants.GetInt(33068) <> 0)

            ' A page holding the first marker is not parsed for fields at all. If it also holds
            ' the second marker (the one FindExistingTrack stops on when absent), TrackNumber
            ' takes an extra step. Otherwise the whole page text is shown to the user and the loop
            ' goes on with only the step already taken.
            If SingletonHolder0183.Contains(PageText, StringTable.GetString(416573)) Then

                If SingletonHolder0183.Contains(PageText, StringTable.GetString(416588)) Then
                    TrackNumber -= Sentinels.Constants.GetInt(33072)
                Else
                    ' The dialog result is not consulted, so whatever the user answers, the scan
                    ' continues with the next pass.
                    Dim Result As MsgBoxResult = SingletonHolder3762.ShowVbMessage(Holder357.Concat(PageText, StringTable.GetString(10655)), CType(Sentinels.Constants.GetInt(33076), MsgBoxStyle), StringTable.GetString(402429))
                End If

            Else
                ' The Ask result has a configured suffix appended before Holder171.Left trims it
                ' to a configured length. This way, an empty or short result still produces a
                ' string before the cut, and later parsing of AlbumID works on that string.
                AlbumID = Holder171.Left(Holder357.Concat(NullSlot.Ask(Me, StringTable.GetString(409200), StartPosition, EndPosition, Sentinels.Constants.GetInt(33080), Sentinels.Constants.GetInt(33084), PageText, Sentinels.Constants.GetInt(33088)), StringTable.GetString(416599)), Sentinels.Constants.GetInt(33092))
                ' AudioQuality and MQARate are each searched from their own configured positions
                ' in the full page text, independently of the StartPosition and EndPosition used
                ' for the album ID.
                AudioQuality = NullSlot.Ask(Me, StringTable.GetString(400541), Sentinels.Constants.GetInt(33096), Sentinels.Constants.GetInt(33100), Sentinels.Constants.GetInt(33104), Sentinels.Constants.GetInt(33108), PageText, Sentinels.Constants.GetInt(33112))
                MQARate = NullSlot.Ask(Me, StringTable.GetString(416612), Sentinels.Constants.GetInt(33116), Sentinels.Constants.GetInt(33120), Sentinels.Constants.GetInt(33124), Sentinels.Constants.GetInt(33128), PageText, Sentinels.Constants.GetInt(33132))

                ' Cleared on every parsed page so that, when the StartPosition test below fails,
                ' the log line carries empty artist and title rather than values left over from an
                ' earlier page.
                ArtistName = ""
                AlbumTitle = ""

                If StartPosition > Sentinels.Constants.GetInt(33136) Then
                    ' Artist is searched only in the text before StartPosition, while the title on
                    ' the next line is searched in the whole page, so the two fields can come from
                    ' different parts of the page.
                    Remainder = Holder171.Left(PageText, StartPosition)
                    ArtistName = NullSlot.Ask(Me, StringTable.GetString(399622), Sentinels.Constants.GetInt(33140), Sentinels.Constants.GetInt(33144), Sentinels.Constants.GetInt(33148), Sentinels.Constants.GetInt(33152), Remainder, Sentinels.Constants.GetInt(33156))
                    AlbumTitle = NullSlot.Ask(Me, StringTable.GetString(399521), Sentinels.Constants.GetInt(33160), Sentinels.Constants.GetInt(33164), Sentinels.Constants.GetInt(33168), Sentinels.Constants.GetInt(33172), PageText, Sentinels.Constants.GetInt(33176))
                End If

                ' Cont is reset on every parsed page and set to the other configured value only
                ' when AudioQuality compares equal to the configured quality string. This makes
                ' the quality match the gate for logging.
                Cont = (Sentinels.Constants.GetInt(33180) And &HFF) <> 0

                If Holder135.Compare(AudioQuality, StringTable.GetString(416643), Sentinels.Constants.GetInt(33184) <> 0) = Sentinels.Constants.GetInt(33188) Then
                    Cont = (Sentinels.Constants.GetInt(33192) And &HFF) <> 0
                End If

                If Cont Then
                    ' The log line is written only for an ID different from the previous logged
                    ' one. LastAlbumID is then updated from the same AlbumID text, so repeated
                    ' pages for one album are skipped until a different ID appears.
                    If SingletonHolder396.Parse(AlbumID) <> LastAlbumID Then
                        ' Slots are filled through configured indexes, so the order of fields in
                        ' the joined line follows those constants rather than the order of these
                        ' assignments. The array length must cover the largest index used.
                        Dim LogParts(Sentinels.Constants.GetInt(33200) - 1) As String
                        LogParts(Sentinels.Constants.GetInt(33204)) = AlbumID
                        LogParts(Sentinels.Constants.GetInt(33208)) = StringTable.GetString(398284)
                        LogParts(Sentinels.Constants.GetInt(33212)) = AlbumTitle
                        LogParts(Sentinels.Constants.GetInt(33216)) = StringTable.GetString(61840)
                        LogParts(Sentinels.Constants.GetInt(33220)) = ArtistName
                        LogParts(Sentinels.Constants.GetInt(33224)) = StringTable.GetString(398284)
                        LogParts(Sentinels.Constants.GetInt(33228)) = AudioQuality
                        LogParts(Sentinels.Constants.GetInt(33232)) = StringTable.GetString(398284)
                        LogParts(Sentinels.Constants.GetInt(33236)) = MQARate
                        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33196) <> 0, Holder061.JoinArray(LogParts), Sentinels.Constants.GetInt(33240) <> 0, Sentinels.Constants.GetInt(33244) <> 0)
                        LastAlbumID = SingletonHolder3172.ParseLong(AlbumID)
                    End If
                End If

                ' This test on the parsed AlbumID picks one of two paths: step TrackNumber on, or
                ' log the AlbumID and leave TrackNumber where it is for the next pass.
                If (If(SingletonHolder0883.ToDouble(CObj(If(SingletonHolder396.Parse(AlbumID) = Sentinels.Constants.GetDouble(33248), 1, 0) = Sentinels.Constants.GetInt(33256))) = Sentinels.Constants.GetDouble(33260), 1, 0) = Sentinels.Constants.GetInt(33268)) Then
                    ' When TrackNumber and MeasureSize(AlbumID) differ by more than the configured
                    ' margin in either direction, the pass steps once and restarts with Continue
                    ' Do.
                    If TrackNumber - SingletonHolder0243.MeasureSize(AlbumID) > Sentinels.Constants.GetDouble(33272) Or SingletonHolder0243.MeasureSize(AlbumID) - TrackNumber > Sentinels.Constants.GetDouble(33280) Then
                        ' Continue Do skips the step below, so on this path exactly one of the two
                        ' configured steps applies, on top of the step taken after reading the
                        ' page.
                        TrackNumber -= Sentinels.Constants.GetInt(33288)
                        Continue Do
                    End If
                    ' Reached when TrackNumber and MeasureSize(AlbumID) lie within the configured
                    ' margins of each other. Only this second configured step is applied before
                    ' the next pass.
                    TrackNumber -= Sentinels.Constants.GetInt(33292)
                Else
                    ' On this path TrackNumber keeps only the step taken after reading. The next
                    ' pass therefore reads the page that step points to, and the AlbumID found
                    ' here is logged for inspection.
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33296) <> 0, Holder357.Concat(StringTable.GetString(416656), AlbumID), Sentinels.Constants.GetInt(33300) <> 0, Sentinels.Constants.GetInt(33304) <> 0)
                End If

            End If

        Loop
    End Sub

    ''' <summary>
    ''' Reads a list file line by line, extracts an album number from each non-empty line and looks
    ''' it up in the quality file. Each number not found gets its own error dialog, and a final
    ''' message box shows how many lines were read.
    ''' </summary>
    Sub ViewMQAAlbums()
        Dim AlbumNumber As String = ""
        Dim Message As String
        Dim Reader As StreamReader
        Dim Count As Integer
        Dim Line As String = ""
        Dim LoggedIn As Boolean = SingletonHolder254.IsLoggedIn(Me, Sentinels.Constants.GetInt(33328) <> 0)

        Message = ""
        ' The list file path joins the resolved settings path with a configured name, and the
        ' reader stays open until the loop has consumed every line.
        Reader = Holder436.OpenReader(Holder323.ResolvePath(Sentinels.AppContext.Settings), StringTable.GetString(416717))
        Count = Sentinels.Constants.GetInt(33332)

        Do While Not Holder380.AtEnd(Reader)

            ' Count grows before the blank-line test, so empty lines are included in the total
            ' shown at the end.
            Count += Sentinels.Constants.GetInt(33336)
            Line = Holder324.ReadLine(Reader)
            ' The Then branch is empty on purpose in effect: a line equal to the empty string is
            ' counted but neither parsed nor checked.
            If Holder135.Compare(Line, "", Sentinels.Constants.GetInt(33340) <> 0) = Sentinels.Constants.GetInt(33344) Then
            Else
                ' The album number is taken from a fixed configured start and length within the
                ' line, so every line is expected to share that layout. Clean is applied to the
                ' cut text before it is logged and searched.
                AlbumNumber = RegistryEntry116.Clean(Holder160.Substring(Line, Sentinels.Constants.GetInt(33348), Sentinels.Constants.GetInt(33352)))
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33356) <> 0, Holder357.Concat(StringTable.GetString(416736), AlbumNumber), Sentinels.Constants.GetInt(33360) <> 0, Sentinels.Constants.GetInt(33364) <> 0)
                ' A miss does not stop the scan; the dialog shows the album number, and the loop
                ' moves on to the next line once the dialog returns.
                If Not RegistryEntry237.FindInFile(Me, "", RegistryEntry297.GetQualityFile(Sentinels.AppContext.ContextFactory.GetClient()), Sentinels.Constants.GetInt(33368) <> 0, Sentinels.Constants.GetInt(33372) <> 0, AlbumNumber) Then
                    Dim Answer As DialogResult = SingletonHolder1603.ShowError(SingletonHolder4002.Join(StringTable.GetString(416771), AlbumNumber, StringTable.GetString(10655)), StringTable.GetString(416864), CType(Sentinels.Constants.GetInt(33376), MessageBoxButtons), CType(Sentinels.Constants.GetInt(33380), MessageBoxIcon))
                End If
            End If
        Loop
        Holder268.Close(Reader)

        ' The total reported is the raw line count from the loop, blank lines included.
        Dim Result As MsgBoxResult = SingletonHolder3762.ShowVbMessage(SingletonHolder4002.Join(StringTable.GetString(416883), Holder415.ToText(Count), StringTable.GetString(416930)), CType(Sentinels.Constants.GetInt(33384), MsgBoxStyle), StringTable.GetString(402429))

    End Sub

    ''' <summary>
    ''' Reads pages from TrackNumber onward, stepping one way or the other depending on whether
    ''' Direction matches the same string GetMQAAlbums starts with. It returns the number of the
    ''' first page that lacks the marker, or a configured value once Attempt passes NumOfAttempts.
    ''' </summary>
    Function FindExistingTrack(ByVal TrackNumber As Long, ByVal Direction As String, ByVal NumOfAttempts As Integer) As Long
        Dim PageText As String = ""

        ' Attempt is incremented before each read, so the first page read already counts as an
        ' attempt against NumOfAttempts.
        Dim Attempt As Integer = Sentinels.Constants.GetInt(33388)
        Do
            Attempt += Sentinels.Constants.GetInt(33392)
            PageText = SingletonHolder135.ReadPage(Me, RegistryEntry177.BuildAddress(TrackNumber), Sentinels.Constants.GetInt(33396) <> 0)
            ' Absence of the marker ends the search at once, even on the last allowed attempt. The
            ' attempt limit is checked only for pages that still carry it.
            If Not SingletonHolder0183.Contains(PageText, StringTable.GetString(416588)) Then
                Exit Do
            End If

            If Attempt > NumOfAttempts Then
                ' The give-up value is a configured constant, so callers must compare the result
                ' against that constant to tell failure from a real page number.
                Return Sentinels.Constants.GetInt(33400)
            End If

            ' Choose picks one of two configured steps: the first when Direction equals the same
            ' start string GetMQAAlbums uses, the second otherwise. The sum goes through Add and
            ' ToLong before the next read, which lets the search move forward or backward from the
            ' caller's TrackNumber.
            TrackNumber = RegistryEntry405.ToLong(SingletonHolder2083.Add(TrackNumber, SingletonHolder417.Choose(Holder135.Compare(Direction, StringTable.GetString(416533), Sentinels.Constants.GetInt(33404) <> 0) = Sentinels.Constants.GetInt(33408), Sentinels.Constants.GetInt(33412), Sentinels.Constants.GetInt(33416))))
        Loop

        Return TrackNumber

    End Function

    ''' <summary>
    ''' Finds a cover URL for AlbumID, optionally fetches a quality file and tags it, then writes
    ''' one row through ArtistInfoWriter.WriteRow. It returns True only after that row is written. A
    ''' missing URL, or a failed login when SessionID is empty, yields False or the configured
    ''' login-failure value.
    ''' </summary>
    Function GetLargePicture(ByVal AlbumID As String, ByVal ArtistNameAlbumName As String, Optional ByVal FromGetCoverart As Boolean = False, Optional ByVal MQARate As String = "") As Boolean

        ' A login check happens only when SessionID is empty; an existing session is used as is.
        ' On a failed login the method returns before anything is logged or looked up.
        If Holder135.Compare(SessionID, "", Sentinels.Constants.GetInt(33424) <> 0) = Sentinels.Constants.GetInt(33428) Then
            If Not SingletonHolder254.IsLoggedIn(Me, Sentinels.Constants.GetInt(33432) <> 0) Then
                Return Sentinels.Constants.GetInt(33436) <> 0
            End If
        End If

        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33440) <> 0, Holder357.Concat(StringTable.GetString(416937), AlbumID), Sentinels.Constants.GetInt(33444) <> 0, Sentinels.Constants.GetInt(33448) <> 0)

        Dim FoundEnd As Integer
        Dim Worked As Boolean
        ' UseVideo starts from a configured flag and is switched only when AlbumID is non-empty
        ' and TryFilter succeeds. The flag then selects the lookup, the search patterns and the
        ' HTML title throughout.
        Dim UseVideo As Boolean = (Sentinels.Constants.GetInt(33452) And &HFF) <> 0
        Dim FileCounter As Integer
        Dim CoverartURL, original, HTMLTitle As String
        Dim FoundStart As Integer
        Dim ImageArray As ArrayList
        Dim FirstArrayTitle As String = ""
        Dim CoverKey As String = ""
        Dim AudioQuality, ArtistAlbum As String
        Dim NewTrack As String

        If Not PatternMatcher.IsEmpty(AlbumID) Then
            If SingletonHolder013.TryFilter(Me, AlbumID, Sentinels.Constants.GetInt(33456) <> 0, Sentinels.Constants.GetInt(33460) <> 0, "") Then
                UseVideo = (Sentinels.Constants.GetInt(33464) And &HFF) <> 0
            End If
        End If

        If Not UseVideo Then
            ' TidalString is a class member, so the lookup result stays visible to other methods
            ' after this call, not just to the searches below.
            TidalString = Sentinel418.FindSession(Me, AlbumID)
        Else
            TidalString = Sentinel306.ResolveArtist(Me, AlbumID)
        End If

        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33468) <> 0, Holder357.Concat(StringTable.GetString(417073), AlbumID), Sentinels.Constants.GetInt(33472) <> 0, Sentinels.Constants.GetInt(33476) <> 0)
        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33480) <> 0, Holder357.Concat(StringTable.GetString(417186), TidalString), Sentinels.Constants.GetInt(33484) <> 0, Sentinels.Constants.GetInt(33488) <> 0)

        HTMLTitle = ""
        ' The search positions are reset before the first Ask. These calls pass an empty string
        ' where GetMQAAlbums passes page text.
        FoundStart = Sentinels.Constants.GetInt(33492)
        FoundEnd = Sentinels.Constants.GetInt(33496)
        CoverartURL = ""

        If Not UseVideo Then
            CoverartURL = NullSlot.Ask(Me, StringTable.GetString(401275), FoundStart, FoundEnd, Sentinels.Constants.GetInt(33500), Sentinels.Constants.GetInt(33504), "", Sentinels.Constants.GetInt(33508))
        Else
            CoverartURL = NullSlot.Ask(Me, StringTable.GetString(406314), FoundStart, FoundEnd, Sentinels.Constants.GetInt(33512), Sentinels.Constants.GetInt(33516), "", Sentinels.Constants.GetInt(33520))
        End If

        original = ""
        FileCounter = Sentinels.Constants.GetInt(33524)
        ImageArray = Holder279.CreateList()

        ' When the first pattern finds nothing, a second pattern is tried with the same positions,
        ' and the fallback is logged with the AlbumID.
        If Holder135.Compare(CoverartURL, "", Sentinels.Constants.GetInt(33528) <> 0) = Sentinels.Constants.GetInt(33532) Then
            CoverartURL = NullSlot.Ask(Me, StringTable.GetString(401296), FoundStart, FoundEnd, Sentinels.Constants.GetInt(33536), Sentinels.Constants.GetInt(33540), "", Sentinels.Constants.GetInt(33544))
            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33548) <> 0, Holder357.Concat(StringTable.GetString(417251), AlbumID), Sentinels.Constants.GetInt(33552) <> 0, Sentinels.Constants.GetInt(33556) <> 0)
        End If

        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33560) <> 0, Holder357.Concat(StringTable.GetString(417391), CoverartURL), Sentinels.Constants.GetInt(33564) <> 0, Sentinels.Constants.GetInt(33568) <> 0)

        ' Everything up to the WriteRow call runs only for a non-empty URL. Otherwise only a log
        ' line is written, and Worked keeps its default False.
        If Holder135.Compare(CoverartURL, "", Sentinels.Constants.GetInt(33572) <> 0) <> Sentinels.Constants.GetInt(33576) Then

            ' The same pair of strings is swapped in reverse in AddTidalImageToArray when it
            ' derives a save name from an image URL, so the two replacements must stay matched.
            CoverartURL = Holder219.Replace(CoverartURL, StringTable.GetString(3653), StringTable.GetString(391082))

            If Not UseVideo Then
                HTMLTitle = StringTable.GetString(403866)
            Else
                HTMLTitle = StringTable.GetString(407848)
            End If

            original = Holder223.Format(StringTable.GetString(403683), CoverartURL, StringTable.GetString(391082), HTMLTitle)

            ' AudioQuality stays empty unless the album folder exists. In that case the quality
            ' condition below cannot match, and no file is fetched.
            AudioQuality = ""

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33580) <> 0, Holder357.Concat(StringTable.GetString(417506), ArtistNameAlbumName), Sentinels.Constants.GetInt(33584) <> 0, Sentinels.Constants.GetInt(33588) <> 0)

            ' If the name already contains the separator string, it is cut to its length minus a
            ' configured amount. The separator is added back before WriteRow and is supplied
            ' separately when CoverKey is formatted.
            If Holder413.HasText(ArtistNameAlbumName, StringTable.GetString(1411)) Then
                ArtistNameAlbumName = Holder160.Substring(ArtistNameAlbumName, Sentinels.Constants.GetInt(33592), Holder168.GetLength(ArtistNameAlbumName) - Sentinels.Constants.GetInt(33596))
            End If

            ArtistAlbum = ArtistNameAlbumName

            ' A name holding the configured marker is resolved against the settings path, and the
            ' separator is appended, giving the folder used for the existence check and both tag
            ' reads.
            If Holder413.HasText(ArtistAlbum, StringTable.GetString(393792)) Then
                ArtistAlbum = Holder357.Concat(Holder192.Resolve(Holder323.ResolvePath(Sentinels.AppContext.Settings), ArtistAlbum), StringTable.GetString(1411))
            End If

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33600) <> 0, Holder357.Concat(StringTable.GetString(417587), ArtistAlbum), Sentinels.Constants.GetInt(33604) <> 0, Sentinels.Constants.GetInt(33608) <> 0)

            If SingletonHolder1373.FolderExists(Holder323.ResolvePath(Sentinels.AppContext.Settings), Holder357.Concat(ArtistAlbum, StringTable.GetString(392033))) Then

                AudioQuality = NeutralBeacon.ReadTag(Me, ArtistAlbum, StringTable.GetString(403047), StringTable.GetString(392079))
                MQARate = NeutralBeacon.ReadTag(Me, ArtistAlbum, StringTable.GetString(392058), StringTable.GetString(392079))

                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33612) <> 0, Holder357.Concat(StringTable.GetString(417654), AudioQuality), Sentinels.Constants.GetInt(33616) <> 0, Sentinels.Constants.GetInt(33620) <> 0)

            End If

            ' The fetch runs only when the folder's quality equals the class's MQAQuality and the
            ' stored rate is empty or the placeholder string. An album that already has a rate is
            ' never fetched again.
            If Holder135.Compare(AudioQuality, MQAQuality, Sentinels.Constants.GetInt(33624) <> 0) = Sentinels.Constants.GetInt(33628) And (Holder135.Compare(MQARate, "", Sentinels.Constants.GetInt(33632) <> 0) = Sentinels.Constants.GetInt(33636) Or Holder135.Compare(MQARate, StringTable.GetString(3653), Sentinels.Constants.GetInt(33640) <> 0) = Sentinels.Constants.GetInt(33644)) Then

                MQARate = StringTable.GetString(3653)

                ' FirstArrayTitle is derived from MeasureSize(AlbumID) plus a configured offset,
                ' and CoverKey joins the name, the separator, that title and a suffix; both are
                ' handed to TryDownload.
                FirstArrayTitle = RegistryEntry174.CreateRef(SingletonHolder0243.MeasureSize(AlbumID) + Sentinels.Constants.GetDouble(33648))
                CoverKey = Holder223.Format(ArtistNameAlbumName, StringTable.GetString(1411), FirstArrayTitle, StringTable.GetString(402346))

                ' On failure the user sees the title and the current error text, and MQARate is
                ' cleared, so WriteRow records an empty rate. On success the rate returned in
                ' MQARate is written as a tag into the resolved album folder.
                If Not SingletonHolder3142.TryDownload(Me, FirstArrayTitle, StringTable.GetString(402357), CoverKey, Sentinels.Constants.GetInt(33660) <> 0, Sentinels.Constants.GetInt(33664) <> 0, Sentinels.Constants.GetInt(33656), 0D, "", MQARate) Then
                    Dim MessageParts(Sentinels.Constants.GetInt(33668) - 1) As String
                    MessageParts(Sentinels.Constants.GetInt(33672)) = StringTable.GetString(417701)
                    MessageParts(Sentinels.Constants.GetInt(33676)) = FirstArrayTitle
                    MessageParts(Sentinels.Constants.GetInt(33680)) = StringTable.GetString(393318)
                    MessageParts(Sentinels.Constants.GetInt(33684)) = SingletonHolder4242.GetErrorText(SingletonHolder448.GetCurrentError())
                    MessageParts(Sentinels.Constants.GetInt(33688)) = StringTable.GetString(10655)
                    Dim Result As MsgBoxResult = SingletonHolder3762.ShowVbMessage(Holder061.JoinArray(MessageParts), CType(Sentinels.Constants.GetInt(33692), MsgBoxStyle), StringTable.GetString(402429))
                    MQARate = ""
                Else
                    NewTrack = ArtistNameAlbumName
                    If Holder413.HasText(NewTrack, StringTable.GetString(393792)) Then
                        NewTrack = Holder192.Resolve(Holder323.ResolvePath(Sentinels.AppContext.Settings), NewTrack)
                    End If
                    SingletonHolder1592.UpdateTag(Me, NewTrack, StringTable.GetString(392058), MQARate, StringTable.GetString(403078))
                End If

                ' CoverKey is released on both the failure and the success path, after the
                ' download attempt is finished.
                SingletonHolder0042.Release(CoverKey)

            End If

            ' WriteRow and NotifyCover always receive the name with the separator at its end,
            ' whichever form the caller passed in.
            If Not Holder413.HasText(ArtistNameAlbumName, StringTable.GetString(1411)) Then
                ArtistNameAlbumName = Holder357.Concat(ArtistNameAlbumName, StringTable.GetString(1411))
            End If

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33696) <> 0, Holder357.Concat(StringTable.GetString(417758), AlbumID), Sentinels.Constants.GetInt(33700) <> 0, Sentinels.Constants.GetInt(33704) <> 0)

            ' The row is written with the starting FileCounter and the new, empty ImageArray,
            ' together with whatever AudioQuality and MQARate the preceding steps left.
            ArtistInfoWriter.WriteRow(Me, FileCounter, HTMLTitle, CountryCode, StringTable.GetString(403861), original, ArtistNameAlbumName, ImageArray, StringTable.GetString(403889), AudioQuality, MQARate)
            Worked = True

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33708) <> 0, Holder357.Concat(StringTable.GetString(417879), AlbumID), Sentinels.Constants.GetInt(33712) <> 0, Sentinels.Constants.GetInt(33716) <> 0)

            ' Callers in the cover-art flow pass True to skip this notification, so the cover is
            ' announced only once.
            If Not FromGetCoverart Then
                Sentinel126.NotifyCover(Me, AlbumID, ArtistNameAlbumName)
            End If

        Else

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33720) <> 0, Holder357.Concat(StringTable.GetString(417998), AlbumID), Sentinels.Constants.GetInt(33724) <> 0, Sentinels.Constants.GetInt(33728) <> 0)

        End If

        Return Worked

    End Function

    ''' <summary>
    ''' Downloads ImageURL into a file under StorageLocation and adds the sanitized file name to
    ''' FileCollection. For names carrying the configured marker, it draws a badge and a quality
    ''' image onto the bitmap, then saves it under a name taken from the URL and moves it back over
    ''' the download. ImageWidth is ByRef and comes back with a configured string removed.
    ''' </summary>
    Sub AddTidalImageToArray(ByRef FileCounter As Integer, ByRef ImageWidth As String, ByRef localeName As String, ByRef ASIN As String, ByVal ImageURL As String, ByVal StorageLocation As String, ByRef FileCollection As ArrayList, Optional ByVal FixedFileName As String = "", Optional ByVal AudioQuality As String = "", Optional ByVal MQARate As String = "")

        Dim Position As Integer
        Dim Extension, FileName As String
        Dim MQAFlac As Boolean
        Dim Client As System.Net.WebClient = Sentinel183.CreateWebClient()

        FileName = ""
        MQAFlac = (Sentinels.Constants.GetInt(33732) And &HFF) <> 0
        Extension = ""

        ' Extension runs from the last occurrence of the configured string in the URL to its end.
        ' When that string is not found above the configured position, Extension stays empty and
        ' the built name gets no extension.
        Position = SingletonHolder0013.LastIndexOf(ImageURL, StringTable.GetString(61871))
        If Position > Sentinels.Constants.GetInt(33736) Then
            Extension = ImageURL.Substring(Position)
        End If

        ImageWidth = Holder219.Replace(ImageWidth, StringTable.GetString(415960), "")

        Dim CleanName As String
        Dim DeleteCount As Integer
        Dim VideoBitmap As Bitmap
        Dim VideoGraphic As Graphics
        Dim TargetName As String
        Dim NamePosition As Integer
        Dim QualityName As String
        Dim Overlay, QualityImage As Bitmap
        Dim OffsetX As Integer

        ' With no FixedFileName, the name joins location, width, the padded FileCounter,
        ' localeName and the sanitized ASIN, in the slot order set by the index constants. A
        ' FixedFileName is simply appended to StorageLocation instead.
        If Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(33740) <> 0) = Sentinels.Constants.GetInt(33744) Then
            Dim NameParts(Sentinels.Constants.GetInt(33748) - 1) As String
            NameParts(Sentinels.Constants.GetInt(33752)) = StorageLocation
            NameParts(Sentinels.Constants.GetInt(33756)) = StringTable.GetString(418093)
            NameParts(Sentinels.Constants.GetInt(33760)) = ImageWidth
            NameParts(Sentinels.Constants.GetInt(33764)) = StringTable.GetString(418112)
            NameParts(Sentinels.Constants.GetInt(33768)) = RegistryEntry414.Repeat(Holder164.Box(FileCounter), Sentinels.Constants.GetInt(33772), ChrW(Sentinels.Constants.GetInt(33776)))
            NameParts(Sentinels.Constants.GetInt(33780)) = StringTable.GetString(61840)
            NameParts(Sentinels.Constants.GetInt(33784)) = localeName
            NameParts(Sentinels.Constants.GetInt(33788)) = StringTable.GetString(3653)
            NameParts(Sentinels.Constants.GetInt(33792)) = SingletonHolder2403.Sanitize(ASIN)
            NameParts(Sentinels.Constants.GetInt(33796)) = Extension
            FileName = Holder061.JoinArray(NameParts)
        Else
            FileName = Holder357.Concat(StorageLocation, FixedFileName)
        End If

        ' Only names holding this marker go through the overlay step after the download; all other
        ' names are just downloaded and listed.
        If SingletonHolder0183.Contains(FileName, StringTable.GetString(418117)) Then
            MQAFlac = (Sentinels.Constants.GetInt(33800) And &HFF) <> 0
        End If

        Try

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33804) <> 0, Holder357.Concat(StringTable.GetString(418128), FileName), Sentinels.Constants.GetInt(33808) <> 0, Sentinels.Constants.GetInt(33812) <> 0)

            ' When the configured slice of the name equals the separator string, the name is cut
            ' to a configured length before further cleanup.
            If Holder135.Compare(Holder160.Substring(FileName, Sentinels.Constants.GetInt(33816), Sentinels.Constants.GetInt(33820)), StringTable.GetString(1411), Sentinels.Constants.GetInt(33824) <> 0) = Sentinels.Constants.GetInt(33828) Then
                FileName = Holder171.Left(FileName, Sentinels.Constants.GetInt(33832))
            End If

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33836) <> 0, Holder357.Concat(StringTable.GetString(418217), FileName), Sentinels.Constants.GetInt(33840) <> 0, Sentinels.Constants.GetInt(33844) <> 0)

            If SingletonHolder0183.Contains(FileName, StringTable.GetString(418306)) Then
                FileName = Holder219.Replace(FileName, StringTable.GetString(418306), StringTable.GetString(1411))
            End If

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33848) <> 0, Holder357.Concat(StringTable.GetString(418311), FileName), Sentinels.Constants.GetInt(33852) <> 0, Sentinels.Constants.GetInt(33856) <> 0)

            ' Release is retried until it returns without throwing. Each failure checks the
            ' counter, then increments it and pauses. For example, with a start of 0, a step of 1
            ' and a limit of 3, the call is tried five times with four pauses. After the limit the
            ' loop exits silently, and the download goes ahead regardless.
            DeleteCount = Sentinels.Constants.GetInt(33860)

            Do
                Try

                    SingletonHolder0042.Release(FileName)
                    Exit Do

                Catch ex As Exception

                    If DeleteCount > Sentinels.Constants.GetInt(33864) Then
                        Exit Do
                    End If

                    DeleteCount += Sentinels.Constants.GetInt(33868)

                    Holder023.Pause(Sentinels.Constants.GetInt(33872))

                End Try
            Loop

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33876) <> 0, Holder357.Concat(StringTable.GetString(418400), ImageURL), Sentinels.Constants.GetInt(33880) <> 0, Sentinels.Constants.GetInt(33884) <> 0)

            ' The proxy is set to Nothing before the download, and the client is used only for
            ' this single file.
            Sentinel123.SetProxy(Client, Nothing)
            PaleCue.DownloadFile(Client, ImageURL, FileName)

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33888) <> 0, Holder357.Concat(StringTable.GetString(418499), ImageURL), Sentinels.Constants.GetInt(33892) <> 0, Sentinels.Constants.GetInt(33896) <> 0)

            ' The collection receives the sanitized name, not the on-disk FileName. It is added
            ' right after the download, so a later overlay failure leaves the entry in the list,
            ' while a failed download leaves it out.
            CleanName = SingletonHolder2403.Sanitize(FileName)

            Dim ItemIndex As Integer = Holder325.AddItem(FileCollection, CleanName)

            If MQAFlac Then

                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33900) <> 0, StringTable.GetString(418598), Sentinels.Constants.GetInt(33904) <> 0, Sentinels.Constants.GetInt(33908) <> 0)

                Overlay = Nothing
                OffsetX = Sentinels.Constants.GetInt(33912)

                ' An empty or placeholder rate is replaced by a default string. The two later
                ' checks compare MQARate with that same default to skip drawing and disposing the
                ' quality image.
                If Holder135.Compare(MQARate, "", Sentinels.Constants.GetInt(33916) <> 0) = Sentinels.Constants.GetInt(33920) Or Holder135.Compare(MQARate, StringTable.GetString(3653), Sentinels.Constants.GetInt(33924) <> 0) = Sentinels.Constants.GetInt(33928) Then

                    MQARate = StringTable.GetString(418651)

                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33932) <> 0, StringTable.GetString(418664), Sentinels.Constants.GetInt(33936) <> 0, Sentinels.Constants.GetInt(33940) <> 0)

                End If

                ' QualityName is normally the normalized prefix of MQARate. When the configured
                ' slice of MQARate matches a second string, a configured number in text form
                ' replaces it.
                QualityName = SingletonHolder439.Normalize(Holder171.Left(MQARate, Sentinels.Constants.GetInt(33944)))

                If Holder135.Compare(Holder160.Substring(MQARate, Sentinels.Constants.GetInt(33948), Sentinels.Constants.GetInt(33952)), StringTable.GetString(418747), Sentinels.Constants.GetInt(33956) <> 0) = Sentinels.Constants.GetInt(33960) Then
                    QualityName = Holder415.ToText(Sentinels.Constants.GetInt(33964))
                End If

                QualityImage = Nothing

                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(33968) <> 0, Holder357.Concat(StringTable.GetString(418750), QualityName), Sentinels.Constants.GetInt(33972) <> 0, Sentinels.Constants.GetInt(33976) <> 0)

                ' Seven configured quality names each map to a pair of images, and any other name
                ' gets the fallback pair. Within a pair, the first image is used when
                ' FixedFileName is empty, the second otherwise.
                If Holder135.Compare(QualityName, StringTable.GetString(37859), Sentinels.Constants.GetInt(33980) <> 0) = Sentinels.Constants.GetInt(33984) Then
                    If Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(33988) <> 0) = Sentinels.Constants.GetInt(33992) Then
                        QualityImage = SingletonHolder1652.GetImage()
                    Else
                        QualityImage = SingletonHolder0102.GetImage()
                    End If
                ElseIf Holder135.Compare(QualityName, StringTable.GetString(37870), Sentinels.Constants.GetInt(33996) <> 0) = Sentinels.Constants.GetInt(34000) Then
                    If Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(34004) <> 0) = Sentinels.Constants.GetInt(34008) Then
                        QualityImage = ImageResourceA.GetImage()
                    Else
                        QualityImage = ImageResourceB.GetImage()
                    End If
                ElseIf Holder135.Compare(QualityName, StringTable.GetString(37881), Sentinels.Constants.GetInt(34012) <> 0) = Sentinels.Constants.GetInt(34016) Then
                    If Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(34020) <> 0) = Sentinels.Constants.GetInt(34024) Then
                        QualityImage = RegistryEntry119.GetImage()
                    Else
                        QualityImage = RegistryEntry058.GetImage()
                    End If
                ElseIf Holder135.Compare(QualityName, StringTable.GetString(37892), Sentinels.Constants.GetInt(34028) <> 0) = Sentinels.Constants.GetInt(34032) Then
                    If Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(34036) <> 0) = Sentinels.Constants.GetInt(34040) Then
                        QualityImage = SingletonHolder321.GetImage()
                    Else
                        QualityImage = SingletonHolder260.GetImage()
                    End If
                ElseIf Holder135.Compare(QualityName, StringTable.GetString(37903), Sentinels.Constants.GetInt(34044) <> 0) = Sentinels.Constants.GetInt(34048) Then
                    If Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(34052) <> 0) = Sentinels.Constants.GetInt(34056) Then
                        QualityImage = SingletonHolder199.GetImage()
                    Else
                        QualityImage = SingletonHolder138.GetImage()
                    End If
                ElseIf Holder135.Compare(QualityName, StringTable.GetString(37916), Sentinels.Constants.GetInt(34060) <> 0) = Sentinels.Constants.GetInt(34064) Then
                    If Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(34068) <> 0) = Sentinels.Constants.GetInt(34072) Then
                        QualityImage = SingletonHolder077.GetImage()
                    Else
                        QualityImage = SingletonHolder016.GetImage()
                    End If
                ElseIf Holder135.Compare(QualityName, StringTable.GetString(37929), Sentinels.Constants.GetInt(34076) <> 0) = Sentinels.Constants.GetInt(34080) Then
                    If Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(34084) <> 0) = Sentinels.Constants.GetInt(34088) Then
                        QualityImage = Sentinel421.GetImage()
                    Else
                        QualityImage = Sentinel309.GetImage()
                    End If
                ElseIf Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(34092) <> 0) = Sentinels.Constants.GetInt(34096) Then
                    QualityImage = Sentinel249.GetImage()
                Else
                    QualityImage = Sentinel189.GetImage()
                End If

                ' The badge and OffsetX follow the same FixedFileName choice, so badge, quality
                ' image and offset always come from the same variant.
                If Holder135.Compare(FixedFileName, "", Sentinels.Constants.GetInt(34100) <> 0) = Sentinels.Constants.GetInt(34104) Then
                    Overlay = Sentinel129.GetImage()
                    OffsetX = Sentinels.Constants.GetInt(34108)
                Else
                    Overlay = Sentinel069.GetImage()
                    OffsetX = Sentinels.Constants.GetInt(34112)
                End If

                VideoBitmap = Sentinel009.LoadBitmap(FileName)

                ' Both images receive configured resolutions before drawing, so the overlay's
                ' pixel size is not rescaled by a resolution mismatch with the photo.
                DryBeacon.SetResolution(VideoBitmap, Sentinels.Constants.GetSingle(34116), Sentinels.Constants.GetSingle(34120))
                DryBeacon.SetResolution(Overlay, Sentinels.Constants.GetSingle(34124), Sentinels.Constants.GetSingle(34128))

                VideoGraphic = StaticCue.CreateGraphics(VideoBitmap)

                ' The badge sits at the bottom right, inset by configured margins. For example, a
                ' 640-pixel-wide picture with a 100-pixel-wide badge and a margin of 10 places it
                ' at x = 530.
                HollowFlag.DrawImage(VideoGraphic, Overlay, PaleEmblem.GetWidth(VideoBitmap) - PaleEmblem.GetWidth(Overlay) - Sentinels.Constants.GetInt(34132), NeutralSlot.GetHeight(VideoBitmap) - NeutralSlot.GetHeight(Overlay) - Sentinels.Constants.GetInt(34136))

                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(34140) <> 0, StringTable.GetString(418809), Sentinels.Constants.GetInt(34144) <> 0, Sentinels.Constants.GetInt(34148) <> 0)

                If Holder135.Compare(MQARate, StringTable.GetString(418651), Sentinels.Constants.GetInt(34152) <> 0) <> Sentinels.Constants.GetInt(34156) Then

                    DryBeacon.SetResolution(QualityImage, Sentinels.Constants.GetSingle(34160), Sentinels.Constants.GetSingle(34164))

                    ' The quality image is anchored to the same bottom-right corner, but OffsetX
                    ' is added instead of subtracted, so its position depends on the badge variant
                    ' chosen.
                    HollowFlag.DrawImage(VideoGraphic, QualityImage, PaleEmblem.GetWidth(VideoBitmap) - PaleEmblem.GetWidth(QualityImage) + OffsetX, NeutralSlot.GetHeight(VideoBitmap) - NeutralSlot.GetHeight(QualityImage) - Sentinels.Constants.GetInt(34168))

                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(34172) <> 0, StringTable.GetString(418888), Sentinels.Constants.GetInt(34176) <> 0, Sentinels.Constants.GetInt(34180) <> 0)

                End If

                ' The Graphics object is disposed before the bitmap is saved, so all drawing is
                ' finished first.
                QuietTag.DisposeGraphics(VideoGraphic)

                TargetName = ImageURL
                ' The save name is cut from the URL just after a configured marker and has the
                ' URL-form string swapped back to the name form. If the marker is absent, nothing
                ' is saved, and the downloaded file stays unchanged.
                NamePosition = Holder169.IndexOf(TargetName, StringTable.GetString(418983))

                If NamePosition <> Sentinels.Constants.GetInt(34184) Then

                    TargetName = Holder160.Substring(TargetName, NamePosition + Sentinels.Constants.GetInt(34188), Sentinels.Constants.GetInt(34192))
                    TargetName = Holder219.Replace(TargetName, StringTable.GetString(391082), StringTable.GetString(3653))

                    SingletonHolder3382.SaveBitmap(VideoBitmap, TargetName)

                    BareSignal.DisposeBitmap(Overlay)

                    If Holder135.Compare(MQARate, StringTable.GetString(418651), Sentinels.Constants.GetInt(34196) <> 0) <> Sentinels.Constants.GetInt(34200) Then
                        BareSignal.DisposeBitmap(QualityImage)
                    End If

                    BareSignal.DisposeBitmap(VideoBitmap)

                    ' The saved copy is moved onto FileName and then registered, so the badged
                    ' picture ends up under the name already added to FileCollection.
                    SingletonHolder1153.MoveFile(Holder323.ResolvePath(Sentinels.AppContext.Settings), TargetName, FileName, Sentinels.Constants.GetInt(34204) <> 0)
                    SingletonHolder0913.Register(Holder323.ResolvePath(Sentinels.AppContext.Settings), TargetName)

                End If

            End If

            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(34208) <> 0, Holder357.Concat(StringTable.GetString(418998), ImageURL), Sentinels.Constants.GetInt(34212) <> 0, Sentinels.Constants.GetInt(34216) <> 0)

        Catch ex As Exception

            ' Any failure from Release onward is logged with the error text, the URL, the stack
            ' trace and the source, and is not rethrown. Callers therefore see only whether the
            ' name reached FileCollection.
            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(34220) <> 0, Holder223.Format(StringTable.GetString(419097), SingletonHolder4242.GetErrorText(SingletonHolder448.GetCurrentError()), StringTable.GetString(419206), ImageURL), Sentinels.Constants.GetInt(34224) <> 0, Sentinels.Constants.GetInt(34228) <> 0)
            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(34232) <> 0, Holder357.Concat(StringTable.GetString(419221), Holder056.Describe(RegistryEntry417.GetTrace(RegistryEntry357.GetException(SingletonHolder448.GetCurrentError())))), Sentinels.Constants.GetInt(34236) <> 0, Sentinels.Constants.GetInt(34240) <> 0)
            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(34244) <> 0, Holder357.Concat(StringTable.GetString(419330), SingletonHolder2993.Describe(SingletonHolder2513.GetSource(RegistryEntry357.GetException(SingletonHolder448.GetCurrentError())))), Sentinels.Constants.GetInt(34248) <> 0, Sentinels.Constants.GetInt(34252) <> 0)

        End Try

    End Sub

#End Region

End Class
