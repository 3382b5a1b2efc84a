<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExploreStatistics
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExploreStatistics))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnMasterUpdate = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.MasterWlanTxErrors = New System.Windows.Forms.TextBox
        Me.MasterWlanTxPackets = New System.Windows.Forms.TextBox
        Me.MasterWlanTxBytes = New System.Windows.Forms.TextBox
        Me.MasterWlanRxErrors = New System.Windows.Forms.TextBox
        Me.MasterWlanRxPackets = New System.Windows.Forms.TextBox
        Me.MasterWlanRxBytes = New System.Windows.Forms.TextBox
        Me.MasterLanTxErrors = New System.Windows.Forms.TextBox
        Me.MasterLanTxPackets = New System.Windows.Forms.TextBox
        Me.MasterLanTxBytes = New System.Windows.Forms.TextBox
        Me.MasterLanRxErrors = New System.Windows.Forms.TextBox
        Me.MasterLanRxPackets = New System.Windows.Forms.TextBox
        Me.MasterLanRxBytes = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnRemoteUpdate = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.RemoteWlanTxErrors = New System.Windows.Forms.TextBox
        Me.RemoteWlanTxPackets = New System.Windows.Forms.TextBox
        Me.RemoteWlanTxBytes = New System.Windows.Forms.TextBox
        Me.RemoteWlanRxErrors = New System.Windows.Forms.TextBox
        Me.RemoteWlanRxPackets = New System.Windows.Forms.TextBox
        Me.RemoteWlanRxBytes = New System.Windows.Forms.TextBox
        Me.RemoteLanTxErrors = New System.Windows.Forms.TextBox
        Me.RemoteLanTxPackets = New System.Windows.Forms.TextBox
        Me.RemoteLanTxBytes = New System.Windows.Forms.TextBox
        Me.RemoteLanRxErrors = New System.Windows.Forms.TextBox
        Me.RemoteLanRxPackets = New System.Windows.Forms.TextBox
        Me.RemoteLanRxBytes = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(458, 280)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Master"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.btnReset)
        Me.GroupBox3.Controls.Add(Me.btnMasterUpdate)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.MasterWlanTxErrors)
        Me.GroupBox3.Controls.Add(Me.MasterWlanTxPackets)
        Me.GroupBox3.Controls.Add(Me.MasterWlanTxBytes)
        Me.GroupBox3.Controls.Add(Me.MasterWlanRxErrors)
        Me.GroupBox3.Controls.Add(Me.MasterWlanRxPackets)
        Me.GroupBox3.Controls.Add(Me.MasterWlanRxBytes)
        Me.GroupBox3.Controls.Add(Me.MasterLanTxErrors)
        Me.GroupBox3.Controls.Add(Me.MasterLanTxPackets)
        Me.GroupBox3.Controls.Add(Me.MasterLanTxBytes)
        Me.GroupBox3.Controls.Add(Me.MasterLanRxErrors)
        Me.GroupBox3.Controls.Add(Me.MasterLanRxPackets)
        Me.GroupBox3.Controls.Add(Me.MasterLanRxBytes)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(433, 241)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Radio Statistics"
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(278, 201)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 44
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'btnMasterUpdate
        '
        Me.btnMasterUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasterUpdate.Location = New System.Drawing.Point(162, 201)
        Me.btnMasterUpdate.Name = "btnMasterUpdate"
        Me.btnMasterUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnMasterUpdate.TabIndex = 43
        Me.btnMasterUpdate.Text = "Update"
        Me.btnMasterUpdate.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(334, 114)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 13)
        Me.Label20.TabIndex = 40
        Me.Label20.Tag = ""
        Me.Label20.Text = "Errors"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(228, 114)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 39
        Me.Label21.Tag = ""
        Me.Label21.Text = "Packets"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(132, 114)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 38
        Me.Label22.Tag = ""
        Me.Label22.Text = "Bytes"
        '
        'MasterWlanTxErrors
        '
        Me.MasterWlanTxErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterWlanTxErrors.Location = New System.Drawing.Point(314, 163)
        Me.MasterWlanTxErrors.Name = "MasterWlanTxErrors"
        Me.MasterWlanTxErrors.Size = New System.Drawing.Size(100, 20)
        Me.MasterWlanTxErrors.TabIndex = 35
        Me.MasterWlanTxErrors.Text = "-----            "
        Me.MasterWlanTxErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterWlanTxPackets
        '
        Me.MasterWlanTxPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterWlanTxPackets.Location = New System.Drawing.Point(208, 163)
        Me.MasterWlanTxPackets.Name = "MasterWlanTxPackets"
        Me.MasterWlanTxPackets.Size = New System.Drawing.Size(100, 20)
        Me.MasterWlanTxPackets.TabIndex = 34
        Me.MasterWlanTxPackets.Text = "-----            "
        Me.MasterWlanTxPackets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterWlanTxBytes
        '
        Me.MasterWlanTxBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterWlanTxBytes.Location = New System.Drawing.Point(102, 163)
        Me.MasterWlanTxBytes.Name = "MasterWlanTxBytes"
        Me.MasterWlanTxBytes.Size = New System.Drawing.Size(100, 20)
        Me.MasterWlanTxBytes.TabIndex = 33
        Me.MasterWlanTxBytes.Text = "-----            "
        Me.MasterWlanTxBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterWlanRxErrors
        '
        Me.MasterWlanRxErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterWlanRxErrors.Location = New System.Drawing.Point(314, 137)
        Me.MasterWlanRxErrors.Name = "MasterWlanRxErrors"
        Me.MasterWlanRxErrors.Size = New System.Drawing.Size(100, 20)
        Me.MasterWlanRxErrors.TabIndex = 30
        Me.MasterWlanRxErrors.Text = "-----            "
        Me.MasterWlanRxErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterWlanRxPackets
        '
        Me.MasterWlanRxPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterWlanRxPackets.Location = New System.Drawing.Point(208, 137)
        Me.MasterWlanRxPackets.Name = "MasterWlanRxPackets"
        Me.MasterWlanRxPackets.Size = New System.Drawing.Size(100, 20)
        Me.MasterWlanRxPackets.TabIndex = 29
        Me.MasterWlanRxPackets.Text = "-----            "
        Me.MasterWlanRxPackets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterWlanRxBytes
        '
        Me.MasterWlanRxBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterWlanRxBytes.Location = New System.Drawing.Point(102, 137)
        Me.MasterWlanRxBytes.Name = "MasterWlanRxBytes"
        Me.MasterWlanRxBytes.Size = New System.Drawing.Size(100, 20)
        Me.MasterWlanRxBytes.TabIndex = 28
        Me.MasterWlanRxBytes.Text = "-----            "
        Me.MasterWlanRxBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterLanTxErrors
        '
        Me.MasterLanTxErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterLanTxErrors.Location = New System.Drawing.Point(314, 77)
        Me.MasterLanTxErrors.Name = "MasterLanTxErrors"
        Me.MasterLanTxErrors.Size = New System.Drawing.Size(100, 20)
        Me.MasterLanTxErrors.TabIndex = 25
        Me.MasterLanTxErrors.Text = "-----            "
        Me.MasterLanTxErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterLanTxPackets
        '
        Me.MasterLanTxPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterLanTxPackets.Location = New System.Drawing.Point(208, 77)
        Me.MasterLanTxPackets.Name = "MasterLanTxPackets"
        Me.MasterLanTxPackets.Size = New System.Drawing.Size(100, 20)
        Me.MasterLanTxPackets.TabIndex = 24
        Me.MasterLanTxPackets.Text = "-----            "
        Me.MasterLanTxPackets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterLanTxBytes
        '
        Me.MasterLanTxBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterLanTxBytes.Location = New System.Drawing.Point(102, 77)
        Me.MasterLanTxBytes.Name = "MasterLanTxBytes"
        Me.MasterLanTxBytes.Size = New System.Drawing.Size(100, 20)
        Me.MasterLanTxBytes.TabIndex = 23
        Me.MasterLanTxBytes.Text = "-----            "
        Me.MasterLanTxBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterLanRxErrors
        '
        Me.MasterLanRxErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterLanRxErrors.Location = New System.Drawing.Point(314, 51)
        Me.MasterLanRxErrors.Name = "MasterLanRxErrors"
        Me.MasterLanRxErrors.Size = New System.Drawing.Size(100, 20)
        Me.MasterLanRxErrors.TabIndex = 20
        Me.MasterLanRxErrors.Text = "-----            "
        Me.MasterLanRxErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterLanRxPackets
        '
        Me.MasterLanRxPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterLanRxPackets.Location = New System.Drawing.Point(208, 51)
        Me.MasterLanRxPackets.Name = "MasterLanRxPackets"
        Me.MasterLanRxPackets.Size = New System.Drawing.Size(100, 20)
        Me.MasterLanRxPackets.TabIndex = 19
        Me.MasterLanRxPackets.Text = "-----            "
        Me.MasterLanRxPackets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MasterLanRxBytes
        '
        Me.MasterLanRxBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MasterLanRxBytes.Location = New System.Drawing.Point(102, 51)
        Me.MasterLanRxBytes.Name = "MasterLanRxBytes"
        Me.MasterLanRxBytes.Size = New System.Drawing.Size(100, 20)
        Me.MasterLanRxBytes.TabIndex = 18
        Me.MasterLanRxBytes.Text = "-----            "
        Me.MasterLanRxBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(334, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Tag = ""
        Me.Label15.Text = "Errors"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(228, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 13
        Me.Label14.Tag = ""
        Me.Label14.Text = "Packets"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(132, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(33, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Tag = ""
        Me.Label13.Text = "Bytes"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(19, 166)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Tag = ""
        Me.Label11.Text = "Transmitted"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(19, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Tag = ""
        Me.Label12.Text = "Received"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(19, 80)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Tag = ""
        Me.Label10.Text = "Transmitted"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Tag = ""
        Me.Label9.Text = "Received"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(19, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Tag = ""
        Me.Label8.Text = "WLAN"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(19, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Tag = ""
        Me.Label7.Text = "LAN"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(39, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Tag = ""
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(427, 222)
        Me.ShapeContainer1.TabIndex = 17
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 100
        Me.LineShape2.X2 = 410
        Me.LineShape2.Y1 = 115
        Me.LineShape2.Y2 = 115
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 100
        Me.LineShape1.X2 = 410
        Me.LineShape1.Y1 = 29
        Me.LineShape1.Y2 = 29
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 298)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(458, 280)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Remote"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.btnRemoteUpdate)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.RemoteWlanTxErrors)
        Me.GroupBox4.Controls.Add(Me.RemoteWlanTxPackets)
        Me.GroupBox4.Controls.Add(Me.RemoteWlanTxBytes)
        Me.GroupBox4.Controls.Add(Me.RemoteWlanRxErrors)
        Me.GroupBox4.Controls.Add(Me.RemoteWlanRxPackets)
        Me.GroupBox4.Controls.Add(Me.RemoteWlanRxBytes)
        Me.GroupBox4.Controls.Add(Me.RemoteLanTxErrors)
        Me.GroupBox4.Controls.Add(Me.RemoteLanTxPackets)
        Me.GroupBox4.Controls.Add(Me.RemoteLanTxBytes)
        Me.GroupBox4.Controls.Add(Me.RemoteLanRxErrors)
        Me.GroupBox4.Controls.Add(Me.RemoteLanRxPackets)
        Me.GroupBox4.Controls.Add(Me.RemoteLanRxBytes)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label34)
        Me.GroupBox4.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(433, 241)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Radio Statistics"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(278, 201)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 44
        Me.Button1.Text = "Reset"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'btnRemoteUpdate
        '
        Me.btnRemoteUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoteUpdate.Location = New System.Drawing.Point(162, 201)
        Me.btnRemoteUpdate.Name = "btnRemoteUpdate"
        Me.btnRemoteUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnRemoteUpdate.TabIndex = 43
        Me.btnRemoteUpdate.Text = "Update"
        Me.btnRemoteUpdate.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(334, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Tag = ""
        Me.Label3.Text = "Errors"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(228, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Tag = ""
        Me.Label4.Text = "Packets"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(132, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 38
        Me.Label6.Tag = ""
        Me.Label6.Text = "Bytes"
        '
        'RemoteWlanTxErrors
        '
        Me.RemoteWlanTxErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteWlanTxErrors.Location = New System.Drawing.Point(314, 163)
        Me.RemoteWlanTxErrors.Name = "RemoteWlanTxErrors"
        Me.RemoteWlanTxErrors.Size = New System.Drawing.Size(100, 20)
        Me.RemoteWlanTxErrors.TabIndex = 35
        Me.RemoteWlanTxErrors.Text = "-----            "
        Me.RemoteWlanTxErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteWlanTxPackets
        '
        Me.RemoteWlanTxPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteWlanTxPackets.Location = New System.Drawing.Point(208, 163)
        Me.RemoteWlanTxPackets.Name = "RemoteWlanTxPackets"
        Me.RemoteWlanTxPackets.Size = New System.Drawing.Size(100, 20)
        Me.RemoteWlanTxPackets.TabIndex = 34
        Me.RemoteWlanTxPackets.Text = "-----            "
        Me.RemoteWlanTxPackets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteWlanTxBytes
        '
        Me.RemoteWlanTxBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteWlanTxBytes.Location = New System.Drawing.Point(102, 163)
        Me.RemoteWlanTxBytes.Name = "RemoteWlanTxBytes"
        Me.RemoteWlanTxBytes.Size = New System.Drawing.Size(100, 20)
        Me.RemoteWlanTxBytes.TabIndex = 33
        Me.RemoteWlanTxBytes.Text = "-----            "
        Me.RemoteWlanTxBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteWlanRxErrors
        '
        Me.RemoteWlanRxErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteWlanRxErrors.Location = New System.Drawing.Point(314, 137)
        Me.RemoteWlanRxErrors.Name = "RemoteWlanRxErrors"
        Me.RemoteWlanRxErrors.Size = New System.Drawing.Size(100, 20)
        Me.RemoteWlanRxErrors.TabIndex = 30
        Me.RemoteWlanRxErrors.Text = "-----            "
        Me.RemoteWlanRxErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteWlanRxPackets
        '
        Me.RemoteWlanRxPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteWlanRxPackets.Location = New System.Drawing.Point(208, 137)
        Me.RemoteWlanRxPackets.Name = "RemoteWlanRxPackets"
        Me.RemoteWlanRxPackets.Size = New System.Drawing.Size(100, 20)
        Me.RemoteWlanRxPackets.TabIndex = 29
        Me.RemoteWlanRxPackets.Text = "-----            "
        Me.RemoteWlanRxPackets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteWlanRxBytes
        '
        Me.RemoteWlanRxBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteWlanRxBytes.Location = New System.Drawing.Point(102, 137)
        Me.RemoteWlanRxBytes.Name = "RemoteWlanRxBytes"
        Me.RemoteWlanRxBytes.Size = New System.Drawing.Size(100, 20)
        Me.RemoteWlanRxBytes.TabIndex = 28
        Me.RemoteWlanRxBytes.Text = "-----            "
        Me.RemoteWlanRxBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteLanTxErrors
        '
        Me.RemoteLanTxErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteLanTxErrors.Location = New System.Drawing.Point(314, 77)
        Me.RemoteLanTxErrors.Name = "RemoteLanTxErrors"
        Me.RemoteLanTxErrors.Size = New System.Drawing.Size(100, 20)
        Me.RemoteLanTxErrors.TabIndex = 25
        Me.RemoteLanTxErrors.Text = "-----            "
        Me.RemoteLanTxErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteLanTxPackets
        '
        Me.RemoteLanTxPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteLanTxPackets.Location = New System.Drawing.Point(208, 77)
        Me.RemoteLanTxPackets.Name = "RemoteLanTxPackets"
        Me.RemoteLanTxPackets.Size = New System.Drawing.Size(100, 20)
        Me.RemoteLanTxPackets.TabIndex = 24
        Me.RemoteLanTxPackets.Text = "-----            "
        Me.RemoteLanTxPackets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteLanTxBytes
        '
        Me.RemoteLanTxBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteLanTxBytes.Location = New System.Drawing.Point(102, 77)
        Me.RemoteLanTxBytes.Name = "RemoteLanTxBytes"
        Me.RemoteLanTxBytes.Size = New System.Drawing.Size(100, 20)
        Me.RemoteLanTxBytes.TabIndex = 23
        Me.RemoteLanTxBytes.Text = "-----            "
        Me.RemoteLanTxBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteLanRxErrors
        '
        Me.RemoteLanRxErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteLanRxErrors.Location = New System.Drawing.Point(314, 51)
        Me.RemoteLanRxErrors.Name = "RemoteLanRxErrors"
        Me.RemoteLanRxErrors.Size = New System.Drawing.Size(100, 20)
        Me.RemoteLanRxErrors.TabIndex = 20
        Me.RemoteLanRxErrors.Text = "-----            "
        Me.RemoteLanRxErrors.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteLanRxPackets
        '
        Me.RemoteLanRxPackets.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteLanRxPackets.Location = New System.Drawing.Point(208, 51)
        Me.RemoteLanRxPackets.Name = "RemoteLanRxPackets"
        Me.RemoteLanRxPackets.Size = New System.Drawing.Size(100, 20)
        Me.RemoteLanRxPackets.TabIndex = 19
        Me.RemoteLanRxPackets.Text = "-----            "
        Me.RemoteLanRxPackets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RemoteLanRxBytes
        '
        Me.RemoteLanRxBytes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoteLanRxBytes.Location = New System.Drawing.Point(102, 51)
        Me.RemoteLanRxBytes.Name = "RemoteLanRxBytes"
        Me.RemoteLanRxBytes.Size = New System.Drawing.Size(100, 20)
        Me.RemoteLanRxBytes.TabIndex = 18
        Me.RemoteLanRxBytes.Text = "-----            "
        Me.RemoteLanRxBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(334, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(34, 13)
        Me.Label25.TabIndex = 14
        Me.Label25.Tag = ""
        Me.Label25.Text = "Errors"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(228, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Tag = ""
        Me.Label26.Text = "Packets"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(132, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Tag = ""
        Me.Label27.Text = "Bytes"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(19, 166)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(62, 13)
        Me.Label28.TabIndex = 11
        Me.Label28.Tag = ""
        Me.Label28.Text = "Transmitted"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(19, 140)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 13)
        Me.Label29.TabIndex = 10
        Me.Label29.Tag = ""
        Me.Label29.Text = "Received"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(19, 80)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(62, 13)
        Me.Label30.TabIndex = 9
        Me.Label30.Tag = ""
        Me.Label30.Text = "Transmitted"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(19, 54)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 13)
        Me.Label31.TabIndex = 8
        Me.Label31.Tag = ""
        Me.Label31.Text = "Received"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(19, 114)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 13)
        Me.Label32.TabIndex = 7
        Me.Label32.Tag = ""
        Me.Label32.Text = "WLAN"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(19, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(28, 13)
        Me.Label33.TabIndex = 6
        Me.Label33.Tag = ""
        Me.Label33.Text = "LAN"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(39, 140)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(0, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Tag = ""
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape4})
        Me.ShapeContainer2.Size = New System.Drawing.Size(427, 222)
        Me.ShapeContainer2.TabIndex = 17
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape2"
        Me.LineShape3.X1 = 100
        Me.LineShape3.X2 = 410
        Me.LineShape3.Y1 = 115
        Me.LineShape3.Y2 = 115
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape1"
        Me.LineShape4.X1 = 100
        Me.LineShape4.X2 = 410
        Me.LineShape4.Y1 = 29
        Me.LineShape4.Y2 = 29
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(13, 607)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(457, 83)
        Me.TextBox1.TabIndex = 3
        '
        'ExploreStatistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(484, 591)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(492, 625)
        Me.MinimumSize = New System.Drawing.Size(492, 625)
        Me.Name = "ExploreStatistics"
        Me.Text = "Explore-Radio Statistics"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnMasterUpdate As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents MasterWlanTxErrors As System.Windows.Forms.TextBox
    Friend WithEvents MasterWlanTxPackets As System.Windows.Forms.TextBox
    Friend WithEvents MasterWlanTxBytes As System.Windows.Forms.TextBox
    Friend WithEvents MasterWlanRxErrors As System.Windows.Forms.TextBox
    Friend WithEvents MasterWlanRxPackets As System.Windows.Forms.TextBox
    Friend WithEvents MasterWlanRxBytes As System.Windows.Forms.TextBox
    Friend WithEvents MasterLanTxErrors As System.Windows.Forms.TextBox
    Friend WithEvents MasterLanTxPackets As System.Windows.Forms.TextBox
    Friend WithEvents MasterLanTxBytes As System.Windows.Forms.TextBox
    Friend WithEvents MasterLanRxErrors As System.Windows.Forms.TextBox
    Friend WithEvents MasterLanRxPackets As System.Windows.Forms.TextBox
    Friend WithEvents MasterLanRxBytes As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnRemoteUpdate As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RemoteWlanTxErrors As System.Windows.Forms.TextBox
    Friend WithEvents RemoteWlanTxPackets As System.Windows.Forms.TextBox
    Friend WithEvents RemoteWlanTxBytes As System.Windows.Forms.TextBox
    Friend WithEvents RemoteWlanRxErrors As System.Windows.Forms.TextBox
    Friend WithEvents RemoteWlanRxPackets As System.Windows.Forms.TextBox
    Friend WithEvents RemoteWlanRxBytes As System.Windows.Forms.TextBox
    Friend WithEvents RemoteLanTxErrors As System.Windows.Forms.TextBox
    Friend WithEvents RemoteLanTxPackets As System.Windows.Forms.TextBox
    Friend WithEvents RemoteLanTxBytes As System.Windows.Forms.TextBox
    Friend WithEvents RemoteLanRxErrors As System.Windows.Forms.TextBox
    Friend WithEvents RemoteLanRxPackets As System.Windows.Forms.TextBox
    Friend WithEvents RemoteLanRxBytes As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
