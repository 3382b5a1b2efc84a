''' <summary>
''' Color reads Center's fill, and setting it paints fill and border alike.
''' </summary>
Public Class Led
    Property Color
        Get
            Return Center.FillColor
        End Get
        Set(ByVal value)
            Center.FillColor = value
            Center.BorderColor = value
        End Set
    End Property
End Class
