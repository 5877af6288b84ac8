''' <summary>
''' Draws a round LED indicator as a Windows Forms control, filling an ellipse with a radial
''' gradient whose rim color shows its state. When lit, the rim and outline colors come from one of
''' eight palette slots. When unlit the rim is light gray, and when disabled the outline turns pale
''' as well. Setting lit or color redraws at once, but only if the value actually changes. Paint and
''' EnabledChanged events redraw through the same routine, ColorLED_Update.
''' </summary>
Public Class ColorLED
    Inherits System.Windows.Forms.UserControl
    Dim index As Integer = 0
    Dim illum As Boolean = True

    Public Property lit() As Boolean
        Get
            Return illum
        End Get
        Set(ByVal ison As Boolean)
            If ison <> illum Then
                illum = ison
                ColorLED_Update()
            End If
        End Set
    End Property

    Public Property color() As Integer
        Get
            Return index
        End Get
        Set(ByVal i As Integer)
            ' Wraps the value into a palette slot, so 10 becomes 2. Under VB Mod a negative value
            ' keeps its sign (-3 Mod 8 = -3). Such a value matches no Case and draws with the
            ' initial LightGray rim.
            i = i Mod 8
            If i <> index Then
                index = i
                ColorLED_Update()
            End If
        End Set
    End Property

    Private Sub ColorLED_Update()
        Dim leddisp As New System.Drawing.Drawing2D.GraphicsPath
        ' The ellipse is inset by 1 pixel and shrunk by 3 so the 1-pixel outline fits inside the
        ' control. A 20x20 control gets a 17x17 ellipse at (1,1).
        leddisp.AddEllipse(1, 1, Me.Width - 3, Me.Height - 3)
        Dim brush As New System.Drawing.Drawing2D.PathGradientBrush(leddisp)
        ' Only the rim color is set, so the center keeps the brush's default center color.
        Dim edgeColors() As System.Drawing.Color = New System.Drawing.Color() {System.Drawing.Color.LightGray}
        Dim outline As Pen = New Pen(System.Drawing.Color.DarkSlateGray, 1)
        Dim painter As Graphics
        ' Drawing uses CreateGraphics rather than the Paint event's Graphics, so the property
        ' setters can repaint outside a Paint cycle.
        painter = Me.CreateGraphics
        painter.Clear(BackColor)
        If Me.Enabled Then
            If illum Then
                Select Case index
                    Case 0
                        edgeColors(0) = System.Drawing.Color.Black
                        outline.Color = System.Drawing.Color.DarkSlateGray
                    Case 1
                        edgeColors(0) = System.Drawing.Color.Sienna
                        outline.Color = System.Drawing.Color.SaddleBrown
                    Case 2
                        edgeColors(0) = System.Drawing.Color.OrangeRed
                        outline.Color = System.Drawing.Color.DarkRed
                    Case 3
                        edgeColors(0) = System.Drawing.Color.Orange
                        outline.Color = System.Drawing.Color.DarkOrange
                    Case 4
                        edgeColors(0) = System.Drawing.Color.Gold
                        outline.Color = System.Drawing.Color.DarkSlateGray
                    Case 5
                        edgeColors(0) = System.Drawing.Color.LimeGreen
                        outline.Color = System.Drawing.Color.DarkGreen
                    Case 6
                        edgeColors(0) = System.Drawing.Color.Blue
                        outline.Color = System.Drawing.Color.DarkBlue
                    Case 7
                        edgeColors(0) = System.Drawing.Color.Purple
                        outline.Color = System.Drawing.Color.Indigo
                End Select
            Else
                edgeColors(0) = System.Drawing.Color.LightGray
                outline.Color = System.Drawing.Color.DarkSlateGray
            End If
        Else
            edgeColors(0) = System.Drawing.Color.LightGray
            outline.Color = System.Drawing.Color.WhiteSmoke
        End If
        brush.SurroundColors = edgeColors
        painter.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        painter.FillPath(brush, leddisp)
        painter.DrawPath(outline, leddisp)
        ' Each call allocates new GDI+ objects, so all four are released here.
        painter.Dispose()
        outline.Dispose()
        brush.Dispose()
        leddisp.Dispose()
    End Sub

    Private Sub ColorLED_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ColorLED_Update()
    End Sub

    Private Sub ColorLED_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ColorLED_Update()
    End Sub
End Class
