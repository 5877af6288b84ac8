Option Explicit On
Imports System.IO.Ports
Imports System.Math
Imports System.Threading
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form


    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeCommunicationAndHostSupply()
        '
        'CommStatusOK_LED
        '
        Me.CommStatusOK_LED.Size = New System.Drawing.Size(15, 15)
        Me.CommStatusOK_LED.TabIndex = 372
        '
        'ModPresent_NO_LED
        '
        Me.ModPresent_NO_LED.BackColor = System.Drawing.SystemColors.Control
        Me.ModPresent_NO_LED.color = LED.LedState.Off
        Me.ModPresent_NO_LED.lit = True
        Me.ModPresent_NO_LED.Location = New System.Drawing.Point(153, 30)
        Me.ModPresent_NO_LED.Name = "ModPresent_NO_LED"
        Me.ModPresent_NO_LED.Size = New System.Drawing.Size(15, 15)
        Me.ModPresent_NO_LED.TabIndex = 371
        '
        'ModPresent_YES_LED
        '
        Me.ModPresent_YES_LED.BackColor = System.Drawing.SystemColors.Control
        Me.ModPresent_YES_LED.color = LED.LedState.Red
        Me.ModPresent_YES_LED.lit = True
        Me.ModPresent_YES_LED.Location = New System.Drawing.Point(153, 11)
        Me.ModPresent_YES_LED.Name = "ModPresent_YES_LED"
        Me.ModPresent_YES_LED.Size = New System.Drawing.Size(15, 15)
        Me.ModPresent_YES_LED.TabIndex = 117
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(594, 31)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(47, 13)
        Me.Label152.TabIndex = 51
        Me.Label152.Text = "Warning"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Location = New System.Drawing.Point(594, 12)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(22, 13)
        Me.Label153.TabIndex = 50
        Me.Label153.Text = "OK"
        '
        'InitComm
        '
        Me.InitComm.Location = New System.Drawing.Point(19, 23)
        Me.InitComm.Name = "InitComm"
        Me.InitComm.Size = New System.Drawing.Size(53, 21)
        Me.InitComm.TabIndex = 48
        Me.InitComm.Text = "Initialize"
        Me.InitComm.UseVisualStyleBackColor = True
        '
        'HostSupplyBox
        '
        Me.HostSupplyBox.Controls.Add(Me.GroupBox20)
        Me.HostSupplyBox.Controls.Add(Me.GroupBox19)
        Me.HostSupplyBox.Location = New System.Drawing.Point(12, 74)
        Me.HostSupplyBox.Name = "HostSupplyBox"
        Me.HostSupplyBox.Size = New System.Drawing.Size(334, 60)
        Me.HostSupplyBox.TabIndex = 49
        Me.HostSupplyBox.TabStop = False
        Me.HostSupplyBox.Text = "Host Supplies"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.VTX)
        Me.GroupBox20.Controls.Add(Me.ITX)
        Me.GroupBox20.Location = New System.Drawing.Point(178, 16)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(150, 38)
        Me.GroupBox20.TabIndex = 402
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Transmitter"
        '
        'VTX
        '
        Me.VTX.AcceptsReturn = True
        Me.VTX.BackColor = System.Drawing.SystemColors.Window
        Me.VTX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VTX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VTX.Location = New System.Drawing.Point(6, 14)
        Me.VTX.MaxLength = 0
        Me.VTX.Name = "VTX"
        Me.VTX.ReadOnly = True
        Me.VTX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VTX.Size = New System.Drawing.Size(60, 20)
        Me.VTX.TabIndex = 382
        Me.VTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ITX
        '
        Me.ITX.AcceptsReturn = True
        Me.ITX.BackColor = System.Drawing.SystemColors.Window
        Me.ITX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ITX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ITX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ITX.Location = New System.Drawing.Point(84, 14)
        Me.ITX.MaxLength = 0
        Me.ITX.Name = "ITX"
        Me.ITX.ReadOnly = True
        Me.ITX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ITX.Size = New System.Drawing.Size(60, 20)
        Me.ITX.TabIndex = 381
        Me.ITX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.VRX)
        Me.GroupBox19.Controls.Add(Me.IRX)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 16)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(150, 38)
        Me.GroupBox19.TabIndex = 401
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Receiver"
        '
        'VRX
        '
        Me.VRX.AcceptsReturn = True
        Me.VRX.BackColor = System.Drawing.SystemColors.Window
        Me.VRX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.VRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VRX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.VRX.Location = New System.Drawing.Point(6, 14)
        Me.VRX.MaxLength = 0
        Me.VRX.Name = "VRX"
        Me.VRX.ReadOnly = True
        Me.VRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VRX.Size = New System.Drawing.Size(60, 20)
        Me.VRX.TabIndex = 385
        Me.VRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IRX
        '
        Me.IRX.AcceptsReturn = True
        Me.IRX.BackColor = System.Drawing.SystemColors.Window
        Me.IRX.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IRX.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IRX.Location = New System.Drawing.Point(84, 14)
        Me.IRX.MaxLength = 0
        Me.IRX.Name = "IRX"
        Me.IRX.ReadOnly = True
        Me.IRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IRX.Size = New System.Drawing.Size(60, 20)
        Me.IRX.TabIndex = 384
        Me.IRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 0
        Me.ToolTip1.ReshowDelay = 0
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(676, 754)
        Me.Controls.Add(Me.HostSupplyBox)
        Me.Controls.Add(Me.CommStatusGroup)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form1"
        Me.Text = "Contoso Labs: QSFP Host Adapter"
        Me.TabControl1.ResumeLayout(False)
        Me.Monitor.ResumeLayout(False)
        Me.Monitor.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.FlagAlarmMonGroupBox.ResumeLayout(False)
        Me.FlagMeasureGroupBox.ResumeLayout(False)
        Me.FlagMeasureGroupBox.PerformLayout()
        Me.FlagWarnGroupBox.ResumeLayout(False)
        Me.FlagWarnGroupBox.PerformLayout()
        Me.HistoryWarnGroupBox.ResumeLayout(False)
        Me.FlagAlarmGroupBox.ResumeLayout(False)
        Me.FlagAlarmGroupBox.PerformLayout()
        Me.HistoryAlarmGroupBox.ResumeLayout(False)
        Me.FlagStatusGroupBox.ResumeLayout(False)
        Me.HistoryStatusGroupBox.ResumeLayout(False)
        Me.FlagTXFaultGroupBox.ResumeLayout(False)
        Me.FlagTXFaultGroupBox.PerformLayout()
        Me.FlagRXLOSGroupBox.ResumeLayout(False)
        Me.FlagRXLOSGroupBox.PerformLayout()
        Me.FlagTXLOSGroupBox.ResumeLayout(False)
        Me.FlagTXLOSGroupBox.PerformLayout()
        Me.InterruptMasks.ResumeLayout(False)
        Me.InterruptMasks.PerformLayout()
        Me.MaskAlarmWarnGroupBox.ResumeLayout(False)
        Me.MaskWarnGroupBox.ResumeLayout(False)
        Me.MaskWarnGroupBox.PerformLayout()
        Me.MaskAlarmGroupBox.ResumeLayout(False)
        Me.MaskAlarmGroupBox.PerformLayout()
        Me.MaskStatusGroupBox.ResumeLayout(False)
        Me.MaskTXFaultGroupBox.ResumeLayout(False)
        Me.MaskTXFaultGroupBox.PerformLayout()
        Me.MaskRXLOSGroupBox.ResumeLayout(False)
        Me.MaskRXLOSGroupBox.PerformLayout()
        Me.MaskTXLOSGroupBox.ResumeLayout(False)
        Me.MaskTXLOSGroupBox.PerformLayout()
        Me.ControlPage.ResumeLayout(False)
        Me.ControlPage.PerformLayout()
        Me.SquelchDisableGroupBox.ResumeLayout(False)
        Me.TXDisableSquelchGroupBox.ResumeLayout(False)
        Me.TXDisableSquelchGroupBox.PerformLayout()
        Me.RXDisableSquelchGroupBox.ResumeLayout(False)
        Me.RXDisableSquelchGroupBox.PerformLayout()
        Me.OutputDisableGroupBox.ResumeLayout(False)
        Me.TXDisableOutGroupBox.ResumeLayout(False)
        Me.TXDisableOutGroupBox.PerformLayout()
        Me.RXDisableOutGroupBox.ResumeLayout(False)
        Me.RXDisableOutGroupBox.PerformLayout()
        Me.ControlPowerGroupBox.ResumeLayout(False)
        Me.ControlPowerGroupBox.PerformLayout()
        Me.RateSelGroupBox.ResumeLayout(False)
        Me.RateByAppGroupBox.ResumeLayout(False)
        Me.RateByAppGroupBox.PerformLayout()
        Me.RateByRangeGroupBox.ResumeLayout(False)
        Me.RateByRangeGroupBox.PerformLayout()
        Me.Identification.ResumeLayout(False)
        Me.Identification.PerformLayout()
        Me.GeneralCharGroupBox.ResumeLayout(False)
        Me.GeneralCharGroupBox.PerformLayout()
        Me.CableLengthGroupBox.ResumeLayout(False)
        Me.CableLengthGroupBox.PerformLayout()
        Me.ChkSumExtGroupBox.ResumeLayout(False)
        Me.ChkSumExtGroupBox.PerformLayout()
        Me.VendorGroupBox.ResumeLayout(False)
        Me.VendorGroupBox.PerformLayout()
        Me.ChkSumBaseGroupBox.ResumeLayout(False)
        Me.ChkSumBaseGroupBox.PerformLayout()
        Me.StandardsGroupBox.ResumeLayout(False)
        Me.StandardsGroupBox.PerformLayout()
        Me.StandInfiniBandGroupBox.ResumeLayout(False)
        Me.StandInfiniBandGroupBox.PerformLayout()
        Me.StandEthernetGroupBox.ResumeLayout(False)
        Me.StandEthernetGroupBox.PerformLayout()
        Me.StandFibreChanGroupBox.ResumeLayout(False)
        Me.StandFibreChanGroupBox.PerformLayout()
        Me.ReadWriteByte.ResumeLayout(False)
        Me.PasswordGroupBox.ResumeLayout(False)
        Me.PasswordGroupBox.PerformLayout()
        Me.MemoryGroupBox1.ResumeLayout(False)
        Me.MemoryGroupBox1.PerformLayout()
        Me.MultiByteGroupBox.ResumeLayout(False)
        Me.MultiByteGroupBox.PerformLayout()
        Me.SingleByteGroupBox.ResumeLayout(False)
        Me.SingleByteGroupBox.PerformLayout()
        Me.OptionsAvailable.ResumeLayout(False)
        Me.OptionsGroupBox.ResumeLayout(False)
        Me.OptionsGroupBox.PerformLayout()
        Me.HFRD31_Settings.ResumeLayout(False)
        Me.HFRD31_Settings.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TempCalBox.ResumeLayout(False)
        Me.TempCalBox.PerformLayout()
        CType(Me.TempGainUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempOffsetUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VccCalBox.ResumeLayout(False)
        Me.VccCalBox.PerformLayout()
        CType(Me.VccGainUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VccOffsetUpDn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HFRD31_PowerOnSettings.ResumeLayout(False)
        Me.RX_PEbox.ResumeLayout(False)
        Me.RX_PEbox.PerformLayout()
        Me.TX_PEbox.ResumeLayout(False)
        Me.TX_PEbox.PerformLayout()
        Me.PowerON_Default.ResumeLayout(False)
        Me.RX_OutputENbox.ResumeLayout(False)
        Me.RX_OutputENbox.PerformLayout()
        Me.TX_OutputENbox.ResumeLayout(False)
        Me.TX_OutputENbox.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.CommStatusGroup.ResumeLayout(False)
        Me.CommStatusGroup.PerformLayout()
        Me.HostSupplyBox.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
