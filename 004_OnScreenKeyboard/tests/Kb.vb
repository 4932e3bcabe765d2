Imports System.Reflection

''' <summary>
''' Drives frmMain as a user does: starts it from saved settings, clicks its keys, answers its
''' message boxes (Reply) and records their texts (Messages). XXStartUpDir is a temporary folder
''' whose XXHERemote.exe and XXHighEnd.exe are shell scripts appending "name args" to calls.log.
''' </summary>
Module Kb
    Public ReadOnly Dir As String = MakeDir()
    Public Reply As DialogResult = DialogResult.No
    Public ReadOnly Messages As New List(Of String)
    Private WithEvents Answerer As Timer
    Private ReadOnly Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    Private Function MakeDir() As String
        Dim d As String = Path.Combine(Path.GetTempPath(), "osk-tests")
        Directory.CreateDirectory(d)
        For Each name In {"XXHERemote", "XXHighEnd"}
            File.WriteAllText(Path.Combine(d, name & ".exe"), "#!/bin/sh" & vbLf & "echo """ & name & " $*"" >> """ & d & "/calls.log""" & vbLf)
        Next
        Run("chmod", "+x '" & d & "/XXHERemote.exe' '" & d & "/XXHighEnd.exe'")
        ' frmMain starts them in the folder XXStartUpDir & "\": under Mono that name must exist too.
        Run("ln", "-sfn '" & d & "' '" & d & "\'")
        Environment.SetEnvironmentVariable("XXStartUpDir", d)
        Return d
    End Function

    Public Function Run(ByVal file As String, ByVal args As String, Optional ByVal wait As Boolean = True) As Process
        Dim p As Process = Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False})
        If wait Then p.WaitForExit()
        Return p
    End Function

    ''' <summary>Saves place, factor and layout as a closed keyboard would, then starts one.</summary>
    Public Function Start(ByVal layout As Integer, ByVal place As Point, Optional ByVal factor As Decimal = 1D) As frmMain
        Dim s As Object = Activator.CreateInstance(GetType(frmMain).Assembly.GetType("OnScreenKeyboard.FormSettings"))
        s.FormLocation = place
        s.CtrlFactor = factor
        s.LayoutNumber = layout
        s.Save()
        Return Open()
    End Function

    ''' <summary>Starts the keyboard with the settings as they are.</summary>
    Public Function Open() As frmMain
        Calls()
        Messages.Clear()
        Reply = DialogResult.No
        Answerer = New Timer With {.Interval = 100, .Enabled = True}
        Dim f As New frmMain
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Sub Answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answerer.Tick
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) Not TypeOf x Is frmMain).ToArray
            Dim text As FieldInfo = box.GetType.GetField("msgbox_text", Hidden)
            Messages.Add(If(text Is Nothing, box.Text, CStr(text.GetValue(box))))
            box.DialogResult = Reply
        Next
    End Sub

    Public Function Key(ByVal f As frmMain, ByVal label As String) As ButtonBase
        Return f.Controls.OfType(Of ButtonBase).FirstOrDefault(Function(b) b.Text = label)
    End Function

    Public Sub Click(ByVal f As frmMain, ParamArray ByVal labels As String())
        For Each label In labels
            DirectCast(Key(f, label), Button).PerformClick()
            Application.DoEvents()
        Next
    End Sub

    Public Function Field(ByVal f As frmMain, ByVal name As String) As Object
        Return GetType(frmMain).GetField(name, Hidden).GetValue(f)
    End Function

    ''' <summary>Raises MouseDown or MouseUp on a control as a press of the left button at (x, y).</summary>
    Public Sub Mouse(ByVal c As Control, ByVal down As Boolean, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod(If(down, "OnMouseDown", "OnMouseUp"), Hidden).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
        Application.DoEvents()
    End Sub

    ''' <summary>The programs started since the last call, one "name args" line each.</summary>
    Public Function Calls() As String()
        Dim log As String = Path.Combine(Dir, "calls.log")
        If Not File.Exists(log) Then Return {}
        Dim lines As String() = File.ReadAllLines(log)
        File.Delete(log)
        Return lines
    End Function

    ''' <summary>A running process with the given name (a copy of sleep).</summary>
    Public Function Running(ByVal name As String) As Process
        Dim exe As String = Path.Combine(Dir, name)
        If Not File.Exists(exe) Then File.Copy("/bin/sleep", exe) : Run("chmod", "+x '" & exe & "'")
        Return Run(exe, "60", False)
    End Function
End Module
