<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuildTools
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuildTools))
        Me.Label28 = New System.Windows.Forms.Label
        Me.ForcedResetPassword = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ForcedResetIP = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnBrowseEncryptOutFile = New System.Windows.Forms.Button
        Me.btnBrowseEncryptInFile = New System.Windows.Forms.Button
        Me.btnBrowseDecryptOutFile = New System.Windows.Forms.Button
        Me.btnBrowseDecryptInFile = New System.Windows.Forms.Button
        Me.tbDecryptOutFile = New System.Windows.Forms.TextBox
        Me.btnDecryptFile = New System.Windows.Forms.Button
        Me.tbDecryptInFile = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.tbEncryptOutFile = New System.Windows.Forms.TextBox
        Me.btnEncryptFile = New System.Windows.Forms.Button
        Me.tbEncryptInFile = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(288, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(52, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "password"
        '
        'ForcedResetPassword
        '
        Me.ForcedResetPassword.Location = New System.Drawing.Point(269, 37)
        Me.ForcedResetPassword.Name = "ForcedResetPassword"
        Me.ForcedResetPassword.Size = New System.Drawing.Size(100, 20)
        Me.ForcedResetPassword.TabIndex = 8
        Me.ForcedResetPassword.Text = "<password>"
        Me.ForcedResetPassword.UseSystemPasswordChar = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(184, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 13)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "ipAddress"
        '
        'ForcedResetIP
        '
        Me.ForcedResetIP.Location = New System.Drawing.Point(163, 37)
        Me.ForcedResetIP.Name = "ForcedResetIP"
        Me.ForcedResetIP.Size = New System.Drawing.Size(100, 20)
        Me.ForcedResetIP.TabIndex = 6
        Me.ForcedResetIP.Text = "169.254.1.11"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(22, 35)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(135, 23)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Tel Forced Reset"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(29, 19)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(135, 23)
        Me.Button6.TabIndex = 10
        Me.Button6.Text = "Network Settings ..."
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.btnBrowseEncryptOutFile)
        Me.GroupBox1.Controls.Add(Me.btnBrowseEncryptInFile)
        Me.GroupBox1.Controls.Add(Me.btnBrowseDecryptOutFile)
        Me.GroupBox1.Controls.Add(Me.btnBrowseDecryptInFile)
        Me.GroupBox1.Controls.Add(Me.tbDecryptOutFile)
        Me.GroupBox1.Controls.Add(Me.btnDecryptFile)
        Me.GroupBox1.Controls.Add(Me.tbDecryptInFile)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.tbEncryptOutFile)
        Me.GroupBox1.Controls.Add(Me.btnEncryptFile)
        Me.GroupBox1.Controls.Add(Me.tbEncryptInFile)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 167)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(656, 135)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "File Encryption"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(333, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "outFile"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(333, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "inFile"
        '
        'btnBrowseEncryptOutFile
        '
        Me.btnBrowseEncryptOutFile.Location = New System.Drawing.Point(242, 59)
        Me.btnBrowseEncryptOutFile.Name = "btnBrowseEncryptOutFile"
        Me.btnBrowseEncryptOutFile.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseEncryptOutFile.TabIndex = 52
        Me.btnBrowseEncryptOutFile.Text = "Browse"
        Me.btnBrowseEncryptOutFile.UseVisualStyleBackColor = True
        '
        'btnBrowseEncryptInFile
        '
        Me.btnBrowseEncryptInFile.Location = New System.Drawing.Point(242, 27)
        Me.btnBrowseEncryptInFile.Name = "btnBrowseEncryptInFile"
        Me.btnBrowseEncryptInFile.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseEncryptInFile.TabIndex = 51
        Me.btnBrowseEncryptInFile.Text = "Browse"
        Me.btnBrowseEncryptInFile.UseVisualStyleBackColor = True
        '
        'btnBrowseDecryptOutFile
        '
        Me.btnBrowseDecryptOutFile.Location = New System.Drawing.Point(565, 59)
        Me.btnBrowseDecryptOutFile.Name = "btnBrowseDecryptOutFile"
        Me.btnBrowseDecryptOutFile.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseDecryptOutFile.TabIndex = 50
        Me.btnBrowseDecryptOutFile.Text = "Browse"
        Me.btnBrowseDecryptOutFile.UseVisualStyleBackColor = True
        '
        'btnBrowseDecryptInFile
        '
        Me.btnBrowseDecryptInFile.Location = New System.Drawing.Point(565, 27)
        Me.btnBrowseDecryptInFile.Name = "btnBrowseDecryptInFile"
        Me.btnBrowseDecryptInFile.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowseDecryptInFile.TabIndex = 12
        Me.btnBrowseDecryptInFile.Text = "Browse"
        Me.btnBrowseDecryptInFile.UseVisualStyleBackColor = True
        '
        'tbDecryptOutFile
        '
        Me.tbDecryptOutFile.Location = New System.Drawing.Point(377, 61)
        Me.tbDecryptOutFile.Name = "tbDecryptOutFile"
        Me.tbDecryptOutFile.Size = New System.Drawing.Size(182, 20)
        Me.tbDecryptOutFile.TabIndex = 49
        Me.tbDecryptOutFile.Text = "c:\decryptedfile.txt"
        '
        'btnDecryptFile
        '
        Me.btnDecryptFile.Location = New System.Drawing.Point(484, 96)
        Me.btnDecryptFile.Name = "btnDecryptFile"
        Me.btnDecryptFile.Size = New System.Drawing.Size(75, 23)
        Me.btnDecryptFile.TabIndex = 48
        Me.btnDecryptFile.Text = "Decrypt"
        Me.btnDecryptFile.UseVisualStyleBackColor = True
        '
        'tbDecryptInFile
        '
        Me.tbDecryptInFile.Location = New System.Drawing.Point(377, 29)
        Me.tbDecryptInFile.Name = "tbDecryptInFile"
        Me.tbDecryptInFile.Size = New System.Drawing.Size(182, 20)
        Me.tbDecryptInFile.TabIndex = 47
        Me.tbDecryptInFile.Text = "c:\encryptedfile.ttxt"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "outFile"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 13)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "inFile"
        '
        'tbEncryptOutFile
        '
        Me.tbEncryptOutFile.Location = New System.Drawing.Point(54, 61)
        Me.tbEncryptOutFile.Name = "tbEncryptOutFile"
        Me.tbEncryptOutFile.Size = New System.Drawing.Size(182, 20)
        Me.tbEncryptOutFile.TabIndex = 44
        Me.tbEncryptOutFile.Text = "c:\encryptedfile.ttxt"
        '
        'btnEncryptFile
        '
        Me.btnEncryptFile.Location = New System.Drawing.Point(161, 96)
        Me.btnEncryptFile.Name = "btnEncryptFile"
        Me.btnEncryptFile.Size = New System.Drawing.Size(75, 23)
        Me.btnEncryptFile.TabIndex = 43
        Me.btnEncryptFile.Text = "Encrypt"
        Me.btnEncryptFile.UseVisualStyleBackColor = True
        '
        'tbEncryptInFile
        '
        Me.tbEncryptInFile.Location = New System.Drawing.Point(54, 29)
        Me.tbEncryptInFile.Name = "tbEncryptInFile"
        Me.tbEncryptInFile.Size = New System.Drawing.Size(182, 20)
        Me.tbEncryptInFile.TabIndex = 42
        Me.tbEncryptInFile.Text = "c:\infile.txt"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(656, 61)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Network"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.ForcedResetIP)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.ForcedResetPassword)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(656, 80)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tel"
        '
        'BuildTools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(684, 317)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BuildTools"
        Me.Text = "Build-Tools"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ForcedResetPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ForcedResetIP As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tbDecryptOutFile As System.Windows.Forms.TextBox
    Friend WithEvents btnDecryptFile As System.Windows.Forms.Button
    Friend WithEvents tbDecryptInFile As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbEncryptOutFile As System.Windows.Forms.TextBox
    Friend WithEvents btnEncryptFile As System.Windows.Forms.Button
    Friend WithEvents tbEncryptInFile As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnBrowseEncryptOutFile As System.Windows.Forms.Button
    Friend WithEvents btnBrowseEncryptInFile As System.Windows.Forms.Button
    Friend WithEvents btnBrowseDecryptOutFile As System.Windows.Forms.Button
    Friend WithEvents btnBrowseDecryptInFile As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
End Class
