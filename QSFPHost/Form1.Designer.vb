Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Monitor = New System.Windows.Forms.TabPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FlagSW_IntBit = New System.Windows.Forms.RadioButton()
        Me.FlagHW_Int_Line = New System.Windows.Forms.RadioButton()
        Me.FlagPolling = New System.Windows.Forms.RadioButton()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.ColorLED2 = New LED.ColorLED()
        Me.ColorLED1 = New LED.ColorLED()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.FlagAlarmMonGroupBox = New System.Windows.Forms.GroupBox()
        Me.FlagMeasureGroupBox = New System.Windows.Forms.GroupBox()
        Me.MonitorTemp = New System.Windows.Forms.TextBox()
        Me.MonitorVCC = New System.Windows.Forms.TextBox()
        Me.MonitorBiasTX4 = New System.Windows.Forms.TextBox()
        Me.MonitorBiasTX3 = New System.Windows.Forms.TextBox()
        Me.MonitorBiasTX2 = New System.Windows.Forms.TextBox()
        Me.MonitorBiasTX1 = New System.Windows.Forms.TextBox()
        Me.MonitorPowerRX4 = New System.Windows.Forms.TextBox()
        Me.MonitorPowerRX3 = New System.Windows.Forms.TextBox()
        Me.MonitorPowerRX2 = New System.Windows.Forms.TextBox()
        Me.MonitorPowerRX1 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label_RX4Power = New System.Windows.Forms.Label()
        Me.Label_RX3Power = New System.Windows.Forms.Label()
        Me.Label_RX2Power = New System.Windows.Forms.Label()
        Me.Label_RX1Power = New System.Windows.Forms.Label()
        Me.FlagWarnGroupBox = New System.Windows.Forms.GroupBox()
        Me.FlagWarnPowerLoRX1_LED = New LED.ColorLED()
        Me.FlagWarnPowerHiRX1_LED = New LED.ColorLED()
        Me.FlagWarnPowerLoRX2_LED = New LED.ColorLED()
        Me.FlagWarnPowerHiRX2_LED = New LED.ColorLED()
        Me.FlagWarnPowerLoRX3_LED = New LED.ColorLED()
        Me.FlagWarnPowerHiRX3_LED = New LED.ColorLED()
        Me.FlagWarnPowerLoRX4_LED = New LED.ColorLED()
        Me.FlagWarnPowerHiRX4_LED = New LED.ColorLED()
        Me.FlagWarnBiasLoTX1_LED = New LED.ColorLED()
        Me.FlagWarnBiasHiTX1_LED = New LED.ColorLED()
        Me.FlagWarnBiasLoTX2_LED = New LED.ColorLED()
        Me.FlagWarnBiasHiTX2_LED = New LED.ColorLED()
        Me.FlagWarnBiasLoTX3_LED = New LED.ColorLED()
        Me.FlagWarnBiasHiTX3_LED = New LED.ColorLED()
        Me.FlagWarnBiasLoTX4_LED = New LED.ColorLED()
        Me.FlagWarnBiasHiTX4_LED = New LED.ColorLED()
        Me.FlagWarnLoTemp_LED = New LED.ColorLED()
        Me.FlagWarnHiTemp_LED = New LED.ColorLED()
        Me.FlagWarnLoVCC_LED = New LED.ColorLED()
        Me.FlagWarnHiVCC_LED = New LED.ColorLED()
        Me.HistoryWarnGroupBox = New System.Windows.Forms.GroupBox()
        Me.FlagWarnHistoryClear = New System.Windows.Forms.Button()
        Me.FlagWarnHistoryOFF = New System.Windows.Forms.Button()
        Me.FlagWarnHistoryON = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.FlagAlarmGroupBox = New System.Windows.Forms.GroupBox()
        Me.FlagAlarmPowerLoRX1_LED = New LED.ColorLED()
        Me.FlagAlarmPowerHiRX1_LED = New LED.ColorLED()
        Me.FlagAlarmPowerLoRX2_LED = New LED.ColorLED()
        Me.FlagAlarmPowerHiRX2_LED = New LED.ColorLED()
        Me.FlagAlarmPowerLoRX3_LED = New LED.ColorLED()
        Me.FlagAlarmPowerHiRX3_LED = New LED.ColorLED()
        Me.FlagAlarmPowerLoRX4_LED = New LED.ColorLED()
        Me.FlagAlarmPowerHiRX4_LED = New LED.ColorLED()
        Me.FlagAlarmBiasLoTX1_LED = New LED.ColorLED()
        Me.FlagAlarmBiasHiTX1_LED = New LED.ColorLED()
        Me.FlagAlarmBiasLoTX2_LED = New LED.ColorLED()
        Me.FlagAlarmBiasHiTX2_LED = New LED.ColorLED()
        Me.FlagAlarmBiasLoTX3_LED = New LED.ColorLED()
        Me.FlagAlarmBiasHiTX3_LED = New LED.ColorLED()
        Me.FlagAlarmBiasLoTX4_LED = New LED.ColorLED()
        Me.FlagAlarmBiasHiTX4_LED = New LED.ColorLED()
        Me.FlagAlarmLoVCC_LED = New LED.ColorLED()
        Me.FlagAlarmHiVCC_LED = New LED.ColorLED()
        Me.HistoryAlarmGroupBox = New System.Windows.Forms.GroupBox()
        Me.FlagAlarmHistoryClear = New System.Windows.Forms.Button()
        Me.FlagAlarmHistoryON = New System.Windows.Forms.Button()
        Me.FlagAlarmHistoryOFF = New System.Windows.Forms.Button()
        Me.FlagAlarmLoTemp_LED = New LED.ColorLED()
        Me.FlagAlarmHiTemp_LED = New LED.ColorLED()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FlagStatusGroupBox = New System.Windows.Forms.GroupBox()
        Me.HistoryStatusGroupBox = New System.Windows.Forms.GroupBox()
        Me.FlagStatusHistoryClear = New System.Windows.Forms.Button()
        Me.FlagStatusHistoryON = New System.Windows.Forms.Button()
        Me.FlagStatusHistoryOFF = New System.Windows.Forms.Button()
        Me.FlagTXFaultGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.FlagFaultTX1_LED = New LED.ColorLED()
        Me.FlagFaultTX2_LED = New LED.ColorLED()
        Me.FlagFaultTX3_LED = New LED.ColorLED()
        Me.FlagFaultTX4_LED = New LED.ColorLED()
        Me.FlagRXLOSGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.FlagLOS_RX1_LED = New LED.ColorLED()
        Me.FlagLOS_RX2_LED = New LED.ColorLED()
        Me.FlagLOS_RX3_LED = New LED.ColorLED()
        Me.FlagLOS_RX4_LED = New LED.ColorLED()
        Me.FlagTXLOSGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.FlagLOS_TX1_LED = New LED.ColorLED()
        Me.FlagLOS_TX2_LED = New LED.ColorLED()
        Me.FlagLOS_TX3_LED = New LED.ColorLED()
        Me.FlagLOS_TX4_LED = New LED.ColorLED()
        Me.InterruptMasks = New System.Windows.Forms.TabPage()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.MaskSetRadioButtonIndicator = New System.Windows.Forms.RadioButton()
        Me.MaskClearRadioButtonIndicator = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmWarnGroupBox = New System.Windows.Forms.GroupBox()
        Me.MaskWarnGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.MaskWarnLoTemp = New System.Windows.Forms.RadioButton()
        Me.MaskWarnHiTemp = New System.Windows.Forms.RadioButton()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.MaskWarnLoVCC = New System.Windows.Forms.RadioButton()
        Me.MaskWarnHiVCC = New System.Windows.Forms.RadioButton()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.MaskWarnBiasLoTX4 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnBiasHiTX4 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnBiasLoTX3 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnBiasHiTX3 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnBiasLoTX2 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnBiasHiTX2 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnBiasLoTX1 = New System.Windows.Forms.RadioButton()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.MaskWarnBiasHiTX1 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnPowerLoRX4 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnPowerHiRX4 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnPowerLoRX3 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnPowerHiRX3 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnPowerLoRX2 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnPowerHiRX2 = New System.Windows.Forms.RadioButton()
        Me.MaskWarnPowerLoRX1 = New System.Windows.Forms.RadioButton()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.MaskWarnPowerHiRX1 = New System.Windows.Forms.RadioButton()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.MaskWarnSetAll = New System.Windows.Forms.Button()
        Me.MaskWarnClearAll = New System.Windows.Forms.Button()
        Me.MaskAlarmGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.MaskAlarmLoTemp = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmHiTemp = New System.Windows.Forms.RadioButton()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.MaskAlarmLoVCC = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmHiVCC = New System.Windows.Forms.RadioButton()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.MaskAlarmBiasLoTX4 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmBiasHiTX4 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmBiasLoTX3 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmBiasHiTX3 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmBiasLoTX2 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmBiasHiTX2 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmBiasLoTX1 = New System.Windows.Forms.RadioButton()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.MaskAlarmBiasHiTX1 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmPowerLoRX4 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmPowerHiRX4 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmPowerLoRX3 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmPowerHiRX3 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmPowerLoRX2 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmPowerHiRX2 = New System.Windows.Forms.RadioButton()
        Me.MaskAlarmPowerLoRX1 = New System.Windows.Forms.RadioButton()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.MaskAlarmPowerHiRX1 = New System.Windows.Forms.RadioButton()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.MaskAlarmSetAll = New System.Windows.Forms.Button()
        Me.MaskAlarmClearAll = New System.Windows.Forms.Button()
        Me.MaskStatusGroupBox = New System.Windows.Forms.GroupBox()
        Me.MaskStatusSetAll = New System.Windows.Forms.Button()
        Me.MaskStatusClearAll = New System.Windows.Forms.Button()
        Me.MaskTXFaultGroupBox = New System.Windows.Forms.GroupBox()
        Me.MaskFaultTX4 = New System.Windows.Forms.RadioButton()
        Me.MaskFaultTX3 = New System.Windows.Forms.RadioButton()
        Me.MaskFaultTX2 = New System.Windows.Forms.RadioButton()
        Me.MaskFaultTX1 = New System.Windows.Forms.RadioButton()
        Me.MaskRXLOSGroupBox = New System.Windows.Forms.GroupBox()
        Me.MaskLOS_RX4 = New System.Windows.Forms.RadioButton()
        Me.MaskLOS_RX3 = New System.Windows.Forms.RadioButton()
        Me.MaskLOS_RX2 = New System.Windows.Forms.RadioButton()
        Me.MaskLOS_RX1 = New System.Windows.Forms.RadioButton()
        Me.MaskTXLOSGroupBox = New System.Windows.Forms.GroupBox()
        Me.MaskLOS_TX1 = New System.Windows.Forms.RadioButton()
        Me.MaskLOS_TX4 = New System.Windows.Forms.RadioButton()
        Me.MaskLOS_TX3 = New System.Windows.Forms.RadioButton()
        Me.MaskLOS_TX2 = New System.Windows.Forms.RadioButton()
        Me.ControlPage = New System.Windows.Forms.TabPage()
        Me.SquelchDisableGroupBox = New System.Windows.Forms.GroupBox()
        Me.TXDisableSquelchGroupBox = New System.Windows.Forms.GroupBox()
        Me.TX1DisableSquelch = New System.Windows.Forms.RadioButton()
        Me.TX4DisableSquelch = New System.Windows.Forms.RadioButton()
        Me.TX3DisableSquelch = New System.Windows.Forms.RadioButton()
        Me.TX2DisableSquelch = New System.Windows.Forms.RadioButton()
        Me.RXDisableSquelchGroupBox = New System.Windows.Forms.GroupBox()
        Me.RX1DisableSquelch = New System.Windows.Forms.RadioButton()
        Me.RX4DisableSquelch = New System.Windows.Forms.RadioButton()
        Me.RX3DisableSquelch = New System.Windows.Forms.RadioButton()
        Me.RX2DisableSquelch = New System.Windows.Forms.RadioButton()
        Me.OutputDisableGroupBox = New System.Windows.Forms.GroupBox()
        Me.TXDisableOutGroupBox = New System.Windows.Forms.GroupBox()
        Me.TX1DisableOut = New System.Windows.Forms.RadioButton()
        Me.TX4DisableOut = New System.Windows.Forms.RadioButton()
        Me.TX3DisableOut = New System.Windows.Forms.RadioButton()
        Me.TX2DisableOut = New System.Windows.Forms.RadioButton()
        Me.RXDisableOutGroupBox = New System.Windows.Forms.GroupBox()
        Me.RX1DisableOut = New System.Windows.Forms.RadioButton()
        Me.RX4DisableOut = New System.Windows.Forms.RadioButton()
        Me.RX3DisableOut = New System.Windows.Forms.RadioButton()
        Me.RX2DisableOut = New System.Windows.Forms.RadioButton()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.ControlPowerGroupBox = New System.Windows.Forms.GroupBox()
        Me.EstimatedPower = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.PowerFull = New System.Windows.Forms.RadioButton()
        Me.PowerLimited = New System.Windows.Forms.RadioButton()
        Me.RateSelGroupBox = New System.Windows.Forms.GroupBox()
        Me.RateByAppGroupBox = New System.Windows.Forms.GroupBox()
        Me.RateSelectByAppRX4 = New System.Windows.Forms.ComboBox()
        Me.RateSelectByAppRX3 = New System.Windows.Forms.ComboBox()
        Me.RateSelectByAppRX2 = New System.Windows.Forms.ComboBox()
        Me.RateSelectByAppRX1 = New System.Windows.Forms.ComboBox()
        Me.RateSelectByAppTX4 = New System.Windows.Forms.ComboBox()
        Me.RateSelectByAppTX3 = New System.Windows.Forms.ComboBox()
        Me.RateSelectByAppTX2 = New System.Windows.Forms.ComboBox()
        Me.RateSelectByAppTX1 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.RateByRangeGroupBox = New System.Windows.Forms.GroupBox()
        Me.RateSelectRangeTX4 = New System.Windows.Forms.ComboBox()
        Me.RateSelectRangeTX3 = New System.Windows.Forms.ComboBox()
        Me.RateSelectRangeTX2 = New System.Windows.Forms.ComboBox()
        Me.RateSelectRangeTX1 = New System.Windows.Forms.ComboBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.RateSelectRangeRX4 = New System.Windows.Forms.ComboBox()
        Me.RateSelectRangeRX3 = New System.Windows.Forms.ComboBox()
        Me.RateSelectRangeRX2 = New System.Windows.Forms.ComboBox()
        Me.RateSelectRangeRX1 = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Identification = New System.Windows.Forms.TabPage()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.ID_PageUpdate = New System.Windows.Forms.Button()
        Me.GeneralCharGroupBox = New System.Windows.Forms.GroupBox()
        Me.GenCharPowerClass = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.GenCharMaxTemp = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.GenCharWLToler = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.CableLengthGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.GenCharCableLengthCU = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.GenCharCableLengthOM1 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.GenCharCableLengthOM2 = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.GenCharCableLengthOM3 = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.GenCharCableLengthSM = New System.Windows.Forms.TextBox()
        Me.GenCharWLCenter = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.GenCharDeviceTech = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.GenCharExtRate = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.GenCharBitRate = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.GenCharEncoding = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.GenCharConnector = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.GenCharCLEIcode = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GenCharModuleID = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.ChkSumExtGroupBox = New System.Windows.Forms.GroupBox()
        Me.ChkSumExtCalc = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.ChkSumExtStored = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.VendorGroupBox = New System.Windows.Forms.GroupBox()
        Me.VendorMisc = New System.Windows.Forms.TextBox()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.VendorLotCode = New System.Windows.Forms.TextBox()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.VendorDate = New System.Windows.Forms.TextBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.VendorSerNum = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.VendorRev = New System.Windows.Forms.TextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.VendorName = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.VendorPartNum = New System.Windows.Forms.TextBox()
        Me.VendorOUI = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.ChkSumBaseGroupBox = New System.Windows.Forms.GroupBox()
        Me.ChkSumBaseCalc = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.ChkSumBaseStored = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.StandardsGroupBox = New System.Windows.Forms.GroupBox()
        Me.StandSONET = New System.Windows.Forms.TextBox()
        Me.StandInfiniBandGroupBox = New System.Windows.Forms.GroupBox()
        Me.StandIBSpeed = New System.Windows.Forms.TextBox()
        Me.StandIBTech = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.StandEthernetGroupBox = New System.Windows.Forms.GroupBox()
        Me.Stand1GEnet = New System.Windows.Forms.TextBox()
        Me.Stand10GEnet = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.StandFibreChanGroupBox = New System.Windows.Forms.GroupBox()
        Me.StandFCSpeed = New System.Windows.Forms.TextBox()
        Me.StandFCMedium = New System.Windows.Forms.TextBox()
        Me.StandFCTech = New System.Windows.Forms.TextBox()
        Me.StandFCLength = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.ReadWriteByte = New System.Windows.Forms.TabPage()
        Me.PasswordGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Password_123 = New System.Windows.Forms.TextBox()
        Me.Password_124 = New System.Windows.Forms.TextBox()
        Me.Password_125 = New System.Windows.Forms.TextBox()
        Me.Password_126 = New System.Windows.Forms.TextBox()
        Me.PasswordEnter = New System.Windows.Forms.Button()
        Me.MemoryGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MemSelectUpper03 = New System.Windows.Forms.RadioButton()
        Me.MemSelectUpper00 = New System.Windows.Forms.RadioButton()
        Me.MemSelectUpper02 = New System.Windows.Forms.RadioButton()
        Me.MemSelectUpper01 = New System.Windows.Forms.RadioButton()
        Me.MultiByteGroupBox = New System.Windows.Forms.GroupBox()
        Me.MultiByteDisplay = New System.Windows.Forms.ListBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.MultiByteCount = New System.Windows.Forms.TextBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.MultiByteStartAddr = New System.Windows.Forms.TextBox()
        Me.MultiByteRead = New System.Windows.Forms.Button()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.SingleByteGroupBox = New System.Windows.Forms.GroupBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.SingleByteAddress = New System.Windows.Forms.TextBox()
        Me.SingleByteWrite = New System.Windows.Forms.Button()
        Me.SingleByteRead = New System.Windows.Forms.Button()
        Me.SingleByteBinary = New System.Windows.Forms.TextBox()
        Me.SingleByteHex = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.SingleByteASCII = New System.Windows.Forms.TextBox()
        Me.OptionsAvailable = New System.Windows.Forms.TabPage()
        Me.OptionsGroupBox = New System.Windows.Forms.GroupBox()
        Me.OptUpperMem02NO_LED = New LED.ColorLED()
        Me.OptUpperMem01NO_LED = New LED.ColorLED()
        Me.OptRateByAppNO_LED = New LED.ColorLED()
        Me.OptRateSelNO_LED = New LED.ColorLED()
        Me.OptTxLOS_NO_LED = New LED.ColorLED()
        Me.OptTxSquelchPaveNO_LED = New LED.ColorLED()
        Me.OptTxSquelchOMA_NO_LED = New LED.ColorLED()
        Me.OptTxFaultNO_LED = New LED.ColorLED()
        Me.OptTxOutDisableNO_LED = New LED.ColorLED()
        Me.OptTxSquelchDisableNO_LED = New LED.ColorLED()
        Me.OptTxSquelchNO_LED = New LED.ColorLED()
        Me.OptRxOutDisableNO_LED = New LED.ColorLED()
        Me.OptRxSquelchNO_LED = New LED.ColorLED()
        Me.OptUpperMem02YES_LED = New LED.ColorLED()
        Me.OptUpperMem01YES_LED = New LED.ColorLED()
        Me.OptRateByAppYES_LED = New LED.ColorLED()
        Me.OptRateSelYES_LED = New LED.ColorLED()
        Me.OptTxLOS_YES_LED = New LED.ColorLED()
        Me.OptTxSquelchPaveYES_LED = New LED.ColorLED()
        Me.OptTxSquelchOMA_YES_LED = New LED.ColorLED()
        Me.OptTxFaultYES_LED = New LED.ColorLED()
        Me.OptTxOutDisableYES_LED = New LED.ColorLED()
        Me.OptTxSquelchDisableYES_LED = New LED.ColorLED()
        Me.OptTxSquelchYES_LED = New LED.ColorLED()
        Me.OptRxOutDisableYES_LED = New LED.ColorLED()
        Me.OptRxSquelchYES_LED = New LED.ColorLED()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.HFRD31_Settings = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ThresholdWrite = New System.Windows.Forms.Button()
        Me.ThresholdRead = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.HiLowMeterVCC = New LimitMeter.HiLowMeter()
        Me.Label187 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.HiLowMeterTemp = New LimitMeter.HiLowMeter()
        Me.Label186 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.TempCalBox = New System.Windows.Forms.GroupBox()
        Me.SetMinPower = New System.Windows.Forms.RadioButton()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.TempCalWrite = New System.Windows.Forms.Button()
        Me.TempCalRead = New System.Windows.Forms.Button()
        Me.TempGainUpDn = New System.Windows.Forms.NumericUpDown()
        Me.TempOffsetUpDn = New System.Windows.Forms.NumericUpDown()
        Me.VccCalBox = New System.Windows.Forms.GroupBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.VccCalWrite = New System.Windows.Forms.Button()
        Me.VccCalRead = New System.Windows.Forms.Button()
        Me.VccGainUpDn = New System.Windows.Forms.NumericUpDown()
        Me.VccOffsetUpDn = New System.Windows.Forms.NumericUpDown()
        Me.HFRD31_PowerOnSettings = New System.Windows.Forms.GroupBox()
        Me.RX_PEbox = New System.Windows.Forms.GroupBox()
        Me.RX_PE_3dB = New System.Windows.Forms.RadioButton()
        Me.RX_PE_6dB = New System.Windows.Forms.RadioButton()
        Me.TX_PEbox = New System.Windows.Forms.GroupBox()
        Me.TX_PE_3dB = New System.Windows.Forms.RadioButton()
        Me.TX_PE_6dB = New System.Windows.Forms.RadioButton()
        Me.TX_PE_9dB = New System.Windows.Forms.RadioButton()
        Me.TX_PE_12dB = New System.Windows.Forms.RadioButton()
        Me.PowerON_Default = New System.Windows.Forms.GroupBox()
        Me.PowerON_Recall = New System.Windows.Forms.Button()
        Me.PowerON_Save = New System.Windows.Forms.Button()
        Me.RX_OutputENbox = New System.Windows.Forms.GroupBox()
        Me.RX_Out_OFF = New System.Windows.Forms.RadioButton()
        Me.RX_Out_ON = New System.Windows.Forms.RadioButton()
        Me.TX_OutputENbox = New System.Windows.Forms.GroupBox()
        Me.TX_Out_OFF = New System.Windows.Forms.RadioButton()
        Me.TX_Out_ON = New System.Windows.Forms.RadioButton()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.CommStatus = New System.Windows.Forms.ListBox()
        Me.UpdateT = New System.Windows.Forms.Timer(Me.components)
        Me.CommStatusGroup = New System.Windows.Forms.GroupBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.CommStatusWarning_LED = New LED.ColorLED()
        Me.CommStatusOK_LED = New LED.ColorLED()
        Me.ModPresent_NO_LED = New LED.ColorLED()
        Me.ModPresent_YES_LED = New LED.ColorLED()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.InitComm = New System.Windows.Forms.Button()
        Me.HostSupplyBox = New System.Windows.Forms.GroupBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.VTX = New System.Windows.Forms.TextBox()
        Me.ITX = New System.Windows.Forms.TextBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.VRX = New System.Windows.Forms.TextBox()
        Me.IRX = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.Monitor.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.FlagAlarmMonGroupBox.SuspendLayout()
        Me.FlagMeasureGroupBox.SuspendLayout()
        Me.FlagWarnGroupBox.SuspendLayout()
        Me.HistoryWarnGroupBox.SuspendLayout()
        Me.FlagAlarmGroupBox.SuspendLayout()
        Me.HistoryAlarmGroupBox.SuspendLayout()
        Me.FlagStatusGroupBox.SuspendLayout()
        Me.HistoryStatusGroupBox.SuspendLayout()
        Me.FlagTXFaultGroupBox.SuspendLayout()
        Me.FlagRXLOSGroupBox.SuspendLayout()
        Me.FlagTXLOSGroupBox.SuspendLayout()
        Me.InterruptMasks.SuspendLayout()
        Me.MaskAlarmWarnGroupBox.SuspendLayout()
        Me.MaskWarnGroupBox.SuspendLayout()
        Me.MaskAlarmGroupBox.SuspendLayout()
        Me.MaskStatusGroupBox.SuspendLayout()
        Me.MaskTXFaultGroupBox.SuspendLayout()
        Me.MaskRXLOSGroupBox.SuspendLayout()
        Me.MaskTXLOSGroupBox.SuspendLayout()
        Me.ControlPage.SuspendLayout()
        Me.SquelchDisableGroupBox.SuspendLayout()
        Me.TXDisableSquelchGroupBox.SuspendLayout()
        Me.RXDisableSquelchGroupBox.SuspendLayout()
        Me.OutputDisableGroupBox.SuspendLayout()
        Me.TXDisableOutGroupBox.SuspendLayout()
        Me.RXDisableOutGroupBox.SuspendLayout()
        Me.ControlPowerGroupBox.SuspendLayout()
        Me.RateSelGroupBox.SuspendLayout()
        Me.RateByAppGroupBox.SuspendLayout()
        Me.RateByRangeGroupBox.SuspendLayout()
        Me.Identification.SuspendLayout()
        Me.GeneralCharGroupBox.SuspendLayout()
        Me.CableLengthGroupBox.SuspendLayout()
        Me.ChkSumExtGroupBox.SuspendLayout()
        Me.VendorGroupBox.SuspendLayout()
        Me.ChkSumBaseGroupBox.SuspendLayout()
        Me.StandardsGroupBox.SuspendLayout()
        Me.StandInfiniBandGroupBox.SuspendLayout()
        Me.StandEthernetGroupBox.SuspendLayout()
        Me.StandFibreChanGroupBox.SuspendLayout()
        Me.ReadWriteByte.SuspendLayout()
        Me.PasswordGroupBox.SuspendLayout()
        Me.MemoryGroupBox1.SuspendLayout()
        Me.MultiByteGroupBox.SuspendLayout()
        Me.SingleByteGroupBox.SuspendLayout()
        Me.OptionsAvailable.SuspendLayout()
        Me.OptionsGroupBox.SuspendLayout()
        Me.HFRD31_Settings.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TempCalBox.SuspendLayout()
        CType(Me.TempGainUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempOffsetUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VccCalBox.SuspendLayout()
        CType(Me.VccGainUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VccOffsetUpDn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HFRD31_PowerOnSettings.SuspendLayout()
        Me.RX_PEbox.SuspendLayout()
        Me.TX_PEbox.SuspendLayout()
        Me.PowerON_Default.SuspendLayout()
        Me.RX_OutputENbox.SuspendLayout()
        Me.TX_OutputENbox.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.CommStatusGroup.SuspendLayout()
        Me.HostSupplyBox.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Monitor)
        Me.TabControl1.Controls.Add(Me.InterruptMasks)
        Me.TabControl1.Controls.Add(Me.ControlPage)
        Me.TabControl1.Controls.Add(Me.Identification)
        Me.TabControl1.Controls.Add(Me.ReadWriteByte)
        Me.TabControl1.Controls.Add(Me.OptionsAvailable)
        Me.TabControl1.Controls.Add(Me.HFRD31_Settings)
        Me.TabControl1.Enabled = False
        Me.TabControl1.Location = New System.Drawing.Point(10, 151)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(654, 601)
        Me.TabControl1.TabIndex = 0
        '
        'Monitor
        '
        Me.Monitor.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Monitor.Controls.Add(Me.Label30)
        Me.Monitor.Controls.Add(Me.GroupBox1)
        Me.Monitor.Controls.Add(Me.Label167)
        Me.Monitor.Controls.Add(Me.Label166)
        Me.Monitor.Controls.Add(Me.ColorLED2)
        Me.Monitor.Controls.Add(Me.ColorLED1)
        Me.Monitor.Controls.Add(Me.Label29)
        Me.Monitor.Controls.Add(Me.FlagAlarmMonGroupBox)
        Me.Monitor.Controls.Add(Me.FlagStatusGroupBox)
        Me.Monitor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monitor.Location = New System.Drawing.Point(4, 22)
        Me.Monitor.Name = "Monitor"
        Me.Monitor.Padding = New System.Windows.Forms.Padding(3)
        Me.Monitor.Size = New System.Drawing.Size(646, 575)
        Me.Monitor.TabIndex = 0
        Me.Monitor.Text = "Monitor"
        Me.Monitor.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(438, 142)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(203, 52)
        Me.Label30.TabIndex = 55
        Me.Label30.Text = "Items that are displayed as dim in intensity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are not available or do not" & _
            " apply to the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "specific module. See ""Options Available""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pag" & _
            "e for vendor supplied features."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.FlagSW_IntBit)
        Me.GroupBox1.Controls.Add(Me.FlagHW_Int_Line)
        Me.GroupBox1.Controls.Add(Me.FlagPolling)
        Me.GroupBox1.Location = New System.Drawing.Point(249, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(154, 85)
        Me.GroupBox1.TabIndex = 92
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Flag Update Method"
        '
        'FlagSW_IntBit
        '
        Me.FlagSW_IntBit.AutoSize = True
        Me.FlagSW_IntBit.Location = New System.Drawing.Point(15, 61)
        Me.FlagSW_IntBit.Name = "FlagSW_IntBit"
        Me.FlagSW_IntBit.Size = New System.Drawing.Size(124, 17)
        Me.FlagSW_IntBit.TabIndex = 2
        Me.FlagSW_IntBit.Text = "Software Interrupt Bit"
        Me.FlagSW_IntBit.UseVisualStyleBackColor = True
        '
        'FlagHW_Int_Line
        '
        Me.FlagHW_Int_Line.AutoSize = True
        Me.FlagHW_Int_Line.Location = New System.Drawing.Point(15, 42)
        Me.FlagHW_Int_Line.Name = "FlagHW_Int_Line"
        Me.FlagHW_Int_Line.Size = New System.Drawing.Size(136, 17)
        Me.FlagHW_Int_Line.TabIndex = 1
        Me.FlagHW_Int_Line.Text = "Hardware Interrupt Line"
        Me.FlagHW_Int_Line.UseVisualStyleBackColor = True
        '
        'FlagPolling
        '
        Me.FlagPolling.AutoSize = True
        Me.FlagPolling.Checked = True
        Me.FlagPolling.Location = New System.Drawing.Point(15, 23)
        Me.FlagPolling.Name = "FlagPolling"
        Me.FlagPolling.Size = New System.Drawing.Size(105, 17)
        Me.FlagPolling.TabIndex = 0
        Me.FlagPolling.TabStop = True
        Me.FlagPolling.Text = "Polling (2Hz rate)"
        Me.FlagPolling.UseVisualStyleBackColor = True
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(459, 41)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(129, 13)
        Me.Label167.TabIndex = 91
        Me.Label167.Text = "Indicates Flag is asserted."
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Location = New System.Drawing.Point(459, 20)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(147, 13)
        Me.Label166.TabIndex = 89
        Me.Label166.Text = "Indicates Flag is not asserted."
        '
        'ColorLED2
        '
        Me.ColorLED2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ColorLED2.color = 2
        Me.ColorLED2.lit = True
        Me.ColorLED2.Location = New System.Drawing.Point(440, 40)
        Me.ColorLED2.Name = "ColorLED2"
        Me.ColorLED2.Size = New System.Drawing.Size(15, 15)
        Me.ColorLED2.TabIndex = 90
        '
        'ColorLED1
        '
        Me.ColorLED1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ColorLED1.color = 2
        Me.ColorLED1.lit = False
        Me.ColorLED1.Location = New System.Drawing.Point(440, 19)
        Me.ColorLED1.Name = "ColorLED1"
        Me.ColorLED1.Size = New System.Drawing.Size(15, 15)
        Me.ColorLED1.TabIndex = 89
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(436, 67)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(205, 65)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = resources.GetString("Label29.Text")
        '
        'FlagAlarmMonGroupBox
        '
        Me.FlagAlarmMonGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmMonGroupBox.Controls.Add(Me.FlagMeasureGroupBox)
        Me.FlagAlarmMonGroupBox.Controls.Add(Me.FlagWarnGroupBox)
        Me.FlagAlarmMonGroupBox.Controls.Add(Me.FlagAlarmGroupBox)
        Me.FlagAlarmMonGroupBox.Location = New System.Drawing.Point(17, 199)
        Me.FlagAlarmMonGroupBox.Name = "FlagAlarmMonGroupBox"
        Me.FlagAlarmMonGroupBox.Size = New System.Drawing.Size(509, 370)
        Me.FlagAlarmMonGroupBox.TabIndex = 11
        Me.FlagAlarmMonGroupBox.TabStop = False
        Me.FlagAlarmMonGroupBox.Text = "Interrupt Flags: Channel Monitor"
        '
        'FlagMeasureGroupBox
        '
        Me.FlagMeasureGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorTemp)
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorVCC)
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorBiasTX4)
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorBiasTX3)
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorBiasTX2)
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorBiasTX1)
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorPowerRX4)
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorPowerRX3)
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorPowerRX2)
        Me.FlagMeasureGroupBox.Controls.Add(Me.MonitorPowerRX1)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label31)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label32)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label33)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label34)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label35)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label36)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label_RX4Power)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label_RX3Power)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label_RX2Power)
        Me.FlagMeasureGroupBox.Controls.Add(Me.Label_RX1Power)
        Me.FlagMeasureGroupBox.Location = New System.Drawing.Point(354, 17)
        Me.FlagMeasureGroupBox.Name = "FlagMeasureGroupBox"
        Me.FlagMeasureGroupBox.Size = New System.Drawing.Size(149, 348)
        Me.FlagMeasureGroupBox.TabIndex = 48
        Me.FlagMeasureGroupBox.TabStop = False
        Me.FlagMeasureGroupBox.Text = "Measurements"
        '
        'MonitorTemp
        '
        Me.MonitorTemp.Location = New System.Drawing.Point(68, 273)
        Me.MonitorTemp.Name = "MonitorTemp"
        Me.MonitorTemp.Size = New System.Drawing.Size(71, 20)
        Me.MonitorTemp.TabIndex = 52
        Me.MonitorTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MonitorVCC
        '
        Me.MonitorVCC.Location = New System.Drawing.Point(68, 241)
        Me.MonitorVCC.Name = "MonitorVCC"
        Me.MonitorVCC.Size = New System.Drawing.Size(71, 20)
        Me.MonitorVCC.TabIndex = 51
        Me.MonitorVCC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MonitorBiasTX4
        '
        Me.MonitorBiasTX4.Location = New System.Drawing.Point(68, 209)
        Me.MonitorBiasTX4.Name = "MonitorBiasTX4"
        Me.MonitorBiasTX4.Size = New System.Drawing.Size(71, 20)
        Me.MonitorBiasTX4.TabIndex = 50
        Me.MonitorBiasTX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MonitorBiasTX3
        '
        Me.MonitorBiasTX3.Location = New System.Drawing.Point(68, 187)
        Me.MonitorBiasTX3.Name = "MonitorBiasTX3"
        Me.MonitorBiasTX3.Size = New System.Drawing.Size(71, 20)
        Me.MonitorBiasTX3.TabIndex = 49
        Me.MonitorBiasTX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MonitorBiasTX2
        '
        Me.MonitorBiasTX2.Location = New System.Drawing.Point(68, 165)
        Me.MonitorBiasTX2.Name = "MonitorBiasTX2"
        Me.MonitorBiasTX2.Size = New System.Drawing.Size(71, 20)
        Me.MonitorBiasTX2.TabIndex = 48
        Me.MonitorBiasTX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MonitorBiasTX1
        '
        Me.MonitorBiasTX1.Location = New System.Drawing.Point(68, 143)
        Me.MonitorBiasTX1.Name = "MonitorBiasTX1"
        Me.MonitorBiasTX1.Size = New System.Drawing.Size(71, 20)
        Me.MonitorBiasTX1.TabIndex = 47
        Me.MonitorBiasTX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MonitorPowerRX4
        '
        Me.MonitorPowerRX4.Location = New System.Drawing.Point(68, 111)
        Me.MonitorPowerRX4.Name = "MonitorPowerRX4"
        Me.MonitorPowerRX4.Size = New System.Drawing.Size(71, 20)
        Me.MonitorPowerRX4.TabIndex = 46
        Me.MonitorPowerRX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MonitorPowerRX3
        '
        Me.MonitorPowerRX3.Location = New System.Drawing.Point(68, 89)
        Me.MonitorPowerRX3.Name = "MonitorPowerRX3"
        Me.MonitorPowerRX3.Size = New System.Drawing.Size(71, 20)
        Me.MonitorPowerRX3.TabIndex = 45
        Me.MonitorPowerRX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MonitorPowerRX2
        '
        Me.MonitorPowerRX2.Location = New System.Drawing.Point(68, 67)
        Me.MonitorPowerRX2.Name = "MonitorPowerRX2"
        Me.MonitorPowerRX2.Size = New System.Drawing.Size(71, 20)
        Me.MonitorPowerRX2.TabIndex = 44
        Me.MonitorPowerRX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'MonitorPowerRX1
        '
        Me.MonitorPowerRX1.Location = New System.Drawing.Point(68, 45)
        Me.MonitorPowerRX1.Name = "MonitorPowerRX1"
        Me.MonitorPowerRX1.Size = New System.Drawing.Size(71, 20)
        Me.MonitorPowerRX1.TabIndex = 43
        Me.MonitorPowerRX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 276)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(58, 13)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "Mod Temp"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(6, 244)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(52, 13)
        Me.Label32.TabIndex = 39
        Me.Label32.Text = "Mod VCC"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 212)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(50, 13)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "TX4 Bias"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 190)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 13)
        Me.Label34.TabIndex = 30
        Me.Label34.Text = "TX3 Bias"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(6, 168)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 13)
        Me.Label35.TabIndex = 29
        Me.Label35.Text = "TX2 Bias"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 146)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(50, 13)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "TX1 Bias"
        '
        'Label_RX4Power
        '
        Me.Label_RX4Power.AutoSize = True
        Me.Label_RX4Power.Location = New System.Drawing.Point(6, 114)
        Me.Label_RX4Power.Name = "Label_RX4Power"
        Me.Label_RX4Power.Size = New System.Drawing.Size(61, 13)
        Me.Label_RX4Power.TabIndex = 17
        Me.Label_RX4Power.Text = "RX4 Power"
        '
        'Label_RX3Power
        '
        Me.Label_RX3Power.AutoSize = True
        Me.Label_RX3Power.Location = New System.Drawing.Point(6, 92)
        Me.Label_RX3Power.Name = "Label_RX3Power"
        Me.Label_RX3Power.Size = New System.Drawing.Size(61, 13)
        Me.Label_RX3Power.TabIndex = 16
        Me.Label_RX3Power.Text = "RX3 Power"
        '
        'Label_RX2Power
        '
        Me.Label_RX2Power.AutoSize = True
        Me.Label_RX2Power.Location = New System.Drawing.Point(6, 70)
        Me.Label_RX2Power.Name = "Label_RX2Power"
        Me.Label_RX2Power.Size = New System.Drawing.Size(61, 13)
        Me.Label_RX2Power.TabIndex = 15
        Me.Label_RX2Power.Text = "RX2 Power"
        '
        'Label_RX1Power
        '
        Me.Label_RX1Power.AutoSize = True
        Me.Label_RX1Power.Location = New System.Drawing.Point(6, 48)
        Me.Label_RX1Power.Name = "Label_RX1Power"
        Me.Label_RX1Power.Size = New System.Drawing.Size(61, 13)
        Me.Label_RX1Power.TabIndex = 14
        Me.Label_RX1Power.Text = "RX1 Power"
        '
        'FlagWarnGroupBox
        '
        Me.FlagWarnGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnPowerLoRX1_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnPowerHiRX1_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnPowerLoRX2_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnPowerHiRX2_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnPowerLoRX3_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnPowerHiRX3_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnPowerLoRX4_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnPowerHiRX4_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnBiasLoTX1_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnBiasHiTX1_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnBiasLoTX2_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnBiasHiTX2_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnBiasLoTX3_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnBiasHiTX3_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnBiasLoTX4_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnBiasHiTX4_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnLoTemp_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnHiTemp_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnLoVCC_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.FlagWarnHiVCC_LED)
        Me.FlagWarnGroupBox.Controls.Add(Me.HistoryWarnGroupBox)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label15)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label16)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label17)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label18)

        InitializeMonitorFlags()
        InitializeAlarmWarnMasks()
        InitializeStatusMasksAndControls()
        InitializeIdentification()
        InitializeReadWriteByteAndOptions()
        InitializeHFRD31Settings()
        InitializeCommunicationAndHostSupply()

    End Sub

End Class
