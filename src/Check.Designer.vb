<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Check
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Check))
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.btnRemoteTelScan = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.RemotePhoneState = New System.Windows.Forms.TextBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RemoteChannel = New System.Windows.Forms.TextBox()
        Me.btnRemoteRadioScan = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.RemoteRSSI = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.RemoteGroupID = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnMasterTelScan = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.MasterLineState = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MasterChannel = New System.Windows.Forms.TextBox()
        Me.btnMasterRadioScan = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MasterRSSI = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MasterGroupID = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LedRemoteTel = New Led()
        Me.LedMasterTel = New Led()
        Me.LedRemoteRadio = New Led()
        Me.LedMasterRadio = New Led()
        Me.btnSystemScan = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox11.Controls.Add(Me.GroupBox19)
        Me.GroupBox11.Controls.Add(Me.GroupBox20)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(218, 157)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(200, 268)
        Me.GroupBox11.TabIndex = 55
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "REMOTE"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox19.Controls.Add(Me.btnRemoteTelScan)
        Me.GroupBox19.Controls.Add(Me.Label30)
        Me.GroupBox19.Controls.Add(Me.RemotePhoneState)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox19.Location = New System.Drawing.Point(6, 169)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(188, 89)
        Me.GroupBox19.TabIndex = 1
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Tel"
        '
        'btnRemoteTelScan
        '
        Me.btnRemoteTelScan.BackColor = System.Drawing.Color.Gainsboro
        Me.btnRemoteTelScan.Location = New System.Drawing.Point(61, 54)
        Me.btnRemoteTelScan.Name = "btnRemoteTelScan"
        Me.btnRemoteTelScan.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteTelScan.TabIndex = 0
        Me.btnRemoteTelScan.Text = "Test"
        Me.btnRemoteTelScan.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(17, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 13)
        Me.Label30.TabIndex = 37
        Me.Label30.Text = "Phone"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RemotePhoneState
        '
        Me.RemotePhoneState.BackColor = System.Drawing.Color.White
        Me.RemotePhoneState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemotePhoneState.Location = New System.Drawing.Point(82, 23)
        Me.RemotePhoneState.Name = "RemotePhoneState"
        Me.RemotePhoneState.Size = New System.Drawing.Size(85, 20)
        Me.RemotePhoneState.TabIndex = 36
        Me.RemotePhoneState.Text = "XXXX"
        Me.RemotePhoneState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox20.Controls.Add(Me.Label3)
        Me.GroupBox20.Controls.Add(Me.RemoteChannel)
        Me.GroupBox20.Controls.Add(Me.btnRemoteRadioScan)
        Me.GroupBox20.Controls.Add(Me.Label32)
        Me.GroupBox20.Controls.Add(Me.RemoteRSSI)
        Me.GroupBox20.Controls.Add(Me.Label33)
        Me.GroupBox20.Controls.Add(Me.RemoteGroupID)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox20.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(188, 144)
        Me.GroupBox20.TabIndex = 0
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Radio"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(17, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Tag = ""
        Me.Label3.Text = "Channel"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RemoteChannel
        '
        Me.RemoteChannel.BackColor = System.Drawing.Color.White
        Me.RemoteChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteChannel.Location = New System.Drawing.Point(82, 75)
        Me.RemoteChannel.Name = "RemoteChannel"
        Me.RemoteChannel.Size = New System.Drawing.Size(85, 20)
        Me.RemoteChannel.TabIndex = 40
        Me.RemoteChannel.Text = "XX"
        Me.RemoteChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRemoteRadioScan
        '
        Me.btnRemoteRadioScan.BackColor = System.Drawing.Color.Gainsboro
        Me.btnRemoteRadioScan.Location = New System.Drawing.Point(61, 107)
        Me.btnRemoteRadioScan.Name = "btnRemoteRadioScan"
        Me.btnRemoteRadioScan.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteRadioScan.TabIndex = 0
        Me.btnRemoteRadioScan.Text = "Test"
        Me.btnRemoteRadioScan.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(17, 52)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 13)
        Me.Label32.TabIndex = 39
        Me.Label32.Text = "RSSI"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RemoteRSSI
        '
        Me.RemoteRSSI.BackColor = System.Drawing.Color.White
        Me.RemoteRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteRSSI.Location = New System.Drawing.Point(82, 49)
        Me.RemoteRSSI.Name = "RemoteRSSI"
        Me.RemoteRSSI.Size = New System.Drawing.Size(85, 20)
        Me.RemoteRSSI.TabIndex = 38
        Me.RemoteRSSI.Text = "-XX"
        Me.RemoteRSSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(17, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(50, 13)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "Group ID"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RemoteGroupID
        '
        Me.RemoteGroupID.BackColor = System.Drawing.Color.White
        Me.RemoteGroupID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteGroupID.Location = New System.Drawing.Point(82, 23)
        Me.RemoteGroupID.Name = "RemoteGroupID"
        Me.RemoteGroupID.Size = New System.Drawing.Size(85, 20)
        Me.RemoteGroupID.TabIndex = 36
        Me.RemoteGroupID.Text = "XXXX-XXXX"
        Me.RemoteGroupID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(12, 157)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 268)
        Me.GroupBox6.TabIndex = 54
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "MASTER"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox10.Controls.Add(Me.btnMasterTelScan)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Controls.Add(Me.MasterLineState)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(6, 169)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(188, 89)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Tel"
        '
        'btnMasterTelScan
        '
        Me.btnMasterTelScan.BackColor = System.Drawing.Color.Gainsboro
        Me.btnMasterTelScan.Location = New System.Drawing.Point(65, 54)
        Me.btnMasterTelScan.Name = "btnMasterTelScan"
        Me.btnMasterTelScan.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterTelScan.TabIndex = 0
        Me.btnMasterTelScan.Text = "Test"
        Me.btnMasterTelScan.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(21, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(27, 13)
        Me.Label31.TabIndex = 37
        Me.Label31.Text = "Line"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MasterLineState
        '
        Me.MasterLineState.BackColor = System.Drawing.Color.White
        Me.MasterLineState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterLineState.Location = New System.Drawing.Point(86, 23)
        Me.MasterLineState.Name = "MasterLineState"
        Me.MasterLineState.Size = New System.Drawing.Size(85, 20)
        Me.MasterLineState.TabIndex = 36
        Me.MasterLineState.Text = "XXXX"
        Me.MasterLineState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.MasterChannel)
        Me.GroupBox9.Controls.Add(Me.btnMasterRadioScan)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.MasterRSSI)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.MasterGroupID)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(188, 144)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Radio"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(21, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Tag = ""
        Me.Label1.Text = "Channel"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MasterChannel
        '
        Me.MasterChannel.BackColor = System.Drawing.Color.White
        Me.MasterChannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterChannel.Location = New System.Drawing.Point(86, 75)
        Me.MasterChannel.Name = "MasterChannel"
        Me.MasterChannel.Size = New System.Drawing.Size(85, 20)
        Me.MasterChannel.TabIndex = 40
        Me.MasterChannel.Text = "XX"
        Me.MasterChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnMasterRadioScan
        '
        Me.btnMasterRadioScan.BackColor = System.Drawing.Color.Gainsboro
        Me.btnMasterRadioScan.Location = New System.Drawing.Point(65, 107)
        Me.btnMasterRadioScan.Name = "btnMasterRadioScan"
        Me.btnMasterRadioScan.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterRadioScan.TabIndex = 0
        Me.btnMasterRadioScan.Text = "Test"
        Me.btnMasterRadioScan.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(21, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 13)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "RSSI"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MasterRSSI
        '
        Me.MasterRSSI.BackColor = System.Drawing.Color.White
        Me.MasterRSSI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterRSSI.Location = New System.Drawing.Point(86, 49)
        Me.MasterRSSI.Name = "MasterRSSI"
        Me.MasterRSSI.Size = New System.Drawing.Size(85, 20)
        Me.MasterRSSI.TabIndex = 38
        Me.MasterRSSI.Text = "-XX"
        Me.MasterRSSI.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(21, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Group ID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MasterGroupID
        '
        Me.MasterGroupID.BackColor = System.Drawing.Color.White
        Me.MasterGroupID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterGroupID.Location = New System.Drawing.Point(86, 23)
        Me.MasterGroupID.Name = "MasterGroupID"
        Me.MasterGroupID.Size = New System.Drawing.Size(85, 20)
        Me.MasterGroupID.TabIndex = 36
        Me.MasterGroupID.Text = "XXXX-XXXX"
        Me.MasterGroupID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.LedRemoteTel)
        Me.GroupBox5.Controls.Add(Me.LedMasterTel)
        Me.GroupBox5.Controls.Add(Me.LedRemoteRadio)
        Me.GroupBox5.Controls.Add(Me.LedMasterRadio)
        Me.GroupBox5.Controls.Add(Me.btnSystemScan)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(114, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 139)
        Me.GroupBox5.TabIndex = 53
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "SYSTEM"
        '
        'LedRemoteTel
        '
        Me.LedRemoteTel.Color = System.Drawing.Color.Gray
        Me.LedRemoteTel.Location = New System.Drawing.Point(135, 68)
        Me.LedRemoteTel.Name = "LedRemoteTel"
        Me.LedRemoteTel.Size = New System.Drawing.Size(28, 28)
        Me.LedRemoteTel.TabIndex = 47
        '
        'LedMasterTel
        '
        Me.LedMasterTel.Color = System.Drawing.Color.Gray
        Me.LedMasterTel.Location = New System.Drawing.Point(77, 68)
        Me.LedMasterTel.Name = "LedMasterTel"
        Me.LedMasterTel.Size = New System.Drawing.Size(28, 28)
        Me.LedMasterTel.TabIndex = 46
        '
        'LedRemoteRadio
        '
        Me.LedRemoteRadio.Color = System.Drawing.Color.Gray
        Me.LedRemoteRadio.Location = New System.Drawing.Point(135, 36)
        Me.LedRemoteRadio.Name = "LedRemoteRadio"
        Me.LedRemoteRadio.Size = New System.Drawing.Size(28, 28)
        Me.LedRemoteRadio.TabIndex = 45
        '
        'LedMasterRadio
        '
        Me.LedMasterRadio.Color = System.Drawing.Color.Gray
        Me.LedMasterRadio.Location = New System.Drawing.Point(77, 36)
        Me.LedMasterRadio.Name = "LedMasterRadio"
        Me.LedMasterRadio.Size = New System.Drawing.Size(28, 28)
        Me.LedMasterRadio.TabIndex = 44
        '
        'btnSystemScan
        '
        Me.btnSystemScan.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSystemScan.Location = New System.Drawing.Point(64, 105)
        Me.btnSystemScan.Name = "btnSystemScan"
        Me.btnSystemScan.Size = New System.Drawing.Size(75, 23)
        Me.btnSystemScan.TabIndex = 40
        Me.btnSystemScan.Text = "Test"
        Me.btnSystemScan.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(25, 43)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 13)
        Me.Label34.TabIndex = 40
        Me.Label34.Text = "Radio"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(25, 74)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(22, 13)
        Me.Label35.TabIndex = 41
        Me.Label35.Text = "Tel"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(71, 17)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(39, 13)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "Master"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(127, 17)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(44, 13)
        Me.Label37.TabIndex = 43
        Me.Label37.Text = "Remote"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Check
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(430, 439)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(438, 473)
        Me.MinimumSize = New System.Drawing.Size(438, 473)
        Me.Name = "Check"
        Me.Text = "Check"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemoteTelScan As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents RemotePhoneState As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemoteRadioScan As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents RemoteRSSI As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents RemoteGroupID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMasterTelScan As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents MasterLineState As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMasterRadioScan As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents MasterRSSI As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents MasterGroupID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSystemScan As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents LedRemoteTel As Led
    Friend WithEvents LedMasterTel As Led
    Friend WithEvents LedRemoteRadio As Led
    Friend WithEvents LedMasterRadio As Led
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents RemoteChannel As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents MasterChannel As System.Windows.Forms.TextBox
End Class
