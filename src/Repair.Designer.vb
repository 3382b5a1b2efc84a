<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Repair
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
        Me.btnHT503 = New System.Windows.Forms.Button()
        Me.btnSSH = New System.Windows.Forms.Button()
        Me.btnTelnet = New System.Windows.Forms.Button()
        Me.btnSCP = New System.Windows.Forms.Button()
        Me.btnHTTP = New System.Windows.Forms.Button()
        Me.btnFiles = New System.Windows.Forms.Button()
        Me.btnEncryption = New System.Windows.Forms.Button()
        Me.btnSys = New System.Windows.Forms.Button()
        Me.btnControlTest = New System.Windows.Forms.Button()
        Me.btnTemplates = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnHT503
        '
        Me.btnHT503.Location = New System.Drawing.Point(12, 12)
        Me.btnHT503.Name = "btnHT503"
        Me.btnHT503.Size = New System.Drawing.Size(140, 23)
        Me.btnHT503.TabIndex = 0
        Me.btnHT503.Text = "HT503 ..."
        Me.btnHT503.UseVisualStyleBackColor = True
        '
        'btnSSH
        '
        Me.btnSSH.Location = New System.Drawing.Point(162, 12)
        Me.btnSSH.Name = "btnSSH"
        Me.btnSSH.Size = New System.Drawing.Size(140, 23)
        Me.btnSSH.TabIndex = 1
        Me.btnSSH.Text = "SSH ..."
        Me.btnSSH.UseVisualStyleBackColor = True
        '
        'btnTelnet
        '
        Me.btnTelnet.Location = New System.Drawing.Point(12, 42)
        Me.btnTelnet.Name = "btnTelnet"
        Me.btnTelnet.Size = New System.Drawing.Size(140, 23)
        Me.btnTelnet.TabIndex = 2
        Me.btnTelnet.Text = "Telnet ..."
        Me.btnTelnet.UseVisualStyleBackColor = True
        '
        'btnSCP
        '
        Me.btnSCP.Location = New System.Drawing.Point(162, 42)
        Me.btnSCP.Name = "btnSCP"
        Me.btnSCP.Size = New System.Drawing.Size(140, 23)
        Me.btnSCP.TabIndex = 3
        Me.btnSCP.Text = "SCP ..."
        Me.btnSCP.UseVisualStyleBackColor = True
        '
        'btnHTTP
        '
        Me.btnHTTP.Location = New System.Drawing.Point(12, 72)
        Me.btnHTTP.Name = "btnHTTP"
        Me.btnHTTP.Size = New System.Drawing.Size(140, 23)
        Me.btnHTTP.TabIndex = 4
        Me.btnHTTP.Text = "HTTP ..."
        Me.btnHTTP.UseVisualStyleBackColor = True
        '
        'btnFiles
        '
        Me.btnFiles.Location = New System.Drawing.Point(162, 72)
        Me.btnFiles.Name = "btnFiles"
        Me.btnFiles.Size = New System.Drawing.Size(140, 23)
        Me.btnFiles.TabIndex = 5
        Me.btnFiles.Text = "Files ..."
        Me.btnFiles.UseVisualStyleBackColor = True
        '
        'btnEncryption
        '
        Me.btnEncryption.Location = New System.Drawing.Point(12, 102)
        Me.btnEncryption.Name = "btnEncryption"
        Me.btnEncryption.Size = New System.Drawing.Size(140, 23)
        Me.btnEncryption.TabIndex = 6
        Me.btnEncryption.Text = "Encryption ..."
        Me.btnEncryption.UseVisualStyleBackColor = True
        '
        'btnSys
        '
        Me.btnSys.Location = New System.Drawing.Point(162, 102)
        Me.btnSys.Name = "btnSys"
        Me.btnSys.Size = New System.Drawing.Size(140, 23)
        Me.btnSys.TabIndex = 7
        Me.btnSys.Text = "Sys ..."
        Me.btnSys.UseVisualStyleBackColor = True
        '
        'btnControlTest
        '
        Me.btnControlTest.Location = New System.Drawing.Point(12, 132)
        Me.btnControlTest.Name = "btnControlTest"
        Me.btnControlTest.Size = New System.Drawing.Size(140, 23)
        Me.btnControlTest.TabIndex = 8
        Me.btnControlTest.Text = "ControlTest ..."
        Me.btnControlTest.UseVisualStyleBackColor = True
        '
        'btnTemplates
        '
        Me.btnTemplates.Location = New System.Drawing.Point(162, 132)
        Me.btnTemplates.Name = "btnTemplates"
        Me.btnTemplates.Size = New System.Drawing.Size(140, 23)
        Me.btnTemplates.TabIndex = 9
        Me.btnTemplates.Text = "Templates ..."
        Me.btnTemplates.UseVisualStyleBackColor = True
        '
        'Repair
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(314, 170)
        Me.Controls.Add(Me.btnTemplates)
        Me.Controls.Add(Me.btnControlTest)
        Me.Controls.Add(Me.btnSys)
        Me.Controls.Add(Me.btnEncryption)
        Me.Controls.Add(Me.btnFiles)
        Me.Controls.Add(Me.btnHTTP)
        Me.Controls.Add(Me.btnSCP)
        Me.Controls.Add(Me.btnTelnet)
        Me.Controls.Add(Me.btnSSH)
        Me.Controls.Add(Me.btnHT503)
        Me.Name = "Repair"
        Me.Text = "Repair"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnHT503 As System.Windows.Forms.Button
    Friend WithEvents btnSSH As System.Windows.Forms.Button
    Friend WithEvents btnTelnet As System.Windows.Forms.Button
    Friend WithEvents btnSCP As System.Windows.Forms.Button
    Friend WithEvents btnHTTP As System.Windows.Forms.Button
    Friend WithEvents btnFiles As System.Windows.Forms.Button
    Friend WithEvents btnEncryption As System.Windows.Forms.Button
    Friend WithEvents btnSys As System.Windows.Forms.Button
    Friend WithEvents btnControlTest As System.Windows.Forms.Button
    Friend WithEvents btnTemplates As System.Windows.Forms.Button
End Class
