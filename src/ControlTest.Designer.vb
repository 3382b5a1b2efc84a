<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlTest
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Led1 = New Global.TUtil.Led()
        Me.GR = New Global.TUtil.VLinearGaugeGGYR()
        Me.RG = New Global.TUtil.VLinearGaugeRRYG()
        Me.SuspendLayout()
        '
        'Led1
        '
        Me.Led1.Color = System.Drawing.Color.Gray
        Me.Led1.Location = New System.Drawing.Point(66, 53)
        Me.Led1.Name = "Led1"
        Me.Led1.Size = New System.Drawing.Size(28, 28)
        Me.Led1.TabIndex = 0
        '
        'GR
        '
        Me.GR.Level = 0
        Me.GR.Location = New System.Drawing.Point(145, 82)
        Me.GR.MaxLevel = 20
        Me.GR.MinLevel = 80
        Me.GR.Name = "GR"
        Me.GR.RangeMax = 0
        Me.GR.RangeMin = -100
        Me.GR.Size = New System.Drawing.Size(20, 100)
        Me.GR.TabIndex = 1
        '
        'RG
        '
        Me.RG.Level = 0
        Me.RG.Location = New System.Drawing.Point(227, 82)
        Me.RG.MaxLevel = 20
        Me.RG.MinLevel = 80
        Me.RG.Name = "RG"
        Me.RG.RangeMax = 0
        Me.RG.RangeMin = 0
        Me.RG.Size = New System.Drawing.Size(20, 100)
        Me.RG.TabIndex = 2
        '
        'ControlTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 266)
        Me.Controls.Add(Me.RG)
        Me.Controls.Add(Me.GR)
        Me.Controls.Add(Me.Led1)
        Me.Name = "ControlTest"
        Me.Text = "ControlTest"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Led1 As Led
    Friend WithEvents GR As VLinearGaugeGGYR
    Friend WithEvents RG As VLinearGaugeRRYG
End Class
