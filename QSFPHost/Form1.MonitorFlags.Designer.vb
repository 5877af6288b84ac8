Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMonitorFlags()

        '
        'FlagWarnGroupBox
        '
        Me.FlagWarnGroupBox.Controls.Add(Me.Label19)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label20)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label21)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label22)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label23)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label24)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label25)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label26)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label27)
        Me.FlagWarnGroupBox.Controls.Add(Me.Label28)
        Me.FlagWarnGroupBox.Location = New System.Drawing.Point(180, 17)
        Me.FlagWarnGroupBox.Name = "FlagWarnGroupBox"
        Me.FlagWarnGroupBox.Size = New System.Drawing.Size(168, 348)
        Me.FlagWarnGroupBox.TabIndex = 47
        Me.FlagWarnGroupBox.TabStop = False
        Me.FlagWarnGroupBox.Text = "Warnings"
        '
        'FlagWarnPowerLoRX1_LED
        '
        Me.FlagWarnPowerLoRX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnPowerLoRX1_LED.color = 2
        Me.FlagWarnPowerLoRX1_LED.lit = True
        Me.FlagWarnPowerLoRX1_LED.Location = New System.Drawing.Point(126, 47)
        Me.FlagWarnPowerLoRX1_LED.Name = "FlagWarnPowerLoRX1_LED"
        Me.FlagWarnPowerLoRX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnPowerLoRX1_LED.TabIndex = 76
        '
        'FlagWarnPowerHiRX1_LED
        '
        Me.FlagWarnPowerHiRX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnPowerHiRX1_LED.color = 2
        Me.FlagWarnPowerHiRX1_LED.lit = True
        Me.FlagWarnPowerHiRX1_LED.Location = New System.Drawing.Point(92, 47)
        Me.FlagWarnPowerHiRX1_LED.Name = "FlagWarnPowerHiRX1_LED"
        Me.FlagWarnPowerHiRX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnPowerHiRX1_LED.TabIndex = 75
        '
        'FlagWarnPowerLoRX2_LED
        '
        Me.FlagWarnPowerLoRX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnPowerLoRX2_LED.color = 2
        Me.FlagWarnPowerLoRX2_LED.lit = True
        Me.FlagWarnPowerLoRX2_LED.Location = New System.Drawing.Point(126, 69)
        Me.FlagWarnPowerLoRX2_LED.Name = "FlagWarnPowerLoRX2_LED"
        Me.FlagWarnPowerLoRX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnPowerLoRX2_LED.TabIndex = 74
        '
        'FlagWarnPowerHiRX2_LED
        '
        Me.FlagWarnPowerHiRX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnPowerHiRX2_LED.color = 2
        Me.FlagWarnPowerHiRX2_LED.lit = True
        Me.FlagWarnPowerHiRX2_LED.Location = New System.Drawing.Point(92, 69)
        Me.FlagWarnPowerHiRX2_LED.Name = "FlagWarnPowerHiRX2_LED"
        Me.FlagWarnPowerHiRX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnPowerHiRX2_LED.TabIndex = 73
        '
        'FlagWarnPowerLoRX3_LED
        '
        Me.FlagWarnPowerLoRX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnPowerLoRX3_LED.color = 2
        Me.FlagWarnPowerLoRX3_LED.lit = True
        Me.FlagWarnPowerLoRX3_LED.Location = New System.Drawing.Point(126, 91)
        Me.FlagWarnPowerLoRX3_LED.Name = "FlagWarnPowerLoRX3_LED"
        Me.FlagWarnPowerLoRX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnPowerLoRX3_LED.TabIndex = 72
        '
        'FlagWarnPowerHiRX3_LED
        '
        Me.FlagWarnPowerHiRX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnPowerHiRX3_LED.color = 2
        Me.FlagWarnPowerHiRX3_LED.lit = True
        Me.FlagWarnPowerHiRX3_LED.Location = New System.Drawing.Point(92, 91)
        Me.FlagWarnPowerHiRX3_LED.Name = "FlagWarnPowerHiRX3_LED"
        Me.FlagWarnPowerHiRX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnPowerHiRX3_LED.TabIndex = 71
        '
        'FlagWarnPowerLoRX4_LED
        '
        Me.FlagWarnPowerLoRX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnPowerLoRX4_LED.color = 2
        Me.FlagWarnPowerLoRX4_LED.lit = True
        Me.FlagWarnPowerLoRX4_LED.Location = New System.Drawing.Point(126, 113)
        Me.FlagWarnPowerLoRX4_LED.Name = "FlagWarnPowerLoRX4_LED"
        Me.FlagWarnPowerLoRX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnPowerLoRX4_LED.TabIndex = 70
        '
        'FlagWarnPowerHiRX4_LED
        '
        Me.FlagWarnPowerHiRX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnPowerHiRX4_LED.color = 2
        Me.FlagWarnPowerHiRX4_LED.lit = True
        Me.FlagWarnPowerHiRX4_LED.Location = New System.Drawing.Point(92, 113)
        Me.FlagWarnPowerHiRX4_LED.Name = "FlagWarnPowerHiRX4_LED"
        Me.FlagWarnPowerHiRX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnPowerHiRX4_LED.TabIndex = 69
        '
        'FlagWarnBiasLoTX1_LED
        '
        Me.FlagWarnBiasLoTX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnBiasLoTX1_LED.color = 2
        Me.FlagWarnBiasLoTX1_LED.lit = True
        Me.FlagWarnBiasLoTX1_LED.Location = New System.Drawing.Point(126, 145)
        Me.FlagWarnBiasLoTX1_LED.Name = "FlagWarnBiasLoTX1_LED"
        Me.FlagWarnBiasLoTX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnBiasLoTX1_LED.TabIndex = 68
        '
        'FlagWarnBiasHiTX1_LED
        '
        Me.FlagWarnBiasHiTX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnBiasHiTX1_LED.color = 2
        Me.FlagWarnBiasHiTX1_LED.lit = True
        Me.FlagWarnBiasHiTX1_LED.Location = New System.Drawing.Point(92, 145)
        Me.FlagWarnBiasHiTX1_LED.Name = "FlagWarnBiasHiTX1_LED"
        Me.FlagWarnBiasHiTX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnBiasHiTX1_LED.TabIndex = 67
        '
        'FlagWarnBiasLoTX2_LED
        '
        Me.FlagWarnBiasLoTX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnBiasLoTX2_LED.color = 2
        Me.FlagWarnBiasLoTX2_LED.lit = True
        Me.FlagWarnBiasLoTX2_LED.Location = New System.Drawing.Point(126, 167)
        Me.FlagWarnBiasLoTX2_LED.Name = "FlagWarnBiasLoTX2_LED"
        Me.FlagWarnBiasLoTX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnBiasLoTX2_LED.TabIndex = 66
        '
        'FlagWarnBiasHiTX2_LED
        '
        Me.FlagWarnBiasHiTX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnBiasHiTX2_LED.color = 2
        Me.FlagWarnBiasHiTX2_LED.lit = True
        Me.FlagWarnBiasHiTX2_LED.Location = New System.Drawing.Point(92, 167)
        Me.FlagWarnBiasHiTX2_LED.Name = "FlagWarnBiasHiTX2_LED"
        Me.FlagWarnBiasHiTX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnBiasHiTX2_LED.TabIndex = 65
        '
        'FlagWarnBiasLoTX3_LED
        '
        Me.FlagWarnBiasLoTX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnBiasLoTX3_LED.color = 2
        Me.FlagWarnBiasLoTX3_LED.lit = True
        Me.FlagWarnBiasLoTX3_LED.Location = New System.Drawing.Point(126, 189)
        Me.FlagWarnBiasLoTX3_LED.Name = "FlagWarnBiasLoTX3_LED"
        Me.FlagWarnBiasLoTX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnBiasLoTX3_LED.TabIndex = 64
        '
        'FlagWarnBiasHiTX3_LED
        '
        Me.FlagWarnBiasHiTX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnBiasHiTX3_LED.color = 2
        Me.FlagWarnBiasHiTX3_LED.lit = True
        Me.FlagWarnBiasHiTX3_LED.Location = New System.Drawing.Point(92, 189)
        Me.FlagWarnBiasHiTX3_LED.Name = "FlagWarnBiasHiTX3_LED"
        Me.FlagWarnBiasHiTX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnBiasHiTX3_LED.TabIndex = 63
        '
        'FlagWarnBiasLoTX4_LED
        '
        Me.FlagWarnBiasLoTX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnBiasLoTX4_LED.color = 2
        Me.FlagWarnBiasLoTX4_LED.lit = True
        Me.FlagWarnBiasLoTX4_LED.Location = New System.Drawing.Point(126, 211)
        Me.FlagWarnBiasLoTX4_LED.Name = "FlagWarnBiasLoTX4_LED"
        Me.FlagWarnBiasLoTX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnBiasLoTX4_LED.TabIndex = 62
        '
        'FlagWarnBiasHiTX4_LED
        '
        Me.FlagWarnBiasHiTX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnBiasHiTX4_LED.color = 2
        Me.FlagWarnBiasHiTX4_LED.lit = True
        Me.FlagWarnBiasHiTX4_LED.Location = New System.Drawing.Point(92, 211)
        Me.FlagWarnBiasHiTX4_LED.Name = "FlagWarnBiasHiTX4_LED"
        Me.FlagWarnBiasHiTX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnBiasHiTX4_LED.TabIndex = 61
        '
        'FlagWarnLoTemp_LED
        '
        Me.FlagWarnLoTemp_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnLoTemp_LED.color = 2
        Me.FlagWarnLoTemp_LED.lit = True
        Me.FlagWarnLoTemp_LED.Location = New System.Drawing.Point(126, 275)
        Me.FlagWarnLoTemp_LED.Name = "FlagWarnLoTemp_LED"
        Me.FlagWarnLoTemp_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnLoTemp_LED.TabIndex = 58
        '
        'FlagWarnHiTemp_LED
        '
        Me.FlagWarnHiTemp_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnHiTemp_LED.color = 2
        Me.FlagWarnHiTemp_LED.lit = True
        Me.FlagWarnHiTemp_LED.Location = New System.Drawing.Point(92, 275)
        Me.FlagWarnHiTemp_LED.Name = "FlagWarnHiTemp_LED"
        Me.FlagWarnHiTemp_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnHiTemp_LED.TabIndex = 60
        '
        'FlagWarnLoVCC_LED
        '
        Me.FlagWarnLoVCC_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnLoVCC_LED.color = 2
        Me.FlagWarnLoVCC_LED.lit = True
        Me.FlagWarnLoVCC_LED.Location = New System.Drawing.Point(126, 243)
        Me.FlagWarnLoVCC_LED.Name = "FlagWarnLoVCC_LED"
        Me.FlagWarnLoVCC_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnLoVCC_LED.TabIndex = 56
        '
        'FlagWarnHiVCC_LED
        '
        Me.FlagWarnHiVCC_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagWarnHiVCC_LED.color = 2
        Me.FlagWarnHiVCC_LED.lit = True
        Me.FlagWarnHiVCC_LED.Location = New System.Drawing.Point(92, 243)
        Me.FlagWarnHiVCC_LED.Name = "FlagWarnHiVCC_LED"
        Me.FlagWarnHiVCC_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagWarnHiVCC_LED.TabIndex = 55
        '
        'HistoryWarnGroupBox
        '
        Me.HistoryWarnGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HistoryWarnGroupBox.Controls.Add(Me.FlagWarnHistoryClear)
        Me.HistoryWarnGroupBox.Controls.Add(Me.FlagWarnHistoryOFF)
        Me.HistoryWarnGroupBox.Controls.Add(Me.FlagWarnHistoryON)
        Me.HistoryWarnGroupBox.Location = New System.Drawing.Point(6, 296)
        Me.HistoryWarnGroupBox.Name = "HistoryWarnGroupBox"
        Me.HistoryWarnGroupBox.Size = New System.Drawing.Size(156, 46)
        Me.HistoryWarnGroupBox.TabIndex = 47
        Me.HistoryWarnGroupBox.TabStop = False
        Me.HistoryWarnGroupBox.Text = "History"
        '
        'FlagWarnHistoryClear
        '
        Me.FlagWarnHistoryClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagWarnHistoryClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FlagWarnHistoryClear.Location = New System.Drawing.Point(103, 17)
        Me.FlagWarnHistoryClear.Name = "FlagWarnHistoryClear"
        Me.FlagWarnHistoryClear.Size = New System.Drawing.Size(45, 25)
        Me.FlagWarnHistoryClear.TabIndex = 48
        Me.FlagWarnHistoryClear.Text = "Clear"
        Me.FlagWarnHistoryClear.UseVisualStyleBackColor = True
        '
        'FlagWarnHistoryOFF
        '
        Me.FlagWarnHistoryOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FlagWarnHistoryOFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FlagWarnHistoryOFF.Location = New System.Drawing.Point(7, 17)
        Me.FlagWarnHistoryOFF.Name = "FlagWarnHistoryOFF"
        Me.FlagWarnHistoryOFF.Size = New System.Drawing.Size(45, 25)
        Me.FlagWarnHistoryOFF.TabIndex = 47
        Me.FlagWarnHistoryOFF.Text = "OFF"
        Me.FlagWarnHistoryOFF.UseVisualStyleBackColor = True
        '
        'FlagWarnHistoryON
        '
        Me.FlagWarnHistoryON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagWarnHistoryON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FlagWarnHistoryON.Location = New System.Drawing.Point(55, 17)
        Me.FlagWarnHistoryON.Name = "FlagWarnHistoryON"
        Me.FlagWarnHistoryON.Size = New System.Drawing.Size(45, 25)
        Me.FlagWarnHistoryON.TabIndex = 47
        Me.FlagWarnHistoryON.Text = "ON"
        Me.FlagWarnHistoryON.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(129, 34)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(9, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "|"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(95, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(9, 13)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "|"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(25, 276)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 13)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "Mod Temp"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(25, 244)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 13)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Mod VCC"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(25, 212)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "TX4 Bias"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(25, 190)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "TX3 Bias"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(25, 168)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 13)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "TX2 Bias"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(25, 146)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 13)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "TX1 Bias"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(25, 114)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(61, 13)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "RX4 Power"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(25, 92)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(61, 13)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "RX3 Power"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(25, 70)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(61, 13)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "RX2 Power"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(25, 48)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "RX1 Power"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(121, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(27, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Low"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(84, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 13)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "High"
        '
        'FlagAlarmGroupBox
        '
        Me.FlagAlarmGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmPowerLoRX1_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmPowerHiRX1_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmPowerLoRX2_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmPowerHiRX2_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmPowerLoRX3_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmPowerHiRX3_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmPowerLoRX4_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmPowerHiRX4_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmBiasLoTX1_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmBiasHiTX1_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmBiasLoTX2_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmBiasHiTX2_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmBiasLoTX3_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmBiasHiTX3_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmBiasLoTX4_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmBiasHiTX4_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmLoVCC_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmHiVCC_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.HistoryAlarmGroupBox)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmLoTemp_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.FlagAlarmHiTemp_LED)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label14)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label13)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label12)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label11)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label7)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label8)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label9)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label10)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label6)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label5)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label4)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label3)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label2)
        Me.FlagAlarmGroupBox.Controls.Add(Me.Label1)
        Me.FlagAlarmGroupBox.Location = New System.Drawing.Point(6, 17)
        Me.FlagAlarmGroupBox.Name = "FlagAlarmGroupBox"
        Me.FlagAlarmGroupBox.Size = New System.Drawing.Size(168, 348)
        Me.FlagAlarmGroupBox.TabIndex = 6
        Me.FlagAlarmGroupBox.TabStop = False
        Me.FlagAlarmGroupBox.Text = "Alarms"
        '
        'FlagAlarmPowerLoRX1_LED
        '
        Me.FlagAlarmPowerLoRX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmPowerLoRX1_LED.color = 2
        Me.FlagAlarmPowerLoRX1_LED.lit = True
        Me.FlagAlarmPowerLoRX1_LED.Location = New System.Drawing.Point(126, 47)
        Me.FlagAlarmPowerLoRX1_LED.Name = "FlagAlarmPowerLoRX1_LED"
        Me.FlagAlarmPowerLoRX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmPowerLoRX1_LED.TabIndex = 75
        '
        'FlagAlarmPowerHiRX1_LED
        '
        Me.FlagAlarmPowerHiRX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmPowerHiRX1_LED.color = 2
        Me.FlagAlarmPowerHiRX1_LED.lit = True
        Me.FlagAlarmPowerHiRX1_LED.Location = New System.Drawing.Point(92, 47)
        Me.FlagAlarmPowerHiRX1_LED.Name = "FlagAlarmPowerHiRX1_LED"
        Me.FlagAlarmPowerHiRX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmPowerHiRX1_LED.TabIndex = 74
        '
        'FlagAlarmPowerLoRX2_LED
        '
        Me.FlagAlarmPowerLoRX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmPowerLoRX2_LED.color = 2
        Me.FlagAlarmPowerLoRX2_LED.lit = True
        Me.FlagAlarmPowerLoRX2_LED.Location = New System.Drawing.Point(126, 69)
        Me.FlagAlarmPowerLoRX2_LED.Name = "FlagAlarmPowerLoRX2_LED"
        Me.FlagAlarmPowerLoRX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmPowerLoRX2_LED.TabIndex = 73
        '
        'FlagAlarmPowerHiRX2_LED
        '
        Me.FlagAlarmPowerHiRX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmPowerHiRX2_LED.color = 2
        Me.FlagAlarmPowerHiRX2_LED.lit = True
        Me.FlagAlarmPowerHiRX2_LED.Location = New System.Drawing.Point(92, 69)
        Me.FlagAlarmPowerHiRX2_LED.Name = "FlagAlarmPowerHiRX2_LED"
        Me.FlagAlarmPowerHiRX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmPowerHiRX2_LED.TabIndex = 72
        '
        'FlagAlarmPowerLoRX3_LED
        '
        Me.FlagAlarmPowerLoRX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmPowerLoRX3_LED.color = 2
        Me.FlagAlarmPowerLoRX3_LED.lit = True
        Me.FlagAlarmPowerLoRX3_LED.Location = New System.Drawing.Point(126, 91)
        Me.FlagAlarmPowerLoRX3_LED.Name = "FlagAlarmPowerLoRX3_LED"
        Me.FlagAlarmPowerLoRX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmPowerLoRX3_LED.TabIndex = 71
        '
        'FlagAlarmPowerHiRX3_LED
        '
        Me.FlagAlarmPowerHiRX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmPowerHiRX3_LED.color = 2
        Me.FlagAlarmPowerHiRX3_LED.lit = True
        Me.FlagAlarmPowerHiRX3_LED.Location = New System.Drawing.Point(92, 91)
        Me.FlagAlarmPowerHiRX3_LED.Name = "FlagAlarmPowerHiRX3_LED"
        Me.FlagAlarmPowerHiRX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmPowerHiRX3_LED.TabIndex = 70
        '
        'FlagAlarmPowerLoRX4_LED
        '
        Me.FlagAlarmPowerLoRX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmPowerLoRX4_LED.color = 2
        Me.FlagAlarmPowerLoRX4_LED.lit = True
        Me.FlagAlarmPowerLoRX4_LED.Location = New System.Drawing.Point(126, 113)
        Me.FlagAlarmPowerLoRX4_LED.Name = "FlagAlarmPowerLoRX4_LED"
        Me.FlagAlarmPowerLoRX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmPowerLoRX4_LED.TabIndex = 69
        '
        'FlagAlarmPowerHiRX4_LED
        '
        Me.FlagAlarmPowerHiRX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmPowerHiRX4_LED.color = 2
        Me.FlagAlarmPowerHiRX4_LED.lit = True
        Me.FlagAlarmPowerHiRX4_LED.Location = New System.Drawing.Point(92, 113)
        Me.FlagAlarmPowerHiRX4_LED.Name = "FlagAlarmPowerHiRX4_LED"
        Me.FlagAlarmPowerHiRX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmPowerHiRX4_LED.TabIndex = 68
        '
        'FlagAlarmBiasLoTX1_LED
        '
        Me.FlagAlarmBiasLoTX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmBiasLoTX1_LED.color = 2
        Me.FlagAlarmBiasLoTX1_LED.lit = True
        Me.FlagAlarmBiasLoTX1_LED.Location = New System.Drawing.Point(126, 145)
        Me.FlagAlarmBiasLoTX1_LED.Name = "FlagAlarmBiasLoTX1_LED"
        Me.FlagAlarmBiasLoTX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmBiasLoTX1_LED.TabIndex = 67
        '
        'FlagAlarmBiasHiTX1_LED
        '
        Me.FlagAlarmBiasHiTX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmBiasHiTX1_LED.color = 2
        Me.FlagAlarmBiasHiTX1_LED.lit = True
        Me.FlagAlarmBiasHiTX1_LED.Location = New System.Drawing.Point(92, 145)
        Me.FlagAlarmBiasHiTX1_LED.Name = "FlagAlarmBiasHiTX1_LED"
        Me.FlagAlarmBiasHiTX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmBiasHiTX1_LED.TabIndex = 66
        '
        'FlagAlarmBiasLoTX2_LED
        '
        Me.FlagAlarmBiasLoTX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmBiasLoTX2_LED.color = 2
        Me.FlagAlarmBiasLoTX2_LED.lit = True
        Me.FlagAlarmBiasLoTX2_LED.Location = New System.Drawing.Point(126, 167)
        Me.FlagAlarmBiasLoTX2_LED.Name = "FlagAlarmBiasLoTX2_LED"
        Me.FlagAlarmBiasLoTX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmBiasLoTX2_LED.TabIndex = 65
        '
        'FlagAlarmBiasHiTX2_LED
        '
        Me.FlagAlarmBiasHiTX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmBiasHiTX2_LED.color = 2
        Me.FlagAlarmBiasHiTX2_LED.lit = True
        Me.FlagAlarmBiasHiTX2_LED.Location = New System.Drawing.Point(92, 167)
        Me.FlagAlarmBiasHiTX2_LED.Name = "FlagAlarmBiasHiTX2_LED"
        Me.FlagAlarmBiasHiTX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmBiasHiTX2_LED.TabIndex = 64
        '
        'FlagAlarmBiasLoTX3_LED
        '
        Me.FlagAlarmBiasLoTX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmBiasLoTX3_LED.color = 2
        Me.FlagAlarmBiasLoTX3_LED.lit = True
        Me.FlagAlarmBiasLoTX3_LED.Location = New System.Drawing.Point(126, 189)
        Me.FlagAlarmBiasLoTX3_LED.Name = "FlagAlarmBiasLoTX3_LED"
        Me.FlagAlarmBiasLoTX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmBiasLoTX3_LED.TabIndex = 63
        '
        'FlagAlarmBiasHiTX3_LED
        '
        Me.FlagAlarmBiasHiTX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmBiasHiTX3_LED.color = 2
        Me.FlagAlarmBiasHiTX3_LED.lit = True
        Me.FlagAlarmBiasHiTX3_LED.Location = New System.Drawing.Point(92, 189)
        Me.FlagAlarmBiasHiTX3_LED.Name = "FlagAlarmBiasHiTX3_LED"
        Me.FlagAlarmBiasHiTX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmBiasHiTX3_LED.TabIndex = 62
        '
        'FlagAlarmBiasLoTX4_LED
        '
        Me.FlagAlarmBiasLoTX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmBiasLoTX4_LED.color = 2
        Me.FlagAlarmBiasLoTX4_LED.lit = True
        Me.FlagAlarmBiasLoTX4_LED.Location = New System.Drawing.Point(126, 211)
        Me.FlagAlarmBiasLoTX4_LED.Name = "FlagAlarmBiasLoTX4_LED"
        Me.FlagAlarmBiasLoTX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmBiasLoTX4_LED.TabIndex = 61
        '
        'FlagAlarmBiasHiTX4_LED
        '
        Me.FlagAlarmBiasHiTX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmBiasHiTX4_LED.color = 2
        Me.FlagAlarmBiasHiTX4_LED.lit = True
        Me.FlagAlarmBiasHiTX4_LED.Location = New System.Drawing.Point(92, 211)
        Me.FlagAlarmBiasHiTX4_LED.Name = "FlagAlarmBiasHiTX4_LED"
        Me.FlagAlarmBiasHiTX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmBiasHiTX4_LED.TabIndex = 60
        '
        'FlagAlarmLoVCC_LED
        '
        Me.FlagAlarmLoVCC_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmLoVCC_LED.color = 2
        Me.FlagAlarmLoVCC_LED.lit = True
        Me.FlagAlarmLoVCC_LED.Location = New System.Drawing.Point(126, 243)
        Me.FlagAlarmLoVCC_LED.Name = "FlagAlarmLoVCC_LED"
        Me.FlagAlarmLoVCC_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmLoVCC_LED.TabIndex = 54
        '
        'FlagAlarmHiVCC_LED
        '
        Me.FlagAlarmHiVCC_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmHiVCC_LED.color = 2
        Me.FlagAlarmHiVCC_LED.lit = True
        Me.FlagAlarmHiVCC_LED.Location = New System.Drawing.Point(92, 243)
        Me.FlagAlarmHiVCC_LED.Name = "FlagAlarmHiVCC_LED"
        Me.FlagAlarmHiVCC_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmHiVCC_LED.TabIndex = 53
        '
        'HistoryAlarmGroupBox
        '
        Me.HistoryAlarmGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HistoryAlarmGroupBox.Controls.Add(Me.FlagAlarmHistoryClear)
        Me.HistoryAlarmGroupBox.Controls.Add(Me.FlagAlarmHistoryON)
        Me.HistoryAlarmGroupBox.Controls.Add(Me.FlagAlarmHistoryOFF)
        Me.HistoryAlarmGroupBox.Location = New System.Drawing.Point(6, 296)
        Me.HistoryAlarmGroupBox.Name = "HistoryAlarmGroupBox"
        Me.HistoryAlarmGroupBox.Size = New System.Drawing.Size(156, 46)
        Me.HistoryAlarmGroupBox.TabIndex = 52
        Me.HistoryAlarmGroupBox.TabStop = False
        Me.HistoryAlarmGroupBox.Text = "History"
        '
        'FlagAlarmHistoryClear
        '
        Me.FlagAlarmHistoryClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagAlarmHistoryClear.Location = New System.Drawing.Point(104, 17)
        Me.FlagAlarmHistoryClear.Name = "FlagAlarmHistoryClear"
        Me.FlagAlarmHistoryClear.Size = New System.Drawing.Size(45, 25)
        Me.FlagAlarmHistoryClear.TabIndex = 51
        Me.FlagAlarmHistoryClear.Text = "Clear"
        Me.FlagAlarmHistoryClear.UseVisualStyleBackColor = True
        '
        'FlagAlarmHistoryON
        '
        Me.FlagAlarmHistoryON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagAlarmHistoryON.Location = New System.Drawing.Point(56, 17)
        Me.FlagAlarmHistoryON.Name = "FlagAlarmHistoryON"
        Me.FlagAlarmHistoryON.Size = New System.Drawing.Size(45, 25)
        Me.FlagAlarmHistoryON.TabIndex = 50
        Me.FlagAlarmHistoryON.Text = "ON"
        Me.FlagAlarmHistoryON.UseVisualStyleBackColor = True
        '
        'FlagAlarmHistoryOFF
        '
        Me.FlagAlarmHistoryOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FlagAlarmHistoryOFF.Location = New System.Drawing.Point(8, 17)
        Me.FlagAlarmHistoryOFF.Name = "FlagAlarmHistoryOFF"
        Me.FlagAlarmHistoryOFF.Size = New System.Drawing.Size(45, 25)
        Me.FlagAlarmHistoryOFF.TabIndex = 49
        Me.FlagAlarmHistoryOFF.Text = "OFF"
        Me.FlagAlarmHistoryOFF.UseVisualStyleBackColor = True
        '
        'FlagAlarmLoTemp_LED
        '
        Me.FlagAlarmLoTemp_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmLoTemp_LED.color = 2
        Me.FlagAlarmLoTemp_LED.lit = True
        Me.FlagAlarmLoTemp_LED.Location = New System.Drawing.Point(126, 275)
        Me.FlagAlarmLoTemp_LED.Name = "FlagAlarmLoTemp_LED"
        Me.FlagAlarmLoTemp_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmLoTemp_LED.TabIndex = 59
        '
        'FlagAlarmHiTemp_LED
        '
        Me.FlagAlarmHiTemp_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagAlarmHiTemp_LED.color = 2
        Me.FlagAlarmHiTemp_LED.lit = True
        Me.FlagAlarmHiTemp_LED.Location = New System.Drawing.Point(92, 275)
        Me.FlagAlarmHiTemp_LED.Name = "FlagAlarmHiTemp_LED"
        Me.FlagAlarmHiTemp_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagAlarmHiTemp_LED.TabIndex = 57
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(129, 34)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(9, 13)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "|"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(95, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(9, 13)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "|"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(25, 276)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(58, 13)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Mod Temp"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 244)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "Mod VCC"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 212)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "TX4 Bias"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "TX3 Bias"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(25, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "TX2 Bias"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(25, 146)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "TX1 Bias"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "RX4 Power"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "RX3 Power"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(25, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "RX2 Power"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(25, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "RX1 Power"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(122, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Low"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(85, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "High"
        '
        'FlagStatusGroupBox
        '
        Me.FlagStatusGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagStatusGroupBox.Controls.Add(Me.HistoryStatusGroupBox)
        Me.FlagStatusGroupBox.Controls.Add(Me.FlagTXFaultGroupBox)
        Me.FlagStatusGroupBox.Controls.Add(Me.FlagRXLOSGroupBox)
        Me.FlagStatusGroupBox.Controls.Add(Me.FlagTXLOSGroupBox)
        Me.FlagStatusGroupBox.Location = New System.Drawing.Point(17, 14)
        Me.FlagStatusGroupBox.Name = "FlagStatusGroupBox"
        Me.FlagStatusGroupBox.Size = New System.Drawing.Size(214, 170)
        Me.FlagStatusGroupBox.TabIndex = 1
        Me.FlagStatusGroupBox.TabStop = False
        Me.FlagStatusGroupBox.Text = "Interrupt Flags: Channel Status"
        '
        'HistoryStatusGroupBox
        '
        Me.HistoryStatusGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HistoryStatusGroupBox.Controls.Add(Me.FlagStatusHistoryClear)
        Me.HistoryStatusGroupBox.Controls.Add(Me.FlagStatusHistoryON)
        Me.HistoryStatusGroupBox.Controls.Add(Me.FlagStatusHistoryOFF)
        Me.HistoryStatusGroupBox.Location = New System.Drawing.Point(6, 120)
        Me.HistoryStatusGroupBox.Name = "HistoryStatusGroupBox"
        Me.HistoryStatusGroupBox.Size = New System.Drawing.Size(202, 46)
        Me.HistoryStatusGroupBox.TabIndex = 52
        Me.HistoryStatusGroupBox.TabStop = False
        Me.HistoryStatusGroupBox.Text = "History"
        '
        'FlagStatusHistoryClear
        '
        Me.FlagStatusHistoryClear.BackColor = System.Drawing.Color.Transparent
        Me.FlagStatusHistoryClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagStatusHistoryClear.Location = New System.Drawing.Point(124, 17)
        Me.FlagStatusHistoryClear.Name = "FlagStatusHistoryClear"
        Me.FlagStatusHistoryClear.Size = New System.Drawing.Size(45, 25)
        Me.FlagStatusHistoryClear.TabIndex = 51
        Me.FlagStatusHistoryClear.Text = "Clear"
        Me.FlagStatusHistoryClear.UseVisualStyleBackColor = False
        '
        'FlagStatusHistoryON
        '
        Me.FlagStatusHistoryON.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlagStatusHistoryON.Location = New System.Drawing.Point(76, 17)
        Me.FlagStatusHistoryON.Name = "FlagStatusHistoryON"
        Me.FlagStatusHistoryON.Size = New System.Drawing.Size(45, 25)
        Me.FlagStatusHistoryON.TabIndex = 50
        Me.FlagStatusHistoryON.Text = "ON"
        Me.FlagStatusHistoryON.UseVisualStyleBackColor = True
        '
        'FlagStatusHistoryOFF
        '
        Me.FlagStatusHistoryOFF.BackColor = System.Drawing.Color.Transparent
        Me.FlagStatusHistoryOFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.FlagStatusHistoryOFF.Location = New System.Drawing.Point(28, 17)
        Me.FlagStatusHistoryOFF.Name = "FlagStatusHistoryOFF"
        Me.FlagStatusHistoryOFF.Size = New System.Drawing.Size(45, 25)
        Me.FlagStatusHistoryOFF.TabIndex = 49
        Me.FlagStatusHistoryOFF.Text = "OFF"
        Me.FlagStatusHistoryOFF.UseVisualStyleBackColor = False
        '
        'FlagTXFaultGroupBox
        '
        Me.FlagTXFaultGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagTXFaultGroupBox.Controls.Add(Me.Label156)
        Me.FlagTXFaultGroupBox.Controls.Add(Me.Label133)
        Me.FlagTXFaultGroupBox.Controls.Add(Me.Label40)
        Me.FlagTXFaultGroupBox.Controls.Add(Me.Label37)
        Me.FlagTXFaultGroupBox.Controls.Add(Me.FlagFaultTX1_LED)
        Me.FlagTXFaultGroupBox.Controls.Add(Me.FlagFaultTX2_LED)
        Me.FlagTXFaultGroupBox.Controls.Add(Me.FlagFaultTX3_LED)
        Me.FlagTXFaultGroupBox.Controls.Add(Me.FlagFaultTX4_LED)
        Me.FlagTXFaultGroupBox.Location = New System.Drawing.Point(6, 19)
        Me.FlagTXFaultGroupBox.Name = "FlagTXFaultGroupBox"
        Me.FlagTXFaultGroupBox.Size = New System.Drawing.Size(62, 95)
        Me.FlagTXFaultGroupBox.TabIndex = 5
        Me.FlagTXFaultGroupBox.TabStop = False
        Me.FlagTXFaultGroupBox.Text = "TX Fault"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(25, 76)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(27, 13)
        Me.Label156.TabIndex = 84
        Me.Label156.Text = "TX4"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(25, 57)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(27, 13)
        Me.Label133.TabIndex = 83
        Me.Label133.Text = "TX3"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(25, 38)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(27, 13)
        Me.Label40.TabIndex = 82
        Me.Label40.Text = "TX2"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(25, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(27, 13)
        Me.Label37.TabIndex = 81
        Me.Label37.Text = "TX1"
        '
        'FlagFaultTX1_LED
        '
        Me.FlagFaultTX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagFaultTX1_LED.color = 2
        Me.FlagFaultTX1_LED.lit = True
        Me.FlagFaultTX1_LED.Location = New System.Drawing.Point(8, 18)
        Me.FlagFaultTX1_LED.Name = "FlagFaultTX1_LED"
        Me.FlagFaultTX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagFaultTX1_LED.TabIndex = 80
        '
        'FlagFaultTX2_LED
        '
        Me.FlagFaultTX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagFaultTX2_LED.color = 2
        Me.FlagFaultTX2_LED.lit = True
        Me.FlagFaultTX2_LED.Location = New System.Drawing.Point(8, 37)
        Me.FlagFaultTX2_LED.Name = "FlagFaultTX2_LED"
        Me.FlagFaultTX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagFaultTX2_LED.TabIndex = 79
        '
        'FlagFaultTX3_LED
        '
        Me.FlagFaultTX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagFaultTX3_LED.color = 2
        Me.FlagFaultTX3_LED.lit = True
        Me.FlagFaultTX3_LED.Location = New System.Drawing.Point(8, 56)
        Me.FlagFaultTX3_LED.Name = "FlagFaultTX3_LED"
        Me.FlagFaultTX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagFaultTX3_LED.TabIndex = 78
        '
        'FlagFaultTX4_LED
        '
        Me.FlagFaultTX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagFaultTX4_LED.color = 2
        Me.FlagFaultTX4_LED.lit = True
        Me.FlagFaultTX4_LED.Location = New System.Drawing.Point(8, 75)
        Me.FlagFaultTX4_LED.Name = "FlagFaultTX4_LED"
        Me.FlagFaultTX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagFaultTX4_LED.TabIndex = 77
        '
        'FlagRXLOSGroupBox
        '
        Me.FlagRXLOSGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagRXLOSGroupBox.Controls.Add(Me.Label165)
        Me.FlagRXLOSGroupBox.Controls.Add(Me.Label163)
        Me.FlagRXLOSGroupBox.Controls.Add(Me.Label162)
        Me.FlagRXLOSGroupBox.Controls.Add(Me.Label39)
        Me.FlagRXLOSGroupBox.Controls.Add(Me.FlagLOS_RX1_LED)
        Me.FlagRXLOSGroupBox.Controls.Add(Me.FlagLOS_RX2_LED)
        Me.FlagRXLOSGroupBox.Controls.Add(Me.FlagLOS_RX3_LED)
        Me.FlagRXLOSGroupBox.Controls.Add(Me.FlagLOS_RX4_LED)
        Me.FlagRXLOSGroupBox.Location = New System.Drawing.Point(146, 19)
        Me.FlagRXLOSGroupBox.Name = "FlagRXLOSGroupBox"
        Me.FlagRXLOSGroupBox.Size = New System.Drawing.Size(62, 95)
        Me.FlagRXLOSGroupBox.TabIndex = 4
        Me.FlagRXLOSGroupBox.TabStop = False
        Me.FlagRXLOSGroupBox.Text = "RX LOS"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(25, 76)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(28, 13)
        Me.Label165.TabIndex = 86
        Me.Label165.Text = "RX4"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Location = New System.Drawing.Point(25, 38)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(28, 13)
        Me.Label163.TabIndex = 86
        Me.Label163.Text = "RX2"
    End Sub

End Class
