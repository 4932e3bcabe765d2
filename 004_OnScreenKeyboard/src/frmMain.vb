Imports System.Runtime.InteropServices
Imports System.Threading

Public Class frmMain

    Const WS_EX_NOACTIVATE As Integer = &H8000000
    Const WM_MOUSEACTIVATE As Integer = 33
    Const MA_NOACTIVATE As Integer = 3

    Private maNoactivate As IntPtr

    Public Declare Function IsWindowVisible Lib "user32.dll" (ByVal hwnd As Integer) As Boolean
    Public Declare Function GetWindow Lib "user32.dll" (ByVal hwnd As Integer, ByVal wCmd As Integer) As Integer
    Public Declare Function GetWindowLong Lib "user32.dll" Alias "GetWindowLongA" (ByVal hwnd As Integer, ByVal nIndex As Integer) As Integer
    Public Declare Function GetParent Lib "user32.dll" (ByVal hwnd As Integer) As Integer
    Public Declare Function SetForegroundWindow Lib "user32.dll" (ByVal hwnd As Integer) As Integer

    Private frmSettings1 As FormSettings
    Public LayoutNumberPub As Integer
    Public VolUpDownFast As Boolean
    Dim RowZero01() As String
    Dim RowOne01() As String
    Dim RowOne01U() As String
    Dim RowTwo01() As String
    Dim RowTwo01U() As String
    Dim RowThree01() As String
    Dim RowThree01U() As String
    Dim RowFour01() As String
    Dim RowFour01U() As String

    Dim RowOne02() As String
    Dim RowTwo02() As String
    Dim RowThree02() As String
    Dim RowFour02() As String

    Dim RowOne03() As String
    Dim RowTwo03() As String
    Dim RowThree03() As String
    Dim RowFour03() As String

    Dim RowOne04() As String
    Dim RowTwo04() As String
    Dim RowThree04() As String
    Dim RowFour04() As String


    Dim WithEvents CapsLock As CheckBox
    Dim CapsLocked As Boolean
    Dim Key As String
    Dim Special As String
    Dim Windows As ArrayList
    Dim Window As IntPtr

    Const VK_LWIN As Long = &H5B ' Left Windows key

    Dim ButtonShift, ButtonAlt, ButtonCtrl As Button
    Dim MouseAtEdge As Boolean
    Dim MouseAtPos As Integer
    Dim MouseAtRight As Boolean
    Dim ShiftUsed As Boolean
    Dim AltUsed As Boolean
    Dim CtrlUsed As Boolean
    Public FormPosition As Point

    Public FormLeftPrev As Integer
    Public FormTopPrev As Integer
    Public OriginalSize As System.Drawing.Size
    Public FormRightPrev As Integer
    Public CtrlFactor As Decimal
    Public CtrlFactorCurrent As Decimal
    Public NormalLayoutSet As Boolean
    Public Processes As Process()

    Dim XXStartupDir As String
    Private KBTimer As System.Timers.Timer
    Private MousePos As New Point
    Private PrevKey As String
    Private KeyActive As Boolean

    Public WithEvents AltD As Button
    Public TimeDown As DateTime
    Public AltDOK As Boolean
    Public MDTimer As System.Timers.Timer
    Public MDButton
    Private LogFileName As String

    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams
            cp = MyBase.CreateParams
            ' WS_EX_NOACTIVATE keeps a click here from taking focus, so keystrokes still reach the
            ' foreground target window.
            cp.ExStyle = cp.ExStyle Or WS_EX_NOACTIVATE
            Return cp
        End Get
    End Property

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False

        ' The first two characters are kept so a drive prefix like "C:" survives. Colons after
        ' that are removed.
        Dim LogFileRest As String = LogFileName.Substring(2)
        LogFileName = LogFileName.Substring(0, 2) + LogFileRest.Replace(":", "")

        LayoutNumberPub = frmSettings1.LayoutNumber
        NormalLayoutSet = True
        CtrlFactor = frmSettings1.CtrlFactor
        SetLayout(LayoutNumberPub)

        NormalLayoutSet = True
        Me.Location = frmSettings1.FormLocation
        SetXXWindow()
        ' (0,1) is taken as "no saved place". With a 1080 px screen and 144 px form, Top becomes
        ' 684.
        If Me.Left = 0 And Me.Top = 1 Then
            Me.Left = 0
            Me.Top = My.Computer.Screen.Bounds.Height / 2 + Me.Height
        End If

        XXStartupDir = Environment.GetEnvironmentVariable("XXStartUpDir")
        ' Nothing also equals "" here, so an unset variable stops the program too. End quits at
        ' once without FormClosing.
        If XXStartupDir = "" Then
            MessageBox.Show("First start XXHighEnd one time in order to operate the On Screen Keyboard !", "Check start parameters", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End If
        Me.TopMost = False

        If System.IO.File.Exists("VolumeForNoWallpaper.tst") Then
            VolUpDownFast = False
        End If

    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Out-of-range bounds, scaled by CtrlFactor, skip the save and keep the previous settings.
        ' At 1.5, Left must be at least -75 and Width at most 1950.
        If Me.Left < (-50 * CtrlFactor) Or _
            Me.Width > (1300 * CtrlFactor) Or _
            Me.Height > (1400 * CtrlFactor) Then
            Exit Sub
        Else
            frmSettings1.FormLocation = Me.Location
            frmSettings1.CtrlFactor = CtrlFactor
            frmSettings1.LayoutNumber = LayoutNumberPub
            frmSettings1.Save()
        End If
    End Sub

    Private Sub SetLayout(ByVal LayoutNumber As Integer)
        Dim SpaceY As Integer
        Dim SpaceYY As Integer
        Dim SpaceYYY As Integer
        Dim SpaceXXXX As Integer
        Dim SpaceYYYY As Integer
        Dim CurrentLayout As String
        Dim i As Integer

        Me.Visible = False    ' needed against rapidly growing number of button under win8
        RemoveAllButtons(Me.Controls)

        ' Undo the current factor so all positions below are in 1:1 pixels. Me.Scale at the end
        ' then scales the form and every new button together. With CtrlFactor 1.5, layout 1's
        ' 384x144 becomes 576x216.
        If NormalLayoutSet Then Me.Scale(1 / CtrlFactor)   ' Reset to obtain 1:1 dimensions
        CurrentLayout = CType(Me.Tag, String)
        LayoutNumberPub = LayoutNumber

        Select Case LayoutNumber
            Case 1
                SpaceY = -25
                Me.Width = 384
                Me.Height = 144
                For i = 0 To 12
                    If Not ShiftUsed Then
                        KeyboardButton(25, 25, (40 + SpaceY), i * 25 + 4, RowOne01(i), RowOne01(i))
                    Else
                        KeyboardButton(25, 25, (40 + SpaceY), i * 25 + 4, RowOne01U(i), RowOne01U(i))
                    End If
                Next
                ' After the loop i is 13, so BkSp sits at 13*25+4 = 329 and ends at 379, inside
                ' the 384 width.
                KeyboardButton(50, 25, (40 + SpaceY), i * 25 + 4, "BkSp", "{BACKSPACE}")

                KeyboardButton(36, 25, 66 + SpaceY, 4, "Tab", "{TAB}")

                ' The loop stops one short. Afterwards i is Length - 1, so the last key gets the
                ' wider 39 px button.
                For i = 0 To RowTwo01.Length - 2
                    If Not ShiftUsed Then
                        KeyboardButton(25, 25, 66 + SpaceY, i * 25 + 40, UCase(RowTwo01(i)), RowTwo01(i))
                    Else
                        KeyboardButton(25, 25, 66 + SpaceY, i * 25 + 40, UCase(RowTwo01U(i)), RowTwo01U(i))
                    End If
                Next
                If Not ShiftUsed Then
                    KeyboardButton(39, 25, (66 + SpaceY), (i * 25) + 40, UCase(RowTwo01(i)), RowTwo01(i))
                Else
                    KeyboardButton(39, 25, (66 + SpaceY), (i * 25) + 40, UCase(RowTwo01U(i)), RowTwo01U(i))
                End If

                CapsLock.Appearance = Appearance.Button
                CapsLock.Size = New Size(36, 25)
                CapsLock.Location = New Point(4, 92 + SpaceY)
                CapsLock.Text = "Caps"
                CapsLock.FlatStyle = FlatStyle.Flat
                CapsLock.BackColor = Color.Black
                CapsLock.ForeColor = Color.White
                CapsLock.FlatAppearance.MouseOverBackColor = Color.Gray
                CapsLock.Font = New Font("Arial", 7 * (CtrlFactor - CtrlFactor / 4))
                CapsLock.TextAlign = ContentAlignment.MiddleCenter
                Me.Controls.Add(CapsLock)
                If CapsLocked = True Then
                    CapsLock.BackColor = Color.BlueViolet
                End If

                ' Always the same content
                i = 0
                ' Keys 0 and 1 never switch with Shift. Key 1 starts at 54, right after the 14 px
                ' key, and i >= 2 continues at i*25+29.
                KeyboardButton(14, 25, 92 + SpaceY, (i * 25) + 40, UCase(RowThree01(i)), RowThree01(i))
                i = 1
                KeyboardButton(25, 25, 92 + SpaceY, (i * 14) + 40, UCase(RowThree01(i)), RowThree01(i))
                For i = 2 To RowThree01.Length - 1
                    If Not ShiftUsed Then
                        KeyboardButton(25, 25, 92 + SpaceY, (i * 25) + 29, UCase(RowThree01(i)), RowThree01(i))
                    Else
                        KeyboardButton(25, 25, 92 + SpaceY, (i * 25) + 29, UCase(RowThree01U(i)), RowThree01U(i))
                    End If
                Next
                KeyboardButton(50, 25, 92 + SpaceY, ((48 + (i * 25))) - 19, "↵", "{ENTER}")

                KeyboardButton(38, 25, 118 + SpaceY, 4, "Shift", "+", True)

                For i = 0 To 10
                    If Not ShiftUsed Then
                        KeyboardButton(25, 25, (118 + SpaceY), (i * 25) + 42, UCase(RowFour01(i)), RowFour01(i))
                    Else
                        KeyboardButton(25, 25, (118 + SpaceY), (i * 25) + 42, UCase(RowFour01U(i)), RowFour01U(i))
                    End If
                Next

                KeyboardButton(21, 25, 118 + SpaceY, 317, "Ins", "{INS}")
                KeyboardButton(20, 25, 118 + SpaceY, 338, "/\", "{Up}")
                KeyboardButton(21, 25, 118 + SpaceY, 358, "Del", "{DEL}")

                KeyboardButton(40, 25, 144 + SpaceY, 4, "Ctrl", "^", True)
                KeyboardButton(40, 25, 144 + SpaceY, 44, "Alt", "%", True)
                KeyboardButton(135, 25, 144 + SpaceY, 84, "Space", "{SPACE}")

                KeyboardButton(25, 25, 144 + SpaceY, 219, "Home", "{HOME}")
                KeyboardButton(25, 25, 144 + SpaceY, 244, "End", "{END}")
                KeyboardButton(24, 25, 144 + SpaceY, 269, "PgUp", "{PgUp}")
                KeyboardButton(24, 25, 144 + SpaceY, 293, "PgDn", "{PgDn}")
                KeyboardButton(21, 25, 144 + SpaceY, 317, "<", "{Left}")
                KeyboardButton(20, 25, 144 + SpaceY, 338, "\/", "{Down}")
                KeyboardButton(21, 25, 144 + SpaceY, 358, ">", "{Right}")

                If AltUsed = True And Special = "%" Then ButtonAlt.BackColor = System.Drawing.Color.BlueViolet
                If CtrlUsed = True And Special = "^" Then ButtonCtrl.BackColor = System.Drawing.Color.BlueViolet

                Me.Tag = "1"

            Case 2
                SpaceYY = -25

                For i = 0 To RowOne02.Length - 3
                    KeyboardButton(25, 25, (40 + SpaceYY), (i * 25) + 4, RowOne02(i), RowOne02(i))
                Next
                ' The empty loop only sets i. VB leaves i at Length - 1 after it, which the width
                ' below uses.
                For i = RowOne02.Length - 2 To RowOne02.Length - 2
                Next
                ' The fixed lefts 79 = 3*25+4 and 91 assume RowOne02 has five entries.
                KeyboardButton(13, 25, (40 + SpaceYY), 79, RowOne02(3), RowOne02(3))
                KeyboardButton(13, 25, (40 + SpaceYY), 91, RowOne02(4), RowOne02(4))

                Me.Width = (25 * i) + 7
                Me.Height = 45
                Me.Tag = "2"

            Case 3
                SpaceYYY = -25

                For i = 0 To RowOne03.Length - 3
                    KeyboardButton(25, 25, (40 + SpaceYYY), (i * 25) + 4, RowOne03(i), RowOne03(i))
                Next
                For i = RowOne03.Length - 2 To RowOne03.Length - 2
                Next
                ' 379 = 15*25+4, so RowOne03 is expected to have 17 entries. The width is 16*25+7
                ' = 407.
                KeyboardButton(13, 25, (40 + SpaceYYY), 379, RowOne03(15), RowOne03(15))
                KeyboardButton(13, 25, (40 + SpaceYYY), 391, RowOne03(16), RowOne03(16))

                Me.Width = (25 * i) + 7
                Me.Height = 45
                Me.Tag = "3"

            Case 4
                SpaceYYYY = -25

                ' Rows 2 to 4 are bounded by RowOne04.Length, so those arrays must be at least as
                ' long.
                For i = 0 To RowOne04.Length - 1
                    KeyboardButton(25, 25, (40 + SpaceYYYY), (i * 25) + 4, RowOne04(i), RowOne04(i))
                Next
                For i = 0 To RowOne04.Length - 1
                    KeyboardButton(25, 25, (66 + SpaceYYYY), (i * 25) + 4, RowTwo04(i), RowTwo04(i))
                Next
                For i = 0 To RowOne04.Length - 1
                    KeyboardButton(25, 25, (92 + SpaceYYYY), (i * 25) + 4, RowThree04(i), RowThree04(i))
                Next
                For i = 0 To RowOne04.Length - 2
                    KeyboardButton(25, 25, (118 + SpaceYYYY), (i * 25) + 4, RowFour04(i), RowFour04(i))
                Next
                For i = RowOne04.Length - 1 To RowOne04.Length - 1
                Next
                KeyboardButton(13, 25, (118 + SpaceYYYY), 79, RowFour04(3), RowFour04(3))
                KeyboardButton(13, 25, (118 + SpaceYYYY), 91, RowFour04(4), RowFour04(4))

                Me.Width = (25 * i) + 7
                Me.Height = 120
                Me.Tag = "4"

            Case 5
                SpaceXXXX = -25
                For i = 0 To 0
                    ' i*0 keeps the single column at left 4. This layout reuses layout 2's arrays.
                    KeyboardButton(25, 25, (40 + SpaceXXXX), (i * 0) + 4, RowOne02(i), RowOne02(i))
                Next
                For i = 0 To 0
                    KeyboardButton(25, 25, (66 + SpaceXXXX), (i * 0) + 4, UCase(RowTwo02(i)), RowTwo02(i))
                Next
                For i = 0 To 0
                    KeyboardButton(25, 25, (92 + SpaceXXXX), (i * 25) + 4, UCase(RowThree02(i)), RowThree02(i))
                Next

                Me.Width = 32
                Me.Height = 95
                Me.Tag = "5"

        End Select

        ' Control.Scale changes sizes and positions but not fonts, so fonts are set from
        ' CtrlFactor when each button is created.
        Me.Scale(CtrlFactor)
        If NormalLayoutSet Then Me.Visible = True
    End Sub

    ''' <summary>
    ''' WM_MOUSEACTIVATE never reaches the base procedure; its reply is whatever maNoactivate holds.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        If (m.Msg = WM_MOUSEACTIVATE) Then
            m.Result = maNoactivate
        Else
            MyBase.WndProc(m)
        End If
    End Sub

    Private Sub Key_Special(ByVal Sender As Button, ByVal e As EventArgs)
        ' Clicking the active modifier again clears it. Special holds the SendKeys prefix: "+",
        ' "^" or "%".
        If Special <> Sender.Tag Then
            ''' Catch click on Special
            Special = Sender.Tag
            Sender.BackColor = System.Drawing.Color.BlueViolet
            If Not Special = "+" And ShiftUsed = True AndAlso Me.Tag = "1" Then
                ResetButtonsToNormal()
            End If
            If Special = "%" Then
                ButtonCtrl.BackColor = System.Drawing.Color.Black
                ButtonShift.BackColor = System.Drawing.Color.Black
                AltUsed = True
            ElseIf Special = "^" Then
                ButtonAlt.BackColor = System.Drawing.Color.Black
                ButtonShift.BackColor = System.Drawing.Color.Black
                CtrlUsed = True
            ElseIf Special = "+" Then

                If Me.Tag = "1" Then
                    RemoveAllButtons(Me.Controls)
                    ShiftUsed = True
                    SetLayout(1)


                    ' This must come after SetLayout, which replaces ButtonShift with a new
                    ' button.
                    ButtonShift.BackColor = System.Drawing.Color.BlueViolet
                End If

                ButtonCtrl.BackColor = System.Drawing.Color.Black
                ButtonAlt.BackColor = System.Drawing.Color.Black
            End If ' No further Actions
        Else
            Special = ""
            ResetButtonsToNormal()
            Sender.BackColor = System.Drawing.Color.Black
        End If
        PositionCursor()
    End Sub

    Private Sub ResetButtonsToNormal()
        Me.Visible = False
        RemoveAllButtons(Me.Controls)
        ShiftUsed = False
        SetLayout(1)
        Me.Visible = True
    End Sub

    Private Sub CapsLock_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CapsLock.CheckedChanged
        CapsLocked = CapsLock.Checked
        If CapsLocked Then
            CapsLock.BackColor = Color.BlueViolet
        Else
            CapsLock.BackColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' True only for visible top-level windows shown as application windows, excluding this
    ''' process's main window.
    ''' </summary>
    Private Function IsActiveWindow(ByVal hWnd As Integer) As Boolean
        Const GW_OWNER As Integer = 4
        Const GWL_EXSTYLE As Integer = (-20)
        Const WS_EX_APPWINDOW As Integer = &H40000
        Const WS_EX_TOOLWINDOW As Integer = &H80
        Dim HasOwner As Boolean
        Dim ExStyle As Integer

        'retrieve window owner
        HasOwner = Not (GetWindow(hWnd, GW_OWNER) = 0)

        'retrieve window extended style
        ExStyle = GetWindowLong(hWnd, GWL_EXSTYLE)

        'check if window is visible
        If IsWindowVisible(hWnd) = False Then
            Return False
        End If

        'it is a child window
        If GetParent(hWnd) <> 0 Then
            Return False
        End If

        'filter out tool windows without owner
        If Not ((ExStyle And WS_EX_TOOLWINDOW) = 0) And Not HasOwner Then
            Return False
        End If

        'filter out windows with owner which are not app windows
        If ((ExStyle And WS_EX_APPWINDOW) = 0) And HasOwner Then
            Return False
        End If

        'filter out current process window
        If Process.GetCurrentProcess.MainWindowHandle = hWnd Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Top comes before Left, the reverse of Point(x, y).
    ''' </summary>
    Private Sub KeyboardButton(ByVal Width As Integer, ByVal Height As Integer, ByVal Top As Integer, ByVal Left As Integer, Optional ByVal Text As String = "", Optional ByVal Tag As String = "", Optional ByVal Special As Boolean = False)
        Dim B As New Button()
        B.Size = New Size(Width, Height)
        B.Location = New Point(Left, Top)
        B.Text = Text
        B.Tag = Tag
        B.BackColor = Color.Black
        B.ForeColor = Color.White
        If B.Text = "Alt-XL" Then B.ForeColor = Color.Aqua
        If B.Text = "Alt-U" Then B.BackColor = Color.DarkRed
        If B.Text = "Alt-D" Then
            B.BackColor = Color.Green
            ' AltD is declared WithEvents, so this assignment moves the MouseDown, MouseUp and
            ' Paint handlers onto the newest Alt-D button.
            AltD = B
        End If
        If B.Text = "Alt-C" Or B.Text = "Alt-H" Or B.Text = "Alt-Z" Or B.Text = "Alt-W" Or _
            B.Text = "Ctl-" & vbCr & "Alt-Z" Or B.Text = "Ctl-" & vbCr & "Alt-H" Or _
        B.Text = "Ctl-" & vbCr & "Alt-S" Or B.Text = "Ctl-" & vbCr & "Alt-R" Then
            B.BackColor = Color.DarkBlue
        End If

        If B.Text = "Alt-N" Then B.BackColor = Color.Orange
        If B.Text = "Alt-NP" Then
            B.ForeColor = Color.Aqua
            B.BackColor = Color.OrangeRed
        End If

        If B.Text = "Alt-L" Then B.BackColor = Color.OrangeRed
        If B.Text = "Cmd-2" Then B.ForeColor = Color.Aqua

        If B.Text = "Ctl-" & vbCr & "Alt-Z" Then B.ForeColor = Color.Aqua
        If B.Text = "Ctl-" & vbCr & "Alt-H" Then B.ForeColor = Color.Aqua
        If B.Text = "Ctl-" & vbCr & "Alt-S" Then B.ForeColor = Color.Aqua
        If B.Text = "Ctl-" & vbCr & "Alt-R" Then B.ForeColor = Color.Aqua

        B.FlatStyle = FlatStyle.Flat
        B.FlatAppearance.MouseOverBackColor = Color.Gray
        Try
            ' Font size is 0.75 x 6.5 x CtrlFactor, for example 4.875 pt at factor 1. Font throws
            ' on a non-positive size, and the button then keeps the default font.
            B.Font = New Font("Arial", 6.5 * (CtrlFactor - CtrlFactor / 4))
        Catch ex As Exception
        End Try

        ' Modifier buttons are kept in fields so their colour can be reset later. They are
        ' recreated on every rebuild, so the fields always point at the newest buttons.
        If Special Then
            AddHandler B.Click, AddressOf Key_Special
            If B.Text = "Shift" Then
                ButtonShift = B
            ElseIf B.Text = "Alt" Then
                ButtonAlt = B
            ElseIf B.Text = "Ctrl" Then
                ButtonCtrl = B
            End If
        Else
            AddHandler B.Click, AddressOf Key_Click
        End If

        Me.Controls.Add(B)
    End Sub

    Private Sub RemoveAllButtons(ByVal Controls As Control.ControlCollection)
        ' Remove all
        Dim CTrl As Object
        Dim CTrlName As String
        Dim VisibleSaved As Boolean

        VisibleSaved = Me.Visible
        Me.Visible = False

        CTrlName = Nothing
        ' The loop stops only when exactly one control is left, so every control besides
        ' cboWindows must be a Button or CheckBox, or this never ends. One control is removed per
        ' pass and enumeration starts over, because removing during For Each breaks the
        ' enumerator.
        While Controls.Count > 1
            For Each CTrl In Controls
                CTrlName = CTrl.GetType.ToString.ToLower
                If CTrlName = "system.windows.forms.button" Or _
                    CTrlName = "system.windows.forms.checkbox" Then
                    Dim TextIsEmpty = CTrl.Text = ""
                    Me.Controls.Remove(CTrl)
                    ' The Caps check box is removed but not disposed, because SetLayout adds the
                    ' same CapsLock instance back.
                    If CTrl.Text = "Caps" Then Exit For
                    CTrl.dispose()

                    GoTo Cont1
                End If
            Next
Cont1:
            Controls = Me.Controls
        End While

        Me.Visible = VisibleSaved
    End Sub

    Private Sub cboWindows_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWindows.DropDown
        Dim P As Process

        Windows.Clear()
        cboWindows.Items.Clear()

        For Each P In Process.GetProcesses()
            ' Handles and titles are added in the same order, so SelectedIndex also indexes
            ' Windows.
            If IsActiveWindow(P.MainWindowHandle) And Not P.MainWindowTitle = "" Then
                Windows.Add(P.MainWindowHandle)
                cboWindows.Items.Add(P.MainWindowTitle)
            End If
        Next
    End Sub

    Private Sub cboWindows_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboWindows.SelectedIndexChanged
        If Not cboWindows.SelectedItem = Nothing Then
            Window = Windows(cboWindows.SelectedIndex)
        End If
    End Sub

    Private Sub SetXXWindow()
        Dim _Processes As System.Diagnostics.Process()
        _Processes = System.Diagnostics.Process.GetProcesses()
        Dim XXStr As String
        For Each _Process In _Processes
            XXStr = _Process.ToString.Substring(_Process.ToString.IndexOf("("))
            ' Process.ToString has the form "System.Diagnostics.Process (name)". The parenthesized
            ' part is matched against the fixed name. With no match, Window becomes zero and
            ' Key_Click sends nothing.
            If "(xxhighend)".Contains(XXStr.ToString.ToLower) Then
                Window = _Process.MainWindowHandle
                Exit Sub
            End If
        Next
        Window = New IntPtr(0)

    End Sub

    Private Sub frmMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Me.TopMost = True
        MouseAtRight = False
        MouseAtEdge = False

        FormLeftPrev = e.X - Me.Left
        FormTopPrev = e.Y - Me.Top
        FormRightPrev = e.X - Me.Right

        ' Presses within 30*CtrlFactor px of either side start a resize. Presses anywhere else
        ' move the form.
        If MousePosition.X < (Me.Left + (30 * CtrlFactor)) Or _
           MousePosition.X > (Me.Right - (30 * CtrlFactor)) Then
            MouseAtEdge = True
            MouseAtPos = MousePosition.X - Me.Left
            If MousePosition.X > (Me.Right - (30 * CtrlFactor)) Then
                MouseAtRight = True
            End If
        Else
            Exit Sub
        End If
    End Sub

    Private Sub frmMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Me.TopMost = False
        ' The form has not moved horizontally. The one-pixel nudge and Refresh force a repaint.
        If e.X - Me.Left = FormLeftPrev Then
            ' Gimme some nudge
            Me.Left = Me.Left - 1
            Me.Left = Me.Left + 1
            Me.Refresh()
            Exit Sub

        ElseIf e.X - Me.Right = FormRightPrev Then
            Exit Sub
        Else
            If MouseAtEdge Then
                Dim AdjustmentPerCent As Decimal
                Dim LeftDiff As Integer = 0
                Dim MouseX As Integer
                Dim FormWidth As Integer

                If MouseAtRight = False Then
                    MouseX = e.X
                    ' On the left edge LeftDiff is -e.X. With Width 384 and release at 48: 48 px /
                    ' 336 x 2 = a 0.286 smaller factor. Release at -48: 48 px / 432 x 4 = 0.444
                    ' larger. Growth is weighted twice as much as shrinking.
                    FormWidth = Me.Width - MouseX
                    LeftDiff = FormWidth - Me.Width
                    If LeftDiff < 0 Then
                        AdjustmentPerCent = (LeftDiff / FormWidth * 2)
                    Else
                        AdjustmentPerCent = (LeftDiff / FormWidth * 4)
                    End If
                Else
                    ' On the right edge LeftDiff is the overshoot past Width, divided by Right +
                    ' overshoot. Growth again gets twice the weight (6 against 3).
                    MouseX = e.X - MyBase.Width
                    FormWidth = MyBase.Right + MouseX
                    LeftDiff = FormWidth - MyBase.Right
                    If LeftDiff < 0 Then
                        AdjustmentPerCent = (LeftDiff / FormWidth * 3)
                    Else
                        AdjustmentPerCent = (LeftDiff / FormWidth * 6)
                    End If
                End If

                If MouseAtRight = False Then
                    ' A factor below 0.5 is rejected and nothing changes. On the left edge, a
                    ' release past the right side (negative FormWidth) is rejected too.
                    If (CtrlFactor + AdjustmentPerCent) < 0.5 Or MouseX > MyBase.Width Then
                        MessageBox.Show("Too small", "Check Size", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    Else
                        GoTo SizeOK
                    End If
                Else
                    If (CtrlFactor + AdjustmentPerCent) < 0.5 Then
                        MessageBox.Show("Too small", "Check Size", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    Else
                        GoTo SizeOK
                    End If
                End If
SizeOK:
                Me.Visible = False
                Me.Scale(1 / CtrlFactor)

                ' FormLeftPrev goes through 1:1 so it is rescaled by the new factor, not stacked
                ' on the old one.
                FormLeftPrev = CType(FormLeftPrev * (1 / CtrlFactor), Integer)
                CtrlFactor = (CtrlFactor + AdjustmentPerCent)  ' Set new factor
                FormLeftPrev = CType(FormLeftPrev * CtrlFactor, Integer)
                Me.Scale(CtrlFactor)
                If MouseAtRight = False Then
                    Me.Left = MousePosition.X
                Else
                    Me.Left = MousePosition.X - Me.Width
                End If
                ' Buttons are rebuilt so their fonts follow the new CtrlFactor.
                RemoveAllButtons(Me.Controls)
                'Change to display Layout saved
                SetLayout(Val(Me.Tag))
                Me.Visible = True
            Else
                Me.Left = e.X - FormLeftPrev
                Me.Top = e.Y - FormTopPrev
            End If
        End If
        PositionCursor()
    End Sub


    ''' <summary>
    ''' Press-and-hold: release within 333 ms sends Alt-D. A longer hold lets the one-shot timer end
    ''' the named engine process.
    ''' </summary>
    Private Sub AltD_MouseDown(ByVal Sender As Button, ByVal e As System.EventArgs) Handles AltD.MouseDown
        TimeDown = DateTime.Now
        AltDOK = False
        If MDTimer Is Nothing Then
            MDTimer = New System.Timers.Timer
            AddHandler MDTimer.Elapsed, AddressOf MouseDownTimerMethod
        End If
        MDTimer.Interval = 333
        MDButton = AltD
        MDTimer.AutoReset = False
        MDTimer.Start()
    End Sub

    Private Sub AltD_MouseUp(ByVal Sender As Button, ByVal e As System.EventArgs) Handles AltD.MouseUp
        Dim TS As TimeSpan = Date.Now.Subtract(TimeDown)
        ' Days are left out. A 0.25 s press gives 250 ms, which counts as a short press.
        Dim Ms As Integer = TS.Hours * 3600000 + TS.Minutes * 60000 + TS.Seconds * 1000 + TS.Milliseconds
        If Ms < 333 Then
            MDTimer.Stop()
            AltDOK = True
            Key_Click(Sender, e, "Alt-D")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs on a thread-pool thread (System.Timers.Timer with no SynchronizingObject), so it
    ''' touches only processes, not controls.
    ''' </summary>
    Private Sub MouseDownTimerMethod()
        ' Handle expiry on MDTimer
        MDTimer.Enabled = False
        Processes = System.Diagnostics.Process.GetProcesses()
        For Each XXEng In Processes
            Dim Threads = XXEng.Threads
            If XXEng.ToString = "System.Diagnostics.Process (XXEngine3)" Then
                XXEng.Kill()
                Exit Sub
            End If
        Next
    End Sub

    Private Sub Key_Click(ByVal Sender As Button, ByVal e As EventArgs, Optional ByVal SoftKey As String = "")
        ' Avoid double clicking of "Alt-D" button
        If Sender.Tag = "Alt-D" And SoftKey = "" Then Exit Sub
        If Sender.Tag = "Alt-D" And AltDOK = False Then Exit Sub
        Try
            Dim i As Integer = 0
            ' Re-entry guard: waits up to 21 rounds of 50 ms (about 1 s), then flashes the key red
            ' for 150 ms and goes on anyway.
            While KeyActive = True
                i = i + 1
                If i > 20 Then
                    Sender.BackColor = System.Drawing.Color.Red
                    System.Threading.Thread.Sleep(150)
                    Sender.BackColor = System.Drawing.Color.Black
                    Exit While
                End If
                System.Threading.Thread.Sleep(50)
            End While

            KeyActive = True
            Key = Sender.Tag
            Me.Cursor = Cursors.Default

            ' The old height is kept so each layout switch moves Top by the height change and the
            ' bottom edge stays put. Going from 144 to 45 at factor 1 moves Top down by 99.
            Dim Top As Integer = Me.Height

            If Key = "«" Then
                SetLayout(2)
                Me.Top = Me.Top - Me.Height + Top
                PositionCursor(True)
                KeyActive = False
                Exit Sub
            End If
            ' Big 2nd Level Down-
            If Key = "»»" Then
                SetLayout(1)
                Me.Top = Me.Top - Me.Height + Top
                ' Growing to the full layout could push the form above the screen, so Top is held
                ' at 20 or more.
                If Me.Top < 20 Then Me.Top = 20
                PositionCursor(True)
                KeyActive = False
                Exit Sub
            End If
            If Key = "»" Then
                SetLayout(3)
                Me.Top = Me.Top - Me.Height + Top
                KeyActive = False
                PositionCursor(True)
                Exit Sub
            End If
            If Key = "^" Then
                SetLayout(4)
                Me.Top = Me.Top - Me.Height + Top
                PositionCursor(True)
                KeyActive = False
                Exit Sub
            End If
            ' Cmd-1/Cmd-2 rewrite the shared label arrays in place. The other command set stays
            ' until toggled back, across layout switches, and is not saved. Only layouts 3 and 4
            ' act on it.
            If (Key & "    ").Substring(0, 4) = "Cmd-" Then
                ' Tag is an Object, so comparing it with 4 converts "4" to a number.
                If Me.Tag = 4 Then
                    If Key = "Cmd-1" Then

                        RowFour04(0) = "Cmd-2"
                        RowOne04(1) = "Alt-XL" ' F5
                        RowTwo04(3) = "Ctl-" & vbCr & "Alt-S"  'Conflicts with Ctrl-s
                        RowThree04(0) = "Ctl-" & vbCr & "Alt-R"
                        RowThree04(2) = "Ctl-" & vbCr & "Alt-H" ' Home
                        RowThree04(3) = "Ctl-" & vbCr & "Alt-Z"
                        RowFour04(2) = "Alt-NP"

                        SetLayout(4)

                    ElseIf Key = "Cmd-2" Then
                        RowFour04(0) = "Cmd-1"
                        RowOne04(1) = "Alt-XP" ' F4
                        RowTwo04(3) = "Alt-S"
                        RowThree04(0) = "Alt-K"
                        RowThree04(1) = "Alt-W"
                        RowThree04(2) = "Alt-H" ' Page Up
                        RowThree04(3) = "Alt-Z"
                        RowFour04(2) = "Alt-L"

                        SetLayout(4)
                    End If

                    PositionCursor(True)
                    KeyActive = False
                    Exit Sub
                ElseIf Me.Tag = 3 Then

                    If Key = "Cmd-1" Then
                        RowOne03(1) = "Cmd-2"
                        RowOne03(2) = "Alt-XL" ' F5
                        RowOne03(11) = "Alt-W"
                        RowOne03(13) = "Alt-NP"

                        SetLayout(3)

                    ElseIf Key = "Cmd-2" Then
                        RowOne03(1) = "Cmd-1"
                        RowOne03(2) = "Alt-XP" ' F4
                        RowOne03(11) = "Alt-Z"
                        RowOne03(13) = "Alt-N"

                        SetLayout(3)
                    End If
                    PositionCursor(True)
                    KeyActive = False
                    Exit Sub
                End If
            End If
            If Key = "[X]" Then
                If MessageBox.Show("Exit On Screen Keyboard ", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Me.Visible = False
                    Me.Top = Me.Top - Me.Height + Top
                    Me.Close()
                End If
                KeyActive = False
                Key = "}"
                Exit Sub
            End If

            'Modify next 3 keys for Alt 
            If Me.Tag = "2" Or Me.Tag = "3" Or Me.Tag = "4" Then
                If Key = "Alt-XP" Then
                    Special = "%"
                    Key = "x"
                End If
                If Key = "Alt-XL" Then
                    Special = "%"
                    Key = "+"
                End If
                If Key = "Alt-NP" Then
                    Special = "%"
                    Key = "^"
                End If

            End If
            If (Me.Tag = 3 Or Me.Tag = 4) Then
                ' This must come after the Alt-XP/XL/NP mapping above. Otherwise "Alt-XL" would
                ' become "x" instead of "+". "Alt-K" becomes Alt with "k".
                If (Key & Space(4)).Substring(0, 4) = "Alt-" Then
                    Special = "%"
                    Key = Key.Substring(4, 1).ToLower
                End If
                ' Two-line labels such as "Ctl-" & vbCr & "Alt-Z" send Ctrl+Alt with the last
                ' letter mapped: Z to "[", H to "]", R to ">".
                If (Key & Space(4)).Substring(0, 4) = "Ctl-" And Key.Contains("Alt-") Then
                    Special = "^%"
                    Key = Key.Substring(Key.Length - 1, 1)
                    If Key = "X" Then Key = "*"
                    If Key = "Z" Then Key = "["
                    If Key = "H" Then Key = "]"
                    If Key = "S" Then
                        MsgBox("Not yet implemented")
                        Special = ""
                        KeyActive = False
                        Exit Sub
                    End If
                    If Key = "R" Then Key = ">"
                End If
            End If
            If Key = "{SPACE}" Then Key = " "
            If Special = "%" Then
                PositionCursor(True)
            Else
                PositionCursor(False)
            End If

            ' Some Processes must be checked
            If Special = "%" Or Special = "^%" Then
                Dim XXEngineActive As Boolean = False
                ' Only "n" is refused while the player process is running. Every other command
                ' skips this scan.
                If Key = "n" Then
                    Processes = System.Diagnostics.Process.GetProcesses()
                    For Each XXEngine In Processes
                        Dim Threads = XXEngine.Threads
                        If XXEngine.ToString = "System.Diagnostics.Process (XXHighEnd)" Then
                            XXEngineActive = True
                            Exit For
                        End If
                    Next
                End If
                ' Proceed if XXHighEnd is NOT engaged
                If XXEngineActive = False Then
                    ' (Re-)Start XXHighEnd
                    Try
                        ' The machine-wide environment is read from the registry because this
                        ' process's own environment is fixed at start. If a subkey is missing,
                        ' OpenSubKey returns Nothing, the chain throws, and the process variable
                        ' is used instead.
                        XXStartupDir = My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM").OpenSubKey("CurrentControlSet").OpenSubKey("Control").OpenSubKey("Session Manager").OpenSubKey("Environment").GetValue("XXStartUpDir")
                    Catch
                        XXStartupDir = Environment.GetEnvironmentVariable("XXStartUpDir")
                    End Try
                    Dim XXHighEnd As Process = New Process
                    XXHighEnd.StartInfo.WorkingDirectory = XXStartupDir & "\"
                    ' "*" first runs the remote helper with "s", then restores "*" for the second
                    ' launch below.
                    If Key = "*" Then
                        Key = "s"
                        XXHighEnd.StartInfo.FileName = XXStartupDir & "\XXHERemote.exe"
                        XXHighEnd.StartInfo.Arguments = "s"
                        XXHighEnd.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
                        XXHighEnd.Start()
                        Key = "*"
                    End If
                    ' With VolUpDownFast, "u" and "d" also pick the remote helper; "s", "e", "n",
                    ' "p" and "l" pick it in either case, and every other key starts the main
                    ' program.
                    If (VolUpDownFast And (Key = "u" Or Key = "d" Or Key = "s" Or Key = "e" Or Key = "n" Or Key = "p" Or Key = "l")) _
                        Or (Not VolUpDownFast And (Key = "s" Or Key = "e" Or Key = "n" Or Key = "p" Or Key = "l")) Then
                        XXHighEnd.StartInfo.FileName = XXStartupDir & "\XXHERemote.exe"
                    Else
                        XXHighEnd.StartInfo.FileName = XXStartupDir & "\XXHighEnd.exe"
                    End If
                    ' "x" starts the program with no arguments.
                    XXHighEnd.StartInfo.Arguments = IIf(Not Key = "x", Key, "")
                    XXHighEnd.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
                    XXHighEnd.Start()

                    ' The UI thread blocks until the launched program exits. "x", "*" and "+" get
                    ' a fixed 500 ms instead.
                    If Not Key = "x" And Not Key = "*" And Not Key = "+" Then
                        XXHighEnd.WaitForExit()
                    Else
                        System.Threading.Thread.Sleep(500)
                    End If
                    XXHighEnd.Dispose()
                    SetXXWindow()
                    TreatSpecial()
                    KeyActive = False
                    Exit Sub
                Else
                    MessageBox.Show("Command not accepted because XXHighEnd is active", "Check Command", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    TreatSpecial()
                    KeyActive = False
                    Exit Sub
                End If
            End If

            ' Pass character to pre-existing Window
            SetXXWindow()
            If Not Window = Nothing Then
                SetForegroundWindow(Window)
                SendKeys.SendWait(Special & IIf(CapsLock.Checked = True And Special <> "^", UCase(Key), Key))
                SetForegroundWindow(Window)
            End If
            TreatSpecial()
            PrevKey = Key
            KeyActive = False

        Catch
            MsgBox(Err.Description)
            KeyActive = False
        End Try
    End Sub

    ''' <summary>
    ''' Direct moves the pointer off-screen at once. Otherwise each call restarts a one-shot 4 s
    ''' timer, so the pointer moves only after 4 s with no key.
    ''' </summary>
    Private Sub PositionCursor(Optional ByVal Direct As Boolean = False)
        If Direct Then
            Me.Cursor = New Cursor(Cursor.Current.Handle)
            Cursor.Position = New Point(-10, -10)
            Exit Sub
        End If
        ' Remove cursor if not being used
        If IsNothing(KBTimer) Then
            KBTimer = New System.Timers.Timer()
            KBTimer.SynchronizingObject = Me
            KBTimer.Interval = 4 * 1000
            AddHandler KBTimer.Elapsed, AddressOf PositionCursorNow
        End If
        KBTimer.AutoReset = False
        KBTimer.Stop()
        KBTimer.Enabled = False
        KBTimer.Interval = 4 * 1000
        KBTimer.Enabled = True
        KBTimer.Start()
    End Sub

    ''' <summary>
    ''' Runs on the form's thread when KBTimer elapses.
    ''' </summary>
    Private Sub PositionCursorNow()
        KBTimer.Enabled = False
        Me.Cursor = New Cursor(Cursor.Current.Handle)
        Cursor.Position = New Point(10, 10)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Modifiers last for one key. Shift also restores lower-case layout 1. The buttons exist only
    ''' in layout 1, so they may be Nothing.
    ''' </summary>
    Private Sub TreatSpecial()
        If Special = "+" Then
            Special = ""
            ResetButtonsToNormal()
            If Not IsNothing(ButtonShift) Then ButtonShift.BackColor = System.Drawing.Color.Black
        ElseIf Special = "%" Then
            Special = ""
            If Not IsNothing(ButtonAlt) Then ButtonAlt.BackColor = System.Drawing.Color.Black
        ElseIf Special = "^" Then
            Special = ""
            If Not IsNothing(ButtonCtrl) Then ButtonCtrl.BackColor = System.Drawing.Color.Black
        ElseIf Special = "^%" Then
            Special = ""
        End If
    End Sub

    Public Sub AddLog(ByVal LogFileName As String, ByVal LogAppend As Boolean, ByVal LogText As String, _
    Optional ByVal EnForce As Boolean = False, Optional ByVal NoDateTime As Boolean = False)

        ' Write a line to the given log file, retrying when the file is busy
        Dim i As Integer = 0

        ' Up to 17 attempts with no pause, then the line is dropped silently. ASCII turns
        ' non-ASCII characters into "?".
        While 1
            Try
                My.Computer.FileSystem.WriteAllText(LogFileName, _
                    IIf(NoDateTime, "", My.Computer.Clock.LocalTime.TimeOfDay.ToString.PadRight(16, "0"c) & " : ") & _
                    LogText & vbCr & vbLf, LogAppend, System.Text.Encoding.ASCII)
            Catch
                If i > 15 Then
                    Exit While
                End If
                i = i + 1
                Continue While
            End Try
            Exit While
        End While
    End Sub

    ''' <summary>
    ''' All marks are drawn from sender.Width, so they stay in the top-right corner after scaling.
    ''' </summary>
    Private Sub AltD_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles AltD.Paint

        Dim Cross_Orange As New System.Drawing.Drawing2D.GraphicsPath()

        For i As Integer = 2 To 19
            Cross_Orange.AddLine(New System.Drawing.Point(sender.Width - 2, i), New System.Drawing.Point(sender.Width - i - 1, 1))
        Next

        Dim OrangeLine As System.Drawing.Pen
        Dim OrangeColor As System.Drawing.Color = System.Drawing.Color.Orange
        OrangeLine = New System.Drawing.Pen(OrangeColor, 1)
        e.Graphics.DrawPath(OrangeLine, Cross_Orange)


        Dim Cross_White As New System.Drawing.Drawing2D.GraphicsPath()  ' Square's around "A" and "D"
        Cross_White.AddClosedCurve(New System.Drawing.Point() {New Point(sender.width - 6, 1), New Point(sender.width - 8, 1), New Point(sender.width - 8, 7), New Point(sender.width - 3, 7), New Point(sender.width - 6, 1)}, 0.5)
        Cross_White.AddClosedCurve(New System.Drawing.Point() {New Point(sender.width - 10, 1), New Point(sender.width - 8, 1), New Point(sender.width - 8, 7), New Point(sender.width - 13, 7), New Point(sender.width - 10, 1)}, 0.5)

        Dim WhiteLine As System.Drawing.Pen
        Dim WhiteColor As System.Drawing.Color = System.Drawing.Color.White
        WhiteLine = New System.Drawing.Pen(WhiteColor, 1)
        e.Graphics.DrawPath(WhiteLine, Cross_White)


        Dim Cross_Red As New System.Drawing.Drawing2D.GraphicsPath()
        Cross_Red.AddLine(New Point(sender.Width - 7, 2), New Point(sender.Width - 7, 7))
        Cross_Red.AddLine(New Point(sender.Width - 6, 2), New Point(sender.Width - 6, 7))
        Cross_Red.AddLine(New Point(sender.Width - 6, 3), New Point(sender.Width - 5, 7))
        Cross_Red.AddLine(New Point(sender.Width - 5, 4), New Point(sender.Width - 4, 7))


        Dim RedLine As System.Drawing.Pen
        Dim RedColor As System.Drawing.Color = System.Drawing.Color.Red
        RedLine = New System.Drawing.Pen(RedColor, 1)
        e.Graphics.DrawPath(RedLine, Cross_Red)

        OrangeLine.Dispose()
        WhiteLine.Dispose()
        RedLine.Dispose()
        Cross_Orange.Dispose()
        Cross_White.Dispose()
        Cross_Red.Dispose()

    End Sub

End Class
