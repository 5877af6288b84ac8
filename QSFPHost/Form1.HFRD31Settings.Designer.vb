Option Explicit On

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeHFRD31Settings()
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Location = New System.Drawing.Point(20, 56)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(29, 13)
        Me.Label176.TabIndex = 420
        Me.Label176.Text = "Gain"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Location = New System.Drawing.Point(20, 84)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(35, 13)
        Me.Label177.TabIndex = 421
        Me.Label177.Text = "Offset"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Location = New System.Drawing.Point(160, 84)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(24, 13)
        Me.Label178.TabIndex = 422
        Me.Label178.Text = "deg C"
        '
        'TempCalRead
        '
        Me.TempCalRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempCalRead.Location = New System.Drawing.Point(27, 113)
        Me.TempCalRead.Name = "TempCalRead"
        Me.TempCalRead.Size = New System.Drawing.Size(55, 25)
        Me.TempCalRead.TabIndex = 423
        Me.TempCalRead.Text = "Read"
        Me.TempCalRead.UseVisualStyleBackColor = True
        '
        'TempCalWrite
        '
        Me.TempCalWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempCalWrite.Location = New System.Drawing.Point(161, 113)
        Me.TempCalWrite.Name = "TempCalWrite"
        Me.TempCalWrite.Size = New System.Drawing.Size(55, 25)
        Me.TempCalWrite.TabIndex = 424
        Me.TempCalWrite.Text = "Write"
        Me.TempCalWrite.UseVisualStyleBackColor = True
        '
        'TempGainUpDn
        '
        Me.TempGainUpDn.DecimalPlaces = 3
        Me.TempGainUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.TempGainUpDn.Location = New System.Drawing.Point(85, 54)
        Me.TempGainUpDn.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.TempGainUpDn.Name = "TempGainUpDn"
        Me.TempGainUpDn.Size = New System.Drawing.Size(70, 20)
        Me.TempGainUpDn.TabIndex = 425
        '
        'TempOffsetUpDn
        '
        Me.TempOffsetUpDn.DecimalPlaces = 1
        Me.TempOffsetUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.TempOffsetUpDn.Location = New System.Drawing.Point(85, 82)
        Me.TempOffsetUpDn.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.TempOffsetUpDn.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.TempOffsetUpDn.Name = "TempOffsetUpDn"
        Me.TempOffsetUpDn.Size = New System.Drawing.Size(70, 20)
        Me.TempOffsetUpDn.TabIndex = 426
        '
        'VccCalBox
        '
        Me.VccCalBox.Controls.Add(Me.Label179)
        Me.VccCalBox.Controls.Add(Me.Label180)
        Me.VccCalBox.Controls.Add(Me.Label181)
        Me.VccCalBox.Controls.Add(Me.VccCalWrite)
        Me.VccCalBox.Controls.Add(Me.VccCalRead)
        Me.VccCalBox.Controls.Add(Me.VccGainUpDn)
        Me.VccCalBox.Controls.Add(Me.VccOffsetUpDn)
        Me.VccCalBox.Location = New System.Drawing.Point(60, 322)
        Me.VccCalBox.Name = "VccCalBox"
        Me.VccCalBox.Size = New System.Drawing.Size(252, 151)
        Me.VccCalBox.TabIndex = 412
        Me.VccCalBox.TabStop = False
        Me.VccCalBox.Text = "Vcc Calibration"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(20, 56)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(29, 13)
        Me.Label179.TabIndex = 430
        Me.Label179.Text = "Gain"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(20, 84)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(35, 13)
        Me.Label180.TabIndex = 431
        Me.Label180.Text = "Offset"
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(160, 84)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(20, 13)
        Me.Label181.TabIndex = 432
        Me.Label181.Text = "V"
        '
        'VccCalRead
        '
        Me.VccCalRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VccCalRead.Location = New System.Drawing.Point(27, 113)
        Me.VccCalRead.Name = "VccCalRead"
        Me.VccCalRead.Size = New System.Drawing.Size(55, 25)
        Me.VccCalRead.TabIndex = 433
        Me.VccCalRead.Text = "Read"
        Me.VccCalRead.UseVisualStyleBackColor = True
        '
        'VccCalWrite
        '
        Me.VccCalWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VccCalWrite.Location = New System.Drawing.Point(161, 113)
        Me.VccCalWrite.Name = "VccCalWrite"
        Me.VccCalWrite.Size = New System.Drawing.Size(55, 25)
        Me.VccCalWrite.TabIndex = 434
        Me.VccCalWrite.Text = "Write"
        Me.VccCalWrite.UseVisualStyleBackColor = True
        '
        'VccGainUpDn
        '
        Me.VccGainUpDn.DecimalPlaces = 3
        Me.VccGainUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.VccGainUpDn.Location = New System.Drawing.Point(85, 54)
        Me.VccGainUpDn.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.VccGainUpDn.Name = "VccGainUpDn"
        Me.VccGainUpDn.Size = New System.Drawing.Size(70, 20)
        Me.VccGainUpDn.TabIndex = 435
        '
        'VccOffsetUpDn
        '
        Me.VccOffsetUpDn.DecimalPlaces = 2
        Me.VccOffsetUpDn.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.VccOffsetUpDn.Location = New System.Drawing.Point(85, 82)
        Me.VccOffsetUpDn.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.VccOffsetUpDn.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.VccOffsetUpDn.Name = "VccOffsetUpDn"
        Me.VccOffsetUpDn.Size = New System.Drawing.Size(70, 20)
        Me.VccOffsetUpDn.TabIndex = 436
        '
        'HFRD31_PowerOnSettings
        '
        Me.HFRD31_PowerOnSettings.Controls.Add(Me.RX_OutputENbox)
        Me.HFRD31_PowerOnSettings.Controls.Add(Me.TX_OutputENbox)
        Me.HFRD31_PowerOnSettings.Controls.Add(Me.RX_PEbox)
        Me.HFRD31_PowerOnSettings.Controls.Add(Me.TX_PEbox)
        Me.HFRD31_PowerOnSettings.Controls.Add(Me.PowerON_Default)
        Me.HFRD31_PowerOnSettings.Location = New System.Drawing.Point(60, 26)
        Me.HFRD31_PowerOnSettings.Name = "HFRD31_PowerOnSettings"
        Me.HFRD31_PowerOnSettings.Size = New System.Drawing.Size(252, 290)
        Me.HFRD31_PowerOnSettings.TabIndex = 411
        Me.HFRD31_PowerOnSettings.TabStop = False
        Me.HFRD31_PowerOnSettings.Text = "Power-On Settings"
        '
        'RX_OutputENbox
        '
        Me.RX_OutputENbox.Controls.Add(Me.RX_Out_ON)
        Me.RX_OutputENbox.Controls.Add(Me.RX_Out_OFF)
        Me.RX_OutputENbox.Location = New System.Drawing.Point(6, 19)
        Me.RX_OutputENbox.Name = "RX_OutputENbox"
        Me.RX_OutputENbox.Size = New System.Drawing.Size(115, 70)
        Me.RX_OutputENbox.TabIndex = 0
        Me.RX_OutputENbox.TabStop = False
        Me.RX_OutputENbox.Text = "RX Output"
        '
        'RX_Out_ON
        '
        Me.RX_Out_ON.AutoCheck = False
        Me.RX_Out_ON.AutoSize = True
        Me.RX_Out_ON.Location = New System.Drawing.Point(15, 20)
        Me.RX_Out_ON.Name = "RX_Out_ON"
        Me.RX_Out_ON.Size = New System.Drawing.Size(41, 17)
        Me.RX_Out_ON.TabIndex = 0
        Me.RX_Out_ON.Text = "ON"
        Me.RX_Out_ON.UseVisualStyleBackColor = True
        '
        'RX_Out_OFF
        '
        Me.RX_Out_OFF.AutoCheck = False
        Me.RX_Out_OFF.AutoSize = True
        Me.RX_Out_OFF.Location = New System.Drawing.Point(15, 43)
        Me.RX_Out_OFF.Name = "RX_Out_OFF"
        Me.RX_Out_OFF.Size = New System.Drawing.Size(45, 17)
        Me.RX_Out_OFF.TabIndex = 1
        Me.RX_Out_OFF.Text = "OFF"
        Me.RX_Out_OFF.UseVisualStyleBackColor = True
        '
        'TX_OutputENbox
        '
        Me.TX_OutputENbox.Controls.Add(Me.TX_Out_ON)
        Me.TX_OutputENbox.Controls.Add(Me.TX_Out_OFF)
        Me.TX_OutputENbox.Location = New System.Drawing.Point(131, 19)
        Me.TX_OutputENbox.Name = "TX_OutputENbox"
        Me.TX_OutputENbox.Size = New System.Drawing.Size(115, 70)
        Me.TX_OutputENbox.TabIndex = 1
        Me.TX_OutputENbox.TabStop = False
        Me.TX_OutputENbox.Text = "TX Output"
        '
        'TX_Out_ON
        '
        Me.TX_Out_ON.AutoCheck = False
        Me.TX_Out_ON.AutoSize = True
        Me.TX_Out_ON.Location = New System.Drawing.Point(15, 20)
        Me.TX_Out_ON.Name = "TX_Out_ON"
        Me.TX_Out_ON.Size = New System.Drawing.Size(41, 17)
        Me.TX_Out_ON.TabIndex = 0
        Me.TX_Out_ON.Text = "ON"
        Me.TX_Out_ON.UseVisualStyleBackColor = True
        '
        'TX_Out_OFF
        '
        Me.TX_Out_OFF.AutoCheck = False
        Me.TX_Out_OFF.AutoSize = True
        Me.TX_Out_OFF.Location = New System.Drawing.Point(15, 43)
        Me.TX_Out_OFF.Name = "TX_Out_OFF"
        Me.TX_Out_OFF.Size = New System.Drawing.Size(45, 17)
        Me.TX_Out_OFF.TabIndex = 1
        Me.TX_Out_OFF.Text = "OFF"
        Me.TX_Out_OFF.UseVisualStyleBackColor = True
        '
        'RX_PEbox
        '
        Me.RX_PEbox.Controls.Add(Me.RX_PE_3dB)
        Me.RX_PEbox.Controls.Add(Me.RX_PE_6dB)
        Me.RX_PEbox.Location = New System.Drawing.Point(6, 95)
        Me.RX_PEbox.Name = "RX_PEbox"
        Me.RX_PEbox.Size = New System.Drawing.Size(115, 70)
        Me.RX_PEbox.TabIndex = 2
        Me.RX_PEbox.TabStop = False
        Me.RX_PEbox.Text = "RX Pre-emphasis"
        '
        'RX_PE_3dB
        '
        Me.RX_PE_3dB.AutoCheck = False
        Me.RX_PE_3dB.AutoSize = True
        Me.RX_PE_3dB.Location = New System.Drawing.Point(15, 20)
        Me.RX_PE_3dB.Name = "RX_PE_3dB"
        Me.RX_PE_3dB.Size = New System.Drawing.Size(47, 17)
        Me.RX_PE_3dB.TabIndex = 0
        Me.RX_PE_3dB.Text = "3 dB"
        Me.RX_PE_3dB.UseVisualStyleBackColor = True
        '
        'RX_PE_6dB
        '
        Me.RX_PE_6dB.AutoCheck = False
        Me.RX_PE_6dB.AutoSize = True
        Me.RX_PE_6dB.Location = New System.Drawing.Point(15, 43)
        Me.RX_PE_6dB.Name = "RX_PE_6dB"
        Me.RX_PE_6dB.Size = New System.Drawing.Size(47, 17)
        Me.RX_PE_6dB.TabIndex = 1
        Me.RX_PE_6dB.Text = "6 dB"
        Me.RX_PE_6dB.UseVisualStyleBackColor = True
        '
        'TX_PEbox
        '
        Me.TX_PEbox.Controls.Add(Me.TX_PE_3dB)
        Me.TX_PEbox.Controls.Add(Me.TX_PE_6dB)
        Me.TX_PEbox.Controls.Add(Me.TX_PE_9dB)
        Me.TX_PEbox.Controls.Add(Me.TX_PE_12dB)
        Me.TX_PEbox.Location = New System.Drawing.Point(131, 95)
        Me.TX_PEbox.Name = "TX_PEbox"
        Me.TX_PEbox.Size = New System.Drawing.Size(115, 116)
        Me.TX_PEbox.TabIndex = 3
        Me.TX_PEbox.TabStop = False
        Me.TX_PEbox.Text = "TX Pre-emphasis"
        '
        'TX_PE_3dB
        '
        Me.TX_PE_3dB.AutoCheck = False
        Me.TX_PE_3dB.AutoSize = True
        Me.TX_PE_3dB.Location = New System.Drawing.Point(15, 20)
        Me.TX_PE_3dB.Name = "TX_PE_3dB"
        Me.TX_PE_3dB.Size = New System.Drawing.Size(47, 17)
        Me.TX_PE_3dB.TabIndex = 0
        Me.TX_PE_3dB.Text = "3 dB"
        Me.TX_PE_3dB.UseVisualStyleBackColor = True
        '
        'TX_PE_6dB
        '
        Me.TX_PE_6dB.AutoCheck = False
        Me.TX_PE_6dB.AutoSize = True
        Me.TX_PE_6dB.Location = New System.Drawing.Point(15, 43)
        Me.TX_PE_6dB.Name = "TX_PE_6dB"
        Me.TX_PE_6dB.Size = New System.Drawing.Size(47, 17)
        Me.TX_PE_6dB.TabIndex = 1
        Me.TX_PE_6dB.Text = "6 dB"
        Me.TX_PE_6dB.UseVisualStyleBackColor = True
        '
        'TX_PE_9dB
        '
        Me.TX_PE_9dB.AutoCheck = False
        Me.TX_PE_9dB.AutoSize = True
        Me.TX_PE_9dB.Location = New System.Drawing.Point(15, 66)
        Me.TX_PE_9dB.Name = "TX_PE_9dB"
        Me.TX_PE_9dB.Size = New System.Drawing.Size(47, 17)
        Me.TX_PE_9dB.TabIndex = 2
        Me.TX_PE_9dB.Text = "9 dB"
        Me.TX_PE_9dB.UseVisualStyleBackColor = True
        '
        'TX_PE_12dB
        '
        Me.TX_PE_12dB.AutoCheck = False
        Me.TX_PE_12dB.AutoSize = True
        Me.TX_PE_12dB.Location = New System.Drawing.Point(15, 89)
        Me.TX_PE_12dB.Name = "TX_PE_12dB"
        Me.TX_PE_12dB.Size = New System.Drawing.Size(53, 17)
        Me.TX_PE_12dB.TabIndex = 3
        Me.TX_PE_12dB.Text = "12 dB"
        Me.TX_PE_12dB.UseVisualStyleBackColor = True
        '
        'PowerON_Default
        '
        Me.PowerON_Default.Controls.Add(Me.PowerON_Recall)
        Me.PowerON_Default.Controls.Add(Me.PowerON_Save)
        Me.PowerON_Default.Location = New System.Drawing.Point(6, 220)
        Me.PowerON_Default.Name = "PowerON_Default"
        Me.PowerON_Default.Size = New System.Drawing.Size(240, 60)
        Me.PowerON_Default.TabIndex = 4
        Me.PowerON_Default.TabStop = False
        Me.PowerON_Default.Text = "Power-On Default"
        '
        'PowerON_Recall
        '
        Me.PowerON_Recall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerON_Recall.Location = New System.Drawing.Point(30, 22)
        Me.PowerON_Recall.Name = "PowerON_Recall"
        Me.PowerON_Recall.Size = New System.Drawing.Size(70, 25)
        Me.PowerON_Recall.TabIndex = 0
        Me.PowerON_Recall.Text = "Recall"
        Me.PowerON_Recall.UseVisualStyleBackColor = True
        '
        'PowerON_Save
        '
        Me.PowerON_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerON_Save.Location = New System.Drawing.Point(140, 22)
        Me.PowerON_Save.Name = "PowerON_Save"
        Me.PowerON_Save.Size = New System.Drawing.Size(70, 25)
        Me.PowerON_Save.TabIndex = 1
        Me.PowerON_Save.Text = "Save"
        Me.PowerON_Save.UseVisualStyleBackColor = True
        '
        'CommStatusGroup
        '
        Me.CommStatusGroup.Controls.Add(Me.CommStatus)
        Me.CommStatusGroup.Controls.Add(Me.Label168)
        Me.CommStatusGroup.Controls.Add(Me.Label169)
        Me.CommStatusGroup.Controls.Add(Me.CommStatusWarning_LED)
        Me.CommStatusGroup.Controls.Add(Me.CommStatusOK_LED)
        Me.CommStatusGroup.Controls.Add(Me.ModPresent_NO_LED)
        Me.CommStatusGroup.Controls.Add(Me.ModPresent_YES_LED)
        Me.CommStatusGroup.Controls.Add(Me.Label152)
        Me.CommStatusGroup.Controls.Add(Me.Label153)
        Me.CommStatusGroup.Controls.Add(Me.InitComm)
        Me.CommStatusGroup.Location = New System.Drawing.Point(12, 2)
        Me.CommStatusGroup.Name = "CommStatusGroup"
        Me.CommStatusGroup.Size = New System.Drawing.Size(652, 68)
        Me.CommStatusGroup.TabIndex = 50
        Me.CommStatusGroup.TabStop = False
        Me.CommStatusGroup.Text = "Communication"
        '
        'CommStatus
        '
        Me.CommStatus.FormattingEnabled = True
        Me.CommStatus.HorizontalScrollbar = True
        Me.CommStatus.Location = New System.Drawing.Point(260, 11)
        Me.CommStatus.Name = "CommStatus"
        Me.CommStatus.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.CommStatus.Size = New System.Drawing.Size(305, 43)
        Me.CommStatus.TabIndex = 52
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(171, 12)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(80, 13)
        Me.Label168.TabIndex = 53
        Me.Label168.Text = "Module present"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Location = New System.Drawing.Point(171, 31)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(59, 13)
        Me.Label169.TabIndex = 54
        Me.Label169.Text = "No module"
        '
        'CommStatusWarning_LED
        '
        Me.CommStatusWarning_LED.BackColor = System.Drawing.SystemColors.Control
        Me.CommStatusWarning_LED.color = LED.LedState.Red
        Me.CommStatusWarning_LED.lit = False
        Me.CommStatusWarning_LED.Location = New System.Drawing.Point(576, 30)
        Me.CommStatusWarning_LED.Name = "CommStatusWarning_LED"
        Me.CommStatusWarning_LED.Size = New System.Drawing.Size(15, 15)
        Me.CommStatusWarning_LED.TabIndex = 373
        '
        'UpdateT
        '
        Me.UpdateT.Interval = 500
        '
        'CommStatusOK_LED
        '
        Me.CommStatusOK_LED.BackColor = System.Drawing.SystemColors.Control
        Me.CommStatusOK_LED.color = LED.LedState.Green
        Me.CommStatusOK_LED.lit = False
        Me.CommStatusOK_LED.Location = New System.Drawing.Point(576, 11)
        Me.CommStatusOK_LED.Name = "CommStatusOK_LED"
    End Sub

End Class
