' Performs three maintenance tasks that share module-level state: writing update-limiting registry
' values through Reg.exe, pruning registry keys bottom-up, and classifying a music folder by its
' layout. ShutOffWindowsUpdatesBySettingMetered runs one Reg.exe child process per value name and
' waits for each before it reuses the same Process object. DeleteEmptyRegistryKeys recurses
' through subkeys and keeps its running state in the module-level counters, FLevel and
' RegChangeApplied. Nothing here resets that state, so totals accumulate across top-level calls.
' IsTidalAlbum turns a path into a candidate folder, then compares file counts to choose a State
' string, which it returns by reference.
Imports System.IO
Imports Sentinels

Partial Public Module Maintenance

#Region "Global Variables for Registry/Update Detection"

    ''' <summary>
    ''' CounterGo counts keys reported to the caller for deletion, CounterStay counts keys kept, and
    ''' TotalRegCounter counts subkeys visited. All three only grow here.
    ''' </summary>
    Public CounterGo As ULong 'Registry Management
    Public CounterStay As ULong
    Public TotalRegCounter As ULong
    ''' <summary>
    ''' Recursion depth of DeleteEmptyRegistryKeys. It is raised before each child call and lowered
    ''' after it, so it returns to its starting value when a call finishes. The summary log is
    ''' written only when it is 0.
    ''' </summary>
    Public FLevel As Integer

    ''' <summary>
    ''' Set True once any subkey is actually deleted; it is never cleared here.
    ''' </summary>
    Public RegChangeApplied As Boolean

