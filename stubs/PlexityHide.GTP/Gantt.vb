' Stand-in for the PlexityHide.GTP Gantt control (a commercial component that cannot be had here),
' written from what XXHighEnd's Graph window calls. It does only that work: a date scaler whose
' StartTime..EndTime is spread over the width of the time item area (PixelToTime, TimeToPixel),
' ScrollHorizontal moving that window, and OnTimeItemAreaPaintBackground raised with the Graphics
' each time the time item area paints. The other properties are only kept. SetLicense accepts no key.
Option Strict On

Public Enum FishEyeMagnification
    None = 0
End Enum

Public Enum ResizingType
    None = 0
End Enum

Public Class NonLinearTime
    Public Enum TimeResolution
        None = 0
    End Enum
End Class

Public Class OffscreenDrawArgs
    Inherits EventArgs
    Public ReadOnly G As Graphics
    Public Sub New(ByVal g As Graphics)
        Me.G = g
    End Sub
End Class

Public Delegate Sub OffscreenDrawEvent(ByVal sender As OffscreenDraw, ByVal e As OffscreenDrawArgs)

''' <summary>A control drawn through a buffer; raises PaintBackground with the buffer's Graphics.</summary>
Public Class OffscreenDraw
    Inherits Control
    Friend Event PaintBackground As OffscreenDrawEvent
    Public Sub New()
        DoubleBuffered = True
    End Sub
    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        MyBase.OnPaintBackground(e)
        RaiseEvent PaintBackground(Me, New OffscreenDrawArgs(e.Graphics))
    End Sub
End Class

Public Class DateScaler
    Inherits Control
    Friend Area As TimeItemArea
    Private mStart, mEnd As DateTime
    Public Property EnforceDependencies As Boolean
    Public Property FishEyeMagnification As FishEyeMagnification
    Public Property CurrentTime As DateTime
    Public Property DependencyColor As Color
    Public Property ResizeType As ResizingType
    Public Property GridColor As Color
    Public Property LegendVisible As Boolean
    Public Property GroupBackColor As Color
    Public Property FirstDayOfWeek As DayOfWeek
    Public Property SkipTime As DateTime
    Public Property ShowTimeLabels As Boolean

    Public Property StartTime As DateTime
        Get
            Return mStart
        End Get
        Set(ByVal value As DateTime)
            mStart = value
            Changed()
        End Set
    End Property

    Public Property EndTime As DateTime
        Get
            Return mEnd
        End Get
        Set(ByVal value As DateTime)
            mEnd = value
            Changed()
        End Set
    End Property

    Private Sub Changed()
        Invalidate()
        If Area IsNot Nothing Then Area.Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        If Not ShowTimeLabels Then Return
        Using b As New SolidBrush(ForeColor)
            e.Graphics.DrawString(mStart.ToString("HH:mm:ss.fff"), Font, b, 2, 2)
            Dim t As String = mEnd.ToString("HH:mm:ss.fff")
            e.Graphics.DrawString(t, Font, b, Width - e.Graphics.MeasureString(t, Font).Width - 2, 2)
        End Using
    End Sub
End Class

Public Class TimeItemArea
    Inherits OffscreenDraw
    Friend Scaler As DateScaler
    Public Property WorkDays As DayOfWeek()
    Public Property MinimumTimeSpan As TimeSpan

    Private ReadOnly Property Span As Long
        Get
            Return (Scaler.EndTime - Scaler.StartTime).Ticks
        End Get
    End Property

    Public Function PixelToTime(ByVal x As Integer) As DateTime
        Return Scaler.StartTime.AddTicks(CLng(Span * CDbl(x) / Width))
    End Function

    Public Function TimeToPixel(ByVal t As DateTime) As Integer
        Return CInt((t - Scaler.StartTime).Ticks * CDbl(Width) / Span)
    End Function

    ''' <summary>Moves the time window by the given number of pixels (negative: back).</summary>
    Public Sub ScrollHorizontal(ByVal pixels As Integer)
        Dim shift As Long = CLng(Span * CDbl(pixels) / Width)
        Scaler.StartTime = Scaler.StartTime.AddTicks(shift)
        Scaler.EndTime = Scaler.EndTime.AddTicks(shift)
    End Sub
