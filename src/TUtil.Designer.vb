<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TUtil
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TUtil))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ProgressBar = New System.Windows.Forms.ToolStripProgressBar
        Me.Status = New System.Windows.Forms.ToolStripStatusLabel
        Me.HiddenMenuStrip = New System.Windows.Forms.MenuStrip
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.tsCheck = New System.Windows.Forms.ToolStripButton
        Me.tsInstall = New System.Windows.Forms.ToolStripButton
        Me.tsExplore = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsExplorePing = New System.Windows.Forms.ToolStripMenuItem
        Me.tsExploreStatistics = New System.Windows.Forms.ToolStripMenuItem
        Me.tsProgram = New System.Windows.Forms.ToolStripButton
        Me.tsRepair = New System.Windows.Forms.ToolStripButton
        Me.tsBuild = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsBuildConfig = New System.Windows.Forms.ToolStripMenuItem
        Me.tsBuildProfile = New System.Windows.Forms.ToolStripMenuItem
        Me.tsBuildTools = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLog = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsLogShow = New System.Windows.Forms.ToolStripMenuItem
        Me.tsLogHide = New System.Windows.Forms.ToolStripMenuItem
        Me.tsAbout = New System.Windows.Forms.ToolStripDropDownButton
        Me.About = New System.Windows.Forms.ToolStripMenuItem
        Me.tsView = New System.Windows.Forms.ToolStripDropDownButton
        Me.tsViewTileVertical = New System.Windows.Forms.ToolStripMenuItem
        Me.tsViewTileHorizontal = New System.Windows.Forms.ToolStripMenuItem
        Me.tsViewTileCascade = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusStrip.SuspendLayout()
        Me.HiddenMenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgressBar, Me.Status})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 454)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(538, 22)
        Me.StatusStrip.TabIndex = 1
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ProgressBar
        '
        Me.ProgressBar.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(200, 16)
        Me.ProgressBar.Step = 1
        '
        'Status
        '
        Me.Status.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(0, 17)
        Me.Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HiddenMenuStrip
        '
        Me.HiddenMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1})
        Me.HiddenMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.HiddenMenuStrip.Name = "HiddenMenuStrip"
        Me.HiddenMenuStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.HiddenMenuStrip.Size = New System.Drawing.Size(538, 25)
        Me.HiddenMenuStrip.TabIndex = 3
        Me.HiddenMenuStrip.Text = "MenuStrip1"
        Me.HiddenMenuStrip.Visible = False
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 21)
        Me.ToolStripTextBox1.Text = "Hidden MenuStrip"
        '
        'ToolStrip
        '
        Me.ToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsCheck, Me.tsInstall, Me.tsExplore, Me.tsProgram, Me.tsRepair, Me.tsBuild, Me.tsLog, Me.tsAbout, Me.tsView})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip.Size = New System.Drawing.Size(538, 25)
        Me.ToolStrip.TabIndex = 5
        Me.ToolStrip.Text = "Log"
        '
        'tsCheck
        '
        Me.tsCheck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsCheck.Image = CType(resources.GetObject("tsCheck.Image"), System.Drawing.Image)
        Me.tsCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsCheck.Name = "tsCheck"
        Me.tsCheck.Size = New System.Drawing.Size(40, 22)
        Me.tsCheck.Text = "&Check"
        '
        'tsInstall
        '
        Me.tsInstall.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsInstall.Image = CType(resources.GetObject("tsInstall.Image"), System.Drawing.Image)
        Me.tsInstall.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsInstall.Name = "tsInstall"
        Me.tsInstall.Size = New System.Drawing.Size(40, 22)
        Me.tsInstall.Text = "&Install"
        '
        'tsExplore
        '
        Me.tsExplore.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsExplore.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsExplorePing, Me.tsExploreStatistics})
        Me.tsExplore.Image = CType(resources.GetObject("tsExplore.Image"), System.Drawing.Image)
        Me.tsExplore.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsExplore.Name = "tsExplore"
        Me.tsExplore.ShowDropDownArrow = False
        Me.tsExplore.Size = New System.Drawing.Size(47, 22)
        Me.tsExplore.Text = "&Explore"
        '
        'tsExplorePing
        '
        Me.tsExplorePing.Name = "tsExplorePing"
        Me.tsExplorePing.Size = New System.Drawing.Size(152, 22)
        Me.tsExplorePing.Text = "Timing"
        '
        'tsExploreStatistics
        '
        Me.tsExploreStatistics.Name = "tsExploreStatistics"
        Me.tsExploreStatistics.Size = New System.Drawing.Size(152, 22)
        Me.tsExploreStatistics.Text = "Statistics"
        '
        'tsProgram
        '
        Me.tsProgram.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsProgram.Image = CType(resources.GetObject("tsProgram.Image"), System.Drawing.Image)
        Me.tsProgram.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsProgram.Name = "tsProgram"
        Me.tsProgram.Size = New System.Drawing.Size(51, 22)
        Me.tsProgram.Text = "&Program"
        '
        'tsRepair
        '
        Me.tsRepair.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsRepair.Image = CType(resources.GetObject("tsRepair.Image"), System.Drawing.Image)
        Me.tsRepair.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsRepair.Name = "tsRepair"
        Me.tsRepair.Size = New System.Drawing.Size(42, 22)
        Me.tsRepair.Text = "&Repair"
        '
        'tsBuild
        '
        Me.tsBuild.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsBuild.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBuildConfig, Me.tsBuildProfile, Me.tsBuildTools})
        Me.tsBuild.Image = CType(resources.GetObject("tsBuild.Image"), System.Drawing.Image)
        Me.tsBuild.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBuild.Name = "tsBuild"
        Me.tsBuild.ShowDropDownArrow = False
        Me.tsBuild.Size = New System.Drawing.Size(33, 22)
        Me.tsBuild.Text = "&Build"
        '
        'tsBuildConfig
        '
        Me.tsBuildConfig.Name = "tsBuildConfig"
        Me.tsBuildConfig.Size = New System.Drawing.Size(116, 22)
        Me.tsBuildConfig.Text = "Config"
        '
        'tsBuildProfile
        '
        Me.tsBuildProfile.Name = "tsBuildProfile"
        Me.tsBuildProfile.Size = New System.Drawing.Size(116, 22)
        Me.tsBuildProfile.Text = "Profile"
        '
        'tsBuildTools
        '
        Me.tsBuildTools.Name = "tsBuildTools"
        Me.tsBuildTools.Size = New System.Drawing.Size(116, 22)
        Me.tsBuildTools.Text = "Tools"
        '
        'tsLog
        '
        Me.tsLog.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsLog.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLogShow, Me.tsLogHide})
        Me.tsLog.Image = CType(resources.GetObject("tsLog.Image"), System.Drawing.Image)
        Me.tsLog.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsLog.Name = "tsLog"
        Me.tsLog.ShowDropDownArrow = False
        Me.tsLog.Size = New System.Drawing.Size(28, 22)
        Me.tsLog.Text = "&Log"
        '
        'tsLogShow
        '
        Me.tsLogShow.Name = "tsLogShow"
        Me.tsLogShow.Size = New System.Drawing.Size(111, 22)
        Me.tsLogShow.Text = "Show"
        '
        'tsLogHide
        '
        Me.tsLogHide.Name = "tsLogHide"
        Me.tsLogHide.Size = New System.Drawing.Size(111, 22)
        Me.tsLogHide.Text = "Hide"
        '
        'tsAbout
        '
        Me.tsAbout.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsAbout.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsAbout.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.About})
        Me.tsAbout.Image = CType(resources.GetObject("tsAbout.Image"), System.Drawing.Image)
        Me.tsAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsAbout.Name = "tsAbout"
        Me.tsAbout.ShowDropDownArrow = False
        Me.tsAbout.Size = New System.Drawing.Size(40, 22)
        Me.tsAbout.Text = "&About"
        '
        'About
        '
        Me.About.Image = CType(resources.GetObject("About.Image"), System.Drawing.Image)
        Me.About.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(97, 56)
        '
        'tsView
        '
        Me.tsView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsViewTileVertical, Me.tsViewTileHorizontal, Me.tsViewTileCascade})
        Me.tsView.Image = CType(resources.GetObject("tsView.Image"), System.Drawing.Image)
        Me.tsView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsView.Name = "tsView"
        Me.tsView.ShowDropDownArrow = False
        Me.tsView.Size = New System.Drawing.Size(33, 22)
        Me.tsView.Text = "&View"
        '
        'tsViewTileVertical
        '
        Me.tsViewTileVertical.Name = "tsViewTileVertical"
        Me.tsViewTileVertical.Size = New System.Drawing.Size(152, 22)
        Me.tsViewTileVertical.Text = "Tile Vertical"
        '
        'tsViewTileHorizontal
        '
        Me.tsViewTileHorizontal.Name = "tsViewTileHorizontal"
        Me.tsViewTileHorizontal.Size = New System.Drawing.Size(152, 22)
        Me.tsViewTileHorizontal.Text = "Tile Horizontal"
        '
        'tsViewTileCascade
        '
        Me.tsViewTileCascade.Name = "tsViewTileCascade"
        Me.tsViewTileCascade.Size = New System.Drawing.Size(152, 22)
        Me.tsViewTileCascade.Text = "Tile Cascade"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'TUtil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = False
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(538, 476)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.HiddenMenuStrip)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.HiddenMenuStrip
        Me.Name = "TUtil"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TUtil"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.HiddenMenuStrip.ResumeLayout(False)
        Me.HiddenMenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HiddenMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents tsCheck As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsInstall As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsProgram As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsView As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsViewTileVertical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsViewTileHorizontal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsViewTileCascade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLog As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsLogShow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsLogHide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsAbout As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsRepair As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBuild As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsBuildConfig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBuildProfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsBuildTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsExplore As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents tsExplorePing As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsExploreStatistics As System.Windows.Forms.ToolStripMenuItem

End Class
