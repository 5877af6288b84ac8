' Holds program-wide public state: a 1024-byte ReadData buffer, flag and mask arrays of 11 entries
' each, calibration arrays and module readings. It also defines command byte codes, single-bit pin
' masks, device and register addresses, and string tables that turn a raw field value into text by
' array index. The functions join two bytes into one 16-bit number. dectobinary splits each byte
' into bits, the low byte fills bits 0-7 and the high byte bits 8-15, and binarytodec sums the
' weighted bits.
Option Explicit On

Module Module1
    Public Const maxdata As Int16 = 1024
    Public MODAPD As Boolean
    Public APCMOD As Integer
    Public R1 As Boolean
    Public hexdec As Boolean
    Public holdV As Byte
    Public countupdate As Integer
    Public ReadOnce As Boolean
    Public TimerVar As Integer
    Public MemPage As Byte
    Public VTXValP As Double
    ''' <summary>
    ''' Indices run 0 through maxdata - 1, giving 1024 bytes, because a VB array declaration gives
    ''' the upper bound, not the count.
    ''' </summary>
    Public ReadData(maxdata - 1) As Byte
    ''' <summary>
    ''' The upper bound of 10 gives 11 bytes, indices 0-10, the same count as MonitorMask and each
    ''' of the three mask arrays below, so one index can select a flag byte and its masks together.
    ''' </summary>
    Public FlagHistory(10) As Byte
    ''' <summary>
    ''' StatusMask keeps bits only in entries 0-2, while AlarmMask and WarnMask keep bits only in
    ''' entries 3-9.
    ''' </summary>
    Public StatusMask() As Byte = {&HFF, &HFF, &HFF, &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0}
    ''' <summary>
    ''' In entries 6-9 AlarmMask 0xCC and WarnMask 0x33 split each byte into disjoint bit pairs that
    ''' together cover all eight bits.
    ''' </summary>
    Public AlarmMask() As Byte = {&H0, &H0, &H0, &HCF, &HCF, &HFF, &HCC, &HCC, &HCC, &HCC, &H0}
    Public WarnMask() As Byte = {&H0, &H0, &H0, &H3F, &H3F, &HFF, &H33, &H33, &H33, &H33, &H0}
    Public MonitorMask(10) As Byte
    Public ITXValP As Double
    Public VRXValP As Double
    Public IRXValP As Double
    Public ModuleVolts As Double
    Public VMONIC As Byte
    Public IMONIC As Byte
    Public FModule As String
    Public NoModule As Boolean
    Public Power As Boolean
    Public last As Boolean
    Public Second As Boolean
    ''' <summary>
    ''' An upper bound of 7 gives each calibration array 8 values.
    ''' </summary>
    Public RCal0(7) As Double
    Public RCal1(7) As Double

    Public VRANGEFLAG As Boolean
    Public PWRTIMER As Boolean
    '-Device Addresses----------------------------------------------
    'RD31 Pins A0,1,2 low RAM dev address = E2h
    Public Const FailureCode As Byte = &HFA
    Public Const nullcmd As Byte = &H0
    Public Const donebyte As Byte = &HDD
    Public Const pass As Byte = &HDD
    Public Const fail As Byte = &HFA
    Public Const doacknowledge As Byte = &H1
    Public Const dodone As Byte = &H2
    ''' <summary>
    ''' The dotw command codes run 32 to 45 without gaps, and the port B, port A and reset groups
    ''' start at 0x60, 0x70 and 0xA4.
    ''' </summary>
    Public Const dotwstart As Byte = 32
    Public Const dotwstop As Byte = 33
    Public Const dotwack As Byte = 34
    Public Const dotwnack As Byte = 35
    Public Const dotwtx8 As Byte = 36
    Public Const dotwrx8 As Byte = 37
    Public Const dotwpacketread As Byte = 38
    Public Const dotwpacketwrite As Byte = 39
    Public Const dotwread8bytes As Byte = 40
    Public Const dotwclockhigh As Byte = 41
    Public Const dotwclocklow As Byte = 42
    Public Const dotwdatahigh As Byte = 43
    Public Const dotwdatalow As Byte = 44
    Public Const dotwread8ack As Byte = 45
    Public Const doportbcontrol As Byte = &H60
    Public Const doportblongpulsehigh As Byte = &H61
    Public Const doportbshortpulsehigh As Byte = &H62
    Public Const doportblongpulselow As Byte = &H63
    Public Const doportbshortpulselow As Byte = &H64
    Public Const doportbread As Byte = &H65
    Public Const doportacontrol As Byte = &H70
    Public Const doportalongpulsehigh As Byte = &H71
    Public Const doportashortpulsehigh As Byte = &H72
    Public Const doportalongpulselow As Byte = &H73
    Public Const doportashortpulselow As Byte = &H74
    Public Const doportaenable As Byte = &H75
    Public Const doportadisable As Byte = &H76
    Public Const doportaread As Byte = &H77
    Public Const doreset As Byte = &HA4
    Public Const dosoftdetach As Byte = &HA5
    Public Const doinit As Byte = &HA6
    Public Const dodeinit As Byte = &HA7
    ''' <summary>
    ''' Each pin constant is a single distinct bit, 0x80 down to 0x02, so several can be ORed into
    ''' one byte and any one tested with And. Bit 0 has no constant.
    ''' </summary>
    Public Const MODULE_SELECT_L As Byte = &H80
    Public Const SCLPIN As Byte = &H40
    Public Const SDAPIN As Byte = &H20
    Public Const MODULE_POWER As Byte = &H10
    Public Const MODULE_RESET_L As Byte = &H8
    Public Const MODULE_PRESENT As Byte = &H4
    Public Const MODULE_INTERRUPT_L As Byte = &H2
    ''' <summary>
    ''' Both constants are 0xE2, so RAM and EEPROM settings share one device address and differ only
    ''' by register, 0x00 or 0x80.
    ''' </summary>
    Public Const HFRD31_pinsRAM As Byte = &HE2
    Public Const HFRD31_pinsEEPROM As Byte = &HE2
    ' Registers of that memory holding the adapter's settings byte and its power-on copy. The byte:
    ' bit 0 RX output off, bit 1 TX output off, bit 2 RX pre-emphasis 6 dB (else 3 dB), bits 4-3 TX
    ' pre-emphasis 3, 6, 9 or 12 dB.
    Public Const HFRD31_SettingsRAM As Byte = &H0
    Public Const HFRD31_SettingsEEPROM As Byte = &H80
    Public Const ModuleQSFP As Byte = &HA0

    '-ID table values-----------------------------------------------
    Public ID_Table30() As String = {"Unknown or unspecified", "GBIC", "Module/connector soldered to motherboard", "SFP transceiver", "300 pin XBI", "XENPAK", "XFP", "XFF", "XFP-E", "XPAK", "X2", "DWDM-SFP", "QSFP"}
    ''' <summary>
    ''' Four entries, indices 0-3, match the range of a 2-bit value such as CutTo2 returns.
    ''' </summary>
    Public PowerClass_Table31() As String = {"Power Class 1 Module (1.5 W max)", "Power Class 2 Module (2.0 W max)", "Power Class 3 Module (2.5 W max)", "Power Class 4 Module (3.5 W max)"}
    Public Connector_Table32() As String = {"Unknown or unspecified", "SC", "Fibre Channel Style 1 copper connector", "Fibre Channel Style 2 copper connector", "BNC/TNC", "Fibre Channel coaxial headers", "FiberJack", "LC", "MT-RJ", "MU", "SG", "Optical pigtail", "MPO", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "HSSDC II", "Copper Pigtail", "RJ45"}
    Public TenGBE_Table33() As String = {"Reserved", "10GBase-LRM", "10GBase-LR", "10GBASE-SR", "Reserved", "Reserved", "Reserved", "Reserved"}
    Public SONET_Table33() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "OC 48, long reach", "OC 48, intermediate reach", "OC 48, short reach", "Reserved", "OC 12, single mode long reach", "OC 12, single mode inter. reach", "OC 12, single mode short reach", "Reserved", "OC 3, single mode long reach", "OC 3, single mode inter. Reach", "OC3, single mode short reach"}
    Public GBE_Table33() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "1000BASE-T", "1000BASE-CX", "1000BASE-LX", "1000BASE-SX"}
    Public FCLength_Table33() As String = {"very long distance (V)", "short distance (S)", "Intermediate distance (I)", "Long distance (L)", "Medium (M)"}
    Public FC_TxTech_Table33() As String = {"Reserved", "Longwave laser (LC)", "Electrical inter-enclosure (EL)", "Electrical intra-enclosure", "Shortwave laser w/o OFC (SN)", "Shortwave laser w/ OFC (SL)", "Longwave laser (LL)", "Reserved", "Reserved", "Reserved", "Reserved"}
    Public FC_Medium_Table33() As String = {"Twin Axial Pair (TW)", "Shielded Twisted Pair (TP)", "Miniature Coax (MI)", "Video Coax (TV)", "Multi-mode, 62.5m (M6)", "Multi-mode, 50m (M5)", "Multi-mode, 50um (OM3)", "Single Mode (SM)"}
    Public FC_Speed_Table33() As String = {"1200 MBytes/Sec", "800 MBytes/Sec", "Reserved", "400 MBytes/Sec", "Reserved", "200 MBytes/Sec", "Reserved", "100 MBytes/Sec"}
    Public Encoding_Table34() As String = {"Unspecified", "8B10B", "4B5B", "NRZ", "SONET Scrambled", "64B66B", "Manchester"}
    Public TX_Tech_Table37() As String = {"850 nm VCSEL", "1310 nm VCSEL", "1550 nm VCSEL", "1310 nm FP", "1550 nm DFB", "1310 nm EML", "1550 nm EML", "Copper or others"}
    Public IB_Medium_Table38() As String = {"IB 4X 850 nm", "IB 4X Copper Active", "IB 4X Copper Passive"}
    Public IB_Speed_Table38() As String = {"QDR Speed (10 Gb/s)", "DDR Speed (5.0 Gb/s)", "SDR Speed (2.5 Gbps)"}
    Public ExtendedRate_Table35() As String = {"Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "QSFP Rate Select Version1"}

    ''' <summary>
    ''' Its 16 entries cover any 4-bit value 0-15. Unlike TX_Tech_Table37, it lists 1310 nm DFB
    ''' before 1550 nm DFB, which shifts every entry from index 4 onward by one.
    ''' </summary>
    Public DeviceTech_Table37() As String = {"850 nm VCSEL", "1310 nm VCSEL", "1550 nm VCSEL", "1310 nm FP", "1310 nm DFB", "1550 nm DFB", "1310 nm EML", "1550 nm EML", "Copper or others", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved", "Reserved"}


    Public Stand10GEnetPopUp As String
    Public Stand1GEnetPopUp As String
    Public StandFCLengthPopUp As String
    Public StandFCMediumPopUp As String
    Public StandFCTechPopUp As String
    Public StandFCSpeedPopUp As String
    Public StandIBTechPopUp As String
    Public StandIBSpeedPopUp As String
    Public StandSONETPopUp As String
    Public ExtendedRatePopUp As String
    Public DeviceTechPopUp As String
    '-functions ----------------------------------------------------------
    Function MonToDec(ByRef Upper As Byte, ByRef Lower As Byte) As Double
        Dim bits(15) As Integer
        Dim upperBits() As Integer
        Dim lowerBits() As Integer
        Dim Count As Integer

        upperBits = dectobinary(Upper)
        lowerBits = dectobinary(Lower)
        
        ' dectobinary returns only 8 entries for a byte value, so copying indices 0-7 stays in
        ' bounds.
        For Count = 0 To 7
            bits(Count) = lowerBits(Count)
        Next Count

        For Count = 8 To 15
            bits(Count) = upperBits(Count - 8)
        Next Count


        Return binarytodec(bits)
    End Function
    ''' <summary>
    ''' Takes the same steps as MonToDec and gives the same result for equal inputs.
    ''' </summary>
    Function MonToDec2(ByRef Upper As Byte, ByRef Lower As Byte) As Double
        Dim bits(15) As Integer
        Dim upperBits() As Integer
        Dim lowerBits() As Integer
        Dim Count As Integer

        upperBits = dectobinary(Upper)
        lowerBits = dectobinary(Lower)

        For Count = 0 To 7
            bits(Count) = lowerBits(Count)
        Next Count

        For Count = 8 To 15
            bits(Count) = upperBits(Count - 8)
        Next Count


        Return binarytodec(bits)
    End Function
    '------------------------------'
    Function binarytodec(ByVal BinValue() As Integer) As Double
        Dim total As Double
        Dim count As Integer
        total = 0
        For count = LBound(BinValue) To UBound(BinValue)
            total = total + (2 ^ count) * BinValue(count)
        Next
        Return total
    End Function
    '------------------------------'
    Function dectobinary(ByRef DecValue As Integer) As Integer()
        Dim powers(15) As Double
        Dim remainder As Double
        Dim returnvalue(15) As Integer
        Dim count As Integer
        Dim MaxDig As Integer
        remainder = DecValue
        For count = LBound(powers) To UBound(powers)
            powers(count) = 2 ^ count
        Next
        ' MaxDig ends as the index of the highest power not above DecValue. For 0 no power
        ' qualifies, so MaxDig stays 0 and the result is eight zeros.
        For count = LBound(powers) To UBound(powers)
            If DecValue >= powers(count) Then
                MaxDig = count
            End If
        Next
        ' ReDim without Preserve discards the 16-entry array from the Dim and gives fresh zeros,
        ' so any bit above MaxDig reads 0.
        If MaxDig < 8 Then
            ReDim returnvalue(7)
        Else
            ReDim returnvalue(15)
        End If
        ' The loop subtracts greedily from the top bit down. For 6, MaxDig is 2: bit 2 takes 4
        ' leaving 2, bit 1 takes 2 leaving 0, and bit 0 stays 0, giving {0, 1, 1, 0, 0, 0, 0, 0}.
        For count = MaxDig To LBound(returnvalue) Step -1
            If remainder = powers(count) Or remainder > powers(count) Then
                returnvalue(count) = 1
            Else
                returnvalue(count) = 0
            End If
            If returnvalue(count) = 1 Then
                remainder -= powers(count)
            End If

        Next
        Return returnvalue

    End Function
    ''' <summary>
    ''' Keeps only the two lowest bits of a bit array, giving 0 to 3. For the array of 6 traced
    ''' above it returns 2. Value needs at least two entries.
    ''' </summary>
    Function CutTo2(ByRef Value() As Integer) As Integer
        ' bits(2) is never set and stays 0, so it adds nothing to the sum.
        Dim bits(2) As Integer
        bits(0) = Value(0)
        bits(1) = Value(1)
        Return binarytodec(bits)
    End Function
End Module
