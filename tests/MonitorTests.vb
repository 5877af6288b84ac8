Imports QSFP_Host

Public Class MonitorTests
    <Fact>
    Public Sub InitializeEnablesTheTabsWithAModule()
        ' Start clicks Initialize, which finds a module, enables the tabs and starts the update
        ' timer.
        Using f As Form1 = Start(NewImage())
            Assert.True(f.TabControl1.Enabled)
            Assert.True(f.ModPresent_YES_LED.lit)
            Assert.False(f.ModPresent_NO_LED.lit)
            Assert.True(f.CommStatusOK_LED.lit)
            Assert.True(f.UpdateT.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub InitializeWithoutAModuleKeepsTheTabsDisabled()
        ' Passing Nothing clears the image variable, so Initialize finds no module, keeps the tabs
        ' disabled and logs the reason.
        Using f As Form1 = Start(Nothing)
            Assert.False(f.TabControl1.Enabled)
            Assert.True(f.ModPresent_NO_LED.lit)
            Assert.True(f.CommStatusWarning_LED.lit)
            Assert.Contains("No module in the adapter.", f.CommStatus.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub TickShowsMeasurementsAndFlags()
        Dim image() As Byte = NewImage()
        image(22) = &HF5 : image(23) = &H80     ' -10.5 degC
        image(26) = &H80 : image(27) = &HE8     ' 33000 x 100 uV
        image(34) = &H13 : image(35) = &H88     ' 5000 x 0.1 uW
        image(42) = &HC : image(43) = &HB2      ' 3250 x 2 uA
        image(4) = &H4                          ' TX3 fault
        Using f As Form1 = Start(image)
            ' Tick pumps messages for 700 ms, longer than the 500 ms timer interval, so at least
            ' one update runs. Temperature is signed: 0xF580 = -2688, and -2688 / 256 = -10.5. The
            ' other readings are 33000 x 100 uV = 3.300 V, 5000 x 0.1 uW = 0.500 mW and 3250 x 2
            ' uA = 6.500 mA.
            Tick()
            Assert.Equal("-10.5 C", f.MonitorTemp.Text)
            Assert.Equal("3.300 V", f.MonitorVCC.Text)
            Assert.Equal("0.500 mW", f.MonitorPowerRX1.Text)
            Assert.Equal("6.500 mA", f.MonitorBiasTX1.Text)
            ' Byte 4 holds 0x04, bit 2, the TX3 fault, so the TX1 LED stays dark.
            Assert.True(f.FlagFaultTX3_LED.lit)
            Assert.False(f.FlagFaultTX1_LED.lit)
        End Using
    End Sub

    <Fact>
    Public Sub FlagUpdateMethodsReadFlagsOnlyWhenTheInterruptIsAsserted()
        Dim image() As Byte = NewImage()
        image(2) = &H2                          ' IntL bit: not asserted
        image(6) = &H20                         ' temperature high warning
        Using f As Form1 = Start(image)
            ' With the software interrupt bit chosen, flags are read only when bit 1 of byte 2 is
            ' clear. Here it is set, so the temperature warning stays dark after the tick.
            f.FlagSW_IntBit.Checked = True
            Tick()
            Assert.False(f.FlagWarnHiTemp_LED.lit)
            ' The adapter's interrupt pin is low while a flag is set.
            f.FlagHW_Int_Line.Checked = True
            Tick()
            ' With the hardware line chosen, the interrupt comes from the adapter pin instead, so
            ' byte 6 is read and its 0x20 lights the warning.
            Assert.True(f.FlagWarnHiTemp_LED.lit)
        End Using
    End Sub

    <Fact>
    Public Sub HistoryKeepsAFlagUntilClear()
        Dim image() As Byte = NewImage()
        image(3) = &H10                         ' TX1 LOS
        Using f As Form1 = Start(image)
            Tick()
            Assert.True(f.FlagLOS_TX1_LED.lit)
            ' History mode latches flags, so clearing byte 3 in the module does not darken TX1 LOS
            ' after a tick.
            f.FlagStatusHistoryON.PerformClick()
            Assert.True(f.WriteModule(-1, 3, 0))
            Tick()
            Assert.True(f.FlagLOS_TX1_LED.lit)
            f.FlagStatusHistoryOFF.PerformClick()
            ' OFF shows the live flags, so the LED goes out. Turning history ON again brings back
            ' the latched flag until Clear drops it.
            Assert.False(f.FlagLOS_TX1_LED.lit)
            f.FlagStatusHistoryON.PerformClick()
            Assert.True(f.FlagLOS_TX1_LED.lit)
            f.FlagStatusHistoryClear.PerformClick()
            Assert.False(f.FlagLOS_TX1_LED.lit)
        End Using
    End Sub

    <Fact>
    Public Sub MonToDecAndDecToBinary()
        ' MonToDec combines the bytes as high x 256 + low, for example 1 x 256 + 44 = 300.
        Assert.Equal(0.0, MonToDec(0, 0))
        Assert.Equal(65535.0, MonToDec(255, 255))
        Assert.Equal(300.0, MonToDec(1, 44))
        ' dectobinary lists bits least significant first. It gives eight entries up to 255 and
        ' sixteen for 300, which is 0x12C with bits 2, 3, 5 and 8 set.
        Assert.Equal(New Integer() {0, 0, 0, 0, 0, 0, 0, 0}, dectobinary(0))
        Assert.Equal(New Integer() {1, 1, 1, 1, 1, 1, 1, 1}, dectobinary(255))
        Assert.Equal(New Integer() {0, 0, 1, 1, 0, 1, 0, 0, 1, 0, 0, 0, 0, 0, 0, 0}, dectobinary(300))
    End Sub
End Class
