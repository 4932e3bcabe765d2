' Reads a tracklist file at BasePath, turns its first line into an album index text, cuts that
' text into per-track entries, filters them, and then writes or tags one output file for each
' surviving entry under a target folder derived from BasePath. The whole body runs inside a Do
' loop whose Try block declares Tracklist and the other working values afresh, so an exception
' restarts the work from reading the file until RetryCounter passes its limit. Per-track values
' come from repeated NullSlot.Ask calls that receive Me and share SearchOffset and
' TracklistTrackStart, while the track loop sets the instance's TidalString to each entry in turn.
' The local flag V2, set once from SingletonHolder013.TryFilter, chooses between two album readers
' and gates the video tags, directory creation, the quality download block and the wait between
' tracks.
Imports Sentinels

Partial Public NotInheritable Class Tidal
    ''' <summary>
    ''' The Boolean result is built from a constant at each exit: failed login, missing file,
    ''' cancelled question, empty album index, empty track list, retries used up and normal
    ''' completion. SingleTrackWanted is ByVal, so changing it after the user's answer affects only
    ''' this call, including its later retry passes.
    ''' </summary>
    Public Function GetTidalTracks(ByVal BasePath As String, Optional ByVal SingleTrackWanted As Boolean = False) As Boolean
        ' The login check runs only when SessionID compares to the empty string with the expected
        ' constant result; a failed IsLoggedIn ends the call before any file is opened.
        If Holder135.Compare(SessionID, "", Sentinels.Constants.GetInt(31576) <> 0) = Sentinels.Constants.GetInt(31580) Then
            If Not SingletonHolder254.IsLoggedIn(Me, Sentinels.Constants.GetInt(31584) <> 0) Then
                Return Sentinels.Constants.GetInt(31588) <> 0
            End If
        End If
        Dim AlbumNumber As String = ""
        Dim TracklistPath As String
        Dim RetryCounter As Integer
        Dim CurrentFileSizeInKB As Integer
        Dim AuxiliaryInfo As String = ""
        ' CurrentFileSizeInKB starts at a constant and is replaced only when the resolved path
        ' carries the marker tested below; it later filters entries at the size test in the parse
        ' loop.
        CurrentFileSizeInKB = Sentinels.Constants.GetInt(31592)
        ' The path is resolved against the application settings and then normalized against the
        ' same settings root. The length and marker checks below inspect this resolved form, while
        ' BasePath itself is still used for logging, the existence check and opening the file.
        TracklistPath = Holder192.Resolve(Holder323.ResolvePath(Sentinels.AppContext.Settings), BasePath)
        TracklistPath = Holder194.Normalize(Holder323.ResolvePath(Sentinels.AppContext.Settings), TracklistPath)
        If Holder168.GetLength(TracklistPath) > Sentinels.Constants.GetInt(31596) Then
            ' A fixed-position slice of TracklistPath is compared with a string-table marker; when
            ' it matches, another slice becomes AuxiliaryInfo.
            If Holder135.Compare(Holder160.Substring(TracklistPath, Sentinels.Constants.GetInt(31600), Sentinels.Constants.GetInt(31604)), StringTable.GetString(411809), Sentinels.Constants.GetInt(31608) <> 0) = Sentinels.Constants.GetInt(31612) Then
                AuxiliaryInfo = Holder160.Substring(TracklistPath, Sentinels.Constants.GetInt(31616), Sentinels.Constants.GetInt(31620))
                ' Both branches parse a slice of AuxiliaryInfo through MeasureSize and ToNumber
                ' and differ only in the slice bounds, chosen by whether the leading slice matches
                ' a second marker. Fix truncates toward zero before CInt, so 12.9 becomes 12 and
                ' -3.7 becomes -3 rather than being rounded.
                If Holder135.Compare(Holder160.Substring(AuxiliaryInfo, Sentinels.Constants.GetInt(31624), Sentinels.Constants.GetInt(31628)), StringTable.GetString(26179), Sentinels.Constants.GetInt(31632) <> 0) = Sentinels.Constants.GetInt(31636) Then
                    CurrentFileSizeInKB = CInt(Fix(Holder184.ToNumber(SingletonHolder0243.MeasureSize(Holder160.Substring(AuxiliaryInfo, Sentinels.Constants.GetInt(31640), Sentinels.Constants.GetInt(31644))))))
                Else
                    CurrentFileSizeInKB = CInt(Fix(Holder184.ToNumber(SingletonHolder0243.MeasureSize(Holder160.Substring(AuxiliaryInfo, Sentinels.Constants.GetInt(31648), Sentinels.Constants.GetInt(31652))))))
                End If
            End If
        End If
        ' RetryCounter is set once outside the loop and increased at the top of each pass, so it
        ' counts passes, the first included, across every restart triggered by the Catch block.
        RetryCounter = Sentinels.Constants.GetInt(31656)
        ' BaseFolder lives outside the retry loop and is set only when an entry reaches the
        ' file-writing branch. After a pass where none does, it is still Nothing or keeps a value
        ' from an earlier pass, and that is what PostProcess receives.
        Dim BaseFolder As String = Nothing
        Do
            RetryCounter += Sentinels.Constants.GetInt(31660)
            Try
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31664) <> 0, Holder357.Concat(StringTable.GetString(411814), BasePath), Sentinels.Constants.GetInt(31668) <> 0, Sentinels.Constants.GetInt(31672) <> 0)
                ' A missing tracklist file is logged and ends the call without retrying, because
                ' the Return leaves the loop directly.
                If Not Holder379.Exists(BasePath) Then
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31676) <> 0, Holder357.Concat(StringTable.GetString(411891), BasePath), Sentinels.Constants.GetInt(31680) <> 0, Sentinels.Constants.GetInt(31684) <> 0)
                    Return Sentinels.Constants.GetInt(31688) <> 0
                End If
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31692) <> 0, Holder357.Concat(StringTable.GetString(411986), BasePath), Sentinels.Constants.GetInt(31696) <> 0, Sentinels.Constants.GetInt(31700) <> 0)
                ' At most the first two lines of the file are read. The first becomes
                ' OutputString, which keys the album lookup, the filter, the post-processing and
                ' the repeat-download check.
                Dim TracklistReader As System.IO.StreamReader = Sentinel120.OpenReader(BasePath)
                Dim OutputString As String = Holder324.ReadLine(TracklistReader)
                Dim ProtectedDirectory As String = ""
                ' With SingleTrackWanted, the optional second line becomes ProtectedDirectory
                ' without asking. Otherwise a second line triggers a question whose answer is
                ' matched against two constants: one cancels the call, and the other takes the
                ' second line and turns SingleTrackWanted on. Any other answer closes the reader
                ' and leaves ProtectedDirectory empty.
                If SingleTrackWanted Then
                    If Not Holder380.IsAtEnd(TracklistReader) Then
                        ProtectedDirectory = Holder324.ReadLine(TracklistReader)
                    End If
                    Holder268.Close(TracklistReader)
                ElseIf Not Holder380.IsAtEnd(TracklistReader) Then
                    Dim Answer As DialogResult = SingletonHolder3112.ShowQuestion(SingletonHolder4002.Join(StringTable.GetString(412047), BasePath, StringTable.GetString(412140)), StringTable.GetString(412450), CType(Sentinels.Constants.GetInt(31708), MessageBoxButtons), CType(Sentinels.Constants.GetInt(31712), MessageBoxIcon), CType(Sentinels.Constants.GetInt(31716), MessageBoxDefaultButton))
                    If CInt(Answer) = Sentinels.Constants.GetInt(31720) Then
                        Holder268.Close(TracklistReader)
                        Return Sentinels.Constants.GetInt(31724) <> 0
                    End If
                    If CInt(Answer) = Sentinels.Constants.GetInt(31728) Then
                        ProtectedDirectory = Holder324.ReadLine(TracklistReader)
                        ' This parameter is a local copy and the retry loop reruns from the file
                        ' read, so a restarted pass takes the SingleTrackWanted branch and does
                        ' not show the question again.
                        SingleTrackWanted = Sentinels.Constants.GetInt(31732) <> 0
                        Holder268.Close(TracklistReader)
                    Else
                        Holder268.Close(TracklistReader)
                    End If
                Else
                    Holder268.Close(TracklistReader)
                End If
                ' V2 starts from one constant and takes another only when PatternMatcher.IsEmpty
                ' reports false for OutputString and TryFilter accepts it.
                Dim V2 As Boolean = Sentinels.Constants.GetInt(31736) <> 0
                If Not PatternMatcher.IsEmpty(OutputString) Then
                    If SingletonHolder013.TryFilter(Me, OutputString, Sentinels.Constants.GetInt(31740) <> 0, Sentinels.Constants.GetInt(31744) <> 0, "") Then
                        V2 = Sentinels.Constants.GetInt(31748) <> 0
                        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31752) <> 0, Holder357.Concat(StringTable.GetString(412493), OutputString), Sentinels.Constants.GetInt(31756) <> 0, Sentinels.Constants.GetInt(31760) <> 0)
                    End If
                End If
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31764) <> 0, Holder357.Concat(StringTable.GetString(412580), OutputString), Sentinels.Constants.GetInt(31768) <> 0, Sentinels.Constants.GetInt(31772) <> 0)
                Dim AlbumIndex As String = ""
                ' Either reader's result is stored in AlbumIndex and scanned by the same parse
                ' loop: ReadContent in the plain case, ResolveAlbum with two string-table
                ' arguments in the V2 case.
                If Not V2 Then
                    AlbumIndex = SingletonHolder1622.ReadContent(Me, OutputString)
                Else
                    AlbumIndex = Sentinel246.ResolveAlbum(Me, OutputString, StringTable.GetString(396124), StringTable.GetString(26179))
                End If
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31776) <> 0, Holder357.Concat(StringTable.GetString(412687), AlbumIndex), Sentinels.Constants.GetInt(31780) <> 0, Sentinels.Constants.GetInt(31784) <> 0)
                ' An AlbumIndex that compares to the empty string with the expected result is
                ' logged and ends the call before anything is collected.
                If Holder135.Compare(AlbumIndex, "", Sentinels.Constants.GetInt(31788) <> 0) = Sentinels.Constants.GetInt(31792) Then
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31796) <> 0, Holder357.Concat(StringTable.GetString(412812), AlbumIndex), Sentinels.Constants.GetInt(31800) <> 0, Sentinels.Constants.GetInt(31804) <> 0)
                    Return Sentinels.Constants.GetInt(31808) <> 0
                End If
                Dim AlbumFormat As String = Sentinel418.FindSession(Me, OutputString)
                ' AlbumNumber is asked once for the album from AlbumFormat; each track's own
                ' number is compared with it later to decide whether that number is put in front
                ' of the track name.
                AlbumNumber = NullSlot.Ask(Me, StringTable.GetString(399521), Sentinels.Constants.GetInt(31812), Sentinels.Constants.GetInt(31816), Sentinels.Constants.GetInt(31820), Sentinels.Constants.GetInt(31824), AlbumFormat, Sentinels.Constants.GetInt(31828))
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31832) <> 0, Holder357.Concat(StringTable.GetString(412883), AlbumNumber), Sentinels.Constants.GetInt(31836) <> 0, Sentinels.Constants.GetInt(31840) <> 0)
                ' SearchOffset keeps its initial constant for the whole call. TracklistTrackStart
                ' is overwritten by the parser, and its last value is passed to every later
                ' NullSlot.Ask call.
                Dim SearchOffset As Integer = Sentinels.Constants.GetInt(31844)
                Dim TracklistTrackStart As Integer = Sentinels.Constants.GetInt(31848)
                Dim Tracklist As ArrayList = Holder279.CreateList()
                Dim CurrentTrack As String = ""
                Dim NextTrack As String = ""
                ' Both rewrites run before parsing. The second turns the delimiter string plus
                ' OutputString plus one suffix into the same delimiter and OutputString with
                ' another suffix; the same rewrite is later applied to VideoContent with VideoId.
                AlbumIndex = Holder219.Replace(AlbumIndex, StringTable.GetString(412924), StringTable.GetString(412951))
                AlbumIndex = Holder219.Replace(AlbumIndex, SingletonHolder4002.Join(StringTable.GetString(61863), OutputString, StringTable.GetString(412984)), SingletonHolder4002.Join(StringTable.GetString(61863), OutputString, StringTable.GetString(413001)))
                ' Each pass takes the first track marker in AlbumIndex and scans a window before
                ' it for the delimiter string used in the rewrite above. It then splits off
                ' CurrentTrack and NextTrack and cuts AlbumIndex again before the next pass.
                Do
                    TracklistTrackStart = Holder169.IndexOf(AlbumIndex, StringTable.GetString(413018))
                    ' When IndexOf returns the not-found constant, parsing ends; entries already
                    ' gathered in Tracklist are kept.
                    If TracklistTrackStart = Sentinels.Constants.GetInt(31856) Then
                        Exit Do
                    End If
                    CurrentTrack = ""
                    ' The scan window is a constant, reduced to TracklistTrackStart when the
                    ' marker sits nearer the start than that; for a marker at position 5 and a
                    ' larger window constant, the window becomes 5.
                    Dim SearchWindow As Integer = Sentinels.Constants.GetInt(31864)
                    If TracklistTrackStart < Sentinels.Constants.GetInt(31868) Then
                        SearchWindow = TracklistTrackStart
                    End If
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31872) <> 0, StringTable.GetString(413035), Sentinels.Constants.GetInt(31876) <> 0, Sentinels.Constants.GetInt(31880) <> 0)
                    ' Checking walks from just before the marker to the window limit with a
                    ' constant step, and the first position whose slice equals the delimiter ends
                    ' the scan. If none matches, CurrentTrack stays empty, and NextTrack keeps the
                    ' value the previous pass left, since it is not cleared at the top of the
                    ' loop.
                    For Checking As Integer = TracklistTrackStart - Sentinels.Constants.GetInt(31884) To TracklistTrackStart - SearchWindow Step Sentinels.Constants.GetInt(31956)
                        If Holder135.Compare(Holder160.Substring(AlbumIndex, Checking, Sentinels.Constants.GetInt(31888)), StringTable.GetString(61863), Sentinels.Constants.GetInt(31892) <> 0) = Sentinels.Constants.GetInt(31896) Then
                            ' CurrentTrack is the text between the delimiter and the marker. For a
                            ' delimiter at 40 and a marker at 60, it starts a constant past 40 and
                            ' its length is 60 − 40 minus another constant.
                            CurrentTrack = Holder160.Substring(AlbumIndex, Checking + Sentinels.Constants.GetInt(31900), TracklistTrackStart - Checking - Sentinels.Constants.GetInt(31904))
                            AlbumIndex = Holder171.Left(AlbumIndex, Checking + Sentinels.Constants.GetInt(31908))
                            ' The next marker is searched for from a fixed start in the cut text.
                            ' If there is none, the whole remainder is this entry and AlbumIndex
                            ' is emptied, so the outer loop ends at the empty check further down
                            ' once this entry is processed.
                            TracklistTrackStart = SingletonHolder0072.IndexOfFrom(AlbumIndex, StringTable.GetString(413018), Sentinels.Constants.GetInt(31912))
                            If TracklistTrackStart = Sentinels.Constants.GetInt(31916) Then
                                NextTrack = AlbumIndex
                                AlbumIndex = ""
                                Exit For
                            End If
                            SearchWindow = Sentinels.Constants.GetInt(31920)
                            If TracklistTrackStart < Sentinels.Constants.GetInt(31924) Then
                                SearchWindow = TracklistTrackStart
                            End If
                            Dim BackPosition As Integer
                            ' This scan looks for the delimiter before the next marker. When no
                            ' position matches, VB leaves the loop variable one step past the
                            ' range, so BackPosition then holds the value after the window limit,
                            ' not the limit itself.
                            For BackPosition = TracklistTrackStart - Sentinels.Constants.GetInt(31928) To TracklistTrackStart - SearchWindow Step Sentinels.Constants.GetInt(31944)
                                If Holder135.Compare(Holder160.Substring(AlbumIndex, BackPosition, Sentinels.Constants.GetInt(31932)), StringTable.GetString(61863), Sentinels.Constants.GetInt(31936) <> 0) = Sentinels.Constants.GetInt(31940) Then
                                    Exit For
                                End If
                            Next
                            TracklistTrackStart = BackPosition
                            ' A found end marker inside the text before TracklistTrackStart moves
                            ' the cut point forward by its index, but only in the V2 case.
                            Dim TextEndPosition As Integer = Holder169.IndexOf(Holder171.Left(AlbumIndex, TracklistTrackStart), StringTable.GetString(413110))
                            If TextEndPosition <> Sentinels.Constants.GetInt(31948) Then
                                If V2 Then
                                    TracklistTrackStart += TextEndPosition
                                End If
                            End If
                            ' NextTrack takes TracklistTrackStart characters from a constant
                            ' start, ending where the following delimiter was found.
                            NextTrack = Holder160.Substring(AlbumIndex, Sentinels.Constants.GetInt(31952), TracklistTrackStart)
                            Exit For
                        End If
                    Next
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31960) <> 0, StringTable.GetString(413125), Sentinels.Constants.GetInt(31964) <> 0, Sentinels.Constants.GetInt(31968) <> 0)
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(31972) <> 0, Holder357.Concat(StringTable.GetString(413198), NextTrack), Sentinels.Constants.GetInt(31976) <> 0, Sentinels.Constants.GetInt(31980) <> 0)
                    ' An empty NextTrack means nothing usable was split off, and parsing stops.
                    If Holder135.Compare(NextTrack, "", Sentinels.Constants.GetInt(31984) <> 0) = Sentinels.Constants.GetInt(31988) Then
                        Exit Do
                    End If
                    ' And binds tighter than Or in VB. The entry passes when the first comparison
                    ' of ProtectedDirectory with the empty string holds, or when the second holds
                    ' and CurrentTrack compares to ProtectedDirectory with the expected result. Or
                    ' and And do not short-circuit, so every comparison is evaluated.
                    If Holder135.Compare(ProtectedDirectory, "", Sentinels.Constants.GetInt(31992) <> 0) = Sentinels.Constants.GetInt(31996) Or If(Holder135.Compare(ProtectedDirectory, "", Sentinels.Constants.GetInt(32000) <> 0) = Sentinels.Constants.GetInt(32004), 1, 0) = Sentinels.Constants.GetInt(32008) And Holder135.Compare(CurrentTrack, ProtectedDirectory, Sentinels.Constants.GetInt(32012) <> 0) = Sentinels.Constants.GetInt(32016) Then
                        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32020) <> 0, StringTable.GetString(413279), Sentinels.Constants.GetInt(32024) <> 0, Sentinels.Constants.GetInt(32028) <> 0)
                        ' AuxiliaryInfo is now reused for the value asked from NextTrack,
                        ' replacing the path slice read at the start; CurrentFileSizeInKB keeps
                        ' the number derived from that slice.
                        AuxiliaryInfo = NullSlot.Ask(Me, StringTable.GetString(410256), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32032), Sentinels.Constants.GetInt(32036), NextTrack, Sentinels.Constants.GetInt(32040))
                        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32044) <> 0, StringTable.GetString(413330), Sentinels.Constants.GetInt(32048) <> 0, Sentinels.Constants.GetInt(32052) <> 0)
                        If Holder135.Compare(AuxiliaryInfo, "", Sentinels.Constants.GetInt(32056) <> 0) <> Sentinels.Constants.GetInt(32060) Then
                            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32064) <> 0, Holder223.Format(StringTable.GetString(413381), Holder415.ToText(CurrentFileSizeInKB), StringTable.GetString(61840), AuxiliaryInfo), Sentinels.Constants.GetInt(32068) <> 0, Sentinels.Constants.GetInt(32072) <> 0)
                        End If
                        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32076) <> 0, StringTable.GetString(413486), Sentinels.Constants.GetInt(32080) <> 0, Sentinels.Constants.GetInt(32084) <> 0)
                        ' With the same precedence, the entry is kept when CurrentFileSizeInKB
                        ' equals one constant, or when the second test on it holds and the size
                        ' measured from this entry's AuxiliaryInfo equals it. For a filter value
                        ' of 320, an entry measuring 320 passes the second branch and one
                        ' measuring 256 does not.
                        If CurrentFileSizeInKB = Sentinels.Constants.GetInt(32088) Or If(CurrentFileSizeInKB = Sentinels.Constants.GetInt(32092), 1, 0) = Sentinels.Constants.GetInt(32096) And SingletonHolder0243.MeasureSize(AuxiliaryInfo) = CurrentFileSizeInKB Then
                            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32100) <> 0, StringTable.GetString(413537), Sentinels.Constants.GetInt(32104) <> 0, Sentinels.Constants.GetInt(32108) <> 0)
                            ' Only entries that pass both filters reach Tracklist, and everything
                            ' after the parse loop works from this list.
                            Holder325.AddItem(Tracklist, NextTrack)
                            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32112) <> 0, Holder357.Concat(StringTable.GetString(413588), NextTrack), Sentinels.Constants.GetInt(32116) <> 0, Sentinels.Constants.GetInt(32120) <> 0)
                        Else
                            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32124) <> 0, StringTable.GetString(413681), Sentinels.Constants.GetInt(32128) <> 0, Sentinels.Constants.GetInt(32132) <> 0)
                        End If
                        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32136) <> 0, StringTable.GetString(413833), Sentinels.Constants.GetInt(32140) <> 0, Sentinels.Constants.GetInt(32144) <> 0)
                    End If
                    ' Parsing stops once the last-entry case has emptied AlbumIndex; otherwise
                    ' AlbumIndex is cut again at TracklistTrackStart plus a constant before the
                    ' next search.
                    If Holder135.Compare(AlbumIndex, "", Sentinels.Constants.GetInt(32148) <> 0) = Sentinels.Constants.GetInt(32152) Then
                        Exit Do
                    End If
                    AlbumIndex = Holder171.Left(AlbumIndex, TracklistTrackStart + Sentinels.Constants.GetInt(32156))
                Loop
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32160) <> 0, StringTable.GetString(413884), Sentinels.Constants.GetInt(32164) <> 0, Sentinels.Constants.GetInt(32168) <> 0)
                Dim TrackAlbumNumber As String = ""
                Dim VideoId As String = ""
                Dim VideoArtist As String = ""
                Dim VideoTitle As String = ""
                Dim VideoContent As String = ""
                Dim QualityTag As String = ""
                Dim DownloadName As String = ""
                Dim PreviousFolder As String = ""
                ' TargetFolder starts as the resolved BasePath and is not reset for each entry, so
                ' a subfolder appended for one track stays for all later tracks.
                Dim TargetFolder As String = Holder192.Resolve(Holder323.ResolvePath(Sentinels.AppContext.Settings), BasePath)
                ' Each flag of this form is decided only by the low eight bits of its constant.
                Dim UseAlbumSubfolder As Boolean = (Sentinels.Constants.GetInt(32172) And &HFF) <> 0
                Dim SubfolderName As String = StringTable.GetString(413935)
                ' With no collected entries, the call returns here, before TidalString is set or
                ' any folder or file is touched.
                If SingletonHolder1123.Count(Tracklist) = Sentinels.Constants.GetInt(32176) Then
                    Return Sentinels.Constants.GetInt(32180) <> 0
                End If
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32184) <> 0, StringTable.GetString(413944), Sentinels.Constants.GetInt(32188) <> 0, Sentinels.Constants.GetInt(32192) <> 0)
                ' TidalString is set to the last collected entry before the track-count query,
                ' whose content argument is empty.
                TidalString = Holder085.ReadString(SingletonHolder434.GetItem(Tracklist, SingletonHolder1123.Count(Tracklist) - Sentinels.Constants.GetInt(32196)))
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32200) <> 0, StringTable.GetString(413999), Sentinels.Constants.GetInt(32204) <> 0, Sentinels.Constants.GetInt(32208) <> 0)
                Dim TrackCountText As String = NullSlot.Ask(Me, StringTable.GetString(410256), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32212), Sentinels.Constants.GetInt(32216), "", Sentinels.Constants.GetInt(32220))
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32224) <> 0, StringTable.GetString(414054), Sentinels.Constants.GetInt(32228) <> 0, Sentinels.Constants.GetInt(32232) <> 0)
                ' A track count above the constant threshold replaces UseAlbumSubfolder with
                ' another constant flag; the per-track branch rereads the count for each entry.
                If SingletonHolder0243.MeasureSize(TrackCountText) > Sentinels.Constants.GetDouble(32236) Then
                    UseAlbumSubfolder = (Sentinels.Constants.GetInt(32244) And &HFF) <> 0
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32248) <> 0, Holder357.Concat(StringTable.GetString(414109), TrackCountText), Sentinels.Constants.GetInt(32252) <> 0, Sentinels.Constants.GetInt(32256) <> 0)
                End If
                ' DelayNeeded starts from a constant. It is set again each time a missing file is
                ' written and reset after every entry that reaches the write branch.
                Dim DelayNeeded As Boolean = (Sentinels.Constants.GetInt(32260) And &HFF) <> 0
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32264) <> 0, StringTable.GetString(414192), Sentinels.Constants.GetInt(32268) <> 0, Sentinels.Constants.GetInt(32272) <> 0)
                ' Each entry is assigned to TidalString in turn. The NullSlot.Ask calls in this
                ' loop receive Me rather than the entry, and the V2 branch copies TidalString into
                ' VideoContent.
                For Each TidalString In Tracklist
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32276) <> 0, StringTable.GetString(414241), Sentinels.Constants.GetInt(32280) <> 0, Sentinels.Constants.GetInt(32284) <> 0)
                    ' TrackTitle passes the asked value through RegistryEntry414.Repeat with a
                    ' constant count and a character from ChrW; it later becomes the first part of
                    ' FileName.
                    Dim TrackTitle As String = RegistryEntry414.Repeat(NullSlot.Ask(Me, StringTable.GetString(414290), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32288), Sentinels.Constants.GetInt(32292), "", Sentinels.Constants.GetInt(32296)), Sentinels.Constants.GetInt(32300), ChrW(Sentinels.Constants.GetInt(32304)))
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32308) <> 0, StringTable.GetString(414313), Sentinels.Constants.GetInt(32312) <> 0, Sentinels.Constants.GetInt(32316) <> 0)
                    Dim TrackName As String = NullSlot.Ask(Me, StringTable.GetString(399622), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32320), Sentinels.Constants.GetInt(32324), "", Sentinels.Constants.GetInt(32328))
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32332) <> 0, Holder357.Concat(StringTable.GetString(414362), TrackName), Sentinels.Constants.GetInt(32336) <> 0, Sentinels.Constants.GetInt(32340) <> 0)
                    TrackAlbumNumber = NullSlot.Ask(Me, StringTable.GetString(399521), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32344), Sentinels.Constants.GetInt(32348), "", Sentinels.Constants.GetInt(32352))
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32356) <> 0, Holder357.Concat(StringTable.GetString(414415), TrackAlbumNumber), Sentinels.Constants.GetInt(32360) <> 0, Sentinels.Constants.GetInt(32364) <> 0)
                    ' When this track's number does not give the expected comparison result
                    ' against the album's AlbumNumber, the number and a separator are put in front
                    ' of TrackName.
                    If Holder135.Compare(TrackAlbumNumber, AlbumNumber, Sentinels.Constants.GetInt(32368) <> 0) <> Sentinels.Constants.GetInt(32372) Then
                        TrackName = SingletonHolder4002.Join(TrackAlbumNumber, StringTable.GetString(61840), TrackName)
                        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32376) <> 0, Holder357.Concat(StringTable.GetString(414490), TrackName), Sentinels.Constants.GetInt(32380) <> 0, Sentinels.Constants.GetInt(32384) <> 0)
                    End If
                    ' A TrackTitle matching this string-table value is only logged, and the entry
                    ' produces no file.
                    If Holder135.Compare(TrackTitle, StringTable.GetString(61866), Sentinels.Constants.GetInt(32388) <> 0) = Sentinels.Constants.GetInt(32392) Then
                        Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32396) <> 0, StringTable.GetString(414581), Sentinels.Constants.GetInt(32400) <> 0, Sentinels.Constants.GetInt(32404) <> 0)
                    Else
                        VideoId = ""
                        VideoTitle = ""
                        ' In the V2 case, any exception while asking for VideoId or VideoTitle
                        ' skips the entry with Continue For. A VideoId that compares to the empty
                        ' string with the expected result skips it too.
                        If V2 Then
                            Try
                                VideoId = Holder171.Left(NullSlot.Ask(Me, StringTable.GetString(409200), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32408), Sentinels.Constants.GetInt(32412), "", Sentinels.Constants.GetInt(32416)), Sentinels.Constants.GetInt(32420))
                                VideoContent = TidalString
                                ' VideoContent gets the same rewrite that AlbumIndex got, keyed by
                                ' VideoId instead of OutputString, before VideoTitle is asked from
                                ' it.
                                VideoContent = Holder219.Replace(VideoContent, SingletonHolder4002.Join(StringTable.GetString(61863), VideoId, StringTable.GetString(412984)), SingletonHolder4002.Join(StringTable.GetString(61863), VideoId, StringTable.GetString(413001)))
                                VideoTitle = NullSlot.Ask(Me, StringTable.GetString(414680), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32424), Sentinels.Constants.GetInt(32428), VideoContent, Sentinels.Constants.GetInt(32432))
                            Catch ex As Exception
                                Continue For
                            End Try
                            If Holder135.Compare(VideoId, "", Sentinels.Constants.GetInt(32436) <> 0) = Sentinels.Constants.GetInt(32440) Then
                                Continue For
                            End If
                            VideoArtist = ""
                            ' Artist errors are swallowed. VideoArtist keeps whatever value it had
                            ' reached before the failure, possibly only partly cleaned by the
                            ' three replacements, and the entry continues.
                            Try
                                VideoArtist = NullSlot.Ask(Me, StringTable.GetString(401296), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32444), Sentinels.Constants.GetInt(32448), "", Sentinels.Constants.GetInt(32452))
                                VideoArtist = Holder219.Replace(VideoArtist, StringTable.GetString(12149), "")
                                VideoArtist = Holder219.Replace(VideoArtist, StringTable.GetString(8204), "")
                                VideoArtist = Holder219.Replace(VideoArtist, StringTable.GetString(58250), "")
                            Catch ex As Exception
                            End Try
                            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32456) <> 0, Holder357.Concat(StringTable.GetString(414691), VideoArtist), Sentinels.Constants.GetInt(32460) <> 0, Sentinels.Constants.GetInt(32464) <> 0)
                        End If
                        ' ReservedLength becomes the longest of three folder-plus-name lengths, or
                        ' the starting constant if that is larger, plus two more fixed string
                        ' lengths. For candidate lengths 40, 55 and 48, all above the start, it is
                        ' 55 before the two additions.
                        Dim ReservedLength As Integer = Sentinels.Constants.GetInt(32468)
                        If Holder168.GetLength(Holder357.Concat(IntermediateFilesFolder, StringTable.GetString(414764))) > ReservedLength Then
                            ReservedLength = Holder168.GetLength(Holder357.Concat(IntermediateFilesFolder, StringTable.GetString(414764)))
                        End If
                        If Holder168.GetLength(Holder357.Concat(StreamingFilesFolder, StringTable.GetString(414764))) > ReservedLength Then
                            ReservedLength = Holder168.GetLength(Holder357.Concat(StreamingFilesFolder, StringTable.GetString(414764)))
                        End If
                        If Holder168.GetLength(Holder357.Concat(StreamingFilesGallery, StringTable.GetString(414791))) > ReservedLength Then
                            ReservedLength = Holder168.GetLength(Holder357.Concat(StreamingFilesGallery, StringTable.GetString(414791)))
                        End If
                        ReservedLength += Holder168.GetLength(StringTable.GetString(414816))
                        ReservedLength += Holder168.GetLength(StringTable.GetString(402346))
                        ' A TrackName longer than a constant minus ReservedLength is cut, from a
                        ' constant start, to another constant minus ReservedLength characters. The
                        ' logged total is the new name length plus ReservedLength.
                        If Holder168.GetLength(TrackName) > Sentinels.Constants.GetInt(32472) - ReservedLength Then
                            TrackName = Holder160.Substring(TrackName, Sentinels.Constants.GetInt(32476), Sentinels.Constants.GetInt(32480) - ReservedLength)
                            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32484) <> 0, Holder223.Format(StringTable.GetString(414827), Holder415.ToText(Holder168.GetLength(TrackName) + ReservedLength), StringTable.GetString(414944), TrackName), Sentinels.Constants.GetInt(32488) <> 0, Sentinels.Constants.GetInt(32492) <> 0)
                        End If
                        ' TrackName is not length-checked again after cleaning, though the full
                        ' target path is checked further down.
                        TrackName = NeutralEmblem.Clean(Me, TrackName, Sentinels.Constants.GetInt(32496) <> 0, Sentinels.Constants.GetInt(32500) <> 0, Sentinels.Constants.GetInt(32504) <> 0)
                        Dim ArtistName As String = NullSlot.Ask(Me, StringTable.GetString(414961), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32508), Sentinels.Constants.GetInt(32512), "", Sentinels.Constants.GetInt(32516))
                        ArtistName = NameSanitizer.Sanitize(Me, ArtistName)
                        Dim AlbumTitle As String = NullSlot.Ask(Me, StringTable.GetString(414978), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32520), Sentinels.Constants.GetInt(32524), "", Sentinels.Constants.GetInt(32528))
                        ' TrackCountText is asked again for each entry here, and its first use is
                        ' the subfolder choice below.
                        TrackCountText = NullSlot.Ask(Me, StringTable.GetString(410256), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32532), Sentinels.Constants.GetInt(32536), "", Sentinels.Constants.GetInt(32540))
                        ' SubfolderName keeps its initial string-table value unless the parsed
                        ' count exceeds the constant; in that case it becomes the marker string
                        ' plus the count passed through RegistryEntry414.Repeat. The EndsWith
                        ' check stops the same subfolder from being appended again on later
                        ' entries. The folder is extended only when its tail slice equals that
                        ' same marker string.
                        If UseAlbumSubfolder Then
                            If SingletonHolder396.Parse(TrackCountText) > Sentinels.Constants.GetDouble(32544) Then
                                SubfolderName = Holder357.Concat(StringTable.GetString(411809), RegistryEntry414.Repeat(TrackCountText, Sentinels.Constants.GetInt(32552), ChrW(Sentinels.Constants.GetInt(32556))))
                            End If
                            If Not Holder413.EndsWith(TargetFolder, SubfolderName) Then
                                If Holder135.Compare(Holder160.Substring(TargetFolder, Holder168.GetLength(TargetFolder) - Sentinels.Constants.GetInt(32560), Sentinels.Constants.GetInt(32564)), StringTable.GetString(411809), Sentinels.Constants.GetInt(32568) <> 0) = Sentinels.Constants.GetInt(32572) Then
                                    TargetFolder = SingletonHolder4002.Join(Holder192.Resolve(Holder323.ResolvePath(Sentinels.AppContext.Settings), TargetFolder), StringTable.GetString(1411), SubfolderName)
                                End If
                            End If
                        End If
                        ' Two availability checks run in order. If either yields the expected
                        ' result against the same string-table value, the would-be path is logged
                        ' and nothing is written; only entries that pass both reach the write
                        ' branch.
                        Dim Availability As String = NullSlot.Ask(Me, StringTable.GetString(401328), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32576), Sentinels.Constants.GetInt(32580), "", Sentinels.Constants.GetInt(32584))
                        Dim FileName As String = SingletonHolder4002.Join(TrackTitle, StringTable.GetString(61840), TrackName)
                        If Holder135.Compare(Availability, StringTable.GetString(414985), Sentinels.Constants.GetInt(32588) <> 0) = Sentinels.Constants.GetInt(32592) Then
                            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32596) <> 0, Holder223.Format(StringTable.GetString(414996), TargetFolder, StringTable.GetString(1411), FileName), Sentinels.Constants.GetInt(32600) <> 0, Sentinels.Constants.GetInt(32604) <> 0)
                        Else
                            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32608) <> 0, StringTable.GetString(415144), Sentinels.Constants.GetInt(32612) <> 0, Sentinels.Constants.GetInt(32616) <> 0)
                            Dim StreamReady As String = NullSlot.Ask(Me, StringTable.GetString(401357), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32620), Sentinels.Constants.GetInt(32624), "", Sentinels.Constants.GetInt(32628))
                            If Holder135.Compare(StreamReady, StringTable.GetString(414985), Sentinels.Constants.GetInt(32632) <> 0) = Sentinels.Constants.GetInt(32636) Then
                                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32640) <> 0, Holder223.Format(StringTable.GetString(415195), TargetFolder, StringTable.GetString(1411), FileName), Sentinels.Constants.GetInt(32644) <> 0, Sentinels.Constants.GetInt(32648) <> 0)
                            Else
                                ' The result of this query is discarded.
                                NullSlot.Ask(Me, StringTable.GetString(401380), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32652), Sentinels.Constants.GetInt(32656), "", Sentinels.Constants.GetInt(32660))
                                QualityTag = NullSlot.Ask(Me, StringTable.GetString(400541), SearchOffset, TracklistTrackStart, Sentinels.Constants.GetInt(32664), Sentinels.Constants.GetInt(32668), "", Sentinels.Constants.GetInt(32672))
                                ' The same suffix is appended again after the shortening step
                                ' below, so a shortened name also ends with it.
                                FileName = Holder357.Concat(FileName, StringTable.GetString(392315))
                                Dim Overflow As Integer = Sentinels.Constants.GetInt(32676)
                                Dim FolderOverflow As Integer = Sentinels.Constants.GetInt(32680)
                                Dim GalleryOverflow As Integer = Sentinels.Constants.GetInt(32684)
                                ' MaxLength is one constant, or another in the V2 case, and both
                                ' the target path and the gallery path are measured against it.
                                Dim MaxLength As Integer = Sentinels.Constants.GetInt(32688)
                                If V2 Then
                                    MaxLength = Sentinels.Constants.GetInt(32692)
                                End If
                                ' Each overflow is how far its path exceeds MaxLength, and it
                                ' otherwise keeps its starting constant. With MaxLength 200, a
                                ' target path of 215 and a gallery path of 207 give overflows of
                                ' 15 and 7.
                                If Holder168.GetLength(SingletonHolder4002.Join(TargetFolder, StringTable.GetString(1411), FileName)) > MaxLength Then
                                    FolderOverflow = Holder168.GetLength(SingletonHolder4002.Join(TargetFolder, StringTable.GetString(1411), FileName)) - MaxLength
                                End If
                                If Holder168.GetLength(Holder357.Concat(StreamingFilesGallery, FileName)) > MaxLength Then
                                    GalleryOverflow = Holder168.GetLength(Holder357.Concat(StreamingFilesGallery, FileName)) - MaxLength
                                End If
                                ' The single Overflow used for shortening is the larger of
                                ' the folder and gallery overflows.
                                Overflow = Math.Max(FolderOverflow, GalleryOverflow)
                                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32696) <> 0, StringTable.GetString(415347), Sentinels.Constants.GetInt(32700) <> 0, Sentinels.Constants.GetInt(32704) <> 0)
                                If Overflow > Sentinels.Constants.GetInt(32708) Then
                                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32712) <> 0, Holder223.Format(StringTable.GetString(415400), TargetFolder, StringTable.GetString(1411), FileName), Sentinels.Constants.GetInt(32716) <> 0, Sentinels.Constants.GetInt(32720) <> 0)
                                    ' The name keeps its length minus Overflow and a constant,
                                    ' counted from a constant start, and then goes through
                                    ' RegistryEntry116.Shorten and gets the suffix again. For a
                                    ' 120-character name and an Overflow of 15, it keeps 120 − (15
                                    ' + that constant) characters before shortening.
                                    FileName = Holder357.Concat(RegistryEntry116.Shorten(Holder160.Substring(FileName, Sentinels.Constants.GetInt(32724), Holder168.GetLength(FileName) - (Overflow + Sentinels.Constants.GetInt(32728)))), StringTable.GetString(392315))
                                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32732) <> 0, Holder223.Format(StringTable.GetString(415489), TargetFolder, StringTable.GetString(1411), FileName), Sentinels.Constants.GetInt(32736) <> 0, Sentinels.Constants.GetInt(32740) <> 0)
                                End If
                                ' BaseFolder is the resolved BasePath with the joiner string
                                ' appended. It is recomputed for each entry that gets here and
                                ' becomes PostFolder after the loop.
                                BaseFolder = Holder357.Concat(Holder192.Resolve(Holder323.ResolvePath(Sentinels.AppContext.Settings), BasePath), StringTable.GetString(1411))
                                If V2 Then
                                    RegistryEntry294.CreateDirectoryInfo(Holder357.Concat(TargetFolder, StringTable.GetString(415576)))
                                End If
                                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32744) <> 0, Holder357.Concat(StringTable.GetString(415607), TargetFolder), Sentinels.Constants.GetInt(32748) <> 0, Sentinels.Constants.GetInt(32752) <> 0)
                                ' Tags and the later steps run only when the target file does not
                                ' yet exist; for an existing file, this branch only logs.
                                If Not Holder379.Exists(SingletonHolder4002.Join(TargetFolder, StringTable.GetString(1411), FileName)) Then
                                    ' Four tags are written under TargetFolder against FileName,
                                    ' the first one with an empty value.
                                    SingletonHolder1592.UpdateTag(Me, TargetFolder, StringTable.GetString(415670), "", FileName)
                                    SingletonHolder1592.UpdateTag(Me, TargetFolder, StringTable.GetString(415715), ArtistName, FileName)
                                    SingletonHolder1592.UpdateTag(Me, TargetFolder, StringTable.GetString(415740), AlbumTitle, FileName)
                                    SingletonHolder1592.UpdateTag(Me, TargetFolder, StringTable.GetString(415779), QualityTag, FileName)
                                    DelayNeeded = (Sentinels.Constants.GetInt(32756) And &HFF) <> 0
                                    ' The quality block needs both the V2 test and a QualityTag
                                    ' match with MQAQuality. And does not short-circuit, so the
                                    ' tag comparison runs either way.
                                    If If(V2, 1, 0) = Sentinels.Constants.GetInt(32760) And Holder135.Compare(QualityTag, MQAQuality, Sentinels.Constants.GetInt(32764) <> 0) = Sentinels.Constants.GetInt(32768) Then
                                        ' PreviousFolder starts empty and is set to OutputString
                                        ' after the block. OutputString does not change inside the
                                        ' loop, so every entry after the block's first run
                                        ' compares OutputString with itself.
                                        If Holder135.Compare(OutputString, PreviousFolder, Sentinels.Constants.GetInt(32772) <> 0) <> Sentinels.Constants.GetInt(32776) Then
                                            DownloadName = StringTable.GetString(3653)
                                            Dim DownloadSize As Integer = Sentinels.Constants.GetInt(32780)
                                            Dim DownloadFileName As String = FileName
                                            ' A trailing joiner string is cut off DownloadFileName
                                            ' by a constant count before it is joined to
                                            ' TargetFolder for the download.
                                            If Holder413.EndsWith(DownloadFileName, StringTable.GetString(1411)) Then
                                                DownloadFileName = Holder160.Substring(DownloadFileName, Sentinels.Constants.GetInt(32784), Holder168.GetLength(DownloadFileName) - Sentinels.Constants.GetInt(32788))
                                            End If
                                            Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32792) <> 0, Holder357.Concat(StringTable.GetString(415800), NullEmblem.Describe(Me, Sentinels.Constants.GetInt(32796) <> 0)), Sentinels.Constants.GetInt(32800) <> 0, Sentinels.Constants.GetInt(32804) <> 0)
                                            ' On failure, the user sees a message built from
                                            ' CurrentTrack and the current error text, and
                                            ' DownloadName is cleared; the info row and
                                            ' PostProcess then receive the cleared value. On
                                            ' success, the download tag is written only when
                                            ' reading it back gives the expected result against
                                            ' the empty string.
                                            If Not SingletonHolder3142.TryDownload(Me, CurrentTrack, StringTable.GetString(402357), SingletonHolder4002.Join(TargetFolder, StringTable.GetString(1411), DownloadFileName), Sentinels.Constants.GetInt(32808) <> 0, Sentinels.Constants.GetInt(32812) <> 0, DownloadSize, Decimal.Zero, "", DownloadName) Then
                                                ' VB array bounds are upper bounds, so the array's
                                                ' length is the constant. Its slots are filled by
                                                ' constant indices before JoinArray builds the
                                                ' message.
                                                Dim MessageParts As String() = New String(Sentinels.Constants.GetInt(32816) - 1) {}
                                                MessageParts(Sentinels.Constants.GetInt(32820)) = StringTable.GetString(415831)
                                                MessageParts(Sentinels.Constants.GetInt(32824)) = CurrentTrack
                                                MessageParts(Sentinels.Constants.GetInt(32828)) = StringTable.GetString(393318)
                                                MessageParts(Sentinels.Constants.GetInt(32832)) = SingletonHolder4242.GetErrorText(SingletonHolder448.GetCurrentError())
                                                MessageParts(Sentinels.Constants.GetInt(32836)) = StringTable.GetString(10655)
                                                SingletonHolder3762.ShowVbMessage(Holder061.JoinArray(MessageParts), CType(Sentinels.Constants.GetInt(32840), MsgBoxStyle), StringTable.GetString(402429))
                                                DownloadName = ""
                                            Else
                                                If Holder135.Compare(NeutralBeacon.ReadTag(Me, TargetFolder, StringTable.GetString(392058), StringTable.GetString(392079)), "", Sentinels.Constants.GetInt(32844) <> 0) = Sentinels.Constants.GetInt(32848) Then
                                                    SingletonHolder1592.UpdateTag(Me, TargetFolder, StringTable.GetString(392058), DownloadName, StringTable.GetString(403078))
                                                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32852) <> 0, Holder223.Format(StringTable.GetString(403551), DownloadName, StringTable.GetString(402640), TargetFolder), Sentinels.Constants.GetInt(32856) <> 0, Sentinels.Constants.GetInt(32860) <> 0)
                                                End If
                                            End If
                                            ' Release runs after both outcomes, on the name
                                            ' RegistryEntry055.BuildName derives from FileName.
                                            SingletonHolder0042.Release(SingletonHolder4002.Join(TargetFolder, StringTable.GetString(1411), RegistryEntry055.BuildName(Me, FileName)))
                                            PreviousFolder = OutputString
                                        End If
                                    End If
                                    ' V2 entries also get two video tags and one info row. Rows
                                    ' and RowIndex are new for each entry, and InfoFileName drops
                                    ' a constant count of trailing characters from FileName before
                                    ' adding its own suffix.
                                    If V2 Then
                                        SingletonHolder1592.UpdateTag(Me, TargetFolder, StringTable.GetString(415886), VideoId, FileName)
                                        SingletonHolder1592.UpdateTag(Me, TargetFolder, StringTable.GetString(415919), VideoTitle, FileName)
                                        Dim RowKey As String = ""
                                        Dim RowText As String = ""
                                        Dim RowIndex As Integer = Sentinels.Constants.GetInt(32864)
                                        Dim ArtistText As String = VideoArtist
                                        Dim Rows As ArrayList = Holder279.CreateList()
                                        Dim InfoFileName As String = Holder357.Concat(Holder160.Substring(FileName, Sentinels.Constants.GetInt(32868), Holder168.GetLength(FileName) - Sentinels.Constants.GetInt(32872)), StringTable.GetString(415960))
                                        ' Occurrences of one string in the artist text are
                                        ' replaced by another before the row text is formatted
                                        ' with the fixed row key.
                                        ArtistText = Holder219.Replace(ArtistText, StringTable.GetString(3653), StringTable.GetString(391082))
                                        RowKey = StringTable.GetString(403866)
                                        RowText = Holder223.Format(StringTable.GetString(403683), ArtistText, StringTable.GetString(391082), RowKey)
                                        ArtistInfoWriter.WriteRow(Me, RowIndex, RowKey, CountryCode, StringTable.GetString(403861), RowText, Holder357.Concat(TargetFolder, StringTable.GetString(415969)), Rows, InfoFileName, QualityTag, DownloadName)
                                    End If
                                    ' The tags that ReadInfo reads back from the written file are
                                    ' applied to that same path.
                                    SingletonHolder257.ApplyTags(SingletonHolder4002.Join(TargetFolder, StringTable.GetString(1411), FileName), SingletonHolder318.ReadInfo(SingletonHolder4002.Join(TargetFolder, StringTable.GetString(1411), FileName)))
                                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32876) <> 0, Holder223.Format(StringTable.GetString(416002), TargetFolder, StringTable.GetString(1411), FileName), Sentinels.Constants.GetInt(32880) <> 0, Sentinels.Constants.GetInt(32884) <> 0)
                                Else
                                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32888) <> 0, Holder223.Format(StringTable.GetString(416055), TargetFolder, StringTable.GetString(1411), FileName), Sentinels.Constants.GetInt(32892) <> 0, Sentinels.Constants.GetInt(32896) <> 0)
                                End If
                                ' The wait happens only in the V2 case, and only when DelayNeeded
                                ' is still set, either from the write above or from the previous
                                ' entry's reset.
                                If V2 Then
                                    If DelayNeeded Then
                                        Holder023.Wait(Sentinels.Constants.GetInt(32900))
                                    End If
                                End If
                                DelayNeeded = (Sentinels.Constants.GetInt(32904) And &HFF) <> 0
                            End If
                        End If
                    End If
                Next
                ' PostProcess gets OutputString, the folder recorded by the last entry to reach
                ' the write branch, and the last DownloadName, which is empty if no download
                ' succeeded or a failure cleared it.
                Dim PostFolder As String = BaseFolder
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32916) <> 0, Holder223.Format(StringTable.GetString(416171), OutputString, StringTable.GetString(416262), DownloadName), Sentinels.Constants.GetInt(32920) <> 0, Sentinels.Constants.GetInt(32924) <> 0)
                SingletonHolder196.PostProcess(Me, OutputString, PostFolder, Sentinels.Constants.GetInt(32928) <> 0, DownloadName)
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32932) <> 0, Holder357.Concat(StringTable.GetString(416279), OutputString), Sentinels.Constants.GetInt(32936) <> 0, Sentinels.Constants.GetInt(32940) <> 0)
                Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32944) <> 0, Holder357.Concat(StringTable.GetString(416368), OutputString), Sentinels.Constants.GetInt(32948) <> 0, Sentinels.Constants.GetInt(32952) <> 0)
                ' Reaching this line returns the final constant; the Catch below handles an
                ' exception thrown anywhere in the pass.
                Return Sentinels.Constants.GetInt(32956) <> 0
            Catch ex As Exception
                ' Once RetryCounter passes its limit, the error text is logged and the call
                ' returns. Before that, Continue Do restarts the whole pass with no wait between
                ' passes, rereading the file and rebuilding Tracklist.
                If RetryCounter > Sentinels.Constants.GetInt(32960) Then
                    Sentinel060.Log(Me, LogFileName, Sentinels.Constants.GetInt(32964) <> 0, Holder357.Concat(StringTable.GetString(416439), SingletonHolder4242.GetErrorText(SingletonHolder448.GetCurrentError())), Sentinels.Constants.GetInt(32968) <> 0, Sentinels.Constants.GetInt(32972) <> 0)
                    Return Sentinels.Constants.GetInt(32976) <> 0
                End If
                Continue Do
            End Try
        Loop
    End Function

End Class
