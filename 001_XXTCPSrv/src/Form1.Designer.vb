<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (Me.components Is Nothing) Then
                Me.components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))

        Me.txtConfig = New System.Windows.Forms.TextBox()
        Me.btnGetSource = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.PortSpinner = New System.Windows.Forms.NumericUpDown()
        Me.lblPortSpinner = New System.Windows.Forms.Label()
        CType(Me.PortSpinner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtConfig
        '
        Me.txtConfig.Location = New System.Drawing.Point(114, 48)
        Me.txtConfig.Name = "txtConfig"
        Me.txtConfig.Size = New System.Drawing.Size(276, 20)
        Me.txtConfig.TabIndex = 69
        '
        'btnGetSource
        '
        Me.btnGetSource.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetSource.Location = New System.Drawing.Point(396, 49)
        Me.btnGetSource.Name = "btnGetSource"
        Me.btnGetSource.Size = New System.Drawing.Size(25, 18)
        Me.btnGetSource.TabIndex = 70
        Me.btnGetSource.Text = "..."
        Me.btnGetSource.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(12, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 13)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Remote Config File"
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(327, 98)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(94, 21)
        Me.btnApply.TabIndex = 72
        Me.btnApply.Text = "Apply"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'PortSpinner
        '
        Me.PortSpinner.Location = New System.Drawing.Point(114, 75)
        Me.PortSpinner.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.PortSpinner.Name = "PortSpinner"
        Me.PortSpinner.Size = New System.Drawing.Size(65, 20)
        Me.PortSpinner.TabIndex = 73
        '
        'lblPortSpinner
        '
        Me.lblPortSpinner.AutoSize = True
        Me.lblPortSpinner.Location = New System.Drawing.Point(12, 77)
        Me.lblPortSpinner.Name = "lblPortSpinner"
        Me.lblPortSpinner.Size = New System.Drawing.Size(66, 13)
        Me.lblPortSpinner.TabIndex = 74
        Me.lblPortSpinner.Text = "Port Number"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 131)
        Me.Controls.Add(Me.lblPortSpinner)
        Me.Controls.Add(Me.PortSpinner)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnGetSource)
        Me.Controls.Add(Me.txtConfig)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(0, -2000)
        Me.Name = "Form1"
        Me.Text = "JALTEVIO TCP Listener for Wifi Remotes"
        CType(Me.PortSpinner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtConfig As System.Windows.Forms.TextBox
    Friend WithEvents btnGetSource As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents PortSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPortSpinner As System.Windows.Forms.Label
End Class
