<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SSH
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
        Me.btnMasterIsConnected = New System.Windows.Forms.Button
        Me.cbMasterIsConnected = New System.Windows.Forms.CheckBox
        Me.btnMasterDisconnect = New System.Windows.Forms.Button
        Me.tbMasterPass = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbMasterIP = New System.Windows.Forms.TextBox
        Me.tbMasterUser = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnMasterConnect = New System.Windows.Forms.Button
        Me.btnMasterSendCommand = New System.Windows.Forms.Button
        Me.tbMasterCommand = New System.Windows.Forms.TextBox
        Me.tbLog = New System.Windows.Forms.TextBox
        Me.tbMasterCommandPrompt = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.tbMasterPrompt = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnRemoteConnect = New System.Windows.Forms.Button
        Me.tbRemotePrompt = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnRemoteSendCommand = New System.Windows.Forms.Button
        Me.tbRemoteUser = New System.Windows.Forms.TextBox
        Me.tbRemoteCommand = New System.Windows.Forms.TextBox
        Me.tbRemoteIP = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbRemoteCommandPrompt = New System.Windows.Forms.TextBox
        Me.tbRemotePass = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnRemoteDisconnect = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.cbRemoteIsConnected = New System.Windows.Forms.CheckBox
        Me.btnRemoteIsConnected = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnMasterIsConnected
        '
        Me.btnMasterIsConnected.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMasterIsConnected.Location = New System.Drawing.Point(6, 62)
        Me.btnMasterIsConnected.Name = "btnMasterIsConnected"
        Me.btnMasterIsConnected.Size = New System.Drawing.Size(137, 23)
        Me.btnMasterIsConnected.TabIndex = 113
        Me.btnMasterIsConnected.Text = "Get Connected"
        Me.btnMasterIsConnected.UseVisualStyleBackColor = False
        '
        'cbMasterIsConnected
        '
        Me.cbMasterIsConnected.AutoCheck = False
        Me.cbMasterIsConnected.AutoSize = True
        Me.cbMasterIsConnected.Location = New System.Drawing.Point(149, 66)
        Me.cbMasterIsConnected.Name = "cbMasterIsConnected"
        Me.cbMasterIsConnected.Size = New System.Drawing.Size(77, 17)
        Me.cbMasterIsConnected.TabIndex = 114
        Me.cbMasterIsConnected.Text = "connected"
        Me.cbMasterIsConnected.UseVisualStyleBackColor = True
        '
        'btnMasterDisconnect
        '
        Me.btnMasterDisconnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMasterDisconnect.Location = New System.Drawing.Point(232, 62)
        Me.btnMasterDisconnect.Name = "btnMasterDisconnect"
        Me.btnMasterDisconnect.Size = New System.Drawing.Size(137, 23)
        Me.btnMasterDisconnect.TabIndex = 112
        Me.btnMasterDisconnect.Text = "Disconnect"
        Me.btnMasterDisconnect.UseVisualStyleBackColor = False
        '
        'tbMasterPass
        '
        Me.tbMasterPass.Location = New System.Drawing.Point(361, 35)
        Me.tbMasterPass.Name = "tbMasterPass"
        Me.tbMasterPass.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterPass.TabIndex = 110
        Me.tbMasterPass.Text = "changeme"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(361, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "password"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbMasterIP
        '
        Me.tbMasterIP.Location = New System.Drawing.Point(149, 35)
        Me.tbMasterIP.Name = "tbMasterIP"
        Me.tbMasterIP.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterIP.TabIndex = 106
        Me.tbMasterIP.Text = "169.254.4.11"
        '
        'tbMasterUser
        '
        Me.tbMasterUser.Location = New System.Drawing.Point(255, 35)
        Me.tbMasterUser.Name = "tbMasterUser"
        Me.tbMasterUser.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterUser.TabIndex = 107
        Me.tbMasterUser.Text = "admin"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(149, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "device IP"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(255, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "username"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMasterConnect
        '
        Me.btnMasterConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMasterConnect.Location = New System.Drawing.Point(6, 33)
        Me.btnMasterConnect.Name = "btnMasterConnect"
        Me.btnMasterConnect.Size = New System.Drawing.Size(137, 23)
        Me.btnMasterConnect.TabIndex = 105
        Me.btnMasterConnect.Text = "SSH Connect"
        Me.btnMasterConnect.UseVisualStyleBackColor = False
        '
        'btnMasterSendCommand
        '
        Me.btnMasterSendCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMasterSendCommand.Location = New System.Drawing.Point(6, 105)
        Me.btnMasterSendCommand.Name = "btnMasterSendCommand"
        Me.btnMasterSendCommand.Size = New System.Drawing.Size(137, 23)
        Me.btnMasterSendCommand.TabIndex = 117
        Me.btnMasterSendCommand.Text = "Send Command"
        Me.btnMasterSendCommand.UseVisualStyleBackColor = False
        '
        'tbMasterCommand
        '
        Me.tbMasterCommand.Location = New System.Drawing.Point(149, 107)
        Me.tbMasterCommand.Name = "tbMasterCommand"
        Me.tbMasterCommand.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterCommand.TabIndex = 118
        Me.tbMasterCommand.Text = "ls"
        '
        'tbLog
        '
        Me.tbLog.Location = New System.Drawing.Point(12, 322)
        Me.tbLog.Multiline = True
        Me.tbLog.Name = "tbLog"
        Me.tbLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbLog.Size = New System.Drawing.Size(575, 204)
        Me.tbLog.TabIndex = 119
        '
        'tbMasterCommandPrompt
        '
        Me.tbMasterCommandPrompt.Location = New System.Drawing.Point(255, 107)
        Me.tbMasterCommandPrompt.Name = "tbMasterCommandPrompt"
        Me.tbMasterCommandPrompt.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterCommandPrompt.TabIndex = 120
        Me.tbMasterCommandPrompt.Text = "#"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(149, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 121
        Me.Label23.Text = "command"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(255, 88)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 16)
        Me.Label24.TabIndex = 122
        Me.Label24.Text = "prompt"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbMasterPrompt
        '
        Me.tbMasterPrompt.Location = New System.Drawing.Point(467, 35)
        Me.tbMasterPrompt.Name = "tbMasterPrompt"
        Me.tbMasterPrompt.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterPrompt.TabIndex = 123
        Me.tbMasterPrompt.Tag = ""
        Me.tbMasterPrompt.Text = "#"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(467, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "prompt"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnMasterConnect)
        Me.GroupBox1.Controls.Add(Me.tbMasterPrompt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnMasterSendCommand)
        Me.GroupBox1.Controls.Add(Me.tbMasterUser)
        Me.GroupBox1.Controls.Add(Me.tbMasterCommand)
        Me.GroupBox1.Controls.Add(Me.tbMasterIP)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tbMasterCommandPrompt)
        Me.GroupBox1.Controls.Add(Me.tbMasterPass)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.btnMasterDisconnect)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.cbMasterIsConnected)
        Me.GroupBox1.Controls.Add(Me.btnMasterIsConnected)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(575, 149)
        Me.GroupBox1.TabIndex = 125
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Master"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnRemoteConnect)
        Me.GroupBox2.Controls.Add(Me.tbRemotePrompt)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.btnRemoteSendCommand)
        Me.GroupBox2.Controls.Add(Me.tbRemoteUser)
        Me.GroupBox2.Controls.Add(Me.tbRemoteCommand)
        Me.GroupBox2.Controls.Add(Me.tbRemoteIP)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.tbRemoteCommandPrompt)
        Me.GroupBox2.Controls.Add(Me.tbRemotePass)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.btnRemoteDisconnect)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.cbRemoteIsConnected)
        Me.GroupBox2.Controls.Add(Me.btnRemoteIsConnected)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 167)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(575, 149)
        Me.GroupBox2.TabIndex = 126
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Remote"
        '
        'btnRemoteConnect
        '
        Me.btnRemoteConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemoteConnect.Location = New System.Drawing.Point(6, 33)
        Me.btnRemoteConnect.Name = "btnRemoteConnect"
        Me.btnRemoteConnect.Size = New System.Drawing.Size(137, 23)
        Me.btnRemoteConnect.TabIndex = 105
        Me.btnRemoteConnect.Text = "SSH Connect"
        Me.btnRemoteConnect.UseVisualStyleBackColor = False
        '
        'tbRemotePrompt
        '
        Me.tbRemotePrompt.Location = New System.Drawing.Point(467, 35)
        Me.tbRemotePrompt.Name = "tbRemotePrompt"
        Me.tbRemotePrompt.Size = New System.Drawing.Size(100, 20)
        Me.tbRemotePrompt.TabIndex = 123
        Me.tbRemotePrompt.Tag = ""
        Me.tbRemotePrompt.Text = "#"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(255, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "username"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(467, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 124
        Me.Label6.Text = "prompt"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(149, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 108
        Me.Label7.Text = "device IP"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRemoteSendCommand
        '
        Me.btnRemoteSendCommand.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemoteSendCommand.Location = New System.Drawing.Point(6, 105)
        Me.btnRemoteSendCommand.Name = "btnRemoteSendCommand"
        Me.btnRemoteSendCommand.Size = New System.Drawing.Size(137, 23)
        Me.btnRemoteSendCommand.TabIndex = 117
        Me.btnRemoteSendCommand.Text = "Send Command"
        Me.btnRemoteSendCommand.UseVisualStyleBackColor = False
        '
        'tbRemoteUser
        '
        Me.tbRemoteUser.Location = New System.Drawing.Point(255, 35)
        Me.tbRemoteUser.Name = "tbRemoteUser"
        Me.tbRemoteUser.Size = New System.Drawing.Size(100, 20)
        Me.tbRemoteUser.TabIndex = 107
        Me.tbRemoteUser.Text = "admin"
        '
        'tbRemoteCommand
        '
        Me.tbRemoteCommand.Location = New System.Drawing.Point(149, 107)
        Me.tbRemoteCommand.Name = "tbRemoteCommand"
        Me.tbRemoteCommand.Size = New System.Drawing.Size(100, 20)
        Me.tbRemoteCommand.TabIndex = 118
        Me.tbRemoteCommand.Text = "pwd"
        '
        'tbRemoteIP
        '
        Me.tbRemoteIP.Location = New System.Drawing.Point(149, 35)
        Me.tbRemoteIP.Name = "tbRemoteIP"
        Me.tbRemoteIP.Size = New System.Drawing.Size(100, 20)
        Me.tbRemoteIP.TabIndex = 106
        Me.tbRemoteIP.Text = "169.254.2.11"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(361, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "password"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbRemoteCommandPrompt
        '
        Me.tbRemoteCommandPrompt.Location = New System.Drawing.Point(255, 107)
        Me.tbRemoteCommandPrompt.Name = "tbRemoteCommandPrompt"
        Me.tbRemoteCommandPrompt.Size = New System.Drawing.Size(100, 20)
        Me.tbRemoteCommandPrompt.TabIndex = 120
        Me.tbRemoteCommandPrompt.Text = "#"
        '
        'tbRemotePass
        '
        Me.tbRemotePass.Location = New System.Drawing.Point(361, 35)
        Me.tbRemotePass.Name = "tbRemotePass"
        Me.tbRemotePass.Size = New System.Drawing.Size(100, 20)
        Me.tbRemotePass.TabIndex = 110
        Me.tbRemotePass.Text = "changeme"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(149, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 121
        Me.Label9.Text = "command"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRemoteDisconnect
        '
        Me.btnRemoteDisconnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemoteDisconnect.Location = New System.Drawing.Point(232, 62)
        Me.btnRemoteDisconnect.Name = "btnRemoteDisconnect"
        Me.btnRemoteDisconnect.Size = New System.Drawing.Size(137, 23)
        Me.btnRemoteDisconnect.TabIndex = 112
        Me.btnRemoteDisconnect.Text = "Disconnect"
        Me.btnRemoteDisconnect.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(255, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 122
        Me.Label10.Text = "prompt"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbRemoteIsConnected
        '
        Me.cbRemoteIsConnected.AutoCheck = False
        Me.cbRemoteIsConnected.AutoSize = True
        Me.cbRemoteIsConnected.Location = New System.Drawing.Point(149, 66)
        Me.cbRemoteIsConnected.Name = "cbRemoteIsConnected"
        Me.cbRemoteIsConnected.Size = New System.Drawing.Size(77, 17)
        Me.cbRemoteIsConnected.TabIndex = 114
        Me.cbRemoteIsConnected.Text = "connected"
        Me.cbRemoteIsConnected.UseVisualStyleBackColor = True
        '
        'btnRemoteIsConnected
        '
        Me.btnRemoteIsConnected.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnRemoteIsConnected.Location = New System.Drawing.Point(6, 62)
        Me.btnRemoteIsConnected.Name = "btnRemoteIsConnected"
        Me.btnRemoteIsConnected.Size = New System.Drawing.Size(137, 23)
        Me.btnRemoteIsConnected.TabIndex = 113
        Me.btnRemoteIsConnected.Text = "Get Connected"
        Me.btnRemoteIsConnected.UseVisualStyleBackColor = False
        '
        'SSH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(604, 538)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tbLog)
        Me.Name = "SSH"
        Me.Text = "SSH"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnMasterIsConnected As System.Windows.Forms.Button
    Friend WithEvents cbMasterIsConnected As System.Windows.Forms.CheckBox
    Friend WithEvents btnMasterDisconnect As System.Windows.Forms.Button
    Friend WithEvents tbMasterPass As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbMasterIP As System.Windows.Forms.TextBox
    Friend WithEvents tbMasterUser As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnMasterConnect As System.Windows.Forms.Button
    Friend WithEvents btnMasterSendCommand As System.Windows.Forms.Button
    Friend WithEvents tbMasterCommand As System.Windows.Forms.TextBox
    Friend WithEvents tbLog As System.Windows.Forms.TextBox
    Friend WithEvents tbMasterCommandPrompt As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tbMasterPrompt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemoteConnect As System.Windows.Forms.Button
    Friend WithEvents tbRemotePrompt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnRemoteSendCommand As System.Windows.Forms.Button
    Friend WithEvents tbRemoteUser As System.Windows.Forms.TextBox
    Friend WithEvents tbRemoteCommand As System.Windows.Forms.TextBox
    Friend WithEvents tbRemoteIP As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbRemoteCommandPrompt As System.Windows.Forms.TextBox
    Friend WithEvents tbRemotePass As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnRemoteDisconnect As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbRemoteIsConnected As System.Windows.Forms.CheckBox
    Friend WithEvents btnRemoteIsConnected As System.Windows.Forms.Button

End Class
