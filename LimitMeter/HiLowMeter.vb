''' <summary>
''' A vertical bar from MeterMaxValue (top) to MeterMinValue (bottom), coloured by the alarm and
''' warning limits, with the four limits in number boxes beside it.
''' </summary>
Public Class HiLowMeter
    Inherits System.Windows.Forms.UserControl

    ' Boxes and limits from the top: alarm high, warning high, warning low, alarm low.
    Private boxes(3) As NumericUpDown
    ''' <summary>
    ''' Indexed like boxes, and kept as set: a limit outside the meter range is stored unclamped and
    ''' only shown clamped.
    ''' </summary>
    Private limits(3) As Double
    Private minValue As Double = 0
    Private maxValue As Double = 100
    Private stepValue As Double = 1
    Private barHeight As UShort = 200
    Private barWidth As UShort = 15
    Private boxWidth As UShort = 50
    Private places As Short = 0
    ''' <summary>
    ''' True while ArrangeBoxes writes the boxes, so the ValueChanged events that those writes raise
    ''' do not copy clamped or old box values back into limits.
    ''' </summary>
    Private arranging As Boolean

    Public Sub New()
        ' Paint draws the bar in overlapping layers, and double buffering keeps those layers from
        ' flickering on screen.
        Me.DoubleBuffered = True
        For i As Integer = 0 To 3
            boxes(i) = New NumericUpDown()
            ' The Tag holds the box's index, which is how Box_ValueChanged finds the limit to
            ' update.
            boxes(i).Tag = i
            AddHandler boxes(i).ValueChanged, AddressOf Box_ValueChanged
            Me.Controls.Add(boxes(i))
        Next
        ' At start every limit is 0 on a 0 to 100 meter, so all four boxes show 0.
        ArrangeBoxes()
    End Sub

    Public Property AlarmHighLimit() As Double
        Get
            Return limits(0)
        End Get
        Set(ByVal value As Double)
            SetLimit(0, value)
        End Set
    End Property

    Public Property WarnHighLimit() As Double
        Get
            Return limits(1)
        End Get
        Set(ByVal value As Double)
            SetLimit(1, value)
        End Set
    End Property

    Public Property WarnLowLimit() As Double
        Get
            Return limits(2)
        End Get
        Set(ByVal value As Double)
            SetLimit(2, value)
        End Set
    End Property

    Public Property AlarmLowLimit() As Double
        Get
            Return limits(3)
        End Get
        Set(ByVal value As Double)
            SetLimit(3, value)
        End Set
    End Property

    Public Property MeterMinValue() As Double
        Get
            Return minValue
        End Get
        Set(ByVal value As Double)
            ' Min may be set above max; ArrangeBoxes swaps the two for the boxes, and BarY keeps
            ' maxValue at the top either way.
            minValue = value
            ArrangeBoxes()
        End Set
    End Property

    Public Property MeterMaxValue() As Double
        Get
            Return maxValue
        End Get
        Set(ByVal value As Double)
            maxValue = value
            ArrangeBoxes()
        End Set
    End Property

    Public Property Increment() As Double
        Get
            Return stepValue
        End Get
        Set(ByVal value As Double)
            stepValue = value
            ArrangeBoxes()
        End Set
    End Property

    Public Property MeterHeight() As UShort
        Get
            Return barHeight
        End Get
        Set(ByVal value As UShort)
            barHeight = value
            ArrangeBoxes()
        End Set
    End Property

    Public Property MeterWidth() As UShort
        Get
            Return barWidth
        End Get
        Set(ByVal value As UShort)
            barWidth = value
            ArrangeBoxes()
        End Set
    End Property

    Public Property NumberBoxWidth() As UShort
        Get
            Return boxWidth
        End Get
        Set(ByVal value As UShort)
            boxWidth = value
            ArrangeBoxes()
        End Set
    End Property

    Public Property Precision() As Short
        Get
            Return places
        End Get
        Set(ByVal value As Short)
            places = value
            ArrangeBoxes()
        End Set
    End Property

    Private Sub SetLimit(ByVal i As Integer, ByVal value As Double)
        limits(i) = value
        ArrangeBoxes()
    End Sub

    ''' <summary>
    ''' Lays out the four boxes and shows each limit, within the meter's range, then redraws.
    ''' </summary>
    Private Sub ArrangeBoxes()
        ' Changing Minimum, Maximum or Value can clamp a box's value and raise ValueChanged, so
        ' the flag is set before any of them.
        arranging = True
        Dim low As Double = Math.Min(minValue, maxValue)
        Dim high As Double = Math.Max(minValue, maxValue)
        For i As Integer = 0 To 3
            With boxes(i)
                .Minimum = CDec(low)
                .Maximum = CDec(high)
                .Increment = CDec(stepValue)
                .DecimalPlaces = Math.Max(0, places)
                .Width = boxWidth
                ' Boxes sit 8 pixels right of the bar, spread evenly over its height: with
                ' barHeight 200 and boxes 20 high, (i * 180) \ 3 puts them at 0, 60, 120 and 180.
                .Location = New Point(barWidth + 8, i * Math.Max(0, barHeight - .Height) \ 3)
                ' A NumericUpDown rejects a Value outside Minimum..Maximum, so the limit is
                ' clamped for display only.
                .Value = CDec(Math.Min(Math.Max(limits(i), low), high))
            End With
        Next
        arranging = False
        Me.Invalidate()
    End Sub

    Private Sub Box_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If arranging Then Return
        Dim box As NumericUpDown = CType(sender, NumericUpDown)
        ' The user's box holds a value already within the range, so the stored limit becomes that
        ' value.
        limits(CInt(box.Tag)) = box.Value
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' The height within the bar, from its top, that stands for value.
    ''' </summary>
    Private Function BarY(ByVal value As Double) As Single
        ' Equal ends would divide by zero, so every value then maps to the top.
        If maxValue = minValue Then Return 0
        ' With max 100, min 0 and height 200, a value of 75 gives share 0.25 and so 50 pixels
        ' down; values beyond the range stick to the top or bottom edge.
        Dim share As Double = (maxValue - value) / (maxValue - minValue)
        Return CSng(Math.Min(Math.Max(share, 0), 1) * barHeight)
    End Function

    Private Sub HiLowMeter_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim g As Graphics = e.Graphics
        ' Beyond the alarm limits red, between alarm and warning gold, inside the warnings green.
        g.FillRectangle(Brushes.OrangeRed, 0, 0, barWidth, barHeight)
        ' Each later fill covers the earlier one: gold spans alarm high to alarm low, and then
        ' green spans warning high to warning low.
        g.FillRectangle(Brushes.Gold, 0, BarY(limits(0)), barWidth, BarY(limits(3)) - BarY(limits(0)))
        g.FillRectangle(Brushes.LimeGreen, 0, BarY(limits(1)), barWidth, BarY(limits(2)) - BarY(limits(1)))
        ' The outline is drawn one pixel smaller because a drawn rectangle covers width plus one
        ' pixels, so this keeps the border on the bar.
        g.DrawRectangle(Pens.DarkSlateGray, 0, 0, barWidth - 1, barHeight - 1)
    End Sub
End Class