#End Region

    ''' <summary>
    ''' Writes the same REG_SZ data ("tRue" or "faLse") under three value names in one key by
    ''' running Reg.exe add with /f, which overwrites without prompting. Returns 0 when all three
    ''' runs exit with 0 and 8 if any run fails. A failure does not stop the remaining writes.
    ''' </summary>
    Public Function ShutOffWindowsUpdatesBySettingMetered(ByVal ShutOff As Boolean) As Integer

        Dim Ergebnis As Integer

        Dim Errorcode As Integer

        Dim ParameterShutOff As String

        ' The key path is built by replacing one substring of a stored string with another, and
        ' the same path is used for all three writes.
        Dim RegKeyPath As String = Replace(StringTable.GetString(743255), StringTable.GetString(23955), StringTable.GetString(540773))

        Dim HelpProzess As Process

        Dim Parameter As String = "LimitWindowsUpdates"

        ParameterShutOff = "tRue"

        If Not ShutOff Then
            ParameterShutOff = "faLse"
        End If

        Ergebnis = 0 'No change yet

        ' One Process object is started three times and only Arguments changes between runs.
        ' WaitForExit must come before each ExitCode read and before the next Start.
        HelpProzess = New Process()

        HelpProzess.StartInfo.FileName = "Reg.exe"

        HelpProzess.StartInfo.Arguments = "add """ & RegKeyPath & """ -v " & Parameter & " -t REG_SZ -d """ & ParameterShutOff & """ /f"

        HelpProzess.StartInfo.WindowStyle = ProcessWindowStyle.Maximized

        Dim Started1 As Boolean = HelpProzess.Start()

        HelpProzess.WaitForExit()

        Errorcode = HelpProzess.ExitCode

        If Errorcode <> 0 Then

            Trace(Logfilename, False, "Error: Reg.exe command ended with errorcode " & CStr(Errorcode), False, False)

            Ergebnis = 8 'no measure taken on at least one action

        End If

        Parameter = "LimitDeliveryOptimizationCellular"

        ' Each later write can only raise Ergebnis to 8; no step sets it back to 0.
        HelpProzess.StartInfo.Arguments = "add """ & RegKeyPath & """ -v " & Parameter & " -t REG_SZ -d """ & ParameterShutOff & """ /f"

        HelpProzess.StartInfo.WindowStyle = ProcessWindowStyle.Maximized

        Dim Started2 As Boolean = HelpProzess.Start()

        HelpProzess.WaitForExit()

        Errorcode = HelpProzess.ExitCode

        If Errorcode <> 0 Then

            Trace(Logfilename, False, StringTable.GetString(743515) & CStr(Errorcode), False, False)

            Ergebnis = 8 'no measure taken on at least one action

        End If

        Parameter = StringTable.GetString(4413)

        HelpProzess.StartInfo.Arguments = "add """ & RegKeyPath & """ -v " & Parameter & " -t REG_SZ -d """ & ParameterShutOff & """ /f"

        HelpProzess.StartInfo.WindowStyle = ProcessWindowStyle.Maximized

        Dim Started3 As Boolean = HelpProzess.Start()

        HelpProzess.WaitForExit()

        Errorcode = HelpProzess.ExitCode

        If Errorcode <> 0 Then

            Trace(Logfilename, False, StringTable.GetString(743558) & CStr(Errorcode), False, False)

            Ergebnis = 8 'no measure taken on at least one action

        End If

        ' Example: exit codes 0, 5, 0 give 8; exit codes 0, 0, 0 give 0.
        Return Ergebnis

    End Function

#Region "Delete empty System reg keys and their subkeys recursively"

    ''' <summary>
    ''' Walks RegKey depth-first and tells its caller through the return value whether RegKey itself
    ''' should be deleted. The string "DontDeleteRegKeyConst" makes the parent call DeleteSubKey on
    ''' it, while "" keeps it. Only a key without subkeys can return the marker, either when it has
    ''' no values or when it has only a default value that passes the checks below. A key that had
    ''' subkeys on entry returns "", so removing all its children does not remove it in the same
    ''' pass.
    ''' </summary>
    Public Function DeleteEmptyRegistryKeys(ByVal RegKey As Microsoft.Win32.RegistryKey) As String

        Try

            Dim Check As Boolean

            Dim AreaKeys() As String

            Dim LogicalLbound As Integer = 0

            Check = False

            Dim testKeyObj As Object

            Dim testValObj As Object

            Dim ValueTrue As Boolean

            Dim TestValues() As String

            Dim ResStringValue As String = ""

            Dim Result As String

            Dim RegKey2 As Microsoft.Win32.RegistryKey

            ValueTrue = CByte(0)

            testKeyObj = Nothing

            testValObj = Nothing

            Trace(Logfilename, False, StringTable.GetString(458461), False, False)

            AreaKeys = RegKey.GetSubKeyNames()

            Trace(Logfilename, False, StringTable.GetString(458464), False, False)

            ' Leaf key, so the decision rests on its values. Example: no values returns the marker
            ' and adds 1 to CounterGo; two values reach the keep path at the end of this branch
            ' and add 1 to CounterStay.
            If AreaKeys.Count() = 0 Then

                Trace(Logfilename, False, "Info: Got into empty branch of Case", False, False)

                TestValues = RegKey.GetValueNames()

                Trace(Logfilename, False, "Info: Check names of subkeys inside of areakey inside of RegKey, count now " & CStr(TestValues.Count()), False, False)

                If TestValues.Count() = 0 Then

                    Trace(Logfilename, False, StringTable.GetString(743636) & RegKey.Name, False, False)

                    CounterGo += 1

                    Check = True

                    Return "DontDeleteRegKeyConst"

                End If

                ' With exactly one value, only the unnamed default value (empty name) can qualify
                ' for deletion. A single named value falls through to the keep path below.
                If TestValues.Count() = 1 Then

                    Trace(Logfilename, False, "Info: Got into one branch of Case", False, False)

                    Trace(Logfilename, False, "Info: Got into Case1", False, False)

                    Trace(Logfilename, False, StringTable.GetString(743684) & TestValues(0), False, False)

                    Trace(Logfilename, False, StringTable.GetString(458476), False, False)

                    If TestValues(0) = "" Then

                        Trace(Logfilename, False, StringTable.GetString(458479), False, False)

                        Try

                            ValueTrue = False

                            Try

                                Try

                                    ' testKeyObj is Nothing, so CStr gives "" and this reads the
                                    ' default value. A missing default returns Nothing and leads
                                    ' to the keep path.
                                    testValObj = RegKey.GetValue(CStr(testKeyObj))

                                Catch ex As Exception

                                    Trace(Logfilename, False, "Info: Took Exception 43", False, False)

                                End Try

                                If testValObj IsNot Nothing Then

                                    Try

                                        ResStringValue = Trim(CStr(testValObj))

                                        Trace(Logfilename, False, "Value for comparison: " & ResStringValue, False, False)

                                        ' ValueTrue becomes True only where the trimmed text
                                        ' matches and the late-bound comparison of the raw object
                                        ' also succeeds. Every other outcome, including an
                                        ' exception, leaves it False.
                                        If ResStringValue = "(Wert nicht festgelegt)" Then

                                            If testValObj = "" Then

                                                Trace(Logfilename, False, StringTable.GetString(743778), False, False)

                                                ValueTrue = True

                                            End If

                                        ElseIf ResStringValue.Contains(StringTable.GetString(743805)) Then

                                            If testValObj = 0 Then

                                                Trace(Logfilename, False, StringTable.GetString(743826), False, False)

                                                ValueTrue = True

                                            End If

                                        Else

                                            Trace(Logfilename, False, StringTable.GetString(743853), False, False)

                                            ValueTrue = False

                                        End If

                                    Catch ex As Exception

                                        Trace(Logfilename, False, StringTable.GetString(743876) & Err.Description, False, False)

                                        ValueTrue = False

                                    End Try

                                Else

                                    ' The default value has no data, so the key is kept.
                                    CounterStay += 1

                                    Check = True

                                    Return ""

                                End If

                            Catch ex As Exception

                                Trace(Logfilename, False, StringTable.GetString(743893) & Err.Description, False, False)

                            End Try

                            Trace(Logfilename, False, "Info: Finished examination of Cases and variables to prevent deletion of a false area key" & vbNewLine, False, False)

                            ' A default value that failed the checks keeps the key.
                            If Not ValueTrue Then

                                Trace(Logfilename, False, "Info: Main program feed-back logging: " & "Deleting of most lowest level value name with Value Not-Setuped " & vbNewLine, False, False)

                                Trace(Logfilename, False, StringTable.GetString(743920) & RegKey.Name, False, False)

                                CounterStay += 1

                                Check = True

                                Return ""

                            End If

                            Trace(Logfilename, False, "Info: " & "Found out that this Value is critical and will never get deleted. Therefore we do not count it at all.", False, False)

                            Trace(Logfilename, False, "Info: Main program feed-back logging: " & "Deleting of Area Key with critical non-existing value name " & RegKey.Name, False, False)

                            ' The default value passed, so the key is counted in CounterGo and
                            ' reported to the parent for deletion.
                            CounterGo += 1

                            Check = True

                            Return "DontDeleteRegKeyConst"

                        Catch ex As Exception

                            Trace(Logfilename, False, StringTable.GetString(744018) & Err.Description & StringTable.GetString(393318) & RegKey.Name, False, False)

                            CounterStay += 1

                            Check = True

                            Return ""

                        End Try

                    End If

                    ' A single value with a name: the key is kept and counted in CounterStay.
                    Trace(Logfilename, False, StringTable.GetString(744075), False, False)

                    CounterStay += 1

                    Check = True

                    Return ""

                End If

                ' Two or more values: the key is kept.
                Trace(Logfilename, False, "Info: Main program feed-back logging: " & vbNewLine, False, False)

                CounterStay += 1

                Check = True

                Return ""

            End If

            Trace(Logfilename, False, "Info: Either Case didn't found correct or next Next Functions passeable" & vbNewLine, False, False)

            ' Each subkey is handled by a recursive call. TotalRegCounter counts every subkey name
            ' seen, whether or not it opens.
            For Each Value As String In AreaKeys

                TotalRegCounter += 1

                Try

                    LogicalLbound += 1

                    Trace(Logfilename, False, "Info: Braces of Foreach Loop", False, False)

                    ' A negative depth is clamped to 0 before the increment, so the summary
                    ' condition can still be reached.
                    If FLevel < 0 Then

                        FLevel = 0

                    End If

                    FLevel += 1

                    ' Opened writable so that the recursive call can itself delete subkeys below
                    ' this one.
                    RegKey2 = RegKey.OpenSubKey(Value, True)

                    Trace(Logfilename, False, StringTable.GetString(744078) & CStr(FLevel) & Value, False, False)

                    Result = ""

                    Try

                        Trace(Logfilename, False, "Info: Try to get the first of all 1.) values or keys from RegKey.", False, False)

                        Result = DeleteEmptyRegistryKeys(RegKey2)

                        Trace(Logfilename, False, "Info: Provable...", False, False)

                    Catch ex As Exception

                        Trace(Logfilename, False, "Info: Point for var. name debugging", False, False)

                        Trace(Logfilename, False, StringTable.GetString(744137) & RegKey2.Name & StringTable.GetString(393318) & Err.Description, False, False)

                        RegKey2.Close()

                        ' A failing child call is logged, its handle is closed and the depth is
                        ' restored before the loop moves to the next sibling.
                        FLevel -= 1

                        Continue For

                    End Try

                    Trace(Logfilename, False, "Info: Try to compare", False, False)

                    ' The child reported that it should go. The handle is closed and reopened,
                    ' then the subkey is deleted through the parent. DeleteSubKey throws on a key
                    ' that still has subkeys; any exception here is logged and the key stays.
                    If Result = "DontDeleteRegKeyConst" Then

                        Try

                            Trace(Logfilename, False, StringTable.GetString(744159), False, False)

                            RegKey2.Close()

                            RegKey2 = RegKey.OpenSubKey(Value, True)

                            Trace(Logfilename, False, StringTable.GetString(744164), False, False)

                            RegKey.DeleteSubKey(Value)

                            RegChangeApplied = True

                            Trace(Logfilename, False, "Scanning now: " & RegKey2.Name, False, False)

                        Catch ex As Exception

                            Trace(Logfilename, False, StringTable.GetString(744206) & RegKey.Name & "\" & Value & StringTable.GetString(523070) & Err.Description, False, False)

                        End Try

                    End If

                    If RegKey2 IsNot Nothing Then RegKey2.Close()

                    Trace(Logfilename, False, "Info: Next Backward-compatible feedback output on possible trimfunction results - DcPP problem-solution, here in XXHighEnd as well", False, False)

                    Trace(Logfilename, False, StringTable.GetString(744264) & CStr(FLevel) & Value & StringTable.GetString(36083), False, False)

                    ' Depth is lowered on both the normal path and in the catch below, which keeps
                    ' FLevel balanced for each subkey.
                    FLevel -= 1

                Catch ex As Exception

                    FLevel -= 1

                    Trace(Logfilename, False, StringTable.GetString(393919) & RegKey.Name & "\" & Value & StringTable.GetString(393318) & Err.Description, False, False)

                End Try

                Trace(Logfilename, False, "Info: Next inside foreach loop", False, False)

            Next

            ' Only the outermost call, whose depth is back to 0 after its loop, logs the visited,
            ' kept and deleted counts.
            If FLevel = 0 Then

                Trace(Logfilename, False, StringTable.GetString(744293) & CStr(TotalRegCounter) & StringTable.GetString(744310) & CStr(CounterStay) & StringTable.GetString(744327) & CStr(CounterGo), False, False)

            End If

            Trace(Logfilename, False, "done.", False, False)

            Return ""

        Catch ex As Exception

            ' After this catch the function ends without Return, so the caller gets Nothing.
            ' Nothing does not equal the marker, so the key is kept.
            Trace(Logfilename, False, StringTable.GetString(744345) & Err.Description & RegKey.Name, False, False)

        End Try

    End Function

#End Region

#Region "System reg key structure information self scan"

    ''' <summary>
    ''' Decides whether Path lies in a folder laid out as this kind of album and, if so, classifies
    ''' it. Returns False with State "" only when no candidate location is found, and then
    ''' MetadataPath keeps whatever the caller passed in. Every other path returns True, with State
    ''' set and MetadataPath pointing at the folder whose files are counted.
    ''' </summary>
    Public Function IsTidalAlbum(ByVal Path As String, ByRef State As String, ByRef MetadataPath As String) As Boolean

        Dim Contents As System.Collections.ObjectModel.ReadOnlyCollection(Of String)

        Dim OriginPath As String

        Dim TidalFileList As System.Collections.ObjectModel.ReadOnlyCollection(Of String)

        Dim TidalTestString As String

        Dim Turn As Boolean

        Dim NoState As Boolean

        Dim UseGuid As Boolean

        Dim Used As Boolean

        Dim TidalString As String

        Dim MetadataKind As String

        Dim ClimbTooShort As Boolean

        Dim MainForm As XXHighEnd = My.Forms.XXHighEnd

        State = ""

#Region "Establish path to TIDAL - CoreRoutine"

        ' Path is first rewritten by the main form's CoreSub. One of two further rewrites follows,
        ' depending on FolderStartsWith.
        Path = MainForm.CoreSub(Path, True, 0)

        TidalTestString = ""

        OriginPath = ""

        TidalString = ""

        Turn = False

        MetadataKind = ""

        ClimbTooShort = CByte(0)

        NoState = CByte(0)

        UseGuid = False

        Used = False

        If MainForm.FolderStartsWith(Path, True) Then

            ' In this branch the parent folder is used and the incoming path is kept in
            ' OriginPath.
            UseGuid = True

            OriginPath = Path

            Path = My.Computer.FileSystem.GetParentPath(Path)

            Trace(Logfilename, False, StringTable.GetString(744388), False, False)

        Else

            Path = MainForm.InternalParser(Path)

            Trace(Logfilename, False, StringTable.GetString(744401), False, False)

        End If

        Trace(Logfilename, False, "Info: Logic modification assessement, Path set to: " & Path, False, False)

#End Region

        ' Let S be the suffix stored as string 393792. A path that ends in S but is not an
        ' existing directory is replaced by its parent.
        If Path.EndsWith(StringTable.GetString(393792)) Then

            If Not Directory.Exists(Path) Then

                Path = My.Computer.FileSystem.GetParentPath(Path)

                Trace(Logfilename, False, "Info: -- trace move path is ending on a directory to Path - - UNC - from common to unique: ", False, False)

            End If

        End If

        ' If a subfolder named Path & S exists, Path moves into it, so the next test sees the
        ' suffix.
        If Directory.Exists(Path & StringTable.GetString(393792)) Then

            Path = Path & StringTable.GetString(393792)

            Trace(Logfilename, False, "Info: Tidal album get trimmed of VDS, Path is now set to: ", False, False)

        End If

        ' Primary match: Path itself ends in S. It becomes TidalString, and its parent becomes
        ' MetadataPath.
        If Path.EndsWith(StringTable.GetString(393792)) Then

            Used = False

            TidalString = Path

            MetadataPath = My.Computer.FileSystem.GetParentPath(Path)

            Turn = True

            Trace(Logfilename, False, "Info: Tidal Path selected: ", False, False)

        Else

            Used = False

            ' Fallback: the parent ends in S. MetadataPath is that parent, and TidalString appends
            ' S to it again.
            TidalTestString = My.Computer.FileSystem.GetParentPath(Path)

            If TidalTestString.EndsWith(StringTable.GetString(393792)) Then

                TidalString = TidalTestString & StringTable.GetString(393792)

                MetadataPath = TidalTestString

                Turn = True

                Trace(Logfilename, False, "Info: Tidal Path, alternative selected", False, False)

            End If

        End If

        ' No S folder was found, so the code looks for either of two marker files directly in
        ' Path. TidalString stays "", which makes the counting below use the marker-file rules.
        If Not Turn Then

            Trace(Logfilename, False, StringTable.GetString(744603), False, False)

            Used = True

            TidalString = ""

            Trace(Logfilename, False, StringTable.GetString(744650), False, False)

            If File.Exists(Path & StringTable.GetString(403140)) Then

                MetadataKind = StringTable.GetString(403010)

                MetadataPath = Path

                Turn = True

                Trace(Logfilename, False, StringTable.GetString(744711), False, False)

            ElseIf File.Exists(Path & StringTable.GetString(403101)) Then

                MetadataKind = StringTable.GetString(403179)

                MetadataPath = Path

                Turn = True

                Trace(Logfilename, False, StringTable.GetString(744754), False, False)

            End If

        End If

        If Not Turn Then

            State = ""

            Trace(Logfilename, False, "Info: NoState set", False, False)

            Return False

        Else

            Trace(Logfilename, False, StringTable.GetString(744826) & MetadataPath, False, False)

            ' ClimbTooShort is set when a fixed slice of MetadataPath's folder name, with a stored
            ' number appended, equals a stored string.
            If (My.Computer.FileSystem.GetName(MetadataPath) & CStr(Sentinels.Constants.GetInt(205308))).Substring(Sentinels.Constants.GetInt(205312), Sentinels.Constants.GetInt(205316)) = StringTable.GetString(740727) Then

                ClimbTooShort = CByte(1)

                Trace(Logfilename, False, "Tidal path with one of insufficient climb height", False, False)

            End If

            ' Every file below MetadataPath, at any depth, is counted, and this total drives both
            ' branches.
            Contents = My.Computer.FileSystem.GetFiles(MetadataPath, FileIO.SearchOption.SearchAllSubDirectories, "*")

            Trace(Logfilename, False, "-> Searching for files in metadata path: " & CStr(Contents.Count), False, False)

            ' Marker-file case: an empty folder, one file under ClimbTooShort, or several files
            ' under ClimbTooShort each return their own State. Several files without ClimbTooShort
            ' fall through to the final State.
            If TidalString = "" Then

                Trace(Logfilename, False, "Info: Set for tidal album", False, False)

                If Contents.Count = 0 Then

                    State = StringTable.GetString(61363)

                    Trace(Logfilename, False, StringTable.GetString(745032), False, False)

                    Return True

                Else

                    If ClimbTooShort Then

                        Trace(Logfilename, False, "Info: Unknown last Tidal path folder may be shortened, if it has more than one more upper root folder, this will happen at a later definitely too or has already been changed.", False, False)

                        If Contents.Count = 1 Then

                            State = StringTable.GetString(683954)

                            Trace(Logfilename, False, StringTable.GetString(745104), False, False)

                            Return True

                        End If

                        State = StringTable.GetString(683959)

                        Trace(Logfilename, False, StringTable.GetString(745135), False, False)

                        Return True

                    End If

                End If

            Else

                If ClimbTooShort Then

                    Trace(Logfilename, False, StringTable.GetString(745166), False, False)

                End If

                Trace(Logfilename, False, StringTable.GetString(745209) & TidalString, False, False)

                ' Audio files are searched below TidalString plus another stored suffix: first as
                ' *.mp3, then with a second stored pattern if none were found.
                TidalFileList = My.Computer.FileSystem.GetFiles(TidalString & StringTable.GetString(1411), FileIO.SearchOption.SearchAllSubDirectories, "*.mp3")

                Trace(Logfilename, False, "Info: Collecting of *.mp3 files (non-MetadataPath) in TidalString, Count: " & CStr(TidalFileList.Count), False, False)

                If TidalFileList.Count = 0 Then

                    Trace(Logfilename, False, StringTable.GetString(745319) & TidalString, False, False)

                    TidalFileList = My.Computer.FileSystem.GetFiles(TidalString & StringTable.GetString(1411), FileIO.SearchOption.SearchAllSubDirectories, StringTable.GetString(745370))

                    Trace(Logfilename, False, StringTable.GetString(745391) & CStr(TidalFileList.Count), False, False)

                End If

                If TidalFileList.Count = 0 Then

                    State = StringTable.GetString(683969)

                    Trace(Logfilename, False, StringTable.GetString(745450), False, False)

                    Return True

                End If

                ' With ClimbTooShort, one audio file returns a State at once, while several audio
                ' files only set NoState for the count comparison.
                If TidalFileList.Count = 1 Then

                    If ClimbTooShort Then

                        State = StringTable.GetString(579404)

                        Trace(Logfilename, False, StringTable.GetString(745483), False, False)

                        Return True

                    End If

                ElseIf ClimbTooShort Then

                    NoState = CByte(1)

                    Trace(Logfilename, False, StringTable.GetString(745514), False, False)

                End If

            End If

            If TidalString <> "" Then

                ' The counts agree when MetadataPath holds exactly one file more than the audio
                ' list. Example: 5 files in all and 4 audio files give 5 - 1 = 4, the matching
                ' State. With 6 files and 4 audio files the counts differ, and NoState picks which
                ' mismatch State is returned.
                If Contents.Count - 1 <> TidalFileList.Count Then

                    If NoState Then

                        State = StringTable.GetString(579411)

                        Trace(Logfilename, False, StringTable.GetString(745559), False, False)

                        Return True

                    End If

                    State = StringTable.GetString(579418)

                    Trace(Logfilename, False, StringTable.GetString(745590), False, False)

                    Return True

                End If

                State = StringTable.GetString(36824)

                Trace(Logfilename, False, StringTable.GetString(745621), False, False)

                Return True

            End If

            State = StringTable.GetString(683964)

            Trace(Logfilename, False, StringTable.GetString(745652), False, False)

            ' Turn is True on this path, so this return gives True.
            Return Turn

        End If

    End Function

#End Region

End Module
