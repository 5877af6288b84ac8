' Drives a QSFP module through a USB HID adapter and shows its monitors, flags, masks,
' identification and the adapter's own settings. Exchange sends one command report and reads one
' reply, ReadBytes and WriteBytes build two-wire packet transfers on top of it, and ReadModule and
' WriteModule add upper-page selection through module byte 127. InitComm_Click must succeed first:
' it finds the adapter, creates MyHID, maps controls into bitOf, and loads masks, identification
' and settings before it enables the tabs and the UpdateT timer. Every read lands in the shared
' ReadData buffer at the device address it came from, so each read overwrites what an earlier read
' left at those addresses. Click handlers read one byte, change it, write it back and then reload
' the controls from the module.
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Disposes the designer's component container only on an explicit dispose, then lets the base
    ''' form release its controls.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' WithEvents lets the Handles clauses below hook these controls; MapBit, ShowOption,
    ''' InitComm_Click and SingleByteWrite_Click also look controls up by their Name at run time, so
    ''' renaming a control breaks those lookups.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Monitor As System.Windows.Forms.TabPage
    Friend WithEvents InterruptMasks As System.Windows.Forms.TabPage
    Friend WithEvents Identification As System.Windows.Forms.TabPage
    Friend WithEvents ControlPage As System.Windows.Forms.TabPage
    Friend WithEvents HFRD31_Settings As System.Windows.Forms.TabPage
    Friend WithEvents FlagAlarmMonGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FlagAlarmGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents FlagStatusGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FlagTXFaultGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FlagRXLOSGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FlagTXLOSGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents FlagMeasureGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MonitorBiasTX4 As System.Windows.Forms.TextBox
    Friend WithEvents MonitorBiasTX3 As System.Windows.Forms.TextBox
    Friend WithEvents MonitorBiasTX2 As System.Windows.Forms.TextBox
    Friend WithEvents MonitorBiasTX1 As System.Windows.Forms.TextBox
    Friend WithEvents MonitorPowerRX4 As System.Windows.Forms.TextBox
    Friend WithEvents MonitorPowerRX3 As System.Windows.Forms.TextBox
    Friend WithEvents MonitorPowerRX2 As System.Windows.Forms.TextBox
    Friend WithEvents MonitorPowerRX1 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label_RX4Power As System.Windows.Forms.Label
    Friend WithEvents Label_RX3Power As System.Windows.Forms.Label
    Friend WithEvents Label_RX2Power As System.Windows.Forms.Label
    Friend WithEvents Label_RX1Power As System.Windows.Forms.Label
    Friend WithEvents FlagWarnGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents VccCalWrite As System.Windows.Forms.Button
    Friend WithEvents VccCalRead As System.Windows.Forms.Button
    Friend WithEvents TempCalWrite As System.Windows.Forms.Button
    Friend WithEvents TempCalRead As System.Windows.Forms.Button
    Friend WithEvents VccGainUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents VccOffsetUpDn As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents TempCalBox As System.Windows.Forms.GroupBox
    Friend WithEvents VccCalBox As System.Windows.Forms.GroupBox
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents SetMinPower As System.Windows.Forms.RadioButton
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ThresholdWrite As System.Windows.Forms.Button
    Friend WithEvents ThresholdRead As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents HiLowMeterVCC As LimitMeter.HiLowMeter
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents HiLowMeterTemp As LimitMeter.HiLowMeter
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
#End Region
    Private Shared m_vb6FormDefInstance As Form1
    Private Shared m_InitializingDefInstance As Boolean
    Private DeviceNotificationHandle As IntPtr
    Private ExclusiveAccess As Boolean
    Private HIDHandle As Integer
    Private HIDUsage As String
    Private MyDeviceDetected As Boolean
    ''' <summary>
    ''' Path handed to FindDevice, from which the Hid object is built.
    ''' </summary>
    Private MyDevicePathName As String
    ''' <summary>
    ''' Created once by the first InitComm_Click that finds the adapter and reused afterwards; while
    ''' it is Nothing, Exchange reports a failure.
    ''' </summary>
    Private MyHID As Hid
    Private ReadHandle As Integer
    Private WriteHandle As Integer
    Private ConnK As Boolean
    Private Fadd As Byte
    Private Ladd As Byte
    Private HexAdd As Byte
    Private HexData As Byte
    ''' <summary>
    ''' Replaced by a new instance on each initialization.
    ''' </summary>
    Private MyDeviceManagement As DeviceManagement
    Friend frmMy As Form1
    ''' <summary>
    ''' Each flag LED, mask button and control button with its page (-1 for the lower page), byte and bit.
    ''' </summary>
    Private bitOf As New Dictionary(Of Control, Integer())
    ''' <summary>
    ''' The flag bytes 3 to 13 as last read, and the bits whose LEDs show FlagHistory instead.
    ''' </summary>
    Private flagsNow(10) As Byte
    ''' <summary>
    ''' Starts all zero, so every LED shows the live flags until a History ON button sets bits here;
    ''' index i holds flag byte 3 + i.
    ''' </summary>
    Private historyOn(10) As Byte

    '-The adapter link------------------------------------------------
    ''' <summary>
    ''' Sends one command with its arguments and returns the reply, whose first byte is donebyte;
    ''' Nothing when it failed, after saying so in CommStatus.
    ''' </summary>
    Private Function Exchange(ByVal ParamArray command() As Byte) As Byte()
        ' Stays Nothing unless ReadReport fills it.
        Dim reply() As Byte = Nothing
        ' OrElse stops at the first failure, so no read is tried after a failed write, and nothing
        ' is sent before InitComm_Click has created MyHID.
        If MyHID Is Nothing OrElse Not MyHID.WriteReport(command) OrElse Not MyHID.ReadReport(reply) Then
            ShowProblem("No reply from the HFRD-31.0 adapter.")
            Return Nothing
        End If
        ' The first reply byte is the adapter's status; only donebyte counts as success, and the
        ' message names the failing command by its code in command(0).
        If reply(0) <> donebyte Then
            ShowProblem("The adapter reports a failure of command " & command(0) & ".")
            Return Nothing
        End If
        Return reply
    End Function

    ''' <summary>
    ''' Reads count bytes of a two-wire device from address start into ReadData(start) onwards.
    ''' </summary>
    Private Function ReadBytes(ByVal device As Byte, ByVal start As Integer, ByVal count As Integer) As Boolean
        ' The two-wire reads go in chunks of at most 128 bytes: start 0 with count 256 makes two
        ' exchanges, at offsets 0 and 128, each for 128 bytes. A count of 0 sends nothing and
        ' returns True.
        For offset As Integer = 0 To count - 1 Step 128
            Dim n As Integer = Math.Min(128, count - offset)
            ' CByte needs start + offset to stay within 0 to 255, which is why callers keep start
            ' + count at 256 or below.
            Dim reply() As Byte = Exchange(dotwpacketread, device, CByte(start + offset), CByte(n))
            If reply Is Nothing Then Return False
            ' Skips the status byte and places the data at its own device address in ReadData, so
            ' callers index ReadData by module address, not by position in the reply.
            Array.Copy(reply, 1, ReadData, start + offset, n)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Builds one packet of opcode, device, start address and byte count, followed by the data;
    ''' WriteBytes(d, 127, 2) sends {dotwpacketwrite, d, 127, 1, 2}. Unlike ReadBytes it sends
    ''' everything in a single exchange.
    ''' </summary>
    Private Function WriteBytes(ByVal device As Byte, ByVal start As Integer, ByVal ParamArray data() As Byte) As Boolean
        Dim command(3 + data.Length) As Byte
        command(0) = dotwpacketwrite
        command(1) = device
        command(2) = CByte(start)
        command(3) = CByte(data.Length)
        data.CopyTo(command, 4)
        Return Exchange(command) IsNot Nothing
    End Function

    ''' <summary>
    ''' Reads module bytes into ReadData; page -1 reads as byte 127 stands, page 0 to 3 selects that
    ''' upper page first and afterwards gives byte 127 back the Read/Write Byte tab's MemPage.
    ''' </summary>
    Friend Function ReadModule(ByVal page As Integer, ByVal start As Integer, ByVal count As Integer) As Boolean
        ' Page -1 leaves byte 127 alone, so addresses 128 to 255 come from whatever page it
        ' currently selects.
        If page < 0 Then Return ReadBytes(ModuleQSFP, start, count)
        ' Each step runs only if the one before it succeeded. ReadModule(3, 240, 6) writes 3 to
        ' byte 127, reads 240 to 245, and then writes MemPage back so that the Read/Write Byte
        ' tab, which reads with page -1, still sees the page it chose.
        Return WriteBytes(ModuleQSFP, 127, CByte(page)) AndAlso ReadBytes(ModuleQSFP, start, count) AndAlso WriteBytes(ModuleQSFP, 127, MemPage)
    End Function

    ''' <summary>
    ''' Same page handling as ReadModule; the data array is passed on whole to WriteBytes.
    ''' </summary>
    Friend Function WriteModule(ByVal page As Integer, ByVal start As Integer, ByVal ParamArray data() As Byte) As Boolean
        If page < 0 Then Return WriteBytes(ModuleQSFP, start, data)
        Return WriteBytes(ModuleQSFP, 127, CByte(page)) AndAlso WriteBytes(ModuleQSFP, start, data) AndAlso WriteBytes(ModuleQSFP, 127, MemPage)
    End Function

    ''' <summary>
    ''' Every failure path ends here: the message is appended, the list scrolls to it and the
    ''' warning lamp replaces the OK lamp.
    ''' </summary>
    Private Sub ShowProblem(ByVal message As String)
        CommStatus.Items.Add(message)
        CommStatus.TopIndex = CommStatus.Items.Count - 1
        CommStatusOK_LED.lit = False
        CommStatusWarning_LED.lit = True
    End Sub

    '-Initialize------------------------------------------------------
    Private Sub InitComm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InitComm.Click
        ' The timer and tabs are switched off first so that no tick or click talks to the adapter
        ' halfway through; any early Return below leaves them off until a later initialization
        ' succeeds.
        UpdateT.Enabled = False
        TabControl1.Enabled = False
        CommStatusOK_LED.lit = False
        CommStatusWarning_LED.lit = False
        ' Mapping runs only once, because MapBit adds a Click handler each time it runs and a
        ' second mapping would toggle a bit twice per click.
        If bitOf.Count = 0 Then MapBits()
        MyDeviceManagement = New DeviceManagement()
        MyDeviceDetected = MyDeviceManagement.FindDevice(MyDevicePathName)
        If Not MyDeviceDetected Then
            ShowProblem("HFRD-31.0 adapter not found.")
            Return
        End If
        ' The Hid object is kept from the first successful initialization even though the device
        ' is looked up again.
        If MyHID Is Nothing Then MyHID = New Hid(MyDevicePathName)
        Dim pins() As Byte = Nothing
        ' The port read is tried only after the init command succeeded; pins(1) is the port byte
        ' that follows the status byte.
        If Exchange(doinit) IsNot Nothing Then pins = Exchange(doportaread)
        If pins Is Nothing Then Return
        ' The MODULE_PRESENT bit of that port byte decides which of the two presence lamps is lit.
        ModPresent_YES_LED.lit = (pins(1) And MODULE_PRESENT) <> 0
        ModPresent_NO_LED.lit = Not ModPresent_YES_LED.lit
        If Not ModPresent_YES_LED.lit Then
            ShowProblem("No module in the adapter.")
            Return
        End If
        ' Latched flags from an earlier module or session are dropped.
        Array.Clear(FlagHistory, 0, FlagHistory.Length)
        ' Puts the module's byte 127 in line with MemPage before anything reads an upper page with
        ' page -1.
        If Not WriteModule(-1, 127, MemPage) Then Return
        ' Checks the page button whose name ends in MemPage, for example MemSelectUpper02 for page
        ' 2; Controls.Find(...)(0) throws if MemPage leaves no matching name.
        CType(Controls.Find("MemSelectUpper0" & MemPage, True)(0), RadioButton).Checked = True
        ' Each load runs only if the one before it succeeded; ReadIdentification leaves ReadData
        ' holding upper page 00 (and possibly page 02 at 128 to 137).
        If Not (LoadBits() AndAlso ReadIdentification() AndAlso LoadSettings()) Then Return
        CommStatus.Items.Add("Adapter and module initialized.")
        CommStatusOK_LED.lit = True
        TabControl1.Enabled = True
        UpdateT.Enabled = True
    End Sub

    ''' <summary>
    ''' Fills bitOf: the Monitor tab's flag LEDs (flag byte 3 + i), their mask buttons and the Controls tab's buttons.
    ''' </summary>
    Private Sub MapBits()
        ' Runs twice with the same layout: once for LEDs named like FlagLOS_TX1_LED and once for
        ' mask buttons named like MaskLOS_TX1.
        For Each kind As String In New String() {"Flag", "Mask"}
            Dim suffix As String = If(kind = "Flag", "_LED", "")
            For n As Integer = 1 To 4
                ' In flag byte 3, TX loss of signal takes bits 4 to 7 and RX loss takes bits 0 to
                ' 3; for n = 2 these are bit 5 and bit 1.
                MapFlag(kind, "LOS_TX" & n & suffix, 3, 3 + n)
                MapFlag(kind, "LOS_RX" & n & suffix, 3, n - 1)
                MapFlag(kind, "FaultTX" & n & suffix, 4, n - 1)
                ' Each limit byte holds two channels: n = 1 gets byte 9 bits 7 to 4, n = 2 gets
                ' byte 9 bits 3 to 0, n = 3 gets byte 10 from bit 7 and n = 4 gets byte 10 from
                ' bit 3. Bias repeats this in bytes 11 and 12.
                MapLimits(kind, suffix, 9 + (n - 1) \ 2, 7 - 4 * ((n - 1) Mod 2), "Power", "RX" & n)
                MapLimits(kind, suffix, 11 + (n - 1) \ 2, 7 - 4 * ((n - 1) Mod 2), "Bias", "TX" & n)
            Next
            ' Temperature and VCC each take bits 7 to 4 of their own byte, with names such as
            ' AlarmHiTemp that have no quantity word.
            MapLimits(kind, suffix, 6, 7, "", "Temp")
            MapLimits(kind, suffix, 7, 7, "", "VCC")
        Next
        ' The control buttons map straight to their bytes: TX disable in lower byte 86 bits 0 to
        ' 3; on page 3, RX output disable in byte 241 bits 4 to 7, and squelch disable in byte 240
        ' (TX in bits 0 to 3, RX in bits 4 to 7).
        For n As Integer = 1 To 4
            MapBit("TX" & n & "DisableOut", -1, 86, n - 1)
            MapBit("RX" & n & "DisableOut", 3, 241, n + 3)
            MapBit("TX" & n & "DisableSquelch", 3, 240, n - 1)
            MapBit("RX" & n & "DisableSquelch", 3, 240, n + 3)
        Next
    End Sub

    ''' <summary>
    ''' Maps the high alarm, low alarm, high warning and low warning of one quantity, from bit top down.
    ''' </summary>
    Private Sub MapLimits(ByVal kind As String, ByVal suffix As String, ByVal flagByte As Integer, ByVal top As Integer, ByVal what As String, ByVal where As String)
        ' For example, ("Flag", "_LED", 6, 7, "", "Temp") maps FlagAlarmHiTemp_LED to bit 7 and
        ' FlagWarnLoTemp_LED to bit 4 of byte 6.
        MapFlag(kind, "Alarm" & what & "Hi" & where & suffix, flagByte, top)
        MapFlag(kind, "Alarm" & what & "Lo" & where & suffix, flagByte, top - 1)
        MapFlag(kind, "Warn" & what & "Hi" & where & suffix, flagByte, top - 2)
        MapFlag(kind, "Warn" & what & "Lo" & where & suffix, flagByte, top - 3)
    End Sub

    ''' <summary>
    ''' Maps a flag LED to its flag byte, or a mask button to the mask of that flag byte: lower page
    ''' 100-105 for flag bytes 3-8, page 03 242-245 for flag bytes 9-12.
    ''' </summary>
    Private Sub MapFlag(ByVal kind As String, ByVal name As String, ByVal flagByte As Integer, ByVal bit As Integer)
        ' An LED keeps the flag byte itself, which ShowFlags turns into an index by subtracting 3.
        If kind = "Flag" Then
            MapBit(kind & name, -1, flagByte, bit)
        ElseIf flagByte < 9 Then
            ' Flag byte 3 gives mask byte 100 and byte 8 gives 105.
            MapBit(kind & name, -1, flagByte + 97, bit)
        Else
            ' Flag byte 9 gives page 3 byte 242 and byte 12 gives 245.
            MapBit(kind & name, 3, flagByte + 233, bit)
        End If
    End Sub

    Private Sub MapBit(ByVal name As String, ByVal page As Integer, ByVal address As Integer, ByVal bit As Integer)
        ' Every name built by MapBits must belong to a control on the form, or indexing the empty
        ' result throws.
        Dim c As Control = Controls.Find(name, True)(0)
        ' The entry holds {page, address, bit}; mapping the same control again replaces the entry.
        bitOf(c) = New Integer() {page, address, bit}
        ' Only the buttons get Bit_Click; LEDs are display only and are updated by ShowFlags.
        If TypeOf c Is RadioButton Then AddHandler c.Click, AddressOf Bit_Click
    End Sub

    ''' <summary>
    ''' Reads the mask bytes into MonitorMask and sets every mask and control button from the module.
    ''' </summary>
    Private Function LoadBits() As Boolean
        ' Lower bytes 86 to 105 cover TX disable, the power byte 93 and masks 100 to 105; page 3
        ' bytes 240 to 245 cover squelch, RX disable and masks 242 to 245. The two ranges do not
        ' overlap, so both can sit in ReadData together.
        If Not (ReadModule(-1, 86, 20) AndAlso ReadModule(3, 240, 6)) Then Return False
        ' MonitorMask entries 0 to 5 hold the masks of flag bytes 3 to 8, and entries 6 to 9 those
        ' of flag bytes 9 to 12, which is the layout MaskAll_Click writes back.
        Array.Copy(ReadData, 100, MonitorMask, 0, 6)
        Array.Copy(ReadData, 242, MonitorMask, 6, 4)
        For Each pair As KeyValuePair(Of Control, Integer()) In bitOf
            ' This works for both pages at once only because each mapped address appears in just
            ' one of the two ranges read above; LEDs are skipped.
            If TypeOf pair.Key Is RadioButton Then CType(pair.Key, RadioButton).Checked = ((ReadData(pair.Value(1)) >> pair.Value(2)) And 1) = 1
        Next
        ' Byte 93: bit 0 Power_override, bit 1 Power_set (low power).
        PowerLimited.Checked = (ReadData(93) And 3) = 3
        ' Value 3 checks PowerLimited and value 1 checks PowerFull; with the override bit clear (0
        ' or 2), neither button is checked.
        PowerFull.Checked = (ReadData(93) And 3) = 1
        Return True
    End Function

    Private Sub Power_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerFull.Click, PowerLimited.Click
        ' &HFC keeps bits 2 to 7 of byte 93 and replaces bits 0 and 1 with 3 (limited) or 1
        ' (full).
        If ReadModule(-1, 93, 1) Then WriteModule(-1, 93, (ReadData(93) And CByte(&HFC)) Or If(sender Is PowerLimited, CByte(3), CByte(1)))
        ' Reloads even after a failure, so the buttons show what the module holds rather than what
        ' was clicked.
        LoadBits()
    End Sub

    ''' <summary>
    ''' Toggles a button's bit on the module, then shows what the module holds.
    ''' </summary>
    Private Sub Bit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The entry is the {page, address, bit} that MapBit stored for this button.
        Dim b() As Integer = bitOf(CType(sender, Control))
        ' Xor flips just the mapped bit: bit 2 is flipped with 4. The click has already checked
        ' the button, so the LoadBits call below is what makes it show the module's real state.
        If ReadModule(b(0), b(1), 1) Then WriteModule(b(0), b(1), ReadData(b(1)) Xor CByte(1 << b(2)))
        LoadBits()
    End Sub

    Private Sub MaskAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskStatusSetAll.Click, MaskStatusClearAll.Click, MaskAlarmSetAll.Click, MaskAlarmClearAll.Click, MaskWarnSetAll.Click, MaskWarnClearAll.Click
        Dim name As String = CType(sender, Control).Name
        Dim group() As Byte = GroupMask(name)
        ' Ten mask bytes, in the MonitorMask layout that LoadBits filled; the group arrays choose
        ' which bits the Status, Alarm or Warn buttons touch.
        For i As Integer = 0 To 9
            ' SetAll ORs the group's bits in and ClearAll clears them, leaving the other groups'
            ' bits as they were.
            Dim value As Byte = If(name.EndsWith("SetAll"), MonitorMask(i) Or group(i), MonitorMask(i) And Not group(i))
            ' Only changed bytes are written, and the loop stops at the first failed write. Index
            ' 0 to 5 goes to lower bytes 100 to 105, and 6 to 9 goes to page 3 at 236 + i, that is
            ' 242 to 245.
            If value <> MonitorMask(i) AndAlso Not WriteModule(If(i < 6, -1, 3), If(i < 6, 100 + i, 236 + i), value) Then Exit For
        Next
        LoadBits()
    End Sub

    '-Monitor tab-----------------------------------------------------
    Private Sub UpdateT_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateT.Tick
        ' In polling mode the flags are read on every tick; the interrupt modes below replace this
        ' choice.
        Dim readFlags As Boolean = FlagPolling.Checked
        Dim pins() As Byte = Nothing
        If FlagHW_Int_Line.Checked Then pins = Exchange(doportaread)
        ' One read of lower bytes 2 to 49 brings the status byte, flag bytes 3 to 13 and the
        ' monitors in 22 to 49. On failure the timer stays off until the next successful
        ' initialization.
        If (FlagHW_Int_Line.Checked AndAlso pins Is Nothing) OrElse Not ReadModule(-1, 2, 48) Then
            UpdateT.Enabled = False
            ShowProblem("Monitoring stopped: the module could not be read.")
            Return
        End If
        ' The hardware interrupt line is active low: a clear MODULE_INTERRUPT_L bit means new
        ' flags.
        If FlagHW_Int_Line.Checked Then readFlags = (pins(1) And MODULE_INTERRUPT_L) = 0
        ' The software interrupt is bit 1 of byte 2, also active low; if both modes are checked,
        ' this line decides.
        If FlagSW_IntBit.Checked Then readFlags = (ReadData(2) And 2) = 0
        Dim temp As Double = MonToDec(ReadData(22), ReadData(23))
        ' Treats the value as a 16-bit two's complement count in 1/256 C: 65408 becomes -128 and
        ' is shown as -0.5 C.
        If temp >= 32768 Then temp -= 65536
        MonitorTemp.Text = (temp / 256).ToString("0.0") & " C"
        ' The VCC count is in units of 100 microvolts, so 33000 is shown as 3.300 V.
        MonitorVCC.Text = (MonToDec(ReadData(26), ReadData(27)) / 10000).ToString("0.000") & " V"
        Dim power() As TextBox = {MonitorPowerRX1, MonitorPowerRX2, MonitorPowerRX3, MonitorPowerRX4}
        Dim bias() As TextBox = {MonitorBiasTX1, MonitorBiasTX2, MonitorBiasTX3, MonitorBiasTX4}
        For n As Integer = 0 To 3
            ' RX power uses bytes 34 to 41 in 0.1 microwatt steps (5000 shows 0.500 mW); TX bias
            ' uses bytes 42 to 49 in 2 microamp steps (3000 shows 6.000 mA).
            power(n).Text = (MonToDec(ReadData(34 + 2 * n), ReadData(35 + 2 * n)) / 10000).ToString("0.000") & " mW"
            bias(n).Text = (MonToDec(ReadData(42 + 2 * n), ReadData(43 + 2 * n)) * 0.002).ToString("0.000") & " mA"
        Next
        If readFlags Then
            ' Flag bytes 3 to 13 become flagsNow 0 to 10; ORing them into FlagHistory latches each
            ' flag until a Clear button removes it. When flags are not read, flagsNow keeps its
            ' last values.
            Array.Copy(ReadData, 3, flagsNow, 0, 11)
            For i As Integer = 0 To 10
                FlagHistory(i) = FlagHistory(i) Or flagsNow(i)
            Next
        End If
        ShowFlags()
    End Sub

    ''' <summary>
    ''' Lights each flag LED whose flag is set: latched in FlagHistory where its group's history is
    ''' on, else as last read.
    ''' </summary>
    Private Sub ShowFlags()
        For Each pair As KeyValuePair(Of Control, Integer()) In bitOf
            If TypeOf pair.Key Is LED.ColorLED Then
                ' LEDs are mapped only to flag bytes 3 to 12, so i stays within 0 to 9.
                Dim i As Integer = pair.Value(1) - 3
                ' Picks each bit from the history where historyOn is set and from the live flags
                ' elsewhere: with historyOn &HF0, history &H80 and live &H01, the result is &H81.
                Dim shown As Integer = (FlagHistory(i) And historyOn(i)) Or (flagsNow(i) And Not historyOn(i))
                CType(pair.Key, LED.ColorLED).lit = ((shown >> pair.Value(2)) And 1) = 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' The flags of the group (Status, Alarm or Warn) that a button's name tells.
    ''' </summary>
    Private Function GroupMask(ByVal name As String) As Byte()
        ' The name is tested for Status before Alarm, and any name that contains neither falls
        ' through to the Warn group.
        If name.Contains("Status") Then Return StatusMask
        If name.Contains("Alarm") Then Return AlarmMask
        Return WarnMask
    End Function

    Private Sub FlagHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlagStatusHistoryON.Click, FlagStatusHistoryOFF.Click, FlagStatusHistoryClear.Click, FlagAlarmHistoryON.Click, FlagAlarmHistoryOFF.Click, FlagAlarmHistoryClear.Click, FlagWarnHistoryON.Click, FlagWarnHistoryOFF.Click, FlagWarnHistoryClear.Click
        Dim name As String = CType(sender, Control).Name
        Dim group() As Byte = GroupMask(name)
        For i As Integer = 0 To 10
            ' ON adds the group to historyOn and OFF removes it, while Clear (the remaining case)
            ' empties the group's latched bits and leaves historyOn alone.
            If name.EndsWith("ON") Then
                historyOn(i) = historyOn(i) Or group(i)
            ElseIf name.EndsWith("OFF") Then
                historyOn(i) = historyOn(i) And Not group(i)
            Else
                FlagHistory(i) = FlagHistory(i) And Not group(i)
            End If
        Next
        ' Redraws at once instead of waiting for the next tick.
        ShowFlags()
    End Sub

    '-Read/Write Byte tab---------------------------------------------
    Private Sub MemSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MemSelectUpper00.Click, MemSelectUpper01.Click, MemSelectUpper02.Click, MemSelectUpper03.Click
        ' The button's name ends with its page.
        MemPage = CByte(Strings.Right(CType(sender, Control).Name, 2))
        ' Byte 127 is written on the lower page, and ReadModule and WriteModule put MemPage back
        ' there after every paged access.
        WriteModule(-1, 127, MemPage)
    End Sub

    ''' <summary>
    ''' Reads a decimal module address, 0 to 255, from a box; says so in CommStatus when it is not one.
    ''' </summary>
    Private Function ParseAddress(ByVal box As TextBox, ByRef address As Integer) As Boolean
        ' TryParse leaves 0 on failure, so the range check applies only to text that parsed.
        If Integer.TryParse(box.Text, address) AndAlso address >= 0 AndAlso address <= 255 Then Return True
        ShowProblem("The address must be a decimal number from 0 to 255.")
        Return False
    End Function

    Private Sub SingleByteRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleByteRead.Click
        Dim address As Integer
        ' Page -1 means addresses 128 to 255 come from the page that MemPage selected.
        If ParseAddress(SingleByteAddress, address) AndAlso ReadModule(-1, address, 1) Then ShowByte(ReadData(address))
    End Sub

    ''' <summary>
    ''' Shows a byte in the three boxes; each box's Tag keeps what was shown, to tell an edit.
    ''' </summary>
    Private Sub ShowByte(ByVal value As Byte)
        SingleByteHex.Text = value.ToString("X2")
        SingleByteBinary.Text = Convert.ToString(value, 2).PadLeft(8, "0"c)
        ' ChrW maps 128 to 255 to the matching Latin-1 characters, and control codes are shown as
        ' they are.
        SingleByteASCII.Text = ChrW(value)
        For Each box As TextBox In New TextBox() {SingleByteHex, SingleByteBinary, SingleByteASCII}
            ' Storing the shown text lets SingleByteWrite_Click tell which box the user has since
            ' changed.
            box.Tag = box.Text
        Next
    End Sub

    Private Sub SingleByteWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleByteWrite.Click
        Dim address As Integer
        If Not ParseAddress(SingleByteAddress, address) Then Return
        Dim edited As New List(Of TextBox)
        For Each box As TextBox In New TextBox() {SingleByteHex, SingleByteBinary, SingleByteASCII}
            ' A box counts as edited if it is not empty and differs from what ShowByte last put
            ' there; before any read the Tag is Nothing, CStr gives an empty string, and so any
            ' filled box counts.
            If box.Text <> "" AndAlso box.Text <> CStr(box.Tag) Then edited.Add(box)
        Next
        ' Exactly one changed box is required, so the value is never ambiguous.
        If edited.Count <> 1 Then
            ShowProblem("Enter the new value in one box: ASCII or Hex or Binary.")
            Return
        End If
        Dim text As String = edited(0).Text
        Dim value As Integer = -1
        If edited(0) Is SingleByteHex Then
            ' Longer than two digits leaves value at -1 without parsing; a failed parse sets 0,
            ' which is then reset to -1; "A" gives 10.
            If text.Length <= 2 AndAlso Not Integer.TryParse(text, Globalization.NumberStyles.AllowHexSpecifier, Nothing, value) Then value = -1
        ElseIf edited(0) Is SingleByteBinary Then
            ' The trim leaves nothing only when the text is all 0s and 1s, so "101" gives 5 and
            ' "102" is rejected.
            If text.Length <= 8 AndAlso text.Trim("01".ToCharArray()) = "" Then value = Convert.ToInt32(text, 2)
        ElseIf text.Length = 1 AndAlso AscW(text) <= 255 Then
            value = AscW(text)
        End If
        If value < 0 Then
            ' Substring(10) drops the ten-letter "SingleByte" prefix, leaving Hex, Binary or ASCII
            ' in the message.
            ShowProblem("""" & text & """ is not one byte in " & edited(0).Name.Substring(10) & ".")
            Return
        End If
        ' Reading back shows what the module actually kept and resets the Tags for the next edit.
        If WriteModule(-1, address, CByte(value)) AndAlso ReadModule(-1, address, 1) Then ShowByte(ReadData(address))
    End Sub

    Private Sub MultiByteRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiByteRead.Click
        Dim start, count As Integer
        If Not ParseAddress(MultiByteStartAddr, start) Then Return
        ' Keeping start + count at or below 256 keeps every address within a byte; start 200
        ' allows at most 56.
        If Not Integer.TryParse(MultiByteCount.Text, count) OrElse count < 1 OrElse start + count > 256 Then
            ShowProblem("The byte count must be a decimal number from 1 to " & (256 - start) & ".")
            Return
        End If
        If Not ReadModule(-1, start, count) Then Return
        MultiByteDisplay.Items.Clear()
        For address As Integer = start To start + count - 1
            Dim value As Byte = ReadData(address)
            Dim shown As Char = If(value >= 32 AndAlso value < 127, ChrW(value), "."c)
            ' Each line shows address, hex, binary and the character, with a dot for anything
            ' outside 32 to 126.
            MultiByteDisplay.Items.Add(String.Format("{0,3}       {1:X2}       {2}   {3}", address, value, Convert.ToString(value, 2).PadLeft(8, "0"c), shown))
        Next
    End Sub

    Private Sub PasswordEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordEnter.Click
        Dim password(3) As Byte
        Dim boxes() As TextBox = {Password_123, Password_124, Password_125, Password_126}
        For n As Integer = 0 To 3
            Dim value As Integer
            ' Each box must hold one or two hex digits; an empty box fails TryParse.
            If boxes(n).Text.Length > 2 OrElse Not Integer.TryParse(boxes(n).Text, Globalization.NumberStyles.AllowHexSpecifier, Nothing, value) Then
                ShowProblem("Password byte " & (123 + n) & " must be one byte in hex.")
                Return
            End If
            password(n) = CByte(value)
        Next
        ' Writes bytes 123 to 126 in a single packet.
        WriteModule(-1, 123, password)
    End Sub

    '-Identification and Options Available tabs-----------------------
    Private Sub ID_PageUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ID_PageUpdate.Click
        ReadIdentification()
    End Sub

    ''' <summary>
    ''' Reads upper page 00 into ReadData and fills the Identification and Options Available tabs.
    ''' </summary>
    Private Function ReadIdentification() As Boolean
        ' One 128-byte read of upper page 00 fills ReadData 128 to 255.
        If Not ReadModule(0, 128, 128) Then Return False
        GenCharModuleID.Text = Entry(ID_Table30, ReadData(128))
        ' The power class is in the top two bits of byte 129.
        GenCharPowerClass.Text = Entry(PowerClass_Table31, ReadData(129) >> 6)
        GenCharConnector.Text = Entry(Connector_Table32, ReadData(130))
        GenCharEncoding.Text = Entry(Encoding_Table34, ReadData(139))
        ' Byte 140 counts in steps of 100 Mb/s, so 103 shows 10300 Mb/s.
        GenCharBitRate.Text = ReadData(140) * 100 & " Mb/s"
        ' The device technology is the upper nibble of byte 147.
        GenCharDeviceTech.Text = Entry(DeviceTech_Table37, ReadData(147) >> 4)
        DeviceTechPopUp = GenCharDeviceTech.Text
        ToolTip1.SetToolTip(GenCharDeviceTech, DeviceTechPopUp)
        ' The wavelength count is divided by 20 and the tolerance by 200: 26200 shows 1310 nm.
        GenCharWLCenter.Text = MonToDec(ReadData(186), ReadData(187)) / 20 & " nm"
        GenCharWLToler.Text = MonToDec(ReadData(188), ReadData(189)) / 200 & " nm"
        GenCharMaxTemp.Text = ReadData(190) & " C"
        GenCharCableLengthSM.Text = ReadData(142) & " km"
        ' The OM3 length byte counts in 2 m units.
        GenCharCableLengthOM3.Text = ReadData(143) * 2 & " m"
        GenCharCableLengthOM2.Text = ReadData(144) & " m"
        GenCharCableLengthOM1.Text = ReadData(145) & " m"
        GenCharCableLengthCU.Text = ReadData(146) & " m"
        ' Top 7 makes table entry 0 name bit 7 of the byte.
        ShowBits(GenCharExtRate, ExtendedRatePopUp, ExtendedRate_Table35, ReadData(141), 7)
        ShowBits(Stand10GEnet, Stand10GEnetPopUp, TenGBE_Table33, ReadData(131), 7)
        ShowBits(StandSONET, StandSONETPopUp, SONET_Table33, ReadData(132), 7)
        ShowBits(Stand1GEnet, Stand1GEnetPopUp, GBE_Table33, ReadData(134), 7)
        ShowBits(StandFCLength, StandFCLengthPopUp, FCLength_Table33, ReadData(135), 7)
        ' Fibre Channel technology spans 11 bits, the low 3 bits of byte 135 followed by byte 136;
        ' top 10 makes entry 0 name bit 2 of byte 135.
        ShowBits(StandFCTech, StandFCTechPopUp, FC_TxTech_Table33, (ReadData(135) And 7) * 256 + ReadData(136), 10)
        ShowBits(StandFCMedium, StandFCMediumPopUp, FC_Medium_Table33, ReadData(137), 7)
        ShowBits(StandFCSpeed, StandFCSpeedPopUp, FC_Speed_Table33, ReadData(138), 7)
        ShowBits(StandIBTech, StandIBTechPopUp, IB_Medium_Table38, ReadData(164), 7)
        ' Byte 164 is read twice: its upper bits for the medium list and bits 2 to 0 for the speed
        ' list.
        ShowBits(StandIBSpeed, StandIBSpeedPopUp, IB_Speed_Table38, ReadData(164), 2)
        VendorName.Text = Ascii(148, 16)
        VendorOUI.Text = String.Format("{0:X2}-{1:X2}-{2:X2}", ReadData(165), ReadData(166), ReadData(167))
        VendorPartNum.Text = Ascii(168, 16)
        VendorRev.Text = Ascii(184, 2)
        VendorSerNum.Text = Ascii(196, 16)
        VendorDate.Text = Ascii(212, 6)
        VendorLotCode.Text = Ascii(218, 2)
        VendorMisc.Text = Ascii(224, 32)
        ChkSumBaseStored.Text = ReadData(191).ToString("000")
        ' The base checksum covers 128 to 190 and is stored at 191; the extended one covers 192 to
        ' 222 and is stored at 223. Stored and calculated values are shown side by side, not
        ' compared.
        ChkSumBaseCalc.Text = CheckSum(128, 190).ToString("000")
        ChkSumExtStored.Text = ReadData(223).ToString("000")
        ChkSumExtCalc.Text = CheckSum(192, 222).ToString("000")
        ' Bytes 194 and 195 hold the option bits; each absent option disables the controls that
        ' use it.
        ShowOption((ReadData(194) And 8) <> 0, OptRxSquelchYES_LED, OptRxSquelchNO_LED, "RX#DisableSquelch")
        ShowOption((ReadData(194) And 4) <> 0, OptRxOutDisableYES_LED, OptRxOutDisableNO_LED, "RX#DisableOut")
        ShowOption((ReadData(194) And 2) <> 0, OptTxSquelchDisableYES_LED, OptTxSquelchDisableNO_LED, "TX#DisableSquelch")
        ShowOption((ReadData(194) And 1) <> 0, OptTxSquelchYES_LED, OptTxSquelchNO_LED)
        ShowOption((ReadData(195) And &H80) <> 0, OptUpperMem02YES_LED, OptUpperMem02NO_LED, "MemSelectUpper02")
        ShowOption((ReadData(195) And &H40) <> 0, OptUpperMem01YES_LED, OptUpperMem01NO_LED, "MemSelectUpper01")
        ShowOption((ReadData(195) And &H20) <> 0, OptRateSelYES_LED, OptRateSelNO_LED, "RateSelGroupBox")
        ShowOption((ReadData(195) And &H10) <> 0, OptTxOutDisableYES_LED, OptTxOutDisableNO_LED, "TX#DisableOut")
        ShowOption((ReadData(195) And 8) <> 0, OptTxFaultYES_LED, OptTxFaultNO_LED, "FlagFaultTX#_LED", "MaskFaultTX#")
        ShowOption((ReadData(195) And 4) <> 0, OptTxSquelchPaveYES_LED, OptTxSquelchPaveNO_LED)
        ' This lamp is the reverse of bit 2 in the line above.
        ShowOption((ReadData(195) And 4) = 0, OptTxSquelchOMA_YES_LED, OptTxSquelchOMA_NO_LED)
        ShowOption((ReadData(195) And 2) <> 0, OptTxLOS_YES_LED, OptTxLOS_NO_LED, "FlagLOS_TX#_LED", "MaskLOS_TX#")
        ShowOption((ReadData(221) And 4) <> 0, OptRateByAppYES_LED, OptRateByAppNO_LED, "RateByAppGroupBox")
        ' Bit 4 of byte 129 says whether page 02 holds a CLEI code. Reading it overwrites ReadData
        ' 128 to 137 with page 02 data, and a failed read leaves the old text while the function
        ' still returns True.
        If (ReadData(129) And &H10) = 0 Then
            GenCharCLEIcode.Text = "Not Available"
        ElseIf ReadModule(2, 128, 10) Then
            GenCharCLEIcode.Text = Ascii(128, 10)
        End If
        Return True
    End Function

    ''' <summary>
    ''' A table's entry, or the number itself where the table has none.
    ''' </summary>
    Private Function Entry(ByVal table() As String, ByVal index As Integer) As String
        ' Codes beyond the table are shown as their number, so a reserved code still shows
        ' something.
        If index < table.Length Then Return table(index)
        Return CStr(index)
    End Function

    ''' <summary>
    ''' Lists in a box the table entries of the bits set in value, entry i naming bit top - i, and
    ''' shows them one a line as the box's tooltip.
    ''' </summary>
    Private Sub ShowBits(ByVal box As TextBox, ByRef popUp As String, ByVal table() As String, ByVal value As Integer, ByVal top As Integer)
        Dim names As New List(Of String)
        ' Bits with no table entry are left out: with top 7 and value &H81, only entries 0 and 7
        ' are listed.
        For i As Integer = 0 To Math.Min(top, table.Length - 1)
            If ((value >> (top - i)) And 1) = 1 Then names.Add(table(i))
        Next
        box.Text = String.Join(", ", names)
        ' popUp is ByRef, so the caller's field receives the same list one entry per line.
        popUp = String.Join(vbCrLf, names)
        ToolTip1.SetToolTip(box, popUp)
    End Sub

    ''' <summary>
    ''' ReadData(start) onwards as text, non-printing bytes as dots, without the padding spaces.
    ''' </summary>
    Private Function Ascii(ByVal start As Integer, ByVal count As Integer) As String
        Dim text As New System.Text.StringBuilder
        For address As Integer = start To start + count - 1
            ' Same printable range as the Read/Write Byte list, so both views show the same dots.
            text.Append(If(ReadData(address) >= 32 AndAlso ReadData(address) < 127, ChrW(ReadData(address)), "."c))
        Next
        ' Trim removes the padding at both ends but keeps spaces inside the text.
        Return text.ToString().Trim()
    End Function

    Private Function CheckSum(ByVal first As Integer, ByVal last As Integer) As Integer
        Dim sum As Integer = 0
        For address As Integer = first To last
            sum += ReadData(address)
        Next
        ' Keeps the low 8 bits of the byte sum: a sum of 700 gives 188.
        Return sum And 255
    End Function

    ''' <summary>
    ''' Lights the YES or the NO lamp of an option, and dims the controls of an absent one (# stands
    ''' for channels 1 to 4).
    ''' </summary>
    Private Sub ShowOption(ByVal present As Boolean, ByVal yes As LED.ColorLED, ByVal no As LED.ColorLED, ByVal ParamArray dims() As String)
        yes.lit = present
        no.lit = Not present
        For Each name As String In dims
            ' A name containing # expands to channels 1 to 4, for example TX1DisableOut to
            ' TX4DisableOut; each name must match a control, or the lookup throws.
            For n As Integer = 1 To If(name.Contains("#"), 4, 1)
                Controls.Find(name.Replace("#", CStr(n)), True)(0).Enabled = present
            Next
        Next
    End Sub

    '-HFRD-31.0 Settings tab------------------------------------------
    ''' <summary>
    ''' The field of the adapter's settings byte that a button sets, and its value there.
    ''' </summary>
    Private Function SettingOf(ByVal button As RadioButton) As Byte()
        ' The pair is {field mask, field value} within the adapter's settings byte: RX output is
        ' bit 0, TX output bit 1, RX pre-emphasis bit 2 and TX pre-emphasis bits 3 and 4.
        Select Case button.Name
            Case "RX_Out_ON" : Return New Byte() {1, 0}
            Case "RX_Out_OFF" : Return New Byte() {1, 1}
            Case "TX_Out_ON" : Return New Byte() {2, 0}
            Case "TX_Out_OFF" : Return New Byte() {2, 2}
            Case "RX_PE_3dB" : Return New Byte() {4, 0}
            Case "RX_PE_6dB" : Return New Byte() {4, 4}
            Case "TX_PE_3dB" : Return New Byte() {&H18, 0}
            Case "TX_PE_6dB" : Return New Byte() {&H18, 8}
            Case "TX_PE_9dB" : Return New Byte() {&H18, &H10}
            ' TX_PE_12dB, and any other button, lands here with both TX pre-emphasis bits set.
            Case Else : Return New Byte() {&H18, &H18}
        End Select
    End Function

    Private Function SettingButtons() As RadioButton()
        ' The ten buttons that LoadSettings sets from the settings byte.
        Return New RadioButton() {RX_Out_ON, RX_Out_OFF, TX_Out_ON, TX_Out_OFF, RX_PE_3dB, RX_PE_6dB, TX_PE_3dB, TX_PE_6dB, TX_PE_9dB, TX_PE_12dB}
    End Function

    ''' <summary>
    ''' Reads the adapter's settings byte from its RAM copy and sets the buttons from it.
    ''' </summary>
    Private Function LoadSettings() As Boolean
        ' Reads the adapter's own two-wire device, not the module, so there is no page switch; the
        ' byte lands in ReadData at the settings address.
        If Not ReadBytes(HFRD31_pinsRAM, HFRD31_SettingsRAM, 1) Then Return False
        For Each button As RadioButton In SettingButtons()
            Dim field() As Byte = SettingOf(button)
            ' A button is checked when its field holds its value: settings byte &H0A checks
            ' RX_Out_ON, TX_Out_OFF, RX_PE_3dB and TX_PE_6dB, since &H0A And &H18 is 8.
            button.Checked = (ReadData(HFRD31_SettingsRAM) And field(0)) = field(1)
        Next
        Return True
    End Function

    Private Sub Setting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RX_Out_ON.Click, RX_Out_OFF.Click, TX_Out_ON.Click, TX_Out_OFF.Click, RX_PE_3dB.Click, RX_PE_6dB.Click, TX_PE_3dB.Click, TX_PE_6dB.Click, TX_PE_9dB.Click, TX_PE_12dB.Click
        Dim field() As Byte = SettingOf(CType(sender, RadioButton))
        ' Clears the field and then ORs in the new value: &H0A with TX_PE_12dB becomes &H02 Or
        ' &H18, that is &H1A.
        If ReadBytes(HFRD31_pinsRAM, HFRD31_SettingsRAM, 1) Then WriteBytes(HFRD31_pinsRAM, HFRD31_SettingsRAM, (ReadData(HFRD31_SettingsRAM) And Not field(0)) Or field(1))
        ' Reloads even after a failure, so the buttons show the adapter's actual byte.
        LoadSettings()
    End Sub

    Private Sub PowerON_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerON_Save.Click
        ' Copies the settings byte from the RAM device into the EEPROM device; the buttons are not
        ' reloaded, since the RAM byte is unchanged.
        If ReadBytes(HFRD31_pinsRAM, HFRD31_SettingsRAM, 1) Then WriteBytes(HFRD31_pinsEEPROM, HFRD31_SettingsEEPROM, ReadData(HFRD31_SettingsRAM))
    End Sub

    Private Sub PowerON_Recall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerON_Recall.Click
        ' Copies the EEPROM byte back into RAM; ReadData is indexed by the EEPROM address here
        ' because that is where ReadBytes placed it.
        If ReadBytes(HFRD31_pinsEEPROM, HFRD31_SettingsEEPROM, 1) Then WriteBytes(HFRD31_pinsRAM, HFRD31_SettingsRAM, ReadData(HFRD31_SettingsEEPROM))
        LoadSettings()
    End Sub
End Class
