Imports QSFP_Host

''' <summary>
''' The image is built by hand, so the decoded text, names and checksums can be compared with known
''' values.
''' </summary>
Public Class IdentificationTests
    <Fact>
    Public Sub RefreshFillsTheIdentificationTab()
        Dim image() As Byte = NewImage()
        image(128) = &HC                        ' QSFP
        image(130) = &H21                       ' copper pigtail
        image(131) = &H30                       ' 10GBase-LR and 10GBASE-SR
        ' Text fields are padded with spaces to 16 bytes, and the form shows them with the
        ' trailing spaces trimmed.
        System.Text.Encoding.ASCII.GetBytes("CONTOSO LABS    ").CopyTo(image, 148)
        System.Text.Encoding.ASCII.GetBytes("QSFP-TEST-1     ").CopyTo(image, 168)
        ' The base checksum is the low 8 bits of the sum of bytes 128 to 190, stored at 191, so
        ' stored and calculated should match.
        For address As Integer = 128 To 190
            image(191) = CByte((CInt(image(191)) + image(address)) And 255)
        Next
        image(223) = 1                          ' one more than the sum of 192-222
        For address As Integer = 192 To 222
            image(223) = CByte((CInt(image(223)) + image(address)) And 255)
        Next
        Using f As Form1 = Start(image)
            f.TabControl1.SelectedTab = f.Identification
            f.ID_PageUpdate.PerformClick()
            Assert.Equal("QSFP", f.GenCharModuleID.Text)
            Assert.Equal("Copper Pigtail", f.GenCharConnector.Text)
            ' Byte 131 has bits 0x10 and 0x20 set, and their names are joined with ", " in the box
            ' and with line breaks in its tooltip.
            Assert.Equal("10GBase-LR, 10GBASE-SR", f.Stand10GEnet.Text)
            Assert.Equal("10GBase-LR" & vbCrLf & "10GBASE-SR", f.ToolTip1.GetToolTip(f.Stand10GEnet))
            Assert.Equal("CONTOSO LABS", f.VendorName.Text)
            Assert.Equal("QSFP-TEST-1", f.VendorPartNum.Text)
            Assert.Equal(f.ChkSumBaseStored.Text, f.ChkSumBaseCalc.Text)
            ' NewImage leaves 0x0F, 0xFE and 0x04 in bytes 194, 195 and 221, so 15 + 254 + 4 =
            ' 273, and 273 And 255 = 17. The form calculates 017 while 018 is stored, and both are
            ' shown as three decimal digits.
            Assert.Equal({"018", "017"}, {f.ChkSumExtStored.Text, f.ChkSumExtCalc.Text})
            ' After the refresh, byte 127 of the module holds the page that MemPage names.
            Assert.Equal(MemPage, ModuleByte(f, -1, 127))
            ' 0x11 is an ID code that the form does not name, so after the next refresh it shows
            ' the value in decimal: 17.
            Assert.True(f.WriteModule(0, 128, &H11))
            f.ID_PageUpdate.PerformClick()
            Assert.Equal("17", f.GenCharModuleID.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AbsentOptionsDimTheirControls()
        Dim image() As Byte = NewImage()
        image(195) = &HEE                       ' no TX disable
        Using f As Form1 = Start(image)
            ' The option bits are read at Initialize already. 0xEE lacks bit 4 of byte 195, so the
            ' NO LED lights and the TX disable boxes are greyed.
            Assert.True(f.OptTxOutDisableNO_LED.lit)
            Assert.False(f.OptTxOutDisableYES_LED.lit)
            Assert.False(f.TX1DisableOut.Enabled)
            Assert.False(f.TX4DisableOut.Enabled)
            ' 0xFC sets bit 4 again but clears bit 1, so after the refresh TX disable is offered
            ' and TX LOS masking is not.
            Assert.True(f.WriteModule(0, 195, &HFC))
            f.TabControl1.SelectedTab = f.Identification
            f.ID_PageUpdate.PerformClick()
            Assert.True(f.OptTxOutDisableYES_LED.lit)
            Assert.True(f.TX4DisableOut.Enabled)
            Assert.False(f.MaskLOS_TX1.Enabled)             ' bit 1: TX LOS, now absent
        End Using
    End Sub
End Class
