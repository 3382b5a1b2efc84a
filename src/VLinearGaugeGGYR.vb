''' <summary>
''' Places three horizontal markers, Val, Min and Max, inside the Range control by turning integer
''' values into pixel rows and back again. Each setter writes Y1 and Y2 together so its marker stays
''' level. RangeMax enters every conversion, so set it and position Range before setting any level.
''' </summary>
Public Class VLinearGaugeGGYR
    Private maxLimit As Integer
    Private minLimit As Integer

    Private Sub VLinearGaugeGGYR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Public Property RangeMax() As Integer
        Get
            Return maxLimit
        End Get
        Set(ByVal value As Integer)
            ' Markers already placed do not move, so their getters shift; raising RangeMax from
            ' 100 to 120 makes a stored Level of 30 read back as 50.
            maxLimit = value
        End Set
    End Property

    Public Property RangeMin() As Integer

        Get
            Return minLimit
        End Get
        Set(ByVal value As Integer)
            minLimit = value
        End Set
    End Property

    ''' <summary>
    ''' A value maps to row Range.Location.Y - value + RangeMax, one pixel per unit, so with
    ''' RangeMax 100 and Range at Y 0, value 30 lands on row 70. The getters map the row back.
    ''' </summary>
    Public Property Level() As Integer

        Get
            Return Me.Range.Location.Y - Val.Y1 + maxLimit
        End Get

        Set(ByVal value As Integer)
            ' No clamping is done, so a value above RangeMax puts the line above Range's top edge.
            Val.Y1 = Me.Range.Location.Y - value + maxLimit
            Val.Y2 = Me.Range.Location.Y - value + maxLimit
        End Set
    End Property

    Public Property MinLevel() As Integer

        Get
            Return Me.Range.Location.Y - Me.Min.Y1 + maxLimit
        End Get

        Set(ByVal value As Integer)
            Me.Min.Y1 = Me.Range.Location.Y - value + maxLimit
            Me.Min.Y2 = Me.Range.Location.Y - value + maxLimit
        End Set
    End Property


    Public Property MaxLevel() As Integer

        Get
            Return Me.Range.Location.Y - Me.Max.Y1 + maxLimit
        End Get

        Set(ByVal value As Integer)
            ' With RangeMax 100 and Range at Y 10, MaxLevel 90 puts the line on row 20.
            Me.Max.Y1 = Me.Range.Location.Y - value + maxLimit
            Me.Max.Y2 = Me.Range.Location.Y - value + maxLimit
        End Set
    End Property

End Class
