' Menu handlers for library maintenance on the main form: fetching cover art for library entries
' through the Tidal helpers, setting or clearing a "\by" marker in entry folders, enabling stream
' menu items on hover, and copying selected albums into a Tidal destination while moving folders
' to and from the TDA location. Each handler gets the form from My.Forms.XXHighEnd and works on
' LibraryList indices (selected, or checked for marking). Most handlers end with a library rescan
' or save and a "The End" message. Two handlers reuse others by passing an optional flag: Delete
' for removing marks, NoMessage for copy-and-go.
Imports System.IO
Imports System.Collections.ObjectModel

Partial Public Module Maintenance
    ''' <summary>
    ''' Log target for the LogToFile calls in the copy handler; the cover art handler logs to
    ''' xform.LogFileName instead.
    ''' </summary>
    Public Logfilename As String

    ''' <summary>
    ''' Works through each selected entry: it resolves the library file, optionally replaces
    ''' existing cover art, reuses a local JPG or downloads one from the album JSON, converts and
    ''' attaches it, then reads tags back. The library is saved once after the loop.
    ''' </summary>
    Public Sub GetCoverartFromTidalToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim xform As XXHighEnd = My.Forms.XXHighEnd
        ' The setting is copied into a local, so answering Yes changes only this run and never the
        ' saved setting.
        Dim DoNotOverwriteCoverart As Boolean = My.Settings.DoNotOverwriteCoverart

        ' Yes forces overwriting; No keeps whatever the saved setting says.
        If MessageBox.Show("Overwrite all Coverarts?", "Confirm...", MessageBoxButtons.YesNo) = DialogResult.Yes Then DoNotOverwriteCoverart = False

        Dim img As Image = Nothing
        Dim selids As ListView.SelectedIndexCollection = xform.LibraryList.SelectedIndices
        Dim id As Integer = 0
        Dim file As String = ""
        Dim song As String = ""
        Dim location As String = ""
        Dim no_cover_found As Boolean = False
        Dim nojpg As Boolean = False
        Dim cont As String = ""

        Dim s As String = ""

        api.LogToFile(xform, xform.LogFileName, "starting GetCoverartFromTidalToolStripMenuItem")

        ' The per-entry state (fname, s, record, no_cover_found, nojpg) is reset at the top of
        ' each pass so one entry's result cannot leak into the next.
        For Each id In selids
            Dim fname As String = ""
            s = ""
            Dim record As Boolean = False
            Dim originalformat As Boolean = False

            ' This runs for every entry before any file name is resolved, using the same img and
            ' record that are later handed to AddCovertToSong.
            XXHighEnd.imageByte(xform, img, New Boolean, record, 0)
            no_cover_found = False
            nojpg = False

            file = FileMisc.GetLibFileNameByID(xform, id)

            Dim LibFileName As String = ""

            ' LibFileName goes in here and is later opened under WorkPath to read the album JSON,
            ' and it is also used for the metadata fallback.
            FileMisc.PopulateFileInfo(xform, file, , , LibFileName)

            ' On the overwrite path, s receives the result for the Tidal file name, and that
            ' result replaces file just below.
            If DoNotOverwriteCoverart = False Then     'delete possible existing coverart first
                Dim fn As String = Folders.GetTidalFilename(xform, file)
                s = data.ReplaceTidalCoverArt(xform, fn)
            End If

            ' Continue For skips the download, conversion and tag read for this entry; the library
            ' is still saved after the loop.
            If Not (DoNotOverwriteCoverart = False) AndAlso Not s.IndexOf(FileNameJPG) = -1 Then
                Continue For  'dont overwrite existing coverart
            End If
            If DoNotOverwriteCoverart = False Then file = s


            fname = file


            originalformat = False
            ' A name that already contains FileNameJPG is treated as an existing image. It is made
            ' absolute under WorkPath, and originalformat stops the API download below.
            If fname.Contains(FileNameJPG) Then originalformat = True : fname = String.Format("{0}{1}", xform.WorkPath, fname)

            api.LogToFile(xform, xform.LogFileName, "getting cover from " & file)
            api.LogToFile(xform, xform.LogFileName, "filename is " & fname)

            ' This takes the last four characters, so "song.m4a" gives ".m4a". A name shorter than
            ' four characters makes Substring throw.
            Dim a As String = file.Substring(file.Length - 4)
            Dim myarray1() As String = {"mp3", ".m4a"}

            ' Any tests whether the suffix contains one of the array entries. A miss is only
            ' logged, and processing continues.
            If Not originalformat And Not myarray1.Any(AddressOf a.Contains) Then
                api.LogToFile(xform, xform.LogFileName, "failing on " & file)
            End If

            If Not originalformat Then
                ' If the cover JPG already sits beside the file under WorkPath, it is reused and
                ' originalformat skips the download. cont gets the same name in both branches.
                If System.IO.File.Exists(String.Format("{0}{1}", xform.WorkPath, String.Format("{0}{1}", file, FileNameJPG))) Then
                    cont = String.Format("{0}{1}", file, FileNameJPG)
                    originalformat = True
                Else
                    cont = String.Format("{0}{1}", file, FileNameJPG)
                End If
            End If

            'retrieve cover from tidal api
            If Not originalformat Then
                ' The JSON is read with UTF-8 and BOM detection. The reader is closed before the
                ' stream it wraps.
                Dim picsearch As New FileStream(String.Format("{0}{1}", xform.WorkPath, LibFileName), FileMode.Open)
                Dim picReader As New StreamReader(picsearch, System.Text.Encoding.UTF8, True)
                song = Tidal.GetJSONItemAlbum(picReader)
                picReader.Close()
                picsearch.Close()
                Try
                    ' Any download failure marks the entry, pauses, and goes to the next entry.
                    ' This skips the conversion, tagging and 404 check for it.
                    Tidal.GetTidalCoverArt(xform, song, cont)
                Catch
                    api.LogToFile(xform, xform.LogFileName, "hup Time: " & Date.Now.ToString())
                    no_cover_found = True
                    Common.TakeLittleBreak()
                    Continue For
                End Try

                api.LogToFile(xform, xform.LogFileName, "trying to get coverart " & song)
            End If

            If Not no_cover_found Then
                'retrieve big cover
                file = GetAllFilesFolder(xform, file)

                ' file has just been replaced by the GetAllFilesFolder path. That new value is
                ' what AddCovertToSong and GetTagAndPicture receive.
                location = RemoveKaraokePostfix(xform, file, , , nojpg)
                ' The image named by cont is converted before the cover is added to the song.
                Tidal.JPGtoPNG(xform, cont)

                api.LogToFile(xform, xform.LogFileName, "resizing cover from " & location)

                Common.TakeLittleBreak()
                api.LogToFile(xform, xform.LogFileName, "big cover added to " & location)

                'add cover to file
                Tidal.AddCovertToSong(xform, file, img, , record, , , , originalformat)

                api.LogToFile(xform, xform.LogFileName, "adding cover to " & song)

            End If

            ' Both branches end this pass. A "404" answer switches to artist/title metadata taken
            ' from the library file name; any other answer re-reads tags and picture.
            If api.StringToScriptString(song) = "404" Then    'if cover not found, switch to metadata retrieve method
                song = Songscan.RetrieveArtistTitleMetaData(FileMisc.GetName(xform, LibFileName))
            Else
                song = DerivePath.PathCombine(xform.WorkPath, song)
                ' schneller is cleared before GetTagAndPicture. Nothing in this loop sets it back.
                xform.schneller = False
                GetTagAndPicture(xform, file, img, True)
                Continue For
            End If
        Next

        ' Saved once after all entries, including those skipped by Continue For.
        FileMisc.SaveLibrary(xform)
        Common.TakeLittleBreak()

        api.LogToFile(xform, xform.LogFileName, "finished GetCoverartFromTidalToolStripMenuItem")

        MessageBox.Show("The End", Nothing, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Creates the "\by" marker in each entry's folder, or deletes it when Delete is True. It then
    ''' rescans so the list shows the new state.
    ''' </summary>
    Public Sub MarkUnwantedToolStripMenuItem_Click(sender As Object, e As EventArgs, Optional Delete As Boolean = False)
        Dim xform As XXHighEnd = My.Forms.XXHighEnd
        Dim id As Integer
        Dim file As String = ""
        Dim activelist As ArrayList = New ArrayList()
        Dim cntr As Integer = 0
        Dim BasePath As String = ""

        ' The frame checkbox picks the source: checked items when it is set, otherwise the
        ' selection.
        If Not CBool(xform.FramebtnCheckBoxLibrarySelection) Then
            activelist.AddRange(xform.LibraryList.SelectedIndices)
        Else
            activelist.AddRange(xform.LibraryList.CheckedIndices)
        End If

        ' Stops before touching any folder when the FileExists check fails.
        If Not FileExists(xform) Then Exit Sub

        BasePath = "\by"
        cntr = 4

        For Each id In activelist
            Dim item As ListViewItem = xform.LibraryList.Items(id)

            cntr += 4
            ' BasePath is recomputed from each item's text, so the value set before the loop never
            ' reaches SetFolder or DeleteFile.
            BasePath = GetDirName(xform, item.Text)

            If Not Delete Then
                SetFolder(xform, BasePath & "\by", "")
            Else
                DeleteFile(BasePath & "\by")
            End If
            ' Receives the same marker path and the Delete flag, so progress reflects either
            ' setting or removing.
            JobSetProgressBar(xform, BasePath & "\by", Delete)
        Next

        ' Rescans so that list entries reflect the changed markers.
        ScanFilesToolStripMenuItem_Click(xform, Nothing)

        Dim d As DialogResult = MessageBox.Show("The End", "Nothing much to see here.", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' The same walk as marking, with Delete set to remove the "\by" markers.
    ''' </summary>
    Public Sub RemoveUnwantedMarkToolStripMenuItem_Click(sender As Object, e As EventArgs)
        MarkUnwantedToolStripMenuItem_Click(sender, e, True)
    End Sub

    ''' <summary>
    ''' Enables the stream-related menu items based on the folder of the last clicked library item.
    ''' </summary>
    Public Sub StreamsToolStripMenuItem_MouseHover(sender As Object, e As EventArgs)
        Dim xform As XXHighEnd = My.Forms.XXHighEnd

        Dim selidx As System.Windows.Forms.ListView.SelectedIndexCollection = xform.LibraryList.SelectedIndices
        Dim id As Integer
        Dim b As Boolean
        Dim art As String = ""
        Dim tmp As String = ""

        Dim location As String = GetDirName(xform, "*", GetStringFromInterface(xform, "Tidaldestination"))

        id = xform.LastClickedLibraryItem
        b = True
        art = ""


        ' art stays empty when no item was clicked (-1), so it then matches neither Tidal folder
        ' below.
        If xform.LastClickedLibraryItem <> -1 Then art = ntrim(GetDirName(xform, xform.LibraryList.Items.Item(xform.LastClickedLibraryItem).Text))

        ' Both branches enable the same items. The only difference is that outside the Tidal
        ' folders, copy-and-go is enabled only when the ToStreams folder is not on an external
        ' drive.
        If art.Equals(GetDirName(xform, GetStringFromInterface(xform, "FromTidal"))) Or art.Equals(GetDirName(xform, GetStringFromInterface(xform, "FromTidalUnchecked"))) Then
            EnableControl(xform, xform.ConvertToTidalTT, True)
            EnableControl(xform, xform.CopyToStreamsDataFolderAndGoThereToolStripMenuItem, True)
            EnableControl(xform, xform.CopyToStreamsDataFolderToolStripMenuItem, True)
            EnableControl(xform, xform.DeleteToolStripMenuItem, True)
        Else
            EnableControl(xform, xform.ConvertToTidalTT, True)
            If Not IsExtDrive(xform, GetDirName(xform, GetStringFromInterface(xform, "ToStreams"))) Then
                EnableControl(xform, xform.CopyToStreamsDataFolderAndGoThereToolStripMenuItem, True)
            End If
            EnableControl(xform, xform.CopyToStreamsDataFolderToolStripMenuItem, True)
            EnableControl(xform, xform.DeleteToolStripMenuItem, True)
        End If

        If art.Equals(GetDirName(xform, GetStringFromInterface(xform, "FromTidal"))) Then
            EnableControl(xform, xform.CopyToStreamsDataFolderToolStripMenuItem, True)
            EnableControl(xform, xform.DeleteToolStripMenuItem, True)
        Else
            EnableControl(xform, xform.CopyToStreamsDataFolderToolStripMenuItem, True)
            EnableControl(xform, xform.DeleteToolStripMenuItem, True)
        End If

        ' Reload defaults to enabled. It is narrowed to TDA items only when an item was clicked,
        ' so with -1 it stays enabled.
        EnableControl(xform, xform.ReloadAlbumToolStripMenuItem, True)

        If xform.LastClickedLibraryItem <> -1 Then
            If IsTDA(xform, DerivePath.PathCombine(xform.WorkPath, xform.LibraryList.Items.Item(xform.LastClickedLibraryItem).Text)) Then
                EnableControl(xform, xform.ReloadAlbumToolStripMenuItem, True)
            Else
                EnableControl(xform, xform.ReloadAlbumToolStripMenuItem, False)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Copies each selected album to its Tidal destination and moves the source under
    ''' DestinationPath with FileNameTDA appended. It then handles the "Live CD" moves and may move
    ''' the TDA copy back. Failures offer a retry of the same entry.
    ''' </summary>
    Public Sub CopyToStreamsDataFolderToolStripMenuItem_Click(sender As Object, e As EventArgs, Optional NoMessage As Boolean = False)
        Dim xform As XXHighEnd = My.Forms.XXHighEnd
        Dim img As Image = Nothing

        If xform.VideoToolStrip IsNot Nothing Then
            xform.VideoToolStrip.Close()
        End If

        Dim selids As ListView.SelectedIndexCollection = xform.LibraryList.SelectedIndices
        Dim id As Integer
        Dim file As String = ""

        Dim DestinationPath As String = ""
        Dim path As String = ""
        Dim path_move As String = ""
        Dim tidaldestination As String = ""
        Dim tidaldestination_move As String = ""
        Dim fls As ReadOnlyCollection(Of String)
        Dim fls_move As ReadOnlyCollection(Of String)
        Dim Karaoke As String = GetStringFromInterface(xform, "KaraokeFoldername")
        Dim kf As String = GetStringFromInterface(xform, "KaraokeFilename")

        ' When a job is already running, the work is handed to the TidalApi background worker.
        If isWorking(xform) Then LetBackgroundWorkerDoTheJob(xform.TidalApi)

        DestinationPath = xform.Tidaldestination

        ' The conversion check is evaluated once. Inside the loop, only the first selected entry
        ' is compared with FromTidal, because a match clears the flag.
        Dim conversion As Boolean = IsConversion(xform)

        Common.ShowProcessingIcon(xform, True)

        img = Nothing
        xform.img2 = Nothing

        If Not FileExists(xform) Then Common.ShowProcessingIcon(xform, False) : Exit Sub

        For Each id In selids
            path = FileMisc.GetLibFileNameByID(xform, id)
            path = GetDirName(xform, path)

            If conversion Then
                ' A first entry outside FromTidal aborts the whole run with no rescan.
                If ntrim(path) <> ntrim(GetStringFromInterface(xform, "FromTidal")) Then
                    Common.ShowProcessingIcon(xform, False)
                    MessageBox.Show("Operation aborted. Selected files not from Tidal.", "Aborted", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    conversion = False
                End If
            End If


            ' possible problem with cover selection as the Performers and Artists are mixed: artist is mixed into the basefilename
            If path.EndsWith("FLAC") Then
                ' The last four characters are cut when the path ends in "FLAC". For example,
                ' "D:\Music\Album FLAC" becomes "D:\Music\Album ".
                path = Left(path, path.Length - 4)
            End If

            ' An entry is skipped when CheckIsKaraoke fails for its Karaoke folder plus the
            ' karaoke file name.
            If Not CheckIsKaraoke(AppendCorrectFileNameAfterAlbum(PathCombine(path, Karaoke), xform, kf)) Then Continue For
            tidaldestination = GetDirNameFromBasePath(xform, path)
            If IsMultiTidal(xform, tidaldestination) Then
                tidaldestination = multiTidalPath(xform, tidaldestination)
            End If
            LogToFile(Logfilename, , String.Format("releasing: {0}", path))
            LogToFile(Logfilename, , String.Format("as: {0}", tidaldestination))

            ' If the destination already holds files, answering No aborts every remaining entry
            ' after a rescan.
            If FolderIsEmpty_Exists(FileMisc.GetFiles(My.Computer.FileSystem, tidaldestination, FileIO.SearchOption.SearchAllSubDirectories, "*")) > 0 Then
                If MessageBox.Show(String.Format("The Album: {0} already exists! Merge?", tidaldestination), "Warning", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                    MessageBox.Show("Operation aborted", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    Common.ShowProcessingIcon(xform, False)
                    ScanFilesToolStripMenuItem_Click(xform, Nothing)
                    Exit Sub
                End If
            End If

' The retry in the Catch jumps back here and repeats the whole copy for the same entry from the
' start.
CopyWithWaiting:
            Try
                ' If TDA, move to STD, ...
                CopyDirectory(My.Computer.FileSystem, path, tidaldestination, True)
                ' ntrim on both sides lets trailing or leading blanks not affect the "Live CD"
                ' match on the last seven characters.
                If ntrim(Right(path, 7)) = ntrim("Live CD") Then
                    path_move = PathCombine(tidaldestination, ".\")
                    If Not FolderIsEmpty_Exists(FileMisc.GetFiles(My.Computer.FileSystem, path_move, FileIO.SearchOption.SearchAllSubDirectories, "*")) > 0 Then
                        file = GetDirName(xform, path_move)
                        tidaldestination_move = String.Format("{0}\", file)
                        fls_move = FileMisc.GetFiles(My.Computer.FileSystem, tidaldestination_move, FileIO.SearchOption.SearchAllSubDirectories, "*")  ' Get all files.
                        For Each fichier As String In fls_move
                            CopyFile(fichier, String.Format("{0}\{1}", path_move, GetName(xform, fichier)))
                        Next
                        ' Source files are deleted only when FolderIsEmpty_Exists gives the same
                        ' result for both folders, so a copy that differs leaves the originals in
                        ' place.
                        If FolderIsEmpty_Exists(FileMisc.GetFiles(My.Computer.FileSystem, path_move, FileIO.SearchOption.SearchAllSubDirectories, "*")) = FolderIsEmpty_Exists(FileMisc.GetFiles(My.Computer.FileSystem, tidaldestination_move, FileIO.SearchOption.SearchAllSubDirectories, "*")) Then
                            For Each fichier As String In fls_move
                                ' Loop through each file.
                                DeleteFile(fichier)
                            Next
                            DeleteTDAfolder(tidaldestination_move, True)
                        End If
                    End If
                End If
                LogToFile(Logfilename, , String.Format("moving cleaned {0}", path))
                LogToFile(Logfilename, , String.Format("to: {0}", DirConcat(DestinationPath, String.Format("{0}{1}", path, FileNameTDA), True, True, True)))

                ' The first JPG name found in the source is deleted from the destination, so that
                ' cover does not stay in the copied album.
                If Directory.GetFiles(path, String.Format("*{0}", FileNameJPG)).Length > 0 Then
                    path_move = PathCombine(tidaldestination, System.IO.Path.GetFileName(Directory.GetFiles(path, String.Format("*{0}", FileNameJPG))(0)))
                    DeleteFile(path_move)
                End If

                ' The source folder is moved under DestinationPath with FileNameTDA appended to
                ' its path.
                MoveDir(FullPath$(PathCombine(path, "")), FullPath$(PathCombine(DestinationPath, String.Format("{0}{1}", path, FileNameTDA))))
                LogToFile(Logfilename, , String.Format("removing {0}{1}", tidaldestination, FileNameTDA))

                ' If STD, move to TDA, ...
                If ntrim(Right(tidaldestination, 7)) = ntrim("Live CD") Then ' only when moving STD > TDA
                    ' For a "Live CD" destination, the cover and streams.dat are removed. The last
                    ' seven characters are then cut, so "Album Live CD" becomes "Album ".
                    DeleteFile(DirConcat(tidaldestination, FileNameJPG, True, True, True))
                    DeleteFile(DirConcat(tidaldestination, "streams.dat", True, True, True))

                    path_move = DirConcat(DestinationPath, String.Format("{0}\.\", path))
                    file = GetDirName(xform, path_move)
                    tidaldestination = Left(tidaldestination, tidaldestination.Length - 7)
                    tidaldestination_move = String.Format("{0}.\", tidaldestination)
                    fls_move = FileMisc.GetFiles(My.Computer.FileSystem, path_move, FileIO.SearchOption.SearchAllSubDirectories, "*")  ' Get all files.
                    fls = FileMisc.GetFiles(My.Computer.FileSystem, tidaldestination_move, FileIO.SearchOption.SearchAllSubDirectories, "*")
                    ' As above, the moved files and the TDA folder are removed only when both
                    ' folders give the same FolderIsEmpty_Exists result.
                    If FolderIsEmpty_Exists(FileMisc.GetFiles(My.Computer.FileSystem, path_move, FileIO.SearchOption.SearchAllSubDirectories, "*")) = FolderIsEmpty_Exists(FileMisc.GetFiles(My.Computer.FileSystem, tidaldestination_move, FileIO.SearchOption.SearchAllSubDirectories, "*")) Then

                        For Each fichier As String In fls_move
                            ' Loop through each file.
                            DeleteFile(fichier)
                        Next
                        DeleteTDAfolder(path_move, True)

                    End If
                End If

                ' If TDA, move to STD, ...
                LogToFile(Logfilename, , String.Format("moving cleaned {0}", DirConcat(DestinationPath, String.Format("{0}{1}", path, FileNameTDA), True, True, True)), True, True, True)
                LogToFile(Logfilename, , String.Format("to: {0}", tidaldestination), True, True, True)

                ' The move back to tidaldestination happens only when DirAddTopDir finds the TDA
                ' file. Otherwise only a log line is written.
                If FileIO.FileSystem.FileExists(DirAddTopDir(path, FileNameTDA)) Then

                    LogToFile(Logfilename, , "moving TDA back to tidaldestination")

                    ' When a "by" marker exists under DestinationPath, the marker is copied first
                    ' and the TDA file deleted before the folder is copied and moved.
                    If FileIO.FileSystem.FileExists(DirAddTopDir(DestinationPath, String.Format("{0}{1}", path, "\by"))) Then

                        CopyFile(PathCombine(path, "by"), PathCombine(DestinationPath, String.Format("{0}{1}", path, "\by")))
                        DeleteFile(PathCombine(DestinationPath, String.Format("{0}{1}", path, FileNameTDA)))
                        CopyDirectory(My.Computer.FileSystem, PathCombine(DestinationPath, path), tidaldestination)
                        MoveDir(FullPath$(DirConcat(DestinationPath, path, True, True, True)), FullPath$(PathCombine(tidaldestination, "")))

                    Else

                        CopyDirectory(My.Computer.FileSystem, String.Format("{0}{1}", DirConcat(DestinationPath, path, True, True, True), FileNameTDA), tidaldestination)
                        MoveDir(FullPath$(DirConcat(DestinationPath, path, True, True, True)), FullPath$(PathCombine(tidaldestination, "")))

                    End If

                Else
                    LogToFile(Logfilename, , "nothing to be moved for " & tidaldestination)
                End If

            Catch ex As Exception
                RegisterError(ex)

                ' Err.Description reflects the caught exception. Yes retries this entry, and No
                ' goes on with the next one.
                If MessageBox.Show(String.Format("{0}. Try again?", Err.Description), discerror, MessageBoxButtons.YesNo, MessageBoxIcon.Error) = DialogResult.Yes Then
                    GoTo CopyWithWaiting
                End If
            End Try
        Next

        Common.ShowProcessingIcon(xform, False)

        ' Rescans even when entries were skipped, so the list matches the folders on disk.
        ScanFilesToolStripMenuItem_Click(xform, Nothing)

        ' NoMessage suppresses the final box for callers that show their own next step.
        If Not NoMessage Then MessageBox.Show("The End", Nothing, MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Copies without the closing message, sets FromTidalTT on the form, and then opens the device
    ''' folder.
    ''' </summary>
    Public Sub CopyToStreamsDataFolderAndGoThereToolStripMenuItem_Click(sender As Object, e As EventArgs)
        CopyToStreamsDataFolderToolStripMenuItem_Click(sender, e, True)
        My.Forms.XXHighEnd.FromTidalTT = True
        GotoDeviceFolder(My.Forms.XXHighEnd, sender, e)
    End Sub

End Module
