' Shows up to four XXA text files as stacked traces painted on the background of a PlexityHide
' Gantt chart, whose time scale serves as the scroll and zoom control. Each load button runs
' GetXXAFile, which parses one file's lines into an amplitude array and a dynamics array for its
' slot and then flags every slot that holds data. The background paint handler maps the visible
' time range to sample indexes, groups samples into one column per pixel and draws each active
' slot around its own baseline at y 150, 300, 450 or 600. Double-click and the forward and back
' buttons move or resize the visible range that the next paint reads.
Imports System.IO
Imports PlexityHide.GTP

Public Class Graph

    Public Drawn As Boolean = False
    Public Title As String = "Graph"
    ''' <summary>
    ''' Scratch buffer of raw text lines, filled and cleared again within each GetXXAFile call.
    ''' </summary>
    Public AnalArray As New ArrayList
    ''' <summary>
    ''' Two-element placeholders: a loaded file yields far longer arrays, so the Length &gt; 10 test
    ''' in GetXXAFile tells loaded slots from empty ones. Index t holds the value parsed from file
    ''' line t.
    ''' </summary>
    Public AnalArrayInt1 As Int32() = New Int32(1) {}
    Public AnalArrayInt2 As Int32() = New Int32(1) {}
    Public AnalArrayInt3 As Int32() = New Int32(1) {}
    Public AnalArrayInt4 As Int32() = New Int32(1) {}
    ''' <summary>
    ''' Dynamics value per file line, indexed the same way as the matching AnalArrayInt array.
    ''' </summary>
    Public DynArrayInt1 As Int32() = New Int32(1) {}
    Public DynArrayInt2 As Int32() = New Int32(1) {}
    Public DynArrayInt3 As Int32() = New Int32(1) {}
    Public DynArrayInt4 As Int32() = New Int32(1) {}
    Public Track01
    Public Track02
    ''' <summary>
    ''' Sample range recomputed from the chart scale on every background paint.
    ''' </summary>
    Public StartSample As UInt32
    Public EndSample As UInt32
    ''' <summary>
    ''' Samples per drawn column; also the divisor in the column test of the paint loop.
    ''' </summary>
    Public Ratio As Integer
    Public File1 As Boolean = False
    Public File2 As Boolean = False
    Public File3 As Boolean = False
    Public File4 As Boolean = False
    Public ms As UInt32
    ''' <summary>
    ''' Only the minute, second and millisecond parts of the start time, and the span to the end
    ''' time, reach the sample calculation, so the hour and date of the scale do not change which
    ''' samples are drawn.
    ''' </summary>
    Private dtmStartTime, dtmEndTime As DateTime
    ''' <summary>
    ''' Per-column sums, reset to zero after each column is drawn.
    ''' </summary>
    Public AmplAvg1 As Int32 = 0
    Public AmplAvg2 As Int32 = 0
    Public AmplAvg3 As Int32 = 0
    Public AmplAvg4 As Int32 = 0
    Public DynAvg1 As Int32 = 0
    Public DynAvg2 As Int32 = 0
    Public DynAvg3 As Int32 = 0
    Public DynAvg4 As Int32 = 0
    ''' <summary>
    ''' X pixel of the column being drawn; the first column lands at 1.
    ''' </summary>
    Public DrawPos As Int32 = 0

    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Me.ShowInTaskbar = False
        Me.BackColor = My.Settings.FormBackColor
        Me.Text = Title
    End Sub

    Private Sub frmLoad(ByVal s As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim licensed As Boolean = Gantt1.SetLicense("<license-key>", "<licensee>")
        Gantt1.DateScaler.FirstDayOfWeek = DayOfWeek.Sunday
        Dim myWorkingDays(6) As DayOfWeek
        myWorkingDays(0) = DayOfWeek.Monday
        myWorkingDays(1) = DayOfWeek.Wednesday
        myWorkingDays(2) = DayOfWeek.Thursday
        myWorkingDays(3) = DayOfWeek.Friday
        myWorkingDays(4) = DayOfWeek.Saturday
        myWorkingDays(5) = DayOfWeek.Sunday
        Gantt1.TimeItemArea.WorkDays = myWorkingDays
        ' Fixed five-minute window: minute, second and millisecond are all zero at the start, so
        ' the first paint covers samples 52 to 52 + 300000 × 50 = 15000052.
        Gantt1.DateScaler.StartTime = CDate("2009-04-28 12:00:00")
        Gantt1.DateScaler.EndTime = CDate("2009-04-28 12:05:00")
        Gantt1.DateScaler.ResizeType = CType(3, ResizingType)
        Gantt1.DateScaler.LegendVisible = False
        ' Lets the time scale zoom in to a 10 ms span.
        Dim mySpan As TimeSpan = TimeSpan.FromSeconds(0.01)
        Gantt1.TimeItemArea.MinimumTimeSpan = mySpan
    End Sub

    ''' <summary>
    ''' Animates a scroll of 1000 steps of -10 with a repaint and a 10 ms pause each, so it takes at
    ''' least ten seconds and holds the UI thread for that time.
    ''' </summary>
    Private Sub Gantt1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Gantt1.DoubleClick
        Try
            For yCount As Int32 = 1 To 1000
                Gantt1.TimeItemArea.ScrollHorizontal(-10)
                Me.Refresh()
                Threading.Thread.Sleep(10)
            Next
        Catch ex As Exception
            Dim myResult As MsgBoxResult = MsgBox("Error " & Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every background paint: converts the visible time range to a sample range, sizes
    ''' columns to the area width, then sums samples per column and draws them.
    ''' </summary>
    Private Sub Gantt1_OffscreenDraw(ByVal sender As PlexityHide.GTP.OffscreenDraw, ByVal e As PlexityHide.GTP.OffscreenDrawArgs) Handles Gantt1.OnTimeItemAreaPaintBackground
        Try
            dtmStartTime = Gantt1.TimeItemArea.PixelToTime(0)
            ' Time to pixel and back snaps the scale end time to a pixel boundary before the span
            ' is taken.
            dtmEndTime = Gantt1.TimeItemArea.PixelToTime(Gantt1.TimeItemArea.TimeToPixel(Gantt1.DateScaler.EndTime))

            ' Example: a view starting at 12:01:02.500 gives ms = 60000 + 2000 + 500 = 62500.
            ms = CUInt(((dtmStartTime.Minute * 60000) + (dtmStartTime.Second * 1000) + dtmStartTime.Millisecond))
            ' The formula gives 50 samples per millisecond plus an offset of 52; with ms = 62500
            ' StartSample is 52 + 3125000 = 3125052.
            StartSample = CUInt(52 + (ms * 100) / 2)
            ms = CUInt(ms + (dtmEndTime - dtmStartTime).TotalMilliseconds)
            EndSample = CUInt(52 + (ms * 100) / 2)
            ' Roughly samples per pixel minus one: 15001 samples over a 1000-pixel area give
            ' 14.001 - 1, so Ratio is 14.
            Ratio = CInt(((EndSample - StartSample + 1) / Gantt1.TimeItemArea.Width) - 1)
            If Ratio = 0 Then Ratio = 1
            If StartSample < 0 Then StartSample = 0
            If File1 = True Then
                ' Gray baseline for slot 1 at y 150; the other slots use 300, 450 and 600.
                e.G.DrawLine(Pens.Gray, 0, 150, Gantt1.TimeItemArea.Width, 150)
                AmplAvg1 = 0
                DynAvg1 = 0
                ' EndSample is bounded by the shortest loaded array; the fill loop below may widen
                ' it again, and a file's samples past its array's end are skipped when drawing.
                If EndSample > AnalArrayInt1.Length Then EndSample = CUInt(AnalArrayInt1.Length)
            End If
            If File2 = True Then
                e.G.DrawLine(Pens.Gray, 0, 300, Gantt1.TimeItemArea.Width, 300)
                AmplAvg2 = 0
                DynAvg2 = 0
                If EndSample > AnalArrayInt2.Length Then EndSample = CUInt(AnalArrayInt2.Length)
            End If
            If File3 = True Then
                e.G.DrawLine(Pens.Gray, 0, 450, Gantt1.TimeItemArea.Width, 450)
                AmplAvg3 = 0
                DynAvg3 = 0
                If EndSample > AnalArrayInt3.Length Then EndSample = CUInt(AnalArrayInt3.Length)
            End If
            If File4 = True Then
                e.G.DrawLine(Pens.Gray, 0, 600, Gantt1.TimeItemArea.Width, 600)
                AmplAvg4 = 0
                DynAvg4 = 0
                If EndSample > AnalArrayInt4.Length Then EndSample = CUInt(AnalArrayInt4.Length)
            End If
            ' Widens the range one sample at a time, at most 10000 times, until it spans the whole
            ' area width. Example: 5000 samples, Ratio 10, width 800 gives 500 columns, so
            ' EndSample grows by 3000.
            For zCount As Int32 = 1 To 10000
                If (EndSample - StartSample) / Ratio < Gantt1.TimeItemArea.Width Then EndSample += 1
            Next
            DrawPos = 0
            Dim yFactor As Int32 = 133
            ' Amplitude sums are divided by 10 and then by this value when a column is drawn.
            Dim AmpFactor As Int32 = 750
            'Here we draw the buffer to our offscreen image.
            For t As Int32 = CInt(StartSample) To CInt(EndSample)
                If File1 = True AndAlso t < AnalArrayInt1.Length Then
                    ' Amplitudes are summed negated so positive values plot above the baseline,
                    ' since screen y grows downward.
                    AmplAvg1 -= AnalArrayInt1(t)
                    ' Each dynamics sample is divided by 133 here and the column sum by 256 when
                    ' drawn, so a column summing to 34048 gives one pixel.
                    DynAvg1 += DynArrayInt1(t) \ yFactor
                End If
                If File2 = True AndAlso t < AnalArrayInt2.Length Then
                    AmplAvg2 -= AnalArrayInt2(t)
                    DynAvg2 += DynArrayInt2(t) \ yFactor
                End If
                If File3 = True AndAlso t < AnalArrayInt3.Length Then
                    AmplAvg3 -= AnalArrayInt3(t)
                    DynAvg3 += DynArrayInt3(t) \ yFactor
                End If
                If File4 = True AndAlso t < AnalArrayInt4.Length Then
                    AmplAvg4 -= AnalArrayInt4(t)
                    DynAvg4 += DynArrayInt4(t) \ yFactor
                End If
                ' A column closes at each multiple of Ratio, so the first column holds only the
                ' samples from StartSample to the first multiple.
                If t Mod Ratio = 0 Then
                    DrawPos += 1
                    ' Example with Ratio 10 and each amplitude 750: the sum -7500 becomes -750 and
                    ' then -1, so the teal mark sits at y 149.
                    AmplAvg1 = CInt(AmplAvg1 / 10 / AmpFactor)
                    AmplAvg2 = CInt(AmplAvg2 / 10 / AmpFactor)
                    AmplAvg3 = CInt(AmplAvg3 / 10 / AmpFactor)
                    AmplAvg4 = CInt(AmplAvg4 / 10 / AmpFactor)
                    DynAvg1 = CInt(DynAvg1 / 256)
                    DynAvg2 = CInt(DynAvg2 / 256)
                    DynAvg3 = CInt(DynAvg3 / 256)
                    DynAvg4 = CInt(DynAvg4 / 256)
                    If File1 = True Then
                        ' Positive dynamics draw upward from one pixel above the baseline;
                        ' negative values draw downward from one pixel below it.
                        If DynAvg1 > 0 Then
                            e.G.DrawLine(Pens.DimGray, DrawPos, 149 - DynAvg1, DrawPos, 149)
                        End If
                        If DynAvg1 < 0 Then
                            e.G.DrawLine(Pens.DimGray, DrawPos, 151 - DynAvg1, DrawPos, 151)
                        End If
                        ' Short horizontal teal segment from DrawPos to DrawPos + 1 marks the
                        ' column's amplitude.
                        e.G.DrawLine(Pens.Teal, DrawPos, AmplAvg1 + 150, DrawPos + 1, AmplAvg1 + 150)
                    End If
                    If File2 = True Then
                        If DynAvg2 > 0 Then
                            e.G.DrawLine(Pens.DimGray, DrawPos, 299 - DynAvg2, DrawPos, 299)
                        End If
                        If DynAvg2 < 0 Then
                            e.G.DrawLine(Pens.DimGray, DrawPos, 301 - DynAvg2, DrawPos, 301)
                        End If
                        e.G.DrawLine(Pens.Teal, DrawPos, AmplAvg2 + 300, DrawPos + 1, AmplAvg2 + 300)
                    End If
                    If File3 = True Then
                        If DynAvg3 > 0 Then
                            e.G.DrawLine(Pens.DimGray, DrawPos, 449 - DynAvg3, DrawPos, 449)
                        End If
                        If DynAvg3 < 0 Then
                            e.G.DrawLine(Pens.DimGray, DrawPos, 451 - DynAvg3, DrawPos, 451)
                        End If
                        e.G.DrawLine(Pens.Teal, DrawPos, AmplAvg3 + 450, DrawPos + 1, AmplAvg3 + 450)
                    End If
                    If File4 = True Then
                        If DynAvg4 > 0 Then
                            e.G.DrawLine(Pens.DimGray, DrawPos, 599 - DynAvg4, DrawPos, 599)
                        End If
                        If DynAvg4 < 0 Then
                            e.G.DrawLine(Pens.DimGray, DrawPos, 601 - DynAvg4, DrawPos, 601)
                        End If
                        e.G.DrawLine(Pens.Teal, DrawPos, AmplAvg4 + 600, DrawPos + 1, AmplAvg4 + 600)
                    End If
                    ' Clears all sums so the next column starts from zero.
                    AmplAvg1 = 0
                    AmplAvg2 = 0
                    AmplAvg3 = 0
                    AmplAvg4 = 0
                    DynAvg1 = 0
                    DynAvg2 = 0
                    DynAvg3 = 0
                    DynAvg4 = 0
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' x is passed ByRef; GetXXAFile sets it to 0 when the dialog is cancelled, which skips the
    ''' tooltip update.
    ''' </summary>
    Private Sub btnGetXXAFile1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetXXAFile1.Click
        Dim x As Int32 = 1
        GetXXAFile(x)
        ' Set after GetXXAFile returns. If the dialog is cancelled, the tooltip is left as it was.
        If x <> 0 Then ToolTips.SetToolTip(btnGetXXAFile1, CStr(Track01 & " - " & Track02))
    End Sub

    Private Sub btnGetXXAFile2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetXXAFile2.Click
        Dim x As Int32 = 2
        GetXXAFile(x)
        If x <> 0 Then ToolTips.SetToolTip(btnGetXXAFile2, CStr(Track01 & " - " & Track02))
    End Sub

    Private Sub btnGetXXAFile3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetXXAFile3.Click
        Dim x As Int32 = 3
        GetXXAFile(x)
        If x <> 0 Then ToolTips.SetToolTip(btnGetXXAFile3, CStr(Track01 & " - " & Track02))
    End Sub

    Private Sub btnGetXXAFile4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetXXAFile4.Click
        Dim x As Int32 = 4
        GetXXAFile(x)
        If x <> 0 Then ToolTips.SetToolTip(btnGetXXAFile4, CStr(Track01 & " - " & Track02))
    End Sub

    ''' <summary>
    ''' Loads one XXA file into the array pair of slot FileNum (1 to 4), then refreshes the track
    ''' names and the File1 to File4 flags for all four slots.
    ''' </summary>
    Private Sub GetXXAFile(ByRef FileNum As Int32)
        Dim myFILE As New OpenFileDialog
        myFILE.Multiselect = False
        myFILE.Title = "Select an XXA file"
        myFILE.InitialDirectory = My.Settings.InitialXXADirectory
        myFILE.Filter = "XXA files (*.xxa)|*.xxa"
        myFILE.DefaultExt = "xxa"
        myFILE.RestoreDirectory = True
        Dim myResult As DialogResult = myFILE.ShowDialog(Me)
        If myResult = System.Windows.Forms.DialogResult.OK Then
            ' Remembers the chosen folder as the next starting folder of the dialog.
            My.Settings.InitialXXADirectory = My.Computer.FileSystem.GetParentPath(myFILE.FileName)
            Dim XXAFILEStream As StreamReader = New StreamReader(File.Open(myFILE.FileName, FileMode.Open))
            Dim Temp As UInt32 = 0
            AnalArray.Clear()
            ' The whole file is read into memory before any parsing.
            Do While Not XXAFILEStream.EndOfStream
                AnalArray.Add(XXAFILEStream.ReadLine())
            Loop
            XXAFILEStream.Close()
            Select Case FileNum
                Case 1
                    AnalArrayInt1 = New Int32(1) {}
                    ' ReDim to Count gives Count + 1 elements, so each line index has an entry
                    ' plus one spare at the end.
                    ReDim AnalArrayInt1(AnalArray.Count)
                    DynArrayInt1 = New Int32(1) {}
                    ReDim DynArrayInt1(AnalArray.Count)
                    Try
                        For Temp = 257 To AnalArray.Count - 8
                            ' Amplitude is the number in characters 10 to 18 minus the number in
                            ' characters 19 to 27; Val reads a leading number and gives 0 for text
                            ' without one.
                            AnalArrayInt1(Temp) = CInt(Val(AnalArray(Temp).Substring(10, 9)) - _
                                               Val(AnalArray(Temp).Substring(19, 9)))
                            ' Six spaces of padding let a line as short as 31 characters still
                            ' supply the nine characters from position 28.
                            DynArrayInt1(Temp) = CInt(Val((AnalArray(Temp) & "      ").Substring(28, 9)))
                        Next
                    Catch ex As Exception
                        ' A line too short for the first two fields stops parsing for this file;
                        ' lines already parsed keep their values and the rest stay zero.
                        Dim myResult1 As MsgBoxResult = MsgBox("File 1 error: " & Err.Description)
                    End Try
                Case 2
                    AnalArrayInt2 = New Int32(1) {}
                    ReDim AnalArrayInt2(AnalArray.Count)
                    DynArrayInt2 = New Int32(1) {}
                    ReDim DynArrayInt2(AnalArray.Count)
                    Try
                        For Temp = 257 To AnalArray.Count - 8
                            AnalArrayInt2(Temp) = CInt(Val(AnalArray(Temp).Substring(10, 9)) - _
                                               Val(AnalArray(Temp).Substring(19, 9)))
                            DynArrayInt2(Temp) = CInt(Val((AnalArray(Temp) & "      ").Substring(28, 9)))
                        Next
                    Catch ex As Exception
                        Dim myResult1 As MsgBoxResult = MsgBox("File 2 error: " & Err.Description)
                    End Try
                Case 3
                    AnalArrayInt3 = New Int32(1) {}
                    ReDim AnalArrayInt3(AnalArray.Count)
                    DynArrayInt3 = New Int32(1) {}
                    ReDim DynArrayInt3(AnalArray.Count)
                    Try
                        For Temp = 257 To AnalArray.Count - 8
                            AnalArrayInt3(Temp) = CInt(Val(AnalArray(Temp).Substring(10, 9)) - _
                                               Val(AnalArray(Temp).Substring(19, 9)))
                            DynArrayInt3(Temp) = CInt(Val((AnalArray(Temp) & "      ").Substring(28, 9)))
                        Next
                    Catch ex As Exception
                        Dim myResult1 As MsgBoxResult = MsgBox("File 3 error: " & Err.Description)
                    End Try
                Case 4
                    AnalArrayInt4 = New Int32(1) {}
                    ReDim AnalArrayInt4(AnalArray.Count)
                    DynArrayInt4 = New Int32(1) {}
                    ReDim DynArrayInt4(AnalArray.Count)
                    Try
                        For Temp = 257 To AnalArray.Count - 8
                            AnalArrayInt4(Temp) = CInt(Val(AnalArray(Temp).Substring(10, 9)) - _
                                               Val(AnalArray(Temp).Substring(19, 9)))
                            DynArrayInt4(Temp) = CInt(Val((AnalArray(Temp) & "      ").Substring(28, 9)))
                        Next
                    Catch ex As Exception
                        Dim myResult1 As MsgBoxResult = MsgBox("File 4 error: " & Err.Description)
                    End Try
            End Select
            Track01 = AnalArray(2)
            Track02 = AnalArray(3)
            Track01 = My.Computer.FileSystem.GetName(CStr(Track01))
            Track02 = My.Computer.FileSystem.GetName(CStr(Track02))
            Me.Text = Title
            AnalArray.Clear()
            ' All four flags are recomputed on every load, so a slot counts as loaded once its
            ' array has more than 10 entries.
            If AnalArrayInt1.Length > 10 Then
                File1 = True
            Else
                File1 = False
            End If
            If AnalArrayInt2.Length > 10 Then
                File2 = True
            Else
                File2 = False
            End If
            If AnalArrayInt3.Length > 10 Then
                File3 = True
            Else
                File3 = False
            End If
            If AnalArrayInt4.Length > 10 Then
                File4 = True
            Else
                File4 = False
            End If
            ' Moves the view one step, after which the next background paint reads the scale
            ' again.
            Gantt1.TimeItemArea.ScrollHorizontal(1)
        Else
            FileNum = 0
        End If
    End Sub

    ''' <summary>
    ''' Shifts the start forward one minute and the end forward two, so the window also widens:
    ''' 12:00–12:05 becomes 12:01–12:07.
    ''' </summary>
    Private Sub btnAnalFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalFF.Click
        Try
            Dim myStartTime As DateTime = Gantt1.TimeItemArea.PixelToTime(0) + TimeSpan.FromMinutes(1)
            Dim myEndTime As DateTime = Gantt1.TimeItemArea.PixelToTime(Gantt1.TimeItemArea.TimeToPixel(Gantt1.DateScaler.EndTime)) + TimeSpan.FromMinutes(2)
            Gantt1.DateScaler.StartTime = myStartTime
            Gantt1.DateScaler.EndTime = myEndTime
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shifts the start back one minute and the end back two, so the window also narrows:
    ''' 12:01–12:07 becomes 12:00–12:05.
    ''' </summary>
    Private Sub btnAnalFB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnalFB.Click
        Try
            Dim myStartTime As DateTime = Gantt1.TimeItemArea.PixelToTime(0) - TimeSpan.FromMinutes(1)
            Dim myEndTime As DateTime = Gantt1.TimeItemArea.PixelToTime(Gantt1.TimeItemArea.TimeToPixel(Gantt1.DateScaler.EndTime)) - TimeSpan.FromMinutes(2)
            Gantt1.DateScaler.StartTime = myStartTime
            Gantt1.DateScaler.EndTime = myEndTime
        Catch ex As Exception
        End Try
    End Sub

End Class
