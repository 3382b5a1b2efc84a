<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Install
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnMasterRadioStart = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbMasterRadioSignal = New System.Windows.Forms.TextBox()
        Me.gaugeMasterRadio = New Global.TUtil.VLinearGaugeRRYG()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnRemoteRadioStart = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbRemoteRadioSignal = New System.Windows.Forms.TextBox()
        Me.gaugeRemoteRadio = New Global.TUtil.VLinearGaugeRRYG()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnMasterRadioStart)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tbMasterRadioSignal)
        Me.GroupBox1.Controls.Add(Me.gaugeMasterRadio)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 150)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Master Radio"
        '
        'btnMasterRadioStart
        '
        Me.btnMasterRadioStart.Location = New System.Drawing.Point(15, 25)
        Me.btnMasterRadioStart.Name = "btnMasterRadioStart"
        Me.btnMasterRadioStart.Size = New System.Drawing.Size(90, 23)
        Me.btnMasterRadioStart.TabIndex = 0
        Me.btnMasterRadioStart.Text = "Start"
        Me.btnMasterRadioStart.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Signal (dBm)"
        '
        'tbMasterRadioSignal
        '
        Me.tbMasterRadioSignal.Location = New System.Drawing.Point(15, 80)
        Me.tbMasterRadioSignal.Name = "tbMasterRadioSignal"
        Me.tbMasterRadioSignal.ReadOnly = True
        Me.tbMasterRadioSignal.Size = New System.Drawing.Size(90, 20)
        Me.tbMasterRadioSignal.TabIndex = 2
        '
        'gaugeMasterRadio
        '
        Me.gaugeMasterRadio.Location = New System.Drawing.Point(150, 25)
        Me.gaugeMasterRadio.Name = "gaugeMasterRadio"
        Me.gaugeMasterRadio.RangeMax = 0
        Me.gaugeMasterRadio.RangeMin = -100
        Me.gaugeMasterRadio.Size = New System.Drawing.Size(20, 100)
        Me.gaugeMasterRadio.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnRemoteRadioStart)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.tbRemoteRadioSignal)
        Me.GroupBox2.Controls.Add(Me.gaugeRemoteRadio)
        Me.GroupBox2.Location = New System.Drawing.Point(218, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 150)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Remote Radio"
        '
        'btnRemoteRadioStart
        '
        Me.btnRemoteRadioStart.Location = New System.Drawing.Point(15, 25)
        Me.btnRemoteRadioStart.Name = "btnRemoteRadioStart"
        Me.btnRemoteRadioStart.Size = New System.Drawing.Size(90, 23)
        Me.btnRemoteRadioStart.TabIndex = 0
        Me.btnRemoteRadioStart.Text = "Start"
        Me.btnRemoteRadioStart.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Signal (dBm)"
        '
        'tbRemoteRadioSignal
        '
        Me.tbRemoteRadioSignal.Location = New System.Drawing.Point(15, 80)
        Me.tbRemoteRadioSignal.Name = "tbRemoteRadioSignal"
        Me.tbRemoteRadioSignal.ReadOnly = True
        Me.tbRemoteRadioSignal.Size = New System.Drawing.Size(90, 20)
        Me.tbRemoteRadioSignal.TabIndex = 2
        '
        'gaugeRemoteRadio
        '
        Me.gaugeRemoteRadio.Location = New System.Drawing.Point(150, 25)
        Me.gaugeRemoteRadio.Name = "gaugeRemoteRadio"
        Me.gaugeRemoteRadio.RangeMax = 0
        Me.gaugeRemoteRadio.RangeMin = -100
        Me.gaugeRemoteRadio.Size = New System.Drawing.Size(20, 100)
        Me.gaugeRemoteRadio.TabIndex = 3
        '
        'Install
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 175)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Install"
        Me.Text = "Install"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMasterRadioStart As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbMasterRadioSignal As System.Windows.Forms.TextBox
    Friend WithEvents gaugeMasterRadio As Global.TUtil.VLinearGaugeRRYG
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemoteRadioStart As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbRemoteRadioSignal As System.Windows.Forms.TextBox
    Friend WithEvents gaugeRemoteRadio As Global.TUtil.VLinearGaugeRRYG
End Class
