Imports QSFP_Host

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Start sets a process-wide environment variable, and the assembly attribute above runs the tests
''' one at a time.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowHasSevenTabsAndHFRD31SettingsControlsAreParented()
        Using f As New Form1()
            ' Before Initialize, a new form has seven tabs and they are disabled.
            Assert.Equal(7, f.TabControl1.TabPages.Count)
            Assert.False(f.TabControl1.Enabled)
            Dim settingsControls As Control() = {f.Label176, f.Label177, f.Label178, f.TempCalRead, f.TempCalWrite, f.TempGainUpDn, f.TempOffsetUpDn,
                f.VccCalBox, f.Label179, f.Label180, f.Label181, f.VccCalRead, f.VccCalWrite, f.VccGainUpDn, f.VccOffsetUpDn,
                f.HFRD31_PowerOnSettings, f.RX_PEbox, f.RX_PE_3dB, f.RX_PE_6dB, f.TX_PEbox, f.TX_PE_3dB, f.TX_PE_6dB, f.TX_PE_9dB, f.TX_PE_12dB,
                f.RX_OutputENbox, f.RX_Out_ON, f.RX_Out_OFF, f.TX_OutputENbox, f.TX_Out_ON, f.TX_Out_OFF, f.PowerON_Default, f.PowerON_Recall, f.PowerON_Save,
                f.CommStatusGroup, f.InitComm, f.CommStatus, f.ModPresent_YES_LED, f.ModPresent_NO_LED, f.Label168, f.Label169,
                f.CommStatusOK_LED, f.CommStatusWarning_LED, f.Label153, f.Label152}
            ' Each listed control must have a name and sit in the form's tree, so that FindForm
            ' returns this form rather than Nothing.
            For Each c As Control In settingsControls
                Assert.NotEqual("", c.Name)
                Assert.Same(f, c.FindForm())
            Next
            ' The update timer ticks every 500 ms and stays off until Initialize enables it.
            Assert.Equal(500, f.UpdateT.Interval)
            Assert.False(f.UpdateT.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ResourceStringsLoad()
        Using f As New Form1()
            ' These labels take their text from resources, so blank text means a resource did not
            ' load.
            For Each l As Label In {f.Label29, f.Label182, f.Label183}
                Assert.False(String.IsNullOrWhiteSpace(l.Text))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ColorLedKeepsItsIndexWithinEightCases()
        Using led As New LED.ColorLED()
            ' The color index wraps within eight values: 10 mod 8 = 2.
            led.color = 10
            Assert.Equal(2, led.color)
        End Using
    End Sub

    <Fact>
    Public Sub HiLowMeterBoxSetsItsLimitAndBandsFollow()
        Using meter As New LimitMeter.HiLowMeter()
            meter.Size = New Size(80, 204)
            meter.MeterMaxValue = 100
            meter.MeterMinValue = 0
            meter.AlarmHighLimit = 90
            meter.WarnHighLimit = 70
            meter.WarnLowLimit = 30
            meter.AlarmLowLimit = 10
            ' The second box from the top is the high warning.
            CType(meter.Controls(1), NumericUpDown).Value = 50
            Assert.Equal(50.0, meter.WarnHighLimit)
            Using bmp As New Bitmap(meter.Width, meter.Height)
                meter.DrawToBitmap(bmp, New Rectangle(0, 0, meter.Width, meter.Height))
                ' Bar y for a value v is (100 - v) * 2: 95 above the alarm, 80 between, 60 now also between, 40 inside.
                Assert.Equal(Color.OrangeRed.ToArgb(), bmp.GetPixel(7, 10).ToArgb())
                Assert.Equal(Color.Gold.ToArgb(), bmp.GetPixel(7, 40).ToArgb())
                ' Value 60 would be green under the old 70 limit and is gold only because the box
                ' lowered it.
                Assert.Equal(Color.Gold.ToArgb(), bmp.GetPixel(7, 80).ToArgb())
                Assert.Equal(Color.LimeGreen.ToArgb(), bmp.GetPixel(7, 120).ToArgb())
            End Using
        End Using
    End Sub
End Class
