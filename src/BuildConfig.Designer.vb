<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuildConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuildConfig))
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupID = New System.Windows.Forms.TextBox()
        Me.ModelSelector = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnProgramLine = New System.Windows.Forms.Button()
        Me.btnProgramLineTel = New System.Windows.Forms.Button()
        Me.btnProgramLineRadio = New System.Windows.Forms.Button()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.btnProgramPhone = New System.Windows.Forms.Button()
        Me.btnProgramPhoneTel = New System.Windows.Forms.Button()
        Me.btnProgramPhoneRadio = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnProgramSystem = New System.Windows.Forms.Button()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox15.Controls.Add(Me.Label1)
        Me.GroupBox15.Controls.Add(Me.Label8)
        Me.GroupBox15.Controls.Add(Me.GroupID)
        Me.GroupBox15.Controls.Add(Me.ModelSelector)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox15.Location = New System.Drawing.Point(109, 12)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(187, 76)
        Me.GroupBox15.TabIndex = 44
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Parameters"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(11, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Group ID"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(11, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Model"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupID
        '
        Me.GroupID.BackColor = System.Drawing.Color.White
        Me.GroupID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupID.Location = New System.Drawing.Point(96, 19)
        Me.GroupID.Name = "GroupID"
        Me.GroupID.Size = New System.Drawing.Size(85, 20)
        Me.GroupID.TabIndex = 36
        Me.GroupID.Text = "1234-5678"
        Me.GroupID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ModelSelector
        '
        Me.ModelSelector.BackColor = System.Drawing.Color.White
        Me.ModelSelector.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModelSelector.FormattingEnabled = True
        Me.ModelSelector.Items.AddRange(New Object() {"Voice/Fax", "Modem", "RingDown", "PBX"})
        Me.ModelSelector.Location = New System.Drawing.Point(96, 45)
        Me.ModelSelector.Name = "ModelSelector"
        Me.ModelSelector.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ModelSelector.Size = New System.Drawing.Size(85, 21)
        Me.ModelSelector.TabIndex = 41
        Me.ModelSelector.Text = "VoiceFax"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.btnProgramLine)
        Me.GroupBox4.Controls.Add(Me.btnProgramLineTel)
        Me.GroupBox4.Controls.Add(Me.btnProgramLineRadio)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(175, 86)
        Me.GroupBox4.TabIndex = 45
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "MASTER"
        '
        'btnProgramLine
        '
        Me.btnProgramLine.BackColor = System.Drawing.Color.Gainsboro
        Me.btnProgramLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgramLine.ForeColor = System.Drawing.Color.Blue
        Me.btnProgramLine.Location = New System.Drawing.Point(15, 19)
        Me.btnProgramLine.Name = "btnProgramLine"
        Me.btnProgramLine.Size = New System.Drawing.Size(156, 23)
        Me.btnProgramLine.TabIndex = 2
        Me.btnProgramLine.Text = "Device"
        Me.btnProgramLine.UseVisualStyleBackColor = False
        '
        'btnProgramLineTel
        '
        Me.btnProgramLineTel.BackColor = System.Drawing.Color.Gainsboro
        Me.btnProgramLineTel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgramLineTel.ForeColor = System.Drawing.Color.Blue
        Me.btnProgramLineTel.Location = New System.Drawing.Point(15, 48)
        Me.btnProgramLineTel.Name = "btnProgramLineTel"
        Me.btnProgramLineTel.Size = New System.Drawing.Size(75, 23)
        Me.btnProgramLineTel.TabIndex = 40
        Me.btnProgramLineTel.Text = "Tel"
        Me.btnProgramLineTel.UseVisualStyleBackColor = False
        '
        'btnProgramLineRadio
        '
        Me.btnProgramLineRadio.BackColor = System.Drawing.Color.Gainsboro
        Me.btnProgramLineRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgramLineRadio.ForeColor = System.Drawing.Color.Blue
        Me.btnProgramLineRadio.Location = New System.Drawing.Point(96, 48)
        Me.btnProgramLineRadio.Name = "btnProgramLineRadio"
        Me.btnProgramLineRadio.Size = New System.Drawing.Size(75, 23)
        Me.btnProgramLineRadio.TabIndex = 41
        Me.btnProgramLineRadio.Text = "Radio"
        Me.btnProgramLineRadio.UseVisualStyleBackColor = False
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox18.Controls.Add(Me.btnProgramPhone)
        Me.GroupBox18.Controls.Add(Me.btnProgramPhoneTel)
        Me.GroupBox18.Controls.Add(Me.btnProgramPhoneRadio)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox18.Location = New System.Drawing.Point(193, 65)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(175, 86)
        Me.GroupBox18.TabIndex = 46
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "REMOTE"
        '
        'btnProgramPhone
        '
        Me.btnProgramPhone.BackColor = System.Drawing.Color.Gainsboro
        Me.btnProgramPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgramPhone.ForeColor = System.Drawing.Color.Blue
        Me.btnProgramPhone.Location = New System.Drawing.Point(15, 19)
        Me.btnProgramPhone.Name = "btnProgramPhone"
        Me.btnProgramPhone.Size = New System.Drawing.Size(156, 23)
        Me.btnProgramPhone.TabIndex = 42
        Me.btnProgramPhone.Text = "Device"
        Me.btnProgramPhone.UseVisualStyleBackColor = False
        '
        'btnProgramPhoneTel
        '
        Me.btnProgramPhoneTel.BackColor = System.Drawing.Color.Gainsboro
        Me.btnProgramPhoneTel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgramPhoneTel.ForeColor = System.Drawing.Color.Blue
        Me.btnProgramPhoneTel.Location = New System.Drawing.Point(15, 48)
        Me.btnProgramPhoneTel.Name = "btnProgramPhoneTel"
        Me.btnProgramPhoneTel.Size = New System.Drawing.Size(75, 23)
        Me.btnProgramPhoneTel.TabIndex = 40
        Me.btnProgramPhoneTel.Text = "Tel"
        Me.btnProgramPhoneTel.UseVisualStyleBackColor = False
        '
        'btnProgramPhoneRadio
        '
        Me.btnProgramPhoneRadio.BackColor = System.Drawing.Color.Gainsboro
        Me.btnProgramPhoneRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgramPhoneRadio.ForeColor = System.Drawing.Color.Blue
        Me.btnProgramPhoneRadio.Location = New System.Drawing.Point(96, 48)
        Me.btnProgramPhoneRadio.Name = "btnProgramPhoneRadio"
        Me.btnProgramPhoneRadio.Size = New System.Drawing.Size(75, 23)
        Me.btnProgramPhoneRadio.TabIndex = 41
        Me.btnProgramPhoneRadio.Text = "Radio"
        Me.btnProgramPhoneRadio.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.btnProgramSystem)
        Me.GroupBox3.Controls.Add(Me.GroupBox18)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(380, 165)
        Me.GroupBox3.TabIndex = 47
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "SYSTEM"
        '
        'btnProgramSystem
        '
        Me.btnProgramSystem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnProgramSystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProgramSystem.ForeColor = System.Drawing.Color.Black
        Me.btnProgramSystem.Location = New System.Drawing.Point(27, 25)
        Me.btnProgramSystem.Name = "btnProgramSystem"
        Me.btnProgramSystem.Size = New System.Drawing.Size(337, 34)
        Me.btnProgramSystem.TabIndex = 1
        Me.btnProgramSystem.Text = "System"
        Me.btnProgramSystem.UseVisualStyleBackColor = False
        '
        'BuildConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(407, 274)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox15)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(415, 308)
        Me.MinimumSize = New System.Drawing.Size(415, 308)
        Me.Name = "BuildConfig"
        Me.Text = "Build-Config"
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents GroupID As System.Windows.Forms.TextBox
    Friend WithEvents ModelSelector As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnProgramLine As System.Windows.Forms.Button
    Friend WithEvents btnProgramLineTel As System.Windows.Forms.Button
    Friend WithEvents btnProgramLineRadio As System.Windows.Forms.Button
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents btnProgramPhone As System.Windows.Forms.Button
    Friend WithEvents btnProgramPhoneTel As System.Windows.Forms.Button
    Friend WithEvents btnProgramPhoneRadio As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnProgramSystem As System.Windows.Forms.Button
End Class
