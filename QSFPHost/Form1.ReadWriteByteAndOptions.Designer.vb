Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeReadWriteByteAndOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'PasswordEnter
        '
        Me.PasswordEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordEnter.Location = New System.Drawing.Point(202, 34)
        Me.PasswordEnter.Name = "PasswordEnter"
        Me.PasswordEnter.Size = New System.Drawing.Size(55, 25)
        Me.PasswordEnter.TabIndex = 17
        Me.PasswordEnter.Text = "Enter"
        Me.PasswordEnter.UseVisualStyleBackColor = True
        '
        'MemoryGroupBox1
        '
        Me.MemoryGroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MemoryGroupBox1.Controls.Add(Me.MemSelectUpper03)
        Me.MemoryGroupBox1.Controls.Add(Me.MemSelectUpper00)
        Me.MemoryGroupBox1.Controls.Add(Me.MemSelectUpper02)
        Me.MemoryGroupBox1.Controls.Add(Me.MemSelectUpper01)
        Me.MemoryGroupBox1.Location = New System.Drawing.Point(31, 43)
        Me.MemoryGroupBox1.Name = "MemoryGroupBox1"
        Me.MemoryGroupBox1.Size = New System.Drawing.Size(265, 141)
        Me.MemoryGroupBox1.TabIndex = 17
        Me.MemoryGroupBox1.TabStop = False
        Me.MemoryGroupBox1.Text = "Memory Location"
        '
        'MemSelectUpper03
        '
        Me.MemSelectUpper03.AutoSize = True
        Me.MemSelectUpper03.Location = New System.Drawing.Point(28, 112)
        Me.MemSelectUpper03.Name = "MemSelectUpper03"
        Me.MemSelectUpper03.Size = New System.Drawing.Size(97, 17)
        Me.MemSelectUpper03.TabIndex = 4
        Me.MemSelectUpper03.TabStop = True
        Me.MemSelectUpper03.Text = "Upper Page 03"
        Me.MemSelectUpper03.UseVisualStyleBackColor = True
        '
        'MemSelectUpper00
        '
        Me.MemSelectUpper00.AutoSize = True
        Me.MemSelectUpper00.Location = New System.Drawing.Point(28, 25)
        Me.MemSelectUpper00.Name = "MemSelectUpper00"
        Me.MemSelectUpper00.Size = New System.Drawing.Size(97, 17)
        Me.MemSelectUpper00.TabIndex = 1
        Me.MemSelectUpper00.TabStop = True
        Me.MemSelectUpper00.Text = "Upper Page 00"
        Me.MemSelectUpper00.UseVisualStyleBackColor = True
        '
        'MemSelectUpper02
        '
        Me.MemSelectUpper02.AutoSize = True
        Me.MemSelectUpper02.Location = New System.Drawing.Point(28, 83)
        Me.MemSelectUpper02.Name = "MemSelectUpper02"
        Me.MemSelectUpper02.Size = New System.Drawing.Size(145, 17)
        Me.MemSelectUpper02.TabIndex = 3
        Me.MemSelectUpper02.TabStop = True
        Me.MemSelectUpper02.Text = "Upper Page 02 (Optional)"
        Me.MemSelectUpper02.UseVisualStyleBackColor = True
        '
        'MemSelectUpper01
        '
        Me.MemSelectUpper01.AutoSize = True
        Me.MemSelectUpper01.Location = New System.Drawing.Point(28, 54)
        Me.MemSelectUpper01.Name = "MemSelectUpper01"
        Me.MemSelectUpper01.Size = New System.Drawing.Size(145, 17)
        Me.MemSelectUpper01.TabIndex = 2
        Me.MemSelectUpper01.TabStop = True
        Me.MemSelectUpper01.Text = "Upper Page 01 (Optional)"
        Me.MemSelectUpper01.UseVisualStyleBackColor = True
        '
        'MultiByteGroupBox
        '
        Me.MultiByteGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MultiByteGroupBox.Controls.Add(Me.MultiByteDisplay)
        Me.MultiByteGroupBox.Controls.Add(Me.Label142)
        Me.MultiByteGroupBox.Controls.Add(Me.MultiByteCount)
        Me.MultiByteGroupBox.Controls.Add(Me.Label151)
        Me.MultiByteGroupBox.Controls.Add(Me.Label138)
        Me.MultiByteGroupBox.Controls.Add(Me.MultiByteStartAddr)
        Me.MultiByteGroupBox.Controls.Add(Me.MultiByteRead)
        Me.MultiByteGroupBox.Controls.Add(Me.Label148)
        Me.MultiByteGroupBox.Controls.Add(Me.Label149)
        Me.MultiByteGroupBox.Controls.Add(Me.Label150)
        Me.MultiByteGroupBox.Location = New System.Drawing.Point(347, 43)
        Me.MultiByteGroupBox.Name = "MultiByteGroupBox"
        Me.MultiByteGroupBox.Size = New System.Drawing.Size(265, 418)
        Me.MultiByteGroupBox.TabIndex = 16
        Me.MultiByteGroupBox.TabStop = False
        Me.MultiByteGroupBox.Text = "Multi-Byte Read"
        '
        'MultiByteDisplay
        '
        Me.MultiByteDisplay.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiByteDisplay.FormattingEnabled = True
        Me.MultiByteDisplay.ItemHeight = 14
        Me.MultiByteDisplay.Location = New System.Drawing.Point(6, 124)
        Me.MultiByteDisplay.Name = "MultiByteDisplay"
        Me.MultiByteDisplay.ScrollAlwaysVisible = True
        Me.MultiByteDisplay.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.MultiByteDisplay.Size = New System.Drawing.Size(253, 284)
        Me.MultiByteDisplay.TabIndex = 17
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(11, 106)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(45, 13)
        Me.Label142.TabIndex = 18
        Me.Label142.Text = "Address"
        '
        'MultiByteCount
        '
        Me.MultiByteCount.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiByteCount.Location = New System.Drawing.Point(120, 65)
        Me.MultiByteCount.Name = "MultiByteCount"
        Me.MultiByteCount.Size = New System.Drawing.Size(40, 20)
        Me.MultiByteCount.TabIndex = 17
        Me.MultiByteCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(111, 31)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(59, 26)
        Me.Label151.TabIndex = 16
        Me.Label151.Text = "Byte Count" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(decimal)"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(15, 31)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(84, 26)
        Me.Label138.TabIndex = 15
        Me.Label138.Text = "Starting Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(decimal)"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MultiByteStartAddr
        '
        Me.MultiByteStartAddr.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiByteStartAddr.Location = New System.Drawing.Point(36, 64)
        Me.MultiByteStartAddr.Name = "MultiByteStartAddr"
        Me.MultiByteStartAddr.Size = New System.Drawing.Size(40, 20)
        Me.MultiByteStartAddr.TabIndex = 14
        Me.MultiByteStartAddr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MultiByteRead
        '
        Me.MultiByteRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiByteRead.Location = New System.Drawing.Point(187, 63)
        Me.MultiByteRead.Name = "MultiByteRead"
        Me.MultiByteRead.Size = New System.Drawing.Size(55, 25)
        Me.MultiByteRead.TabIndex = 12
        Me.MultiByteRead.Text = "Read"
        Me.MultiByteRead.UseVisualStyleBackColor = True
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(130, 106)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(36, 13)
        Me.Label148.TabIndex = 6
        Me.Label148.Text = "Binary"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(73, 106)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(26, 13)
        Me.Label149.TabIndex = 5
        Me.Label149.Text = "Hex"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(196, 106)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(34, 13)
        Me.Label150.TabIndex = 4
        Me.Label150.Text = "ASCII"
        '
        'SingleByteGroupBox
        '
        Me.SingleByteGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SingleByteGroupBox.Controls.Add(Me.Label147)
        Me.SingleByteGroupBox.Controls.Add(Me.Label146)
        Me.SingleByteGroupBox.Controls.Add(Me.Label141)
        Me.SingleByteGroupBox.Controls.Add(Me.SingleByteAddress)
        Me.SingleByteGroupBox.Controls.Add(Me.SingleByteWrite)
        Me.SingleByteGroupBox.Controls.Add(Me.SingleByteRead)
        Me.SingleByteGroupBox.Controls.Add(Me.SingleByteBinary)
        Me.SingleByteGroupBox.Controls.Add(Me.SingleByteHex)
        Me.SingleByteGroupBox.Controls.Add(Me.Label145)
        Me.SingleByteGroupBox.Controls.Add(Me.Label144)
        Me.SingleByteGroupBox.Controls.Add(Me.Label143)
        Me.SingleByteGroupBox.Controls.Add(Me.SingleByteASCII)
        Me.SingleByteGroupBox.Location = New System.Drawing.Point(31, 200)
        Me.SingleByteGroupBox.Name = "SingleByteGroupBox"
        Me.SingleByteGroupBox.Size = New System.Drawing.Size(265, 165)
        Me.SingleByteGroupBox.TabIndex = 12
        Me.SingleByteGroupBox.TabStop = False
        Me.SingleByteGroupBox.Text = "Single Byte"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(115, 55)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(89, 13)
        Me.Label147.TabIndex = 16
        Me.Label147.Text = "Memory Contents"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(15, 55)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(49, 26)
        Me.Label146.TabIndex = 15
        Me.Label146.Text = "Address" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(decimal)"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(61, 31)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(143, 13)
        Me.Label141.TabIndex = 2
        Me.Label141.Text = "Enter ASCII or Hex or Binary."
        '
        'SingleByteAddress
        '
        Me.SingleByteAddress.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleByteAddress.Location = New System.Drawing.Point(19, 84)
        Me.SingleByteAddress.MaxLength = 10
        Me.SingleByteAddress.Name = "SingleByteAddress"
        Me.SingleByteAddress.Size = New System.Drawing.Size(40, 20)
        Me.SingleByteAddress.TabIndex = 14
        Me.SingleByteAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SingleByteWrite
        '
        Me.SingleByteWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleByteWrite.Location = New System.Drawing.Point(160, 124)
        Me.SingleByteWrite.Name = "SingleByteWrite"
        Me.SingleByteWrite.Size = New System.Drawing.Size(55, 25)
        Me.SingleByteWrite.TabIndex = 13
        Me.SingleByteWrite.Text = "Write"
        Me.SingleByteWrite.UseVisualStyleBackColor = True
        '
        'SingleByteRead
        '
        Me.SingleByteRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleByteRead.Location = New System.Drawing.Point(53, 124)
        Me.SingleByteRead.Name = "SingleByteRead"
        Me.SingleByteRead.Size = New System.Drawing.Size(55, 25)
        Me.SingleByteRead.TabIndex = 12
        Me.SingleByteRead.Text = "Read"
        Me.SingleByteRead.UseVisualStyleBackColor = True
        '
        'SingleByteBinary
        '
        Me.SingleByteBinary.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleByteBinary.Location = New System.Drawing.Point(122, 84)
        Me.SingleByteBinary.MaxLength = 20
        Me.SingleByteBinary.Name = "SingleByteBinary"
        Me.SingleByteBinary.Size = New System.Drawing.Size(75, 20)
        Me.SingleByteBinary.TabIndex = 8
        Me.SingleByteBinary.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SingleByteHex
        '
        Me.SingleByteHex.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleByteHex.Location = New System.Drawing.Point(76, 84)
        Me.SingleByteHex.MaxLength = 10
        Me.SingleByteHex.Name = "SingleByteHex"
        Me.SingleByteHex.Size = New System.Drawing.Size(30, 20)
        Me.SingleByteHex.TabIndex = 7
        Me.SingleByteHex.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(141, 68)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(36, 13)
        Me.Label145.TabIndex = 6
        Me.Label145.Text = "Binary"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(78, 68)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(26, 13)
        Me.Label144.TabIndex = 5
        Me.Label144.Text = "Hex"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(213, 68)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(34, 13)
        Me.Label143.TabIndex = 4
        Me.Label143.Text = "ASCII"
        '
        'SingleByteASCII
        '
        Me.SingleByteASCII.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleByteASCII.Location = New System.Drawing.Point(213, 84)
        Me.SingleByteASCII.MaxLength = 10
        Me.SingleByteASCII.Name = "SingleByteASCII"
        Me.SingleByteASCII.Size = New System.Drawing.Size(30, 20)
        Me.SingleByteASCII.TabIndex = 1
        Me.SingleByteASCII.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OptionsAvailable
        '
        Me.OptionsAvailable.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptionsAvailable.Controls.Add(Me.OptionsGroupBox)
        Me.OptionsAvailable.Location = New System.Drawing.Point(4, 22)
        Me.OptionsAvailable.Name = "OptionsAvailable"
        Me.OptionsAvailable.Size = New System.Drawing.Size(646, 575)
        Me.OptionsAvailable.TabIndex = 7
        Me.OptionsAvailable.Text = "Options Available"
        Me.OptionsAvailable.UseVisualStyleBackColor = True
        '
        'OptionsGroupBox
        '
        Me.OptionsGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptionsGroupBox.Controls.Add(Me.OptUpperMem02NO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptUpperMem01NO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptRateByAppNO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptRateSelNO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxLOS_NO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxSquelchPaveNO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxSquelchOMA_NO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxFaultNO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxOutDisableNO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxSquelchDisableNO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxSquelchNO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptRxOutDisableNO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptRxSquelchNO_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptUpperMem02YES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptUpperMem01YES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptRateByAppYES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptRateSelYES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxLOS_YES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxSquelchPaveYES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxSquelchOMA_YES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxFaultYES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxOutDisableYES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxSquelchDisableYES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptTxSquelchYES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptRxOutDisableYES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.OptRxSquelchYES_LED)
        Me.OptionsGroupBox.Controls.Add(Me.Label155)
        Me.OptionsGroupBox.Controls.Add(Me.Label134)
        Me.OptionsGroupBox.Controls.Add(Me.Label135)
        Me.OptionsGroupBox.Controls.Add(Me.Label132)
        Me.OptionsGroupBox.Controls.Add(Me.Label131)
        Me.OptionsGroupBox.Controls.Add(Me.Label130)
        Me.OptionsGroupBox.Controls.Add(Me.Label119)
        Me.OptionsGroupBox.Controls.Add(Me.Label129)
        Me.OptionsGroupBox.Controls.Add(Me.Label128)
        Me.OptionsGroupBox.Controls.Add(Me.Label127)
        Me.OptionsGroupBox.Controls.Add(Me.Label126)
        Me.OptionsGroupBox.Controls.Add(Me.Label125)
        Me.OptionsGroupBox.Controls.Add(Me.Label124)
        Me.OptionsGroupBox.Controls.Add(Me.Label123)
        Me.OptionsGroupBox.Controls.Add(Me.Label122)
        Me.OptionsGroupBox.Controls.Add(Me.Label121)
        Me.OptionsGroupBox.Controls.Add(Me.Label120)
        Me.OptionsGroupBox.Controls.Add(Me.Label118)
        Me.OptionsGroupBox.Location = New System.Drawing.Point(210, 51)
        Me.OptionsGroupBox.Name = "OptionsGroupBox"
        Me.OptionsGroupBox.Size = New System.Drawing.Size(193, 315)
        Me.OptionsGroupBox.TabIndex = 54
        Me.OptionsGroupBox.TabStop = False
        Me.OptionsGroupBox.Text = "Options Available"
        '
        'OptUpperMem02NO_LED
        '
        Me.OptUpperMem02NO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptUpperMem02NO_LED.color = LED.LedState.Green
        Me.OptUpperMem02NO_LED.lit = True
        Me.OptUpperMem02NO_LED.Location = New System.Drawing.Point(153, 295)
        Me.OptUpperMem02NO_LED.Name = "OptUpperMem02NO_LED"
        Me.OptUpperMem02NO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptUpperMem02NO_LED.TabIndex = 116
        '
        'OptUpperMem01NO_LED
        '
        Me.OptUpperMem01NO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptUpperMem01NO_LED.color = LED.LedState.Green
        Me.OptUpperMem01NO_LED.lit = True
        Me.OptUpperMem01NO_LED.Location = New System.Drawing.Point(153, 277)
        Me.OptUpperMem01NO_LED.Name = "OptUpperMem01NO_LED"
        Me.OptUpperMem01NO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptUpperMem01NO_LED.TabIndex = 115
        '
        'OptRateByAppNO_LED
        '
        Me.OptRateByAppNO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptRateByAppNO_LED.color = LED.LedState.Green
        Me.OptRateByAppNO_LED.lit = True
        Me.OptRateByAppNO_LED.Location = New System.Drawing.Point(153, 249)
        Me.OptRateByAppNO_LED.Name = "OptRateByAppNO_LED"
        Me.OptRateByAppNO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptRateByAppNO_LED.TabIndex = 114
        '
        'OptRateSelNO_LED
        '
        Me.OptRateSelNO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptRateSelNO_LED.color = LED.LedState.Green
        Me.OptRateSelNO_LED.lit = True
        Me.OptRateSelNO_LED.Location = New System.Drawing.Point(153, 231)
        Me.OptRateSelNO_LED.Name = "OptRateSelNO_LED"
        Me.OptRateSelNO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptRateSelNO_LED.TabIndex = 113
        '
        'OptTxLOS_NO_LED
        '
        Me.OptTxLOS_NO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxLOS_NO_LED.color = LED.LedState.Green
        Me.OptTxLOS_NO_LED.lit = True
        Me.OptTxLOS_NO_LED.Location = New System.Drawing.Point(153, 198)
        Me.OptTxLOS_NO_LED.Name = "OptTxLOS_NO_LED"
        Me.OptTxLOS_NO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxLOS_NO_LED.TabIndex = 112
        '
        'OptTxSquelchPaveNO_LED
        '
        Me.OptTxSquelchPaveNO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxSquelchPaveNO_LED.color = LED.LedState.Green
        Me.OptTxSquelchPaveNO_LED.lit = True
        Me.OptTxSquelchPaveNO_LED.Location = New System.Drawing.Point(153, 180)
        Me.OptTxSquelchPaveNO_LED.Name = "OptTxSquelchPaveNO_LED"
        Me.OptTxSquelchPaveNO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxSquelchPaveNO_LED.TabIndex = 111
        '
        'OptTxSquelchOMA_NO_LED
        '
        Me.OptTxSquelchOMA_NO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxSquelchOMA_NO_LED.color = LED.LedState.Green
        Me.OptTxSquelchOMA_NO_LED.lit = True
        Me.OptTxSquelchOMA_NO_LED.Location = New System.Drawing.Point(153, 162)
        Me.OptTxSquelchOMA_NO_LED.Name = "OptTxSquelchOMA_NO_LED"
        Me.OptTxSquelchOMA_NO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxSquelchOMA_NO_LED.TabIndex = 110
        '
        'OptTxFaultNO_LED
        '
        Me.OptTxFaultNO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxFaultNO_LED.color = LED.LedState.Green
        Me.OptTxFaultNO_LED.lit = True
        Me.OptTxFaultNO_LED.Location = New System.Drawing.Point(153, 144)
        Me.OptTxFaultNO_LED.Name = "OptTxFaultNO_LED"
        Me.OptTxFaultNO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxFaultNO_LED.TabIndex = 109
        '
        'OptTxOutDisableNO_LED
        '
        Me.OptTxOutDisableNO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxOutDisableNO_LED.color = LED.LedState.Green
        Me.OptTxOutDisableNO_LED.lit = True
        Me.OptTxOutDisableNO_LED.Location = New System.Drawing.Point(153, 126)
        Me.OptTxOutDisableNO_LED.Name = "OptTxOutDisableNO_LED"
        Me.OptTxOutDisableNO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxOutDisableNO_LED.TabIndex = 108
        '
        'OptTxSquelchDisableNO_LED
        '
        Me.OptTxSquelchDisableNO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxSquelchDisableNO_LED.color = LED.LedState.Green
        Me.OptTxSquelchDisableNO_LED.lit = True
        Me.OptTxSquelchDisableNO_LED.Location = New System.Drawing.Point(153, 108)
        Me.OptTxSquelchDisableNO_LED.Name = "OptTxSquelchDisableNO_LED"
        Me.OptTxSquelchDisableNO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxSquelchDisableNO_LED.TabIndex = 107
        '
        'OptTxSquelchNO_LED
        '
        Me.OptTxSquelchNO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxSquelchNO_LED.color = LED.LedState.Green
        Me.OptTxSquelchNO_LED.lit = True
        Me.OptTxSquelchNO_LED.Location = New System.Drawing.Point(153, 90)
        Me.OptTxSquelchNO_LED.Name = "OptTxSquelchNO_LED"
        Me.OptTxSquelchNO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxSquelchNO_LED.TabIndex = 106
        '
        'OptRxOutDisableNO_LED
        '
        Me.OptRxOutDisableNO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptRxOutDisableNO_LED.color = LED.LedState.Green
        Me.OptRxOutDisableNO_LED.lit = True
        Me.OptRxOutDisableNO_LED.Location = New System.Drawing.Point(153, 57)
        Me.OptRxOutDisableNO_LED.Name = "OptRxOutDisableNO_LED"
        Me.OptRxOutDisableNO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptRxOutDisableNO_LED.TabIndex = 105
        '
        'OptRxSquelchNO_LED
        '
        Me.OptRxSquelchNO_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptRxSquelchNO_LED.color = LED.LedState.Green
        Me.OptRxSquelchNO_LED.lit = True
        Me.OptRxSquelchNO_LED.Location = New System.Drawing.Point(153, 39)
        Me.OptRxSquelchNO_LED.Name = "OptRxSquelchNO_LED"
        Me.OptRxSquelchNO_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptRxSquelchNO_LED.TabIndex = 104
        '
        'OptUpperMem02YES_LED
        '
        Me.OptUpperMem02YES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptUpperMem02YES_LED.color = LED.LedState.Green
        Me.OptUpperMem02YES_LED.lit = True
        Me.OptUpperMem02YES_LED.Location = New System.Drawing.Point(121, 295)
        Me.OptUpperMem02YES_LED.Name = "OptUpperMem02YES_LED"
        Me.OptUpperMem02YES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptUpperMem02YES_LED.TabIndex = 103
        '
        'OptUpperMem01YES_LED
        '
        Me.OptUpperMem01YES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptUpperMem01YES_LED.color = LED.LedState.Green
        Me.OptUpperMem01YES_LED.lit = True
        Me.OptUpperMem01YES_LED.Location = New System.Drawing.Point(121, 277)
        Me.OptUpperMem01YES_LED.Name = "OptUpperMem01YES_LED"
        Me.OptUpperMem01YES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptUpperMem01YES_LED.TabIndex = 102
        '
        'OptRateByAppYES_LED
        '
        Me.OptRateByAppYES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptRateByAppYES_LED.color = LED.LedState.Green
        Me.OptRateByAppYES_LED.lit = True
        Me.OptRateByAppYES_LED.Location = New System.Drawing.Point(121, 249)
        Me.OptRateByAppYES_LED.Name = "OptRateByAppYES_LED"
        Me.OptRateByAppYES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptRateByAppYES_LED.TabIndex = 101
        '
        'OptRateSelYES_LED
        '
        Me.OptRateSelYES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptRateSelYES_LED.color = LED.LedState.Green
        Me.OptRateSelYES_LED.lit = True
        Me.OptRateSelYES_LED.Location = New System.Drawing.Point(121, 231)
        Me.OptRateSelYES_LED.Name = "OptRateSelYES_LED"
        Me.OptRateSelYES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptRateSelYES_LED.TabIndex = 100
        '
        'OptTxLOS_YES_LED
        '
        Me.OptTxLOS_YES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxLOS_YES_LED.color = LED.LedState.Green
        Me.OptTxLOS_YES_LED.lit = True
        Me.OptTxLOS_YES_LED.Location = New System.Drawing.Point(121, 198)
        Me.OptTxLOS_YES_LED.Name = "OptTxLOS_YES_LED"
        Me.OptTxLOS_YES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxLOS_YES_LED.TabIndex = 99
        '
        'OptTxSquelchPaveYES_LED
        '
        Me.OptTxSquelchPaveYES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxSquelchPaveYES_LED.color = LED.LedState.Green
        Me.OptTxSquelchPaveYES_LED.lit = True
        Me.OptTxSquelchPaveYES_LED.Location = New System.Drawing.Point(121, 180)
        Me.OptTxSquelchPaveYES_LED.Name = "OptTxSquelchPaveYES_LED"
        Me.OptTxSquelchPaveYES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxSquelchPaveYES_LED.TabIndex = 98
        '
        'OptTxSquelchOMA_YES_LED
        '
        Me.OptTxSquelchOMA_YES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxSquelchOMA_YES_LED.color = LED.LedState.Green
        Me.OptTxSquelchOMA_YES_LED.lit = True
        Me.OptTxSquelchOMA_YES_LED.Location = New System.Drawing.Point(121, 162)
        Me.OptTxSquelchOMA_YES_LED.Name = "OptTxSquelchOMA_YES_LED"
        Me.OptTxSquelchOMA_YES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxSquelchOMA_YES_LED.TabIndex = 97
        '
        'OptTxFaultYES_LED
        '
        Me.OptTxFaultYES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxFaultYES_LED.color = LED.LedState.Green
        Me.OptTxFaultYES_LED.lit = True
        Me.OptTxFaultYES_LED.Location = New System.Drawing.Point(121, 144)
        Me.OptTxFaultYES_LED.Name = "OptTxFaultYES_LED"
        Me.OptTxFaultYES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxFaultYES_LED.TabIndex = 96
        '
        'OptTxOutDisableYES_LED
        '
        Me.OptTxOutDisableYES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxOutDisableYES_LED.color = LED.LedState.Green
        Me.OptTxOutDisableYES_LED.lit = True
        Me.OptTxOutDisableYES_LED.Location = New System.Drawing.Point(121, 126)
        Me.OptTxOutDisableYES_LED.Name = "OptTxOutDisableYES_LED"
        Me.OptTxOutDisableYES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxOutDisableYES_LED.TabIndex = 95
        '
        'OptTxSquelchDisableYES_LED
        '
        Me.OptTxSquelchDisableYES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxSquelchDisableYES_LED.color = LED.LedState.Green
        Me.OptTxSquelchDisableYES_LED.lit = True
        Me.OptTxSquelchDisableYES_LED.Location = New System.Drawing.Point(121, 108)
        Me.OptTxSquelchDisableYES_LED.Name = "OptTxSquelchDisableYES_LED"
        Me.OptTxSquelchDisableYES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxSquelchDisableYES_LED.TabIndex = 94
        '
        'OptTxSquelchYES_LED
        '
        Me.OptTxSquelchYES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptTxSquelchYES_LED.color = LED.LedState.Green
        Me.OptTxSquelchYES_LED.lit = True
        Me.OptTxSquelchYES_LED.Location = New System.Drawing.Point(121, 90)
        Me.OptTxSquelchYES_LED.Name = "OptTxSquelchYES_LED"
        Me.OptTxSquelchYES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptTxSquelchYES_LED.TabIndex = 93
        '
        'OptRxOutDisableYES_LED
        '
        Me.OptRxOutDisableYES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptRxOutDisableYES_LED.color = LED.LedState.Green
        Me.OptRxOutDisableYES_LED.lit = True
        Me.OptRxOutDisableYES_LED.Location = New System.Drawing.Point(121, 57)
        Me.OptRxOutDisableYES_LED.Name = "OptRxOutDisableYES_LED"
        Me.OptRxOutDisableYES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptRxOutDisableYES_LED.TabIndex = 92
        '
        'OptRxSquelchYES_LED
        '
        Me.OptRxSquelchYES_LED.BackColor = System.Drawing.Color.WhiteSmoke
        Me.OptRxSquelchYES_LED.color = LED.LedState.Green
        Me.OptRxSquelchYES_LED.lit = True
        Me.OptRxSquelchYES_LED.Location = New System.Drawing.Point(121, 39)
        Me.OptRxSquelchYES_LED.Name = "OptRxSquelchYES_LED"
        Me.OptRxSquelchYES_LED.Size = New System.Drawing.Size(15, 15)
        Me.OptRxSquelchYES_LED.TabIndex = 91
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label155.Location = New System.Drawing.Point(24, 12)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(56, 13)
        Me.Label155.TabIndex = 47
        Me.Label155.Text = "(read only)"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(15, 296)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(91, 13)
        Me.Label134.TabIndex = 45
        Me.Label134.Text = "Upper Memory 02"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(15, 278)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(91, 13)
        Me.Label135.TabIndex = 42
        Me.Label135.Text = "Upper Memory 01"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(15, 250)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(99, 13)
        Me.Label132.TabIndex = 36
        Me.Label132.Text = "Rate by Application"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(15, 232)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(63, 13)
        Me.Label131.TabIndex = 33
        Me.Label131.Text = "Rate Select"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(15, 199)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(45, 13)
        Me.Label130.TabIndex = 30
        Me.Label130.Text = "TX LOS"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(15, 181)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(91, 13)
        Me.Label119.TabIndex = 27
        Me.Label119.Text = "TX Squelch Pave"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(15, 163)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(90, 13)
        Me.Label129.TabIndex = 24
        Me.Label129.Text = "TX Squelch OMA"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(15, 145)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(47, 13)
        Me.Label128.TabIndex = 21
        Me.Label128.Text = "TX Fault"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(15, 127)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(94, 13)
        Me.Label127.TabIndex = 18
        Me.Label127.Text = "TX Output Disable"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(15, 109)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(101, 13)
        Me.Label126.TabIndex = 15
        Me.Label126.Text = "TX Squelch Disable"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(15, 91)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(63, 13)
        Me.Label125.TabIndex = 12
        Me.Label125.Text = "TX Squelch"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(15, 58)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(95, 13)
        Me.Label124.TabIndex = 9
        Me.Label124.Text = "RX Output Disable"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(156, 26)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(9, 13)
        Me.Label123.TabIndex = 6
        Me.Label123.Text = "|"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(124, 26)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(9, 13)
        Me.Label122.TabIndex = 5
        Me.Label122.Text = "|"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(150, 12)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(21, 13)
        Me.Label121.TabIndex = 4
        Me.Label121.Text = "No"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(115, 12)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(25, 13)
        Me.Label120.TabIndex = 3
        Me.Label120.Text = "Yes"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(15, 40)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(102, 13)
        Me.Label118.TabIndex = 1
        Me.Label118.Text = "RX Squelch Disable"
        '
        'HFRD31_Settings
        '
        Me.HFRD31_Settings.BackColor = System.Drawing.Color.WhiteSmoke
        Me.HFRD31_Settings.Controls.Add(Me.GroupBox2)
        Me.HFRD31_Settings.Controls.Add(Me.Label183)
        Me.HFRD31_Settings.Controls.Add(Me.Label182)
        Me.HFRD31_Settings.Controls.Add(Me.TempCalBox)
        Me.HFRD31_Settings.Controls.Add(Me.VccCalBox)
        Me.HFRD31_Settings.Controls.Add(Me.HFRD31_PowerOnSettings)
        Me.HFRD31_Settings.Location = New System.Drawing.Point(4, 22)
        Me.HFRD31_Settings.Name = "HFRD31_Settings"
        Me.HFRD31_Settings.Size = New System.Drawing.Size(646, 575)
        Me.HFRD31_Settings.TabIndex = 4
        Me.HFRD31_Settings.Text = "HFRD-31.0 Settings"
        Me.HFRD31_Settings.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ThresholdWrite)
        Me.GroupBox2.Controls.Add(Me.ThresholdRead)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(325, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(252, 290)
        Me.GroupBox2.TabIndex = 416
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Thresholds"
        '
        'ThresholdWrite
        '
        Me.ThresholdWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThresholdWrite.Location = New System.Drawing.Point(161, 252)
        Me.ThresholdWrite.Name = "ThresholdWrite"
        Me.ThresholdWrite.Size = New System.Drawing.Size(55, 25)
        Me.ThresholdWrite.TabIndex = 416
        Me.ThresholdWrite.Text = "Write"
        Me.ThresholdWrite.UseVisualStyleBackColor = True
        '
        'ThresholdRead
        '
        Me.ThresholdRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThresholdRead.Location = New System.Drawing.Point(27, 252)
        Me.ThresholdRead.Name = "ThresholdRead"
        Me.ThresholdRead.Size = New System.Drawing.Size(55, 25)
        Me.ThresholdRead.TabIndex = 415
        Me.ThresholdRead.Text = "Read"
        Me.ThresholdRead.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.HiLowMeterVCC)
        Me.GroupBox4.Controls.Add(Me.Label187)
        Me.GroupBox4.Controls.Add(Me.Label188)
        Me.GroupBox4.Controls.Add(Me.Label189)
        Me.GroupBox4.Location = New System.Drawing.Point(127, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(120, 230)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Supply Voltage"
        '
        'HiLowMeterVCC
        '
        Me.HiLowMeterVCC.AlarmHighLimit = CType(3.3, Double)
        Me.HiLowMeterVCC.AlarmLowLimit = CType(3.3, Double)
        Me.HiLowMeterVCC.Increment = CType(0.01, Double)
        Me.HiLowMeterVCC.Location = New System.Drawing.Point(32, 20)
        Me.HiLowMeterVCC.MeterHeight = CType(200, UShort)
        Me.HiLowMeterVCC.MeterMaxValue = CType(3.8, Double)
        Me.HiLowMeterVCC.MeterMinValue = CType(2.8, Double)
        Me.HiLowMeterVCC.MeterWidth = CType(15, UShort)
        Me.HiLowMeterVCC.Name = "HiLowMeterVCC"
        Me.HiLowMeterVCC.NumberBoxWidth = CType(50, UShort)
        Me.HiLowMeterVCC.Precision = CType(2, Short)
        Me.HiLowMeterVCC.Size = New System.Drawing.Size(80, 204)
        Me.HiLowMeterVCC.TabIndex = 1
        Me.HiLowMeterVCC.WarnHighLimit = CType(3.3, Double)
        Me.HiLowMeterVCC.WarnLowLimit = CType(3.3, Double)
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Location = New System.Drawing.Point(1, 114)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(35, 13)
        Me.Label187.TabIndex = 420
        Me.Label187.Text = "3.3V -"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Location = New System.Drawing.Point(1, 215)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(35, 13)
        Me.Label188.TabIndex = 419
        Me.Label188.Text = "2.8V -"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Location = New System.Drawing.Point(1, 13)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(35, 13)
        Me.Label189.TabIndex = 418
        Me.Label189.Text = "3.8V -"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.HiLowMeterTemp)
        Me.GroupBox3.Controls.Add(Me.Label186)
        Me.GroupBox3.Controls.Add(Me.Label185)
        Me.GroupBox3.Controls.Add(Me.Label184)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(120, 230)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Temperature"
        '
        'HiLowMeterTemp
        '
        Me.HiLowMeterTemp.AlarmHighLimit = CType(0, Double)
        Me.HiLowMeterTemp.AlarmLowLimit = CType(0, Double)
        Me.HiLowMeterTemp.Increment = CType(1, Double)
        Me.HiLowMeterTemp.Location = New System.Drawing.Point(32, 20)
        Me.HiLowMeterTemp.MeterHeight = CType(200, UShort)
        Me.HiLowMeterTemp.MeterMaxValue = CType(125, Double)
        Me.HiLowMeterTemp.MeterMinValue = CType(-50, Double)
        Me.HiLowMeterTemp.MeterWidth = CType(15, UShort)
        Me.HiLowMeterTemp.Name = "HiLowMeterTemp"
        Me.HiLowMeterTemp.NumberBoxWidth = CType(50, UShort)
        Me.HiLowMeterTemp.Precision = CType(0, Short)
        Me.HiLowMeterTemp.Size = New System.Drawing.Size(80, 204)
        Me.HiLowMeterTemp.TabIndex = 0
        Me.HiLowMeterTemp.WarnHighLimit = CType(0, Double)
        Me.HiLowMeterTemp.WarnLowLimit = CType(0, Double)
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Location = New System.Drawing.Point(17, 157)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(19, 13)
        Me.Label186.TabIndex = 417
        Me.Label186.Text = "0 -"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Location = New System.Drawing.Point(8, 215)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(28, 13)
        Me.Label185.TabIndex = 416
        Me.Label185.Text = "-50 -"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Location = New System.Drawing.Point(5, 13)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(31, 13)
        Me.Label184.TabIndex = 415
        Me.Label184.Text = "125 -"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(335, 477)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(275, 65)
        Me.Label183.TabIndex = 415
        Me.Label183.Text = resources.GetString("Label183.Text")
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Location = New System.Drawing.Point(70, 477)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(219, 65)
        Me.Label182.TabIndex = 415
        Me.Label182.Text = resources.GetString("Label182.Text")
        '
        'TempCalBox
        '
        Me.TempCalBox.Controls.Add(Me.SetMinPower)
        Me.TempCalBox.Controls.Add(Me.Label178)
        Me.TempCalBox.Controls.Add(Me.Label176)
        Me.TempCalBox.Controls.Add(Me.Label177)
        Me.TempCalBox.Controls.Add(Me.TempCalWrite)
        Me.TempCalBox.Controls.Add(Me.TempCalRead)
        Me.TempCalBox.Controls.Add(Me.TempGainUpDn)
        Me.TempCalBox.Controls.Add(Me.TempOffsetUpDn)
        Me.TempCalBox.Location = New System.Drawing.Point(325, 322)
        Me.TempCalBox.Name = "TempCalBox"
        Me.TempCalBox.Size = New System.Drawing.Size(252, 151)
        Me.TempCalBox.TabIndex = 413
        Me.TempCalBox.TabStop = False
        Me.TempCalBox.Text = "Temp Calibration"
        '
        'SetMinPower
        '
        Me.SetMinPower.AutoCheck = False
        Me.SetMinPower.AutoSize = True
        Me.SetMinPower.Location = New System.Drawing.Point(73, 23)
        Me.SetMinPower.Name = "SetMinPower"
        Me.SetMinPower.Size = New System.Drawing.Size(127, 17)
        Me.SetMinPower.TabIndex = 414
        Me.SetMinPower.TabStop = True
        Me.SetMinPower.Text = "Minimum Power/Heat"
        Me.SetMinPower.UseVisualStyleBackColor = True
    End Sub

#End Region

End Class
