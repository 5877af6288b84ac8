Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeStatusMasksAndControls()
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(25, 48)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(61, 13)
        Me.Label74.TabIndex = 14
        Me.Label74.Text = "RX1 Power"
        '
        'MaskAlarmPowerHiRX1
        '
        Me.MaskAlarmPowerHiRX1.AutoCheck = False
        Me.MaskAlarmPowerHiRX1.AutoSize = True
        Me.MaskAlarmPowerHiRX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmPowerHiRX1.Location = New System.Drawing.Point(93, 48)
        Me.MaskAlarmPowerHiRX1.Name = "MaskAlarmPowerHiRX1"
        Me.MaskAlarmPowerHiRX1.Size = New System.Drawing.Size(14, 13)
        Me.MaskAlarmPowerHiRX1.TabIndex = 13
        Me.MaskAlarmPowerHiRX1.TabStop = True
        Me.MaskAlarmPowerHiRX1.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(122, 20)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(27, 13)
        Me.Label75.TabIndex = 12
        Me.Label75.Text = "Low"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(85, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(29, 13)
        Me.Label76.TabIndex = 11
        Me.Label76.Text = "High"
        '
        'MaskAlarmSetAll
        '
        Me.MaskAlarmSetAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskAlarmSetAll.Location = New System.Drawing.Point(16, 304)
        Me.MaskAlarmSetAll.Name = "MaskAlarmSetAll"
        Me.MaskAlarmSetAll.Size = New System.Drawing.Size(62, 25)
        Me.MaskAlarmSetAll.TabIndex = 10
        Me.MaskAlarmSetAll.Text = "Set All"
        Me.MaskAlarmSetAll.UseVisualStyleBackColor = True
        '
        'MaskAlarmClearAll
        '
        Me.MaskAlarmClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskAlarmClearAll.Location = New System.Drawing.Point(91, 304)
        Me.MaskAlarmClearAll.Name = "MaskAlarmClearAll"
        Me.MaskAlarmClearAll.Size = New System.Drawing.Size(62, 25)
        Me.MaskAlarmClearAll.TabIndex = 9
        Me.MaskAlarmClearAll.Text = "Clear All"
        Me.MaskAlarmClearAll.UseVisualStyleBackColor = True
        '
        'MaskStatusGroupBox
        '
        Me.MaskStatusGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskStatusGroupBox.Controls.Add(Me.MaskStatusSetAll)
        Me.MaskStatusGroupBox.Controls.Add(Me.MaskStatusClearAll)
        Me.MaskStatusGroupBox.Controls.Add(Me.MaskTXFaultGroupBox)
        Me.MaskStatusGroupBox.Controls.Add(Me.MaskRXLOSGroupBox)
        Me.MaskStatusGroupBox.Controls.Add(Me.MaskTXLOSGroupBox)
        Me.MaskStatusGroupBox.Location = New System.Drawing.Point(17, 14)
        Me.MaskStatusGroupBox.Name = "MaskStatusGroupBox"
        Me.MaskStatusGroupBox.Size = New System.Drawing.Size(214, 152)
        Me.MaskStatusGroupBox.TabIndex = 12
        Me.MaskStatusGroupBox.TabStop = False
        Me.MaskStatusGroupBox.Text = "Interrupt Masks: Channel Status"
        '
        'MaskStatusSetAll
        '
        Me.MaskStatusSetAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.MaskStatusSetAll.Location = New System.Drawing.Point(30, 121)
        Me.MaskStatusSetAll.Name = "MaskStatusSetAll"
        Me.MaskStatusSetAll.Size = New System.Drawing.Size(62, 25)
        Me.MaskStatusSetAll.TabIndex = 9
        Me.MaskStatusSetAll.Text = "Set All"
        Me.MaskStatusSetAll.UseVisualStyleBackColor = True
        '
        'MaskStatusClearAll
        '
        Me.MaskStatusClearAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskStatusClearAll.Location = New System.Drawing.Point(118, 121)
        Me.MaskStatusClearAll.Name = "MaskStatusClearAll"
        Me.MaskStatusClearAll.Size = New System.Drawing.Size(62, 25)
        Me.MaskStatusClearAll.TabIndex = 8
        Me.MaskStatusClearAll.Text = "Clear All"
        Me.MaskStatusClearAll.UseVisualStyleBackColor = True
        '
        'MaskTXFaultGroupBox
        '
        Me.MaskTXFaultGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskTXFaultGroupBox.Controls.Add(Me.MaskFaultTX4)
        Me.MaskTXFaultGroupBox.Controls.Add(Me.MaskFaultTX3)
        Me.MaskTXFaultGroupBox.Controls.Add(Me.MaskFaultTX2)
        Me.MaskTXFaultGroupBox.Controls.Add(Me.MaskFaultTX1)
        Me.MaskTXFaultGroupBox.Location = New System.Drawing.Point(6, 19)
        Me.MaskTXFaultGroupBox.Name = "MaskTXFaultGroupBox"
        Me.MaskTXFaultGroupBox.Size = New System.Drawing.Size(62, 95)
        Me.MaskTXFaultGroupBox.TabIndex = 5
        Me.MaskTXFaultGroupBox.TabStop = False
        Me.MaskTXFaultGroupBox.Text = "TX Fault"
        '
        'MaskFaultTX4
        '
        Me.MaskFaultTX4.AutoCheck = False
        Me.MaskFaultTX4.AutoSize = True
        Me.MaskFaultTX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskFaultTX4.Location = New System.Drawing.Point(9, 74)
        Me.MaskFaultTX4.Name = "MaskFaultTX4"
        Me.MaskFaultTX4.Size = New System.Drawing.Size(45, 17)
        Me.MaskFaultTX4.TabIndex = 3
        Me.MaskFaultTX4.TabStop = True
        Me.MaskFaultTX4.Text = "TX4"
        Me.MaskFaultTX4.UseVisualStyleBackColor = True
        '
        'MaskFaultTX3
        '
        Me.MaskFaultTX3.AutoCheck = False
        Me.MaskFaultTX3.AutoSize = True
        Me.MaskFaultTX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskFaultTX3.Location = New System.Drawing.Point(9, 55)
        Me.MaskFaultTX3.Name = "MaskFaultTX3"
        Me.MaskFaultTX3.Size = New System.Drawing.Size(45, 17)
        Me.MaskFaultTX3.TabIndex = 2
        Me.MaskFaultTX3.TabStop = True
        Me.MaskFaultTX3.Text = "TX3"
        Me.MaskFaultTX3.UseVisualStyleBackColor = True
        '
        'MaskFaultTX2
        '
        Me.MaskFaultTX2.AutoCheck = False
        Me.MaskFaultTX2.AutoSize = True
        Me.MaskFaultTX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskFaultTX2.Location = New System.Drawing.Point(9, 36)
        Me.MaskFaultTX2.Name = "MaskFaultTX2"
        Me.MaskFaultTX2.Size = New System.Drawing.Size(45, 17)
        Me.MaskFaultTX2.TabIndex = 1
        Me.MaskFaultTX2.TabStop = True
        Me.MaskFaultTX2.Text = "TX2"
        Me.MaskFaultTX2.UseVisualStyleBackColor = True
        '
        'MaskFaultTX1
        '
        Me.MaskFaultTX1.AutoCheck = False
        Me.MaskFaultTX1.AutoSize = True
        Me.MaskFaultTX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskFaultTX1.Location = New System.Drawing.Point(9, 17)
        Me.MaskFaultTX1.Name = "MaskFaultTX1"
        Me.MaskFaultTX1.Size = New System.Drawing.Size(45, 17)
        Me.MaskFaultTX1.TabIndex = 0
        Me.MaskFaultTX1.TabStop = True
        Me.MaskFaultTX1.Text = "TX1"
        Me.MaskFaultTX1.UseVisualStyleBackColor = True
        '
        'MaskRXLOSGroupBox
        '
        Me.MaskRXLOSGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskRXLOSGroupBox.Controls.Add(Me.MaskLOS_RX4)
        Me.MaskRXLOSGroupBox.Controls.Add(Me.MaskLOS_RX3)
        Me.MaskRXLOSGroupBox.Controls.Add(Me.MaskLOS_RX2)
        Me.MaskRXLOSGroupBox.Controls.Add(Me.MaskLOS_RX1)
        Me.MaskRXLOSGroupBox.Location = New System.Drawing.Point(146, 19)
        Me.MaskRXLOSGroupBox.Name = "MaskRXLOSGroupBox"
        Me.MaskRXLOSGroupBox.Size = New System.Drawing.Size(62, 95)
        Me.MaskRXLOSGroupBox.TabIndex = 4
        Me.MaskRXLOSGroupBox.TabStop = False
        Me.MaskRXLOSGroupBox.Text = "RX LOS"
        '
        'MaskLOS_RX4
        '
        Me.MaskLOS_RX4.AutoCheck = False
        Me.MaskLOS_RX4.AutoSize = True
        Me.MaskLOS_RX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskLOS_RX4.Location = New System.Drawing.Point(9, 74)
        Me.MaskLOS_RX4.Name = "MaskLOS_RX4"
        Me.MaskLOS_RX4.Size = New System.Drawing.Size(46, 17)
        Me.MaskLOS_RX4.TabIndex = 3
        Me.MaskLOS_RX4.TabStop = True
        Me.MaskLOS_RX4.Text = "RX4"
        Me.MaskLOS_RX4.UseVisualStyleBackColor = True
        '
        'MaskLOS_RX3
        '
        Me.MaskLOS_RX3.AutoCheck = False
        Me.MaskLOS_RX3.AutoSize = True
        Me.MaskLOS_RX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskLOS_RX3.Location = New System.Drawing.Point(9, 55)
        Me.MaskLOS_RX3.Name = "MaskLOS_RX3"
        Me.MaskLOS_RX3.Size = New System.Drawing.Size(46, 17)
        Me.MaskLOS_RX3.TabIndex = 2
        Me.MaskLOS_RX3.TabStop = True
        Me.MaskLOS_RX3.Text = "RX3"
        Me.MaskLOS_RX3.UseVisualStyleBackColor = True
        '
        'MaskLOS_RX2
        '
        Me.MaskLOS_RX2.AutoCheck = False
        Me.MaskLOS_RX2.AutoSize = True
        Me.MaskLOS_RX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskLOS_RX2.Location = New System.Drawing.Point(9, 36)
        Me.MaskLOS_RX2.Name = "MaskLOS_RX2"
        Me.MaskLOS_RX2.Size = New System.Drawing.Size(46, 17)
        Me.MaskLOS_RX2.TabIndex = 1
        Me.MaskLOS_RX2.TabStop = True
        Me.MaskLOS_RX2.Text = "RX2"
        Me.MaskLOS_RX2.UseVisualStyleBackColor = True
        '
        'MaskLOS_RX1
        '
        Me.MaskLOS_RX1.AutoCheck = False
        Me.MaskLOS_RX1.AutoSize = True
        Me.MaskLOS_RX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskLOS_RX1.Location = New System.Drawing.Point(9, 17)
        Me.MaskLOS_RX1.Name = "MaskLOS_RX1"
        Me.MaskLOS_RX1.Size = New System.Drawing.Size(46, 17)
        Me.MaskLOS_RX1.TabIndex = 0
        Me.MaskLOS_RX1.TabStop = True
        Me.MaskLOS_RX1.Text = "RX1"
        Me.MaskLOS_RX1.UseVisualStyleBackColor = True
        '
        'MaskTXLOSGroupBox
        '
        Me.MaskTXLOSGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MaskTXLOSGroupBox.Controls.Add(Me.MaskLOS_TX1)
        Me.MaskTXLOSGroupBox.Controls.Add(Me.MaskLOS_TX4)
        Me.MaskTXLOSGroupBox.Controls.Add(Me.MaskLOS_TX3)
        Me.MaskTXLOSGroupBox.Controls.Add(Me.MaskLOS_TX2)
        Me.MaskTXLOSGroupBox.Location = New System.Drawing.Point(76, 19)
        Me.MaskTXLOSGroupBox.Name = "MaskTXLOSGroupBox"
        Me.MaskTXLOSGroupBox.Size = New System.Drawing.Size(62, 95)
        Me.MaskTXLOSGroupBox.TabIndex = 3
        Me.MaskTXLOSGroupBox.TabStop = False
        Me.MaskTXLOSGroupBox.Text = "TX LOS"
        '
        'MaskLOS_TX1
        '
        Me.MaskLOS_TX1.AutoCheck = False
        Me.MaskLOS_TX1.AutoSize = True
        Me.MaskLOS_TX1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskLOS_TX1.Location = New System.Drawing.Point(9, 17)
        Me.MaskLOS_TX1.Name = "MaskLOS_TX1"
        Me.MaskLOS_TX1.Size = New System.Drawing.Size(45, 17)
        Me.MaskLOS_TX1.TabIndex = 0
        Me.MaskLOS_TX1.TabStop = True
        Me.MaskLOS_TX1.Text = "TX1"
        Me.MaskLOS_TX1.UseVisualStyleBackColor = True
        '
        'MaskLOS_TX4
        '
        Me.MaskLOS_TX4.AutoCheck = False
        Me.MaskLOS_TX4.AutoSize = True
        Me.MaskLOS_TX4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskLOS_TX4.Location = New System.Drawing.Point(9, 74)
        Me.MaskLOS_TX4.Name = "MaskLOS_TX4"
        Me.MaskLOS_TX4.Size = New System.Drawing.Size(45, 17)
        Me.MaskLOS_TX4.TabIndex = 7
        Me.MaskLOS_TX4.TabStop = True
        Me.MaskLOS_TX4.Text = "TX4"
        Me.MaskLOS_TX4.UseVisualStyleBackColor = True
        '
        'MaskLOS_TX3
        '
        Me.MaskLOS_TX3.AutoCheck = False
        Me.MaskLOS_TX3.AutoSize = True
        Me.MaskLOS_TX3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskLOS_TX3.Location = New System.Drawing.Point(9, 55)
        Me.MaskLOS_TX3.Name = "MaskLOS_TX3"
        Me.MaskLOS_TX3.Size = New System.Drawing.Size(45, 17)
        Me.MaskLOS_TX3.TabIndex = 8
        Me.MaskLOS_TX3.TabStop = True
        Me.MaskLOS_TX3.Text = "TX3"
        Me.MaskLOS_TX3.UseVisualStyleBackColor = True
        '
        'MaskLOS_TX2
        '
        Me.MaskLOS_TX2.AutoCheck = False
        Me.MaskLOS_TX2.AutoSize = True
        Me.MaskLOS_TX2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaskLOS_TX2.Location = New System.Drawing.Point(9, 36)
        Me.MaskLOS_TX2.Name = "MaskLOS_TX2"
        Me.MaskLOS_TX2.Size = New System.Drawing.Size(45, 17)
        Me.MaskLOS_TX2.TabIndex = 7
        Me.MaskLOS_TX2.TabStop = True
        Me.MaskLOS_TX2.Text = "TX2"
        Me.MaskLOS_TX2.UseVisualStyleBackColor = True
        '
        'ControlPage
        '
        Me.ControlPage.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ControlPage.Controls.Add(Me.SquelchDisableGroupBox)
        Me.ControlPage.Controls.Add(Me.OutputDisableGroupBox)
        Me.ControlPage.Controls.Add(Me.Label139)
        Me.ControlPage.Controls.Add(Me.ControlPowerGroupBox)
        Me.ControlPage.Controls.Add(Me.RateSelGroupBox)
        Me.ControlPage.Location = New System.Drawing.Point(4, 22)
        Me.ControlPage.Name = "ControlPage"
        Me.ControlPage.Size = New System.Drawing.Size(646, 575)
        Me.ControlPage.TabIndex = 3
        Me.ControlPage.Text = "Controls"
        Me.ControlPage.UseVisualStyleBackColor = True
        '
        'SquelchDisableGroupBox
        '
        Me.SquelchDisableGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SquelchDisableGroupBox.Controls.Add(Me.TXDisableSquelchGroupBox)
        Me.SquelchDisableGroupBox.Controls.Add(Me.RXDisableSquelchGroupBox)
        Me.SquelchDisableGroupBox.Location = New System.Drawing.Point(207, 34)
        Me.SquelchDisableGroupBox.Name = "SquelchDisableGroupBox"
        Me.SquelchDisableGroupBox.Size = New System.Drawing.Size(180, 118)
        Me.SquelchDisableGroupBox.TabIndex = 11
        Me.SquelchDisableGroupBox.TabStop = False
        Me.SquelchDisableGroupBox.Text = "Squelch Disable"
        '
        'TXDisableSquelchGroupBox
        '
        Me.TXDisableSquelchGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TXDisableSquelchGroupBox.Controls.Add(Me.TX1DisableSquelch)
        Me.TXDisableSquelchGroupBox.Controls.Add(Me.TX4DisableSquelch)
        Me.TXDisableSquelchGroupBox.Controls.Add(Me.TX3DisableSquelch)
        Me.TXDisableSquelchGroupBox.Controls.Add(Me.TX2DisableSquelch)
        Me.TXDisableSquelchGroupBox.Location = New System.Drawing.Point(6, 19)
        Me.TXDisableSquelchGroupBox.Name = "TXDisableSquelchGroupBox"
        Me.TXDisableSquelchGroupBox.Size = New System.Drawing.Size(81, 95)
        Me.TXDisableSquelchGroupBox.TabIndex = 3
        Me.TXDisableSquelchGroupBox.TabStop = False
        Me.TXDisableSquelchGroupBox.Text = "TX"
        '
        'TX1DisableSquelch
        '
        Me.TX1DisableSquelch.AutoCheck = False
        Me.TX1DisableSquelch.AutoSize = True
        Me.TX1DisableSquelch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX1DisableSquelch.Location = New System.Drawing.Point(20, 17)
        Me.TX1DisableSquelch.Name = "TX1DisableSquelch"
        Me.TX1DisableSquelch.Size = New System.Drawing.Size(45, 17)
        Me.TX1DisableSquelch.TabIndex = 0
        Me.TX1DisableSquelch.TabStop = True
        Me.TX1DisableSquelch.Text = "TX1"
        Me.TX1DisableSquelch.UseVisualStyleBackColor = True
        '
        'TX4DisableSquelch
        '
        Me.TX4DisableSquelch.AutoCheck = False
        Me.TX4DisableSquelch.AutoSize = True
        Me.TX4DisableSquelch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX4DisableSquelch.Location = New System.Drawing.Point(20, 74)
        Me.TX4DisableSquelch.Name = "TX4DisableSquelch"
        Me.TX4DisableSquelch.Size = New System.Drawing.Size(45, 17)
        Me.TX4DisableSquelch.TabIndex = 7
        Me.TX4DisableSquelch.TabStop = True
        Me.TX4DisableSquelch.Text = "TX4"
        Me.TX4DisableSquelch.UseVisualStyleBackColor = True
        '
        'TX3DisableSquelch
        '
        Me.TX3DisableSquelch.AutoCheck = False
        Me.TX3DisableSquelch.AutoSize = True
        Me.TX3DisableSquelch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX3DisableSquelch.Location = New System.Drawing.Point(20, 55)
        Me.TX3DisableSquelch.Name = "TX3DisableSquelch"
        Me.TX3DisableSquelch.Size = New System.Drawing.Size(45, 17)
        Me.TX3DisableSquelch.TabIndex = 8
        Me.TX3DisableSquelch.TabStop = True
        Me.TX3DisableSquelch.Text = "TX3"
        Me.TX3DisableSquelch.UseVisualStyleBackColor = True
        '
        'TX2DisableSquelch
        '
        Me.TX2DisableSquelch.AutoCheck = False
        Me.TX2DisableSquelch.AutoSize = True
        Me.TX2DisableSquelch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX2DisableSquelch.Location = New System.Drawing.Point(20, 36)
        Me.TX2DisableSquelch.Name = "TX2DisableSquelch"
        Me.TX2DisableSquelch.Size = New System.Drawing.Size(45, 17)
        Me.TX2DisableSquelch.TabIndex = 7
        Me.TX2DisableSquelch.TabStop = True
        Me.TX2DisableSquelch.Text = "TX2"
        Me.TX2DisableSquelch.UseVisualStyleBackColor = True
        '
        'RXDisableSquelchGroupBox
        '
        Me.RXDisableSquelchGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RXDisableSquelchGroupBox.Controls.Add(Me.RX1DisableSquelch)
        Me.RXDisableSquelchGroupBox.Controls.Add(Me.RX4DisableSquelch)
        Me.RXDisableSquelchGroupBox.Controls.Add(Me.RX3DisableSquelch)
        Me.RXDisableSquelchGroupBox.Controls.Add(Me.RX2DisableSquelch)
        Me.RXDisableSquelchGroupBox.Location = New System.Drawing.Point(93, 19)
        Me.RXDisableSquelchGroupBox.Name = "RXDisableSquelchGroupBox"
        Me.RXDisableSquelchGroupBox.Size = New System.Drawing.Size(81, 95)
        Me.RXDisableSquelchGroupBox.TabIndex = 9
        Me.RXDisableSquelchGroupBox.TabStop = False
        Me.RXDisableSquelchGroupBox.Text = "RX"
        '
        'RX1DisableSquelch
        '
        Me.RX1DisableSquelch.AutoCheck = False
        Me.RX1DisableSquelch.AutoSize = True
        Me.RX1DisableSquelch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RX1DisableSquelch.Location = New System.Drawing.Point(20, 17)
        Me.RX1DisableSquelch.Name = "RX1DisableSquelch"
        Me.RX1DisableSquelch.Size = New System.Drawing.Size(46, 17)
        Me.RX1DisableSquelch.TabIndex = 0
        Me.RX1DisableSquelch.Text = "RX1"
        Me.RX1DisableSquelch.UseVisualStyleBackColor = True
        '
        'RX4DisableSquelch
        '
        Me.RX4DisableSquelch.AutoCheck = False
        Me.RX4DisableSquelch.AutoSize = True
        Me.RX4DisableSquelch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RX4DisableSquelch.Location = New System.Drawing.Point(20, 74)
        Me.RX4DisableSquelch.Name = "RX4DisableSquelch"
        Me.RX4DisableSquelch.Size = New System.Drawing.Size(46, 17)
        Me.RX4DisableSquelch.TabIndex = 7
        Me.RX4DisableSquelch.Text = "RX4"
        Me.RX4DisableSquelch.UseVisualStyleBackColor = True
        '
        'RX3DisableSquelch
        '
        Me.RX3DisableSquelch.AutoCheck = False
        Me.RX3DisableSquelch.AutoSize = True
        Me.RX3DisableSquelch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RX3DisableSquelch.Location = New System.Drawing.Point(20, 55)
        Me.RX3DisableSquelch.Name = "RX3DisableSquelch"
        Me.RX3DisableSquelch.Size = New System.Drawing.Size(46, 17)
        Me.RX3DisableSquelch.TabIndex = 8
        Me.RX3DisableSquelch.Text = "RX3"
        Me.RX3DisableSquelch.UseVisualStyleBackColor = True
        '
        'RX2DisableSquelch
        '
        Me.RX2DisableSquelch.AutoCheck = False
        Me.RX2DisableSquelch.AutoSize = True
        Me.RX2DisableSquelch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RX2DisableSquelch.Location = New System.Drawing.Point(20, 36)
        Me.RX2DisableSquelch.Name = "RX2DisableSquelch"
        Me.RX2DisableSquelch.Size = New System.Drawing.Size(46, 17)
        Me.RX2DisableSquelch.TabIndex = 7
        Me.RX2DisableSquelch.Text = "RX2"
        Me.RX2DisableSquelch.UseVisualStyleBackColor = True
        '
        'OutputDisableGroupBox
        '
        Me.OutputDisableGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OutputDisableGroupBox.Controls.Add(Me.TXDisableOutGroupBox)
        Me.OutputDisableGroupBox.Controls.Add(Me.RXDisableOutGroupBox)
        Me.OutputDisableGroupBox.Location = New System.Drawing.Point(18, 34)
        Me.OutputDisableGroupBox.Name = "OutputDisableGroupBox"
        Me.OutputDisableGroupBox.Size = New System.Drawing.Size(180, 118)
        Me.OutputDisableGroupBox.TabIndex = 10
        Me.OutputDisableGroupBox.TabStop = False
        Me.OutputDisableGroupBox.Text = "Output Disable"
        '
        'TXDisableOutGroupBox
        '
        Me.TXDisableOutGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TXDisableOutGroupBox.Controls.Add(Me.TX1DisableOut)
        Me.TXDisableOutGroupBox.Controls.Add(Me.TX4DisableOut)
        Me.TXDisableOutGroupBox.Controls.Add(Me.TX3DisableOut)
        Me.TXDisableOutGroupBox.Controls.Add(Me.TX2DisableOut)
        Me.TXDisableOutGroupBox.Location = New System.Drawing.Point(6, 19)
        Me.TXDisableOutGroupBox.Name = "TXDisableOutGroupBox"
        Me.TXDisableOutGroupBox.Size = New System.Drawing.Size(81, 95)
        Me.TXDisableOutGroupBox.TabIndex = 3
        Me.TXDisableOutGroupBox.TabStop = False
        Me.TXDisableOutGroupBox.Text = "TX"
        '
        'TX1DisableOut
        '
        Me.TX1DisableOut.AutoCheck = False
        Me.TX1DisableOut.AutoSize = True
        Me.TX1DisableOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX1DisableOut.Location = New System.Drawing.Point(20, 17)
        Me.TX1DisableOut.Name = "TX1DisableOut"
        Me.TX1DisableOut.Size = New System.Drawing.Size(45, 17)
        Me.TX1DisableOut.TabIndex = 0
        Me.TX1DisableOut.TabStop = True
        Me.TX1DisableOut.Text = "TX1"
        Me.TX1DisableOut.UseVisualStyleBackColor = True
        '
        'TX4DisableOut
        '
        Me.TX4DisableOut.AutoCheck = False
        Me.TX4DisableOut.AutoSize = True
        Me.TX4DisableOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX4DisableOut.Location = New System.Drawing.Point(20, 74)
        Me.TX4DisableOut.Name = "TX4DisableOut"
        Me.TX4DisableOut.Size = New System.Drawing.Size(45, 17)
        Me.TX4DisableOut.TabIndex = 7
        Me.TX4DisableOut.TabStop = True
        Me.TX4DisableOut.Text = "TX4"
        Me.TX4DisableOut.UseVisualStyleBackColor = True
        '
        'TX3DisableOut
        '
        Me.TX3DisableOut.AutoCheck = False
        Me.TX3DisableOut.AutoSize = True
        Me.TX3DisableOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX3DisableOut.Location = New System.Drawing.Point(20, 55)
        Me.TX3DisableOut.Name = "TX3DisableOut"
        Me.TX3DisableOut.Size = New System.Drawing.Size(45, 17)
        Me.TX3DisableOut.TabIndex = 8
        Me.TX3DisableOut.TabStop = True
        Me.TX3DisableOut.Text = "TX3"
        Me.TX3DisableOut.UseVisualStyleBackColor = True
        '
        'TX2DisableOut
        '
        Me.TX2DisableOut.AutoCheck = False
        Me.TX2DisableOut.AutoSize = True
        Me.TX2DisableOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TX2DisableOut.Location = New System.Drawing.Point(20, 36)
        Me.TX2DisableOut.Name = "TX2DisableOut"
        Me.TX2DisableOut.Size = New System.Drawing.Size(45, 17)
        Me.TX2DisableOut.TabIndex = 7
        Me.TX2DisableOut.TabStop = True
        Me.TX2DisableOut.Text = "TX2"
        Me.TX2DisableOut.UseVisualStyleBackColor = True
        '
        'RXDisableOutGroupBox
        '
        Me.RXDisableOutGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RXDisableOutGroupBox.Controls.Add(Me.RX1DisableOut)
        Me.RXDisableOutGroupBox.Controls.Add(Me.RX4DisableOut)
        Me.RXDisableOutGroupBox.Controls.Add(Me.RX3DisableOut)
        Me.RXDisableOutGroupBox.Controls.Add(Me.RX2DisableOut)
        Me.RXDisableOutGroupBox.Location = New System.Drawing.Point(93, 19)
        Me.RXDisableOutGroupBox.Name = "RXDisableOutGroupBox"
        Me.RXDisableOutGroupBox.Size = New System.Drawing.Size(81, 95)
        Me.RXDisableOutGroupBox.TabIndex = 9
        Me.RXDisableOutGroupBox.TabStop = False
        Me.RXDisableOutGroupBox.Text = "RX"
        '
        'RX1DisableOut
        '
        Me.RX1DisableOut.AutoCheck = False
        Me.RX1DisableOut.AutoSize = True
        Me.RX1DisableOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RX1DisableOut.Location = New System.Drawing.Point(20, 17)
        Me.RX1DisableOut.Name = "RX1DisableOut"
        Me.RX1DisableOut.Size = New System.Drawing.Size(46, 17)
        Me.RX1DisableOut.TabIndex = 0
        Me.RX1DisableOut.TabStop = True
        Me.RX1DisableOut.Text = "RX1"
        Me.RX1DisableOut.UseVisualStyleBackColor = True
        '
        'RX4DisableOut
        '
        Me.RX4DisableOut.AutoCheck = False
        Me.RX4DisableOut.AutoSize = True
        Me.RX4DisableOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RX4DisableOut.Location = New System.Drawing.Point(20, 74)
        Me.RX4DisableOut.Name = "RX4DisableOut"
        Me.RX4DisableOut.Size = New System.Drawing.Size(46, 17)
        Me.RX4DisableOut.TabIndex = 7
        Me.RX4DisableOut.TabStop = True
        Me.RX4DisableOut.Text = "RX4"
        Me.RX4DisableOut.UseVisualStyleBackColor = True
        '
        'RX3DisableOut
        '
        Me.RX3DisableOut.AutoCheck = False
        Me.RX3DisableOut.AutoSize = True
        Me.RX3DisableOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RX3DisableOut.Location = New System.Drawing.Point(20, 55)
        Me.RX3DisableOut.Name = "RX3DisableOut"
        Me.RX3DisableOut.Size = New System.Drawing.Size(46, 17)
        Me.RX3DisableOut.TabIndex = 8
        Me.RX3DisableOut.TabStop = True
        Me.RX3DisableOut.Text = "RX3"
        Me.RX3DisableOut.UseVisualStyleBackColor = True
        '
        'RX2DisableOut
        '
        Me.RX2DisableOut.AutoCheck = False
        Me.RX2DisableOut.AutoSize = True
        Me.RX2DisableOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RX2DisableOut.Location = New System.Drawing.Point(20, 36)
        Me.RX2DisableOut.Name = "RX2DisableOut"
        Me.RX2DisableOut.Size = New System.Drawing.Size(46, 17)
        Me.RX2DisableOut.TabIndex = 7
        Me.RX2DisableOut.TabStop = True
        Me.RX2DisableOut.Text = "RX2"
        Me.RX2DisableOut.UseVisualStyleBackColor = True
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(64, 484)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(306, 39)
        Me.Label139.TabIndex = 6
        Me.Label139.Text = "Items that are displayed as dim in intensity are not available" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or do not apply to the specific m" & _
            "odule.  See ""Options Available""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "page for vendor supplied features."
        '
        'ControlPowerGroupBox
        '
        Me.ControlPowerGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ControlPowerGroupBox.Controls.Add(Me.EstimatedPower)
        Me.ControlPowerGroupBox.Controls.Add(Me.Label85)
        Me.ControlPowerGroupBox.Controls.Add(Me.PowerFull)
        Me.ControlPowerGroupBox.Controls.Add(Me.PowerLimited)
        Me.ControlPowerGroupBox.Location = New System.Drawing.Point(419, 34)
        Me.ControlPowerGroupBox.Name = "ControlPowerGroupBox"
        Me.ControlPowerGroupBox.Size = New System.Drawing.Size(193, 95)
        Me.ControlPowerGroupBox.TabIndex = 5
        Me.ControlPowerGroupBox.TabStop = False
        Me.ControlPowerGroupBox.Text = "Power"
        '
        'EstimatedPower
        '
        Me.EstimatedPower.Location = New System.Drawing.Point(133, 66)
        Me.EstimatedPower.Name = "EstimatedPower"
        Me.EstimatedPower.Size = New System.Drawing.Size(50, 20)
        Me.EstimatedPower.TabIndex = 3
        Me.EstimatedPower.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(14, 62)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(119, 26)
        Me.Label85.TabIndex = 2
        Me.Label85.Text = "Estimated Power" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vcc_tx (Icc_rx + Icc_tx)"
        '
        'PowerFull
        '
        Me.PowerFull.AutoCheck = False
        Me.PowerFull.AutoSize = True
        Me.PowerFull.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerFull.Location = New System.Drawing.Point(12, 36)
        Me.PowerFull.Name = "PowerFull"
        Me.PowerFull.Size = New System.Drawing.Size(172, 17)
        Me.PowerFull.TabIndex = 1
        Me.PowerFull.TabStop = True
        Me.PowerFull.Text = "Full Power Permitted 3.5W max"
        Me.PowerFull.UseVisualStyleBackColor = True
        '
        'PowerLimited
        '
        Me.PowerLimited.AutoCheck = False
        Me.PowerLimited.AutoSize = True
        Me.PowerLimited.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PowerLimited.Location = New System.Drawing.Point(12, 17)
        Me.PowerLimited.Name = "PowerLimited"
        Me.PowerLimited.Size = New System.Drawing.Size(142, 17)
        Me.PowerLimited.TabIndex = 0
        Me.PowerLimited.TabStop = True
        Me.PowerLimited.Text = "Power Limited 1.5W max"
        Me.PowerLimited.UseVisualStyleBackColor = True
        '
        'RateSelGroupBox
        '
        Me.RateSelGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RateSelGroupBox.Controls.Add(Me.RateByAppGroupBox)
        Me.RateSelGroupBox.Controls.Add(Me.RateByRangeGroupBox)
        Me.RateSelGroupBox.Location = New System.Drawing.Point(18, 172)
        Me.RateSelGroupBox.Name = "RateSelGroupBox"
        Me.RateSelGroupBox.Size = New System.Drawing.Size(369, 286)
        Me.RateSelGroupBox.TabIndex = 0
        Me.RateSelGroupBox.TabStop = False
        Me.RateSelGroupBox.Text = "Rate Select"
        '
        'RateByAppGroupBox
        '
        Me.RateByAppGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RateByAppGroupBox.Controls.Add(Me.RateSelectByAppRX4)
        Me.RateByAppGroupBox.Controls.Add(Me.RateSelectByAppRX3)
        Me.RateByAppGroupBox.Controls.Add(Me.RateSelectByAppRX2)
        Me.RateByAppGroupBox.Controls.Add(Me.RateSelectByAppRX1)
        Me.RateByAppGroupBox.Controls.Add(Me.RateSelectByAppTX4)
        Me.RateByAppGroupBox.Controls.Add(Me.RateSelectByAppTX3)
        Me.RateByAppGroupBox.Controls.Add(Me.RateSelectByAppTX2)
        Me.RateByAppGroupBox.Controls.Add(Me.RateSelectByAppTX1)
        Me.RateByAppGroupBox.Controls.Add(Me.Label41)
        Me.RateByAppGroupBox.Controls.Add(Me.Label42)
        Me.RateByAppGroupBox.Controls.Add(Me.Label43)
        Me.RateByAppGroupBox.Controls.Add(Me.Label44)
        Me.RateByAppGroupBox.Controls.Add(Me.Label81)
        Me.RateByAppGroupBox.Controls.Add(Me.Label82)
        Me.RateByAppGroupBox.Controls.Add(Me.Label83)
        Me.RateByAppGroupBox.Controls.Add(Me.Label84)
        Me.RateByAppGroupBox.Location = New System.Drawing.Point(6, 160)
        Me.RateByAppGroupBox.Name = "RateByAppGroupBox"
        Me.RateByAppGroupBox.Size = New System.Drawing.Size(357, 120)
        Me.RateByAppGroupBox.TabIndex = 47
        Me.RateByAppGroupBox.TabStop = False
        Me.RateByAppGroupBox.Text = "By Application Table"
        '
        'RateSelectByAppRX4
        '
        Me.RateSelectByAppRX4.FormattingEnabled = True
        Me.RateSelectByAppRX4.Items.AddRange(New Object() {"Loaded from module."})
        Me.RateSelectByAppRX4.Location = New System.Drawing.Point(43, 91)
        Me.RateSelectByAppRX4.Name = "RateSelectByAppRX4"
        Me.RateSelectByAppRX4.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectByAppRX4.TabIndex = 50
        Me.RateSelectByAppRX4.Text = "Select Range"
        '
        'RateSelectByAppRX3
        '
        Me.RateSelectByAppRX3.FormattingEnabled = True
        Me.RateSelectByAppRX3.Items.AddRange(New Object() {"Loaded from module."})
        Me.RateSelectByAppRX3.Location = New System.Drawing.Point(43, 67)
        Me.RateSelectByAppRX3.Name = "RateSelectByAppRX3"
        Me.RateSelectByAppRX3.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectByAppRX3.TabIndex = 49
        Me.RateSelectByAppRX3.Text = "Select Range"
        '
        'RateSelectByAppRX2
        '
        Me.RateSelectByAppRX2.FormattingEnabled = True
        Me.RateSelectByAppRX2.Items.AddRange(New Object() {"Loaded from module."})
        Me.RateSelectByAppRX2.Location = New System.Drawing.Point(43, 43)
        Me.RateSelectByAppRX2.Name = "RateSelectByAppRX2"
        Me.RateSelectByAppRX2.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectByAppRX2.TabIndex = 48
        Me.RateSelectByAppRX2.Text = "Select Range"
        '
        'RateSelectByAppRX1
        '
        Me.RateSelectByAppRX1.FormattingEnabled = True
        Me.RateSelectByAppRX1.Items.AddRange(New Object() {"Loaded from module."})
        Me.RateSelectByAppRX1.Location = New System.Drawing.Point(43, 19)
        Me.RateSelectByAppRX1.Name = "RateSelectByAppRX1"
        Me.RateSelectByAppRX1.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectByAppRX1.TabIndex = 47
        Me.RateSelectByAppRX1.Text = "Select Range"
        '
        'RateSelectByAppTX4
        '
        Me.RateSelectByAppTX4.FormattingEnabled = True
        Me.RateSelectByAppTX4.Items.AddRange(New Object() {"Loaded from module."})
        Me.RateSelectByAppTX4.Location = New System.Drawing.Point(232, 91)
        Me.RateSelectByAppTX4.Name = "RateSelectByAppTX4"
        Me.RateSelectByAppTX4.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectByAppTX4.TabIndex = 46
        Me.RateSelectByAppTX4.Text = "Select Range"
        '
        'RateSelectByAppTX3
        '
        Me.RateSelectByAppTX3.FormattingEnabled = True
        Me.RateSelectByAppTX3.Items.AddRange(New Object() {"Loaded from module."})
        Me.RateSelectByAppTX3.Location = New System.Drawing.Point(232, 67)
        Me.RateSelectByAppTX3.Name = "RateSelectByAppTX3"
        Me.RateSelectByAppTX3.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectByAppTX3.TabIndex = 45
        Me.RateSelectByAppTX3.Text = "Select Range"
        '
        'RateSelectByAppTX2
        '
        Me.RateSelectByAppTX2.FormattingEnabled = True
        Me.RateSelectByAppTX2.Items.AddRange(New Object() {"Loaded from module."})
        Me.RateSelectByAppTX2.Location = New System.Drawing.Point(232, 43)
        Me.RateSelectByAppTX2.Name = "RateSelectByAppTX2"
        Me.RateSelectByAppTX2.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectByAppTX2.TabIndex = 44
        Me.RateSelectByAppTX2.Text = "Select Range"
        '
        'RateSelectByAppTX1
        '
        Me.RateSelectByAppTX1.FormattingEnabled = True
        Me.RateSelectByAppTX1.Items.AddRange(New Object() {"Loaded from module."})
        Me.RateSelectByAppTX1.Location = New System.Drawing.Point(232, 19)
        Me.RateSelectByAppTX1.Name = "RateSelectByAppTX1"
        Me.RateSelectByAppTX1.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectByAppTX1.TabIndex = 39
        Me.RateSelectByAppTX1.Text = "Select Range"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(199, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(27, 13)
        Me.Label41.TabIndex = 40
        Me.Label41.Text = "TX1"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(199, 46)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(27, 13)
        Me.Label42.TabIndex = 41
        Me.Label42.Text = "TX2"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(199, 70)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(27, 13)
        Me.Label43.TabIndex = 42
        Me.Label43.Text = "TX3"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(199, 94)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(27, 13)
        Me.Label44.TabIndex = 43
        Me.Label44.Text = "TX4"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(10, 22)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(28, 13)
        Me.Label81.TabIndex = 32
        Me.Label81.Text = "RX1"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(10, 46)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(28, 13)
        Me.Label82.TabIndex = 33
        Me.Label82.Text = "RX2"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(10, 70)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(28, 13)
        Me.Label83.TabIndex = 34
        Me.Label83.Text = "RX3"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(10, 94)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(28, 13)
        Me.Label84.TabIndex = 35
        Me.Label84.Text = "RX4"
        '
        'RateByRangeGroupBox
        '
        Me.RateByRangeGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RateByRangeGroupBox.Controls.Add(Me.RateSelectRangeTX4)
        Me.RateByRangeGroupBox.Controls.Add(Me.RateSelectRangeTX3)
        Me.RateByRangeGroupBox.Controls.Add(Me.RateSelectRangeTX2)
        Me.RateByRangeGroupBox.Controls.Add(Me.RateSelectRangeTX1)
        Me.RateByRangeGroupBox.Controls.Add(Me.Label77)
        Me.RateByRangeGroupBox.Controls.Add(Me.Label78)
        Me.RateByRangeGroupBox.Controls.Add(Me.Label79)
        Me.RateByRangeGroupBox.Controls.Add(Me.Label80)
        Me.RateByRangeGroupBox.Controls.Add(Me.RateSelectRangeRX4)
        Me.RateByRangeGroupBox.Controls.Add(Me.RateSelectRangeRX3)
        Me.RateByRangeGroupBox.Controls.Add(Me.RateSelectRangeRX2)
        Me.RateByRangeGroupBox.Controls.Add(Me.RateSelectRangeRX1)
        Me.RateByRangeGroupBox.Controls.Add(Me.Label48)
        Me.RateByRangeGroupBox.Controls.Add(Me.Label47)
        Me.RateByRangeGroupBox.Controls.Add(Me.Label46)
        Me.RateByRangeGroupBox.Controls.Add(Me.Label45)
        Me.RateByRangeGroupBox.Location = New System.Drawing.Point(6, 24)
        Me.RateByRangeGroupBox.Name = "RateByRangeGroupBox"
        Me.RateByRangeGroupBox.Size = New System.Drawing.Size(357, 120)
        Me.RateByRangeGroupBox.TabIndex = 0
        Me.RateByRangeGroupBox.TabStop = False
        Me.RateByRangeGroupBox.Text = "By Rate Range"
        '
        'RateSelectRangeTX4
        '
        Me.RateSelectRangeTX4.FormattingEnabled = True
        Me.RateSelectRangeTX4.Items.AddRange(New Object() {"Below 2.2Gbps", "2.2Gbps - 6.6Gbps", "Above 6.6Gbps", "Reserved"})
        Me.RateSelectRangeTX4.Location = New System.Drawing.Point(232, 91)
        Me.RateSelectRangeTX4.Name = "RateSelectRangeTX4"
        Me.RateSelectRangeTX4.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectRangeTX4.TabIndex = 46
        Me.RateSelectRangeTX4.Text = "Select Range"
        '
        'RateSelectRangeTX3
        '
        Me.RateSelectRangeTX3.FormattingEnabled = True
        Me.RateSelectRangeTX3.Items.AddRange(New Object() {"Below 2.2Gbps", "2.2Gbps - 6.6Gbps", "Above 6.6Gbps", "Reserved"})
        Me.RateSelectRangeTX3.Location = New System.Drawing.Point(232, 67)
        Me.RateSelectRangeTX3.Name = "RateSelectRangeTX3"
        Me.RateSelectRangeTX3.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectRangeTX3.TabIndex = 45
        Me.RateSelectRangeTX3.Text = "Select Range"
        '
        'RateSelectRangeTX2
        '
        Me.RateSelectRangeTX2.FormattingEnabled = True
        Me.RateSelectRangeTX2.Items.AddRange(New Object() {"Below 2.2Gbps", "2.2Gbps - 6.6Gbps", "Above 6.6Gbps", "Reserved"})
        Me.RateSelectRangeTX2.Location = New System.Drawing.Point(232, 43)
        Me.RateSelectRangeTX2.Name = "RateSelectRangeTX2"
        Me.RateSelectRangeTX2.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectRangeTX2.TabIndex = 44
        Me.RateSelectRangeTX2.Text = "Select Range"
        '
        'RateSelectRangeTX1
        '
        Me.RateSelectRangeTX1.FormattingEnabled = True
        Me.RateSelectRangeTX1.Items.AddRange(New Object() {"Below 2.2Gbps", "2.2Gbps - 6.6Gbps", "Above 6.6Gbps", "Reserved"})
        Me.RateSelectRangeTX1.Location = New System.Drawing.Point(232, 19)
        Me.RateSelectRangeTX1.Name = "RateSelectRangeTX1"
        Me.RateSelectRangeTX1.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectRangeTX1.TabIndex = 39
        Me.RateSelectRangeTX1.Text = "Select Range"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(199, 22)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(27, 13)
        Me.Label77.TabIndex = 40
        Me.Label77.Text = "TX1"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(199, 46)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(27, 13)
        Me.Label78.TabIndex = 41
        Me.Label78.Text = "TX2"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(199, 70)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(27, 13)
        Me.Label79.TabIndex = 42
        Me.Label79.Text = "TX3"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(199, 94)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(27, 13)
        Me.Label80.TabIndex = 43
        Me.Label80.Text = "TX4"
        '
        'RateSelectRangeRX4
        '
        Me.RateSelectRangeRX4.FormattingEnabled = True
        Me.RateSelectRangeRX4.Items.AddRange(New Object() {"Below 2.2Gbps", "2.2Gbps - 6.6Gbps", "Above 6.6Gbps", "Reserved"})
        Me.RateSelectRangeRX4.Location = New System.Drawing.Point(43, 91)
        Me.RateSelectRangeRX4.Name = "RateSelectRangeRX4"
        Me.RateSelectRangeRX4.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectRangeRX4.TabIndex = 38
        Me.RateSelectRangeRX4.Text = "Select Range"
        '
        'RateSelectRangeRX3
        '
        Me.RateSelectRangeRX3.FormattingEnabled = True
        Me.RateSelectRangeRX3.Items.AddRange(New Object() {"Below 2.2Gbps", "2.2Gbps - 6.6Gbps", "Above 6.6Gbps", "Reserved"})
        Me.RateSelectRangeRX3.Location = New System.Drawing.Point(43, 67)
        Me.RateSelectRangeRX3.Name = "RateSelectRangeRX3"
        Me.RateSelectRangeRX3.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectRangeRX3.TabIndex = 37
        Me.RateSelectRangeRX3.Text = "Select Range"
        '
        'RateSelectRangeRX2
        '
        Me.RateSelectRangeRX2.FormattingEnabled = True
        Me.RateSelectRangeRX2.Items.AddRange(New Object() {"Below 2.2Gbps", "2.2Gbps - 6.6Gbps", "Above 6.6Gbps", "Reserved"})
        Me.RateSelectRangeRX2.Location = New System.Drawing.Point(43, 43)
        Me.RateSelectRangeRX2.Name = "RateSelectRangeRX2"
        Me.RateSelectRangeRX2.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectRangeRX2.TabIndex = 36
        Me.RateSelectRangeRX2.Text = "Select Range"
        '
        'RateSelectRangeRX1
        '
        Me.RateSelectRangeRX1.FormattingEnabled = True
        Me.RateSelectRangeRX1.Items.AddRange(New Object() {"Below 2.2Gbps", "2.2Gbps - 6.6Gbps", "Above 6.6Gbps", "Reserved"})
        Me.RateSelectRangeRX1.Location = New System.Drawing.Point(43, 19)
        Me.RateSelectRangeRX1.Name = "RateSelectRangeRX1"
        Me.RateSelectRangeRX1.Size = New System.Drawing.Size(115, 21)
        Me.RateSelectRangeRX1.TabIndex = 0
        Me.RateSelectRangeRX1.Text = "Select Range"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 22)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(28, 13)
        Me.Label48.TabIndex = 32
        Me.Label48.Text = "RX1"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
    End Sub

End Class
