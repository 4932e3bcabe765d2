<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Graph
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Gantt1 = New PlexityHide.GTP.Gantt(Me.components)
        Me.btnGetXXAFile1 = New System.Windows.Forms.Button()
        Me.btnAnalFF = New System.Windows.Forms.Button()
        Me.btnAnalFB = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnGetXXAFile3 = New System.Windows.Forms.Button()
        Me.btnGetXXAFile4 = New System.Windows.Forms.Button()
        Me.btnGetXXAFile2 = New System.Windows.Forms.Button()
        Me.ToolTips = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Gantt1
        '
        Me.Gantt1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Gantt1.AutoBuildHierarchy = True
        Me.Gantt1.AutoSizeRows = True
        Me.Gantt1.CascadeDelete = False
        Me.Gantt1.AutoSetup = Nothing
        Me.Gantt1.DateScalerHeight = 46
        Me.Gantt1.DateScaler.BackgroundImage = Nothing
        Me.Gantt1.DateScaler.BackColor = System.Drawing.Color.White
        Me.Gantt1.DateScaler.EnforceDependencies = False
        Me.Gantt1.DateScaler.FishEyeMagnification = CType(0, PlexityHide.GTP.FishEyeMagnification)
        Me.Gantt1.DateScaler.CurrentTime = New Date(1000, 1, 1, 0, 0, 0, 0)
        Me.Gantt1.DateScaler.DependencyColor = System.Drawing.Color.Black
        Me.Gantt1.DateScaler.ResizeType = CType(0, PlexityHide.GTP.ResizingType)
        Me.Gantt1.DateScaler.GridColor = System.Drawing.Color.Black
        Me.Gantt1.DateScaler.LegendVisible = False
        Me.Gantt1.DateScaler.GroupBackColor = System.Drawing.Color.Gray
        Me.Gantt1.DateScaler.FirstDayOfWeek = System.DayOfWeek.Sunday
        Me.Gantt1.DateScaler.StartTime = New Date(2009, 4, 28, 12, 0, 0, 0)
        Me.Gantt1.DateScaler.EndTime = New Date(2009, 4, 28, 12, 5, 0, 0)
        Me.Gantt1.DateScaler.SkipTime = New Date(8000, 1, 1, 0, 0, 0, 0)
        Me.Gantt1.DateScaler.ShowTimeLabels = True
        Me.Gantt1.DrawGridLines = True
        Me.Gantt1.FocusedTimeItem = Nothing
        Me.Gantt1.Grid.AutoSizeColumns = False
        Me.Gantt1.Grid.BackColor = System.Drawing.SystemColors.Window
        Me.Gantt1.Grid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Gantt1.Grid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Gantt1.Grid.ContextMenuStrip = Nothing
        Me.Gantt1.Grid.GridLinesVisible = True
        Me.Gantt1.Grid.HeaderVisible = True
        Me.Gantt1.Grid.ImageList = Nothing
        Me.Gantt1.Grid.LineColor = System.Drawing.Color.DarkGray
        Me.Gantt1.Grid.SelectionColor = System.Drawing.Color.LightGray
        Me.Gantt1.Grid.TreeImageList = Nothing
        Me.Gantt1.Grid.CompositeImageList = Nothing
        Me.Gantt1.ListboxWidth = 100
        Me.Gantt1.SplitState = Nothing
        Me.Gantt1.Location = New System.Drawing.Point(-76, 12)
        Me.Gantt1.Name = "Gantt1"
        Me.Gantt1.NonWorkingTimeColor = System.Drawing.Color.LightGray
        Me.Gantt1.RowLineColor = System.Drawing.Color.DarkGray
        Me.Gantt1.ReadOnly = False
        Me.Gantt1.Size = New System.Drawing.Size(1122, 816)
        Me.Gantt1.TabIndex = 1
        Me.Gantt1.Text = "Gantt1"
        Me.Gantt1.ShowCurrentTime = True
        Me.Gantt1.ShowHorizontalScrollBar = True
        Me.Gantt1.ShowQuickfit = True
        Me.Gantt1.TimeLineColor = System.Drawing.Color.Black
        Me.Gantt1.LockNonWorkingDates = False
        Me.Gantt1.NonLinearTimeMode = False
        Me.Gantt1.NonWorkingDays = New Boolean() {True, False, False, False, False, False, True}
        Me.Gantt1.NonWorkingDaysColor = System.Drawing.Color.Transparent
        Me.Gantt1.NonLinearSmallTickSizeX = CType(11, PlexityHide.GTP.NonLinearTime.TimeResolution)
        Me.Gantt1.SmallTickSizeX = CType(11, PlexityHide.GTP.NonLinearTime.TimeResolution)
        Me.Gantt1.Zoomable = False
        Me.Gantt1.ZoomBoxColor = System.Drawing.Color.Black
        '
        'btnGetXXAFile1
        '
        Me.btnGetXXAFile1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetXXAFile1.Location = New System.Drawing.Point(6, 199)
        Me.btnGetXXAFile1.Name = "btnGetXXAFile1"
        Me.btnGetXXAFile1.Size = New System.Drawing.Size(25, 18)
        Me.btnGetXXAFile1.TabIndex = 70
        Me.btnGetXXAFile1.Text = "File"
        Me.btnGetXXAFile1.UseVisualStyleBackColor = True
        '
        'btnAnalFF
        '
        Me.btnAnalFF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnalFF.Location = New System.Drawing.Point(930, 12)
        Me.btnAnalFF.MaximumSize = New System.Drawing.Size(69, 18)
        Me.btnAnalFF.MinimumSize = New System.Drawing.Size(69, 18)
        Me.btnAnalFF.Name = "btnAnalFF"
        Me.btnAnalFF.Size = New System.Drawing.Size(69, 18)
        Me.btnAnalFF.TabIndex = 71
        Me.btnAnalFF.Text = "FF"
        Me.btnAnalFF.UseVisualStyleBackColor = True
        '
        'btnAnalFB
        '
        Me.btnAnalFB.Location = New System.Drawing.Point(56, 12)
        Me.btnAnalFB.MaximumSize = New System.Drawing.Size(69, 18)
        Me.btnAnalFB.MinimumSize = New System.Drawing.Size(69, 18)
        Me.btnAnalFB.Name = "btnAnalFB"
        Me.btnAnalFB.Size = New System.Drawing.Size(69, 18)
        Me.btnAnalFB.TabIndex = 72
        Me.btnAnalFB.Text = "FB"
        Me.btnAnalFB.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 775)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1027, 53)
        Me.GroupBox1.TabIndex = 73
        Me.GroupBox1.TabStop = False
        '
        'btnGetXXAFile3
        '
        Me.btnGetXXAFile3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetXXAFile3.Location = New System.Drawing.Point(6, 499)
        Me.btnGetXXAFile3.Name = "btnGetXXAFile3"
        Me.btnGetXXAFile3.Size = New System.Drawing.Size(25, 18)
        Me.btnGetXXAFile3.TabIndex = 74
        Me.btnGetXXAFile3.Text = "File"
        Me.btnGetXXAFile3.UseVisualStyleBackColor = True
        '
        'btnGetXXAFile4
        '
        Me.btnGetXXAFile4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetXXAFile4.Location = New System.Drawing.Point(6, 649)
        Me.btnGetXXAFile4.Name = "btnGetXXAFile4"
        Me.btnGetXXAFile4.Size = New System.Drawing.Size(25, 18)
        Me.btnGetXXAFile4.TabIndex = 75
        Me.btnGetXXAFile4.Text = "File"
        Me.btnGetXXAFile4.UseVisualStyleBackColor = True
        '
        'btnGetXXAFile2
        '
        Me.btnGetXXAFile2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetXXAFile2.Location = New System.Drawing.Point(6, 349)
        Me.btnGetXXAFile2.Name = "btnGetXXAFile2"
        Me.btnGetXXAFile2.Size = New System.Drawing.Size(25, 18)
        Me.btnGetXXAFile2.TabIndex = 77
        Me.btnGetXXAFile2.Text = "File"
        Me.btnGetXXAFile2.UseVisualStyleBackColor = True
        '
        'Graph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1045, 834)
        Me.Controls.Add(Me.btnGetXXAFile2)
        Me.Controls.Add(Me.btnGetXXAFile4)
        Me.Controls.Add(Me.btnGetXXAFile3)
        Me.Controls.Add(Me.btnGetXXAFile1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnAnalFB)
        Me.Controls.Add(Me.btnAnalFF)
        Me.Controls.Add(Me.Gantt1)
        Me.Name = "Graph"
        Me.Text = "Graph"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Gantt1 As PlexityHide.GTP.Gantt
    Friend WithEvents btnGetXXAFile1 As System.Windows.Forms.Button
    Friend WithEvents btnAnalFF As System.Windows.Forms.Button
    Friend WithEvents btnAnalFB As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGetXXAFile3 As System.Windows.Forms.Button
    Friend WithEvents btnGetXXAFile4 As System.Windows.Forms.Button
    Friend WithEvents btnGetXXAFile2 As System.Windows.Forms.Button
    Friend WithEvents ToolTips As System.Windows.Forms.ToolTip
End Class
