<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HT503
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TextBox12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBox13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox47)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button26)
        Me.GroupBox1.Controls.Add(Me.CheckBox5)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button27)
        Me.GroupBox1.Controls.Add(Me.TextBox31)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.TextBox33)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TextBox32)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(513, 171)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Connection"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button11)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.TextBox17)
        Me.GroupBox2.Controls.Add(Me.Button13)
        Me.GroupBox2.Controls.Add(Me.TextBox18)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TextBox20)
        Me.GroupBox2.Controls.Add(Me.Button18)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.TextBox34)
        Me.GroupBox2.Controls.Add(Me.Button28)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 187)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(457, 171)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Status"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button29)
        Me.GroupBox4.Controls.Add(Me.Button30)
        Me.GroupBox4.Controls.Add(Me.Button33)
        Me.GroupBox4.Controls.Add(Me.Button32)
        Me.GroupBox4.Controls.Add(Me.TextBox35)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.TextBox19)
        Me.GroupBox4.Controls.Add(Me.Button31)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.TextBox36)
        Me.GroupBox4.Controls.Add(Me.Button34)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 366)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(427, 113)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Upgrade Mode"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.TextBox23)
        Me.GroupBox5.Controls.Add(Me.Button19)
        Me.GroupBox5.Controls.Add(Me.Button20)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 487)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(624, 55)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "HTTP Server"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button15)
        Me.GroupBox3.Controls.Add(Me.Button16)
        Me.GroupBox3.Controls.Add(Me.Button17)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Controls.Add(Me.Button25)
        Me.GroupBox3.Controls.Add(Me.TextBox28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.TextBox22)
        Me.GroupBox3.Controls.Add(Me.Button24)
        Me.GroupBox3.Controls.Add(Me.CheckBox3)
        Me.GroupBox3.Controls.Add(Me.Button22)
        Me.GroupBox3.Controls.Add(Me.Button23)
        Me.GroupBox3.Controls.Add(Me.CheckBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(640, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(474, 229)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Config Mode"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button36)
        Me.GroupBox9.Controls.Add(Me.TextBox37)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.TextBox38)
        Me.GroupBox9.Controls.Add(Me.Button37)
        Me.GroupBox9.Controls.Add(Me.Button39)
        Me.GroupBox9.Controls.Add(Me.TextBox40)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.TextBox39)
        Me.GroupBox9.Controls.Add(Me.Button38)
        Me.GroupBox9.Controls.Add(Me.Button41)
        Me.GroupBox9.Controls.Add(Me.TextBox41)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.ComboBox1)
        Me.GroupBox9.Controls.Add(Me.Button40)
        Me.GroupBox9.Controls.Add(Me.Button43)
        Me.GroupBox9.Controls.Add(Me.TextBox42)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Controls.Add(Me.ComboBox2)
        Me.GroupBox9.Controls.Add(Me.Button42)
        Me.GroupBox9.Controls.Add(Me.Button47)
        Me.GroupBox9.Controls.Add(Me.TextBox45)
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.TextBox44)
        Me.GroupBox9.Controls.Add(Me.Button46)
        Me.GroupBox9.Controls.Add(Me.Button45)
        Me.GroupBox9.Controls.Add(Me.TextBox43)
        Me.GroupBox9.Controls.Add(Me.Label5)
        Me.GroupBox9.Controls.Add(Me.ComboBox3)
        Me.GroupBox9.Controls.Add(Me.Button44)
        Me.GroupBox9.Location = New System.Drawing.Point(640, 245)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(637, 200)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Config Mode Network"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.TextBox8)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.TextBox7)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.TextBox6)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.TextBox9)
        Me.GroupBox6.Controls.Add(Me.CheckBox2)
        Me.GroupBox6.Controls.Add(Me.Button2)
        Me.GroupBox6.Location = New System.Drawing.Point(640, 453)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(590, 84)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Config File"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.TextBox29)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.TextBox27)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.TextBox26)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.TextBox25)
        Me.GroupBox7.Controls.Add(Me.Label20)
        Me.GroupBox7.Controls.Add(Me.TextBox24)
        Me.GroupBox7.Controls.Add(Me.Button21)
        Me.GroupBox7.Location = New System.Drawing.Point(640, 545)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(684, 84)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Firmware Upgrade"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.TextBox30)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.TextBox1)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.TextBox46)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.TextBox2)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.TextBox3)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.TextBox4)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.TextBox5)
        Me.GroupBox8.Controls.Add(Me.CheckBox1)
        Me.GroupBox8.Controls.Add(Me.Button1)
        Me.GroupBox8.Location = New System.Drawing.Point(640, 637)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(824, 84)
        Me.GroupBox8.TabIndex = 8
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Configuration Upload"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "IP"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(34, 21)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(110, 20)
        Me.TextBox12.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(150, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "password"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(218, 21)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(110, 20)
        Me.TextBox13.TabIndex = 12
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(334, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "prompt"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(388, 21)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(40, 20)
        Me.TextBox47.TabIndex = 14
        Me.TextBox47.Text = ">"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(434, 20)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(69, 23)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "Connect"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(8, 49)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(104, 23)
        Me.Button26.TabIndex = 16
        Me.Button26.Text = "Is Connected"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(118, 52)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 17
        Me.CheckBox5.Text = "connected"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(211, 49)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(90, 23)
        Me.Button7.TabIndex = 18
        Me.Button7.Text = "Disconnect"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(307, 49)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(76, 23)
        Me.Button27.TabIndex = 19
        Me.Button27.Text = "Get Mode"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(389, 50)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(110, 20)
        Me.TextBox31.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 82)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "command"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(69, 79)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(110, 20)
        Me.TextBox14.TabIndex = 22
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(185, 82)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "prompt"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(239, 79)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(40, 20)
        Me.TextBox33.TabIndex = 24
        Me.TextBox33.Text = ">"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(285, 78)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 23)
        Me.Button6.TabIndex = 25
        Me.Button6.Text = "Send Command"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 111)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "response"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(76, 108)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(380, 20)
        Me.TextBox32.TabIndex = 27
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(8, 136)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(76, 23)
        Me.Button14.TabIndex = 28
        Me.Button14.Text = "Show Log"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(90, 136)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(216, 23)
        Me.Button10.TabIndex = 29
        Me.Button10.Text = "Test IP From Tel Config File"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(8, 20)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(111, 23)
        Me.Button11.TabIndex = 30
        Me.Button11.Text = "Status To Log"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(125, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(97, 23)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "Get Version"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(228, 21)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(110, 20)
        Me.TextBox10.TabIndex = 32
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(8, 49)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(69, 23)
        Me.Button4.TabIndex = 33
        Me.Button4.Text = "Get MAC"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(83, 50)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(110, 20)
        Me.TextBox11.TabIndex = 34
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(199, 49)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(132, 23)
        Me.Button12.TabIndex = 35
        Me.Button12.Text = "Get FXS (Port 1)"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(337, 50)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(110, 20)
        Me.TextBox17.TabIndex = 36
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(8, 78)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(132, 23)
        Me.Button13.TabIndex = 37
        Me.Button13.Text = "Get FXO (Port 2)"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(146, 79)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(110, 20)
        Me.TextBox18.TabIndex = 38
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 111)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 39
        Me.Label23.Text = "reboot, wait for IP"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(153, 108)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(110, 20)
        Me.TextBox20.TabIndex = 40
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(269, 107)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(62, 23)
        Me.Button18.TabIndex = 41
        Me.Button18.Text = "Reboot"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 140)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "reset, wait for IP"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(146, 137)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(110, 20)
        Me.TextBox34.TabIndex = 43
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(262, 136)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(111, 23)
        Me.Button28.TabIndex = 44
        Me.Button28.Text = "Factory Reset"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(8, 20)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(111, 23)
        Me.Button29.TabIndex = 45
        Me.Button29.Text = "Enter Upgrade"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(125, 20)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(104, 23)
        Me.Button30.TabIndex = 46
        Me.Button30.Text = "Exit Upgrade"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(235, 20)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(118, 23)
        Me.Button33.TabIndex = 47
        Me.Button33.Text = "Commit Upgrade"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(8, 49)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(69, 23)
        Me.Button32.TabIndex = 48
        Me.Button32.Text = "Get URL"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(83, 50)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(110, 20)
        Me.TextBox35.TabIndex = 49
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(199, 53)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 50
        Me.Label25.Text = "URL"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(232, 50)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(110, 20)
        Me.TextBox19.TabIndex = 51
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(348, 49)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(69, 23)
        Me.Button31.TabIndex = 52
        Me.Button31.Text = "Set URL"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 82)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 53
        Me.Label26.Text = "new version"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(97, 79)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(110, 20)
        Me.TextBox36.TabIndex = 54
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(213, 78)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(146, 23)
        Me.Button34.TabIndex = 55
        Me.Button34.Text = "Upgrade To Version"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "document root"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(111, 21)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(220, 20)
        Me.TextBox23.TabIndex = 57
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(337, 20)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(139, 23)
        Me.Button19.TabIndex = 58
        Me.Button19.Text = "Start HTTP Server"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(482, 20)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(132, 23)
        Me.Button20.TabIndex = 59
        Me.Button20.Text = "Stop HTTP Server"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(8, 20)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(104, 23)
        Me.Button15.TabIndex = 60
        Me.Button15.Text = "Enter Config"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(118, 20)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(97, 23)
        Me.Button16.TabIndex = 61
        Me.Button16.Text = "Exit Config"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(221, 20)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(111, 23)
        Me.Button17.TabIndex = 62
        Me.Button17.Text = "Commit Config"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(8, 49)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(174, 23)
        Me.Button8.TabIndex = 63
        Me.Button8.Text = "Get Config Server Path"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(188, 50)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(110, 20)
        Me.TextBox15.TabIndex = 64
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 82)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 65
        Me.Label28.Text = "config server path"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(146, 79)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(110, 20)
        Me.TextBox16.TabIndex = 66
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(262, 78)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(174, 23)
        Me.Button9.TabIndex = 67
        Me.Button9.Text = "Set Config Server Path"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(8, 107)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(188, 23)
        Me.Button25.TabIndex = 68
        Me.Button25.Text = "Get Firmware Server Path"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(202, 108)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(110, 20)
        Me.TextBox28.TabIndex = 69
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 140)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 70
        Me.Label29.Text = "firmware server path"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(160, 137)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(110, 20)
        Me.TextBox22.TabIndex = 71
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(276, 136)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(188, 23)
        Me.Button24.TabIndex = 72
        Me.Button24.Text = "Set Firmware Server Path"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(8, 168)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 73
        Me.CheckBox3.Text = "check firmware on boot"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(192, 165)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(202, 23)
        Me.Button22.TabIndex = 74
        Me.Button22.Text = "Set Check Firmware On Boot"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(8, 194)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(202, 23)
        Me.Button23.TabIndex = 75
        Me.Button23.Text = "Get Check Firmware On Boot"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(216, 197)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 76
        Me.CheckBox4.Text = "checks firmware on boot"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(8, 20)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(118, 23)
        Me.Button36.TabIndex = 77
        Me.Button36.Text = "Get IP Address"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(132, 21)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(110, 20)
        Me.TextBox37.TabIndex = 78
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(248, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 79
        Me.Label30.Text = "IP address"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(330, 21)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(110, 20)
        Me.TextBox38.TabIndex = 80
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(446, 20)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(118, 23)
        Me.Button37.TabIndex = 81
        Me.Button37.Text = "Set IP Address"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(8, 49)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(125, 23)
        Me.Button39.TabIndex = 82
        Me.Button39.Text = "Get Subnet Mask"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(139, 50)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(110, 20)
        Me.TextBox40.TabIndex = 83
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(255, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 84
        Me.Label1.Text = "subnet mask"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(344, 50)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(110, 20)
        Me.TextBox39.TabIndex = 85
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(460, 49)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(125, 23)
        Me.Button38.TabIndex = 86
        Me.Button38.Text = "Set Subnet Mask"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(8, 78)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(132, 23)
        Me.Button41.TabIndex = 87
        Me.Button41.Text = "Get Network Mode"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(146, 79)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(110, 20)
        Me.TextBox41.TabIndex = 88
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(262, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "network mode"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"DHCP", "Static", "PPPoE"})
        Me.ComboBox1.Location = New System.Drawing.Point(358, 79)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox1.TabIndex = 90
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(444, 78)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(132, 23)
        Me.Button40.TabIndex = 91
        Me.Button40.Text = "Set Network Mode"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(8, 107)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(125, 23)
        Me.Button43.TabIndex = 92
        Me.Button43.Text = "Get Device Mode"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(139, 108)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(110, 20)
        Me.TextBox42.TabIndex = 93
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(255, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "device mode"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"NAT", "Bridge"})
        Me.ComboBox2.Location = New System.Drawing.Point(344, 108)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2.TabIndex = 95
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(430, 107)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(125, 23)
        Me.Button42.TabIndex = 96
        Me.Button42.Text = "Set Device Mode"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(8, 136)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(139, 23)
        Me.Button47.TabIndex = 97
        Me.Button47.Text = "Get Syslog Server"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(153, 137)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(110, 20)
        Me.TextBox45.TabIndex = 98
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(269, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "syslog server"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(372, 137)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(110, 20)
        Me.TextBox44.TabIndex = 100
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(488, 136)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(139, 23)
        Me.Button46.TabIndex = 101
        Me.Button46.Text = "Set Syslog Server"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(8, 165)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(132, 23)
        Me.Button45.TabIndex = 102
        Me.Button45.Text = "Get Syslog Level"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(146, 166)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(110, 20)
        Me.TextBox43.TabIndex = 103
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(262, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "syslog level"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"NONE", "DEBUG", "INFO", "WARNING", "ERROR"})
        Me.ComboBox3.Location = New System.Drawing.Point(358, 166)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox3.TabIndex = 105
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(444, 165)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(132, 23)
        Me.Button44.TabIndex = 106
        Me.Button44.Text = "Set Syslog Level"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 107
        Me.Label6.Text = "path"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(48, 21)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(220, 20)
        Me.TextBox8.TabIndex = 108
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(274, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 109
        Me.Label7.Text = "in file"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(335, 21)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(110, 20)
        Me.TextBox7.TabIndex = 110
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 111
        Me.Label8.Text = "out file"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(76, 50)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(110, 20)
        Me.TextBox6.TabIndex = 112
        Me.TextBox6.Text = "cfg"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(192, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 113
        Me.Label9.Text = "MAC"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(225, 50)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(110, 20)
        Me.TextBox9.TabIndex = 114
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(341, 52)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 115
        Me.CheckBox2.Text = "encrypt"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(420, 49)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(160, 23)
        Me.Button2.TabIndex = 116
        Me.Button2.Text = "Generate Config File"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 117
        Me.Label10.Text = "server IP"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(83, 21)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(110, 20)
        Me.TextBox29.TabIndex = 118
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(199, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 119
        Me.Label11.Text = "device IP"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(274, 21)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(110, 20)
        Me.TextBox27.TabIndex = 120
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(390, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 121
        Me.Label15.Text = "password"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(458, 21)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(110, 20)
        Me.TextBox26.TabIndex = 122
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 53)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 123
        Me.Label19.Text = "firmware path"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(111, 50)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(220, 20)
        Me.TextBox25.TabIndex = 124
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(337, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 125
        Me.Label20.Text = "new version"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(426, 50)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(110, 20)
        Me.TextBox24.TabIndex = 126
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(542, 49)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(132, 23)
        Me.Button21.TabIndex = 127
        Me.Button21.Text = "Upgrade Firmware"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 128
        Me.Label21.Text = "server IP"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(83, 21)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(110, 20)
        Me.TextBox30.TabIndex = 129
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(199, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 130
        Me.Label22.Text = "device IP"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(274, 21)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 20)
        Me.TextBox1.TabIndex = 131
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(390, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 132
        Me.Label31.Text = "mask"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(430, 21)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(110, 20)
        Me.TextBox46.TabIndex = 133
        Me.TextBox46.Text = "255.255.0.0"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(546, 24)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 134
        Me.Label32.Text = "password"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(614, 21)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(110, 20)
        Me.TextBox2.TabIndex = 135
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(8, 53)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 136
        Me.Label33.Text = "path"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(48, 50)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(220, 20)
        Me.TextBox3.TabIndex = 137
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(274, 53)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 138
        Me.Label34.Text = "in file"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(335, 50)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(110, 20)
        Me.TextBox4.TabIndex = 139
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(451, 53)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 140
        Me.Label35.Text = "out file"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(519, 50)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(50, 20)
        Me.TextBox5.TabIndex = 141
        Me.TextBox5.Text = "cfg"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(575, 52)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 142
        Me.CheckBox1.Text = "encrypt"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(654, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 23)
        Me.Button1.TabIndex = 143
        Me.Button1.Text = "Upload Configuration"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'HT503
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1472, 729)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Name = "HT503"
        Me.Text = "HT503"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
