Imports QSFP_Host

''' <summary>
''' Mask checkboxes map to single bits of lower-page bytes 100 to 104 and page 03 bytes 242 and 243,
''' and each test reads the bytes back to see which bit moved.
''' </summary>
Public Class MaskTests
    <Fact>
    Public Sub OneClickTogglesOneMaskBit()
        Dim image() As Byte = NewImage()
        image(104) = &H80                       ' supply voltage high alarm masked
        Using f As Form1 = Start(image)
            f.TabControl1.SelectedTab = f.InterruptMasks
            ' Selecting the tab loads the mask state, so the preset 0x80 in byte 104 shows as
            ' checked.
            Assert.True(f.MaskAlarmHiVCC.Checked)
            f.MaskLOS_RX2.PerformClick()
            ' The RX2 loss-of-signal mask is bit 1 of byte 100.
            Assert.Equal(&H2, ModuleByte(f, -1, 100))
            Assert.True(f.MaskLOS_RX2.Checked)
            f.MaskWarnPowerLoRX3.PerformClick()
            ' The RX3 low power warning mask is bit 4 (0x10) of page 03 byte 243.
            Assert.Equal(&H10, ModuleByte(f, 3, 243))
            Assert.True(f.MaskWarnPowerLoRX3.Checked)
            f.MaskLOS_RX2.PerformClick()
            ' A second click clears the bit again, while byte 104 keeps its 0x80.
            Assert.Equal(0, ModuleByte(f, -1, 100))
            Assert.False(f.MaskLOS_RX2.Checked)
            Assert.Equal(&H80, ModuleByte(f, -1, 104))
        End Using
    End Sub

    <Fact>
    Public Sub SetAllAndClearAllChangeOnlyTheirGroup()
        Dim image() As Byte = NewImage()
        image(103) = &H20                       ' temperature high warning masked
        Using f As Form1 = Start(image)
            f.TabControl1.SelectedTab = f.InterruptMasks
            f.MaskAlarmSetAll.PerformClick()
            ' SetAll touches only alarm bits. With 0x20 preset, byte 103 reaches 0xEF, so it added
            ' 0xCF and left 0x10 clear. Page 03 byte 242 gets 0xCC, and byte 100 stays 0.
            Assert.Equal(&HEF, ModuleByte(f, -1, 103))
            Assert.Equal(&HCC, ModuleByte(f, 3, 242))
            Assert.Equal(0, ModuleByte(f, -1, 100))
            Assert.True(f.MaskAlarmLoTemp.Checked)
            Assert.True(f.MaskAlarmBiasHiTX4.Checked)
            Assert.False(f.MaskWarnBiasHiTX4.Checked)
            f.MaskAlarmClearAll.PerformClick()
            ' ClearAll removes the same bits, leaving the preset warning 0x20 and its checkbox.
            Assert.Equal(&H20, ModuleByte(f, -1, 103))
            Assert.Equal(0, ModuleByte(f, 3, 242))
            Assert.True(f.MaskWarnHiTemp.Checked)
            Assert.False(f.MaskAlarmLoTemp.Checked)
        End Using
    End Sub
End Class
