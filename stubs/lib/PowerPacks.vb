' Stand-in for the Visual Basic PowerPacks shapes (Microsoft.VisualBasic.PowerPacks), which are not
' to be had here: a ShapeContainer control whose ovals and lines, last added at the back, are painted
' on its parent and on the controls below it, and repainted whenever a shape changes, with the
' members TUtil's designers and controls set. The container itself stays hidden: under Mono a
' control hides the sibling controls it overlaps, transparent or not.
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>
    ''' Only the transparent and solid fills exist in this stub, while the PowerPacks enumeration
    ''' also offers hatch patterns; OvalShape.Paint fills with FillColor, or with a gradient, for
    ''' any value other than Transparent.
    ''' </summary>
    Public Enum FillStyle
        Transparent = 0
        Solid = 1
    End Enum

    Public Enum FillGradientStyle
        None = 0
        Horizontal = 1
        Vertical = 2
        Central = 3
        ForwardDiagonal = 4
        BackwardDiagonal = 5
    End Enum

    Public Class ShapeContainer
        Inherits Control

        Public ReadOnly Property Shapes As New ShapeCollection(Me)
        ' The size the designer gave, before any scaling.
        Private designSize As Size

        Public Sub New()
            Visible = False
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent Is Nothing Then Return
            AddHandler Parent.Paint, AddressOf PaintOn
            AddHandler Parent.ControlAdded, Sub(sender, added) AddHandler added.Control.Paint, AddressOf PaintOn
            For Each sibling As Control In Parent.Controls
                AddHandler sibling.Paint, AddressOf PaintOn
            Next
        End Sub

        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            If designSize.IsEmpty Then designSize = Size
            MyBase.ScaleControl(factor, specified)
        End Sub

        ' As a container docked in its parent: the shapes keep the designer's coordinates and are
        ' drawn stretched over the parent's display area.
        Private Sub PaintOn(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim target As Control = CType(sender, Control)
            If target IsNot Parent AndAlso (target.Parent IsNot Parent OrElse Parent.Controls.GetChildIndex(target) <= Parent.Controls.GetChildIndex(Me)) Then Return
            Dim area As Rectangle = Parent.DisplayRectangle
            Dim design As Size = If(designSize.IsEmpty, Size, designSize)
            If target IsNot Parent Then area.Offset(-target.Left, -target.Top)
            Dim state = e.Graphics.Save()
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            e.Graphics.TranslateTransform(area.X, area.Y)
            e.Graphics.ScaleTransform(CSng(area.Width / design.Width), CSng(area.Height / design.Height))
            For i As Integer = Shapes.Count - 1 To 0 Step -1
                Shapes(i).Paint(e.Graphics)
            Next
            e.Graphics.Restore(state)
        End Sub

        Friend Sub Repaint()
            If Parent IsNot Nothing Then Parent.Invalidate(True)
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Public Sub New(ByVal owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Overloads Sub AddRange(ByVal items As Shape())
            For Each item As Shape In items
                item.Parent = owner
                Add(item)
            Next
            owner.Repaint()
        End Sub
    End Class

    Public MustInherit Class Shape
        Private _borderColor As Color = Color.Black
        Private _borderWidth As Integer = 1

        Friend Property Parent As ShapeContainer
        Public Property Name As String
        ''' <summary>
        ''' Anchor is only stored and nothing here reads it, so anchoring a shape has no effect in
        ''' this stub, unlike PowerPacks, where an anchored shape keeps its distance to the anchored
        ''' edges of its container as that container resizes; here PaintOn instead stretches every
        ''' shape with the parent's display area.
        ''' </summary>
        Public Property Anchor As AnchorStyles

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal value As Color)
                _borderColor = value
                Changed()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(ByVal value As Integer)
                _borderWidth = value
                Changed()
            End Set
        End Property

        Protected Sub Changed()
            If Parent IsNot Nothing Then Parent.Repaint()
        End Sub

        Friend MustOverride Sub Paint(ByVal g As Graphics)
    End Class

    Public Class OvalShape
        Inherits Shape

        Private _fillColor As Color = Color.Transparent
        Private _fillGradientColor As Color = Color.White
        Private _fillGradientStyle As FillGradientStyle = FillGradientStyle.None
        Private _fillStyle As FillStyle = FillStyle.Transparent
        Private _bounds As New Rectangle(0, 0, 75, 23)

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(ByVal value As Color)
                _fillColor = value
                Changed()
            End Set
        End Property

        Public Property FillGradientColor As Color
            Get
                Return _fillGradientColor
            End Get
            Set(ByVal value As Color)
                _fillGradientColor = value
                Changed()
            End Set
        End Property

        Public Property FillGradientStyle As FillGradientStyle
            Get
                Return _fillGradientStyle
            End Get
            Set(ByVal value As FillGradientStyle)
                _fillGradientStyle = value
                Changed()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(ByVal value As FillStyle)
                _fillStyle = value
                Changed()
            End Set
        End Property

        Public Property Location As Point
            Get
                Return _bounds.Location
            End Get
            Set(ByVal value As Point)
                _bounds.Location = value
                Changed()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _bounds.Size
            End Get
            Set(ByVal value As Size)
                _bounds.Size = value
                Changed()
            End Set
        End Property

        Friend Overrides Sub Paint(ByVal g As Graphics)
            If FillStyle <> FillStyle.Transparent AndAlso _bounds.Width > 0 AndAlso _bounds.Height > 0 Then
                If FillGradientStyle = FillGradientStyle.None Then
                    Using b As New SolidBrush(FillColor)
                        g.FillEllipse(b, _bounds)
                    End Using
                ElseIf FillGradientStyle = FillGradientStyle.Central Then
                    Using path As New GraphicsPath()
                        path.AddEllipse(_bounds)
                        Using b As New PathGradientBrush(path)
                            b.CenterColor = FillGradientColor
                            b.SurroundColors = New Color() {FillColor}
                            b.FocusScales = New PointF(0.6F, 0.6F)
                            g.FillPath(b, path)
                        End Using
                    End Using
                Else
                    Dim angle As Single = New Single() {0, 0, 90, 0, 45, 135}(FillGradientStyle)
                    Using b As New LinearGradientBrush(_bounds, FillColor, FillGradientColor, angle)
                        g.FillEllipse(b, _bounds)
                    End Using
                End If
            End If
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawEllipse(p, _bounds)
            End Using
        End Sub
    End Class

    Public Class LineShape
        Inherits Shape

        Private _x1, _x2, _y1, _y2 As Integer

        Public Property X1 As Integer
            Get
                Return _x1
            End Get
            Set(ByVal value As Integer)
                _x1 = value
                Changed()
            End Set
        End Property

        Public Property X2 As Integer
            Get
                Return _x2
            End Get
            Set(ByVal value As Integer)
                _x2 = value
                Changed()
            End Set
        End Property

        Public Property Y1 As Integer
            Get
                Return _y1
            End Get
            Set(ByVal value As Integer)
                _y1 = value
                Changed()
            End Set
        End Property

        Public Property Y2 As Integer
            Get
                Return _y2
            End Get
            Set(ByVal value As Integer)
                _y2 = value
                Changed()
            End Set
        End Property

        Friend Overrides Sub Paint(ByVal g As Graphics)
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

End Namespace
