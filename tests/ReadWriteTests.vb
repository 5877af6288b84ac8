Imports QSFP_Host

Public Class ReadWriteTests
    ''' <summary>
    ''' Searches the whole control tree of the form by name and takes the first match. It fails if
    ''' no control has that name.
    ''' </summary>
    Private Shared Function Box(ByVal f As Form1, ByVal name As String) As TextBox
        Return CType(f.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>
    ''' The caller owns the returned form and disposes it.
    ''' </summary>
    Private Shared Function ReadTab(ByVal image() As Byte) As Form1
        Dim f As Form1 = Start(image)
        f.TabControl1.SelectedTab = f.ReadWriteByte
        Return f
    End Function

    <Fact>
    Public Sub ReadsTheLowerPageAndTheSelectedUpperPage()
        Dim image() As Byte = NewImage()
        image(50) = &H41
        image(130) = &HC                        ' page 00, byte 130
        image(512 + 72) = &H5A                  ' page 03, byte 200
        Using f As Form1 = ReadTab(image)
            Box(f, "SingleByteAddress").Text = "50"
            f.SingleByteRead.PerformClick()
            ' One byte is shown three ways: hex, eight binary digits and its ASCII character, 0x41
            ' being "A".
            Assert.Equal({"41", "01000001", "A"}, {f.SingleByteHex.Text, f.SingleByteBinary.Text, f.SingleByteASCII.Text})
            ' Addresses 128 and up are read from the selected upper page, so with page 00
            ' selected, 130 maps to image(130).
            f.MemSelectUpper00.PerformClick()
            Box(f, "SingleByteAddress").Text = "130"
            f.SingleByteRead.PerformClick()
            Assert.Equal("0C", f.SingleByteHex.Text)
            f.MemSelectUpper03.PerformClick()
            ' Selecting page 03 writes 3 into byte 127, so address 200 now reads image offset 512
            ' + 72.
            Assert.Equal(3, ModuleByte(f, -1, 127))
            Box(f, "SingleByteAddress").Text = "200"
            f.SingleByteRead.PerformClick()
            Assert.Equal("5A", f.SingleByteHex.Text)
            f.MemSelectUpper00.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub WritesFromTheEditedBoxAndReadsBack()
        Using f As Form1 = ReadTab(NewImage())
            Box(f, "SingleByteAddress").Text = "60"
            ' A write takes its value from whichever box was edited, then fills the other two
            ' boxes from the written byte, as the binary and hex checks below show.
            f.SingleByteHex.Text = "7E"
            f.SingleByteWrite.PerformClick()
            Assert.Equal(&H7E, ModuleByte(f, -1, 60))
            Assert.Equal("01111110", f.SingleByteBinary.Text)
            f.SingleByteBinary.Text = "00001111"
            f.SingleByteWrite.PerformClick()
            Assert.Equal(&HF, ModuleByte(f, -1, 60))
            Assert.Equal("0F", f.SingleByteHex.Text)
            f.SingleByteASCII.Text = "z"
            f.SingleByteWrite.PerformClick()
            Assert.Equal(AscW("z"), ModuleByte(f, -1, 60))
            Assert.Equal("7A", f.SingleByteHex.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MultiByteReadListsOneLineAByte()
        Dim image() As Byte = NewImage()
        image(100) = &H41 : image(101) = &H1
        Using f As Form1 = ReadTab(image)
            Box(f, "MultiByteStartAddr").Text = "100"
            Box(f, "MultiByteCount").Text = "3"
            f.MultiByteRead.PerformClick()
            Assert.Equal(3, f.MultiByteDisplay.Items.Count)
            ' Each line lists the address, hex, binary and ASCII with fixed spacing.
            Assert.Equal("100       41       01000001   A", f.MultiByteDisplay.Items(0))
            ' Byte 101 holds 0x01, which has no printable character, so its ASCII column shows a
            ' dot.
            Assert.EndsWith("   .", CStr(f.MultiByteDisplay.Items(1)))
        End Using
    End Sub

    <Fact>
    Public Sub PasswordLandsIn123To126()
        Using f As Form1 = ReadTab(NewImage())
            ' The four boxes hold hex bytes that go, in order, to lower-page bytes 123 to 126.
            f.Password_123.Text = "DE" : f.Password_124.Text = "AD" : f.Password_125.Text = "BE" : f.Password_126.Text = "EF"
            f.PasswordEnter.PerformClick()
            Assert.True(f.ReadModule(-1, 123, 4))
            ' ReadModule fills ReadData at the indices of the module addresses, hence Skip(123).
            Assert.Equal(New Byte() {&HDE, &HAD, &HBE, &HEF}, ReadData.Skip(123).Take(4).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub BadEntriesChangeNothingAndSaySo()
        Using f As Form1 = ReadTab(NewImage())
            ' Each entry is an address, the box to fill and its text. The bad addresses are blank,
            ' non-numeric and 256; the bad values are hex over 0xFF, a binary digit other than 0
            ' or 1, and two ASCII characters.
            Dim entries()() As String = {
                New String() {"", "SingleByteHex", "01"}, New String() {"x1", "SingleByteHex", "01"}, New String() {"256", "SingleByteHex", "01"},
                New String() {"70", "SingleByteHex", "1FF"}, New String() {"70", "SingleByteBinary", "2"}, New String() {"70", "SingleByteASCII", "ab"}}
            For Each entry As String() In entries
                Dim before As Integer = f.CommStatus.Items.Count
                Box(f, "SingleByteAddress").Text = entry(0)
                ' All three value boxes are emptied so that only the named box carries a value.
                f.SingleByteHex.Text = "" : f.SingleByteBinary.Text = "" : f.SingleByteASCII.Text = ""
                Box(f, entry(1)).Text = entry(2)
                f.SingleByteWrite.PerformClick()
                ' Each refused write adds exactly one status line and leaves byte 70 at 0. Byte 1
                ' is checked too, the address the digits of "x1" would give.
                Assert.Equal(before + 1, f.CommStatus.Items.Count)
                Assert.Equal(0, ModuleByte(f, -1, 70))
                Assert.Equal(0, ModuleByte(f, -1, 1))
            Next
            ' Starting at 250, 7 bytes would run past 255, and a count of 0 reads nothing, so both
            ' are refused with the same message.
            For Each range As String() In {New String() {"250", "7"}, New String() {"10", "0"}}
                Box(f, "MultiByteStartAddr").Text = range(0)
                Box(f, "MultiByteCount").Text = range(1)
                f.MultiByteRead.PerformClick()
                Assert.Contains("The byte count must be", CStr(f.CommStatus.Items(f.CommStatus.Items.Count - 1)))
            Next
            f.Password_123.Text = "1" : f.Password_124.Text = "2" : f.Password_125.Text = "XY" : f.Password_126.Text = "4"
            f.PasswordEnter.PerformClick()
            ' The valid "1" for byte 123 was not written either, so all four boxes are checked
            ' before anything is sent, and the message names the bad byte.
            Assert.Equal(0, ModuleByte(f, -1, 123))
            Assert.Contains("Password byte 125", CStr(f.CommStatus.Items(f.CommStatus.Items.Count - 1)))
        End Using
    End Sub
End Class
