Imports System.Reflection
Imports System.Threading

' Drives Form1's own menu items and buttons as the tray menu does, and TCPSrv through a real TCP
' client on 127.0.0.1.
Public Class ListenerTests

    Private Shared ReadOnly TestDir As String = Path.GetDirectoryName(New Uri(GetType(ListenerTests).Assembly.CodeBase).LocalPath)

    Private Shared Function Member(ByVal f As Form1, ByVal name As String) As Object
        Return GetType(Form1).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f, Nothing)
    End Function

    Private Shared Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
    End Function

    ' Sends the lines on one connection (retrying until the listener is up) and returns the answers
    Private Shared Function Send(ByVal port As Integer, ByVal ParamArray lines() As String) As String()
        Dim client As TcpClient = Nothing
        For i As Integer = 1 To 50
            Try
                client = New TcpClient("127.0.0.1", port)
                Exit For
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next
        Using client
            client.ReceiveTimeout = 10000
            Dim reader As New StreamReader(client.GetStream())
            Dim writer As New StreamWriter(client.GetStream())
            Dim answers As New List(Of String)
            For Each line As String In lines
                writer.WriteLine(line)
                writer.Flush()
                answers.Add(reader.ReadLine())
            Next
            Return answers.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub StartHidesWindowAndShowsTrayIcon()
        Using f As New Form1
            f.Show()
            Application.DoEvents()
            Assert.False(f.Visible)
            Dim icon As NotifyIcon = CType(Member(f, "notifyIcon1"), NotifyIcon)
            Assert.True(icon.Visible)
            Assert.NotNull(icon.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub ConfigureApplySavesForNextStart()
        Dim cfg As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".cfg")
        Using f As New Form1
            f.Show()
            Application.DoEvents()
            CType(Member(f, "menuItemConfig"), MenuItem).PerformClick()
            f.Controls("txtConfig").Text = cfg
            CType(f.Controls("PortSpinner"), NumericUpDown).Value = 4321
            Assert.True(f.Visible)
            CType(f.Controls("btnApply"), Button).PerformClick()
            Assert.Equal(-2000, f.Left)
            Assert.False(f.Visible)
        End Using
        Using f As New Form1
            Assert.Equal(cfg, f.Controls("txtConfig").Text)
            Assert.Equal(4321D, CType(f.Controls("PortSpinner"), NumericUpDown).Value)
            Assert.Equal(cfg, f.ConfigFile)
        End Using
    End Sub

    <Fact>
    Public Sub StartServesKnownAndUnknownCommands()
        Dim dir As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
        File.Copy(Path.Combine(TestDir, "XXHERemote.exe"), Path.Combine(dir, "XXHERemote.exe"))
        File.WriteAllText(Path.Combine(dir, "remote.cfg"), "# notes" & vbLf & "play=p" & vbLf)
        Environment.SetEnvironmentVariable("XXStartUpDir", dir)
        Dim port As Integer = FreePort()
        Using f As New Form1
            f.Controls("txtConfig").Text = Path.Combine(dir, "remote.cfg")
            CType(f.Controls("PortSpinner"), NumericUpDown).Value = port
            CType(Member(f, "menuItemStart"), MenuItem).PerformClick()
            Assert.Equal(New String() {"OK play", "Unknown command: stop"}, Send(port, "play", "stop"))
            Assert.Equal(New String() {"OK play"}, Send(port, "play"))
            f.ListenThread.Abort()
            Assert.True(f.ListenThread.Join(5000))
        End Using
        Assert.Equal(New String() {"p", "p"}, File.ReadAllLines(Path.Combine(dir, "XXHERemote.log")))
    End Sub

    <Fact>
    Public Sub MissingConfigOrHelperIsAnsweredAndListenerGoesOn()
        Dim cfg As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".cfg")
        Environment.SetEnvironmentVariable("XXStartUpDir", Path.GetTempPath())
        Dim port As Integer = FreePort()
        Dim listener As New Thread(AddressOf TCPSrv.Main)
        listener.Start(cfg & "|" & port)
        Assert.Equal(New String() {"Config file not found: " & cfg}, Send(port, "play"))
        File.WriteAllText(cfg, "play=p")
        Assert.StartsWith("Error: ", Send(port, "play")(0))
        Assert.Equal(New String() {"Unknown command: stop"}, Send(port, "stop"))
        listener.Abort()
    End Sub

    ' The Exit item ends its own process, so the test runs itself again in a child runner: there
    ' the listener is started and Exit clicked; here the child must end killed and the port be closed.
    <Fact>
    Public Sub ExitStopsListenerAndEndsProcess()
        Dim childPort As String = Environment.GetEnvironmentVariable("XXTCPSRV_EXIT_PORT")
        If childPort IsNot Nothing Then
            Dim f As New Form1
            CType(f.Controls("PortSpinner"), NumericUpDown).Value = CInt(childPort)
            CType(Member(f, "menuItemStart"), MenuItem).PerformClick()
            Send(CInt(childPort))
            CType(Member(f, "menuItemExit"), MenuItem).PerformClick()
            Return
        End If
        Dim port As Integer = FreePort()
        Dim psi As New ProcessStartInfo("mono", """" & Environment.GetCommandLineArgs()(0) & """ """ & Path.Combine(TestDir, "XXTCPSrv.Tests.dll") & """ -method " & GetType(ListenerTests).FullName & ".ExitStopsListenerAndEndsProcess")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.EnvironmentVariables("XXTCPSRV_EXIT_PORT") = port.ToString()
        Using child As Process = Process.Start(psi)
            Assert.True(child.WaitForExit(60000))
            Assert.NotEqual(0, child.ExitCode)
            Assert.NotEqual(1, child.ExitCode)
        End Using
        Assert.Throws(Of SocketException)(Sub() Call New TcpClient("127.0.0.1", port).Close())
    End Sub

End Class
