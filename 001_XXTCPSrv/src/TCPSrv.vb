Imports System.IO
Imports System.Net
Imports System.Net.Sockets

' TCPSrv is the listener that the Start menu item runs on its own thread. It serves WiFi remote
' clients on the chosen port of this machine's addresses, one client at a time, and answers every
' line a client sends. The remote config file holds one "command=letter" line per command (lines
' starting with # are notes); a known command starts XXHERemote.exe from the XXStartUpDir folder
' with its letter. The config file is read anew for each client.
Public Class TCPSrv

    ' param is "ConfigFile|port"
    Public Shared Sub Main(ByVal param As Object)
        Dim parts() As String = CStr(param).Split("|"c)
        Dim listener As TcpListener
        Try
            listener = New TcpListener(IPAddress.Any, CInt(parts(1)))
            listener.Start()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TCP Listener")
            Exit Sub
        End Try
        Try
            While True
                Using client As TcpClient = listener.AcceptTcpClient()
                    Try
                        Serve(client, parts(0))
                    Catch ex As IOException
                        ' The client went away
                    End Try
                End Using
            End While
        Finally
            listener.Stop()
        End Try
    End Sub

    ' Answers each line the client sends until it closes the connection
    Private Shared Sub Serve(ByVal client As TcpClient, ByVal ConfigFile As String)
        Dim reader As New StreamReader(client.GetStream())
        Dim writer As New StreamWriter(client.GetStream())
        writer.AutoFlush = True
        If Not File.Exists(ConfigFile) Then
            writer.WriteLine("Config file not found: " & ConfigFile)
            Exit Sub
        End If
        Dim commands As New Dictionary(Of String, String)
        For Each entry As String In File.ReadAllLines(ConfigFile)
            Dim i As Integer = entry.IndexOf("="c)
            If i > 0 And Not entry.StartsWith("#") Then
                commands(entry.Substring(0, i).Trim()) = entry.Substring(i + 1).Trim()
            End If
        Next
        Dim line As String = reader.ReadLine()
        While line IsNot Nothing
            line = line.Trim()
            If Not commands.ContainsKey(line) Then
                writer.WriteLine("Unknown command: " & line)
            Else
                Try
                    RunCommand(commands(line))
                    writer.WriteLine("OK " & line)
                Catch ex As Exception
                    writer.WriteLine("Error: " & ex.Message)
                End Try
            End If
            line = reader.ReadLine()
        End While
    End Sub

    ' Starts XXHERemote.exe from the XXStartUpDir folder with the command letter and waits for it
    Private Shared Sub RunCommand(ByVal Letter As String)
        Dim XXStartupDir As String = Environment.GetEnvironmentVariable("XXStartUpDir")
        Dim XXHERemote As Process = New Process
        XXHERemote.StartInfo.WorkingDirectory = XXStartupDir
        XXHERemote.StartInfo.FileName = Path.Combine(XXStartupDir, "XXHERemote.exe")
        XXHERemote.StartInfo.Arguments = Letter
        XXHERemote.StartInfo.WindowStyle = System.Diagnostics.ProcessWindowStyle.Hidden
        XXHERemote.Start()
        XXHERemote.WaitForExit()
    End Sub

End Class
