Imports QSFP_Host

''' <summary>
''' Each click is checked against the module byte it writes, read back through ReadModule, so the
''' tests cover both the bit a control owns and that the other bits of that byte stay as they were.
''' </summary>
Public Class ControlTests
    <Fact>
    Public Sub OneClickTogglesOneControlBit()
        Dim image() As Byte = NewImage()
        ' Upper page 03 starts at offset 512 of the image, so 512 + 112 is its byte 240.
        image(512 + 112) = &H1                  ' page 03, byte 240: TX1 squelch disabled
        Using f As Form1 = Start(image)
            f.TabControl1.SelectedTab = f.ControlPage
            ' Selecting the tab loads the checkboxes from the module, so TX1 shows checked before
            ' any click.
            Assert.True(f.TX1DisableSquelch.Checked)
            f.TX3DisableOut.PerformClick()
            ' TX3 is bit 2 of lower-page byte 86, so one click gives 0x04.
            Assert.Equal(&H4, ModuleByte(f, -1, 86))
            Assert.True(f.TX3DisableOut.Checked)
            f.RX2DisableOut.PerformClick()
            ' RX2 is bit 5 of page 03 byte 241, giving 0x20.
            Assert.Equal(&H20, ModuleByte(f, 3, 241))
            Assert.True(f.RX2DisableOut.Checked)
            f.TX1DisableSquelch.PerformClick()
            f.RX4DisableSquelch.PerformClick()
            ' The TX1 click clears the preset 0x01 and the RX4 click sets 0x80, so the byte ends
            ' at 0x80.
            Assert.Equal(&H80, ModuleByte(f, 3, 240))
            Assert.False(f.TX1DisableSquelch.Checked)
            Assert.True(f.RX4DisableSquelch.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub PowerButtonsSetOverrideAndPowerSet()
        Dim image() As Byte = NewImage()
        image(93) = &H4                         ' another bit of byte 93 stays
        Using f As Form1 = Start(image)
            f.TabControl1.SelectedTab = f.ControlPage
            ' With bits 0 and 1 of byte 93 clear, neither power button is checked.
            Assert.False(f.PowerFull.Checked Or f.PowerLimited.Checked)
            f.PowerLimited.PerformClick()
            ' Limited sets bits 0 and 1 on top of the kept 0x04: 0x04 Or 0x03 = 0x07.
            Assert.Equal(&H7, ModuleByte(f, -1, 93))
            Assert.True(f.PowerLimited.Checked)
            f.PowerFull.PerformClick()
            ' Full clears bit 1 only, so 0x07 becomes 0x05 and the override bit stays set.
            Assert.Equal(&H5, ModuleByte(f, -1, 93))
            Assert.True(f.PowerFull.Checked)
            Assert.False(f.PowerLimited.Checked)
        End Using
    End Sub
End Class
