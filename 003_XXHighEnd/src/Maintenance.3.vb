' Rebuilds a working copy of the track table from the folders of the selected albums and shows a
' result for each album on one of eleven result buttons of the main form. CompareTracks first
' optionally resets those buttons, then brings the stored album index list in line with the list
' the user last clicked. A first pass reads only each album's status file to settle andFlag and,
' from it, loadAsAnd. A second pass adds file rows to TracksWorkTable, updates the fields of each
' row and, for a matching CompareType, builds ratio summaries. The passes share SelectedCountTC,
' TracksWorkTable, folderFiles, loadAsAnd and stateValue, so the first pass must finish before the
' second begins.
Imports System.Collections.ObjectModel
Imports System.IO
Imports Sentinels

Public Module Maintenance

    ''' <summary>
    ''' CompareType is read only at the two comparisons against StringTable.GetString(602041). Those
    ''' comparisons turn on the per-row ratio text and the per-album summaryText. With the default
    ''' "", summaryText keeps the "" set at the start of each album.
    ''' </summary>
    Public Sub CompareTracks(Optional CompareType As String = "")

        Dim item As ListViewItem
        Dim stateValue As Object
        Dim libraryFiles As ReadOnlyCollection(Of String)
        Dim countAdjusted As Boolean
        Dim albumIndex As Integer
        Dim selectedIndices As ListView.SelectedIndexCollection
        Dim librarySelected As ArrayList
        Dim status As String
        Dim folderFiles As ArrayList
        Dim firstLine As String
        Dim secondIndex As Integer
        Dim firstIndex As Integer
        Dim loadAsAnd As Boolean
        Dim startRow As Integer
        Dim rowCounter As Integer
        Dim andFlag As String
        Dim currentDir As String
        Dim reader As StreamReader
        Dim isApproximate As Boolean
        Dim titleText As String
        Dim artistText As String
        Dim spareText As String
        Dim ratio As Decimal
        Dim summaryText As String
        Dim rowSummary As String
        Dim spareCount As Integer
        Dim trackNumber As String
        Dim trackText As String
        Dim trackTitle As String
        Dim trackPath As String
        Dim dirValue As String
        Dim dirCount As Integer
        Dim averageText As String
        Dim dirSum As Double
        Dim fileName As String
        Dim spareRatio As Decimal
        Dim logValue As String
        Dim maxValue As String
        Dim folderSuffix As String
        Dim hasExclude As Boolean
        Dim lastNumber As String
        Dim rowIndex As Integer

        ' mainForm keeps the client for the whole run and is set to Nothing at the end, while many
        ' statements fetch it again through AppContext.ContextFactory.GetClient().
        Dim mainForm As XXHighEnd = AppContext.ContextFactory.GetClient()

        ' Both indices are read before anything is reset, because the restore block below passes
        ' firstIndex to Restore and secondIndex to Apply.
        firstIndex = Holder134.GetFirstIndex(AppContext.ContextFactory.GetClient())
        secondIndex = SingletonHolder388.GetSecondIndex(AppContext.ContextFactory.GetClient())

        ' The reset runs only when IsRestored returns False. It sets SelectedCountTC to a base
        ' value, which the second pass then raises or sets per album, and which the Select Case
        ' near the end uses to pick a button.
        If Not Holder226.IsRestored(AppContext.ContextFactory.GetClient()) Then

            mainForm.SelectedCountTC = Constants.GetInt(200936)

            Holder301.Reset(AppContext.ContextFactory.GetClient())
            SingletonHolder0742.Prepare(AppContext.ContextFactory.GetClient())
            SingletonHolder386.Restore(AppContext.ContextFactory.GetClient(), firstIndex)
            Holder132.Apply(AppContext.ContextFactory.GetClient(), secondIndex)

            ' Each of the eleven result buttons, 0 to 10, gets its state from its own constant, in
            ' the same order as Case 0 to Case 10 below.
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton0(), Constants.GetInt(200940) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton1(), Constants.GetInt(200944) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton2(), Constants.GetInt(200948) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton3(), Constants.GetInt(200952) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton4(), Constants.GetInt(200956) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton5(), Constants.GetInt(200960) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton6(), Constants.GetInt(200964) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton7(), Constants.GetInt(200968) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton8(), Constants.GetInt(200972) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton9(), Constants.GetInt(200976) <> 0)
            Holder080.SetState(AppContext.ContextFactory.GetClient().GetResultButton10(), Constants.GetInt(200980) <> 0)

            ' Once its state is set, each of the same eleven buttons has the target returned by
            ' GetTarget passed to Release.
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton0()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton1()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton2()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton3()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton4()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton5()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton6()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton7()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton8()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton9()))
            SingletonHolder4052.Release(SingletonHolder1413.GetTarget(AppContext.ContextFactory.GetClient().GetResultButton10()))
        End If

        ' librarySelected takes the checked indices of the library list when the selection
        ' checkbox is checked, and the selected indices otherwise.
        librarySelected = Holder279.CreateList()

        If Not SingletonHolder330.IsChecked(mainForm.FramebtnCheckBoxLibrarySelection) Then
            Holder191.AddItems(librarySelected, Sentinel272.GetSelectedIndices(mainForm.GetLibraryList()))
        Else
            Holder191.AddItems(librarySelected, Sentinel212.GetCheckedIndices(mainForm.GetLibraryList()))
        End If

        ' Validation comes after the button reset and the list build, so a failed check returns
        ' with those already done but with no work table copied and nothing logged.
        If Not Sentinel152.Validate(mainForm) Then
            Exit Sub
        End If

        ' Each run replaces TracksWorkTable with a copy of TrackTable, so the rows added below go
        ' to the copy, and it is refreshed before first use.
        mainForm.TracksWorkTable = OpenPlaceholder.CopyTable(mainForm.TrackTable)

        WorkTableRefresher.Refresh(mainForm.TracksWorkTable)

        folderFiles = Holder279.CreateList()
        ' loadAsAnd starts from a constant. The first pass may set it afterwards, and the
        ' late-bound call in the second pass can change it again.
        loadAsAnd = Constants.GetInt(200984) <> 0
        ' Only the low eight bits of the constant decide countAdjusted: a value of 256 gives
        ' False, while 257 gives True.
        countAdjusted = (Constants.GetInt(200988) And &HFF) <> 0
        startRow = Constants.GetInt(200992)
        firstLine = ""
        ' andFlag starts empty, so the first album's comparisons in the first pass are made
        ' against "".
        andFlag = ""
        status = ""
        stateValue = Nothing

        ' The selected-album count is logged before and after the sync below, so the two log lines
        ' show whether the sync replaced the list.
        Holder037.WriteLog(Logfilename, Constants.GetInt(200996) <> 0, Holder357.Concat(StringTable.GetString(740359), Holder415.ToText(SingletonHolder1123.Count(mainForm.SelectedAlbumsIndexesArrayListPublicSeq))), Constants.GetInt(201000) <> 0, Constants.GetInt(201004) <> 0)

        ' When LastClickedItem matches StringTable.GetString(52939), the stored index list is
        ' rebuilt from the library list's selection, but only if the two counts differ. A list
        ' with the same count but different indices is kept as it is.
        If Holder135.Compare(mainForm.LastClickedItem, StringTable.GetString(52939), Constants.GetInt(201008) <> 0) = Constants.GetInt(201012) Then

            If SingletonHolder1123.Count(mainForm.SelectedAlbumsIndexesArrayListPublicSeq) <> SingletonHolder118.GetCount(Sentinel272.GetSelectedIndices(mainForm.GetLibraryList())) Then

                Holder303.Clear(mainForm.SelectedAlbumsIndexesArrayListPublicSeq)
                Holder191.AddItems(mainForm.SelectedAlbumsIndexesArrayListPublicSeq, Sentinel272.GetSelectedIndices(mainForm.GetLibraryList()))

            End If

        End If

        ' For the album list the rebuild does not compare counts. It happens whenever more
        ' album-list rows are selected than Constants.GetInt(201024).
        If Holder135.Compare(mainForm.LastClickedItem, StringTable.GetString(52942), Constants.GetInt(201016) <> 0) = Constants.GetInt(201020) Then

            If SingletonHolder118.GetCount(Sentinel272.GetSelectedIndices(mainForm.GetAlbumList())) > Constants.GetInt(201024) Then

                Holder303.Clear(mainForm.SelectedAlbumsIndexesArrayListPublicSeq)
                Holder191.AddItems(mainForm.SelectedAlbumsIndexesArrayListPublicSeq, Sentinel272.GetSelectedIndices(mainForm.GetAlbumList()))

            End If

        End If

        Holder037.WriteLog(Logfilename, Constants.GetInt(201028) <> 0, Holder357.Concat(StringTable.GetString(740474), Holder415.ToText(SingletonHolder1123.Count(mainForm.SelectedAlbumsIndexesArrayListPublicSeq))), Constants.GetInt(201032) <> 0, Constants.GetInt(201036) <> 0)

        ' The first pass adds no rows. It only reads status files to settle andFlag, which decides
        ' loadAsAnd before any file is loaded.
        For Each albumIndex In mainForm.SelectedAlbumsIndexesArrayListPublicSeq

            ' RegistryEntry136.Update is called with the shared stateValue at the start and end of
            ' every album in both passes.
            RegistryEntry136.Update(mainForm, stateValue, Constants.GetInt(201040) <> 0, Constants.GetInt(201044) <> 0, Constants.GetInt(201048))

            ' The same LastClickedItem test as in the sync above picks the list, so albumIndex
            ' points into the list the indices came from.
            If Holder135.Compare(mainForm.LastClickedItem, StringTable.GetString(52939), Constants.GetInt(201052) <> 0) = Constants.GetInt(201056) Then
                item = ThinLabel.GetItem(Holder112.GetItems(mainForm.GetLibraryList()), albumIndex)
            Else
                item = ThinLabel.GetItem(Holder112.GetItems(mainForm.GetAlbumList()), albumIndex)
            End If

            ' The folder path comes from the item's tag through GetPath and Normalize. The second
            ' pass repeats this exact chain, so both passes must derive the same folder for an
            ' album.
            Dim folderPath As String = VoidTicket.Normalize(mainForm, RegistryEntry010.GetPath(mainForm, Holder085.ReadString(Holder115.GetTag(item)), Constants.GetInt(201060) <> 0, Constants.GetInt(201064)), "")

            Holder037.WriteLog(Logfilename, Constants.GetInt(201068) <> 0, Holder357.Concat(StringTable.GetString(740589), folderPath), Constants.GetInt(201072) <> 0, Constants.GetInt(201076) <> 0)

            ' A path matching StringTable.GetString(554872) is resolved against the settings path,
            ' and StringTable.GetString(1411) is appended. The same string is used as the
            ' separator when the status file is opened below.
            If Holder413.Matches(folderPath, StringTable.GetString(554872)) Then
                folderPath = Holder357.Concat(Holder192.Resolve(Holder323.ResolvePath(AppContext.Settings), folderPath), StringTable.GetString(1411))
            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201080) <> 0, Holder357.Concat(StringTable.GetString(740614), folderPath), Constants.GetInt(201084) <> 0, Constants.GetInt(201088) <> 0)

            ' status is cleared for each album so that a file name found for the previous album
            ' does not carry over.
            status = ""

            ' The two candidate status file names are probed in order and the first one present
            ' wins. If neither exists, status stays "" and the album is skipped in this pass.
            If Holder379.Exists(Holder357.Concat(folderPath, StringTable.GetString(403010))) Then
                status = StringTable.GetString(403010)
                Holder037.WriteLog(Logfilename, Constants.GetInt(201092) <> 0, StringTable.GetString(740627), Constants.GetInt(201096) <> 0, Constants.GetInt(201100) <> 0)
            ElseIf Holder379.Exists(Holder357.Concat(folderPath, StringTable.GetString(403179))) Then
                status = StringTable.GetString(403179)
                Holder037.WriteLog(Logfilename, Constants.GetInt(201104) <> 0, StringTable.GetString(740638), Constants.GetInt(201108) <> 0, Constants.GetInt(201112) <> 0)
            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201116) <> 0, StringTable.GetString(740649), Constants.GetInt(201120) <> 0, Constants.GetInt(201124) <> 0)

            ' The comparison of status against "" gates the whole file search, so albums without a
            ' status file leave andFlag unchanged.
            If Holder135.Compare(status, "", Constants.GetInt(201128) <> 0) <> Constants.GetInt(201132) Then

                ' VB array bounds are upper bounds, so GetInt(201140) - 1 yields an array of
                ' GetInt(201140) patterns.
                Dim patterns(Constants.GetInt(201140) - 1) As String
                patterns(Constants.GetInt(201144)) = StringTable.GetString(740660)
                ' The first search uses pattern StringTable.GetString(740660). When the count
                ' equals Constants.GetInt(201148), a second search with
                ' StringTable.GetString(566664) replaces the result.
                libraryFiles = Holder267.GetFiles(Holder323.ResolvePath(AppContext.Settings), folderPath, CType(Constants.GetInt(201136), FileIO.SearchOption), patterns)

                If Holder306.GetCount(libraryFiles) = Constants.GetInt(201148) Then
                    patterns = New String(Constants.GetInt(201156) - 1) {}
                    patterns(Constants.GetInt(201160)) = StringTable.GetString(566664)
                    libraryFiles = Holder267.GetFiles(Holder323.ResolvePath(AppContext.Settings), folderPath, CType(Constants.GetInt(201152), FileIO.SearchOption), patterns)
                End If

                Holder037.WriteLog(Logfilename, Constants.GetInt(201164) <> 0, StringTable.GetString(740681), Constants.GetInt(201168) <> 0, Constants.GetInt(201172) <> 0)

                ' currentDir is the directory name of the album folder with a separator appended,
                ' then cut with Substring. It matters only to the condition below.
                currentDir = Holder160.Substring(Holder357.Concat(Holder194.GetDirectoryName(Holder323.ResolvePath(AppContext.Settings), SingletonHolder3582.GetFolder(mainForm, folderPath)), Holder435.GetSeparator(Constants.GetInt(201176))), Constants.GetInt(201180), Constants.GetInt(201184))

                Holder037.WriteLog(Logfilename, Constants.GetInt(201188) <> 0, Holder357.Concat(StringTable.GetString(740692), currentDir), Constants.GetInt(201192) <> 0, Constants.GetInt(201196) <> 0)

                ' VB gives And higher precedence than Or, so this reads A Or (B And C): a count
                ' equal to GetInt(201200) enters on its own, while a count equal to GetInt(201204)
                ' also needs the currentDir comparison to match.
                If Holder306.GetCount(libraryFiles) = Constants.GetInt(201200) Or Holder306.GetCount(libraryFiles) = Constants.GetInt(201204) And Holder135.Compare(currentDir, StringTable.GetString(740727), Constants.GetInt(201208) <> 0) = Constants.GetInt(201212) Then

                    Holder037.WriteLog(Logfilename, Constants.GetInt(201216) <> 0, StringTable.GetString(740748), Constants.GetInt(201220) <> 0, Constants.GetInt(201224) <> 0)

                    ' The reader opens the status file found earlier, joined from folderPath,
                    ' StringTable.GetString(1411) and status.
                    reader = Holder436.OpenReader(Holder323.ResolvePath(AppContext.Settings), SingletonHolder4002.Join(folderPath, StringTable.GetString(1411), status))

                    ' The first line is discarded. Only whether a second line exists matters to
                    ' andFlag.
                    Holder324.ReadLine(reader)

                    If Not Holder380.AtEnd(reader) Then

                        Holder037.WriteLog(Logfilename, Constants.GetInt(201228) <> 0, StringTable.GetString(740757), Constants.GetInt(201232) <> 0, Constants.GetInt(201236) <> 0)

                        firstLine = Holder324.ReadLine(reader)

                        ' andFlag holds one of three values. StringTable.GetString(61423) records
                        ' a status file with a second line. StringTable.GetString(56102) records
                        ' one without a second line, or a folder with too many files.
                        ' StringTable.GetString(527646) ends the pass. Each album is compared
                        ' against the value the other kind would have left.
                        If Holder135.Compare(andFlag, StringTable.GetString(56102), Constants.GetInt(201240) <> 0) = Constants.GetInt(201244) Then
                            andFlag = StringTable.GetString(527646)
                            Holder037.WriteLog(Logfilename, Constants.GetInt(201248) <> 0, StringTable.GetString(740766), Constants.GetInt(201252) <> 0, Constants.GetInt(201256) <> 0)
                            ' The reader is closed here because Exit For skips the Close after the
                            ' If block, which would otherwise leave the file open.
                            Holder268.Close(reader)
                            Exit For
                        End If

                        ' Reaching this line means the comparison did not end the pass, so the
                        ' album is recorded with the second-line value.
                        andFlag = StringTable.GetString(61423)
                        Holder037.WriteLog(Logfilename, Constants.GetInt(201260) <> 0, StringTable.GetString(740775), Constants.GetInt(201264) <> 0, Constants.GetInt(201268) <> 0)

                    Else

                        ' The status file has nothing after its first line.
                        Holder037.WriteLog(Logfilename, Constants.GetInt(201272) <> 0, StringTable.GetString(740784), Constants.GetInt(201276) <> 0, Constants.GetInt(201280) <> 0)

                        If Holder135.Compare(andFlag, StringTable.GetString(61423), Constants.GetInt(201284) <> 0) = Constants.GetInt(201288) Then
                            andFlag = StringTable.GetString(527646)
                            Holder037.WriteLog(Logfilename, Constants.GetInt(201292) <> 0, StringTable.GetString(740784), Constants.GetInt(201296) <> 0, Constants.GetInt(201300) <> 0)
                            ' This close is also needed because Exit For bypasses the shared Close
                            ' below.
                            Holder268.Close(reader)
                            Exit For
                        End If

                        ' An album without a second line is recorded with the no-line value, which
                        ' the next album with a second line compares against.
                        andFlag = StringTable.GetString(56102)
                        Holder037.WriteLog(Logfilename, Constants.GetInt(201304) <> 0, StringTable.GetString(740793), Constants.GetInt(201308) <> 0, Constants.GetInt(201312) <> 0)

                    End If

                    ' This is the normal close for both reader branches when the loop continues.
                    Holder268.Close(reader)

                Else

                    ' In this branch no reader is opened. The decision rests only on how many
                    ' files the search returned.
                    Holder037.WriteLog(Logfilename, Constants.GetInt(201316) <> 0, StringTable.GetString(740802), Constants.GetInt(201320) <> 0, Constants.GetInt(201324) <> 0)

                    ' andFlag changes here only when the count exceeds Constants.GetInt(201328).
                    ' Smaller counts leave it as the previous album set it.
                    If Holder306.GetCount(libraryFiles) > Constants.GetInt(201328) Then

                        Holder037.WriteLog(Logfilename, Constants.GetInt(201332) <> 0, StringTable.GetString(740811), Constants.GetInt(201336) <> 0, Constants.GetInt(201340) <> 0)

                        ' This branch flips andFlag the same way and also leaves the loop.
                        ' A later album therefore cannot overwrite StringTable.GetString(527646)
                        ' with one of the other two values.
                        If Holder135.Compare(andFlag, StringTable.GetString(61423), Constants.GetInt(201344) <> 0) = Constants.GetInt(201348) Then
                            andFlag = StringTable.GetString(527646)
                            Holder037.WriteLog(Logfilename, Constants.GetInt(201352) <> 0, StringTable.GetString(740820), Constants.GetInt(201356) <> 0, Constants.GetInt(201360) <> 0)
                            Exit For
                        Else
                            ' A folder with many files is recorded with the same value as a status
                            ' file that has no second line.
                            andFlag = StringTable.GetString(56102)
                            Holder037.WriteLog(Logfilename, Constants.GetInt(201364) <> 0, StringTable.GetString(740829), Constants.GetInt(201368) <> 0, Constants.GetInt(201372) <> 0)
                        End If

                    End If

                End If

            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201376) <> 0, StringTable.GetString(740840), Constants.GetInt(201380) <> 0, Constants.GetInt(201384) <> 0)

            ' This closing progress update pairs with the one at the top of the loop. Albums that
            ' leave through Exit For skip it.
            RegistryEntry136.Update(mainForm, stateValue, Constants.GetInt(201388) <> 0, Constants.GetInt(201392) <> 0, Constants.GetInt(201396))

        Next

        ' loadAsAnd is overridden only when the final andFlag matches
        ' StringTable.GetString(61423). Otherwise it keeps the value set before the first pass.
        If Holder135.Compare(andFlag, StringTable.GetString(61423), Constants.GetInt(201400) <> 0) = Constants.GetInt(201404) Then
            loadAsAnd = Constants.GetInt(201408) <> 0
        End If

        Holder037.WriteLog(Logfilename, Constants.GetInt(201412) <> 0, Holder357.Concat(StringTable.GetString(740851), andFlag), Constants.GetInt(201416) <> 0, Constants.GetInt(201420) <> 0)

        ' rowCounter is the row number given to MuteMarker.AddRow. In loadAsAnd mode it keeps
        ' growing across albums, and otherwise it restarts for each album.
        rowCounter = Constants.GetInt(201424)

        ' The second pass loads files and fills rows, album by album, in the same order as the
        ' first pass.
        For Each albumIndex In mainForm.SelectedAlbumsIndexesArrayListPublicSeq

            RegistryEntry136.Update(mainForm, stateValue, Constants.GetInt(201428) <> 0, Constants.GetInt(201432) <> 0, Constants.GetInt(201436))

            Holder037.WriteLog(Logfilename, Constants.GetInt(201440) <> 0, StringTable.GetString(740876), Constants.GetInt(201444) <> 0, Constants.GetInt(201448) <> 0)

            If Holder135.Compare(mainForm.LastClickedItem, StringTable.GetString(52939), Constants.GetInt(201452) <> 0) = Constants.GetInt(201456) Then
                item = ThinLabel.GetItem(Holder112.GetItems(mainForm.GetLibraryList()), albumIndex)
            Else
                item = ThinLabel.GetItem(Holder112.GetItems(mainForm.GetAlbumList()), albumIndex)
            End If

            ' Without loadAsAnd, each album moves SelectedCountTC by Constants.GetInt(201472), so
            ' successive albums reach different Case values below. With loadAsAnd it is set to one
            ' fixed value, so every album reaches the same Case.
            If Not loadAsAnd Then
                Holder037.WriteLog(Logfilename, Constants.GetInt(201460) <> 0, StringTable.GetString(740885), Constants.GetInt(201464) <> 0, Constants.GetInt(201468) <> 0)
                mainForm.SelectedCountTC = mainForm.SelectedCountTC + Constants.GetInt(201472)
            Else
                Holder037.WriteLog(Logfilename, Constants.GetInt(201476) <> 0, StringTable.GetString(740894), Constants.GetInt(201480) <> 0, Constants.GetInt(201484) <> 0)
                mainForm.SelectedCountTC = Constants.GetInt(201488)
            End If

            ' This must match the path derivation of the first pass.
            Dim currentPath As String = VoidTicket.Normalize(mainForm, RegistryEntry010.GetPath(mainForm, Holder085.ReadString(Holder115.GetTag(item)), Constants.GetInt(201492) <> 0, Constants.GetInt(201496)), "")

            Holder037.WriteLog(Logfilename, Constants.GetInt(201500) <> 0, Holder357.Concat(StringTable.GetString(740903), currentPath), Constants.GetInt(201504) <> 0, Constants.GetInt(201508) <> 0)

            If Holder413.Matches(currentPath, StringTable.GetString(554872)) Then
                currentPath = Holder357.Concat(Holder192.Resolve(Holder323.ResolvePath(AppContext.Settings), currentPath), StringTable.GetString(1411))
            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201512) <> 0, Holder357.Concat(StringTable.GetString(740928), currentPath), Constants.GetInt(201516) <> 0, Constants.GetInt(201520) <> 0)

            ' Both values are cleared so that nothing from the previous album is reused.
            firstLine = ""
            status = ""

            If Holder379.Exists(Holder357.Concat(currentPath, StringTable.GetString(403010))) Then
                status = StringTable.GetString(403010)
                Holder037.WriteLog(Logfilename, Constants.GetInt(201524) <> 0, StringTable.GetString(740627), Constants.GetInt(201528) <> 0, Constants.GetInt(201532) <> 0)
            ElseIf Holder379.Exists(Holder357.Concat(currentPath, StringTable.GetString(403179))) Then
                status = StringTable.GetString(403179)
                Holder037.WriteLog(Logfilename, Constants.GetInt(201536) <> 0, StringTable.GetString(740638), Constants.GetInt(201540) <> 0, Constants.GetInt(201544) <> 0)
            End If

            ' Only albums with a status file reach the exclusion check and the late-bound call.
            If Holder135.Compare(status, "", Constants.GetInt(201548) <> 0) <> Constants.GetInt(201552) Then

                Holder037.WriteLog(Logfilename, Constants.GetInt(201556) <> 0, StringTable.GetString(740943), Constants.GetInt(201560) <> 0, Constants.GetInt(201564) <> 0)

                hasExclude = Constants.GetInt(201568) <> 0

                ' The late-bound call is made only when the file StringTable.GetString(419439) is
                ' missing. The same file decides folderSuffix further down.
                If Not Holder379.Exists(Holder357.Concat(currentPath, StringTable.GetString(419439))) Then

                    Holder037.WriteLog(Logfilename, Constants.GetInt(201572) <> 0, StringTable.GetString(740952), Constants.GetInt(201576) <> 0, Constants.GetInt(201580) <> 0)

                    hasExclude = Constants.GetInt(201584) <> 0

                    ' The wait cursor is set before the call and restored on both ways out, the
                    ' skip at 349 and the normal path at 361.
                    SingletonHolder382.SetCursor(mainForm, Holder091.WaitCursor())

                    ' The method named by StringTable.GetString(558441) is invoked by name on
                    ' mainForm.Tidal with two arguments: the status file path (currentPath joined
                    ' with status) and the current loadAsAnd.
                    Dim tidalTarget As Object = mainForm.Tidal
                    Dim tidalMethod As String = StringTable.GetString(558441)
                    Dim lateArgs(Constants.GetInt(201588) - 1) As Object
                    lateArgs(Constants.GetInt(201592)) = Holder357.Concat(currentPath, status)
                    lateArgs(Constants.GetInt(201596)) = loadAsAnd
                    Dim copyBack(Constants.GetInt(201600) - 1) As Boolean
                    copyBack(Constants.GetInt(201604)) = Constants.GetInt(201608) <> 0
                    copyBack(Constants.GetInt(201612)) = Constants.GetInt(201616) <> 0

                    Dim callResult As Object = SingletonHolder2323.InvokeMember(tidalTarget, Nothing, tidalMethod, lateArgs, Nothing, Nothing, copyBack)

                    ' After the call, copyBack is checked. When its entry is set, the second
                    ' argument is unwrapped and converted to Boolean into loadAsAnd, so the callee
                    ' can switch the mode for this album and for later ones.
                    If copyBack(Constants.GetInt(201620)) Then
                        loadAsAnd = DirectCast(Holder165.ConvertTo(Holder008.Unwrap(lateArgs(Constants.GetInt(201624))), SingletonHolder2033.FromHandle(GetType(Boolean).TypeHandle)), Boolean)
                    End If

                    ' If the call's result tests as set, the album is dropped. The cursor is
                    ' restored, SelectedCountTC is lowered by Constants.GetInt(201640), and
                    ' progress is updated before moving to the next album.
                    If Holder229.IsOptionSet(Holder021.GetValue(callResult)) Then

                        Holder037.WriteLog(Logfilename, Constants.GetInt(201628) <> 0, StringTable.GetString(740961), Constants.GetInt(201632) <> 0, Constants.GetInt(201636) <> 0)

                        SingletonHolder382.SetCursor(mainForm, SingletonHolder4062.DefaultCursor())

                        mainForm.SelectedCountTC = mainForm.SelectedCountTC - Constants.GetInt(201640)

                        ' This update stands in for the one at the end of the loop, which Continue
                        ' For skips together with the rows and ShowResult.
                        RegistryEntry136.Update(mainForm, stateValue, Constants.GetInt(201644) <> 0, Constants.GetInt(201648) <> 0, Constants.GetInt(201652))

                        Continue For

                    End If

                    Holder037.WriteLog(Logfilename, Constants.GetInt(201656) <> 0, StringTable.GetString(740970), Constants.GetInt(201660) <> 0, Constants.GetInt(201664) <> 0)

                    SingletonHolder382.SetCursor(mainForm, SingletonHolder4062.DefaultCursor())

                    ' The form is refreshed after a call that was not rejected, before the files
                    ' are loaded.
                    SingletonHolder414.Refresh(mainForm)

                End If

            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201668) <> 0, StringTable.GetString(740979), Constants.GetInt(201672) <> 0, Constants.GetInt(201676) <> 0)

            ' Without loadAsAnd, each album starts with an empty folderFiles and a refreshed work
            ' table. With it, both keep what earlier albums added.
            If Not loadAsAnd Then
                Holder303.Clear(folderFiles)
                WorkTableRefresher.Refresh(mainForm.TracksWorkTable)
            End If

            folderSuffix = ""

            ' folderSuffix is set only when the file StringTable.GetString(419439) exists, and it
            ' is extended when StringTable.GetString(456213) also exists.
            If Holder379.Exists(Holder357.Concat(currentPath, StringTable.GetString(419439))) Then
                folderSuffix = StringTable.GetString(456198)
                If Holder379.Exists(Holder357.Concat(currentPath, StringTable.GetString(456213))) Then
                    folderSuffix = Holder357.Concat(folderSuffix, StringTable.GetString(456234))
                End If
            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201680) <> 0, StringTable.GetString(740988), Constants.GetInt(201684) <> 0, Constants.GetInt(201688) <> 0)

            artistText = ""
            titleText = ""

            ' artistText is cleared before Analyze receives it together with the cleaned path. The
            ' returned text becomes titleText.
            titleText = SingletonHolder2353.Analyze(mainForm, SingletonHolder2403.CleanPath(currentPath), artistText, Constants.GetInt(201692) <> 0, Constants.GetInt(201696) <> 0, Constants.GetInt(201700) <> 0, Constants.GetInt(201704) <> 0, Constants.GetInt(201708) <> 0, Constants.GetInt(201712) <> 0, Constants.GetInt(201716) <> 0, Constants.GetInt(201720) <> 0, Constants.GetInt(201724) <> 0)

            ' The header text built from artist, title and suffix is updated only when albums are
            ' not loaded together.
            If Not loadAsAnd Then
                Holder037.WriteLog(Logfilename, Constants.GetInt(201728) <> 0, StringTable.GetString(740997), Constants.GetInt(201732) <> 0, Constants.GetInt(201736) <> 0)
                SelectionCountUpdater.Update(mainForm.SelectedCountTC, artistText, titleText, folderSuffix)
            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201740) <> 0, StringTable.GetString(741006), Constants.GetInt(201744) <> 0, Constants.GetInt(201748) <> 0)

            ' LoadFiles is given currentPath and folderFiles. The steps after it read entries from
            ' folderFiles.
            SingletonHolder366.LoadFiles(AppContext.ContextFactory.GetClient(), currentPath, folderFiles, Constants.GetInt(201752) <> 0)

            Holder037.WriteLog(Logfilename, Constants.GetInt(201756) <> 0, StringTable.GetString(741015), Constants.GetInt(201760) <> 0, Constants.GetInt(201764) <> 0)

            If loadAsAnd Then

                Holder037.WriteLog(Logfilename, Constants.GetInt(201768) <> 0, StringTable.GetString(741024), Constants.GetInt(201772) <> 0, Constants.GetInt(201776) <> 0)

                ' In loadAsAnd mode only one row is added per album, built from the last entry of
                ' folderFiles, which keeps entries from earlier albums.
                rowCounter += Constants.GetInt(201780)

                Dim entryList As ArrayList = folderFiles
                ' lastIndex is the count of folderFiles minus Constants.GetInt(201784). The entry
                ' read there is written back as a string after AddRow.
                Dim lastIndex As Integer = SingletonHolder1123.Count(folderFiles) - Constants.GetInt(201784)
                Dim lastEntry As String = Holder085.ReadString(SingletonHolder434.GetItem(entryList, lastIndex))
                MuteMarker.AddRow(mainForm, lastEntry, rowCounter, Constants.GetInt(201788), mainForm.TracksWorkTable, Constants.GetInt(201792) <> 0, "")
                Holder381.SetItem(entryList, lastIndex, lastEntry)

                ' This block runs while countAdjusted is False. It takes the number text from the
                ' last row of the work table and puts it into the header.
                If Not countAdjusted Then

                    Holder037.WriteLog(Logfilename, Constants.GetInt(201796) <> 0, StringTable.GetString(741033), Constants.GetInt(201800) <> 0, Constants.GetInt(201804) <> 0)

                    lastNumber = Holder085.ReadString(SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), Sentinel067.GetCount(Sentinel127.GetRows(mainForm.TracksWorkTable)) - Constants.GetInt(201808)), Constants.GetInt(201812)))

                    ' Up to three cuts are made with Left, each only when the checked substring of
                    ' the current text is empty, so trailing blank positions are dropped one step
                    ' at a time.
                    If PatternMatcher.IsEmpty(Holder160.Substring(lastNumber, Constants.GetInt(201816), Constants.GetInt(201820))) Then
                        lastNumber = Holder171.Left(lastNumber, Constants.GetInt(201824))
                        If PatternMatcher.IsEmpty(Holder160.Substring(lastNumber, Constants.GetInt(201828), Constants.GetInt(201832))) Then
                            lastNumber = Holder171.Left(lastNumber, Constants.GetInt(201836))
                            If PatternMatcher.IsEmpty(Holder160.Substring(lastNumber, Constants.GetInt(201840), Constants.GetInt(201844))) Then
                                lastNumber = Holder171.Left(lastNumber, Constants.GetInt(201848))
                            End If
                        End If
                    End If

                    lastNumber = SingletonHolder019.TrimText(lastNumber)

                    ' A final cut and trim happen when the tail of the text matches
                    ' StringTable.GetString(3653).
                    If Holder135.Compare(Holder160.Substring(lastNumber, Constants.GetInt(201852), Constants.GetInt(201856)), StringTable.GetString(3653), Constants.GetInt(201860) <> 0) = Constants.GetInt(201864) Then
                        lastNumber = Holder171.Left(lastNumber, Constants.GetInt(201868))
                        lastNumber = SingletonHolder019.TrimText(lastNumber)
                    End If

                    SelectionCountUpdater.Update(mainForm.SelectedCountTC, "", lastNumber, folderSuffix)

                    ' countAdjusted is recomputed from the low byte of a constant, as at the
                    ' start. Only when that leaves it False does this block run again for a later
                    ' album.
                    countAdjusted = (Constants.GetInt(201872) And &HFF) <> 0

                End If

                Holder037.WriteLog(Logfilename, Constants.GetInt(201876) <> 0, StringTable.GetString(741042), Constants.GetInt(201880) <> 0, Constants.GetInt(201884) <> 0)

            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201888) <> 0, StringTable.GetString(741051), Constants.GetInt(201892) <> 0, Constants.GetInt(201896) <> 0)

            ' With separate loading, rowCounter restarts here. After a reset to r and a step of s,
            ' three entries get rows r+s, r+2s and r+3s.
            If Not loadAsAnd Then
                rowCounter = Constants.GetInt(201900)
            End If

            If Not loadAsAnd Then

                ' Every collected file becomes one row of TracksWorkTable, added in the order
                ' LoadFiles left them.
                For Each fileEntry As Object In folderFiles

                    Holder037.WriteLog(Logfilename, Constants.GetInt(201904) <> 0, Holder085.ReadString(Holder212.Join(StringTable.GetString(741060), fileEntry)), Constants.GetInt(201908) <> 0, Constants.GetInt(201912) <> 0)

                    rowCounter += Constants.GetInt(201916)

                    Dim entryText As String = Holder085.ReadString(fileEntry)
                    MuteMarker.AddRow(mainForm, entryText, rowCounter, Constants.GetInt(201920), mainForm.TracksWorkTable, Constants.GetInt(201924) <> 0, "")
                    fileEntry = entryText

                    Holder037.WriteLog(Logfilename, Constants.GetInt(201928) <> 0, Holder085.ReadString(Holder212.Join(Holder357.Concat(Holder357.Concat(StringTable.GetString(741075), Holder415.ToText(Sentinel067.GetCount(Sentinel127.GetRows(mainForm.TracksWorkTable)))), StringTable.GetString(398284)), fileEntry)), Constants.GetInt(201932) <> 0, Constants.GetInt(201936) <> 0)

                Next

            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201940) <> 0, StringTable.GetString(741090), Constants.GetInt(201944) <> 0, Constants.GetInt(201948) <> 0)

            trackNumber = ""
            fileName = ""

            ' Without loadAsAnd, the row loop starts from a reset row. In loadAsAnd mode, startRow
            ' advances by Constants.GetInt(201956) per album, moving the loop's start down the
            ' growing table.
            If Not loadAsAnd Then
                startRow = Constants.GetInt(201952)
            Else
                startRow += Constants.GetInt(201956)
            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(201960) <> 0, Holder223.Format(StringTable.GetString(741099), Holder415.ToText(startRow), StringTable.GetString(398284), Holder415.ToText(Sentinel067.GetCount(Sentinel127.GetRows(mainForm.TracksWorkTable)))), Constants.GetInt(201964) <> 0, Constants.GetInt(201968) <> 0)

            ' All per-row and summary values are reset for each album, so the ratios, sums and
            ' counts of one album do not leak into the next album's summary.
            trackText = ""
            trackTitle = ""
            trackPath = ""
            spareText = ""
            rowSummary = ""
            ratio = 0
            isApproximate = Constants.GetInt(201972) <> 0
            logValue = ""
            dirValue = ""
            maxValue = ""
            summaryText = ""
            averageText = ""
            dirSum = Constants.GetDouble(201976)
            dirCount = Constants.GetInt(201984)
            spareCount = Constants.GetInt(201988)
            spareRatio = 0

            ' The loop covers firstRow to lastRow inclusive, where lastRow is the row count minus
            ' Constants.GetInt(201992). If startRow is already beyond lastRow, no row is touched.
            Dim firstRow As Integer = startRow
            Dim lastRow As Integer = Sentinel067.GetCount(Sentinel127.GetRows(mainForm.TracksWorkTable)) - Constants.GetInt(201992)
            rowIndex = firstRow

            Do While rowIndex <= lastRow

                Holder037.WriteLog(Logfilename, Constants.GetInt(201996) <> 0, StringTable.GetString(741116), Constants.GetInt(202000) <> 0, Constants.GetInt(202004) <> 0)

                ' The track number is read from its field and shortened with Left when its length
                ' equals Constants.GetInt(202012).
                trackNumber = Holder056.ToText(SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202008)))

                If Holder168.GetLength(trackNumber) = Constants.GetInt(202012) Then
                    trackNumber = Holder171.Left(trackNumber, Constants.GetInt(202016))
                End If

                Holder037.WriteLog(Logfilename, Constants.GetInt(202020) <> 0, Holder085.ReadString(Holder212.Join(StringTable.GetString(741125), SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202024)))), Constants.GetInt(202028) <> 0, Constants.GetInt(202032) <> 0)

                ' A row field is rewritten only when three checks pass: the field matches
                ' StringTable.GetString(741140), the late-bound check on the field returns a set
                ' value, and the derived file exists in currentPath.
                If Holder185.CompareObject(SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202036)), StringTable.GetString(741140), Constants.GetInt(202040) <> 0) Then

                    ' The method StringTable.GetString(537466) is called with no arguments on the
                    ' field value. The method StringTable.GetString(741159) is then called on its
                    ' result with the single argument StringTable.GetString(402346).
                    Dim fieldValue As Object = SingletonHolder2323.InvokeMember(SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202044)), Nothing, StringTable.GetString(537466), New Object(Constants.GetInt(202048) - 1) {}, Nothing, Nothing, Nothing)
                    Dim checkMethod As String = StringTable.GetString(741159)
                    Dim checkArgs(Constants.GetInt(202052) - 1) As Object
                    checkArgs(Constants.GetInt(202056)) = StringTable.GetString(402346)

                    If Holder229.IsOptionSet(SingletonHolder2323.InvokeMember(fieldValue, Nothing, checkMethod, checkArgs, Nothing, Nothing, Nothing)) Then

                        Holder037.WriteLog(Logfilename, Constants.GetInt(202060) <> 0, StringTable.GetString(741176), Constants.GetInt(202064) <> 0, Constants.GetInt(202068) <> 0)

                        ' The file name is the field text with StringTable.GetString(392315)
                        ' appended. It is looked up directly under currentPath.
                        fileName = Holder085.ReadString(Holder212.Join(SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202072)), StringTable.GetString(392315)))

                        Holder037.WriteLog(Logfilename, Constants.GetInt(202076) <> 0, StringTable.GetString(741187), Constants.GetInt(202080) <> 0, Constants.GetInt(202084) <> 0)

                        If Holder379.Exists(Holder357.Concat(currentPath, fileName)) Then

                            Holder037.WriteLog(Logfilename, Constants.GetInt(202088) <> 0, StringTable.GetString(741198), Constants.GetInt(202092) <> 0, Constants.GetInt(202096) <> 0)

                            Dim targetRow As DataRow = SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex)
                            Dim targetField As Integer = Constants.GetInt(202100)
                            ' The new field value comes from ReadValue on that file, using the key
                            ' StringTable.GetString(415715).
                            VoidLabel.SetField(targetRow, targetField, SingletonHolder1203.ReadValue(mainForm, currentPath, StringTable.GetString(415715), fileName))

                            Holder037.WriteLog(Logfilename, Constants.GetInt(202104) <> 0, StringTable.GetString(741209), Constants.GetInt(202108) <> 0, Constants.GetInt(202112) <> 0)

                        End If

                    End If

                End If

                Holder037.WriteLog(Logfilename, Constants.GetInt(202116) <> 0, StringTable.GetString(741220), Constants.GetInt(202120) <> 0, Constants.GetInt(202124) <> 0)

                Holder037.WriteLog(Logfilename, Constants.GetInt(202128) <> 0, Holder085.ReadString(Holder212.Join(Holder212.Join(Holder212.Join(StringTable.GetString(741231), SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202132))), StringTable.GetString(398284)), SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202136)))), Constants.GetInt(202140) <> 0, Constants.GetInt(202144) <> 0)

                ' trackPath keeps its last value after the loop, and the summary code below reads
                ' maxValue through it.
                trackText = Holder085.ReadString(SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202148)))
                trackTitle = Holder085.ReadString(SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202152)))
                trackPath = Holder085.ReadString(SingletonHolder258.GetField(SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex), Constants.GetInt(202156)))

                ' The ratio comparison runs for each row only when CompareType matches
                ' StringTable.GetString(602041).
                If Holder135.Compare(CompareType, StringTable.GetString(602041), Constants.GetInt(202160) <> 0) = Constants.GetInt(202164) Then

                    ' Both values are read from the same file, the resolved track folder plus
                    ' StringTable.GetString(1411). Their keys differ only in the prefix before the
                    ' track's directory name.
                    dirValue = SingletonHolder1203.ReadValue(mainForm, Holder357.Concat(Holder192.Resolve(Holder323.ResolvePath(AppContext.Settings), trackPath), StringTable.GetString(1411)), SingletonHolder4002.Join(StringTable.GetString(637835), Holder194.GetDirectoryName(Holder323.ResolvePath(AppContext.Settings), trackPath), StringTable.GetString(393318)), "")

                    logValue = SingletonHolder1203.ReadValue(mainForm, Holder357.Concat(Holder192.Resolve(Holder323.ResolvePath(AppContext.Settings), trackPath), StringTable.GetString(1411)), SingletonHolder4002.Join(StringTable.GetString(594452), Holder194.GetDirectoryName(Holder323.ResolvePath(AppContext.Settings), trackPath), StringTable.GetString(393318)), "")

                    ' dirCount and dirSum add up over the rows of this album and feed the average
                    ' computed after the loop.
                    dirCount += Constants.GetInt(202168)

                    dirSum += SingletonHolder0243.MeasureSize(dirValue)

                    isApproximate = Constants.GetInt(202172) <> 0

                    ' ratio is the measured size of dirValue divided by that of logValue, then
                    ' rounded. The same quotient is computed again for the check below.
                    ratio = CDec(RegistryEntry240.Round(SingletonHolder0243.MeasureSize(dirValue) / SingletonHolder0243.MeasureSize(logValue), Constants.GetInt(202176)))

                    ' isApproximate first takes a default, and is then changed when the quotient
                    ' rounded with two different second arguments gives equal results. Its value
                    ' chooses whether the marker StringTable.GetString(594461) appears.
                    If RegistryEntry240.Round(SingletonHolder0243.MeasureSize(dirValue) / SingletonHolder0243.MeasureSize(logValue), Constants.GetInt(202180)) = RegistryEntry240.Round(SingletonHolder0243.MeasureSize(dirValue) / SingletonHolder0243.MeasureSize(logValue), Constants.GetInt(202184)) Then
                        isApproximate = Constants.GetInt(202188) <> 0
                    End If

                    ' The row summary joins, in order, the prefix, the formatted ratio, the
                    ' optional marker, a separator, dirValue, another separator and logValue. It
                    ' is appended to trackText after StringTable.GetString(23955).
                    rowSummary = Holder085.ReadString(Holder212.Join(Holder212.Join(Holder212.Join(Holder212.Join(Holder212.Join(Holder357.Concat(StringTable.GetString(40881), Holder238.FormatValue(ratio)), SingletonHolder417.Choose(isApproximate, StringTable.GetString(594461), "")), StringTable.GetString(741250)), dirValue), StringTable.GetString(391082)), logValue))

                    trackText = SingletonHolder4002.Join(trackText, StringTable.GetString(23955), rowSummary)

                End If

                ' numberRow and valueRow are the same row fetched twice. Both values are read,
                ' passed to TrackFieldUpdater.Update, then written back, the value field first and
                ' the number field second.
                Dim numberRow As DataRow = SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex)
                Dim numberField As Integer = Constants.GetInt(202192)
                Dim numberValue As String = Holder085.ReadString(SingletonHolder258.GetField(numberRow, numberField))
                Dim valueRow As DataRow = SingletonHolder319.GetRow(Sentinel127.GetRows(mainForm.TracksWorkTable), rowIndex)
                Dim valueField As Integer = Constants.GetInt(202196)
                Dim valueText As String = Holder085.ReadString(SingletonHolder258.GetField(valueRow, valueField))

                TrackFieldUpdater.Update(mainForm.SelectedCountTC, rowIndex, trackNumber, trackText, trackTitle, numberValue, valueText)

                VoidLabel.SetField(valueRow, valueField, valueText)
                VoidLabel.SetField(numberRow, numberField, numberValue)

                Holder037.WriteLog(Logfilename, Constants.GetInt(202200) <> 0, StringTable.GetString(741257), Constants.GetInt(202204) <> 0, Constants.GetInt(202208) <> 0)

                rowIndex += Constants.GetInt(202212)

            Loop

            ' The album summary is built after the loop from the values collected across its rows.
            If Holder135.Compare(CompareType, StringTable.GetString(602041), Constants.GetInt(202216) <> 0) = Constants.GetInt(202220) Then

                isApproximate = Constants.GetInt(202224) <> 0

                ' averageText is the rounded mean of the measured dirValue sizes, taken over the
                ' dirCount rows counted in the loop.
                averageText = RegistryEntry174.CreateRef(RegistryEntry240.Round(dirSum / dirCount, Constants.GetInt(202228)))

                ' maxValue is read through the trackPath of the last row processed, using the key
                ' StringTable.GetString(594439).
                maxValue = SingletonHolder1203.ReadValue(mainForm, Holder357.Concat(Holder192.Resolve(Holder323.ResolvePath(AppContext.Settings), trackPath), StringTable.GetString(1411)), StringTable.GetString(594439), "")

                ' The same equal-rounding test as per row decides the marker for the summary. It
                ' uses MeasureSize, while the ratio shown in the text below is computed from
                ' values given to SingletonHolder396.Parse.
                If RegistryEntry240.Round(SingletonHolder0243.MeasureSize(averageText) / SingletonHolder0243.MeasureSize(maxValue), Constants.GetInt(202232)) = RegistryEntry240.Round(SingletonHolder0243.MeasureSize(averageText) / SingletonHolder0243.MeasureSize(maxValue), Constants.GetInt(202236)) Then
                    isApproximate = Constants.GetInt(202240) <> 0
                End If

                summaryText = Holder085.ReadString(Holder212.Join(Holder212.Join(Holder212.Join(Holder212.Join(Holder212.Join(Holder357.Concat(StringTable.GetString(741266), Holder235.FormatRatio(RegistryEntry240.Round(SingletonHolder396.Parse(averageText) / SingletonHolder396.Parse(maxValue), Constants.GetInt(202244)))), SingletonHolder417.Choose(isApproximate, StringTable.GetString(594461), "")), StringTable.GetString(741250)), averageText), StringTable.GetString(391082)), maxValue))

            End If

            Holder037.WriteLog(Logfilename, Constants.GetInt(202248) <> 0, Holder357.Concat(StringTable.GetString(741271), Holder415.ToText(mainForm.SelectedCountTC)), Constants.GetInt(202252) <> 0, Constants.GetInt(202256) <> 0)

            Holder226.IsRestored(AppContext.ContextFactory.GetClient())

            ' The button is chosen by SelectedCountTC minus Constants.GetInt(202260). A difference
            ' of 3 shows the result on GetResultButton3, while a difference of 11 or -1 matches no
            ' Case and nothing is shown.
            Select Case mainForm.SelectedCountTC - Constants.GetInt(202260)
                Case 0
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton0(), Sentinel277.GetColor(Constants.GetInt(202264), Constants.GetInt(202268)), Constants.GetInt(202272) <> 0, summaryText)
                Case 1
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton1(), Sentinel277.GetColor(Constants.GetInt(202276), Constants.GetInt(202280)), Constants.GetInt(202284) <> 0, summaryText)
                Case 2
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton2(), Sentinel277.GetColor(Constants.GetInt(202288), Constants.GetInt(202292)), Constants.GetInt(202296) <> 0, summaryText)
                Case 3
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton3(), Sentinel277.GetColor(Constants.GetInt(202300), Constants.GetInt(202304)), Constants.GetInt(202308) <> 0, summaryText)
                Case 4
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton4(), Sentinel277.GetColor(Constants.GetInt(202312), Constants.GetInt(202316)), Constants.GetInt(202320) <> 0, summaryText)
                Case 5
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton5(), Sentinel277.GetColor(Constants.GetInt(202324), Constants.GetInt(202328)), Constants.GetInt(202332) <> 0, summaryText)
                Case 6
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton6(), Sentinel277.GetColor(Constants.GetInt(202336), Constants.GetInt(202340)), Constants.GetInt(202344) <> 0, summaryText)
                Case 7
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton7(), Sentinel277.GetColor(Constants.GetInt(202348), Constants.GetInt(202352)), Constants.GetInt(202356) <> 0, summaryText)
                Case 8
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton8(), Sentinel277.GetColor(Constants.GetInt(202360), Constants.GetInt(202364)), Constants.GetInt(202368) <> 0, summaryText)
                Case 9
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton9(), Sentinel277.GetColor(Constants.GetInt(202372), Constants.GetInt(202376)), Constants.GetInt(202380) <> 0, summaryText)
                Case 10
                    Sentinel217.ShowResult(AppContext.ContextFactory.GetClient(), AppContext.ContextFactory.GetClient().GetResultButton10(), Sentinel277.GetColor(Constants.GetInt(202384), Constants.GetInt(202388)), Constants.GetInt(202392) <> 0, summaryText)
            End Select

            ' This closing progress update matches the one at the start of the album.
            RegistryEntry136.Update(mainForm, stateValue, Constants.GetInt(202396) <> 0, Constants.GetInt(202400) <> 0, Constants.GetInt(202404))

        Next

        Holder037.WriteLog(Logfilename, Constants.GetInt(202408) <> 0, StringTable.GetString(741286), Constants.GetInt(202412) <> 0, Constants.GetInt(202416) <> 0)

        selectedIndices = Sentinel272.GetSelectedIndices(mainForm.GetAlbumList())

        ' The form state is set before Save and set again after it, so Save runs between the two
        ' states.
        Holder080.SetState(mainForm, Constants.GetInt(202420) <> 0)

        SingletonHolder1613.Save(AppContext.ContextFactory.GetClient())

        Holder080.SetState(mainForm, Constants.GetInt(202424) <> 0)

        ' Cleanup runs only after the work table has been filled and Save has returned.
        TrackCleanup.Run()

        Holder037.WriteLog(Logfilename, Constants.GetInt(202428) <> 0, StringTable.GetString(741295), Constants.GetInt(202432) <> 0, Constants.GetInt(202436) <> 0)

        ' Clearing mainForm ends this method's hold on the client. The calls above used their own
        ' GetClient results.
        mainForm = Nothing

    End Sub

End Module
