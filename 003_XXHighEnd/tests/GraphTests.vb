Imports System.Linq
Imports System.Reflection
Imports PlexityHide.GTP

Public Class GraphTests
    Implements IDisposable

    ' Emptied after each test but kept: Mono's file dialog remembers the last folder it showed.
    Private Shared ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "XXHighEnd.Tests")
    Private ReadOnly G As New Graph
    Private ReadOnly Messages As New List(Of String)

    Public Sub New()
        Directory.CreateDirectory(Dir)
        Setting = Dir
        G.Show()
    End Sub

    ''' <summary>My.Settings.InitialXXADirectory.</summary>
    Private Shared Property Setting As String
        Get
            Return CStr(SettingProperty.GetValue(Settings))
        End Get
        Set(ByVal value As String)
            SettingProperty.SetValue(Settings, value)
        End Set
    End Property

    Private Shared ReadOnly Settings As Object = GetType(Graph).Assembly.GetType("XXHighEnd.My.MySettings").GetProperty("Default").GetValue(Nothing)
    Private Shared ReadOnly SettingProperty As PropertyInfo = Settings.GetType().GetProperty("InitialXXADirectory")

    Public Sub Dispose() Implements IDisposable.Dispose
        G.Close()
        Directory.Delete(Dir, True)
        Directory.CreateDirectory(Dir)
    End Sub

    ''' <summary>An .xxa file: 257 header lines (2 and 3 name the track), n lines with the
    ''' amplitude a (minus 0) and the dynamics d in fixed columns, 7 trailer lines.</summary>
    Private Function Xxa(ByVal name As String, ByVal n As Integer, ByVal a As Integer, ByVal d As Integer) As String
        Dim p As String = Path.Combine(Dir, name)
        Using w As New StreamWriter(p)
            For i As Integer = 0 To 256
                w.WriteLine(If(i = 2, "/music/Album", If(i = 3, "/music/Album/" & name & ".wav", "h")))
            Next
            For t As Integer = 1 To n
                w.WriteLine("{0,10}{1,9}{2,9}{3,9}", t, a, 0, If(t Mod 4 = 0, d, 0))
            Next
            For i As Integer = 1 To 7
                w.WriteLine("end")
            Next
        End Using
        Return p
    End Function

    Private ReadOnly Property Gantt As Gantt
        Get
            Return CType(G.Controls("Gantt1"), Gantt)
        End Get
    End Property

    ''' <summary>Clicks a Graph button; answers its file dialog once with typed (then cancels it)
    ''' and keeps the text of any message box.</summary>
    Private Sub Click(ByVal button As String, Optional ByVal typed As String = Nothing)
        Using tm As New Timer With {.Interval = 100}
            AddHandler tm.Tick, Sub() typed = Answer(typed)
            tm.Start()
            CType(G.Controls(button), Button).PerformClick()
        End Using
    End Sub

    Private Function Answer(ByVal typed As String) As String
        Dim forms As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim msg As Form = forms.Find(Function(f) f.GetType().Name = "MessageBoxForm")
        If msg IsNot Nothing Then
            Messages.Add(CStr(msg.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(msg)))
            msg.Close()
            Return typed
        End If
        For Each f As Form In forms
            Dim box As ComboBox = Find(Of ComboBox)(f, Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
            If box IsNot Nothing AndAlso f.Visible Then
                box.Text = typed
                f.BeginInvoke(New Action(AddressOf Find(Of Button)(f, Function(b) b.Text = If(typed Is Nothing, "Cancel", "Open")).PerformClick))
                Return Nothing
            End If
        Next
        Return typed
    End Function

    Private Shared Function Find(Of T As Control)(ByVal parent As Control, ByVal fits As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso fits(CType(c, T)) Then Return CType(c, T)
            Dim inner As T = Find(c, fits)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Sets the time window, paints the time item area (as the screen does) and returns the picture.</summary>
    Private Function Paint(ByVal startTime As String, ByVal endTime As String) As Bitmap
        Gantt.DateScaler.StartTime = CDate(startTime)
        Gantt.DateScaler.EndTime = CDate(endTime)
        Dim area As Control = Gantt.TimeItemArea
        Dim bmp As New Bitmap(area.Right, area.Bottom)
        area.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
        Return bmp
    End Function

    <Fact>
    Public Sub Start_OpensGraphAsTheMainWindow()
        Dim opened As Form = Nothing
        Dim idle As EventHandler = Sub()
                                       For Each f As Form In Application.OpenForms
                                           If TypeOf f Is Graph AndAlso f IsNot G AndAlso f.Visible Then opened = f : f.Close() : Exit For
                                       Next
                                   End Sub
        AddHandler Application.Idle, idle
        GetType(Graph).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        RemoveHandler Application.Idle, idle
        Assert.Equal("Graph", opened.Text)
    End Sub

    <Fact>
    Public Sub FourButtons_LoadFiles_AndTheLanesShowAmplitudeAndDynamics()
        Click("btnGetXXAFile1", Xxa("a.xxa", 9000, 4000, 34048))
        Click("btnGetXXAFile2", Xxa("b.xxa", 9000, 2000, -34048))
        Click("btnGetXXAFile3", Xxa("c.xxa", 9000, 4000, 34048))
        Click("btnGetXXAFile4", Xxa("d.xxa", 9000, 2000, -34048))
        Assert.Empty(Messages)
        Assert.True(G.File1 And G.File2 And G.File3 And G.File4)
        Dim bmp As Bitmap = Paint("2009-04-28 12:00:00", "2009-04-28 12:00:01")
        Dim x As Integer = 150
        For lane As Integer = 150 To 600 Step 150
            ' Amplitude 4000 (2000) summed over Ratio samples, over 7500: the teal dot above the line.
            Dim amp As Integer = CInt(-G.Ratio * If(lane Mod 300 = 0, 2000, 4000) / 7500)
            Assert.Equal(Color.Teal.ToArgb(), bmp.GetPixel(x, lane + amp).ToArgb())
            ' One pixel of dynamics per sample of 34048: a gray bar up (down for negative ones).
            Assert.Equal(Color.DimGray.ToArgb(), bmp.GetPixel(x, If(lane Mod 300 = 0, lane + 3, lane - 3)).ToArgb())
        Next
        Assert.Equal("d.xxa.wav", G.Track02)
    End Sub

    <Fact>
    Public Sub FFandFB_ShiftTheTimeWindow()
        Click("btnAnalFF")
        Assert.Equal(CDate("2009-04-28 12:01:00"), Gantt.DateScaler.StartTime)
        Assert.Equal(CDate("2009-04-28 12:07:00"), Gantt.DateScaler.EndTime)
        Click("btnAnalFB")
        Assert.Equal(CDate("2009-04-28 12:00:00"), Gantt.DateScaler.StartTime)
        Assert.Equal(CDate("2009-04-28 12:05:00"), Gantt.DateScaler.EndTime)
    End Sub

    <Fact>
    Public Sub AWrongFile_GivesTheMessage()
        Dim p As String = Xxa("bad.xxa", 20, 1, 1)
        Dim lines As String() = File.ReadAllLines(p)
        lines(260) = "short"
        File.WriteAllLines(p, lines)
        Click("btnGetXXAFile2", p)
        Assert.StartsWith("File 2 error: ", Assert.Single(Messages))
        Click("btnGetXXAFile3", p)
        Assert.StartsWith("File 3 error: ", Messages(1))
        ' A line that ends after a short dynamics value keeps that value.
        lines(260) = lines(259).Substring(0, 28) & "34048"
        File.WriteAllLines(p, lines)
        Click("btnGetXXAFile4", p)
        Assert.Equal(34048, G.DynArrayInt4(260))
    End Sub

    <Fact>
    Public Sub TheFolderOfTheLastFile_IsOfferedAtTheNextLoad()
        Xxa("second.xxa", 300, 1, 0)
        Setting = Directory.CreateDirectory(Path.Combine(Dir, "other")).FullName
        Click("btnGetXXAFile1", Xxa("first.xxa", 300, 1, 0))
        Assert.Equal(Dir, Setting)
        ' Only the name is typed: it is found in the folder the dialog is offered.
        Click("btnGetXXAFile1", "second.xxa")
        Assert.Equal("second.xxa.wav", G.Track02)
    End Sub

    <Fact>
    Public Sub SampleRange_ComesFromTheTimeWindow_AndRatioIsNeverZero()
        Dim w As Integer = Gantt.TimeItemArea.Width
        ' 50 samples per millisecond after 52; only minutes, seconds and milliseconds count.
        Paint("2009-04-28 17:00:01", "2009-04-28 17:00:02")
        Assert.Equal(50052UI, G.StartSample)
        Assert.Equal(100052UI, G.EndSample)
        Assert.Equal(CInt(50001 / w - 1), G.Ratio)
        ' 20 ms on about a thousand pixels rounds to Ratio 0, which becomes 1.
        Paint("2009-04-28 12:00:00", "2009-04-28 12:00:00.02")
        Assert.Equal(1, G.Ratio)
        ' A quarter of an hour on about a thousand pixels gives a Ratio past 32767.
        Paint("2009-04-28 12:00:00", "2009-04-28 12:15:00")
        Assert.Equal(CInt(45000001 / w - 1), G.Ratio)
        ' Across the hour the end still lies the window's span after the start.
        Paint("2009-04-28 12:59:59", "2009-04-28 13:00:01")
        Assert.Equal(G.StartSample + 100000UI, G.EndSample)
    End Sub

    <Fact>
    Public Sub EndSample_StopsAtTheShortestFile()
        Click("btnGetXXAFile1", Xxa("long.xxa", 3000, 1, 0))
        Click("btnGetXXAFile3", Xxa("short.xxa", 2000, 1, 0))
        Paint("2009-04-28 12:00:00", "2009-04-28 12:00:01")
        ' Bounded to the shorter array, then widened by the fixed 10000 samples of the fill loop.
        Assert.Equal(CUInt(G.AnalArrayInt3.Length + 10000), G.EndSample)
        ' A longer file's lane goes on past the shortest file's end, and dynamics of a quarter of
        ' 34048 every fourth sample add up to a bar.
        Click("btnGetXXAFile2", Xxa("loud.xxa", 3000, 4000, 8512))
        Dim bmp As Bitmap = Paint("2009-04-28 12:00:00", "2009-04-28 12:00:01")
        Dim r As Integer = G.Ratio
        Assert.Equal(Color.Teal.ToArgb(), bmp.GetPixel(2800 \ r - 51 \ r, 300 + CInt(-r * 4000 / 7500)).ToArgb())
        Assert.Equal(Color.DimGray.ToArgb(), bmp.GetPixel(1500 \ r - 51 \ r, 298).ToArgb())
    End Sub
End Class
