<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Files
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBoxFilename = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TextBoxDirectory = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxFile = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbInFile = New System.Windows.Forms.TextBox()
        Me.btnReplace = New System.Windows.Forms.Button()
        Me.tbOutFile = New System.Windows.Forms.TextBox()
        Me.tbOutString = New System.Windows.Forms.TextBox()
        Me.tbInString = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnEncryptString = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbEncryptOutString = New System.Windows.Forms.TextBox()
        Me.tbEncryptInString = New System.Windows.Forms.TextBox()
        Me.btnDecryptString = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tbDecryptOutString = New System.Windows.Forms.TextBox()
        Me.tbDecryptInString = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbEncryptOutFile = New System.Windows.Forms.TextBox()
        Me.btnEncryptFile = New System.Windows.Forms.Button()
        Me.tbEncryptInFile = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tbDecryptOutFile = New System.Windows.Forms.TextBox()
        Me.btnDecryptFile = New System.Windows.Forms.Button()
        Me.tbDecryptInFile = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(10, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Browse"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBoxFilename
        '
        Me.TextBoxFilename.Location = New System.Drawing.Point(367, 35)
        Me.TextBoxFilename.Name = "TextBoxFilename"
        Me.TextBoxFilename.Size = New System.Drawing.Size(132, 20)
        Me.TextBoxFilename.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(113, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Initial Directory"
        '
        'TextBoxDirectory
        '
        Me.TextBoxDirectory.Location = New System.Drawing.Point(91, 34)
        Me.TextBoxDirectory.Name = "TextBoxDirectory"
        Me.TextBoxDirectory.Size = New System.Drawing.Size(132, 20)
        Me.TextBoxDirectory.TabIndex = 3
        Me.TextBoxDirectory.Text = "c:\valmezo\cfg"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(413, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Filename"
        '
        'TextBoxFile
        '
        Me.TextBoxFile.Location = New System.Drawing.Point(229, 34)
        Me.TextBoxFile.Name = "TextBoxFile"
        Me.TextBoxFile.Size = New System.Drawing.Size(132, 20)
        Me.TextBoxFile.TabIndex = 6
        Me.TextBoxFile.Text = "*.*"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(251, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Initial File"
        '
        'tbInFile
        '
        Me.tbInFile.Location = New System.Drawing.Point(91, 80)
        Me.tbInFile.Name = "tbInFile"
        Me.tbInFile.Size = New System.Drawing.Size(182, 20)
        Me.tbInFile.TabIndex = 7
        Me.tbInFile.Text = "c:\infile.txt"
        '
        'btnReplace
        '
        Me.btnReplace.Location = New System.Drawing.Point(10, 78)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(75, 23)
        Me.btnReplace.TabIndex = 13
        Me.btnReplace.Text = "Replace"
        Me.btnReplace.UseVisualStyleBackColor = True
        '
        'tbOutFile
        '
        Me.tbOutFile.Location = New System.Drawing.Point(279, 80)
        Me.tbOutFile.Name = "tbOutFile"
        Me.tbOutFile.Size = New System.Drawing.Size(182, 20)
        Me.tbOutFile.TabIndex = 14
        Me.tbOutFile.Text = "c:\outfile.txt"
        '
        'tbOutString
        '
        Me.tbOutString.Location = New System.Drawing.Point(279, 123)
        Me.tbOutString.Name = "tbOutString"
        Me.tbOutString.Size = New System.Drawing.Size(182, 20)
        Me.tbOutString.TabIndex = 16
        Me.tbOutString.Text = "hippo"
        '
        'tbInString
        '
        Me.tbInString.Location = New System.Drawing.Point(91, 123)
        Me.tbInString.Name = "tbInString"
        Me.tbInString.Size = New System.Drawing.Size(182, 20)
        Me.tbInString.TabIndex = 15
        Me.tbInString.Text = "cat"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(157, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "inFile"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(335, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "outFile"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(157, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "inString"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(335, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "outString"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(10, 121)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "Diff"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'btnEncryptString
        '
        Me.btnEncryptString.Location = New System.Drawing.Point(10, 176)
        Me.btnEncryptString.Name = "btnEncryptString"
        Me.btnEncryptString.Size = New System.Drawing.Size(75, 23)
        Me.btnEncryptString.TabIndex = 26
        Me.btnEncryptString.Text = "Encrypt"
        Me.btnEncryptString.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(335, 162)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(49, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "outString"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(157, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "inString"
        '
        'tbEncryptOutString
        '
        Me.tbEncryptOutString.Location = New System.Drawing.Point(279, 178)
        Me.tbEncryptOutString.Name = "tbEncryptOutString"
        Me.tbEncryptOutString.Size = New System.Drawing.Size(182, 20)
        Me.tbEncryptOutString.TabIndex = 23
        '
        'tbEncryptInString
        '
        Me.tbEncryptInString.Location = New System.Drawing.Point(91, 178)
        Me.tbEncryptInString.Name = "tbEncryptInString"
        Me.tbEncryptInString.Size = New System.Drawing.Size(182, 20)
        Me.tbEncryptInString.TabIndex = 22
        Me.tbEncryptInString.Text = "cat in the hat!"
        '
        'btnDecryptString
        '
        Me.btnDecryptString.Location = New System.Drawing.Point(10, 220)
        Me.btnDecryptString.Name = "btnDecryptString"
        Me.btnDecryptString.Size = New System.Drawing.Size(75, 23)
        Me.btnDecryptString.TabIndex = 31
        Me.btnDecryptString.Text = "Decrypt"
        Me.btnDecryptString.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(335, 206)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 13)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "outString"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(157, 206)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "inString"
        '
        'tbDecryptOutString
        '
        Me.tbDecryptOutString.Location = New System.Drawing.Point(279, 222)
        Me.tbDecryptOutString.Name = "tbDecryptOutString"
        Me.tbDecryptOutString.Size = New System.Drawing.Size(182, 20)
        Me.tbDecryptOutString.TabIndex = 28
        '
        'tbDecryptInString
        '
        Me.tbDecryptInString.Location = New System.Drawing.Point(91, 222)
        Me.tbDecryptInString.Name = "tbDecryptInString"
        Me.tbDecryptInString.Size = New System.Drawing.Size(182, 20)
        Me.tbDecryptInString.TabIndex = 27
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(335, 251)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 13)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "outFile"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(157, 251)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 13)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "inFile"
        '
        'tbEncryptOutFile
        '
        Me.tbEncryptOutFile.Location = New System.Drawing.Point(279, 267)
        Me.tbEncryptOutFile.Name = "tbEncryptOutFile"
        Me.tbEncryptOutFile.Size = New System.Drawing.Size(182, 20)
        Me.tbEncryptOutFile.TabIndex = 34
        Me.tbEncryptOutFile.Text = "c:\encryptedfile.ttxt"
        '
        'btnEncryptFile
        '
        Me.btnEncryptFile.Location = New System.Drawing.Point(10, 265)
        Me.btnEncryptFile.Name = "btnEncryptFile"
        Me.btnEncryptFile.Size = New System.Drawing.Size(75, 23)
        Me.btnEncryptFile.TabIndex = 33
        Me.btnEncryptFile.Text = "Encrypt"
        Me.btnEncryptFile.UseVisualStyleBackColor = True
        '
        'tbEncryptInFile
        '
        Me.tbEncryptInFile.Location = New System.Drawing.Point(91, 267)
        Me.tbEncryptInFile.Name = "tbEncryptInFile"
        Me.tbEncryptInFile.Size = New System.Drawing.Size(182, 20)
        Me.tbEncryptInFile.TabIndex = 32
        Me.tbEncryptInFile.Text = "c:\infile.txt"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(335, 294)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "outFile"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(157, 294)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "inFile"
        '
        'tbDecryptOutFile
        '
        Me.tbDecryptOutFile.Location = New System.Drawing.Point(279, 309)
        Me.tbDecryptOutFile.Name = "tbDecryptOutFile"
        Me.tbDecryptOutFile.Size = New System.Drawing.Size(182, 20)
        Me.tbDecryptOutFile.TabIndex = 39
        Me.tbDecryptOutFile.Text = "c:\decryptedfile.txt"
        '
        'btnDecryptFile
        '
        Me.btnDecryptFile.Location = New System.Drawing.Point(10, 307)
        Me.btnDecryptFile.Name = "btnDecryptFile"
        Me.btnDecryptFile.Size = New System.Drawing.Size(75, 23)
        Me.btnDecryptFile.TabIndex = 38
        Me.btnDecryptFile.Text = "Decrypt"
        Me.btnDecryptFile.UseVisualStyleBackColor = True
        '
        'tbDecryptInFile
        '
        Me.tbDecryptInFile.Location = New System.Drawing.Point(91, 309)
        Me.tbDecryptInFile.Name = "tbDecryptInFile"
        Me.tbDecryptInFile.Size = New System.Drawing.Size(182, 20)
        Me.tbDecryptInFile.TabIndex = 37
        Me.tbDecryptInFile.Text = "c:\encryptedfile.ttxt"
        '
        'Files
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(511, 353)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.tbDecryptOutFile)
        Me.Controls.Add(Me.btnDecryptFile)
        Me.Controls.Add(Me.tbDecryptInFile)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.tbEncryptOutFile)
        Me.Controls.Add(Me.btnEncryptFile)
        Me.Controls.Add(Me.tbEncryptInFile)
        Me.Controls.Add(Me.btnDecryptString)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tbDecryptOutString)
        Me.Controls.Add(Me.tbDecryptInString)
        Me.Controls.Add(Me.btnEncryptString)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tbEncryptOutString)
        Me.Controls.Add(Me.tbEncryptInString)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tbOutString)
        Me.Controls.Add(Me.tbInString)
        Me.Controls.Add(Me.tbOutFile)
        Me.Controls.Add(Me.btnReplace)
        Me.Controls.Add(Me.tbInFile)
        Me.Controls.Add(Me.TextBoxFile)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxDirectory)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxFilename)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Files"
        Me.Text = "Files"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxFilename As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBoxDirectory As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxFile As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbInFile As System.Windows.Forms.TextBox
    Friend WithEvents btnReplace As System.Windows.Forms.Button
    Friend WithEvents tbOutFile As System.Windows.Forms.TextBox
    Friend WithEvents tbOutString As System.Windows.Forms.TextBox
    Friend WithEvents tbInString As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnEncryptString As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbEncryptOutString As System.Windows.Forms.TextBox
    Friend WithEvents tbEncryptInString As System.Windows.Forms.TextBox
    Friend WithEvents btnDecryptString As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbDecryptOutString As System.Windows.Forms.TextBox
    Friend WithEvents tbDecryptInString As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbEncryptOutFile As System.Windows.Forms.TextBox
    Friend WithEvents btnEncryptFile As System.Windows.Forms.Button
    Friend WithEvents tbEncryptInFile As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbDecryptOutFile As System.Windows.Forms.TextBox
    Friend WithEvents btnDecryptFile As System.Windows.Forms.Button
    Friend WithEvents tbDecryptInFile As System.Windows.Forms.TextBox
End Class
