Partial Class frmMain

    ''' <summary>
    ''' Start-up: the fields that frmMain_Load, WndProc and Key_Click read, the close handler and
    ''' the key labels of layouts 1 to 5. A label is also the key's tag, so it is what Key_Click
    ''' receives; in layout 1 it goes to SendKeys, where + ^ % ~ ( ) [ ] { } are written in braces.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        frmSettings1 = New FormSettings
        CapsLock = New CheckBox
        Windows = New ArrayList
        maNoactivate = New IntPtr(MA_NOACTIVATE)
        ' The time's colons are removed by frmMain_Load.
        LogFileName = System.IO.Path.Combine(Application.StartupPath, "OnScreenKeyboard " & Now.ToString("yyyy-MM-dd HH:mm:ss") & ".log")
        AddHandler Me.FormClosing, AddressOf frmMain_FormClosing

        ' Layout 1: the full keyboard, the U rows while Shift is down. RowThree01(0) and (1) do
        ' not switch with Shift.
        RowOne01 = New String() {"`", "1", "2", "3", "4", "5", "6", "7", "8", "9", "0", "-", "="}
        RowOne01U = New String() {"{~}", "!", "@", "#", "$", "{%}", "{^}", "&", "*", "{(}", "{)}", "_", "{+}"}
        RowTwo01 = New String() {"q", "w", "e", "r", "t", "y", "u", "i", "o", "p", "{[}", "{]}", "\"}
        RowTwo01U = New String() {"q", "w", "e", "r", "t", "y", "u", "i", "o", "p", "{{}", "{}}", "|"}
        RowThree01 = New String() {"«", "a", "s", "d", "f", "g", "h", "j", "k", "l", ";", "'"}
        RowThree01U = New String() {"«", "a", "s", "d", "f", "g", "h", "j", "k", "l", ":", """"}
        RowFour01 = New String() {"z", "x", "c", "v", "b", "n", "m", ",", ".", "/", "[X]"}
        RowFour01U = New String() {"z", "x", "c", "v", "b", "n", "m", "<", ">", "?", "[X]"}

        ' Layout 2: one row, keys 3 and 4 narrow. Layout 5 is one column of the first key of
        ' RowOne02, RowTwo02 and RowThree02.
        RowOne02 = New String() {"[X]", "»»", "Alt-XP", "»", "^"}
        RowTwo02 = New String() {"»»"}
        RowThree02 = New String() {"«"}

        ' Layout 3: one row of commands, keys 15 and 16 narrow. Cmd-1 swaps keys 1, 2, 11 and 13.
        RowOne03 = New String() {"[X]", "Cmd-1", "Alt-XP", "Alt-D", "Alt-U", "Alt-C", "Alt-H", "Alt-P", "Alt-E", _
            "Alt-S", "Alt-L", "Alt-Z", "Ctl-" & vbCr & "Alt-X", "Alt-N", "»»", "«", "^"}

        ' Layout 4: four rows of four commands; RowFour04(3) and (4) are the narrow keys.
        RowOne04 = New String() {"Alt-D", "Alt-XP", "Alt-U", "Alt-C"}
        RowTwo04 = New String() {"Alt-P", "Alt-E", "Alt-N", "Alt-S"}
        RowThree04 = New String() {"Alt-K", "Alt-W", "Alt-H", "Alt-Z"}
        RowFour04 = New String() {"Cmd-1", "[X]", "Alt-L", "«", "»"}
    End Sub

End Class
