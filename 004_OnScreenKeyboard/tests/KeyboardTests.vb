''' <summary>
''' One test per job of the keyboard, then the rules they rest on. Each starts frmMain as
''' My.Application does and uses it through its keys, under Xvfb.
''' </summary>
Public Class KeyboardTests

    <Fact>
    Public Sub Start_opens_the_saved_layout_at_the_saved_place()
        Dim f As frmMain = Start(3, New Point(10, 300))
        Assert.Equal("3", f.Tag)
        Assert.Equal(New Rectangle(10, 300, 407, 45), f.Bounds)
        f.Close()
        ' (0, 1) is no saved place: the keyboard sits below the middle of the screen.
        f = Start(2, New Point(0, 1))
        Assert.Equal(New Point(0, Screen.PrimaryScreen.Bounds.Height \ 2 + 45), f.Location)
        f.Close()
    End Sub

    <Fact>
    Public Sub Layout_keys_switch_layouts_keeping_the_bottom_edge_and_X_closes()
        Dim f As frmMain = Start(2, New Point(10, 600))
        For Each k In {"»", "^", "«", "»»"}
            Click(f, k)
            Assert.Equal(645, f.Bottom)
        Next
        Assert.Equal("1", f.Tag)
        Reply = DialogResult.Yes
        Click(f, "[X]")
        Assert.Equal({"Exit On Screen Keyboard "}, Messages)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Command_keys_start_the_programs_and_Cmd_keys_swap_the_command_sets()
        Dim f As frmMain = Start(3, New Point(10, 600))
        Click(f, "Alt-L", "Alt-XP", "Cmd-1", "Alt-XL", "Alt-NP", "Cmd-2", "Alt-N")
        Assert.Equal({"XXHERemote l", "XXHighEnd ", "XXHighEnd +", "XXHighEnd ^", "XXHERemote n"}, Calls())
        f.Close()
    End Sub

    <Fact>
    Public Sub Full_keyboard_modifiers_toggle_and_a_plain_key_finds_no_player_window()
        Dim f As frmMain = Start(1, New Point(10, 600))
        Click(f, "Shift")
        Assert.Equal(Color.BlueViolet, Key(f, "Shift").BackColor)
        Assert.NotNull(Key(f, "!"))
        Click(f, "!")
        Assert.NotNull(Key(f, "1"))
        Click(f, "Ctrl", "Alt")
        Assert.Equal(Color.BlueViolet, Key(f, "Alt").BackColor)
        Assert.Equal(Color.Black, Key(f, "Ctrl").BackColor)
        Click(f, "Alt")
        Assert.Equal("", Field(f, "Special"))
        Assert.Equal(Color.Black, Key(f, "Alt").BackColor)
        Dim caps As CheckBox = Field(f, "_CapsLock")
        caps.Checked = True
        Assert.Equal(Color.BlueViolet, caps.BackColor)
        Click(f, "Q")
        Assert.Empty(Calls())
        Assert.Empty(Messages)
        f.Close()
    End Sub

    <Fact>
    Public Sub Dragging_moves_and_resizes_and_closing_saves_what_the_next_start_opens()
        Dim f As frmMain = Start(2, New Point(100, 500))
        Cursor.Position = New Point(150, 510)
        Mouse(f, True, 50, 10)
        Mouse(f, False, 90, -10)
        Assert.Equal(New Point(140, 480), f.Location)
        Cursor.Position = New Point(f.Right - 5, 490)
        Mouse(f, True, f.Width - 5, 10)
        Cursor.Position = New Point(f.Right + 45, 490)
        Mouse(f, False, f.Width + 45, 10)
        Dim factor As Decimal = Field(f, "CtrlFactor")
        Assert.Equal(1D + 45D / (247 + 45) * 6, factor, 3)
        Dim bounds As Rectangle = f.Bounds
        f.Close()
        f = Open()
        Assert.Equal("2", f.Tag)
        Assert.Equal(factor, Field(f, "CtrlFactor"))
        Assert.Equal(bounds, f.Bounds)
        f.Close()
    End Sub

    <Fact>
    Public Sub Alt_D_short_press_sends_it_and_long_press_ends_XXEngine3()
        Dim engine As Process = Running("XXEngine3")
        Dim f As frmMain = Start(4, New Point(10, 600))
        Dim altD As ButtonBase = Key(f, "Alt-D")
        Click(f, "Alt-D")
        Mouse(altD, True, 5, 5)
        Mouse(altD, False, 5, 5)
        Assert.Equal({"XXHighEnd d"}, Calls())
        Mouse(altD, True, 5, 5)
        Threading.Thread.Sleep(600)
        Mouse(altD, False, 5, 5)
        Assert.True(engine.WaitForExit(2000))
        Assert.Empty(Calls())
        f.Close()
    End Sub

    <Fact>
    Public Sub Each_layout_opens_at_its_size_with_every_key_inside()
        For Each l In {New Rectangle(1, 0, 384, 144), New Rectangle(2, 0, 107, 45), New Rectangle(3, 0, 407, 45), New Rectangle(4, 0, 107, 120), New Rectangle(5, 0, 32, 95)}
            Dim f As frmMain = Start(l.X, New Point(10, 600))
            Assert.Equal(l.Size, f.Size)
            Assert.All(f.Controls.OfType(Of ButtonBase), Sub(b) Assert.True(New Rectangle(Point.Empty, f.Size).Contains(b.Bounds), b.Text))
            f.Close()
        Next
    End Sub

    <Fact>
    Public Sub With_XXHighEnd_running_Alt_N_is_refused_and_a_plain_key_needs_its_main_window()
        Dim player As Process = Running("XXHighEnd")
        Dim f As frmMain = Start(3, New Point(10, 600))
        Click(f, "Alt-N")
        Click(f, "»»")
        Click(f, "Q")
        player.Kill()
        player.WaitForExit()
        Assert.Empty(Calls())
        ' The player here has no window, so the key is not sent to user32.
        Assert.Equal({"Command not accepted because XXHighEnd is active"}, Messages)
        f.Close()
    End Sub

    <Fact>
    Public Sub Each_command_key_sends_its_letter_to_the_program_Key_Click_chooses()
        Dim f As frmMain = Start(4, New Point(10, 600))
        Click(f, "Alt-XP", "Alt-U", "Alt-C", "Alt-P", "Alt-E", "Alt-N", "Alt-S", "Alt-K", "Alt-W", "Alt-H", "Alt-Z", "Alt-L")
        Assert.Equal({"XXHighEnd ", "XXHighEnd u", "XXHighEnd c", "XXHERemote p", "XXHERemote e", "XXHERemote n", "XXHERemote s",
                      "XXHighEnd k", "XXHighEnd w", "XXHighEnd h", "XXHighEnd z", "XXHERemote l"}, Calls())
        Click(f, "Cmd-1", "Alt-XL", "Ctl-" & vbCr & "Alt-S", "Ctl-" & vbCr & "Alt-R", "Ctl-" & vbCr & "Alt-H", "Ctl-" & vbCr & "Alt-Z", "Alt-NP", "Cmd-2")
        Click(f, "«", "Alt-XP", "»", "Ctl-" & vbCr & "Alt-X")
        Dim c As String() = Calls()
        Assert.Equal({"XXHighEnd +", "XXHighEnd >", "XXHighEnd ]", "XXHighEnd [", "XXHighEnd ^", "XXHighEnd "}, c.Take(6))
        ' Ctl-Alt-X starts both without waiting for the first, so they may end in either order.
        Assert.Equal({"XXHERemote s", "XXHighEnd *"}, c.Skip(6).OrderBy(Function(x) x))
        Assert.Equal({"Not yet implemented"}, Messages)
        ' The Ctrl-Alt prefix ends with its command: a plain key after it starts nothing.
        Click(f, "»»", "Q")
        Assert.Empty(Calls())
        f.Close()
    End Sub

    <Fact>
    Public Sub Closing_saves_only_bounds_within_the_limits_scaled_by_the_factor()
        Dim f As frmMain = Start(3, New Point(10, 600), 2D)
        f.Left = -101
        f.Close()
        f = Open()
        Assert.Equal(New Point(10, 600), f.Location)
        f.Left = -90
        f.Close()
        f = Open()
        Assert.Equal(New Point(-90, 600), f.Location)
        f.Close()
    End Sub

End Class
