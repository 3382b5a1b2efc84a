<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Program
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Program))
        Me.btnMasterTelFactory = New System.Windows.Forms.Button()
        Me.tbMasterTelCustomFilename = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnMasterTelBrowse = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cbMasterTelFactory = New System.Windows.Forms.ComboBox()
        Me.btnMasterTelCustomUpload = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cbMasterRadioFactory = New System.Windows.Forms.ComboBox()
        Me.cbMasterRadioPowerSet = New System.Windows.Forms.ComboBox()
        Me.btnMasterRadioCustomUpload = New System.Windows.Forms.Button()
        Me.cbMasterRadioChannelSet = New System.Windows.Forms.ComboBox()
        Me.btnMasterRadioFactoryUpload = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnMasterRadioBrowse = New System.Windows.Forms.Button()
        Me.tbMasterRadioCustomFilename = New System.Windows.Forms.TextBox()
        Me.btnMasterRadioGet = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.tbMasterRadioSSIDSet = New System.Windows.Forms.TextBox()
        Me.tbMasterRadioPowerGet = New System.Windows.Forms.TextBox()
        Me.tbMasterRadioChannelGet = New System.Windows.Forms.TextBox()
        Me.tbMasterRadioSSIDGet = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cbRemoteRadioFactory = New System.Windows.Forms.ComboBox()
        Me.btnRemoteRadioCustomUpload = New System.Windows.Forms.Button()
        Me.btnRemoteRadioFactoryUpload = New System.Windows.Forms.Button()
        Me.btnRemoteRadioBrowse = New System.Windows.Forms.Button()
        Me.tbRemoteRadioCustomFilename = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cbRemoteRadioPowerSet = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnRemoteRadioGet = New System.Windows.Forms.Button()
        Me.tbRemoteRadioSSIDSet = New System.Windows.Forms.TextBox()
        Me.tbRemoteRadioPowerGet = New System.Windows.Forms.TextBox()
        Me.tbRemoteRadioChannelGet = New System.Windows.Forms.TextBox()
        Me.tbRemoteRadioSSIDGet = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cbRemoteTelFactory = New System.Windows.Forms.ComboBox()
        Me.btnRemoteTelCustomUpload = New System.Windows.Forms.Button()
        Me.btnRemoteTelFactory = New System.Windows.Forms.Button()
        Me.btnRemoteTelBrowse = New System.Windows.Forms.Button()
        Me.tbRemoteTelCustomFilename = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnMasterTelFactory
        '
        Me.btnMasterTelFactory.BackColor = System.Drawing.Color.Gainsboro
        Me.btnMasterTelFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterTelFactory.ForeColor = System.Drawing.Color.Blue
        Me.btnMasterTelFactory.Location = New System.Drawing.Point(137, 35)
        Me.btnMasterTelFactory.Name = "btnMasterTelFactory"
        Me.btnMasterTelFactory.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterTelFactory.TabIndex = 0
        Me.btnMasterTelFactory.Text = "Upload"
        Me.btnMasterTelFactory.UseVisualStyleBackColor = False
        '
        'tbMasterTelCustomFilename
        '
        Me.tbMasterTelCustomFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMasterTelCustomFilename.Location = New System.Drawing.Point(24, 87)
        Me.tbMasterTelCustomFilename.Name = "tbMasterTelCustomFilename"
        Me.tbMasterTelCustomFilename.Size = New System.Drawing.Size(206, 20)
        Me.tbMasterTelCustomFilename.TabIndex = 1
        Me.tbMasterTelCustomFilename.Text = "type file name or browse for file"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Custom Config File"
        '
        'btnMasterTelBrowse
        '
        Me.btnMasterTelBrowse.BackColor = System.Drawing.Color.Gainsboro
        Me.btnMasterTelBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterTelBrowse.ForeColor = System.Drawing.Color.Blue
        Me.btnMasterTelBrowse.Location = New System.Drawing.Point(236, 85)
        Me.btnMasterTelBrowse.Name = "btnMasterTelBrowse"
        Me.btnMasterTelBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterTelBrowse.TabIndex = 4
        Me.btnMasterTelBrowse.Text = "Browse"
        Me.btnMasterTelBrowse.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Factory Config File"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(411, 389)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "MASTER"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cbMasterTelFactory)
        Me.GroupBox4.Controls.Add(Me.btnMasterTelCustomUpload)
        Me.GroupBox4.Controls.Add(Me.btnMasterTelFactory)
        Me.GroupBox4.Controls.Add(Me.btnMasterTelBrowse)
        Me.GroupBox4.Controls.Add(Me.tbMasterTelCustomFilename)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 266)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(398, 117)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tel"
        '
        'cbMasterTelFactory
        '
        Me.cbMasterTelFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMasterTelFactory.FormattingEnabled = True
        Me.cbMasterTelFactory.Items.AddRange(New Object() {"VoiceFax", "Modem"})
        Me.cbMasterTelFactory.Location = New System.Drawing.Point(24, 37)
        Me.cbMasterTelFactory.Name = "cbMasterTelFactory"
        Me.cbMasterTelFactory.Size = New System.Drawing.Size(107, 21)
        Me.cbMasterTelFactory.TabIndex = 0
        Me.cbMasterTelFactory.Text = "VoiceFax"
        '
        'btnMasterTelCustomUpload
        '
        Me.btnMasterTelCustomUpload.BackColor = System.Drawing.Color.Gainsboro
        Me.btnMasterTelCustomUpload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterTelCustomUpload.ForeColor = System.Drawing.Color.Blue
        Me.btnMasterTelCustomUpload.Location = New System.Drawing.Point(317, 85)
        Me.btnMasterTelCustomUpload.Name = "btnMasterTelCustomUpload"
        Me.btnMasterTelCustomUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterTelCustomUpload.TabIndex = 9
        Me.btnMasterTelCustomUpload.Text = "Upload"
        Me.btnMasterTelCustomUpload.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cbMasterRadioFactory)
        Me.GroupBox3.Controls.Add(Me.cbMasterRadioPowerSet)
        Me.GroupBox3.Controls.Add(Me.btnMasterRadioCustomUpload)
        Me.GroupBox3.Controls.Add(Me.cbMasterRadioChannelSet)
        Me.GroupBox3.Controls.Add(Me.btnMasterRadioFactoryUpload)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.btnMasterRadioBrowse)
        Me.GroupBox3.Controls.Add(Me.tbMasterRadioCustomFilename)
        Me.GroupBox3.Controls.Add(Me.btnMasterRadioGet)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.tbMasterRadioSSIDSet)
        Me.GroupBox3.Controls.Add(Me.tbMasterRadioPowerGet)
        Me.GroupBox3.Controls.Add(Me.tbMasterRadioChannelGet)
        Me.GroupBox3.Controls.Add(Me.tbMasterRadioSSIDGet)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(398, 241)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Radio"
        '
        'cbMasterRadioFactory
        '
        Me.cbMasterRadioFactory.AutoCompleteCustomSource.AddRange(New String() {"5.8 GHz"})
        Me.cbMasterRadioFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMasterRadioFactory.FormattingEnabled = True
        Me.cbMasterRadioFactory.Items.AddRange(New Object() {"ZipLine58"})
        Me.cbMasterRadioFactory.Location = New System.Drawing.Point(221, 122)
        Me.cbMasterRadioFactory.Name = "cbMasterRadioFactory"
        Me.cbMasterRadioFactory.Size = New System.Drawing.Size(100, 21)
        Me.cbMasterRadioFactory.TabIndex = 42
        Me.cbMasterRadioFactory.Text = "ZipLine58"
        '
        'cbMasterRadioPowerSet
        '
        Me.cbMasterRadioPowerSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMasterRadioPowerSet.FormattingEnabled = True
        Me.cbMasterRadioPowerSet.Items.AddRange(New Object() {"22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4"})
        Me.cbMasterRadioPowerSet.Location = New System.Drawing.Point(221, 78)
        Me.cbMasterRadioPowerSet.Name = "cbMasterRadioPowerSet"
        Me.cbMasterRadioPowerSet.Size = New System.Drawing.Size(100, 21)
        Me.cbMasterRadioPowerSet.TabIndex = 21
        Me.cbMasterRadioPowerSet.Text = "23"
        '
        'btnMasterRadioCustomUpload
        '
        Me.btnMasterRadioCustomUpload.BackColor = System.Drawing.Color.Gainsboro
        Me.btnMasterRadioCustomUpload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterRadioCustomUpload.ForeColor = System.Drawing.Color.Blue
        Me.btnMasterRadioCustomUpload.Location = New System.Drawing.Point(317, 203)
        Me.btnMasterRadioCustomUpload.Name = "btnMasterRadioCustomUpload"
        Me.btnMasterRadioCustomUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterRadioCustomUpload.TabIndex = 47
        Me.btnMasterRadioCustomUpload.Text = "Upload"
        Me.btnMasterRadioCustomUpload.UseVisualStyleBackColor = False
        '
        'cbMasterRadioChannelSet
        '
        Me.cbMasterRadioChannelSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMasterRadioChannelSet.FormattingEnabled = True
        Me.cbMasterRadioChannelSet.Items.AddRange(New Object() {"149", "153", "157", "161", "165"})
        Me.cbMasterRadioChannelSet.Location = New System.Drawing.Point(221, 52)
        Me.cbMasterRadioChannelSet.Name = "cbMasterRadioChannelSet"
        Me.cbMasterRadioChannelSet.Size = New System.Drawing.Size(100, 21)
        Me.cbMasterRadioChannelSet.TabIndex = 10
        Me.cbMasterRadioChannelSet.Text = "149"
        '
        'btnMasterRadioFactoryUpload
        '
        Me.btnMasterRadioFactoryUpload.BackColor = System.Drawing.Color.Gainsboro
        Me.btnMasterRadioFactoryUpload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterRadioFactoryUpload.ForeColor = System.Drawing.Color.Blue
        Me.btnMasterRadioFactoryUpload.Location = New System.Drawing.Point(236, 155)
        Me.btnMasterRadioFactoryUpload.Name = "btnMasterRadioFactoryUpload"
        Me.btnMasterRadioFactoryUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterRadioFactoryUpload.TabIndex = 41
        Me.btnMasterRadioFactoryUpload.Text = "Upload"
        Me.btnMasterRadioFactoryUpload.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(327, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "dBm"
        '
        'btnMasterRadioBrowse
        '
        Me.btnMasterRadioBrowse.BackColor = System.Drawing.Color.Gainsboro
        Me.btnMasterRadioBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterRadioBrowse.ForeColor = System.Drawing.Color.Blue
        Me.btnMasterRadioBrowse.Location = New System.Drawing.Point(236, 203)
        Me.btnMasterRadioBrowse.Name = "btnMasterRadioBrowse"
        Me.btnMasterRadioBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterRadioBrowse.TabIndex = 45
        Me.btnMasterRadioBrowse.Text = "Browse"
        Me.btnMasterRadioBrowse.UseVisualStyleBackColor = False
        '
        'tbMasterRadioCustomFilename
        '
        Me.tbMasterRadioCustomFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMasterRadioCustomFilename.Location = New System.Drawing.Point(24, 205)
        Me.tbMasterRadioCustomFilename.Name = "tbMasterRadioCustomFilename"
        Me.tbMasterRadioCustomFilename.Size = New System.Drawing.Size(206, 20)
        Me.tbMasterRadioCustomFilename.TabIndex = 43
        Me.tbMasterRadioCustomFilename.Text = "type file name or browse for file"
        '
        'btnMasterRadioGet
        '
        Me.btnMasterRadioGet.BackColor = System.Drawing.Color.Gainsboro
        Me.btnMasterRadioGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterRadioGet.ForeColor = System.Drawing.Color.Blue
        Me.btnMasterRadioGet.Location = New System.Drawing.Point(106, 109)
        Me.btnMasterRadioGet.Name = "btnMasterRadioGet"
        Me.btnMasterRadioGet.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterRadioGet.TabIndex = 10
        Me.btnMasterRadioGet.Text = "Check"
        Me.btnMasterRadioGet.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(225, 106)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Factory Config File"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(21, 189)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(94, 13)
        Me.Label16.TabIndex = 44
        Me.Label16.Text = "Custom Config File"
        '
        'tbMasterRadioSSIDSet
        '
        Me.tbMasterRadioSSIDSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMasterRadioSSIDSet.Location = New System.Drawing.Point(221, 26)
        Me.tbMasterRadioSSIDSet.Name = "tbMasterRadioSSIDSet"
        Me.tbMasterRadioSSIDSet.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterRadioSSIDSet.TabIndex = 16
        Me.tbMasterRadioSSIDSet.Text = "1234-5678"
        '
        'tbMasterRadioPowerGet
        '
        Me.tbMasterRadioPowerGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMasterRadioPowerGet.Location = New System.Drawing.Point(93, 78)
        Me.tbMasterRadioPowerGet.Name = "tbMasterRadioPowerGet"
        Me.tbMasterRadioPowerGet.ReadOnly = True
        Me.tbMasterRadioPowerGet.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterRadioPowerGet.TabIndex = 15
        '
        'tbMasterRadioChannelGet
        '
        Me.tbMasterRadioChannelGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMasterRadioChannelGet.Location = New System.Drawing.Point(93, 52)
        Me.tbMasterRadioChannelGet.Name = "tbMasterRadioChannelGet"
        Me.tbMasterRadioChannelGet.ReadOnly = True
        Me.tbMasterRadioChannelGet.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterRadioChannelGet.TabIndex = 14
        '
        'tbMasterRadioSSIDGet
        '
        Me.tbMasterRadioSSIDGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbMasterRadioSSIDGet.Location = New System.Drawing.Point(93, 26)
        Me.tbMasterRadioSSIDGet.Name = "tbMasterRadioSSIDGet"
        Me.tbMasterRadioSSIDGet.ReadOnly = True
        Me.tbMasterRadioSSIDGet.Size = New System.Drawing.Size(100, 20)
        Me.tbMasterRadioSSIDGet.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Power"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(21, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Channel"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Group ID"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(438, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(411, 389)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "REMOTE"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cbRemoteRadioFactory)
        Me.GroupBox6.Controls.Add(Me.btnRemoteRadioCustomUpload)
        Me.GroupBox6.Controls.Add(Me.btnRemoteRadioFactoryUpload)
        Me.GroupBox6.Controls.Add(Me.btnRemoteRadioBrowse)
        Me.GroupBox6.Controls.Add(Me.tbRemoteRadioCustomFilename)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.cbRemoteRadioPowerSet)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.btnRemoteRadioGet)
        Me.GroupBox6.Controls.Add(Me.tbRemoteRadioSSIDSet)
        Me.GroupBox6.Controls.Add(Me.tbRemoteRadioPowerGet)
        Me.GroupBox6.Controls.Add(Me.tbRemoteRadioChannelGet)
        Me.GroupBox6.Controls.Add(Me.tbRemoteRadioSSIDGet)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(398, 241)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Radio"
        '
        'cbRemoteRadioFactory
        '
        Me.cbRemoteRadioFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRemoteRadioFactory.FormattingEnabled = True
        Me.cbRemoteRadioFactory.Items.AddRange(New Object() {"ZipLine58"})
        Me.cbRemoteRadioFactory.Location = New System.Drawing.Point(221, 122)
        Me.cbRemoteRadioFactory.Name = "cbRemoteRadioFactory"
        Me.cbRemoteRadioFactory.Size = New System.Drawing.Size(100, 21)
        Me.cbRemoteRadioFactory.TabIndex = 35
        Me.cbRemoteRadioFactory.Text = "ZipLine58"
        '
        'btnRemoteRadioCustomUpload
        '
        Me.btnRemoteRadioCustomUpload.BackColor = System.Drawing.Color.Gainsboro
        Me.btnRemoteRadioCustomUpload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteRadioCustomUpload.ForeColor = System.Drawing.Color.Blue
        Me.btnRemoteRadioCustomUpload.Location = New System.Drawing.Point(317, 203)
        Me.btnRemoteRadioCustomUpload.Name = "btnRemoteRadioCustomUpload"
        Me.btnRemoteRadioCustomUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteRadioCustomUpload.TabIndex = 40
        Me.btnRemoteRadioCustomUpload.Text = "Upload"
        Me.btnRemoteRadioCustomUpload.UseVisualStyleBackColor = False
        '
        'btnRemoteRadioFactoryUpload
        '
        Me.btnRemoteRadioFactoryUpload.BackColor = System.Drawing.Color.Gainsboro
        Me.btnRemoteRadioFactoryUpload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteRadioFactoryUpload.ForeColor = System.Drawing.Color.Blue
        Me.btnRemoteRadioFactoryUpload.Location = New System.Drawing.Point(236, 155)
        Me.btnRemoteRadioFactoryUpload.Name = "btnRemoteRadioFactoryUpload"
        Me.btnRemoteRadioFactoryUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteRadioFactoryUpload.TabIndex = 34
        Me.btnRemoteRadioFactoryUpload.Text = "Upload"
        Me.btnRemoteRadioFactoryUpload.UseVisualStyleBackColor = False
        '
        'btnRemoteRadioBrowse
        '
        Me.btnRemoteRadioBrowse.BackColor = System.Drawing.Color.Gainsboro
        Me.btnRemoteRadioBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteRadioBrowse.ForeColor = System.Drawing.Color.Blue
        Me.btnRemoteRadioBrowse.Location = New System.Drawing.Point(236, 203)
        Me.btnRemoteRadioBrowse.Name = "btnRemoteRadioBrowse"
        Me.btnRemoteRadioBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteRadioBrowse.TabIndex = 38
        Me.btnRemoteRadioBrowse.Text = "Browse"
        Me.btnRemoteRadioBrowse.UseVisualStyleBackColor = False
        '
        'tbRemoteRadioCustomFilename
        '
        Me.tbRemoteRadioCustomFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRemoteRadioCustomFilename.Location = New System.Drawing.Point(24, 205)
        Me.tbRemoteRadioCustomFilename.Name = "tbRemoteRadioCustomFilename"
        Me.tbRemoteRadioCustomFilename.Size = New System.Drawing.Size(206, 20)
        Me.tbRemoteRadioCustomFilename.TabIndex = 36
        Me.tbRemoteRadioCustomFilename.Text = "type file name or browse for file"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(225, 106)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 13)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "Factory Config File"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(21, 189)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(94, 13)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Custom Config File"
        '
        'cbRemoteRadioPowerSet
        '
        Me.cbRemoteRadioPowerSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRemoteRadioPowerSet.FormattingEnabled = True
        Me.cbRemoteRadioPowerSet.Items.AddRange(New Object() {"22", "21", "20", "19", "18", "17", "16", "15", "14", "13", "12", "11", "10", "9", "8", "7", "6", "5", "4"})
        Me.cbRemoteRadioPowerSet.Location = New System.Drawing.Point(221, 78)
        Me.cbRemoteRadioPowerSet.Name = "cbRemoteRadioPowerSet"
        Me.cbRemoteRadioPowerSet.Size = New System.Drawing.Size(100, 21)
        Me.cbRemoteRadioPowerSet.TabIndex = 33
        Me.cbRemoteRadioPowerSet.Text = "23"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(327, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 32
        Me.Label9.Text = "dBm"
        '
        'btnRemoteRadioGet
        '
        Me.btnRemoteRadioGet.BackColor = System.Drawing.Color.Gainsboro
        Me.btnRemoteRadioGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteRadioGet.ForeColor = System.Drawing.Color.Blue
        Me.btnRemoteRadioGet.Location = New System.Drawing.Point(106, 109)
        Me.btnRemoteRadioGet.Name = "btnRemoteRadioGet"
        Me.btnRemoteRadioGet.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteRadioGet.TabIndex = 22
        Me.btnRemoteRadioGet.Text = "Check"
        Me.btnRemoteRadioGet.UseVisualStyleBackColor = False
        '
        'tbRemoteRadioSSIDSet
        '
        Me.tbRemoteRadioSSIDSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRemoteRadioSSIDSet.Location = New System.Drawing.Point(221, 26)
        Me.tbRemoteRadioSSIDSet.Name = "tbRemoteRadioSSIDSet"
        Me.tbRemoteRadioSSIDSet.Size = New System.Drawing.Size(100, 20)
        Me.tbRemoteRadioSSIDSet.TabIndex = 30
        Me.tbRemoteRadioSSIDSet.Text = "1234-5678"
        '
        'tbRemoteRadioPowerGet
        '
        Me.tbRemoteRadioPowerGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRemoteRadioPowerGet.Location = New System.Drawing.Point(93, 78)
        Me.tbRemoteRadioPowerGet.Name = "tbRemoteRadioPowerGet"
        Me.tbRemoteRadioPowerGet.ReadOnly = True
        Me.tbRemoteRadioPowerGet.Size = New System.Drawing.Size(100, 20)
        Me.tbRemoteRadioPowerGet.TabIndex = 29
        '
        'tbRemoteRadioChannelGet
        '
        Me.tbRemoteRadioChannelGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRemoteRadioChannelGet.Location = New System.Drawing.Point(93, 52)
        Me.tbRemoteRadioChannelGet.Name = "tbRemoteRadioChannelGet"
        Me.tbRemoteRadioChannelGet.ReadOnly = True
        Me.tbRemoteRadioChannelGet.Size = New System.Drawing.Size(100, 20)
        Me.tbRemoteRadioChannelGet.TabIndex = 28
        '
        'tbRemoteRadioSSIDGet
        '
        Me.tbRemoteRadioSSIDGet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRemoteRadioSSIDGet.Location = New System.Drawing.Point(93, 26)
        Me.tbRemoteRadioSSIDGet.Name = "tbRemoteRadioSSIDGet"
        Me.tbRemoteRadioSSIDGet.ReadOnly = True
        Me.tbRemoteRadioSSIDGet.Size = New System.Drawing.Size(100, 20)
        Me.tbRemoteRadioSSIDGet.TabIndex = 27
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(21, 81)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "Power"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(21, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Channel"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(21, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Group ID"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cbRemoteTelFactory)
        Me.GroupBox5.Controls.Add(Me.btnRemoteTelCustomUpload)
        Me.GroupBox5.Controls.Add(Me.btnRemoteTelFactory)
        Me.GroupBox5.Controls.Add(Me.btnRemoteTelBrowse)
        Me.GroupBox5.Controls.Add(Me.tbRemoteTelCustomFilename)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 266)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(398, 117)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Tel"
        '
        'cbRemoteTelFactory
        '
        Me.cbRemoteTelFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbRemoteTelFactory.FormattingEnabled = True
        Me.cbRemoteTelFactory.Items.AddRange(New Object() {"VoiceFax", "Modem"})
        Me.cbRemoteTelFactory.Location = New System.Drawing.Point(24, 37)
        Me.cbRemoteTelFactory.Name = "cbRemoteTelFactory"
        Me.cbRemoteTelFactory.Size = New System.Drawing.Size(107, 21)
        Me.cbRemoteTelFactory.TabIndex = 1
        Me.cbRemoteTelFactory.Text = "VoiceFax"
        '
        'btnRemoteTelCustomUpload
        '
        Me.btnRemoteTelCustomUpload.BackColor = System.Drawing.Color.Gainsboro
        Me.btnRemoteTelCustomUpload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteTelCustomUpload.ForeColor = System.Drawing.Color.Blue
        Me.btnRemoteTelCustomUpload.Location = New System.Drawing.Point(317, 85)
        Me.btnRemoteTelCustomUpload.Name = "btnRemoteTelCustomUpload"
        Me.btnRemoteTelCustomUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteTelCustomUpload.TabIndex = 9
        Me.btnRemoteTelCustomUpload.Text = "Upload"
        Me.btnRemoteTelCustomUpload.UseVisualStyleBackColor = False
        '
        'btnRemoteTelFactory
        '
        Me.btnRemoteTelFactory.BackColor = System.Drawing.Color.Gainsboro
        Me.btnRemoteTelFactory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteTelFactory.ForeColor = System.Drawing.Color.Blue
        Me.btnRemoteTelFactory.Location = New System.Drawing.Point(137, 35)
        Me.btnRemoteTelFactory.Name = "btnRemoteTelFactory"
        Me.btnRemoteTelFactory.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteTelFactory.TabIndex = 0
        Me.btnRemoteTelFactory.Text = "Upload"
        Me.btnRemoteTelFactory.UseVisualStyleBackColor = False
        '
        'btnRemoteTelBrowse
        '
        Me.btnRemoteTelBrowse.BackColor = System.Drawing.Color.Gainsboro
        Me.btnRemoteTelBrowse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteTelBrowse.ForeColor = System.Drawing.Color.Blue
        Me.btnRemoteTelBrowse.Location = New System.Drawing.Point(236, 85)
        Me.btnRemoteTelBrowse.Name = "btnRemoteTelBrowse"
        Me.btnRemoteTelBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteTelBrowse.TabIndex = 4
        Me.btnRemoteTelBrowse.Text = "Browse"
        Me.btnRemoteTelBrowse.UseVisualStyleBackColor = False
        '
        'tbRemoteTelCustomFilename
        '
        Me.tbRemoteTelCustomFilename.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRemoteTelCustomFilename.Location = New System.Drawing.Point(24, 87)
        Me.tbRemoteTelCustomFilename.Name = "tbRemoteTelCustomFilename"
        Me.tbRemoteTelCustomFilename.Size = New System.Drawing.Size(206, 20)
        Me.tbRemoteTelCustomFilename.TabIndex = 1
        Me.tbRemoteTelCustomFilename.Text = "type file name or browse for file"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(21, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Factory Config File"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Custom Config File"
        '
        'Program
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(862, 411)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(870, 445)
        Me.MinimumSize = New System.Drawing.Size(870, 445)
        Me.Name = "Program"
        Me.Text = "Program"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnMasterTelFactory As System.Windows.Forms.Button
    Friend WithEvents tbMasterTelCustomFilename As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnMasterTelBrowse As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemoteTelFactory As System.Windows.Forms.Button
    Friend WithEvents tbRemoteTelCustomFilename As System.Windows.Forms.TextBox
    Friend WithEvents btnRemoteTelBrowse As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMasterTelCustomUpload As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemoteTelCustomUpload As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbMasterTelFactory As System.Windows.Forms.ComboBox
    Friend WithEvents cbRemoteTelFactory As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnMasterRadioGet As System.Windows.Forms.Button
    Friend WithEvents tbMasterRadioSSIDSet As System.Windows.Forms.TextBox
    Friend WithEvents tbMasterRadioPowerGet As System.Windows.Forms.TextBox
    Friend WithEvents tbMasterRadioChannelGet As System.Windows.Forms.TextBox
    Friend WithEvents tbMasterRadioSSIDGet As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbMasterRadioPowerSet As System.Windows.Forms.ComboBox
    Friend WithEvents cbMasterRadioChannelSet As System.Windows.Forms.ComboBox
    Friend WithEvents cbRemoteRadioPowerSet As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnRemoteRadioGet As System.Windows.Forms.Button
    Friend WithEvents tbRemoteRadioSSIDSet As System.Windows.Forms.TextBox
    Friend WithEvents tbRemoteRadioPowerGet As System.Windows.Forms.TextBox
    Friend WithEvents tbRemoteRadioChannelGet As System.Windows.Forms.TextBox
    Friend WithEvents tbRemoteRadioSSIDGet As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cbMasterRadioFactory As System.Windows.Forms.ComboBox
    Friend WithEvents btnMasterRadioCustomUpload As System.Windows.Forms.Button
    Friend WithEvents btnMasterRadioFactoryUpload As System.Windows.Forms.Button
    Friend WithEvents btnMasterRadioBrowse As System.Windows.Forms.Button
    Friend WithEvents tbMasterRadioCustomFilename As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cbRemoteRadioFactory As System.Windows.Forms.ComboBox
    Friend WithEvents btnRemoteRadioCustomUpload As System.Windows.Forms.Button
    Friend WithEvents btnRemoteRadioFactoryUpload As System.Windows.Forms.Button
    Friend WithEvents btnRemoteRadioBrowse As System.Windows.Forms.Button
    Friend WithEvents tbRemoteRadioCustomFilename As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
