Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeIdentification()
        Me.Label47.Location = New System.Drawing.Point(10, 46)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(28, 13)
        Me.Label47.TabIndex = 33
        Me.Label47.Text = "RX2"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 70)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(28, 13)
        Me.Label46.TabIndex = 34
        Me.Label46.Text = "RX3"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 94)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 13)
        Me.Label45.TabIndex = 35
        Me.Label45.Text = "RX4"
        '
        'Identification
        '
        Me.Identification.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Identification.Controls.Add(Me.Label154)
        Me.Identification.Controls.Add(Me.ID_PageUpdate)
        Me.Identification.Controls.Add(Me.GeneralCharGroupBox)
        Me.Identification.Controls.Add(Me.ChkSumExtGroupBox)
        Me.Identification.Controls.Add(Me.VendorGroupBox)
        Me.Identification.Controls.Add(Me.ChkSumBaseGroupBox)
        Me.Identification.Controls.Add(Me.StandardsGroupBox)
        Me.Identification.Location = New System.Drawing.Point(4, 22)
        Me.Identification.Name = "Identification"
        Me.Identification.Size = New System.Drawing.Size(646, 575)
        Me.Identification.TabIndex = 2
        Me.Identification.Text = "Identification"
        Me.Identification.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(57, 14)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(171, 13)
        Me.Label154.TabIndex = 46
        Me.Label154.Text = "Click 'Refresh' to update this page."
        '
        'ID_PageUpdate
        '
        Me.ID_PageUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ID_PageUpdate.Location = New System.Drawing.Point(234, 10)
        Me.ID_PageUpdate.Name = "ID_PageUpdate"
        Me.ID_PageUpdate.Size = New System.Drawing.Size(60, 25)
        Me.ID_PageUpdate.TabIndex = 54
        Me.ID_PageUpdate.Text = "Refresh"
        Me.ID_PageUpdate.UseVisualStyleBackColor = True
        '
        'GeneralCharGroupBox
        '
        Me.GeneralCharGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharPowerClass)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label157)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharMaxTemp)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label113)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharWLToler)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label112)
        Me.GeneralCharGroupBox.Controls.Add(Me.CableLengthGroupBox)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharWLCenter)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label108)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharDeviceTech)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label104)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharExtRate)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label98)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharBitRate)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label97)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharEncoding)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label95)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharConnector)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label88)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharCLEIcode)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label87)
        Me.GeneralCharGroupBox.Controls.Add(Me.GenCharModuleID)
        Me.GeneralCharGroupBox.Controls.Add(Me.Label86)
        Me.GeneralCharGroupBox.Location = New System.Drawing.Point(21, 36)
        Me.GeneralCharGroupBox.Name = "GeneralCharGroupBox"
        Me.GeneralCharGroupBox.Size = New System.Drawing.Size(311, 459)
        Me.GeneralCharGroupBox.TabIndex = 53
        Me.GeneralCharGroupBox.TabStop = False
        Me.GeneralCharGroupBox.Text = "General Characteristics"
        '
        'GenCharPowerClass
        '
        Me.GenCharPowerClass.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharPowerClass.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharPowerClass.Location = New System.Drawing.Point(116, 44)
        Me.GenCharPowerClass.Multiline = True
        Me.GenCharPowerClass.Name = "GenCharPowerClass"
        Me.GenCharPowerClass.ReadOnly = True
        Me.GenCharPowerClass.Size = New System.Drawing.Size(190, 20)
        Me.GenCharPowerClass.TabIndex = 47
        Me.GenCharPowerClass.Text = "Not Available"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(6, 47)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(65, 13)
        Me.Label157.TabIndex = 46
        Me.Label157.Text = "Power Class"
        '
        'GenCharMaxTemp
        '
        Me.GenCharMaxTemp.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharMaxTemp.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharMaxTemp.Location = New System.Drawing.Point(116, 278)
        Me.GenCharMaxTemp.Name = "GenCharMaxTemp"
        Me.GenCharMaxTemp.ReadOnly = True
        Me.GenCharMaxTemp.Size = New System.Drawing.Size(190, 20)
        Me.GenCharMaxTemp.TabIndex = 45
        Me.GenCharMaxTemp.Text = "Not Available"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 281)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(93, 13)
        Me.Label113.TabIndex = 44
        Me.Label113.Text = "Max. Temperature"
        '
        'GenCharWLToler
        '
        Me.GenCharWLToler.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharWLToler.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharWLToler.Location = New System.Drawing.Point(116, 252)
        Me.GenCharWLToler.Name = "GenCharWLToler"
        Me.GenCharWLToler.ReadOnly = True
        Me.GenCharWLToler.Size = New System.Drawing.Size(190, 20)
        Me.GenCharWLToler.TabIndex = 43
        Me.GenCharWLToler.Text = "Not Available"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(6, 255)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(86, 13)
        Me.Label112.TabIndex = 42
        Me.Label112.Text = "Wavelength Tol."
        '
        'CableLengthGroupBox
        '
        Me.CableLengthGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CableLengthGroupBox.Controls.Add(Me.Label103)
        Me.CableLengthGroupBox.Controls.Add(Me.GenCharCableLengthCU)
        Me.CableLengthGroupBox.Controls.Add(Me.Label102)
        Me.CableLengthGroupBox.Controls.Add(Me.GenCharCableLengthOM1)
        Me.CableLengthGroupBox.Controls.Add(Me.Label101)
        Me.CableLengthGroupBox.Controls.Add(Me.GenCharCableLengthOM2)
        Me.CableLengthGroupBox.Controls.Add(Me.Label100)
        Me.CableLengthGroupBox.Controls.Add(Me.GenCharCableLengthOM3)
        Me.CableLengthGroupBox.Controls.Add(Me.Label99)
        Me.CableLengthGroupBox.Controls.Add(Me.GenCharCableLengthSM)
        Me.CableLengthGroupBox.Location = New System.Drawing.Point(10, 307)
        Me.CableLengthGroupBox.Name = "CableLengthGroupBox"
        Me.CableLengthGroupBox.Size = New System.Drawing.Size(295, 148)
        Me.CableLengthGroupBox.TabIndex = 30
        Me.CableLengthGroupBox.TabStop = False
        Me.CableLengthGroupBox.Text = "Cable Length"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 125)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(41, 13)
        Me.Label103.TabIndex = 36
        Me.Label103.Text = "Copper"
        '
        'GenCharCableLengthCU
        '
        Me.GenCharCableLengthCU.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharCableLengthCU.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharCableLengthCU.Location = New System.Drawing.Point(120, 122)
        Me.GenCharCableLengthCU.Name = "GenCharCableLengthCU"
        Me.GenCharCableLengthCU.ReadOnly = True
        Me.GenCharCableLengthCU.Size = New System.Drawing.Size(170, 20)
        Me.GenCharCableLengthCU.TabIndex = 37
        Me.GenCharCableLengthCU.Text = "Not Available"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 99)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(111, 13)
        Me.Label102.TabIndex = 34
        Me.Label102.Text = "OM1 Mulit-Mode Fiber"
        '
        'GenCharCableLengthOM1
        '
        Me.GenCharCableLengthOM1.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharCableLengthOM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharCableLengthOM1.Location = New System.Drawing.Point(120, 96)
        Me.GenCharCableLengthOM1.Name = "GenCharCableLengthOM1"
        Me.GenCharCableLengthOM1.ReadOnly = True
        Me.GenCharCableLengthOM1.Size = New System.Drawing.Size(170, 20)
        Me.GenCharCableLengthOM1.TabIndex = 35
        Me.GenCharCableLengthOM1.Text = "Not Available"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 73)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(111, 13)
        Me.Label101.TabIndex = 32
        Me.Label101.Text = "OM2 Mulit-Mode Fiber"
        '
        'GenCharCableLengthOM2
        '
        Me.GenCharCableLengthOM2.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharCableLengthOM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharCableLengthOM2.Location = New System.Drawing.Point(120, 70)
        Me.GenCharCableLengthOM2.Name = "GenCharCableLengthOM2"
        Me.GenCharCableLengthOM2.ReadOnly = True
        Me.GenCharCableLengthOM2.Size = New System.Drawing.Size(170, 20)
        Me.GenCharCableLengthOM2.TabIndex = 33
        Me.GenCharCableLengthOM2.Text = "Not Available"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 47)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(111, 13)
        Me.Label100.TabIndex = 30
        Me.Label100.Text = "OM3 Mulit-Mode Fiber"
        '
        'GenCharCableLengthOM3
        '
        Me.GenCharCableLengthOM3.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharCableLengthOM3.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharCableLengthOM3.Location = New System.Drawing.Point(120, 44)
        Me.GenCharCableLengthOM3.Name = "GenCharCableLengthOM3"
        Me.GenCharCableLengthOM3.ReadOnly = True
        Me.GenCharCableLengthOM3.Size = New System.Drawing.Size(170, 20)
        Me.GenCharCableLengthOM3.TabIndex = 31
        Me.GenCharCableLengthOM3.Text = "Not Available"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 21)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(92, 13)
        Me.Label99.TabIndex = 28
        Me.Label99.Text = "Single-Mode Fiber"
        '
        'GenCharCableLengthSM
        '
        Me.GenCharCableLengthSM.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharCableLengthSM.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharCableLengthSM.Location = New System.Drawing.Point(120, 18)
        Me.GenCharCableLengthSM.Name = "GenCharCableLengthSM"
        Me.GenCharCableLengthSM.ReadOnly = True
        Me.GenCharCableLengthSM.Size = New System.Drawing.Size(170, 20)
        Me.GenCharCableLengthSM.TabIndex = 29
        Me.GenCharCableLengthSM.Text = "Not Available"
        '
        'GenCharWLCenter
        '
        Me.GenCharWLCenter.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharWLCenter.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharWLCenter.Location = New System.Drawing.Point(116, 226)
        Me.GenCharWLCenter.Name = "GenCharWLCenter"
        Me.GenCharWLCenter.ReadOnly = True
        Me.GenCharWLCenter.Size = New System.Drawing.Size(190, 20)
        Me.GenCharWLCenter.TabIndex = 40
        Me.GenCharWLCenter.Text = "Not Available"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 229)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(99, 13)
        Me.Label108.TabIndex = 39
        Me.Label108.Text = "Wavelength Center"
        '
        'GenCharDeviceTech
        '
        Me.GenCharDeviceTech.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharDeviceTech.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharDeviceTech.Location = New System.Drawing.Point(116, 200)
        Me.GenCharDeviceTech.Name = "GenCharDeviceTech"
        Me.GenCharDeviceTech.ReadOnly = True
        Me.GenCharDeviceTech.Size = New System.Drawing.Size(190, 20)
        Me.GenCharDeviceTech.TabIndex = 32
        Me.GenCharDeviceTech.Text = "Not Available"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(6, 203)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(100, 13)
        Me.Label104.TabIndex = 31
        Me.Label104.Text = "Device Technology"
        '
        'GenCharExtRate
        '
        Me.GenCharExtRate.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharExtRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharExtRate.Location = New System.Drawing.Point(116, 174)
        Me.GenCharExtRate.Name = "GenCharExtRate"
        Me.GenCharExtRate.ReadOnly = True
        Me.GenCharExtRate.Size = New System.Drawing.Size(190, 20)
        Me.GenCharExtRate.TabIndex = 27
        Me.GenCharExtRate.Text = "Not Available"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(6, 177)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(111, 13)
        Me.Label98.TabIndex = 26
        Me.Label98.Text = "Extended Rate Select"
        '
        'GenCharBitRate
        '
        Me.GenCharBitRate.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharBitRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharBitRate.Location = New System.Drawing.Point(116, 148)
        Me.GenCharBitRate.Name = "GenCharBitRate"
        Me.GenCharBitRate.ReadOnly = True
        Me.GenCharBitRate.Size = New System.Drawing.Size(190, 20)
        Me.GenCharBitRate.TabIndex = 25
        Me.GenCharBitRate.Text = "Not Available"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 151)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(45, 13)
        Me.Label97.TabIndex = 24
        Me.Label97.Text = "Bit Rate"
        '
        'GenCharEncoding
        '
        Me.GenCharEncoding.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharEncoding.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharEncoding.Location = New System.Drawing.Point(116, 122)
        Me.GenCharEncoding.Name = "GenCharEncoding"
        Me.GenCharEncoding.ReadOnly = True
        Me.GenCharEncoding.Size = New System.Drawing.Size(190, 20)
        Me.GenCharEncoding.TabIndex = 23
        Me.GenCharEncoding.Text = "Not Available"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(6, 125)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(78, 13)
        Me.Label95.TabIndex = 22
        Me.Label95.Text = "Data Encoding"
        '
        'GenCharConnector
        '
        Me.GenCharConnector.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharConnector.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharConnector.Location = New System.Drawing.Point(116, 96)
        Me.GenCharConnector.Name = "GenCharConnector"
        Me.GenCharConnector.ReadOnly = True
        Me.GenCharConnector.Size = New System.Drawing.Size(190, 20)
        Me.GenCharConnector.TabIndex = 5
        Me.GenCharConnector.Text = "Not Available"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 99)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(56, 13)
        Me.Label88.TabIndex = 4
        Me.Label88.Text = "Connector"
        '
        'GenCharCLEIcode
        '
        Me.GenCharCLEIcode.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharCLEIcode.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharCLEIcode.Location = New System.Drawing.Point(116, 70)
        Me.GenCharCLEIcode.Name = "GenCharCLEIcode"
        Me.GenCharCLEIcode.ReadOnly = True
        Me.GenCharCLEIcode.Size = New System.Drawing.Size(190, 20)
        Me.GenCharCLEIcode.TabIndex = 3
        Me.GenCharCLEIcode.Text = "Not Available"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(6, 73)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(58, 13)
        Me.Label87.TabIndex = 2
        Me.Label87.Text = "CLEI Code"
        '
        'GenCharModuleID
        '
        Me.GenCharModuleID.BackColor = System.Drawing.SystemColors.Window
        Me.GenCharModuleID.Cursor = System.Windows.Forms.Cursors.Default
        Me.GenCharModuleID.Location = New System.Drawing.Point(116, 18)
        Me.GenCharModuleID.Multiline = True
        Me.GenCharModuleID.Name = "GenCharModuleID"
        Me.GenCharModuleID.ReadOnly = True
        Me.GenCharModuleID.Size = New System.Drawing.Size(190, 20)
        Me.GenCharModuleID.TabIndex = 1
        Me.GenCharModuleID.Text = "Not Available"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 21)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(56, 13)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Module ID"
        '
        'ChkSumExtGroupBox
        '
        Me.ChkSumExtGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChkSumExtGroupBox.Controls.Add(Me.ChkSumExtCalc)
        Me.ChkSumExtGroupBox.Controls.Add(Me.Label136)
        Me.ChkSumExtGroupBox.Controls.Add(Me.ChkSumExtStored)
        Me.ChkSumExtGroupBox.Controls.Add(Me.Label137)
        Me.ChkSumExtGroupBox.Location = New System.Drawing.Point(192, 501)
        Me.ChkSumExtGroupBox.Name = "ChkSumExtGroupBox"
        Me.ChkSumExtGroupBox.Size = New System.Drawing.Size(125, 69)
        Me.ChkSumExtGroupBox.TabIndex = 51
        Me.ChkSumExtGroupBox.TabStop = False
        Me.ChkSumExtGroupBox.Text = "Check Sum (192-222)"
        '
        'ChkSumExtCalc
        '
        Me.ChkSumExtCalc.BackColor = System.Drawing.SystemColors.Window
        Me.ChkSumExtCalc.Location = New System.Drawing.Point(76, 43)
        Me.ChkSumExtCalc.Name = "ChkSumExtCalc"
        Me.ChkSumExtCalc.ReadOnly = True
        Me.ChkSumExtCalc.Size = New System.Drawing.Size(30, 20)
        Me.ChkSumExtCalc.TabIndex = 49
        Me.ChkSumExtCalc.Text = "000"
        Me.ChkSumExtCalc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(14, 47)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(57, 13)
        Me.Label136.TabIndex = 48
        Me.Label136.Text = "Calculated"
        '
        'ChkSumExtStored
        '
        Me.ChkSumExtStored.BackColor = System.Drawing.SystemColors.Window
        Me.ChkSumExtStored.Location = New System.Drawing.Point(76, 17)
        Me.ChkSumExtStored.Name = "ChkSumExtStored"
        Me.ChkSumExtStored.ReadOnly = True
        Me.ChkSumExtStored.Size = New System.Drawing.Size(30, 20)
        Me.ChkSumExtStored.TabIndex = 47
        Me.ChkSumExtStored.Text = "000"
        Me.ChkSumExtStored.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(14, 21)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(38, 13)
        Me.Label137.TabIndex = 46
        Me.Label137.Text = "Stored"
        '
        'VendorGroupBox
        '
        Me.VendorGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.VendorGroupBox.Controls.Add(Me.VendorMisc)
        Me.VendorGroupBox.Controls.Add(Me.Label158)
        Me.VendorGroupBox.Controls.Add(Me.VendorLotCode)
        Me.VendorGroupBox.Controls.Add(Me.Label159)
        Me.VendorGroupBox.Controls.Add(Me.VendorDate)
        Me.VendorGroupBox.Controls.Add(Me.Label115)
        Me.VendorGroupBox.Controls.Add(Me.VendorSerNum)
        Me.VendorGroupBox.Controls.Add(Me.Label114)
        Me.VendorGroupBox.Controls.Add(Me.VendorRev)
        Me.VendorGroupBox.Controls.Add(Me.Label111)
        Me.VendorGroupBox.Controls.Add(Me.Label105)
        Me.VendorGroupBox.Controls.Add(Me.VendorName)
        Me.VendorGroupBox.Controls.Add(Me.Label106)
        Me.VendorGroupBox.Controls.Add(Me.VendorPartNum)
        Me.VendorGroupBox.Controls.Add(Me.VendorOUI)
        Me.VendorGroupBox.Controls.Add(Me.Label107)
        Me.VendorGroupBox.Location = New System.Drawing.Point(352, 347)
        Me.VendorGroupBox.Name = "VendorGroupBox"
        Me.VendorGroupBox.Size = New System.Drawing.Size(284, 223)
        Me.VendorGroupBox.TabIndex = 52
        Me.VendorGroupBox.TabStop = False
        Me.VendorGroupBox.Text = "Vendor"
        '
        'VendorMisc
        '
        Me.VendorMisc.BackColor = System.Drawing.SystemColors.Window
        Me.VendorMisc.Location = New System.Drawing.Point(85, 200)
        Me.VendorMisc.Name = "VendorMisc"
        Me.VendorMisc.ReadOnly = True
        Me.VendorMisc.Size = New System.Drawing.Size(186, 20)
        Me.VendorMisc.TabIndex = 48
        Me.VendorMisc.Text = "Not Available"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(7, 203)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(77, 13)
        Me.Label158.TabIndex = 47
        Me.Label158.Text = "Misc (224-255)"
        '
        'VendorLotCode
        '
        Me.VendorLotCode.BackColor = System.Drawing.SystemColors.Window
        Me.VendorLotCode.Location = New System.Drawing.Point(85, 174)
        Me.VendorLotCode.Name = "VendorLotCode"
        Me.VendorLotCode.ReadOnly = True
        Me.VendorLotCode.Size = New System.Drawing.Size(186, 20)
        Me.VendorLotCode.TabIndex = 46
        Me.VendorLotCode.Text = "Not Available"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Location = New System.Drawing.Point(7, 177)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(50, 13)
        Me.Label159.TabIndex = 45
        Me.Label159.Text = "Lot Code"
        '
        'VendorDate
        '
        Me.VendorDate.BackColor = System.Drawing.SystemColors.Window
        Me.VendorDate.Location = New System.Drawing.Point(85, 148)
        Me.VendorDate.Name = "VendorDate"
        Me.VendorDate.ReadOnly = True
        Me.VendorDate.Size = New System.Drawing.Size(186, 20)
        Me.VendorDate.TabIndex = 44
        Me.VendorDate.Text = "Not Available"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(7, 151)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(58, 13)
        Me.Label115.TabIndex = 43
        Me.Label115.Text = "Date Code"
        '
        'VendorSerNum
        '
        Me.VendorSerNum.BackColor = System.Drawing.SystemColors.Window
        Me.VendorSerNum.Location = New System.Drawing.Point(85, 122)
        Me.VendorSerNum.Name = "VendorSerNum"
        Me.VendorSerNum.ReadOnly = True
        Me.VendorSerNum.Size = New System.Drawing.Size(186, 20)
        Me.VendorSerNum.TabIndex = 42
        Me.VendorSerNum.Text = "Not Available"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(6, 125)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(73, 13)
        Me.Label114.TabIndex = 41
        Me.Label114.Text = "Serial Number"
        '
        'VendorRev
        '
        Me.VendorRev.BackColor = System.Drawing.SystemColors.Window
        Me.VendorRev.Location = New System.Drawing.Point(85, 96)
        Me.VendorRev.Name = "VendorRev"
        Me.VendorRev.ReadOnly = True
        Me.VendorRev.Size = New System.Drawing.Size(186, 20)
        Me.VendorRev.TabIndex = 40
        Me.VendorRev.Text = "Not Available"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 99)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(48, 13)
        Me.Label111.TabIndex = 39
        Me.Label111.Text = "Revision"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(6, 21)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(35, 13)
        Me.Label105.TabIndex = 33
        Me.Label105.Text = "Name"
        '
        'VendorName
        '
        Me.VendorName.BackColor = System.Drawing.SystemColors.Window
        Me.VendorName.Location = New System.Drawing.Point(85, 18)
        Me.VendorName.Name = "VendorName"
        Me.VendorName.ReadOnly = True
        Me.VendorName.Size = New System.Drawing.Size(186, 20)
        Me.VendorName.TabIndex = 34
        Me.VendorName.Text = "Not Available"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(6, 47)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(26, 13)
        Me.Label106.TabIndex = 35
        Me.Label106.Text = "OUI"
        '
        'VendorPartNum
        '
        Me.VendorPartNum.BackColor = System.Drawing.SystemColors.Window
        Me.VendorPartNum.Location = New System.Drawing.Point(85, 70)
        Me.VendorPartNum.Name = "VendorPartNum"
        Me.VendorPartNum.ReadOnly = True
        Me.VendorPartNum.Size = New System.Drawing.Size(186, 20)
        Me.VendorPartNum.TabIndex = 38
        Me.VendorPartNum.Text = "Not Available"
        '
        'VendorOUI
        '
        Me.VendorOUI.BackColor = System.Drawing.SystemColors.Window
        Me.VendorOUI.Location = New System.Drawing.Point(85, 44)
        Me.VendorOUI.Name = "VendorOUI"
        Me.VendorOUI.ReadOnly = True
        Me.VendorOUI.Size = New System.Drawing.Size(186, 20)
        Me.VendorOUI.TabIndex = 36
        Me.VendorOUI.Text = "Not Available"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(6, 73)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(66, 13)
        Me.Label107.TabIndex = 37
        Me.Label107.Text = "Part Number"
        '
        'ChkSumBaseGroupBox
        '
        Me.ChkSumBaseGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ChkSumBaseGroupBox.Controls.Add(Me.ChkSumBaseCalc)
        Me.ChkSumBaseGroupBox.Controls.Add(Me.Label117)
        Me.ChkSumBaseGroupBox.Controls.Add(Me.ChkSumBaseStored)
        Me.ChkSumBaseGroupBox.Controls.Add(Me.Label116)
        Me.ChkSumBaseGroupBox.Location = New System.Drawing.Point(36, 501)
        Me.ChkSumBaseGroupBox.Name = "ChkSumBaseGroupBox"
        Me.ChkSumBaseGroupBox.Size = New System.Drawing.Size(125, 69)
        Me.ChkSumBaseGroupBox.TabIndex = 50
        Me.ChkSumBaseGroupBox.TabStop = False
        Me.ChkSumBaseGroupBox.Text = "Check Sum (120-190)"
        '
        'ChkSumBaseCalc
        '
        Me.ChkSumBaseCalc.BackColor = System.Drawing.SystemColors.Window
        Me.ChkSumBaseCalc.Location = New System.Drawing.Point(76, 43)
        Me.ChkSumBaseCalc.Name = "ChkSumBaseCalc"
        Me.ChkSumBaseCalc.ReadOnly = True
        Me.ChkSumBaseCalc.Size = New System.Drawing.Size(30, 20)
        Me.ChkSumBaseCalc.TabIndex = 49
        Me.ChkSumBaseCalc.Text = "000"
        Me.ChkSumBaseCalc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(14, 47)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(57, 13)
        Me.Label117.TabIndex = 48
        Me.Label117.Text = "Calculated"
        '
        'ChkSumBaseStored
        '
        Me.ChkSumBaseStored.BackColor = System.Drawing.SystemColors.Window
        Me.ChkSumBaseStored.Location = New System.Drawing.Point(76, 17)
        Me.ChkSumBaseStored.Name = "ChkSumBaseStored"
        Me.ChkSumBaseStored.ReadOnly = True
        Me.ChkSumBaseStored.Size = New System.Drawing.Size(30, 20)
        Me.ChkSumBaseStored.TabIndex = 47
        Me.ChkSumBaseStored.Text = "000"
        Me.ChkSumBaseStored.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(14, 21)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(38, 13)
        Me.Label116.TabIndex = 46
        Me.Label116.Text = "Stored"
        '
        'StandardsGroupBox
        '
        Me.StandardsGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StandardsGroupBox.Controls.Add(Me.StandSONET)
        Me.StandardsGroupBox.Controls.Add(Me.StandInfiniBandGroupBox)
        Me.StandardsGroupBox.Controls.Add(Me.StandEthernetGroupBox)
        Me.StandardsGroupBox.Controls.Add(Me.StandFibreChanGroupBox)
        Me.StandardsGroupBox.Controls.Add(Me.Label90)
        Me.StandardsGroupBox.Location = New System.Drawing.Point(352, 8)
        Me.StandardsGroupBox.Name = "StandardsGroupBox"
        Me.StandardsGroupBox.Size = New System.Drawing.Size(284, 337)
        Me.StandardsGroupBox.TabIndex = 21
        Me.StandardsGroupBox.TabStop = False
        Me.StandardsGroupBox.Text = "Supported Standards"
        '
        'StandSONET
        '
        Me.StandSONET.BackColor = System.Drawing.SystemColors.Window
        Me.StandSONET.Cursor = System.Windows.Forms.Cursors.Default
        Me.StandSONET.Location = New System.Drawing.Point(85, 20)
        Me.StandSONET.Multiline = True
        Me.StandSONET.Name = "StandSONET"
        Me.StandSONET.ReadOnly = True
        Me.StandSONET.Size = New System.Drawing.Size(186, 20)
        Me.StandSONET.TabIndex = 51
        Me.StandSONET.WordWrap = False
        '
        'StandInfiniBandGroupBox
        '
        Me.StandInfiniBandGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StandInfiniBandGroupBox.Controls.Add(Me.StandIBSpeed)
        Me.StandInfiniBandGroupBox.Controls.Add(Me.StandIBTech)
        Me.StandInfiniBandGroupBox.Controls.Add(Me.Label109)
        Me.StandInfiniBandGroupBox.Controls.Add(Me.Label110)
        Me.StandInfiniBandGroupBox.Location = New System.Drawing.Point(6, 260)
        Me.StandInfiniBandGroupBox.Name = "StandInfiniBandGroupBox"
        Me.StandInfiniBandGroupBox.Size = New System.Drawing.Size(271, 70)
        Me.StandInfiniBandGroupBox.TabIndex = 23
        Me.StandInfiniBandGroupBox.TabStop = False
        Me.StandInfiniBandGroupBox.Text = "InfiniBand"
        '
        'StandIBSpeed
        '
        Me.StandIBSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.StandIBSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.StandIBSpeed.Location = New System.Drawing.Point(79, 44)
        Me.StandIBSpeed.Multiline = True
        Me.StandIBSpeed.Name = "StandIBSpeed"
        Me.StandIBSpeed.ReadOnly = True
        Me.StandIBSpeed.Size = New System.Drawing.Size(186, 20)
        Me.StandIBSpeed.TabIndex = 60
        Me.StandIBSpeed.WordWrap = False
        '
        'StandIBTech
        '
        Me.StandIBTech.BackColor = System.Drawing.SystemColors.Window
        Me.StandIBTech.Cursor = System.Windows.Forms.Cursors.Default
        Me.StandIBTech.Location = New System.Drawing.Point(79, 18)
        Me.StandIBTech.Multiline = True
        Me.StandIBTech.Name = "StandIBTech"
        Me.StandIBTech.ReadOnly = True
        Me.StandIBTech.Size = New System.Drawing.Size(186, 20)
        Me.StandIBTech.TabIndex = 61
        Me.StandIBTech.WordWrap = False
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(6, 21)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(63, 13)
        Me.Label109.TabIndex = 14
        Me.Label109.Text = "Technology"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(6, 47)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(38, 13)
        Me.Label110.TabIndex = 21
        Me.Label110.Text = "Speed"
        '
        'StandEthernetGroupBox
        '
        Me.StandEthernetGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StandEthernetGroupBox.Controls.Add(Me.Stand1GEnet)
        Me.StandEthernetGroupBox.Controls.Add(Me.Stand10GEnet)
        Me.StandEthernetGroupBox.Controls.Add(Me.Label89)
        Me.StandEthernetGroupBox.Controls.Add(Me.Label91)
        Me.StandEthernetGroupBox.Location = New System.Drawing.Point(6, 47)
        Me.StandEthernetGroupBox.Name = "StandEthernetGroupBox"
        Me.StandEthernetGroupBox.Size = New System.Drawing.Size(271, 71)
        Me.StandEthernetGroupBox.TabIndex = 20
        Me.StandEthernetGroupBox.TabStop = False
        Me.StandEthernetGroupBox.Text = "Ethernet"
        '
        'Stand1GEnet
        '
        Me.Stand1GEnet.BackColor = System.Drawing.SystemColors.Window
        Me.Stand1GEnet.Cursor = System.Windows.Forms.Cursors.Default
        Me.Stand1GEnet.Location = New System.Drawing.Point(79, 44)
        Me.Stand1GEnet.Multiline = True
        Me.Stand1GEnet.Name = "Stand1GEnet"
        Me.Stand1GEnet.ReadOnly = True
        Me.Stand1GEnet.Size = New System.Drawing.Size(186, 20)
        Me.Stand1GEnet.TabIndex = 53
        Me.Stand1GEnet.WordWrap = False
        '
        'Stand10GEnet
        '
        Me.Stand10GEnet.BackColor = System.Drawing.SystemColors.Window
        Me.Stand10GEnet.Cursor = System.Windows.Forms.Cursors.Default
        Me.Stand10GEnet.Location = New System.Drawing.Point(79, 18)
        Me.Stand10GEnet.Multiline = True
        Me.Stand10GEnet.Name = "Stand10GEnet"
        Me.Stand10GEnet.ReadOnly = True
        Me.Stand10GEnet.Size = New System.Drawing.Size(186, 20)
        Me.Stand10GEnet.TabIndex = 52
        Me.Stand10GEnet.WordWrap = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 21)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(70, 13)
        Me.Label89.TabIndex = 6
        Me.Label89.Text = "10G Ethernet"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 47)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(64, 13)
        Me.Label91.TabIndex = 10
        Me.Label91.Text = "1G Ethernet"
        '
        'StandFibreChanGroupBox
        '
        Me.StandFibreChanGroupBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.StandFibreChanGroupBox.Controls.Add(Me.StandFCSpeed)
        Me.StandFibreChanGroupBox.Controls.Add(Me.StandFCMedium)
        Me.StandFibreChanGroupBox.Controls.Add(Me.StandFCTech)
        Me.StandFibreChanGroupBox.Controls.Add(Me.StandFCLength)
        Me.StandFibreChanGroupBox.Controls.Add(Me.Label93)
        Me.StandFibreChanGroupBox.Controls.Add(Me.Label96)
        Me.StandFibreChanGroupBox.Controls.Add(Me.Label92)
        Me.StandFibreChanGroupBox.Controls.Add(Me.Label94)
        Me.StandFibreChanGroupBox.Location = New System.Drawing.Point(6, 129)
        Me.StandFibreChanGroupBox.Name = "StandFibreChanGroupBox"
        Me.StandFibreChanGroupBox.Size = New System.Drawing.Size(271, 120)
        Me.StandFibreChanGroupBox.TabIndex = 19
        Me.StandFibreChanGroupBox.TabStop = False
        Me.StandFibreChanGroupBox.Text = "Fiber Channel"
        '
        'StandFCSpeed
        '
        Me.StandFCSpeed.BackColor = System.Drawing.SystemColors.Window
        Me.StandFCSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.StandFCSpeed.Location = New System.Drawing.Point(79, 96)
        Me.StandFCSpeed.Multiline = True
        Me.StandFCSpeed.Name = "StandFCSpeed"
        Me.StandFCSpeed.ReadOnly = True
        Me.StandFCSpeed.Size = New System.Drawing.Size(186, 20)
        Me.StandFCSpeed.TabIndex = 59
        Me.StandFCSpeed.WordWrap = False
        '
        'StandFCMedium
        '
        Me.StandFCMedium.BackColor = System.Drawing.SystemColors.Window
        Me.StandFCMedium.Cursor = System.Windows.Forms.Cursors.Default
        Me.StandFCMedium.Location = New System.Drawing.Point(79, 70)
        Me.StandFCMedium.Multiline = True
        Me.StandFCMedium.Name = "StandFCMedium"
        Me.StandFCMedium.ReadOnly = True
        Me.StandFCMedium.Size = New System.Drawing.Size(186, 20)
        Me.StandFCMedium.TabIndex = 58
        Me.StandFCMedium.WordWrap = False
        '
        'StandFCTech
        '
        Me.StandFCTech.BackColor = System.Drawing.SystemColors.Window
        Me.StandFCTech.Cursor = System.Windows.Forms.Cursors.Default
        Me.StandFCTech.Location = New System.Drawing.Point(79, 44)
        Me.StandFCTech.Multiline = True
        Me.StandFCTech.Name = "StandFCTech"
        Me.StandFCTech.ReadOnly = True
        Me.StandFCTech.Size = New System.Drawing.Size(186, 20)
        Me.StandFCTech.TabIndex = 57
        Me.StandFCTech.WordWrap = False
        '
        'StandFCLength
        '
        Me.StandFCLength.BackColor = System.Drawing.SystemColors.Window
        Me.StandFCLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.StandFCLength.Location = New System.Drawing.Point(79, 18)
        Me.StandFCLength.Multiline = True
        Me.StandFCLength.Name = "StandFCLength"
        Me.StandFCLength.ReadOnly = True
        Me.StandFCLength.Size = New System.Drawing.Size(186, 20)
        Me.StandFCLength.TabIndex = 54
        Me.StandFCLength.WordWrap = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 47)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(63, 13)
        Me.Label93.TabIndex = 14
        Me.Label93.Text = "Technology"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 99)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(38, 13)
        Me.Label96.TabIndex = 21
        Me.Label96.Text = "Speed"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 21)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(63, 13)
        Me.Label92.TabIndex = 12
        Me.Label92.Text = "Link Length"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(6, 73)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(44, 13)
        Me.Label94.TabIndex = 16
        Me.Label94.Text = "Medium"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(12, 23)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(44, 13)
        Me.Label90.TabIndex = 8
        Me.Label90.Text = "SONET"
        '
        'ReadWriteByte
        '
        Me.ReadWriteByte.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ReadWriteByte.Controls.Add(Me.PasswordGroupBox)
        Me.ReadWriteByte.Controls.Add(Me.MemoryGroupBox1)
        Me.ReadWriteByte.Controls.Add(Me.MultiByteGroupBox)
        Me.ReadWriteByte.Controls.Add(Me.SingleByteGroupBox)
        Me.ReadWriteByte.Location = New System.Drawing.Point(4, 22)
        Me.ReadWriteByte.Name = "ReadWriteByte"
        Me.ReadWriteByte.Size = New System.Drawing.Size(646, 575)
        Me.ReadWriteByte.TabIndex = 6
        Me.ReadWriteByte.Text = "Read/Write Byte"
        Me.ReadWriteByte.UseVisualStyleBackColor = True
        '
        'PasswordGroupBox
        '
        Me.PasswordGroupBox.Controls.Add(Me.Label191)
        Me.PasswordGroupBox.Controls.Add(Me.Label190)
        Me.PasswordGroupBox.Controls.Add(Me.Label175)
        Me.PasswordGroupBox.Controls.Add(Me.Label174)
        Me.PasswordGroupBox.Controls.Add(Me.Label173)
        Me.PasswordGroupBox.Controls.Add(Me.Label172)
        Me.PasswordGroupBox.Controls.Add(Me.Label171)
        Me.PasswordGroupBox.Controls.Add(Me.Label170)
        Me.PasswordGroupBox.Controls.Add(Me.Password_123)
        Me.PasswordGroupBox.Controls.Add(Me.Password_124)
        Me.PasswordGroupBox.Controls.Add(Me.Password_125)
        Me.PasswordGroupBox.Controls.Add(Me.Password_126)
        Me.PasswordGroupBox.Controls.Add(Me.PasswordEnter)
        Me.PasswordGroupBox.Location = New System.Drawing.Point(31, 381)
        Me.PasswordGroupBox.Name = "PasswordGroupBox"
        Me.PasswordGroupBox.Size = New System.Drawing.Size(265, 80)
        Me.PasswordGroupBox.TabIndex = 18
        Me.PasswordGroupBox.TabStop = False
        Me.PasswordGroupBox.Text = "Password Entry"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Location = New System.Drawing.Point(165, 20)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(27, 13)
        Me.Label191.TabIndex = 27
        Me.Label191.Text = "LSB"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(57, 20)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(30, 13)
        Me.Label190.TabIndex = 26
        Me.Label190.Text = "MSB"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(4, 39)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(44, 13)
        Me.Label175.TabIndex = 25
        Me.Label175.Text = "Hex -----"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Location = New System.Drawing.Point(4, 59)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(57, 13)
        Me.Label174.TabIndex = 24
        Me.Label174.Text = "Address ---"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(165, 59)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(25, 13)
        Me.Label173.TabIndex = 23
        Me.Label173.Text = "126"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(129, 59)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(25, 13)
        Me.Label172.TabIndex = 22
        Me.Label172.Text = "125"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Location = New System.Drawing.Point(93, 59)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(25, 13)
        Me.Label171.TabIndex = 21
        Me.Label171.Text = "124"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Location = New System.Drawing.Point(57, 59)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(25, 13)
        Me.Label170.TabIndex = 17
        Me.Label170.Text = "123"
        '
        'Password_123
        '
        Me.Password_123.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password_123.Location = New System.Drawing.Point(54, 36)
        Me.Password_123.MaxLength = 10
        Me.Password_123.Name = "Password_123"
        Me.Password_123.Size = New System.Drawing.Size(30, 20)
        Me.Password_123.TabIndex = 20
        Me.Password_123.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Password_124
        '
        Me.Password_124.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password_124.Location = New System.Drawing.Point(90, 36)
        Me.Password_124.MaxLength = 10
        Me.Password_124.Name = "Password_124"
        Me.Password_124.Size = New System.Drawing.Size(30, 20)
        Me.Password_124.TabIndex = 19
        Me.Password_124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Password_125
        '
        Me.Password_125.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password_125.Location = New System.Drawing.Point(126, 36)
        Me.Password_125.MaxLength = 10
        Me.Password_125.Name = "Password_125"
        Me.Password_125.Size = New System.Drawing.Size(30, 20)
        Me.Password_125.TabIndex = 18
        Me.Password_125.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Password_126
        '
        Me.Password_126.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password_126.Location = New System.Drawing.Point(162, 36)
        Me.Password_126.MaxLength = 10
        Me.Password_126.Name = "Password_126"
        Me.Password_126.Size = New System.Drawing.Size(30, 20)
        Me.Password_126.TabIndex = 17
        Me.Password_126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
