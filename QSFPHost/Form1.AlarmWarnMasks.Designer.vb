Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeAlarmWarnMasks()
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(25, 57)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(28, 13)
        Me.Label162.TabIndex = 86
        Me.Label162.Text = "RX3"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(25, 19)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(28, 13)
        Me.Label39.TabIndex = 85
        Me.Label39.Text = "RX1"
        '
        'FlagLOS_RX1_LED
        '
        Me.FlagLOS_RX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagLOS_RX1_LED.color = 2
        Me.FlagLOS_RX1_LED.lit = True
        Me.FlagLOS_RX1_LED.Location = New System.Drawing.Point(8, 18)
        Me.FlagLOS_RX1_LED.Name = "FlagLOS_RX1_LED"
        Me.FlagLOS_RX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagLOS_RX1_LED.TabIndex = 88
        '
        'FlagLOS_RX2_LED
        '
        Me.FlagLOS_RX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagLOS_RX2_LED.color = 2
        Me.FlagLOS_RX2_LED.lit = True
        Me.FlagLOS_RX2_LED.Location = New System.Drawing.Point(8, 37)
        Me.FlagLOS_RX2_LED.Name = "FlagLOS_RX2_LED"
        Me.FlagLOS_RX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagLOS_RX2_LED.TabIndex = 87
        '
        'FlagLOS_RX3_LED
        '
        Me.FlagLOS_RX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagLOS_RX3_LED.color = 2
        Me.FlagLOS_RX3_LED.lit = True
        Me.FlagLOS_RX3_LED.Location = New System.Drawing.Point(8, 56)
        Me.FlagLOS_RX3_LED.Name = "FlagLOS_RX3_LED"
        Me.FlagLOS_RX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagLOS_RX3_LED.TabIndex = 86
        '
        'FlagLOS_RX4_LED
        '
        Me.FlagLOS_RX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagLOS_RX4_LED.color = 2
        Me.FlagLOS_RX4_LED.lit = True
        Me.FlagLOS_RX4_LED.Location = New System.Drawing.Point(8, 75)
        Me.FlagLOS_RX4_LED.Name = "FlagLOS_RX4_LED"
        Me.FlagLOS_RX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagLOS_RX4_LED.TabIndex = 85
        '
        'FlagTXLOSGroupBox
        '
        Me.FlagTXLOSGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagTXLOSGroupBox.Controls.Add(Me.Label164)
        Me.FlagTXLOSGroupBox.Controls.Add(Me.Label161)
        Me.FlagTXLOSGroupBox.Controls.Add(Me.Label160)
        Me.FlagTXLOSGroupBox.Controls.Add(Me.Label38)
        Me.FlagTXLOSGroupBox.Controls.Add(Me.FlagLOS_TX1_LED)
        Me.FlagTXLOSGroupBox.Controls.Add(Me.FlagLOS_TX2_LED)
        Me.FlagTXLOSGroupBox.Controls.Add(Me.FlagLOS_TX3_LED)
        Me.FlagTXLOSGroupBox.Controls.Add(Me.FlagLOS_TX4_LED)
        Me.FlagTXLOSGroupBox.Location = New System.Drawing.Point(76, 19)
        Me.FlagTXLOSGroupBox.Name = "FlagTXLOSGroupBox"
        Me.FlagTXLOSGroupBox.Size = New System.Drawing.Size(62, 95)
        Me.FlagTXLOSGroupBox.TabIndex = 3
        Me.FlagTXLOSGroupBox.TabStop = False
        Me.FlagTXLOSGroupBox.Text = "TX LOS"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(25, 76)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(27, 13)
        Me.Label164.TabIndex = 85
        Me.Label164.Text = "TX4"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Location = New System.Drawing.Point(25, 57)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(27, 13)
        Me.Label161.TabIndex = 85
        Me.Label161.Text = "TX3"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Location = New System.Drawing.Point(25, 38)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(27, 13)
        Me.Label160.TabIndex = 85
        Me.Label160.Text = "TX2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(25, 19)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(27, 13)
        Me.Label38.TabIndex = 82
        Me.Label38.Text = "TX1"
        '
        'FlagLOS_TX1_LED
        '
        Me.FlagLOS_TX1_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagLOS_TX1_LED.color = 2
        Me.FlagLOS_TX1_LED.lit = True
        Me.FlagLOS_TX1_LED.Location = New System.Drawing.Point(8, 18)
        Me.FlagLOS_TX1_LED.Name = "FlagLOS_TX1_LED"
        Me.FlagLOS_TX1_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagLOS_TX1_LED.TabIndex = 84
        '
        'FlagLOS_TX2_LED
        '
        Me.FlagLOS_TX2_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagLOS_TX2_LED.color = 2
        Me.FlagLOS_TX2_LED.lit = True
        Me.FlagLOS_TX2_LED.Location = New System.Drawing.Point(8, 37)
        Me.FlagLOS_TX2_LED.Name = "FlagLOS_TX2_LED"
        Me.FlagLOS_TX2_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagLOS_TX2_LED.TabIndex = 83
        '
        'FlagLOS_TX3_LED
        '
        Me.FlagLOS_TX3_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagLOS_TX3_LED.color = 2
        Me.FlagLOS_TX3_LED.lit = True
        Me.FlagLOS_TX3_LED.Location = New System.Drawing.Point(8, 56)
        Me.FlagLOS_TX3_LED.Name = "FlagLOS_TX3_LED"
        Me.FlagLOS_TX3_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagLOS_TX3_LED.TabIndex = 82
        '
        'FlagLOS_TX4_LED
        '
        Me.FlagLOS_TX4_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlagLOS_TX4_LED.color = 2
        Me.FlagLOS_TX4_LED.lit = True
        Me.FlagLOS_TX4_LED.Location = New System.Drawing.Point(8, 75)
        Me.FlagLOS_TX4_LED.Name = "FlagLOS_TX4_LED"
        Me.FlagLOS_TX4_LED.Size = New System.Drawing.Size(15, 15)
        Me.FlagLOS_TX4_LED.TabIndex = 81
        '
        'InterruptMasks
        '
        Me.InterruptMasks.BackColor = System.Drawing.Color.WhiteSmoke
        Me.InterruptMasks.Controls.Add(Me.Label140)
        Me.InterruptMasks.Controls.Add(Me.MaskSetRadioButtonIndicator)
        Me.InterruptMasks.Controls.Add(Me.MaskClearRadioButtonIndicator)
        Me.InterruptMasks.Controls.Add(Me.MaskAlarmWarnGroupBox)
        Me.InterruptMasks.Controls.Add(Me.MaskStatusGroupBox)
        Me.InterruptMasks.Location = New System.Drawing.Point(4, 22)
        Me.InterruptMasks.Name = "InterruptMasks"
        Me.InterruptMasks.Padding = New System.Windows.Forms.Padding(3)
        Me.InterruptMasks.Size = New System.Drawing.Size(646, 575)
        Me.InterruptMasks.TabIndex = 1
        Me.InterruptMasks.Text = "Interrupt Masks"
        Me.InterruptMasks.UseVisualStyleBackColor = True
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(409, 88)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(203, 52)
        Me.Label140.TabIndex = 16
        Me.Label140.Text = "Items that are displayed as dim in intensity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are not availa" & _
            "ble or do not apply to the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "specific module. See ""Options Availab" & _
            "le""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "page for vendor supplied features."
        '
        'MaskSetRadioButtonIndicator
        '
        Me.MaskSetRadioButtonIndicator.AutoSize = True
        Me.MaskSetRadioButtonIndicator.Checked = True
        Me.MaskSetRadioButtonIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskSetRadioButtonIndicator.Location = New System.Drawing.Point(395, 55)
        Me.MaskSetRadioButtonIndicator.Name = "MaskSetRadioButtonIndicator"
        Me.MaskSetRadioButtonIndicator.Size = New System.Drawing.Size(241, 17)
        Me.MaskSetRadioButtonIndicator.TabIndex = 15
        Me.MaskSetRadioButtonIndicator.TabStop = True
        Me.MaskSetRadioButtonIndicator.Text = "Indicates Mask is set.  Interrupt will not assert."
        Me.MaskSetRadioButtonIndicator.UseVisualStyleBackColor = True
        '
        'MaskClearRadioButtonIndicator
        '
        Me.MaskClearRadioButtonIndicator.AutoSize = True
        Me.MaskClearRadioButtonIndicator.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskClearRadioButtonIndicator.Location = New System.Drawing.Point(395, 32)
        Me.MaskClearRadioButtonIndicator.Name = "MaskClearRadioButtonIndicator"
        Me.MaskClearRadioButtonIndicator.Size = New System.Drawing.Size(237, 17)
        Me.MaskClearRadioButtonIndicator.TabIndex = 14
        Me.MaskClearRadioButtonIndicator.Text = "Indicates Mask is clear.  Interrupt may assert."
        Me.MaskClearRadioButtonIndicator.UseVisualStyleBackColor = True
        '
        'MaskAlarmWarnGroupBox
        '
        Me.MaskAlarmWarnGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskAlarmWarnGroupBox.Controls.Add(Me.MaskWarnGroupBox)
        Me.MaskAlarmWarnGroupBox.Controls.Add(Me.MaskAlarmGroupBox)
        Me.MaskAlarmWarnGroupBox.Location = New System.Drawing.Point(17, 199)
        Me.MaskAlarmWarnGroupBox.Name = "MaskAlarmWarnGroupBox"
        Me.MaskAlarmWarnGroupBox.Size = New System.Drawing.Size(354, 357)
        Me.MaskAlarmWarnGroupBox.TabIndex = 13
        Me.MaskAlarmWarnGroupBox.TabStop = False
        Me.MaskAlarmWarnGroupBox.Text = "Interrupt Masks: Channel Monitor"
        '
        'MaskWarnGroupBox
        '
        Me.MaskWarnGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskWarnGroupBox.Controls.Add(Me.Label49)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label50)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnLoTemp)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnHiTemp)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label51)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnLoVCC)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnHiVCC)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label52)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnBiasLoTX4)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnBiasHiTX4)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnBiasLoTX3)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnBiasHiTX3)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnBiasLoTX2)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnBiasHiTX2)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnBiasLoTX1)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label53)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label54)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label55)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label56)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnBiasHiTX1)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnPowerLoRX4)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnPowerHiRX4)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnPowerLoRX3)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnPowerHiRX3)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnPowerLoRX2)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnPowerHiRX2)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnPowerLoRX1)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label57)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label58)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label59)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label60)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnPowerHiRX1)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label61)
        Me.MaskWarnGroupBox.Controls.Add(Me.Label62)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnSetAll)
        Me.MaskWarnGroupBox.Controls.Add(Me.MaskWarnClearAll)
        Me.MaskWarnGroupBox.Location = New System.Drawing.Point(180, 17)
        Me.MaskWarnGroupBox.Name = "MaskWarnGroupBox"
        Me.MaskWarnGroupBox.Size = New System.Drawing.Size(168, 335)
        Me.MaskWarnGroupBox.TabIndex = 47
        Me.MaskWarnGroupBox.TabStop = False
        Me.MaskWarnGroupBox.Text = "Warnings"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(129, 34)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(9, 13)
        Me.Label49.TabIndex = 46
        Me.Label49.Text = "|"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(95, 34)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(9, 13)
        Me.Label50.TabIndex = 45
        Me.Label50.Text = "|"
        '
        'MaskWarnLoTemp
        '
        Me.MaskWarnLoTemp.AutoCheck = False
        Me.MaskWarnLoTemp.AutoSize = True
        Me.MaskWarnLoTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnLoTemp.Location = New System.Drawing.Point(127, 276)
        Me.MaskWarnLoTemp.Name = "MaskWarnLoTemp"
        Me.MaskWarnLoTemp.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnLoTemp.TabIndex = 44
        Me.MaskWarnLoTemp.TabStop = True
        Me.MaskWarnLoTemp.UseVisualStyleBackColor = True
        '
        'MaskWarnHiTemp
        '
        Me.MaskWarnHiTemp.AutoCheck = False
        Me.MaskWarnHiTemp.AutoSize = True
        Me.MaskWarnHiTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnHiTemp.Location = New System.Drawing.Point(93, 276)
        Me.MaskWarnHiTemp.Name = "MaskWarnHiTemp"
        Me.MaskWarnHiTemp.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnHiTemp.TabIndex = 43
        Me.MaskWarnHiTemp.TabStop = True
        Me.MaskWarnHiTemp.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(25, 276)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(58, 13)
        Me.Label51.TabIndex = 42
        Me.Label51.Text = "Mod Temp"
        '
        'MaskWarnLoVCC
        '
        Me.MaskWarnLoVCC.AutoCheck = False
        Me.MaskWarnLoVCC.AutoSize = True
        Me.MaskWarnLoVCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnLoVCC.Location = New System.Drawing.Point(127, 244)
        Me.MaskWarnLoVCC.Name = "MaskWarnLoVCC"
        Me.MaskWarnLoVCC.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnLoVCC.TabIndex = 41
        Me.MaskWarnLoVCC.TabStop = True
        Me.MaskWarnLoVCC.UseVisualStyleBackColor = True
        '
        'MaskWarnHiVCC
        '
        Me.MaskWarnHiVCC.AutoCheck = False
        Me.MaskWarnHiVCC.AutoSize = True
        Me.MaskWarnHiVCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnHiVCC.Location = New System.Drawing.Point(93, 244)
        Me.MaskWarnHiVCC.Name = "MaskWarnHiVCC"
        Me.MaskWarnHiVCC.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnHiVCC.TabIndex = 40
        Me.MaskWarnHiVCC.TabStop = True
        Me.MaskWarnHiVCC.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(25, 244)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(52, 13)
        Me.Label52.TabIndex = 39
        Me.Label52.Text = "Mod VCC"
        '
        'MaskWarnBiasLoTX4
        '
        Me.MaskWarnBiasLoTX4.AutoCheck = False
        Me.MaskWarnBiasLoTX4.AutoSize = True
        Me.MaskWarnBiasLoTX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnBiasLoTX4.Location = New System.Drawing.Point(127, 212)
        Me.MaskWarnBiasLoTX4.Name = "MaskWarnBiasLoTX4"
        Me.MaskWarnBiasLoTX4.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnBiasLoTX4.TabIndex = 38
        Me.MaskWarnBiasLoTX4.TabStop = True
        Me.MaskWarnBiasLoTX4.UseVisualStyleBackColor = True
        '
        'MaskWarnBiasHiTX4
        '
        Me.MaskWarnBiasHiTX4.AutoCheck = False
        Me.MaskWarnBiasHiTX4.AutoSize = True
        Me.MaskWarnBiasHiTX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnBiasHiTX4.Location = New System.Drawing.Point(93, 212)
        Me.MaskWarnBiasHiTX4.Name = "MaskWarnBiasHiTX4"
        Me.MaskWarnBiasHiTX4.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnBiasHiTX4.TabIndex = 37
        Me.MaskWarnBiasHiTX4.TabStop = True
        Me.MaskWarnBiasHiTX4.UseVisualStyleBackColor = True
        '
        'MaskWarnBiasLoTX3
        '
        Me.MaskWarnBiasLoTX3.AutoCheck = False
        Me.MaskWarnBiasLoTX3.AutoSize = True
        Me.MaskWarnBiasLoTX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnBiasLoTX3.Location = New System.Drawing.Point(127, 190)
        Me.MaskWarnBiasLoTX3.Name = "MaskWarnBiasLoTX3"
        Me.MaskWarnBiasLoTX3.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnBiasLoTX3.TabIndex = 36
        Me.MaskWarnBiasLoTX3.TabStop = True
        Me.MaskWarnBiasLoTX3.UseVisualStyleBackColor = True
        '
        'MaskWarnBiasHiTX3
        '
        Me.MaskWarnBiasHiTX3.AutoCheck = False
        Me.MaskWarnBiasHiTX3.AutoSize = True
        Me.MaskWarnBiasHiTX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnBiasHiTX3.Location = New System.Drawing.Point(93, 190)
        Me.MaskWarnBiasHiTX3.Name = "MaskWarnBiasHiTX3"
        Me.MaskWarnBiasHiTX3.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnBiasHiTX3.TabIndex = 35
        Me.MaskWarnBiasHiTX3.TabStop = True
        Me.MaskWarnBiasHiTX3.UseVisualStyleBackColor = True
        '
        'MaskWarnBiasLoTX2
        '
        Me.MaskWarnBiasLoTX2.AutoCheck = False
        Me.MaskWarnBiasLoTX2.AutoSize = True
        Me.MaskWarnBiasLoTX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnBiasLoTX2.Location = New System.Drawing.Point(127, 168)
        Me.MaskWarnBiasLoTX2.Name = "MaskWarnBiasLoTX2"
        Me.MaskWarnBiasLoTX2.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnBiasLoTX2.TabIndex = 34
        Me.MaskWarnBiasLoTX2.TabStop = True
        Me.MaskWarnBiasLoTX2.UseVisualStyleBackColor = True
        '
        'MaskWarnBiasHiTX2
        '
        Me.MaskWarnBiasHiTX2.AutoCheck = False
        Me.MaskWarnBiasHiTX2.AutoSize = True
        Me.MaskWarnBiasHiTX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnBiasHiTX2.Location = New System.Drawing.Point(93, 168)
        Me.MaskWarnBiasHiTX2.Name = "MaskWarnBiasHiTX2"
        Me.MaskWarnBiasHiTX2.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnBiasHiTX2.TabIndex = 33
        Me.MaskWarnBiasHiTX2.TabStop = True
        Me.MaskWarnBiasHiTX2.UseVisualStyleBackColor = True
        '
        'MaskWarnBiasLoTX1
        '
        Me.MaskWarnBiasLoTX1.AutoCheck = False
        Me.MaskWarnBiasLoTX1.AutoSize = True
        Me.MaskWarnBiasLoTX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnBiasLoTX1.Location = New System.Drawing.Point(127, 146)
        Me.MaskWarnBiasLoTX1.Name = "MaskWarnBiasLoTX1"
        Me.MaskWarnBiasLoTX1.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnBiasLoTX1.TabIndex = 32
        Me.MaskWarnBiasLoTX1.TabStop = True
        Me.MaskWarnBiasLoTX1.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(25, 212)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(50, 13)
        Me.Label53.TabIndex = 31
        Me.Label53.Text = "TX4 Bias"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(25, 190)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(50, 13)
        Me.Label54.TabIndex = 30
        Me.Label54.Text = "TX3 Bias"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(25, 168)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(50, 13)
        Me.Label55.TabIndex = 29
        Me.Label55.Text = "TX2 Bias"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(25, 146)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(50, 13)
        Me.Label56.TabIndex = 28
        Me.Label56.Text = "TX1 Bias"
        '
        'MaskWarnBiasHiTX1
        '
        Me.MaskWarnBiasHiTX1.AutoCheck = False
        Me.MaskWarnBiasHiTX1.AutoSize = True
        Me.MaskWarnBiasHiTX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnBiasHiTX1.Location = New System.Drawing.Point(93, 146)
        Me.MaskWarnBiasHiTX1.Name = "MaskWarnBiasHiTX1"
        Me.MaskWarnBiasHiTX1.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnBiasHiTX1.TabIndex = 27
        Me.MaskWarnBiasHiTX1.TabStop = True
        Me.MaskWarnBiasHiTX1.UseVisualStyleBackColor = True
        '
        'MaskWarnPowerLoRX4
        '
        Me.MaskWarnPowerLoRX4.AutoCheck = False
        Me.MaskWarnPowerLoRX4.AutoSize = True
        Me.MaskWarnPowerLoRX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnPowerLoRX4.Location = New System.Drawing.Point(127, 114)
        Me.MaskWarnPowerLoRX4.Name = "MaskWarnPowerLoRX4"
        Me.MaskWarnPowerLoRX4.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnPowerLoRX4.TabIndex = 24
        Me.MaskWarnPowerLoRX4.TabStop = True
        Me.MaskWarnPowerLoRX4.UseVisualStyleBackColor = True
        '
        'MaskWarnPowerHiRX4
        '
        Me.MaskWarnPowerHiRX4.AutoCheck = False
        Me.MaskWarnPowerHiRX4.AutoSize = True
        Me.MaskWarnPowerHiRX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnPowerHiRX4.Location = New System.Drawing.Point(93, 114)
        Me.MaskWarnPowerHiRX4.Name = "MaskWarnPowerHiRX4"
        Me.MaskWarnPowerHiRX4.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnPowerHiRX4.TabIndex = 23
        Me.MaskWarnPowerHiRX4.TabStop = True
        Me.MaskWarnPowerHiRX4.UseVisualStyleBackColor = True
        '
        'MaskWarnPowerLoRX3
        '
        Me.MaskWarnPowerLoRX3.AutoCheck = False
        Me.MaskWarnPowerLoRX3.AutoSize = True
        Me.MaskWarnPowerLoRX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnPowerLoRX3.Location = New System.Drawing.Point(127, 92)
        Me.MaskWarnPowerLoRX3.Name = "MaskWarnPowerLoRX3"
        Me.MaskWarnPowerLoRX3.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnPowerLoRX3.TabIndex = 22
        Me.MaskWarnPowerLoRX3.TabStop = True
        Me.MaskWarnPowerLoRX3.UseVisualStyleBackColor = True
        '
        'MaskWarnPowerHiRX3
        '
        Me.MaskWarnPowerHiRX3.AutoCheck = False
        Me.MaskWarnPowerHiRX3.AutoSize = True
        Me.MaskWarnPowerHiRX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnPowerHiRX3.Location = New System.Drawing.Point(93, 92)
        Me.MaskWarnPowerHiRX3.Name = "MaskWarnPowerHiRX3"
        Me.MaskWarnPowerHiRX3.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnPowerHiRX3.TabIndex = 21
        Me.MaskWarnPowerHiRX3.TabStop = True
        Me.MaskWarnPowerHiRX3.UseVisualStyleBackColor = True
        '
        'MaskWarnPowerLoRX2
        '
        Me.MaskWarnPowerLoRX2.AutoCheck = False
        Me.MaskWarnPowerLoRX2.AutoSize = True
        Me.MaskWarnPowerLoRX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnPowerLoRX2.Location = New System.Drawing.Point(127, 70)
        Me.MaskWarnPowerLoRX2.Name = "MaskWarnPowerLoRX2"
        Me.MaskWarnPowerLoRX2.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnPowerLoRX2.TabIndex = 20
        Me.MaskWarnPowerLoRX2.TabStop = True
        Me.MaskWarnPowerLoRX2.UseVisualStyleBackColor = True
        '
        'MaskWarnPowerHiRX2
        '
        Me.MaskWarnPowerHiRX2.AutoCheck = False
        Me.MaskWarnPowerHiRX2.AutoSize = True
        Me.MaskWarnPowerHiRX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnPowerHiRX2.Location = New System.Drawing.Point(93, 70)
        Me.MaskWarnPowerHiRX2.Name = "MaskWarnPowerHiRX2"
        Me.MaskWarnPowerHiRX2.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnPowerHiRX2.TabIndex = 19
        Me.MaskWarnPowerHiRX2.TabStop = True
        Me.MaskWarnPowerHiRX2.UseVisualStyleBackColor = True
        '
        'MaskWarnPowerLoRX1
        '
        Me.MaskWarnPowerLoRX1.AutoCheck = False
        Me.MaskWarnPowerLoRX1.AutoSize = True
        Me.MaskWarnPowerLoRX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnPowerLoRX1.Location = New System.Drawing.Point(127, 48)
        Me.MaskWarnPowerLoRX1.Name = "MaskWarnPowerLoRX1"
        Me.MaskWarnPowerLoRX1.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnPowerLoRX1.TabIndex = 18
        Me.MaskWarnPowerLoRX1.TabStop = True
        Me.MaskWarnPowerLoRX1.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(25, 114)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(61, 13)
        Me.Label57.TabIndex = 17
        Me.Label57.Text = "RX4 Power"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(25, 92)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(61, 13)
        Me.Label58.TabIndex = 16
        Me.Label58.Text = "RX3 Power"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(25, 70)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(61, 13)
        Me.Label59.TabIndex = 15
        Me.Label59.Text = "RX2 Power"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(25, 48)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(61, 13)
        Me.Label60.TabIndex = 14
        Me.Label60.Text = "RX1 Power"
        '
        'MaskWarnPowerHiRX1
        '
        Me.MaskWarnPowerHiRX1.AutoCheck = False
        Me.MaskWarnPowerHiRX1.AutoSize = True
        Me.MaskWarnPowerHiRX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnPowerHiRX1.Location = New System.Drawing.Point(93, 48)
        Me.MaskWarnPowerHiRX1.Name = "MaskWarnPowerHiRX1"
        Me.MaskWarnPowerHiRX1.Size = New System.Drawing.Size(14, 13)
        Me.MaskWarnPowerHiRX1.TabIndex = 13
        Me.MaskWarnPowerHiRX1.TabStop = True
        Me.MaskWarnPowerHiRX1.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(121, 20)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(27, 13)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = "Low"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(84, 20)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(29, 13)
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "High"
        '
        'MaskWarnSetAll
        '
        Me.MaskWarnSetAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskWarnSetAll.Location = New System.Drawing.Point(16, 304)
        Me.MaskWarnSetAll.Name = "MaskWarnSetAll"
        Me.MaskWarnSetAll.Size = New System.Drawing.Size(62, 25)
        Me.MaskWarnSetAll.TabIndex = 10
        Me.MaskWarnSetAll.Text = "Set All"
        Me.MaskWarnSetAll.UseVisualStyleBackColor = True
        '
        'MaskWarnClearAll
        '
        Me.MaskWarnClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskWarnClearAll.Location = New System.Drawing.Point(91, 304)
        Me.MaskWarnClearAll.Name = "MaskWarnClearAll"
        Me.MaskWarnClearAll.Size = New System.Drawing.Size(62, 25)
        Me.MaskWarnClearAll.TabIndex = 9
        Me.MaskWarnClearAll.Text = "Clear All"
        Me.MaskWarnClearAll.UseVisualStyleBackColor = True
        '
        'MaskAlarmGroupBox
        '
        Me.MaskAlarmGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label63)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label64)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmLoTemp)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmHiTemp)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label65)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmLoVCC)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmHiVCC)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label66)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmBiasLoTX4)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmBiasHiTX4)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmBiasLoTX3)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmBiasHiTX3)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmBiasLoTX2)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmBiasHiTX2)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmBiasLoTX1)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label67)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label68)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label69)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label70)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmBiasHiTX1)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmPowerLoRX4)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmPowerHiRX4)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmPowerLoRX3)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmPowerHiRX3)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmPowerLoRX2)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmPowerHiRX2)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmPowerLoRX1)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label71)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label72)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label73)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label74)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmPowerHiRX1)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label75)
        Me.MaskAlarmGroupBox.Controls.Add(Me.Label76)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmSetAll)
        Me.MaskAlarmGroupBox.Controls.Add(Me.MaskAlarmClearAll)
        Me.MaskAlarmGroupBox.Location = New System.Drawing.Point(6, 17)
        Me.MaskAlarmGroupBox.Name = "MaskAlarmGroupBox"
        Me.MaskAlarmGroupBox.Size = New System.Drawing.Size(168, 335)
        Me.MaskAlarmGroupBox.TabIndex = 6
        Me.MaskAlarmGroupBox.TabStop = False
        Me.MaskAlarmGroupBox.Text = "Alarms"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(129, 34)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(9, 13)
        Me.Label63.TabIndex = 46
        Me.Label63.Text = "|"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(95, 34)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(9, 13)
        Me.Label64.TabIndex = 45
        Me.Label64.Text = "|"
        '
        'MaskAlarmLoTemp
        '
        Me.MaskAlarmLoTemp.AutoCheck = False
        Me.MaskAlarmLoTemp.AutoSize = True
        Me.MaskAlarmLoTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmLoTemp.Location = New System.Drawing.Point(127, 276)
        Me.MaskAlarmLoTemp.Name = "MaskAlarmLoTemp"
        Me.MaskAlarmLoTemp.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmLoTemp.TabIndex = 44
        Me.MaskAlarmLoTemp.TabStop = True
        Me.MaskAlarmLoTemp.UseVisualStyleBackColor = True
        '
        'MaskAlarmHiTemp
        '
        Me.MaskAlarmHiTemp.AutoCheck = False
        Me.MaskAlarmHiTemp.AutoSize = True
        Me.MaskAlarmHiTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmHiTemp.Location = New System.Drawing.Point(93, 276)
        Me.MaskAlarmHiTemp.Name = "MaskAlarmHiTemp"
        Me.MaskAlarmHiTemp.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmHiTemp.TabIndex = 43
        Me.MaskAlarmHiTemp.TabStop = True
        Me.MaskAlarmHiTemp.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(25, 276)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(58, 13)
        Me.Label65.TabIndex = 42
        Me.Label65.Text = "Mod Temp"
        '
        'MaskAlarmLoVCC
        '
        Me.MaskAlarmLoVCC.AutoCheck = False
        Me.MaskAlarmLoVCC.AutoSize = True
        Me.MaskAlarmLoVCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmLoVCC.Location = New System.Drawing.Point(127, 244)
        Me.MaskAlarmLoVCC.Name = "MaskAlarmLoVCC"
        Me.MaskAlarmLoVCC.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmLoVCC.TabIndex = 41
        Me.MaskAlarmLoVCC.TabStop = True
        Me.MaskAlarmLoVCC.UseVisualStyleBackColor = True
        '
        'MaskAlarmHiVCC
        '
        Me.MaskAlarmHiVCC.AutoCheck = False
        Me.MaskAlarmHiVCC.AutoSize = True
        Me.MaskAlarmHiVCC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmHiVCC.Location = New System.Drawing.Point(93, 244)
        Me.MaskAlarmHiVCC.Name = "MaskAlarmHiVCC"
        Me.MaskAlarmHiVCC.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmHiVCC.TabIndex = 40
        Me.MaskAlarmHiVCC.TabStop = True
        Me.MaskAlarmHiVCC.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(25, 244)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(52, 13)
        Me.Label66.TabIndex = 39
        Me.Label66.Text = "Mod VCC"
        '
        'MaskAlarmBiasLoTX4
        '
        Me.MaskAlarmBiasLoTX4.AutoCheck = False
        Me.MaskAlarmBiasLoTX4.AutoSize = True
        Me.MaskAlarmBiasLoTX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmBiasLoTX4.Location = New System.Drawing.Point(127, 212)
        Me.MaskAlarmBiasLoTX4.Name = "MaskAlarmBiasLoTX4"
        Me.MaskAlarmBiasLoTX4.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmBiasLoTX4.TabIndex = 38
        Me.MaskAlarmBiasLoTX4.TabStop = True
        Me.MaskAlarmBiasLoTX4.UseVisualStyleBackColor = True
        '
        'MaskAlarmBiasHiTX4
        '
        Me.MaskAlarmBiasHiTX4.AutoCheck = False
        Me.MaskAlarmBiasHiTX4.AutoSize = True
        Me.MaskAlarmBiasHiTX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmBiasHiTX4.Location = New System.Drawing.Point(93, 212)
        Me.MaskAlarmBiasHiTX4.Name = "MaskAlarmBiasHiTX4"
        Me.MaskAlarmBiasHiTX4.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmBiasHiTX4.TabIndex = 37
        Me.MaskAlarmBiasHiTX4.TabStop = True
        Me.MaskAlarmBiasHiTX4.UseVisualStyleBackColor = True
        '
        'MaskAlarmBiasLoTX3
        '
        Me.MaskAlarmBiasLoTX3.AutoCheck = False
        Me.MaskAlarmBiasLoTX3.AutoSize = True
        Me.MaskAlarmBiasLoTX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmBiasLoTX3.Location = New System.Drawing.Point(127, 190)
        Me.MaskAlarmBiasLoTX3.Name = "MaskAlarmBiasLoTX3"
        Me.MaskAlarmBiasLoTX3.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmBiasLoTX3.TabIndex = 36
        Me.MaskAlarmBiasLoTX3.TabStop = True
        Me.MaskAlarmBiasLoTX3.UseVisualStyleBackColor = True
        '
        'MaskAlarmBiasHiTX3
        '
        Me.MaskAlarmBiasHiTX3.AutoCheck = False
        Me.MaskAlarmBiasHiTX3.AutoSize = True
        Me.MaskAlarmBiasHiTX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmBiasHiTX3.Location = New System.Drawing.Point(93, 190)
        Me.MaskAlarmBiasHiTX3.Name = "MaskAlarmBiasHiTX3"
        Me.MaskAlarmBiasHiTX3.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmBiasHiTX3.TabIndex = 35
        Me.MaskAlarmBiasHiTX3.TabStop = True
        Me.MaskAlarmBiasHiTX3.UseVisualStyleBackColor = True
        '
        'MaskAlarmBiasLoTX2
        '
        Me.MaskAlarmBiasLoTX2.AutoCheck = False
        Me.MaskAlarmBiasLoTX2.AutoSize = True
        Me.MaskAlarmBiasLoTX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmBiasLoTX2.Location = New System.Drawing.Point(127, 168)
        Me.MaskAlarmBiasLoTX2.Name = "MaskAlarmBiasLoTX2"
        Me.MaskAlarmBiasLoTX2.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmBiasLoTX2.TabIndex = 34
        Me.MaskAlarmBiasLoTX2.TabStop = True
        Me.MaskAlarmBiasLoTX2.UseVisualStyleBackColor = True
        '
        'MaskAlarmBiasHiTX2
        '
        Me.MaskAlarmBiasHiTX2.AutoCheck = False
        Me.MaskAlarmBiasHiTX2.AutoSize = True
        Me.MaskAlarmBiasHiTX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmBiasHiTX2.Location = New System.Drawing.Point(93, 168)
        Me.MaskAlarmBiasHiTX2.Name = "MaskAlarmBiasHiTX2"
        Me.MaskAlarmBiasHiTX2.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmBiasHiTX2.TabIndex = 33
        Me.MaskAlarmBiasHiTX2.TabStop = True
        Me.MaskAlarmBiasHiTX2.UseVisualStyleBackColor = True
        '
        'MaskAlarmBiasLoTX1
        '
        Me.MaskAlarmBiasLoTX1.AutoCheck = False
        Me.MaskAlarmBiasLoTX1.AutoSize = True
        Me.MaskAlarmBiasLoTX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmBiasLoTX1.Location = New System.Drawing.Point(127, 146)
        Me.MaskAlarmBiasLoTX1.Name = "MaskAlarmBiasLoTX1"
        Me.MaskAlarmBiasLoTX1.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmBiasLoTX1.TabIndex = 32
        Me.MaskAlarmBiasLoTX1.TabStop = True
        Me.MaskAlarmBiasLoTX1.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(25, 212)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(50, 13)
        Me.Label67.TabIndex = 31
        Me.Label67.Text = "TX4 Bias"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(25, 190)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(50, 13)
        Me.Label68.TabIndex = 30
        Me.Label68.Text = "TX3 Bias"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(25, 168)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(50, 13)
        Me.Label69.TabIndex = 29
        Me.Label69.Text = "TX2 Bias"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(25, 146)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(50, 13)
        Me.Label70.TabIndex = 28
        Me.Label70.Text = "TX1 Bias"
        '
        'MaskAlarmBiasHiTX1
        '
        Me.MaskAlarmBiasHiTX1.AutoCheck = False
        Me.MaskAlarmBiasHiTX1.AutoSize = True
        Me.MaskAlarmBiasHiTX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmBiasHiTX1.Location = New System.Drawing.Point(93, 146)
        Me.MaskAlarmBiasHiTX1.Name = "MaskAlarmBiasHiTX1"
        Me.MaskAlarmBiasHiTX1.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmBiasHiTX1.TabIndex = 27
        Me.MaskAlarmBiasHiTX1.TabStop = True
        Me.MaskAlarmBiasHiTX1.UseVisualStyleBackColor = True
        '
        'MaskAlarmPowerLoRX4
        '
        Me.MaskAlarmPowerLoRX4.AutoCheck = False
        Me.MaskAlarmPowerLoRX4.AutoSize = True
        Me.MaskAlarmPowerLoRX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmPowerLoRX4.Location = New System.Drawing.Point(127, 114)
        Me.MaskAlarmPowerLoRX4.Name = "MaskAlarmPowerLoRX4"
        Me.MaskAlarmPowerLoRX4.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmPowerLoRX4.TabIndex = 24
        Me.MaskAlarmPowerLoRX4.TabStop = True
        Me.MaskAlarmPowerLoRX4.UseVisualStyleBackColor = True
        '
        'MaskAlarmPowerHiRX4
        '
        Me.MaskAlarmPowerHiRX4.AutoCheck = False
        Me.MaskAlarmPowerHiRX4.AutoSize = True
        Me.MaskAlarmPowerHiRX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmPowerHiRX4.Location = New System.Drawing.Point(93, 114)
        Me.MaskAlarmPowerHiRX4.Name = "MaskAlarmPowerHiRX4"
        Me.MaskAlarmPowerHiRX4.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmPowerHiRX4.TabIndex = 23
        Me.MaskAlarmPowerHiRX4.TabStop = True
        Me.MaskAlarmPowerHiRX4.UseVisualStyleBackColor = True
        '
        'MaskAlarmPowerLoRX3
        '
        Me.MaskAlarmPowerLoRX3.AutoCheck = False
        Me.MaskAlarmPowerLoRX3.AutoSize = True
        Me.MaskAlarmPowerLoRX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmPowerLoRX3.Location = New System.Drawing.Point(127, 92)
        Me.MaskAlarmPowerLoRX3.Name = "MaskAlarmPowerLoRX3"
        Me.MaskAlarmPowerLoRX3.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmPowerLoRX3.TabIndex = 22
        Me.MaskAlarmPowerLoRX3.TabStop = True
        Me.MaskAlarmPowerLoRX3.UseVisualStyleBackColor = True
        '
        'MaskAlarmPowerHiRX3
        '
        Me.MaskAlarmPowerHiRX3.AutoCheck = False
        Me.MaskAlarmPowerHiRX3.AutoSize = True
        Me.MaskAlarmPowerHiRX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmPowerHiRX3.Location = New System.Drawing.Point(93, 92)
        Me.MaskAlarmPowerHiRX3.Name = "MaskAlarmPowerHiRX3"
        Me.MaskAlarmPowerHiRX3.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmPowerHiRX3.TabIndex = 21
        Me.MaskAlarmPowerHiRX3.TabStop = True
        Me.MaskAlarmPowerHiRX3.UseVisualStyleBackColor = True
        '
        'MaskAlarmPowerLoRX2
        '
        Me.MaskAlarmPowerLoRX2.AutoCheck = False
        Me.MaskAlarmPowerLoRX2.AutoSize = True
        Me.MaskAlarmPowerLoRX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmPowerLoRX2.Location = New System.Drawing.Point(127, 70)
        Me.MaskAlarmPowerLoRX2.Name = "MaskAlarmPowerLoRX2"
        Me.MaskAlarmPowerLoRX2.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmPowerLoRX2.TabIndex = 20
        Me.MaskAlarmPowerLoRX2.TabStop = True
        Me.MaskAlarmPowerLoRX2.UseVisualStyleBackColor = True
        '
        'MaskAlarmPowerHiRX2
        '
        Me.MaskAlarmPowerHiRX2.AutoCheck = False
        Me.MaskAlarmPowerHiRX2.AutoSize = True
        Me.MaskAlarmPowerHiRX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmPowerHiRX2.Location = New System.Drawing.Point(93, 70)
        Me.MaskAlarmPowerHiRX2.Name = "MaskAlarmPowerHiRX2"
        Me.MaskAlarmPowerHiRX2.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmPowerHiRX2.TabIndex = 19
        Me.MaskAlarmPowerHiRX2.TabStop = True
        Me.MaskAlarmPowerHiRX2.UseVisualStyleBackColor = True
        '
        'MaskAlarmPowerLoRX1
        '
        Me.MaskAlarmPowerLoRX1.AutoCheck = False
        Me.MaskAlarmPowerLoRX1.AutoSize = True
        Me.MaskAlarmPowerLoRX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmPowerLoRX1.Location = New System.Drawing.Point(127, 48)
        Me.MaskAlarmPowerLoRX1.Name = "MaskAlarmPowerLoRX1"
        Me.MaskAlarmPowerLoRX1.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmPowerLoRX1.TabIndex = 18
        Me.MaskAlarmPowerLoRX1.TabStop = True
        Me.MaskAlarmPowerLoRX1.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(25, 114)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(61, 13)
        Me.Label71.TabIndex = 17
        Me.Label71.Text = "RX4 Power"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(25, 92)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(61, 13)
        Me.Label72.TabIndex = 16
        Me.Label72.Text = "RX3 Power"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(25, 70)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(61, 13)
        Me.Label73.TabIndex = 15
        Me.Label73.Text = "RX2 Power"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
    End Sub

End Class
