<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Network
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Network))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxStop1 = New System.Windows.Forms.TextBox()
        Me.TextBoxStop2 = New System.Windows.Forms.TextBox()
        Me.TextBoxStop3 = New System.Windows.Forms.TextBox()
        Me.TextBoxStop4 = New System.Windows.Forms.TextBox()
        Me.TextBoxStart4 = New System.Windows.Forms.TextBox()
        Me.TextBoxStart3 = New System.Windows.Forms.TextBox()
        Me.TextBoxStart2 = New System.Windows.Forms.TextBox()
        Me.TextBoxStart1 = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBoxGate = New System.Windows.Forms.TextBox()
        Me.TextBoxDNS = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxIP5 = New System.Windows.Forms.TextBox()
        Me.TextBoxMask5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxMask4 = New System.Windows.Forms.TextBox()
        Me.TextBoxMask3 = New System.Windows.Forms.TextBox()
        Me.TextBoxMask2 = New System.Windows.Forms.TextBox()
        Me.TextBoxMask1 = New System.Windows.Forms.TextBox()
        Me.TextBoxIP4 = New System.Windows.Forms.TextBox()
        Me.TextBoxIP3 = New System.Windows.Forms.TextBox()
        Me.TextBoxIP2 = New System.Windows.Forms.TextBox()
        Me.TextBoxIP1 = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(321, 443)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Button9)
        Me.GroupBox4.Controls.Add(Me.Button7)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 374)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(296, 57)
        Me.GroupBox4.TabIndex = 62
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Network Utils"
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(193, 22)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 23)
        Me.Button10.TabIndex = 65
        Me.Button10.Text = "Show ARP"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(107, 22)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 23)
        Me.Button9.TabIndex = 64
        Me.Button9.Text = "Clear ARP"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(20, 22)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(81, 23)
        Me.Button7.TabIndex = 60
        Me.Button7.Text = "Ipconfig /all"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 47)
        Me.GroupBox3.TabIndex = 62
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "DHCP"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(168, 15)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(81, 23)
        Me.Button6.TabIndex = 43
        Me.Button6.Text = "Wait For IP"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(52, 15)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(81, 23)
        Me.Button3.TabIndex = 42
        Me.Button3.Text = "Set DHCP"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TextBoxStop1)
        Me.GroupBox2.Controls.Add(Me.TextBoxStop2)
        Me.GroupBox2.Controls.Add(Me.TextBoxStop3)
        Me.GroupBox2.Controls.Add(Me.TextBoxStop4)
        Me.GroupBox2.Controls.Add(Me.TextBoxStart4)
        Me.GroupBox2.Controls.Add(Me.TextBoxStart3)
        Me.GroupBox2.Controls.Add(Me.TextBoxStart2)
        Me.GroupBox2.Controls.Add(Me.TextBoxStart1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 292)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(296, 76)
        Me.GroupBox2.TabIndex = 61
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ping"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(98, 51)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 13)
        Me.Label14.TabIndex = 59
        Me.Label14.Text = "Stop"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(10, 30)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(81, 23)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "Ping Range"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(98, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "Start"
        '
        'TextBoxStop1
        '
        Me.TextBoxStop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStop1.Location = New System.Drawing.Point(147, 48)
        Me.TextBoxStop1.Name = "TextBoxStop1"
        Me.TextBoxStop1.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxStop1.TabIndex = 57
        Me.TextBoxStop1.Text = "169"
        Me.TextBoxStop1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxStop2
        '
        Me.TextBoxStop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStop2.Location = New System.Drawing.Point(183, 48)
        Me.TextBoxStop2.Name = "TextBoxStop2"
        Me.TextBoxStop2.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxStop2.TabIndex = 56
        Me.TextBoxStop2.Text = "254"
        Me.TextBoxStop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxStop3
        '
        Me.TextBoxStop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStop3.Location = New System.Drawing.Point(219, 48)
        Me.TextBoxStop3.Name = "TextBoxStop3"
        Me.TextBoxStop3.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxStop3.TabIndex = 55
        Me.TextBoxStop3.Text = "4"
        Me.TextBoxStop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxStop4
        '
        Me.TextBoxStop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStop4.Location = New System.Drawing.Point(255, 48)
        Me.TextBoxStop4.Name = "TextBoxStop4"
        Me.TextBoxStop4.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxStop4.TabIndex = 54
        Me.TextBoxStop4.Text = "30"
        Me.TextBoxStop4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxStart4
        '
        Me.TextBoxStart4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStart4.Location = New System.Drawing.Point(255, 22)
        Me.TextBoxStart4.Name = "TextBoxStart4"
        Me.TextBoxStart4.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxStart4.TabIndex = 53
        Me.TextBoxStart4.Text = "0"
        Me.TextBoxStart4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxStart3
        '
        Me.TextBoxStart3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStart3.Location = New System.Drawing.Point(219, 22)
        Me.TextBoxStart3.Name = "TextBoxStart3"
        Me.TextBoxStart3.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxStart3.TabIndex = 52
        Me.TextBoxStart3.Text = "0"
        Me.TextBoxStart3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxStart2
        '
        Me.TextBoxStart2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStart2.Location = New System.Drawing.Point(183, 22)
        Me.TextBoxStart2.Name = "TextBoxStart2"
        Me.TextBoxStart2.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxStart2.TabIndex = 51
        Me.TextBoxStart2.Text = "254"
        Me.TextBoxStart2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxStart1
        '
        Me.TextBoxStart1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxStart1.Location = New System.Drawing.Point(147, 22)
        Me.TextBoxStart1.Name = "TextBoxStart1"
        Me.TextBoxStart1.Size = New System.Drawing.Size(30, 20)
        Me.TextBoxStart1.TabIndex = 50
        Me.TextBoxStart1.Text = "169"
        Me.TextBoxStart1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TextBoxGate)
        Me.GroupBox1.Controls.Add(Me.TextBoxDNS)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.TextBoxIP5)
        Me.GroupBox1.Controls.Add(Me.TextBoxMask5)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBoxMask4)
        Me.GroupBox1.Controls.Add(Me.TextBoxMask3)
        Me.GroupBox1.Controls.Add(Me.TextBoxMask2)
        Me.GroupBox1.Controls.Add(Me.TextBoxMask1)
        Me.GroupBox1.Controls.Add(Me.TextBoxIP4)
        Me.GroupBox1.Controls.Add(Me.TextBoxIP3)
        Me.GroupBox1.Controls.Add(Me.TextBoxIP2)
        Me.GroupBox1.Controls.Add(Me.TextBoxIP1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 221)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Static"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(193, 186)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 23)
        Me.Button5.TabIndex = 50
        Me.Button5.Text = "Show"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(20, 186)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 23)
        Me.Button1.TabIndex = 28
        Me.Button1.Text = "Set"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(8, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "Gate"
        '
        'TextBoxGate
        '
        Me.TextBoxGate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGate.ForeColor = System.Drawing.Color.Black
        Me.TextBoxGate.Location = New System.Drawing.Point(44, 150)
        Me.TextBoxGate.Name = "TextBoxGate"
        Me.TextBoxGate.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxGate.TabIndex = 48
        Me.TextBoxGate.Text = "192.168.1.254"
        '
        'TextBoxDNS
        '
        Me.TextBoxDNS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDNS.ForeColor = System.Drawing.Color.Black
        Me.TextBoxDNS.Location = New System.Drawing.Point(182, 150)
        Me.TextBoxDNS.Name = "TextBoxDNS"
        Me.TextBoxDNS.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxDNS.TabIndex = 47
        Me.TextBoxDNS.Text = "192.168.1.254"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(148, 153)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(30, 13)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "DNS"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(8, 127)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "IP 5"
        '
        'TextBoxIP5
        '
        Me.TextBoxIP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIP5.ForeColor = System.Drawing.Color.Black
        Me.TextBoxIP5.Location = New System.Drawing.Point(44, 124)
        Me.TextBoxIP5.Name = "TextBoxIP5"
        Me.TextBoxIP5.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxIP5.TabIndex = 44
        '
        'TextBoxMask5
        '
        Me.TextBoxMask5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMask5.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMask5.Location = New System.Drawing.Point(182, 124)
        Me.TextBoxMask5.Name = "TextBoxMask5"
        Me.TextBoxMask5.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxMask5.TabIndex = 39
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(148, 127)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "Mask"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(149, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Mask"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(8, 101)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "IP 4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(149, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Mask"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(107, 186)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 23)
        Me.Button4.TabIndex = 43
        Me.Button4.Text = "Clear"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "IP 3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(149, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Mask"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "IP 2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(149, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Mask"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "IP 1"
        '
        'TextBoxMask4
        '
        Me.TextBoxMask4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMask4.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMask4.Location = New System.Drawing.Point(182, 98)
        Me.TextBoxMask4.Name = "TextBoxMask4"
        Me.TextBoxMask4.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxMask4.TabIndex = 27
        '
        'TextBoxMask3
        '
        Me.TextBoxMask3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMask3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMask3.Location = New System.Drawing.Point(182, 72)
        Me.TextBoxMask3.Name = "TextBoxMask3"
        Me.TextBoxMask3.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxMask3.TabIndex = 26
        Me.TextBoxMask3.Text = "255.255.0.0"
        '
        'TextBoxMask2
        '
        Me.TextBoxMask2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMask2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMask2.Location = New System.Drawing.Point(182, 46)
        Me.TextBoxMask2.Name = "TextBoxMask2"
        Me.TextBoxMask2.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxMask2.TabIndex = 25
        Me.TextBoxMask2.Text = "255.255.255.0"
        '
        'TextBoxMask1
        '
        Me.TextBoxMask1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMask1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxMask1.Location = New System.Drawing.Point(182, 20)
        Me.TextBoxMask1.Name = "TextBoxMask1"
        Me.TextBoxMask1.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxMask1.TabIndex = 24
        Me.TextBoxMask1.Text = "255.255.255.0"
        '
        'TextBoxIP4
        '
        Me.TextBoxIP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIP4.ForeColor = System.Drawing.Color.Black
        Me.TextBoxIP4.Location = New System.Drawing.Point(44, 98)
        Me.TextBoxIP4.Name = "TextBoxIP4"
        Me.TextBoxIP4.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxIP4.TabIndex = 23
        '
        'TextBoxIP3
        '
        Me.TextBoxIP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIP3.ForeColor = System.Drawing.Color.Black
        Me.TextBoxIP3.Location = New System.Drawing.Point(44, 72)
        Me.TextBoxIP3.Name = "TextBoxIP3"
        Me.TextBoxIP3.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxIP3.TabIndex = 22
        Me.TextBoxIP3.Text = "169.254.0.250"
        '
        'TextBoxIP2
        '
        Me.TextBoxIP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIP2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxIP2.Location = New System.Drawing.Point(44, 46)
        Me.TextBoxIP2.Name = "TextBoxIP2"
        Me.TextBoxIP2.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxIP2.TabIndex = 21
        Me.TextBoxIP2.Text = "192.168.2.250"
        '
        'TextBoxIP1
        '
        Me.TextBoxIP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxIP1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxIP1.Location = New System.Drawing.Point(44, 20)
        Me.TextBoxIP1.Name = "TextBoxIP1"
        Me.TextBoxIP1.Size = New System.Drawing.Size(103, 20)
        Me.TextBoxIP1.TabIndex = 20
        Me.TextBoxIP1.Text = "192.168.1.250"
        '
        'Network
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(321, 443)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(329, 477)
        Me.MinimumSize = New System.Drawing.Size(329, 477)
        Me.Name = "Network"
        Me.Text = "Network"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxMask5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBoxMask4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMask3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMask2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMask1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIP4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIP3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIP2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIP1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBoxIP5 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGate As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDNS As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStart1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStart4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStart2 As System.Windows.Forms.TextBox
    Private WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxStop1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStop2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStop3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStop4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBoxStart3 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
