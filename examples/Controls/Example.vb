' The two control libraries on one form: a ColorLED of each colour lit, unlit and disabled, and a HiLowMeter.
Module Example
    Sub Main()
        Dim f As New Form With {.Text = "LED and LimitMeter", .ClientSize = New Size(300, 230)}
        For c As Integer = 0 To 7
            For row As Integer = 0 To 2
                Dim lamp As New LED.ColorLED With {.color = c, .lit = (row = 0), .Enabled = (row < 2)}
                lamp.Location = New Point(10 + 20 * c, 10 + 20 * row)
                f.Controls.Add(lamp)
            Next
        Next
        f.Controls.Add(New LimitMeter.HiLowMeter With {.Location = New Point(190, 10), .Size = New Size(80, 204),
            .MeterMinValue = 2.8, .MeterMaxValue = 3.8, .Increment = 0.01, .Precision = 2,
            .AlarmHighLimit = 3.6, .WarnHighLimit = 3.5, .WarnLowLimit = 3.1, .AlarmLowLimit = 3.0})
        Application.Run(f)
    End Sub
End Module
