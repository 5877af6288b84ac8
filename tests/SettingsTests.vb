Imports QSFP_Host

Public Class SettingsTests
    <Fact>
    Public Sub EachGroupChangesOnlyItsField()
        Using f As Form1 = Start(NewImage())
            f.TabControl1.SelectedTab = f.HFRD31_Settings
            Assert.True(f.RX_Out_ON.Checked And f.TX_Out_ON.Checked And f.RX_PE_3dB.Checked And f.TX_PE_3dB.Checked)
            ' The settings byte holds RX output off in bit 0, TX output off in bit 1 and RX
            ' pre-emphasis in bit 2. TX pre-emphasis is a two-bit value in bits 3 and 4, so all
            ' zero means both outputs on at 3 dB.
            f.RX_Out_OFF.PerformClick()
            ' Each click leaves the written byte in ReadData, which is read here without a module
            ' read.
            Assert.Equal(&H1, ReadData(HFRD31_SettingsRAM))
            f.TX_Out_OFF.PerformClick()
            Assert.Equal(&H3, ReadData(HFRD31_SettingsRAM))
            f.RX_PE_6dB.PerformClick()
            Assert.Equal(&H7, ReadData(HFRD31_SettingsRAM))
            f.TX_PE_9dB.PerformClick()
            ' 9 dB is TX value 2, and 2 shifted left by 3 is 0x10, so the byte goes from 0x07 to
            ' 0x17.
            Assert.Equal(&H17, ReadData(HFRD31_SettingsRAM))
            f.RX_Out_ON.PerformClick()
            ' Turning RX output on clears bit 0 only, so 0x17 becomes 0x16.
            Assert.Equal(&H16, ReadData(HFRD31_SettingsRAM))
            Assert.True(f.RX_Out_ON.Checked And f.TX_Out_OFF.Checked And f.RX_PE_6dB.Checked And f.TX_PE_9dB.Checked)
            Assert.False(f.RX_Out_OFF.Checked Or f.TX_PE_3dB.Checked Or f.TX_PE_12dB.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub RecallBringsBackTheSavedSettings()
        Using f As Form1 = Start(NewImage())
            f.TabControl1.SelectedTab = f.HFRD31_Settings
            f.TX_PE_12dB.PerformClick()
            ' Save stores the byte with TX at 12 dB, value 3, which is 0x18.
            f.PowerON_Save.PerformClick()
            f.TX_PE_6dB.PerformClick()
            Assert.True(f.TX_PE_6dB.Checked)
            ' Recall writes the saved byte back and resets the buttons, undoing the 6 dB click.
            f.PowerON_Recall.PerformClick()
            Assert.Equal(&H18, ReadData(HFRD31_SettingsRAM))
            Assert.True(f.TX_PE_12dB.Checked)
            Assert.False(f.TX_PE_6dB.Checked)
        End Using
    End Sub
End Class
