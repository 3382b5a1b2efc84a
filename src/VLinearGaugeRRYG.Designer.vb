<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VLinearGaugeRRYG
    Inherits System.Windows.Forms.UserControl

    'UserControl reminstitui o Dispose para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Ele pode ser modificado
    'usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VLinearGaugeRRYG))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Val = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Min = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Max = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Range = New System.Windows.Forms.PictureBox()
        CType(Me.Range, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Val, Me.Min, Me.Max})
        Me.ShapeContainer1.Size = New System.Drawing.Size(20, 100)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'Val
        '
        Me.Val.BorderColor = System.Drawing.Color.Black
        Me.Val.BorderWidth = 3
        Me.Val.Name = "Val"
        Me.Val.X1 = 0
        Me.Val.X2 = 20
        Me.Val.Y1 = 50
        Me.Val.Y2 = 50
        '
        'Min
        '
        Me.Min.BorderColor = System.Drawing.Color.White
        Me.Min.Name = "Min"
        Me.Min.X1 = 0
        Me.Min.X2 = 20
        Me.Min.Y1 = 75
        Me.Min.Y2 = 75
        '
        'Max
        '
        Me.Max.BorderColor = System.Drawing.Color.White
        Me.Max.Name = "Max"
        Me.Max.X1 = 0
        Me.Max.X2 = 20
        Me.Max.Y1 = 25
        Me.Max.Y2 = 25
        '
        'Range
        '
        Me.Range.BackgroundImage = CType(resources.GetObject("Range.BackgroundImage"), System.Drawing.Image)
        Me.Range.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Range.Location = New System.Drawing.Point(0, 0)
        Me.Range.Name = "Range"
        Me.Range.Size = New System.Drawing.Size(20, 100)
        Me.Range.TabIndex = 1
        Me.Range.TabStop = False
        '
        'VLinearGaugeRRYG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Controls.Add(Me.Range)
        Me.Name = "VLinearGaugeRRYG"
        Me.Size = New System.Drawing.Size(20, 100)
        CType(Me.Range, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Max As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Min As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Val As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Range As System.Windows.Forms.PictureBox

End Class
