<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BuildInputs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BuildInputs))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.HT503CfgDeviceIP = New System.Windows.Forms.TextBox()
        Me.HT503CfgOutfile = New System.Windows.Forms.TextBox()
        Me.HT503CfgServerIP = New System.Windows.Forms.TextBox()
        Me.HT503CfgPassword = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.HT503FwrDeviceIP = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.HT503FwrNewVersion = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HT503FwrPassword = New System.Windows.Forms.TextBox()
        Me.HT503FwrServerIP = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.WS5FwrUserName = New System.Windows.Forms.TextBox()
        Me.WS5FwrDeviceIP = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.WS5FwrNewVersion = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.WS5FwrPassword = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.WS5CfgDeviceIP = New System.Windows.Forms.TextBox()
        Me.WS5CfgUserName = New System.Windows.Forms.TextBox()
        Me.WS5CfgPassword = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.WS5PhoneCfgFilePath = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.WS5FwrFilePath = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.WS5LineCfgFilePath = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PhoneVoiceFaxFile = New System.Windows.Forms.TextBox()
        Me.LineVoiceFaxFile = New System.Windows.Forms.TextBox()
        Me.PhoneModemFile = New System.Windows.Forms.TextBox()
        Me.LineModemFile = New System.Windows.Forms.TextBox()
        Me.PhonePBXFile = New System.Windows.Forms.TextBox()
        Me.LinePBXFile = New System.Windows.Forms.TextBox()
        Me.PhoneRingDownFile = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.HT503CfgFilePath = New System.Windows.Forms.TextBox()
        Me.HT503FwrFilePath = New System.Windows.Forms.TextBox()
        Me.LineRingDownFile = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(294, 525)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 36)
        Me.Button1.TabIndex = 122
        Me.Button1.Text = "Restore Defaults"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.HT503CfgDeviceIP)
        Me.GroupBox2.Controls.Add(Me.HT503CfgOutfile)
        Me.GroupBox2.Controls.Add(Me.HT503CfgServerIP)
        Me.GroupBox2.Controls.Add(Me.HT503CfgPassword)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(476, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(222, 108)
        Me.GroupBox2.TabIndex = 126
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Config Parameters"
        '
        'HT503CfgDeviceIP
        '
        Me.HT503CfgDeviceIP.BackColor = System.Drawing.Color.White
        Me.HT503CfgDeviceIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503CfgDeviceIP.ForeColor = System.Drawing.Color.Black
        Me.HT503CfgDeviceIP.Location = New System.Drawing.Point(112, 39)
        Me.HT503CfgDeviceIP.Name = "HT503CfgDeviceIP"
        Me.HT503CfgDeviceIP.Size = New System.Drawing.Size(100, 20)
        Me.HT503CfgDeviceIP.TabIndex = 122
        Me.HT503CfgDeviceIP.Text = "192.168.2.1"
        '
        'HT503CfgOutfile
        '
        Me.HT503CfgOutfile.BackColor = System.Drawing.Color.White
        Me.HT503CfgOutfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503CfgOutfile.ForeColor = System.Drawing.Color.Black
        Me.HT503CfgOutfile.Location = New System.Drawing.Point(112, 80)
        Me.HT503CfgOutfile.Name = "HT503CfgOutfile"
        Me.HT503CfgOutfile.Size = New System.Drawing.Size(100, 20)
        Me.HT503CfgOutfile.TabIndex = 126
        Me.HT503CfgOutfile.Text = "cfg"
        '
        'HT503CfgServerIP
        '
        Me.HT503CfgServerIP.BackColor = System.Drawing.Color.White
        Me.HT503CfgServerIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503CfgServerIP.ForeColor = System.Drawing.Color.Black
        Me.HT503CfgServerIP.Location = New System.Drawing.Point(6, 39)
        Me.HT503CfgServerIP.Name = "HT503CfgServerIP"
        Me.HT503CfgServerIP.Size = New System.Drawing.Size(100, 20)
        Me.HT503CfgServerIP.TabIndex = 133
        Me.HT503CfgServerIP.Text = "192.168.2.250"
        '
        'HT503CfgPassword
        '
        Me.HT503CfgPassword.BackColor = System.Drawing.Color.White
        Me.HT503CfgPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503CfgPassword.ForeColor = System.Drawing.Color.Black
        Me.HT503CfgPassword.Location = New System.Drawing.Point(6, 80)
        Me.HT503CfgPassword.Name = "HT503CfgPassword"
        Me.HT503CfgPassword.Size = New System.Drawing.Size(100, 20)
        Me.HT503CfgPassword.TabIndex = 123
        Me.HT503CfgPassword.Text = "admin"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(3, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 16)
        Me.Label18.TabIndex = 134
        Me.Label18.Text = "server IP"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(109, 62)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 15)
        Me.Label17.TabIndex = 131
        Me.Label17.Text = "outfile (+MAC)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(6, 62)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 16)
        Me.Label14.TabIndex = 128
        Me.Label14.Text = "password"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(106, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 16)
        Me.Label13.TabIndex = 127
        Me.Label13.Text = "device IP"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.HT503FwrDeviceIP)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.HT503FwrNewVersion)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.HT503FwrPassword)
        Me.GroupBox1.Controls.Add(Me.HT503FwrServerIP)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(476, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(222, 107)
        Me.GroupBox1.TabIndex = 125
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Firmware Parameters"
        '
        'HT503FwrDeviceIP
        '
        Me.HT503FwrDeviceIP.BackColor = System.Drawing.Color.White
        Me.HT503FwrDeviceIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503FwrDeviceIP.ForeColor = System.Drawing.Color.Black
        Me.HT503FwrDeviceIP.Location = New System.Drawing.Point(113, 36)
        Me.HT503FwrDeviceIP.Name = "HT503FwrDeviceIP"
        Me.HT503FwrDeviceIP.Size = New System.Drawing.Size(100, 20)
        Me.HT503FwrDeviceIP.TabIndex = 108
        Me.HT503FwrDeviceIP.Text = "192.168.2.1"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(7, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 112
        Me.Label7.Text = "password"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HT503FwrNewVersion
        '
        Me.HT503FwrNewVersion.BackColor = System.Drawing.Color.White
        Me.HT503FwrNewVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503FwrNewVersion.ForeColor = System.Drawing.Color.Black
        Me.HT503FwrNewVersion.Location = New System.Drawing.Point(113, 78)
        Me.HT503FwrNewVersion.Name = "HT503FwrNewVersion"
        Me.HT503FwrNewVersion.Size = New System.Drawing.Size(100, 20)
        Me.HT503FwrNewVersion.TabIndex = 114
        Me.HT503FwrNewVersion.Text = "1.0.5.10"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(110, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "device IP"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(4, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "server IP"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(110, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 15)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "new version"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HT503FwrPassword
        '
        Me.HT503FwrPassword.BackColor = System.Drawing.Color.White
        Me.HT503FwrPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503FwrPassword.ForeColor = System.Drawing.Color.Black
        Me.HT503FwrPassword.Location = New System.Drawing.Point(7, 78)
        Me.HT503FwrPassword.Name = "HT503FwrPassword"
        Me.HT503FwrPassword.Size = New System.Drawing.Size(100, 20)
        Me.HT503FwrPassword.TabIndex = 109
        Me.HT503FwrPassword.Text = "admin"
        '
        'HT503FwrServerIP
        '
        Me.HT503FwrServerIP.BackColor = System.Drawing.Color.White
        Me.HT503FwrServerIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503FwrServerIP.ForeColor = System.Drawing.Color.Black
        Me.HT503FwrServerIP.Location = New System.Drawing.Point(7, 36)
        Me.HT503FwrServerIP.Name = "HT503FwrServerIP"
        Me.HT503FwrServerIP.Size = New System.Drawing.Size(100, 20)
        Me.HT503FwrServerIP.TabIndex = 116
        Me.HT503FwrServerIP.Text = "192.168.2.250"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.GroupBox17)
        Me.GroupBox7.Controls.Add(Me.GroupBox16)
        Me.GroupBox7.Controls.Add(Me.GroupBox12)
        Me.GroupBox7.Controls.Add(Me.GroupBox13)
        Me.GroupBox7.Controls.Add(Me.GroupBox14)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(12, 266)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(694, 248)
        Me.GroupBox7.TabIndex = 124
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Radio (WS5)"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label29)
        Me.GroupBox17.Controls.Add(Me.WS5FwrUserName)
        Me.GroupBox17.Controls.Add(Me.WS5FwrDeviceIP)
        Me.GroupBox17.Controls.Add(Me.Label11)
        Me.GroupBox17.Controls.Add(Me.WS5FwrNewVersion)
        Me.GroupBox17.Controls.Add(Me.Label12)
        Me.GroupBox17.Controls.Add(Me.Label16)
        Me.GroupBox17.Controls.Add(Me.WS5FwrPassword)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox17.Location = New System.Drawing.Point(464, 19)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(222, 107)
        Me.GroupBox17.TabIndex = 121
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Firmware Parameters"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(7, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 16)
        Me.Label29.TabIndex = 119
        Me.Label29.Text = "username"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WS5FwrUserName
        '
        Me.WS5FwrUserName.BackColor = System.Drawing.Color.White
        Me.WS5FwrUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WS5FwrUserName.ForeColor = System.Drawing.Color.Black
        Me.WS5FwrUserName.Location = New System.Drawing.Point(6, 40)
        Me.WS5FwrUserName.Name = "WS5FwrUserName"
        Me.WS5FwrUserName.Size = New System.Drawing.Size(100, 20)
        Me.WS5FwrUserName.TabIndex = 118
        Me.WS5FwrUserName.Text = "ubnt"
        '
        'WS5FwrDeviceIP
        '
        Me.WS5FwrDeviceIP.BackColor = System.Drawing.Color.White
        Me.WS5FwrDeviceIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WS5FwrDeviceIP.ForeColor = System.Drawing.Color.Black
        Me.WS5FwrDeviceIP.Location = New System.Drawing.Point(112, 40)
        Me.WS5FwrDeviceIP.Name = "WS5FwrDeviceIP"
        Me.WS5FwrDeviceIP.Size = New System.Drawing.Size(100, 20)
        Me.WS5FwrDeviceIP.TabIndex = 108
        Me.WS5FwrDeviceIP.Text = "192.168.1.20"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(7, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 16)
        Me.Label11.TabIndex = 112
        Me.Label11.Text = "password"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WS5FwrNewVersion
        '
        Me.WS5FwrNewVersion.BackColor = System.Drawing.Color.White
        Me.WS5FwrNewVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WS5FwrNewVersion.ForeColor = System.Drawing.Color.Black
        Me.WS5FwrNewVersion.Location = New System.Drawing.Point(112, 82)
        Me.WS5FwrNewVersion.Name = "WS5FwrNewVersion"
        Me.WS5FwrNewVersion.Size = New System.Drawing.Size(100, 20)
        Me.WS5FwrNewVersion.TabIndex = 114
        Me.WS5FwrNewVersion.Text = "3.6.1"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(109, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 16)
        Me.Label12.TabIndex = 111
        Me.Label12.Text = "device IP"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(109, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 15)
        Me.Label16.TabIndex = 115
        Me.Label16.Text = "new version"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WS5FwrPassword
        '
        Me.WS5FwrPassword.BackColor = System.Drawing.Color.White
        Me.WS5FwrPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WS5FwrPassword.ForeColor = System.Drawing.Color.Black
        Me.WS5FwrPassword.Location = New System.Drawing.Point(6, 82)
        Me.WS5FwrPassword.Name = "WS5FwrPassword"
        Me.WS5FwrPassword.Size = New System.Drawing.Size(100, 20)
        Me.WS5FwrPassword.TabIndex = 109
        Me.WS5FwrPassword.Text = "ubnt"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.WS5CfgDeviceIP)
        Me.GroupBox16.Controls.Add(Me.WS5CfgUserName)
        Me.GroupBox16.Controls.Add(Me.WS5CfgPassword)
        Me.GroupBox16.Controls.Add(Me.Label3)
        Me.GroupBox16.Controls.Add(Me.Label9)
        Me.GroupBox16.Controls.Add(Me.Label10)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox16.Location = New System.Drawing.Point(464, 132)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(222, 108)
        Me.GroupBox16.TabIndex = 135
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Config Parameters"
        '
        'WS5CfgDeviceIP
        '
        Me.WS5CfgDeviceIP.BackColor = System.Drawing.Color.White
        Me.WS5CfgDeviceIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WS5CfgDeviceIP.ForeColor = System.Drawing.Color.Black
        Me.WS5CfgDeviceIP.Location = New System.Drawing.Point(112, 39)
        Me.WS5CfgDeviceIP.Name = "WS5CfgDeviceIP"
        Me.WS5CfgDeviceIP.Size = New System.Drawing.Size(100, 20)
        Me.WS5CfgDeviceIP.TabIndex = 122
        Me.WS5CfgDeviceIP.Text = "192.168.1.20"
        '
        'WS5CfgUserName
        '
        Me.WS5CfgUserName.BackColor = System.Drawing.Color.White
        Me.WS5CfgUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WS5CfgUserName.ForeColor = System.Drawing.Color.Black
        Me.WS5CfgUserName.Location = New System.Drawing.Point(6, 39)
        Me.WS5CfgUserName.Name = "WS5CfgUserName"
        Me.WS5CfgUserName.Size = New System.Drawing.Size(100, 20)
        Me.WS5CfgUserName.TabIndex = 126
        Me.WS5CfgUserName.Text = "ubnt"
        '
        'WS5CfgPassword
        '
        Me.WS5CfgPassword.BackColor = System.Drawing.Color.White
        Me.WS5CfgPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WS5CfgPassword.ForeColor = System.Drawing.Color.Black
        Me.WS5CfgPassword.Location = New System.Drawing.Point(7, 82)
        Me.WS5CfgPassword.Name = "WS5CfgPassword"
        Me.WS5CfgPassword.Size = New System.Drawing.Size(100, 20)
        Me.WS5CfgPassword.TabIndex = 123
        Me.WS5CfgPassword.Text = "ubnt"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 15)
        Me.Label3.TabIndex = 131
        Me.Label3.Text = "username"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(7, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "password"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(106, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 127
        Me.Label10.Text = "device IP"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Button10)
        Me.GroupBox12.Controls.Add(Me.WS5PhoneCfgFilePath)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(6, 132)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(452, 51)
        Me.GroupBox12.TabIndex = 12
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Remote Config File"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(371, 17)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "Browse"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'WS5PhoneCfgFilePath
        '
        Me.WS5PhoneCfgFilePath.BackColor = System.Drawing.Color.White
        Me.WS5PhoneCfgFilePath.Location = New System.Drawing.Point(6, 19)
        Me.WS5PhoneCfgFilePath.Name = "WS5PhoneCfgFilePath"
        Me.WS5PhoneCfgFilePath.Size = New System.Drawing.Size(359, 20)
        Me.WS5PhoneCfgFilePath.TabIndex = 0
        Me.WS5PhoneCfgFilePath.Text = "C:\valmezo\cfg\ZipLine58\P1L1\WS5\3.6.1\Radio Remote ZipLine58 2.0.0.0.cfg"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Button11)
        Me.GroupBox13.Controls.Add(Me.WS5FwrFilePath)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(452, 50)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Firmware File"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(371, 17)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 1
        Me.Button11.Text = "Browse"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'WS5FwrFilePath
        '
        Me.WS5FwrFilePath.BackColor = System.Drawing.Color.White
        Me.WS5FwrFilePath.Location = New System.Drawing.Point(6, 19)
        Me.WS5FwrFilePath.Name = "WS5FwrFilePath"
        Me.WS5FwrFilePath.Size = New System.Drawing.Size(359, 20)
        Me.WS5FwrFilePath.TabIndex = 0
        Me.WS5FwrFilePath.Text = "C:\valmezo\fwr\ZipLine58\P1L1\WS5\3.6.1\WispStation5-v3.6.1.build4866.bin"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Button12)
        Me.GroupBox14.Controls.Add(Me.WS5LineCfgFilePath)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox14.Location = New System.Drawing.Point(6, 75)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(452, 51)
        Me.GroupBox14.TabIndex = 11
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Master Config File"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(371, 17)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "Browse"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'WS5LineCfgFilePath
        '
        Me.WS5LineCfgFilePath.BackColor = System.Drawing.Color.White
        Me.WS5LineCfgFilePath.Location = New System.Drawing.Point(6, 19)
        Me.WS5LineCfgFilePath.Name = "WS5LineCfgFilePath"
        Me.WS5LineCfgFilePath.Size = New System.Drawing.Size(359, 20)
        Me.WS5LineCfgFilePath.TabIndex = 0
        Me.WS5LineCfgFilePath.Text = "C:\valmezo\cfg\ZipLine58\P1L1\WS5\3.6.1\Radio Master ZipLine58 2.0.0.0.cfg"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.PhoneVoiceFaxFile)
        Me.GroupBox8.Controls.Add(Me.LineVoiceFaxFile)
        Me.GroupBox8.Controls.Add(Me.PhoneModemFile)
        Me.GroupBox8.Controls.Add(Me.LineModemFile)
        Me.GroupBox8.Controls.Add(Me.PhonePBXFile)
        Me.GroupBox8.Controls.Add(Me.LinePBXFile)
        Me.GroupBox8.Controls.Add(Me.PhoneRingDownFile)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.Button9)
        Me.GroupBox8.Controls.Add(Me.Button8)
        Me.GroupBox8.Controls.Add(Me.HT503CfgFilePath)
        Me.GroupBox8.Controls.Add(Me.HT503FwrFilePath)
        Me.GroupBox8.Controls.Add(Me.LineRingDownFile)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(694, 248)
        Me.GroupBox8.TabIndex = 123
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Tel (HT-503)"
        '
        'PhoneVoiceFaxFile
        '
        Me.PhoneVoiceFaxFile.BackColor = System.Drawing.Color.White
        Me.PhoneVoiceFaxFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneVoiceFaxFile.Location = New System.Drawing.Point(242, 134)
        Me.PhoneVoiceFaxFile.Name = "PhoneVoiceFaxFile"
        Me.PhoneVoiceFaxFile.Size = New System.Drawing.Size(150, 20)
        Me.PhoneVoiceFaxFile.TabIndex = 37
        Me.PhoneVoiceFaxFile.Text = "Tel Remote VoiceFax 2.0.0.0.txt"
        '
        'LineVoiceFaxFile
        '
        Me.LineVoiceFaxFile.BackColor = System.Drawing.Color.White
        Me.LineVoiceFaxFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineVoiceFaxFile.Location = New System.Drawing.Point(86, 134)
        Me.LineVoiceFaxFile.Name = "LineVoiceFaxFile"
        Me.LineVoiceFaxFile.Size = New System.Drawing.Size(150, 20)
        Me.LineVoiceFaxFile.TabIndex = 36
        Me.LineVoiceFaxFile.Text = "Tel Master VoiceFax 2.0.0.0.txt"
        '
        'PhoneModemFile
        '
        Me.PhoneModemFile.BackColor = System.Drawing.Color.White
        Me.PhoneModemFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneModemFile.Location = New System.Drawing.Point(242, 160)
        Me.PhoneModemFile.Name = "PhoneModemFile"
        Me.PhoneModemFile.Size = New System.Drawing.Size(150, 20)
        Me.PhoneModemFile.TabIndex = 35
        Me.PhoneModemFile.Text = "Tel Remote Modem 2.0.0.0.txt"
        '
        'LineModemFile
        '
        Me.LineModemFile.BackColor = System.Drawing.Color.White
        Me.LineModemFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineModemFile.Location = New System.Drawing.Point(86, 160)
        Me.LineModemFile.Name = "LineModemFile"
        Me.LineModemFile.Size = New System.Drawing.Size(150, 20)
        Me.LineModemFile.TabIndex = 34
        Me.LineModemFile.Text = "Tel Master Modem 2.0.0.0.txt"
        '
        'PhonePBXFile
        '
        Me.PhonePBXFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PhonePBXFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhonePBXFile.Location = New System.Drawing.Point(242, 212)
        Me.PhonePBXFile.Name = "PhonePBXFile"
        Me.PhonePBXFile.Size = New System.Drawing.Size(150, 20)
        Me.PhonePBXFile.TabIndex = 33
        Me.PhonePBXFile.Text = "Phone PBX 2.0.0.0.txt"
        '
        'LinePBXFile
        '
        Me.LinePBXFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LinePBXFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinePBXFile.Location = New System.Drawing.Point(86, 212)
        Me.LinePBXFile.Name = "LinePBXFile"
        Me.LinePBXFile.Size = New System.Drawing.Size(150, 20)
        Me.LinePBXFile.TabIndex = 32
        Me.LinePBXFile.Text = "Line PBX 2.0.0.0.txt"
        '
        'PhoneRingDownFile
        '
        Me.PhoneRingDownFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PhoneRingDownFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhoneRingDownFile.Location = New System.Drawing.Point(242, 186)
        Me.PhoneRingDownFile.Name = "PhoneRingDownFile"
        Me.PhoneRingDownFile.Size = New System.Drawing.Size(150, 20)
        Me.PhoneRingDownFile.TabIndex = 31
        Me.PhoneRingDownFile.Text = "Phone RingDown 2.0.0.0.txt"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(300, 118)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 13)
        Me.Label26.TabIndex = 30
        Me.Label26.Tag = ""
        Me.Label26.Text = "Remote"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(147, 118)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(39, 13)
        Me.Label23.TabIndex = 29
        Me.Label23.Tag = ""
        Me.Label23.Text = "Master"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(6, 215)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 13)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "PBX"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(6, 189)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 13)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "Ringdowm"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(344, 80)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "Browse"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(344, 54)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "Browse"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'HT503CfgFilePath
        '
        Me.HT503CfgFilePath.BackColor = System.Drawing.Color.White
        Me.HT503CfgFilePath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503CfgFilePath.Location = New System.Drawing.Point(86, 82)
        Me.HT503CfgFilePath.Name = "HT503CfgFilePath"
        Me.HT503CfgFilePath.Size = New System.Drawing.Size(252, 20)
        Me.HT503CfgFilePath.TabIndex = 0
        Me.HT503CfgFilePath.Text = "C:\valmezo\cfg\ZipLine58\P1L1\HT503\1.0.5.5\"
        '
        'HT503FwrFilePath
        '
        Me.HT503FwrFilePath.BackColor = System.Drawing.Color.White
        Me.HT503FwrFilePath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HT503FwrFilePath.Location = New System.Drawing.Point(86, 56)
        Me.HT503FwrFilePath.Name = "HT503FwrFilePath"
        Me.HT503FwrFilePath.Size = New System.Drawing.Size(252, 20)
        Me.HT503FwrFilePath.TabIndex = 0
        Me.HT503FwrFilePath.Text = "C:\valmezo\fwr\ZipLine58\P1L1\HT503\1.0.5.10\"
        '
        'LineRingDownFile
        '
        Me.LineRingDownFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LineRingDownFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineRingDownFile.Location = New System.Drawing.Point(86, 186)
        Me.LineRingDownFile.Name = "LineRingDownFile"
        Me.LineRingDownFile.Size = New System.Drawing.Size(150, 20)
        Me.LineRingDownFile.TabIndex = 0
        Me.LineRingDownFile.Text = "Line RingDown 2.0.0.0.txt"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(6, 163)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(42, 13)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "Modem"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(8, 137)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 13)
        Me.Label24.TabIndex = 19
        Me.Label24.Tag = ""
        Me.Label24.Text = "VoiceFax"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(6, 85)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(62, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Config Path"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(6, 59)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 13)
        Me.Label19.TabIndex = 14
        Me.Label19.Text = "Firmware Path"
        '
        'BuildInputs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(711, 572)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(727, 610)
        Me.MinimumSize = New System.Drawing.Size(727, 610)
        Me.Name = "BuildInputs"
        Me.Text = "Build-Inputs"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents HT503CfgDeviceIP As System.Windows.Forms.TextBox
    Friend WithEvents HT503CfgOutfile As System.Windows.Forms.TextBox
    Friend WithEvents HT503CfgServerIP As System.Windows.Forms.TextBox
    Friend WithEvents HT503CfgPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents HT503FwrDeviceIP As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HT503FwrNewVersion As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HT503FwrPassword As System.Windows.Forms.TextBox
    Friend WithEvents HT503FwrServerIP As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents WS5FwrUserName As System.Windows.Forms.TextBox
    Friend WithEvents WS5FwrDeviceIP As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents WS5FwrNewVersion As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents WS5FwrPassword As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents WS5CfgDeviceIP As System.Windows.Forms.TextBox
    Friend WithEvents WS5CfgUserName As System.Windows.Forms.TextBox
    Friend WithEvents WS5CfgPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents WS5PhoneCfgFilePath As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents WS5FwrFilePath As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents WS5LineCfgFilePath As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents PhoneVoiceFaxFile As System.Windows.Forms.TextBox
    Friend WithEvents LineVoiceFaxFile As System.Windows.Forms.TextBox
    Friend WithEvents PhoneModemFile As System.Windows.Forms.TextBox
    Friend WithEvents LineModemFile As System.Windows.Forms.TextBox
    Friend WithEvents PhonePBXFile As System.Windows.Forms.TextBox
    Friend WithEvents LinePBXFile As System.Windows.Forms.TextBox
    Friend WithEvents PhoneRingDownFile As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents HT503CfgFilePath As System.Windows.Forms.TextBox
    Friend WithEvents HT503FwrFilePath As System.Windows.Forms.TextBox
    Friend WithEvents LineRingDownFile As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
End Class
