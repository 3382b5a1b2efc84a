<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Led
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Center = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Inner = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Outer = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Center, Me.Inner, Me.Outer})
        Me.ShapeContainer1.Size = New System.Drawing.Size(28, 28)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'Center
        '
        Me.Center.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Center.BorderColor = System.Drawing.Color.Green
        Me.Center.FillColor = System.Drawing.Color.Green
        Me.Center.FillGradientColor = System.Drawing.Color.White
        Me.Center.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Central
        Me.Center.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Center.Location = New System.Drawing.Point(4, 4)
        Me.Center.Name = "Center"
        Me.Center.Size = New System.Drawing.Size(18, 18)
        '
        'Inner
        '
        Me.Inner.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Inner.BorderColor = System.Drawing.Color.Gainsboro
        Me.Inner.FillColor = System.Drawing.Color.Gray
        Me.Inner.FillGradientColor = System.Drawing.Color.White
        Me.Inner.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.BackwardDiagonal
        Me.Inner.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Inner.Location = New System.Drawing.Point(2, 2)
        Me.Inner.Name = "Inner"
        Me.Inner.Size = New System.Drawing.Size(22, 22)
        '
        'Outer
        '
        Me.Outer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Outer.BorderColor = System.Drawing.Color.Gainsboro
        Me.Outer.FillColor = System.Drawing.Color.Gray
        Me.Outer.FillGradientColor = System.Drawing.Color.White
        Me.Outer.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.ForwardDiagonal
        Me.Outer.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Outer.Location = New System.Drawing.Point(0, 0)
        Me.Outer.Name = "Outer"
        Me.Outer.Size = New System.Drawing.Size(26, 26)
        '
        'Led
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "Led"
        Me.Size = New System.Drawing.Size(28, 28)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Outer As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Inner As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Center As Microsoft.VisualBasic.PowerPacks.OvalShape

End Class
