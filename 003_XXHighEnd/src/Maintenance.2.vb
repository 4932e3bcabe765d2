' Handles the library side of the main player form: it imports files pasted from the clipboard
' into the track table, switches the library view between a large and a small layout, and tells
' single from double clicks on the playlist button. Each routine gets the form through the context
' factory, works on its controls and fields, and clears its local reference at the end.
' SetLargeLibraryArea records the current positions of the library controls in form fields before
' moving them, and SetSmallLibraryArea puts them back from those same fields. The
' LibraryInSmallState flag and the LastItemVisible and LastItemVisibleLLA fields carry the scroll
' position from one layout to the other.
Imports Sentinels

Partial Public Module Maintenance


    ''' <summary>
    ''' Reads the clipboard and, if it holds a file-drop list, builds fileinf from the accepted
    ''' paths. A dropped path that passes RegistryEntry322.IsImageFile is taken as it is. A
    ''' directory is expanded into its files, which are sorted and filtered. Each collected path is
    ''' then imported into dir.TrackTable, and the row just appended is pushed to the track list.
    ''' Any exception is caught and shown in a dialog, so a failed import never leaves this handler.
    ''' </summary>
    Public Sub PasteURLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' dir is the main form; each property and control used below is read from it or written to
        ' it.
        Dim dir As XXHighEnd = Sentinels.AppContext.ContextFactory.GetClient()

        Try
            Dim i As Integer
            ' The data object is taken once, and both GetDataPresent and GetData below query this
            ' same snapshot.
            Dim idt As IDataObject = ClipboardAccess.GetDataObject()
            Dim s As String = ""
            Dim NumberOfLetters As Integer = Sentinels.Constants.GetInt(193580)
            Dim ws As System.Net.WebClient = Sentinel183.CreateWebClient()

            Dim FilenameTemplate As String = StringTable.GetString(718550)
            NumberOfLetters = NumberOfLetters + Sentinels.Constants.GetInt(193584)
            Dim curfoldername As String = ""
            i = SingletonHolder0013.InStr(s, StringTable.GetString(61871))
            If i > Sentinels.Constants.GetInt(193588) Then
                curfoldername = Holder171.Left(s, i)
            End If

            ' Only file-drop content is processed. For any other clipboard content the whole
            ' import block is skipped and control goes straight to the frame refresh at the end.
            If SingletonHolder0322.GetDataPresent(idt, DataFormats.FileDrop) Then

                Dim CopyCommands As Boolean = Sentinels.Constants.GetInt(193592) <> 0

                Dim ImageName As String = SingletonHolder0163.GetText(dir.XXHighEnd27)
                Dim SongSearch As String = SingletonHolder0163.GetText(dir.XXHighEnd221)
                Dim ArtistSearch As String = SingletonHolder0163.GetText(dir.XXHighEnd267)

                Dim CurrentTIName As String = ""

                Dim tmpc As System.Collections.ArrayList = Holder279.CreateList()

                Dim c As Integer = Sentinels.Constants.GetInt(193596)
                Dim FilesOnly As Boolean

                ' The JustDropped flag is stored on the form, so other code on the form can see it
                ' after this handler returns.
                dir.JustDropped = Sentinels.Constants.GetInt(193600) <> 0
                ' fl holds the dropped paths, which can be files or directories.
                Dim fl() As String = CType(RegistryEntry382.GetData(idt, DataFormats.FileDrop), String())
                Dim numdropfiles As Integer = Sentinels.Constants.GetInt(193604)
                Dim tmpfolder As System.Collections.ArrayList = Holder279.CreateList()
                Dim curtmpfolder As Integer = Sentinels.Constants.GetInt(193608)
                Dim FirstAdded As String = ""
                Dim fileinf() As String = Nothing

                ' Each dropped entry is handled on its own. tmpfolder is cleared first so that
                ' files from an earlier directory are never counted again.
                For i = Sentinels.Constants.GetInt(193612) To fl.Length - Sentinels.Constants.GetInt(193616) Step Sentinels.Constants.GetInt(193728)
                    Holder303.Clear(tmpfolder)
                    Dim foldertmp As String = fl(i)

                    ' Entries that pass the predicate go into fileinf directly, with no directory
                    ' scan.
                    If RegistryEntry322.IsImageFile(dir, foldertmp, Sentinels.Constants.GetInt(193620) <> 0) Then

                        numdropfiles = numdropfiles + Sentinels.Constants.GetInt(193624)
                        ' ReDim Preserve grows fileinf on each accepted path and keeps the earlier
                        ' entries. Its upper bound is numdropfiles plus two table values minus
                        ' one, and the new path is stored at index numdropfiles.
                        ReDim Preserve fileinf(numdropfiles + Sentinels.Constants.GetInt(193628) + Sentinels.Constants.GetInt(193632) - 1)
                        fileinf(numdropfiles) = foldertmp

                    Else

                        ' Any entry that fails the file predicate is checked as a directory. If it
                        ' is not one, the error dialog in the Else branch is shown and the loop
                        ' goes on with the next entry.
                        If SingletonHolder1393.DirectoryExists(Holder323.ResolvePath(Sentinels.AppContext.Settings), foldertmp) Then
                            ' Lists the directory's files using a search option and a pattern
                            ' array whose size comes from table constants. The result is a
                            ' read-only collection that is indexed below.
                            Dim filestmp As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = Holder267.GetFiles(Holder323.ResolvePath(Sentinels.AppContext.Settings), foldertmp, CType(Sentinels.Constants.GetInt(193636), Microsoft.VisualBasic.FileIO.SearchOption), New String(Sentinels.Constants.GetInt(193640) - 1) {})
                            Dim SingleFile As String = ""
                            Dim Drive As Integer = Sentinels.Constants.GetInt(193644)

                            ' UseMusicPlayerCopy starts from the low byte of a table constant. It
                            ' can be overwritten inside the file loop, and it decides whether the
                            ' rename pass below runs.
                            Dim UseMusicPlayerCopy As Boolean = (Sentinels.Constants.GetInt(193648) And &HFF) <> 0

                            ' For each listed file, the bare name is passed to CheckFile together
                            ' with Drive. The value of Drive after the call decides how the path
                            ' is stored in tmpfolder.
                            For p As Integer = Sentinels.Constants.GetInt(193652) To Holder306.GetCount(filestmp) - Sentinels.Constants.GetInt(193656) Step Sentinels.Constants.GetInt(193668)
                                SingleFile = Holder194.GetName(Holder323.ResolvePath(Sentinels.AppContext.Settings), SingletonHolder2643.GetItem(filestmp, p))
                                Dim result As Boolean = SingletonHolder1452.CheckFile(dir, SingleFile, Drive)

                                If Drive = Sentinels.Constants.GetInt(193660) Then
                                    ' In the matching case, the stored entry is built by
                                    ' formatting the file's resolved folder, the bare name and two
                                    ' table strings. In that case UseMusicPlayerCopy is also set
                                    ' from another constant.
                                    Dim z As Integer = Holder325.AddItem(tmpfolder, Holder223.Format(Holder192.Resolve(Holder323.ResolvePath(Sentinels.AppContext.Settings), SingletonHolder2643.GetItem(filestmp, p)), StringTable.GetString(559231), SingleFile, StringTable.GetString(559236)))
                                    UseMusicPlayerCopy = (Sentinels.Constants.GetInt(193664) And &HFF) <> 0
                                Else
                                    ' Otherwise the full path from the listing is stored
                                    ' unchanged.
                                    Dim z As Integer = Holder325.AddItem(tmpfolder, SingletonHolder2643.GetItem(filestmp, p))
                                End If
                            Next

                            ' Sorting tmpfolder fixes the order in which this directory's files
                            ' are added to fileinf, and so the order in which they are imported.
                            PlainBadge.Sort(tmpfolder)

                            If UseMusicPlayerCopy Then
                                ' This pass rewrites only the entries whose late-bound check
                                ' passes. All other entries keep the path they already have.
                                For i1 As Integer = Sentinels.Constants.GetInt(193672) To SingletonHolder1123.Count(tmpfolder) - Sentinels.Constants.GetInt(193676) Step Sentinels.Constants.GetInt(193700)
                                    Dim folderitem As Object = SingletonHolder434.GetItem(tmpfolder, i1)
                                    Dim MemberName As String = StringTable.GetString(559241)
                                    Dim args(Sentinels.Constants.GetInt(193680) - 1) As Object
                                    args(Sentinels.Constants.GetInt(193684)) = StringTable.GetString(559236)
                                    ' LateGet calls, at run time, a member whose name comes from
                                    ' the string table, passing one string argument. If the name
                                    ' cannot be resolved, the failure surfaces only here and is
                                    ' handled by the outer Catch.
                                    If Holder229.IsOptionSet(SingletonHolder2323.LateGet(folderitem, Nothing, MemberName, args, Nothing, Nothing, Nothing)) Then
                                        ' The bare file name is cut to a prefix of table length.
                                        ' Substring then drops more characters, based on that
                                        ' prefix's length.
                                        SingleFile = Holder171.Left(Holder194.GetName(Holder323.ResolvePath(Sentinels.AppContext.Settings), Holder085.ReadString(SingletonHolder434.GetItem(tmpfolder, i1))), Sentinels.Constants.GetInt(193688))
                                        SingleFile = Holder160.Substring(SingleFile, Sentinels.Constants.GetInt(193692), Holder168.GetLength(SingleFile) - Sentinels.Constants.GetInt(193696))
                                        ' The entry is replaced in place by the entry's resolved
                                        ' folder joined with a separator string and the shortened
                                        ' name. Its position in the sorted list does not change.
                                        Holder381.SetItem(tmpfolder, i1, SingletonHolder4002.Join(Holder192.Resolve(Holder323.ResolvePath(Sentinels.AppContext.Settings), Holder085.ReadString(SingletonHolder434.GetItem(tmpfolder, i1))), StringTable.GetString(1411), SingleFile))
                                    End If
                                Next
                            End If

                            ' The directory's entries are filtered again through the same
                            ' predicate, so only accepted paths reach fileinf.
                            For Each cft As String In tmpfolder

                                If RegistryEntry322.IsImageFile(dir, cft, Sentinels.Constants.GetInt(193704) <> 0) Then
                                    numdropfiles = numdropfiles + Sentinels.Constants.GetInt(193708)
                                    ReDim Preserve fileinf(numdropfiles + Sentinels.Constants.GetInt(193712) + Sentinels.Constants.GetInt(193716) - 1)
                                    fileinf(numdropfiles) = cft
                                End If

                            Next

                        Else
                            ' The dialog result is not used. A path that is neither an accepted
                            ' file nor a directory is only reported, and the drop loop goes on.
                            Dim dgr As System.Windows.Forms.DialogResult = SingletonHolder1603.ShowError(StringTable.GetString(718575), StringTable.GetString(718624), CType(Sentinels.Constants.GetInt(193720), MessageBoxButtons), CType(Sentinels.Constants.GetInt(193724), MessageBoxIcon))

                        End If


                    End If


                Next

                ' fileinf stays Nothing when no path was accepted. In that case the import loop is
                ' skipped, but ChangeTracks and MoveFilesToLibrary below still run, with
                ' curtmpfolder at its start value and FirstAdded empty.
                If fileinf Is Nothing = False Then
                    ' Each collected path is imported in array order, so dropped files and sorted
                    ' directory contents arrive in the order they were gathered.
                    For i = Sentinels.Constants.GetInt(193732) To fileinf.Length - Sentinels.Constants.GetInt(193736) Step Sentinels.Constants.GetInt(193836)

                        CurrentTIName = fileinf(i)
                        ' A slot whose name compares to the empty string in the tested way ends
                        ' the whole loop. Slots that were never assigned therefore stop the import
                        ' instead of being passed on.
                        If Holder135.Compare(CurrentTIName, "", Sentinels.Constants.GetInt(193740) <> 0) = Sentinels.Constants.GetInt(193744) Then
                            Exit For
                        End If

                        ' ImageLocation is set before each import, from the current name and a set
                        ' of table flags.
                        dir.ImageLocation = RegistryEntry325.GetImageLocation(dir, CurrentTIName, Sentinels.Constants.GetInt(193748) <> 0, Sentinels.Constants.GetInt(193752) <> 0, Sentinels.Constants.GetInt(193756) <> 0, "", Sentinels.Constants.GetInt(193760) <> 0)

                        ' A tail of the normalized name is compared with a string-table suffix.
                        ' The tail starts at the name's length minus a constant and has a constant
                        ' length. When it matches, the name is first resolved against the settings
                        ' path, and ImportTracks gets a different pair of constants.
                        If Holder135.Compare(Holder160.Substring(RegistryEntry113.Normalize(CurrentTIName), Holder168.GetLength(CurrentTIName) - Sentinels.Constants.GetInt(193764), Sentinels.Constants.GetInt(193768)), StringTable.GetString(529731), Sentinels.Constants.GetInt(193772) <> 0) = Sentinels.Constants.GetInt(193776) Then

                            CurrentTIName = SingletonHolder2403.GetPath(SingletonHolder2312.Combine(Holder323.ResolvePath(Sentinels.AppContext.Settings), CurrentTIName))
                            TrackImport.ImportTracks(dir, CurrentTIName, Sentinels.Constants.GetInt(193780), Sentinels.Constants.GetInt(193784), dir.TrackTable, "", "", "")
                        Else
                            TrackImport.ImportTracks(dir, CurrentTIName, Sentinels.Constants.GetInt(193788), Sentinels.Constants.GetInt(193792), dir.TrackTable, "", "", "")
                        End If

                        ' curtmpfolder leaves its start value the first time through. The first
                        ' imported file is therefore moved to the library here, and its row index
                        ' and name are kept for the calls after the loop.
                        If curtmpfolder = Sentinels.Constants.GetInt(193796) Then
                            LibraryFiles.MoveFilesToLibrary(dir, CurrentTIName)
                            ' The row index is the current row count of TrackTable minus a
                            ' constant, which points at the row this import just added.
                            curtmpfolder = Sentinel067.GetCount(Sentinel127.GetRows(dir.TrackTable)) - Sentinels.Constants.GetInt(193800)
                            FirstAdded = CurrentTIName
                        End If

                        Holder303.Clear(tmpc)
                        FilesOnly = Sentinels.Constants.GetInt(193804) <> 0

                        ' tmpc holds one value: a column of the last row of TrackTable, which is
                        ' the row this import just added. That value is handed on to the track
                        ' list.
                        Dim added As Integer = Holder325.AddItem(tmpc, Holder008.GetValue(SingletonHolder258.GetItem(SingletonHolder319.GetRow(Sentinel127.GetRows(dir.TrackTable), Sentinel067.GetCount(Sentinel127.GetRows(dir.TrackTable)) - Sentinels.Constants.GetInt(193808)), Sentinels.Constants.GetInt(193812))))

                        ' tmpc is cleared and filled for each file, so each call adds only the
                        ' current file's row.
                        SingletonHolder2702.AddTracksToTLFromLibrary(dir, tmpc, FilesOnly, Sentinels.Constants.GetInt(193816) <> 0)
                        If FilesOnly Then
                            ' When FilesOnly is set, a column of a TracksWorkTable row is copied
                            ' back into the newly added TrackTable row after the track list is
                            ' filled.
                            VoidLabel.SetItem(SingletonHolder319.GetRow(Sentinel127.GetRows(dir.TrackTable), Sentinel067.GetCount(Sentinel127.GetRows(dir.TrackTable)) - Sentinels.Constants.GetInt(193820)), Sentinels.Constants.GetInt(193824), Holder008.GetValue(SingletonHolder258.GetItem(SingletonHolder319.GetRow(Sentinel127.GetRows(dir.TracksWorkTable), Sentinels.Constants.GetInt(193828)), Sentinels.Constants.GetInt(193832))))
                        End If

                    Next i

                End If

                ' Runs once after all imports, using the row index taken from the first imported
                ' file.
                SingletonHolder2522.ChangeTracks(dir, curtmpfolder)

                ' FirstAdded is passed to MoveFilesToLibrary a second time, after the track list
                ' has been updated.
                LibraryFiles.MoveFilesToLibrary(dir, FirstAdded)

            End If

            ' The frame display is refreshed only when the picture box holds something and
            ' TrackTable has more rows than a threshold. This runs even when the clipboard held no
            ' file drop.
            If Not (RegistryEntry202.IsEmpty(dir.PictureBox1)) Then
                If Sentinel067.GetCount(Sentinel127.GetRows(dir.TrackTable)) > Sentinels.Constants.GetInt(193840) Then
                    DryGlyph.UpdateFramePlay(dir, dir.PictureBox1, dir.FramePlay, Sentinels.Constants.GetInt(193844) <> 0, Sentinels.Constants.GetInt(193848) <> 0)
                End If
            End If

        Catch ex As Exception
            ' The message is built from the current error's text placed between two table strings.
            ' The result of the dialog is not used.
            Dim dgr As System.Windows.Forms.DialogResult = Sentinel066.ShowDialog(SingletonHolder4002.Join(StringTable.GetString(718647), SingletonHolder4242.GetErrorText(SingletonHolder448.GetCurrentError()), StringTable.GetString(10655)), StringTable.GetString(718706), CType(Sentinels.Constants.GetInt(193852), MessageBoxButtons))
        End Try

        ' Clearing dir releases only this local reference, not the form.
        dir = Nothing
    End Sub

    ''' <summary>
    ''' Enlarges the library list to fill the form and moves the scroll buttons, search boxes,
    ''' folder view and count controls into a column beside it. Before each group is moved, its
    ''' current top, left and size are saved in form fields that SetSmallLibraryArea later reads
    ''' back. Because of that, each save here must come before the move that follows it.
    ''' </summary>
    Public Sub SetLargeLibraryArea()

        Dim dir As XXHighEnd = Sentinels.AppContext.ContextFactory.GetClient()

        ' The working format is reset unless its selector already has the table index.
        If (Sentinel046.GetIndex(dir.Fiedel_WorkingFormat) <> Sentinels.Constants.GetInt(193856)) Then
            WorkingFormat.Reset(dir, Nothing, Nothing)
        End If

        ' Coming from the small layout, the saved playlist position is normally stored in
        ' LastItemVisible. When WasLLARemote is set, only that flag is updated, and
        ' LastItemVisible keeps its earlier value.
        If dir.LibraryInSmallState Then

            If Not (dir.WasLLARemote) Then
                dir.LastItemVisible = PlaylistPosition.LastSavedPlaylistPosition(dir, StringTable.GetString(514120))
            Else
                dir.WasLLARemote = Sentinels.Constants.GetInt(193860) <> 0
            End If

        End If

        LoneKey.FillPanelForClick(dir, Sentinels.Constants.GetInt(193864) <> 0)

        Holder080.SetVisible(SingletonHolder065.GetPanelCurrentSongData(dir), Sentinels.Constants.GetInt(193868) <> 0)

        ' These four fields must be read before the SetTop, SetHeight, SetLeft and SetWidth calls
        ' below, or the small layout would restore the enlarged size.
        dir.PanelDisplayTop = Holder134.GetTop(dir.LibraryListMusicarea)
        dir.PanelDisplayHeight = SingletonHolder409.GetHeight(dir.LibraryListMusicarea)
        dir.PanelDisplayLeft = SingletonHolder388.GetLeft(dir.LibraryListMusicarea)
        dir.PanelDisplayWidth = Holder082.GetWidth(dir.LibraryListMusicarea)
        SingletonHolder0613.SetAnchor(dir.LibraryListMusicarea, CType(Sentinels.Constants.GetInt(193872), AnchorStyles))

        dir.ScrollButtonsLeft = SingletonHolder388.GetLeft(RegistryEntry032.GetScrollCtrlUp(dir))

        dir.btnRandomizeLibraryLeft = SingletonHolder388.GetLeft(dir.btnRandomizeLibrary)
        dir.btnRandomizeLibraryTop = Holder134.GetTop(dir.btnRandomizeLibrary)

        SingletonHolder386.SetTop(dir.LibraryListMusicarea, Sentinels.Constants.GetInt(193876))
        ' The height is set twice, and only the second value remains. That value is the client
        ' height plus a table offset times CtrlFactor. For example, with a client height of 700
        ' and a CtrlFactor of 1.25, the height is 700 plus 1.25 times the offset, rounded to an
        ' integer.
        Holder034.SetHeight(dir.LibraryListMusicarea, SingletonHolder409.GetHeight(dir))
        Holder034.SetHeight(dir.LibraryListMusicarea, Holder384.ToInteger(SingletonHolder2813.DecimalAdd(CDec(Holder092.GetHeight(SingletonHolder281.GetClientSize(dir))), Holder385.DecimalMultiply(CDec(Sentinels.Constants.GetInt(193880)), dir.CtrlFactor))))
        Holder132.SetLeft(dir.LibraryListMusicarea, Sentinels.Constants.GetInt(193884))
        ' The width is the form width minus the scroll area width, so the list ends where the
        ' scroll column begins.
        Holder058.SetWidth(dir.LibraryListMusicarea, Holder082.GetWidth(dir) - Holder082.GetWidth(SingletonHolder126.GetScrollArea(dir)))
        SingletonHolder2383.BringToFront(dir.LibraryListMusicarea)
        ' The scroll area is raised after the list, so it is drawn above the list where the two
        ' overlap.
        SingletonHolder2383.BringToFront(SingletonHolder126.GetScrollArea(dir))
        ' The picture control is placed a scaled gap below the scroll area's bottom. The scroll
        ' buttons are then stacked under it.
        SingletonHolder386.SetTop(Sentinel409.GetPictureUpLargeHere(dir), Holder384.ToInteger(SingletonHolder2813.DecimalAdd(CDec(PlainSeal.GetBottom(SingletonHolder126.GetScrollArea(dir))), Holder385.DecimalMultiply(dir.CtrlFactor, CDec(Sentinels.Constants.GetInt(193888))))))

        Holder080.SetVisible(Sentinel409.GetPictureUpLargeHere(dir), Sentinels.Constants.GetInt(193892) <> 0)
        SingletonHolder2383.BringToFront(Sentinel409.GetPictureUpLargeHere(dir))

        SingletonHolder0613.SetAnchor(Sentinel409.GetPictureUpLargeHere(dir), CType(Sentinels.Constants.GetInt(193896), AnchorStyles))
        ' All four button tops are saved before any button moves, so the small layout can restore
        ' each one exactly.
        dir.ScrollCtrlUpButtonTop = Holder134.GetTop(RegistryEntry032.GetScrollCtrlUp(dir))
        dir.ScrollCtrlDownButtonTop = Holder134.GetTop(RegistryEntry093.GetScrollCtrlDown(dir))
        dir.ScrollUpButtonTop = Holder134.GetTop(RegistryEntry154.GetScrollUp(dir))
        dir.ScrollDownButtonTop = Holder134.GetTop(ScrollDownButton.GetScrollDown(dir))

        ' The buttons form a chain. CtrlUp sits below the picture and ScrollUp sits below CtrlUp,
        ' each with a gap scaled by CtrlFactor.
        SingletonHolder386.SetTop(RegistryEntry032.GetScrollCtrlUp(dir), Holder384.ToInteger(SingletonHolder2813.DecimalAdd(CDec(PlainSeal.GetBottom(Sentinel409.GetPictureUpLargeHere(dir))), Holder385.DecimalMultiply(dir.CtrlFactor, CDec(Sentinels.Constants.GetInt(193900))))))

        SingletonHolder386.SetTop(RegistryEntry154.GetScrollUp(dir), Holder384.ToInteger(SingletonHolder2813.DecimalAdd(CDec(PlainSeal.GetBottom(RegistryEntry032.GetScrollCtrlUp(dir))), Holder385.DecimalMultiply(CDec(Sentinels.Constants.GetInt(193904)), dir.CtrlFactor))))

        SingletonHolder0613.SetAnchor(RegistryEntry032.GetScrollCtrlUp(dir), CType(Sentinels.Constants.GetInt(193908), AnchorStyles))
        SingletonHolder0613.SetAnchor(RegistryEntry093.GetScrollCtrlDown(dir), CType(Sentinels.Constants.GetInt(193912), AnchorStyles))
        SingletonHolder0613.SetAnchor(RegistryEntry154.GetScrollUp(dir), CType(Sentinels.Constants.GetInt(193916), AnchorStyles))
        SingletonHolder0613.SetAnchor(ScrollDownButton.GetScrollDown(dir), CType(Sentinels.Constants.GetInt(193920), AnchorStyles))
        ' All four scroll buttons take the scroll area's left edge, so they line up in one column.
        Dim NewVal As Integer = SingletonHolder388.GetLeft(SingletonHolder126.GetScrollArea(dir))

        Holder132.SetLeft(RegistryEntry032.GetScrollCtrlUp(dir), NewVal)
        Holder132.SetLeft(RegistryEntry093.GetScrollCtrlDown(dir), NewVal)
        Holder132.SetLeft(RegistryEntry154.GetScrollUp(dir), NewVal)
        Holder132.SetLeft(ScrollDownButton.GetScrollDown(dir), NewVal)

        ' The randomize button is moved from the form's own controls into PanelLibraryControls.
        ' SetSmallLibraryArea moves it back the other way.
        SingletonHolder2883.Add(SingletonHolder2763.GetControls(dir.PanelLibraryControls), dir.btnRandomizeLibrary)
        SingletonHolder2523.Remove(SingletonHolder2763.GetControls(dir), dir.btnRandomizeLibrary)

        ' This top is provisional. The count button below is placed under it, and the button
        ' itself is moved again once the count label's position is known.
        SingletonHolder386.SetTop(dir.btnRandomizeLibrary, Holder384.ToInteger(SingletonHolder2813.DecimalAdd(CDec(PlainSeal.GetBottom(RegistryEntry093.GetScrollCtrlDown(dir))), Holder385.DecimalMultiply(dir.CtrlFactor, CDec(Sentinels.Constants.GetInt(193924))))))

        Holder132.SetLeft(dir.btnRandomizeLibrary, NewVal)
        SingletonHolder0613.SetAnchor(dir.btnRandomizeLibrary, CType(Sentinels.Constants.GetInt(193928), AnchorStyles))

        Holder080.SetVisible(dir.btnRandomizeLibrary, Sentinels.Constants.GetInt(193932) <> 0)
        SingletonHolder2383.BringToFront(dir.btnRandomizeLibrary)

        ' The second search box's position is saved before it is moved to a fixed top.
        dir.txtLibrarySearch2Top = Holder134.GetTop(SingletonHolder2583.GetLibrarySearch2(dir))
        dir.txtLibrarySearch2Left = SingletonHolder388.GetLeft(SingletonHolder2583.GetLibrarySearch2(dir))

        SingletonHolder386.SetTop(SingletonHolder2583.GetLibrarySearch2(dir), Sentinels.Constants.GetInt(193936))
        ' FolderView1 may not exist. Its geometry is saved and changed only when it does, and
        ' SetSmallLibraryArea uses the same check when restoring.
        If Not (dir.FolderView1 Is Nothing) Then
            dir.FolderView1Top = Holder134.GetTop(dir.FolderView1)
            dir.FolderView1Left = SingletonHolder388.GetLeft(dir.FolderView1)
            dir.FolderView1Height = SingletonHolder409.GetHeight(dir.FolderView1)
            dir.FolderView1Width = Holder082.GetWidth(dir.FolderView1)
            Holder058.SetWidth(dir.FolderView1, Holder384.ToInteger(Holder385.DecimalMultiply(CDec(Sentinels.Constants.GetInt(193940)), dir.CtrlFactor)))
            Holder034.SetHeight(dir.FolderView1, Holder384.ToInteger(Holder385.DecimalMultiply(CDec(Sentinels.Constants.GetInt(193944)), dir.CtrlFactor)))

            ' The top is the client height minus the view's own height minus a scaled margin. This
            ' uses the height set just above, which is why the height has to be set first.
            SingletonHolder386.SetTop(dir.FolderView1, Holder384.ToInteger(SingletonHolder3053.DecimalSubtract(CDec(Holder092.GetHeight(SingletonHolder281.GetClientSize(dir)) - SingletonHolder409.GetHeight(dir.FolderView1)), Holder385.DecimalMultiply(CDec(Sentinels.Constants.GetInt(193948)), dir.CtrlFactor))))
            ' The right margin is chosen by CtrlFactor band: below the first threshold, below the
            ' second, or otherwise. For example, a factor between the two thresholds puts the left
            ' edge at the form width minus the view width minus the second constant times
            ' CtrlFactor.
            If SingletonHolder2573.ToDouble(dir.CtrlFactor) < Sentinels.Constants.GetDouble(193952) Then

                Holder132.SetLeft(dir.FolderView1, Holder384.ToInteger(SingletonHolder3053.DecimalSubtract(CDec(Holder082.GetWidth(dir) - Holder082.GetWidth(dir.FolderView1)), Holder385.DecimalMultiply(CDec(Sentinels.Constants.GetInt(193960)), dir.CtrlFactor))))
            ElseIf SingletonHolder2573.ToDouble(dir.CtrlFactor) < Sentinels.Constants.GetDouble(193964) Then
                Holder132.SetLeft(dir.FolderView1, Holder384.ToInteger(SingletonHolder3053.DecimalSubtract(CDec(Holder082.GetWidth(dir) - Holder082.GetWidth(dir.FolderView1)), Holder385.DecimalMultiply(CDec(Sentinels.Constants.GetInt(193972)), dir.CtrlFactor))))
            Else
                Holder132.SetLeft(dir.FolderView1, Holder384.ToInteger(SingletonHolder3053.DecimalSubtract(CDec(Holder082.GetWidth(dir) - Holder082.GetWidth(dir.FolderView1)), Holder385.DecimalMultiply(CDec(Sentinels.Constants.GetInt(193976)), dir.CtrlFactor))))
            End If

            SingletonHolder0613.SetAnchor(dir.FolderView1, CType(Sentinels.Constants.GetInt(193980), AnchorStyles))

            SingletonHolder2383.BringToFront(dir.FolderView1)

        End If
        ' The main search box's position is saved before it is moved into the panel. Its new top
        ' and left are then based on the client height and on the second search box.
        dir.txtLibrarySearchTop = Holder134.GetTop(SingletonHolder2103.GetLibrarySearch(dir))
        dir.txtLibrarySearchLeft = SingletonHolder388.GetLeft(SingletonHolder2103.GetLibrarySearch(dir))

        SingletonHolder2883.Add(SingletonHolder2763.GetControls(dir.PanelLibraryControls), SingletonHolder2103.GetLibrarySearch(dir))
        SingletonHolder2523.Remove(SingletonHolder2763.GetControls(dir), SingletonHolder2103.GetLibrarySearch(dir))

        SingletonHolder386.SetTop(SingletonHolder2103.GetLibrarySearch(dir), Holder384.ToInteger(SingletonHolder3053.DecimalSubtract(CDec(Holder092.GetHeight(SingletonHolder281.GetClientSize(dir)) - SingletonHolder409.GetHeight(SingletonHolder2103.GetLibrarySearch(dir))), Holder385.DecimalMultiply(CDec(Sentinels.Constants.GetInt(193984)), dir.CtrlFactor))))
        Holder132.SetLeft(SingletonHolder2103.GetLibrarySearch(dir), SingletonHolder388.GetLeft(SingletonHolder2583.GetLibrarySearch2(dir)))

        SingletonHolder2383.BringToFront(SingletonHolder2103.GetLibrarySearch(dir))

        Dim Focused As Boolean = SingletonHolder3532.Focus(SingletonHolder2583.GetLibrarySearch2(dir))

        SingletonHolder2383.BringToFront(RegistryEntry032.GetScrollCtrlUp(dir))
        SingletonHolder2383.BringToFront(RegistryEntry093.GetScrollCtrlDown(dir))
        SingletonHolder2383.BringToFront(RegistryEntry154.GetScrollUp(dir))
        SingletonHolder2383.BringToFront(ScrollDownButton.GetScrollDown(dir))
        ' The count button is placed below the randomize button and at the scroll area's left
        ' edge. Its top is then overridden further down.
        SingletonHolder386.SetTop(Sentinel297.GetCountButton(dir), Holder384.ToInteger(SingletonHolder2813.DecimalAdd(CDec(PlainSeal.GetBottom(dir.btnRandomizeLibrary)), Holder385.DecimalMultiply(dir.CtrlFactor, CDec(Sentinels.Constants.GetInt(193988))))))
        Holder132.SetLeft(Sentinel297.GetCountButton(dir), SingletonHolder388.GetLeft(SingletonHolder126.GetScrollArea(dir)))
        SingletonHolder2383.BringToFront(Sentinel297.GetCountButton(dir))
        Holder080.SetVisible(Sentinel297.GetCountButton(dir), Sentinels.Constants.GetInt(193992) <> 0)
        ' The count label shows the current row count of TrackTable as text.
        SingletonHolder444.SetText(Sentinel237.GetCountLabel(dir), Holder415.ToText(Sentinel067.GetCount(Sentinel127.GetRows(dir.TrackTable))))

        ' The final stack is built from the bottom up. The count button sits at the client bottom,
        ' the label above it, the randomize button above the label, CtrlDown above that and
        ' ScrollDown above CtrlDown. Each step uses the top just computed, so the order of these
        ' lines matters.
        SingletonHolder386.SetTop(Sentinel297.GetCountButton(dir), Holder092.GetHeight(SingletonHolder281.GetClientSize(dir)) - SingletonHolder409.GetHeight(Sentinel297.GetCountButton(dir)))
        SingletonHolder386.SetTop(Sentinel237.GetCountLabel(dir), Holder384.ToInteger(SingletonHolder3053.DecimalSubtract(CDec(Holder134.GetTop(Sentinel297.GetCountButton(dir))), Holder385.DecimalMultiply(dir.CtrlFactor, CDec(Sentinels.Constants.GetInt(193996))))))
        SingletonHolder2383.BringToFront(Sentinel237.GetCountLabel(dir))
        Holder080.SetVisible(Sentinel237.GetCountLabel(dir), Sentinels.Constants.GetInt(194000) <> 0)

        SingletonHolder386.SetTop(dir.btnRandomizeLibrary, Holder384.ToInteger(SingletonHolder3053.DecimalSubtract(CDec(Holder134.GetTop(Sentinel237.GetCountLabel(dir))), Holder385.DecimalMultiply(dir.CtrlFactor, CDec(Sentinels.Constants.GetInt(194004))))))
        SingletonHolder386.SetTop(RegistryEntry093.GetScrollCtrlDown(dir), Holder384.ToInteger(SingletonHolder3053.DecimalSubtract(CDec(Holder134.GetTop(dir.btnRandomizeLibrary)), Holder385.DecimalMultiply(dir.CtrlFactor, CDec(Sentinels.Constants.GetInt(194008))))))
        SingletonHolder386.SetTop(ScrollDownButton.GetScrollDown(dir), Holder384.ToInteger(SingletonHolder3053.DecimalSubtract(CDec(Holder134.GetTop(RegistryEntry093.GetScrollCtrlDown(dir))), Holder385.DecimalMultiply(dir.CtrlFactor, CDec(Sentinels.Constants.GetInt(194012))))))
        Try

        Catch ew As Exception
        End Try

        SingletonHolder2383.BringToFront(SingletonHolder2583.GetLibrarySearch2(dir))
        SingletonHolder2383.BringToFront(SingletonHolder2103.GetLibrarySearch(dir))

        ' An empty string is passed, so the current playlist item is changed with no name.
        SingletonHolder354.ChangeCurrentPlaylistItem(dir, "")

        ' This flag is read at the start of this method and of SetSmallLibraryArea to decide
        ' whether a scroll position should be saved.
        dir.LibraryInSmallState = Sentinels.Constants.GetInt(194016) <> 0

        Dim LastVisible As Integer = dir.LastItemVisibleLLA
        ' Scrolls to LastItemVisibleLLA, the position SetSmallLibraryArea stored the last time it
        ' left the large layout.
        RegistryEntry085.DoLibraryItemVisibleNow(dir, LastVisible, Sentinels.Constants.GetInt(194020) <> 0)

        Call Holder143.UpdateLayout()

        dir = Nothing
    End Sub

    ''' <summary>
    ''' Sets the size-changed flag, then scrolls the library to LastItemVisible unless it equals the
    ''' table sentinel. Any error from scrolling is swallowed.
    ''' </summary>
    Public Sub btnSmallLibraryArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs, Optional ByVal NoScroll As Boolean = False)

        Dim dir As XXHighEnd = Sentinels.AppContext.ContextFactory.GetClient()

        SingletonHolder181.SetSizeChanged(Sentinels.Constants.GetInt(194024) <> 0)

        Try

            If (dir.LastItemVisible <> Sentinels.Constants.GetInt(194028)) Then

                LibraryScroll.ScrollToItem(dir.LibraryScroll1, dir.LastItemVisible)

            End If

        Catch ex As Exception
        End Try

        dir = Nothing
    End Sub

    ''' <summary>
    ''' Reverses SetLargeLibraryArea using the positions that method saved. Controls are put back,
    ''' moved from PanelLibraryControls into the form, their z-order is rebuilt, the library is
    ''' arranged again, and the list is scrolled to LastItemVisible.
    ''' </summary>
    Public Sub SetSmallLibraryArea(Optional ByVal FromGoToPlaylist As Boolean = False)
        Dim dir As XXHighEnd = Sentinels.AppContext.ContextFactory.GetClient()

        ' Leaving the large layout, the playlist position is saved in LastItemVisibleLLA.
        ' SetLargeLibraryArea scrolls back to it later.
        If Not (dir.LibraryInSmallState) Then

            dir.LastItemVisibleLLA = PlaylistPosition.LastSavedPlaylistPosition(dir, StringTable.GetString(514120))

        End If

        LoneKey.FillPanelForClick(dir, Sentinels.Constants.GetInt(194032) <> 0)

        ' When called from the go-to-playlist path, the list and its scroll control get
        ' table-driven visibility here and again near the end, around the rearrangement.
        If FromGoToPlaylist Then
            Holder080.SetVisible(dir.LibraryScroll1, Sentinels.Constants.GetInt(194036) <> 0)
            Holder080.SetVisible(dir.LibraryListMusicarea, Sentinels.Constants.GetInt(194040) <> 0)

        Else

            If Not (dir.FolderView1 Is Nothing) Then
                ' A pinned folder view keeps its visibility. Only an unpinned one is changed.
                If Not (Holder226.IsPinned(dir.FolderView1)) Then

                    Holder080.SetVisible(dir.FolderView1, Sentinels.Constants.GetInt(194044) <> 0)
                End If

            End If
        End If

        Holder080.SetVisible(Sentinel409.GetPictureUpLargeHere(dir), Sentinels.Constants.GetInt(194048) <> 0)
        Holder080.SetVisible(SingletonHolder065.GetPanelCurrentSongData(dir), Sentinels.Constants.GetInt(194052) <> 0)


        ' The saved fields are converted with ToInteger before being applied. If
        ' SetLargeLibraryArea never ran, they still hold whatever the form initialised them to.
        SingletonHolder386.SetTop(dir.LibraryListMusicarea, SingletonHolder411.ToInteger(dir.PanelDisplayTop))
        Holder034.SetHeight(dir.LibraryListMusicarea, SingletonHolder411.ToInteger(dir.PanelDisplayHeight))
        Holder132.SetLeft(dir.LibraryListMusicarea, SingletonHolder411.ToInteger(dir.PanelDisplayLeft))
        Holder058.SetWidth(dir.LibraryListMusicarea, SingletonHolder411.ToInteger(dir.PanelDisplayWidth))

        If Not (dir.FolderView1 Is Nothing) Then SingletonHolder0613.SetAnchor(dir.FolderView1, CType(Sentinels.Constants.GetInt(194056), AnchorStyles))
        SingletonHolder0613.SetAnchor(RegistryEntry032.GetScrollCtrlUp(dir), CType(Sentinels.Constants.GetInt(194060), AnchorStyles))
        SingletonHolder0613.SetAnchor(RegistryEntry093.GetScrollCtrlDown(dir), CType(Sentinels.Constants.GetInt(194064), AnchorStyles))
        SingletonHolder0613.SetAnchor(RegistryEntry154.GetScrollUp(dir), CType(Sentinels.Constants.GetInt(194068), AnchorStyles))
        SingletonHolder0613.SetAnchor(ScrollDownButton.GetScrollDown(dir), CType(Sentinels.Constants.GetInt(194072), AnchorStyles))
        SingletonHolder386.SetTop(RegistryEntry032.GetScrollCtrlUp(dir), SingletonHolder411.ToInteger(dir.ScrollCtrlUpButtonTop))
        SingletonHolder386.SetTop(RegistryEntry093.GetScrollCtrlDown(dir), SingletonHolder411.ToInteger(dir.ScrollCtrlDownButtonTop))
        SingletonHolder386.SetTop(RegistryEntry154.GetScrollUp(dir), SingletonHolder411.ToInteger(dir.ScrollUpButtonTop))
        SingletonHolder386.SetTop(ScrollDownButton.GetScrollDown(dir), SingletonHolder411.ToInteger(dir.ScrollDownButtonTop))
        Holder132.SetLeft(RegistryEntry032.GetScrollCtrlUp(dir), SingletonHolder411.ToInteger(dir.ScrollButtonsLeft))
        Holder132.SetLeft(RegistryEntry093.GetScrollCtrlDown(dir), SingletonHolder411.ToInteger(dir.ScrollButtonsLeft))
        Holder132.SetLeft(RegistryEntry154.GetScrollUp(dir), SingletonHolder411.ToInteger(dir.ScrollButtonsLeft))
        Holder132.SetLeft(ScrollDownButton.GetScrollDown(dir), SingletonHolder411.ToInteger(dir.ScrollButtonsLeft))

        ' Each control is added to the form's collection and then removed from the panel's, which
        ' mirrors the move done by the large layout.
        SingletonHolder2883.Add(SingletonHolder2763.GetControls(dir), dir.btnRandomizeLibrary)
        SingletonHolder2523.Remove(SingletonHolder2763.GetControls(dir.PanelLibraryControls), dir.btnRandomizeLibrary)
        Holder132.SetLeft(dir.btnRandomizeLibrary, SingletonHolder411.ToInteger(dir.btnRandomizeLibraryLeft))
        SingletonHolder386.SetTop(dir.btnRandomizeLibrary, SingletonHolder411.ToInteger(dir.btnRandomizeLibraryTop))
        SingletonHolder2883.Add(SingletonHolder2763.GetControls(dir), SingletonHolder2103.GetLibrarySearch(dir))
        SingletonHolder2523.Remove(SingletonHolder2763.GetControls(dir.PanelLibraryControls), SingletonHolder2103.GetLibrarySearch(dir))
        SingletonHolder386.SetTop(SingletonHolder2103.GetLibrarySearch(dir), SingletonHolder411.ToInteger(dir.txtLibrarySearchTop))
        Holder132.SetLeft(SingletonHolder2103.GetLibrarySearch(dir), SingletonHolder411.ToInteger(dir.txtLibrarySearchLeft))

        SingletonHolder386.SetTop(SingletonHolder2583.GetLibrarySearch2(dir), SingletonHolder411.ToInteger(dir.txtLibrarySearch2Top))
        Holder132.SetLeft(SingletonHolder2583.GetLibrarySearch2(dir), SingletonHolder411.ToInteger(dir.txtLibrarySearch2Left))
        ' Focus goes back to the second search box after it is restored. The returned flag is not
        ' used.
        Dim Focused As Boolean = SingletonHolder3532.Focus(SingletonHolder2583.GetLibrarySearch2(dir))

        ' The folder view is restored only when it exists, which matches the check under which its
        ' geometry was saved.
        If Not (dir.FolderView1 Is Nothing) Then
            SingletonHolder386.SetTop(dir.FolderView1, SingletonHolder411.ToInteger(dir.FolderView1Top))
            Holder132.SetLeft(dir.FolderView1, SingletonHolder411.ToInteger(dir.FolderView1Left))
            Holder034.SetHeight(dir.FolderView1, SingletonHolder411.ToInteger(dir.FolderView1Height))
            Holder058.SetWidth(dir.FolderView1, SingletonHolder411.ToInteger(dir.FolderView1Width))
        End If

        SingletonHolder2383.BringToFront(dir.IncomingVolumeControl)
        SingletonHolder2383.BringToFront(dir.btnRandomScan)
        SingletonHolder2383.BringToFront(dir.PanelLibraryControls)
        ' Buttons are arranged between the z-order calls, so the buttons raised after this call
        ' end up above the arranged panel.
        LibraryButtons.ArrangeButtons(dir)
        SingletonHolder2383.BringToFront(dir.btnDeleteSelected)
        SingletonHolder2383.BringToFront(SingletonHolder187.GetSelectionButton(dir))

        SingletonHolder2383.BringToFront(RegistryEntry032.GetScrollCtrlUp(dir))
        SingletonHolder2383.BringToFront(RegistryEntry093.GetScrollCtrlDown(dir))
        SingletonHolder2383.BringToFront(RegistryEntry154.GetScrollUp(dir))
        SingletonHolder2383.BringToFront(ScrollDownButton.GetScrollDown(dir))
        Holder080.SetVisible(Sentinel297.GetCountButton(dir), Sentinels.Constants.GetInt(194076) <> 0)
        Holder080.SetVisible(Sentinel237.GetCountLabel(dir), Sentinels.Constants.GetInt(194080) <> 0)
        ' The count controls get their visibility before the library is arranged again.
        SingletonHolder134.ArrangeLibrary(dir)

        SingletonHolder2383.BringToFront(dir.btnToPlayList)
        dir.LibraryInSmallState = Sentinels.Constants.GetInt(194084) <> 0
        If FromGoToPlaylist Then
            Holder080.SetVisible(dir.LibraryScroll1, Sentinels.Constants.GetInt(194088) <> 0)
            Holder080.SetVisible(dir.LibraryListMusicarea, Sentinels.Constants.GetInt(194092) <> 0)

        End If


        ' Scrolls to LastItemVisible, which SetLargeLibraryArea stores when it leaves the small
        ' layout.
        Dim LastVisible As Integer = dir.LastItemVisible
        RegistryEntry085.DoLibraryItemVisibleNow(dir, LastVisible, Sentinels.Constants.GetInt(194096) <> 0)

        Call Holder143.UpdateLayout()

        dir = Nothing
    End Sub

    ''' <summary>
    ''' Tells a first click from a second one using two form flags and DoubleClickTimer. When
    ''' IsSecondClick holds, the timer is stopped, both flags are reset, the view switches to the
    ''' playlist and the count label is refreshed. Otherwise, when the flags match the table
    ''' pattern, the first click is recorded, ButtonName is set and the timer is started.
    ''' </summary>
    Public Sub btnToPlayList_Click(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim dir As XXHighEnd = Sentinels.AppContext.ContextFactory.GetClient()

        ' The interval is reset on every click, before the flags are tested.
        SingletonHolder2792.SetInterval(dir.DoubleClickTimer, Sentinels.Constants.GetDouble(194100))

        ' A click that arrives while IsFirstClick is set gives IsSecondClick its table value, and
        ' that value picks the branch below.
        If dir.IsFirstClick Then
            dir.IsSecondClick = Sentinels.Constants.GetInt(194108) <> 0
        End If

        If dir.IsSecondClick Then

            SingletonHolder4322.Stop(dir.DoubleClickTimer)

            dir.IsFirstClick = Sentinels.Constants.GetInt(194112) <> 0
            dir.IsSecondClick = Sentinels.Constants.GetInt(194116) <> 0

            ' Switching happens only on the second click. The count label is updated right after,
            ' so it matches TrackTable.
            Sentinel337.SwitchToPlaylist(dir, Nothing, Nothing, Sentinels.Constants.GetInt(194120) <> 0)

            SingletonHolder444.SetText(Sentinel237.GetCountLabel(dir), Holder415.ToText(Sentinel067.GetCount(Sentinel127.GetRows(dir.TrackTable))))


        ElseIf If(dir.IsFirstClick, 1, 0) = Sentinels.Constants.GetInt(194124) And If(dir.IsSecondClick, 1, 0) = Sentinels.Constants.GetInt(194128) Then

            dir.IsFirstClick = Sentinels.Constants.GetInt(194132) <> 0
            dir.IsSecondClick = Sentinels.Constants.GetInt(194136) <> 0
            dir.ButtonName = StringTable.GetString(698789)


            SingletonHolder2762.Start(dir.DoubleClickTimer)


        End If


    End Sub

End Module
