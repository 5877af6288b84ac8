Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Every control field below is Friend, so any code in the same assembly can read or change
    ''' these controls, not only this form. Components placed in this container are disposed
    ''' together with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' A WithEvents field acts like a property. Assigning a new object to it moves every handler
    ''' declared with Handles on this field from the old object to the new one, and assigning
    ''' Nothing detaches them. A control swapped in any other way gets none of those handlers.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' A control on a tab page that is not selected reports Visible as False even if its own
    ''' Visible was set to True. Visible also reflects every parent, so it cannot tell whether the
    ''' control was hidden on purpose.
    ''' </summary>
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
    ''' <summary>
    ''' With AutoCheck on, which is the default, RadioButtons that share one parent container
    ''' uncheck each other, so at most one per parent is checked. Buttons meant as independent
    ''' on/off bits behave that way only on separate parents or with AutoCheck off.
    ''' </summary>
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
    ''' <summary>
    ''' Windows Forms controls may only be touched from the thread that created them. From any other
    ''' thread, reading or setting Text needs Invoke, and under the debugger a direct call throws
    ''' InvalidOperationException.
    ''' </summary>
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
    ''' <summary>
    ''' Being Shared, this is one reference for all Form1 instances for the life of the application.
    ''' It starts as Nothing. While it holds a form, that object cannot be reclaimed, even after the
    ''' form has closed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Form1
    ''' <summary>
    ''' Shared Boolean: it starts False, and one flag covers every Form1 instance.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    Private DeviceNotificationHandle As IntPtr
    Private ExclusiveAccess As Boolean
    Private HIDHandle As Integer
    Private HIDUsage As String
    Private MyDeviceDetected As Boolean
    Private MyDevicePathName As String
    Private MyHID As Hid
    Private ReadHandle As Integer
    Private WriteHandle As Integer
    Private ConnK As Boolean
    ''' <summary>
    ''' Byte holds 0 to 255. With Visual Basic's default overflow checking, storing or converting an
    ''' Integer such as 256 here throws OverflowException instead of wrapping to 0. A negative value
    ''' throws as well.
    ''' </summary>
    Private Fadd As Byte
    Private Ladd As Byte
    ''' <summary>
    ''' Same 0 to 255 range as Fadd and Ladd. &amp;HFF, which is 255, is the largest value that
    ''' fits.
    ''' </summary>
    Private HexAdd As Byte
    Private HexData As Byte
    Private MyDeviceManagement As DeviceManagement
    ''' <summary>
    ''' Unlike m_vb6FormDefInstance, this is an instance field. Each Form1 has its own copy, and it
    ''' is Nothing until assigned.
    ''' </summary>
    Friend frmMy As Form1
End Class