End Class

Public Class Grid
    Inherits Control
    Public Property AutoSizeColumns As Boolean
    Public Property BorderStyle As BorderStyle
    Public Property GridLinesVisible As Boolean
    Public Property HeaderVisible As Boolean
    Public Property ImageList As ImageList
    Public Property LineColor As Color
    Public Property SelectionColor As Color
    Public Property TreeImageList As ImageList
    Public Property CompositeImageList As ImageList
End Class

''' <summary>Grid on the left (ListboxWidth), date scaler on top (DateScalerHeight), time item area in the rest.</summary>
Public Class Gantt
    Inherits Control
    Public ReadOnly DateScaler As New DateScaler
    Public ReadOnly TimeItemArea As New TimeItemArea
    Public ReadOnly Grid As New Grid
    Private mDateScalerHeight As Integer = 46
    Private mListboxWidth As Integer = 100
    Public Event OnTimeItemAreaPaintBackground As OffscreenDrawEvent

    Public Property AutoBuildHierarchy As Boolean
    Public Property AutoSizeRows As Boolean
    Public Property CascadeDelete As Boolean
    Public Property AutoSetup As Object
    Public Property DrawGridLines As Boolean
    Public Property FocusedTimeItem As Object
    Public Property SplitState As Object
    Public Property NonWorkingTimeColor As Color
    Public Property RowLineColor As Color
    Public Property [ReadOnly] As Boolean
    Public Property ShowCurrentTime As Boolean
    Public Property ShowHorizontalScrollBar As Boolean
    Public Property ShowQuickfit As Boolean
    Public Property TimeLineColor As Color
    Public Property LockNonWorkingDates As Boolean
    Public Property NonLinearTimeMode As Boolean
    Public Property NonWorkingDays As Boolean()
    Public Property NonWorkingDaysColor As Color
    Public Property NonLinearSmallTickSizeX As NonLinearTime.TimeResolution
    Public Property SmallTickSizeX As NonLinearTime.TimeResolution
    Public Property Zoomable As Boolean
    Public Property ZoomBoxColor As Color

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
        DateScaler.Area = TimeItemArea
        TimeItemArea.Scaler = DateScaler
        TimeItemArea.BackColor = Color.White
        Controls.AddRange(New Control() {Grid, DateScaler, TimeItemArea})
        AddHandler TimeItemArea.PaintBackground, Sub(s, e) RaiseEvent OnTimeItemAreaPaintBackground(s, e)
        AddHandler TimeItemArea.DoubleClick, Sub(s, e) OnDoubleClick(e)
    End Sub

    ''' <summary>No licence key is accepted here.</summary>
    Public Function SetLicense(ByVal key As String, ByVal licensee As String) As Boolean
        Return False
    End Function

    Public Property DateScalerHeight As Integer
        Get
            Return mDateScalerHeight
        End Get
        Set(ByVal value As Integer)
            mDateScalerHeight = value
            PerformLayout()
        End Set
    End Property

    Public Property ListboxWidth As Integer
        Get
            Return mListboxWidth
        End Get
        Set(ByVal value As Integer)
            mListboxWidth = value
            PerformLayout()
        End Set
    End Property

    Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
        MyBase.OnLayout(e)
        Grid.SetBounds(0, 0, mListboxWidth, Height)
        DateScaler.SetBounds(mListboxWidth, 0, Math.Max(0, Width - mListboxWidth), mDateScalerHeight)
        TimeItemArea.SetBounds(mListboxWidth, mDateScalerHeight, Math.Max(0, Width - mListboxWidth), Math.Max(0, Height - mDateScalerHeight))
    End Sub
End Class
