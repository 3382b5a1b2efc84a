<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExploreTiming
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExploreTiming))
        Me.tbPing = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RemoteToMasterAvg = New System.Windows.Forms.TextBox()
        Me.RemoteToMasterMax = New System.Windows.Forms.TextBox()
        Me.RemoteToMasterMin = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MasterToRemoteAvg = New System.Windows.Forms.TextBox()
        Me.MasterToRemoteMax = New System.Windows.Forms.TextBox()
        Me.MasterToRemoteMin = New System.Windows.Forms.TextBox()
        Me.btnICMPRemoteToMaster = New System.Windows.Forms.Button()
        Me.btnICMPMasterToRemote = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.RemoteRadioToMasterRadioCount = New System.Windows.Forms.ComboBox()
        Me.MasterRadioToRemoteRadioCount = New System.Windows.Forms.ComboBox()
        Me.btnHostToRemoteTel = New System.Windows.Forms.Button()
        Me.btnHostToMasterTel = New System.Windows.Forms.Button()
        Me.HostToRemoteTelCount = New System.Windows.Forms.ComboBox()
        Me.btnHostToMasterRadio = New System.Windows.Forms.Button()
        Me.btnHostToRemoteRadio = New System.Windows.Forms.Button()
        Me.HostToRemoteRadioCount = New System.Windows.Forms.ComboBox()
        Me.HostToMasterRadioCount = New System.Windows.Forms.ComboBox()
        Me.btnRemoteRadioToMasterRadio = New System.Windows.Forms.Button()
        Me.btnMasterRadioToRemoteRadio = New System.Windows.Forms.Button()
        Me.HostToMasterTelCount = New System.Windows.Forms.ComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbPing
        '
        Me.tbPing.HideSelection = False
        Me.tbPing.Location = New System.Drawing.Point(316, 20)
        Me.tbPing.Name = "tbPing"
        Me.tbPing.Size = New System.Drawing.Size(329, 222)
        Me.tbPing.TabIndex = 4
        Me.tbPing.Text = "Ping Results ..."
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.RemoteToMasterAvg)
        Me.GroupBox1.Controls.Add(Me.RemoteToMasterMax)
        Me.GroupBox1.Controls.Add(Me.RemoteToMasterMin)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.MasterToRemoteAvg)
        Me.GroupBox1.Controls.Add(Me.MasterToRemoteMax)
        Me.GroupBox1.Controls.Add(Me.MasterToRemoteMin)
        Me.GroupBox1.Controls.Add(Me.btnICMPRemoteToMaster)
        Me.GroupBox1.Controls.Add(Me.btnICMPMasterToRemote)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(13, 248)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(632, 113)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Radio Throughput"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(361, 28)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 32
        Me.Label6.Tag = ""
        Me.Label6.Text = "Min"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(438, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Tag = ""
        Me.Label7.Text = "Avg"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(514, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Tag = ""
        Me.Label8.Text = "Max"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(44, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Tag = ""
        Me.Label5.Text = "Min"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(121, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Tag = ""
        Me.Label4.Text = "Avg"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(197, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 27
        Me.Label3.Tag = ""
        Me.Label3.Text = "Max"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(567, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Tag = ""
        Me.Label2.Text = "Mbps"
        '
        'RemoteToMasterAvg
        '
        Me.RemoteToMasterAvg.Location = New System.Drawing.Point(413, 44)
        Me.RemoteToMasterAvg.Name = "RemoteToMasterAvg"
        Me.RemoteToMasterAvg.Size = New System.Drawing.Size(71, 20)
        Me.RemoteToMasterAvg.TabIndex = 25
        Me.RemoteToMasterAvg.Text = "-"
        Me.RemoteToMasterAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RemoteToMasterMax
        '
        Me.RemoteToMasterMax.Location = New System.Drawing.Point(490, 44)
        Me.RemoteToMasterMax.Name = "RemoteToMasterMax"
        Me.RemoteToMasterMax.Size = New System.Drawing.Size(71, 20)
        Me.RemoteToMasterMax.TabIndex = 24
        Me.RemoteToMasterMax.Text = "-"
        Me.RemoteToMasterMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RemoteToMasterMin
        '
        Me.RemoteToMasterMin.Location = New System.Drawing.Point(336, 44)
        Me.RemoteToMasterMin.Name = "RemoteToMasterMin"
        Me.RemoteToMasterMin.Size = New System.Drawing.Size(71, 20)
        Me.RemoteToMasterMin.TabIndex = 23
        Me.RemoteToMasterMin.Text = "-"
        Me.RemoteToMasterMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(249, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Tag = ""
        Me.Label1.Text = "Mbps"
        '
        'MasterToRemoteAvg
        '
        Me.MasterToRemoteAvg.Location = New System.Drawing.Point(95, 44)
        Me.MasterToRemoteAvg.Name = "MasterToRemoteAvg"
        Me.MasterToRemoteAvg.Size = New System.Drawing.Size(71, 20)
        Me.MasterToRemoteAvg.TabIndex = 20
        Me.MasterToRemoteAvg.Text = "-"
        Me.MasterToRemoteAvg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MasterToRemoteMax
        '
        Me.MasterToRemoteMax.Location = New System.Drawing.Point(172, 44)
        Me.MasterToRemoteMax.Name = "MasterToRemoteMax"
        Me.MasterToRemoteMax.Size = New System.Drawing.Size(71, 20)
        Me.MasterToRemoteMax.TabIndex = 19
        Me.MasterToRemoteMax.Text = "-"
        Me.MasterToRemoteMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MasterToRemoteMin
        '
        Me.MasterToRemoteMin.Location = New System.Drawing.Point(18, 44)
        Me.MasterToRemoteMin.Name = "MasterToRemoteMin"
        Me.MasterToRemoteMin.Size = New System.Drawing.Size(71, 20)
        Me.MasterToRemoteMin.TabIndex = 18
        Me.MasterToRemoteMin.Text = "-"
        Me.MasterToRemoteMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnICMPRemoteToMaster
        '
        Me.btnICMPRemoteToMaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnICMPRemoteToMaster.Location = New System.Drawing.Point(348, 70)
        Me.btnICMPRemoteToMaster.Name = "btnICMPRemoteToMaster"
        Me.btnICMPRemoteToMaster.Size = New System.Drawing.Size(193, 23)
        Me.btnICMPRemoteToMaster.TabIndex = 17
        Me.btnICMPRemoteToMaster.Text = "Remote to Master"
        Me.btnICMPRemoteToMaster.UseCompatibleTextRendering = True
        Me.btnICMPRemoteToMaster.UseVisualStyleBackColor = True
        '
        'btnICMPMasterToRemote
        '
        Me.btnICMPMasterToRemote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnICMPMasterToRemote.Location = New System.Drawing.Point(31, 70)
        Me.btnICMPMasterToRemote.Name = "btnICMPMasterToRemote"
        Me.btnICMPMasterToRemote.Size = New System.Drawing.Size(193, 23)
        Me.btnICMPMasterToRemote.TabIndex = 10
        Me.btnICMPMasterToRemote.Text = "Master to Remote"
        Me.btnICMPMasterToRemote.UseCompatibleTextRendering = True
        Me.btnICMPMasterToRemote.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.RemoteRadioToMasterRadioCount)
        Me.GroupBox2.Controls.Add(Me.MasterRadioToRemoteRadioCount)
        Me.GroupBox2.Controls.Add(Me.btnHostToRemoteTel)
        Me.GroupBox2.Controls.Add(Me.btnHostToMasterTel)
        Me.GroupBox2.Controls.Add(Me.HostToRemoteTelCount)
        Me.GroupBox2.Controls.Add(Me.btnHostToMasterRadio)
        Me.GroupBox2.Controls.Add(Me.btnHostToRemoteRadio)
        Me.GroupBox2.Controls.Add(Me.HostToRemoteRadioCount)
        Me.GroupBox2.Controls.Add(Me.HostToMasterRadioCount)
        Me.GroupBox2.Controls.Add(Me.btnRemoteRadioToMasterRadio)
        Me.GroupBox2.Controls.Add(Me.btnMasterRadioToRemoteRadio)
        Me.GroupBox2.Controls.Add(Me.HostToMasterTelCount)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(13, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(297, 227)
        Me.GroupBox2.TabIndex = 35
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ping"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(258, 194)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 13)
        Me.Label16.TabIndex = 40
        Me.Label16.Tag = ""
        Me.Label16.Text = "times"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(258, 165)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 39
        Me.Label15.Tag = ""
        Me.Label15.Text = "times"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(258, 125)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 13)
        Me.Label14.TabIndex = 38
        Me.Label14.Tag = ""
        Me.Label14.Text = "times"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(258, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 13)
        Me.Label13.TabIndex = 37
        Me.Label13.Tag = ""
        Me.Label13.Text = "times"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(258, 57)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 36
        Me.Label12.Tag = ""
        Me.Label12.Text = "times"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(258, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Tag = ""
        Me.Label11.Text = "times"
        '
        'RemoteRadioToMasterRadioCount
        '
        Me.RemoteRadioToMasterRadioCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteRadioToMasterRadioCount.FormattingEnabled = True
        Me.RemoteRadioToMasterRadioCount.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.RemoteRadioToMasterRadioCount.Location = New System.Drawing.Point(219, 191)
        Me.RemoteRadioToMasterRadioCount.MaxDropDownItems = 10
        Me.RemoteRadioToMasterRadioCount.Name = "RemoteRadioToMasterRadioCount"
        Me.RemoteRadioToMasterRadioCount.Size = New System.Drawing.Size(33, 21)
        Me.RemoteRadioToMasterRadioCount.TabIndex = 20
        Me.RemoteRadioToMasterRadioCount.Text = "3"
        '
        'MasterRadioToRemoteRadioCount
        '
        Me.MasterRadioToRemoteRadioCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterRadioToRemoteRadioCount.FormattingEnabled = True
        Me.MasterRadioToRemoteRadioCount.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.MasterRadioToRemoteRadioCount.Location = New System.Drawing.Point(219, 162)
        Me.MasterRadioToRemoteRadioCount.MaxDropDownItems = 10
        Me.MasterRadioToRemoteRadioCount.Name = "MasterRadioToRemoteRadioCount"
        Me.MasterRadioToRemoteRadioCount.Size = New System.Drawing.Size(33, 21)
        Me.MasterRadioToRemoteRadioCount.TabIndex = 19
        Me.MasterRadioToRemoteRadioCount.Text = "3"
        '
        'btnHostToRemoteTel
        '
        Me.btnHostToRemoteTel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHostToRemoteTel.Location = New System.Drawing.Point(12, 120)
        Me.btnHostToRemoteTel.Name = "btnHostToRemoteTel"
        Me.btnHostToRemoteTel.Size = New System.Drawing.Size(193, 23)
        Me.btnHostToRemoteTel.TabIndex = 18
        Me.btnHostToRemoteTel.Text = "Host to Remote Tel"
        Me.btnHostToRemoteTel.UseVisualStyleBackColor = True
        '
        'btnHostToMasterTel
        '
        Me.btnHostToMasterTel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHostToMasterTel.Location = New System.Drawing.Point(12, 52)
        Me.btnHostToMasterTel.Name = "btnHostToMasterTel"
        Me.btnHostToMasterTel.Size = New System.Drawing.Size(193, 23)
        Me.btnHostToMasterTel.TabIndex = 17
        Me.btnHostToMasterTel.Text = "Host to Master Tel"
        Me.btnHostToMasterTel.UseVisualStyleBackColor = True
        '
        'HostToRemoteTelCount
        '
        Me.HostToRemoteTelCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HostToRemoteTelCount.FormattingEnabled = True
        Me.HostToRemoteTelCount.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.HostToRemoteTelCount.Location = New System.Drawing.Point(219, 121)
        Me.HostToRemoteTelCount.MaxDropDownItems = 10
        Me.HostToRemoteTelCount.Name = "HostToRemoteTelCount"
        Me.HostToRemoteTelCount.Size = New System.Drawing.Size(33, 21)
        Me.HostToRemoteTelCount.TabIndex = 16
        Me.HostToRemoteTelCount.Text = "3"
        '
        'btnHostToMasterRadio
        '
        Me.btnHostToMasterRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHostToMasterRadio.Location = New System.Drawing.Point(12, 23)
        Me.btnHostToMasterRadio.Name = "btnHostToMasterRadio"
        Me.btnHostToMasterRadio.Size = New System.Drawing.Size(193, 23)
        Me.btnHostToMasterRadio.TabIndex = 10
        Me.btnHostToMasterRadio.Text = "Host to Master Radio"
        Me.btnHostToMasterRadio.UseVisualStyleBackColor = True
        '
        'btnHostToRemoteRadio
        '
        Me.btnHostToRemoteRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHostToRemoteRadio.Location = New System.Drawing.Point(12, 91)
        Me.btnHostToRemoteRadio.Name = "btnHostToRemoteRadio"
        Me.btnHostToRemoteRadio.Size = New System.Drawing.Size(193, 23)
        Me.btnHostToRemoteRadio.TabIndex = 11
        Me.btnHostToRemoteRadio.Text = "Host to Remote Radio"
        Me.btnHostToRemoteRadio.UseVisualStyleBackColor = True
        '
        'HostToRemoteRadioCount
        '
        Me.HostToRemoteRadioCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HostToRemoteRadioCount.FormattingEnabled = True
        Me.HostToRemoteRadioCount.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.HostToRemoteRadioCount.Location = New System.Drawing.Point(219, 92)
        Me.HostToRemoteRadioCount.MaxDropDownItems = 10
        Me.HostToRemoteRadioCount.Name = "HostToRemoteRadioCount"
        Me.HostToRemoteRadioCount.Size = New System.Drawing.Size(33, 21)
        Me.HostToRemoteRadioCount.TabIndex = 15
        Me.HostToRemoteRadioCount.Text = "3"
        '
        'HostToMasterRadioCount
        '
        Me.HostToMasterRadioCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HostToMasterRadioCount.FormattingEnabled = True
        Me.HostToMasterRadioCount.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.HostToMasterRadioCount.Location = New System.Drawing.Point(219, 24)
        Me.HostToMasterRadioCount.MaxDropDownItems = 10
        Me.HostToMasterRadioCount.Name = "HostToMasterRadioCount"
        Me.HostToMasterRadioCount.Size = New System.Drawing.Size(33, 21)
        Me.HostToMasterRadioCount.TabIndex = 2
        Me.HostToMasterRadioCount.Text = "3"
        '
        'btnRemoteRadioToMasterRadio
        '
        Me.btnRemoteRadioToMasterRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteRadioToMasterRadio.Location = New System.Drawing.Point(12, 190)
        Me.btnRemoteRadioToMasterRadio.Name = "btnRemoteRadioToMasterRadio"
        Me.btnRemoteRadioToMasterRadio.Size = New System.Drawing.Size(193, 23)
        Me.btnRemoteRadioToMasterRadio.TabIndex = 13
        Me.btnRemoteRadioToMasterRadio.Text = "Remote Radio to Master Radio"
        Me.btnRemoteRadioToMasterRadio.UseVisualStyleBackColor = True
        '
        'btnMasterRadioToRemoteRadio
        '
        Me.btnMasterRadioToRemoteRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterRadioToRemoteRadio.Location = New System.Drawing.Point(12, 161)
        Me.btnMasterRadioToRemoteRadio.Name = "btnMasterRadioToRemoteRadio"
        Me.btnMasterRadioToRemoteRadio.Size = New System.Drawing.Size(193, 23)
        Me.btnMasterRadioToRemoteRadio.TabIndex = 12
        Me.btnMasterRadioToRemoteRadio.Text = "Master Radio to Remote Radio"
        Me.btnMasterRadioToRemoteRadio.UseVisualStyleBackColor = True
        '
        'HostToMasterTelCount
        '
        Me.HostToMasterTelCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HostToMasterTelCount.FormattingEnabled = True
        Me.HostToMasterTelCount.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.HostToMasterTelCount.Location = New System.Drawing.Point(219, 53)
        Me.HostToMasterTelCount.MaxDropDownItems = 10
        Me.HostToMasterTelCount.Name = "HostToMasterTelCount"
        Me.HostToMasterTelCount.Size = New System.Drawing.Size(33, 21)
        Me.HostToMasterTelCount.TabIndex = 14
        Me.HostToMasterTelCount.Text = "3"
        '
        'ExploreTiming
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(657, 375)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tbPing)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(665, 409)
        Me.MinimumSize = New System.Drawing.Size(665, 409)
        Me.Name = "ExploreTiming"
        Me.Text = "Explore-Timing"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbPing As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RemoteToMasterAvg As System.Windows.Forms.TextBox
    Friend WithEvents RemoteToMasterMax As System.Windows.Forms.TextBox
    Friend WithEvents RemoteToMasterMin As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MasterToRemoteAvg As System.Windows.Forms.TextBox
    Friend WithEvents MasterToRemoteMax As System.Windows.Forms.TextBox
    Friend WithEvents MasterToRemoteMin As System.Windows.Forms.TextBox
    Friend WithEvents btnICMPRemoteToMaster As System.Windows.Forms.Button
    Friend WithEvents btnICMPMasterToRemote As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RemoteRadioToMasterRadioCount As System.Windows.Forms.ComboBox
    Friend WithEvents MasterRadioToRemoteRadioCount As System.Windows.Forms.ComboBox
    Friend WithEvents btnHostToRemoteTel As System.Windows.Forms.Button
    Friend WithEvents btnHostToMasterTel As System.Windows.Forms.Button
    Friend WithEvents HostToRemoteTelCount As System.Windows.Forms.ComboBox
    Friend WithEvents btnHostToMasterRadio As System.Windows.Forms.Button
    Friend WithEvents btnHostToRemoteRadio As System.Windows.Forms.Button
    Friend WithEvents HostToRemoteRadioCount As System.Windows.Forms.ComboBox
    Friend WithEvents HostToMasterRadioCount As System.Windows.Forms.ComboBox
    Friend WithEvents btnRemoteRadioToMasterRadio As System.Windows.Forms.Button
    Friend WithEvents btnMasterRadioToRemoteRadio As System.Windows.Forms.Button
    Friend WithEvents HostToMasterTelCount As System.Windows.Forms.ComboBox
End Class
