Imports System.Threading

' Form1 provides the UI logic for the JALTEVIO TCP listener for WiFi Remote Control clients
Public NotInheritable Class Form1

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        components = New System.ComponentModel.Container()
        contextMenu1 = New ContextMenu()
        menuItemConfig = New MenuItem()
        menuItemStart = New MenuItem()
        menuItemExit = New MenuItem()

        Me.contextMenu1.MenuItems.AddRange(New MenuItem() {menuItemConfig, menuItemStart, menuItemExit})

        menuItemConfig.Index = 0
        menuItemConfig.Text = "Config"
        menuItemStart.Index = 1
        menuItemStart.Text = "Start"
        menuItemExit.Index = 2
        menuItemExit.Text = "Exit"

        Me.Text = "JALTEVIO TCP Listener for WiFi Remotes"

        Me.notifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.notifyIcon1.Icon = Me.Icon
        Me.notifyIcon1.ContextMenu = contextMenu1
        Me.notifyIcon1.Text = "JALTEVIO TCP Listener for WiFi Remotes" 'set the tooltip text
        Me.notifyIcon1.Visible = True

        LoadFormSettings()

    End Sub 'New

    Private Sub Form1_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        Me.Visible = False
    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.Visible = False
        Me.Left = -2000
        e.Cancel = True
    End Sub

    Private WithEvents frmSettings1 As New FormSettings()
    Public ListenThread As System.Threading.Thread

    Public ConfigFile As String = ""

    Private contextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents menuItemConfig As System.Windows.Forms.MenuItem
    Friend WithEvents menuItemStart As System.Windows.Forms.MenuItem
    Friend WithEvents menuItemExit As System.Windows.Forms.MenuItem
    Friend WithEvents notifyIcon1 As System.Windows.Forms.NotifyIcon

    ' Application entry point; instantiates the main form and runs the application
    <STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1)

    End Sub 'Main

    ' Double click of the tray icon shows the configuration window
    Private Sub notifyIcon1_DoubleClick(ByVal Sender As Object, ByVal e As EventArgs) Handles notifyIcon1.DoubleClick
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        End If
        Me.Left = 100
        Me.Visible = True
        Me.Activate()
    End Sub

    ' Config menu item to configure the application
    Private Sub menuItemConfig_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles menuItemConfig.Click
        If Me.WindowState = FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Normal
        End If
        Me.Left = 100
        Me.Visible = True
        Me.Activate()
    End Sub

    ' Start the listener; spawns a new thread
    Private Sub menuItemStart_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles menuItemStart.Click
        ListenThread = New Thread(AddressOf TCPSrv.Main)
        Dim port As String
        port = PortSpinner.Value.ToString

        ListenThread.Start(ConfigFile & "|" & port)
    End Sub

    ' Terminate this application
    Private Sub menuItemExit_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles menuItemExit.Click
        If Not ListenThread Is Nothing Then
            notifyIcon1.Visible = False
            System.Threading.Thread.Sleep(200)
            Dim i As Integer
            While True
                i = i + 1
                If (i > 40) Then
                    Exit While
                End If
                If ListenThread.IsAlive Then
                    ListenThread.Abort()
                    System.Threading.Thread.Sleep(50)
                End If
                Exit While
            End While
        End If
        Dim thisProc As Process = System.Diagnostics.Process.GetCurrentProcess
        thisProc.Kill()
    End Sub

    Public Sub NotifyIcon1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles notifyIcon1.Click
    End Sub

    Private Sub btnGetSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetSource.Click
        Dim File As OpenFileDialog
        File = New OpenFileDialog()
        File.Multiselect = False
        File.Title = "Select Configuration File"
        File.Filter = "Supported files (*.cfg)|*.cfg|All files (*.*)|*.*"
        File.DefaultExt = "cfg"
        File.RestoreDirectory = True
        If File.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            txtConfig.Text = File.FileName
        End If
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        SaveFormSettings()
        Me.Visible = False
        Me.Left = -2000
    End Sub

    Private Sub txtConfig_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConfig.TextChanged
        ConfigFile = txtConfig.Text
    End Sub

    ' Make sure any updates get saved before closing this app
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveFormSettings()

        Me.Visible = False
        Me.Left = -2000
    End Sub

    ' Save the current state of UI to the .config file
    Public Sub SaveFormSettings()
        Try
            frmSettings1.FormSize = Me.Size
            frmSettings1.FormPosition = Me.Location
            frmSettings1.txtConfig = txtConfig.Text
            frmSettings1.PortSpinner = PortSpinner.Value
            frmSettings1.Save()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Settings")
        End Try
    End Sub

    ' Populates the UI state from the .config file
    Public Sub LoadFormSettings()
        Try
            Me.Size = frmSettings1.FormSize
            Me.Location = frmSettings1.FormPosition
            txtConfig.Text = frmSettings1.txtConfig
            PortSpinner.Value = frmSettings1.PortSpinner
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Load Settings")
        End Try
    End Sub


End Class
