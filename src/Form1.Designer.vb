Imports System
Imports System.IO
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading
Imports System.Reflection.Assembly
Imports System.Windows.Forms
Imports System.Enum
Imports ZedGraph


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.cmdDuty1 = New System.Windows.Forms.Button
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cmdDuty2 = New System.Windows.Forms.Button
        Me.VScrollBar2 = New System.Windows.Forms.VScrollBar
        Me.cmdPWMStop2 = New System.Windows.Forms.Button
        Me.cmdPWMstart2 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdPWMstop1 = New System.Windows.Forms.Button
        Me.cmdPWMstart1 = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisconnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COMPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COM1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COM2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COM3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DiagnosticToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SplashScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnabledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisabledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BaudRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectDeviceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DAQRS232ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DAQUSB18F2553ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AcquisitionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.SsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdChannel6 = New System.Windows.Forms.Button
        Me.cmdChannel5 = New System.Windows.Forms.Button
        Me.cmdChannel4 = New System.Windows.Forms.Button
        Me.cmdChannel3 = New System.Windows.Forms.Button
        Me.cmdChannel2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdChannel1 = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.D0_on = New System.Windows.Forms.RadioButton
        Me.D0_off = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.GB_D0 = New System.Windows.Forms.GroupBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GB_D0.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdDuty1
        '
        Me.cmdDuty1.Location = New System.Drawing.Point(59, 78)
        Me.cmdDuty1.Name = "cmdDuty1"
        Me.cmdDuty1.Size = New System.Drawing.Size(82, 26)
        Me.cmdDuty1.TabIndex = 1
        Me.cmdDuty1.Text = "Set DC"
        Me.cmdDuty1.UseVisualStyleBackColor = True
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(12, 16)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(22, 98)
        Me.VScrollBar1.TabIndex = 2
        Me.VScrollBar1.Value = 50
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Controls.Add(Me.GroupBox3)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 28)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(173, 279)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "PWM Control"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmdDuty2)
        Me.GroupBox5.Controls.Add(Me.VScrollBar2)
        Me.GroupBox5.Controls.Add(Me.cmdPWMStop2)
        Me.GroupBox5.Controls.Add(Me.cmdPWMstart2)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 146)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(158, 121)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "PWM #2"
        '
        'cmdDuty2
        '
        Me.cmdDuty2.Location = New System.Drawing.Point(58, 83)
        Me.cmdDuty2.Name = "cmdDuty2"
        Me.cmdDuty2.Size = New System.Drawing.Size(82, 26)
        Me.cmdDuty2.TabIndex = 13
        Me.cmdDuty2.Text = "Set DC"
        Me.cmdDuty2.UseVisualStyleBackColor = True
        '
        'VScrollBar2
        '
        Me.VScrollBar2.Location = New System.Drawing.Point(12, 19)
        Me.VScrollBar2.Name = "VScrollBar2"
        Me.VScrollBar2.Size = New System.Drawing.Size(22, 95)
        Me.VScrollBar2.TabIndex = 3
        Me.VScrollBar2.Value = 50
        '
        'cmdPWMStop2
        '
        Me.cmdPWMStop2.Location = New System.Drawing.Point(58, 51)
        Me.cmdPWMStop2.Name = "cmdPWMStop2"
        Me.cmdPWMStop2.Size = New System.Drawing.Size(82, 26)
        Me.cmdPWMStop2.TabIndex = 12
        Me.cmdPWMStop2.Text = "Stop PWM"
        Me.cmdPWMStop2.UseVisualStyleBackColor = True
        '
        'cmdPWMstart2
        '
        Me.cmdPWMstart2.Location = New System.Drawing.Point(58, 19)
        Me.cmdPWMstart2.Name = "cmdPWMstart2"
        Me.cmdPWMstart2.Size = New System.Drawing.Size(82, 26)
        Me.cmdPWMstart2.TabIndex = 4
        Me.cmdPWMstart2.Text = "StartPWM"
        Me.cmdPWMstart2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdPWMstop1)
        Me.GroupBox3.Controls.Add(Me.cmdDuty1)
        Me.GroupBox3.Controls.Add(Me.cmdPWMstart1)
        Me.GroupBox3.Controls.Add(Me.VScrollBar1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(159, 121)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PWM #1"
        '
        'cmdPWMstop1
        '
        Me.cmdPWMstop1.Location = New System.Drawing.Point(59, 46)
        Me.cmdPWMstop1.Name = "cmdPWMstop1"
        Me.cmdPWMstop1.Size = New System.Drawing.Size(82, 26)
        Me.cmdPWMstop1.TabIndex = 12
        Me.cmdPWMstop1.Text = "Stop PWM"
        Me.cmdPWMstop1.UseVisualStyleBackColor = True
        '
        'cmdPWMstart1
        '
        Me.cmdPWMstart1.Location = New System.Drawing.Point(59, 16)
        Me.cmdPWMstart1.Name = "cmdPWMstart1"
        Me.cmdPWMstart1.Size = New System.Drawing.Size(82, 26)
        Me.cmdPWMstart1.TabIndex = 4
        Me.cmdPWMstart1.Text = "Start PWM"
        Me.cmdPWMstart1.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ConnectionToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(456, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Image = My.Resources.Resources.dischetto
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save As..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(133, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.home_next
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ConnectionToolStripMenuItem
        '
        Me.ConnectionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectToolStripMenuItem, Me.DisconnectToolStripMenuItem, Me.COMPortToolStripMenuItem})
        Me.ConnectionToolStripMenuItem.Name = "ConnectionToolStripMenuItem"
        Me.ConnectionToolStripMenuItem.Size = New System.Drawing.Size(73, 20)
        Me.ConnectionToolStripMenuItem.Text = "Connection"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.Image = My.Resources.Resources.Phone2_32x32
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ConnectToolStripMenuItem.Text = "Connect"
        '
        'DisconnectToolStripMenuItem
        '
        Me.DisconnectToolStripMenuItem.Image = My.Resources.Resources.remove
        Me.DisconnectToolStripMenuItem.Name = "DisconnectToolStripMenuItem"
        Me.DisconnectToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.DisconnectToolStripMenuItem.Text = "Disconnect"
        '
        'COMPortToolStripMenuItem
        '
        Me.COMPortToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COM1ToolStripMenuItem, Me.COM2ToolStripMenuItem, Me.COM3ToolStripMenuItem})
        Me.COMPortToolStripMenuItem.Image = My.Resources.Resources.rss
        Me.COMPortToolStripMenuItem.Name = "COMPortToolStripMenuItem"
        Me.COMPortToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.COMPortToolStripMenuItem.Text = "COM Port"
        '
        'COM1ToolStripMenuItem
        '
        Me.COM1ToolStripMenuItem.Name = "COM1ToolStripMenuItem"
        Me.COM1ToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.COM1ToolStripMenuItem.Text = "COM1"
        '
        'COM2ToolStripMenuItem
        '
        Me.COM2ToolStripMenuItem.Name = "COM2ToolStripMenuItem"
        Me.COM2ToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.COM2ToolStripMenuItem.Text = "COM2"
        '
        'COM3ToolStripMenuItem
        '
        Me.COM3ToolStripMenuItem.Checked = True
        Me.COM3ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.COM3ToolStripMenuItem.Name = "COM3ToolStripMenuItem"
        Me.COM3ToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.COM3ToolStripMenuItem.Text = "COM3"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DiagnosticToolStripMenuItem, Me.SplashScreenToolStripMenuItem, Me.BaudRateToolStripMenuItem, Me.SelectDeviceToolStripMenuItem, Me.AcquisitionToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'DiagnosticToolStripMenuItem
        '
        Me.DiagnosticToolStripMenuItem.Image = My.Resources.Resources.help
        Me.DiagnosticToolStripMenuItem.Name = "DiagnosticToolStripMenuItem"
        Me.DiagnosticToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.DiagnosticToolStripMenuItem.Text = "Diagnostic"
        '
        'SplashScreenToolStripMenuItem
        '
        Me.SplashScreenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnabledToolStripMenuItem, Me.DisabledToolStripMenuItem})
        Me.SplashScreenToolStripMenuItem.Name = "SplashScreenToolStripMenuItem"
        Me.SplashScreenToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SplashScreenToolStripMenuItem.Text = "Splash Screen"
        '
        'EnabledToolStripMenuItem
        '
        Me.EnabledToolStripMenuItem.Name = "EnabledToolStripMenuItem"
        Me.EnabledToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.EnabledToolStripMenuItem.Text = "Enabled"
        '
        'DisabledToolStripMenuItem
        '
        Me.DisabledToolStripMenuItem.Name = "DisabledToolStripMenuItem"
        Me.DisabledToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.DisabledToolStripMenuItem.Text = "Disabled"
        '
        'BaudRateToolStripMenuItem
        '
        Me.BaudRateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7})
        Me.BaudRateToolStripMenuItem.Name = "BaudRateToolStripMenuItem"
        Me.BaudRateToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.BaudRateToolStripMenuItem.Text = "Baud Rate"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Checked = True
        Me.ToolStripMenuItem3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem3.Text = "9600"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem4.Text = "19200"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem5.Text = "38400"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem6.Text = "57600"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem7.Text = "115200"
        '
        'SelectDeviceToolStripMenuItem
        '
        Me.SelectDeviceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DAQRS232ToolStripMenuItem, Me.DAQUSB18F2553ToolStripMenuItem})
        Me.SelectDeviceToolStripMenuItem.Image = My.Resources.Resources.process_accept_48x48
        Me.SelectDeviceToolStripMenuItem.Name = "SelectDeviceToolStripMenuItem"
        Me.SelectDeviceToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SelectDeviceToolStripMenuItem.Text = "Select Device"
        '
        'DAQRS232ToolStripMenuItem
        '
        Me.DAQRS232ToolStripMenuItem.Name = "DAQRS232ToolStripMenuItem"
        Me.DAQRS232ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.DAQRS232ToolStripMenuItem.Text = "DAQ-RS232"
        '
        'DAQUSB18F2553ToolStripMenuItem
        '
        Me.DAQUSB18F2553ToolStripMenuItem.Name = "DAQUSB18F2553ToolStripMenuItem"
        Me.DAQUSB18F2553ToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.DAQUSB18F2553ToolStripMenuItem.Text = "DAQ-USB"
        '
        'AcquisitionToolStripMenuItem
        '
        Me.AcquisitionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SsToolStripMenuItem, Me.SsToolStripMenuItem1, Me.SsToolStripMenuItem2, Me.SsToolStripMenuItem3})
        Me.AcquisitionToolStripMenuItem.Name = "AcquisitionToolStripMenuItem"
        Me.AcquisitionToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.AcquisitionToolStripMenuItem.Text = "Sample Frequency"
        '
        'SsToolStripMenuItem
        '
        Me.SsToolStripMenuItem.Name = "SsToolStripMenuItem"
        Me.SsToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.SsToolStripMenuItem.Text = "1 S/s"
        '
        'SsToolStripMenuItem1
        '
        Me.SsToolStripMenuItem1.Name = "SsToolStripMenuItem1"
        Me.SsToolStripMenuItem1.Size = New System.Drawing.Size(121, 22)
        Me.SsToolStripMenuItem1.Text = "10 S/s"
        '
        'SsToolStripMenuItem2
        '
        Me.SsToolStripMenuItem2.Name = "SsToolStripMenuItem2"
        Me.SsToolStripMenuItem2.Size = New System.Drawing.Size(121, 22)
        Me.SsToolStripMenuItem2.Text = "50 S/s"
        '
        'SsToolStripMenuItem3
        '
        Me.SsToolStripMenuItem3.Name = "SsToolStripMenuItem3"
        Me.SsToolStripMenuItem3.Size = New System.Drawing.Size(121, 22)
        Me.SsToolStripMenuItem3.Text = "100 S/s"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.AboutToolStripMenuItem.Text = "About..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 507)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(456, 22)
        Me.StatusStrip1.TabIndex = 13
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel1.Text = "Ready"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmdChannel6)
        Me.GroupBox1.Controls.Add(Me.cmdChannel5)
        Me.GroupBox1.Controls.Add(Me.cmdChannel4)
        Me.GroupBox1.Controls.Add(Me.cmdChannel3)
        Me.GroupBox1.Controls.Add(Me.cmdChannel2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmdChannel1)
        Me.GroupBox1.Location = New System.Drawing.Point(191, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 278)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Analog Channel"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 248)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "Ch#7"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 220)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 30
        Me.Label15.Text = "Ch#6"
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(178, 242)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 24)
        Me.Label14.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(178, 214)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 24)
        Me.Label13.TabIndex = 28
        '
        'Button10
        '
        Me.Button10.Enabled = False
        Me.Button10.Location = New System.Drawing.Point(110, 242)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(62, 24)
        Me.Button10.TabIndex = 27
        Me.Button10.Text = "Start-Stop"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(110, 214)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(62, 24)
        Me.Button9.TabIndex = 26
        Me.Button9.Text = "Start-Stop"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(42, 242)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(62, 24)
        Me.Button8.TabIndex = 25
        Me.Button8.Text = "Read"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(42, 214)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(62, 24)
        Me.Button7.TabIndex = 24
        Me.Button7.Text = "Read"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(110, 184)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(62, 24)
        Me.Button6.TabIndex = 23
        Me.Button6.Text = "Start-Stop"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(110, 154)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(62, 24)
        Me.Button5.TabIndex = 22
        Me.Button5.Text = "Start-Stop"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(110, 124)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(62, 24)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "Start-Stop"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(110, 94)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(62, 24)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Start-Stop"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(110, 64)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 24)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "Start-Stop"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 190)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Ch#5"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Ch#4"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 130)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Ch#3"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Ch#2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Ch#1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Ch#0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(110, 35)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 25)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Start-Stop"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(178, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 24)
        Me.Label6.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(178, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 24)
        Me.Label5.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(178, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 24)
        Me.Label4.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(178, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 24)
        Me.Label3.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(178, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 23)
        Me.Label2.TabIndex = 7
        '
        'cmdChannel6
        '
        Me.cmdChannel6.Location = New System.Drawing.Point(42, 184)
        Me.cmdChannel6.Name = "cmdChannel6"
        Me.cmdChannel6.Size = New System.Drawing.Size(62, 24)
        Me.cmdChannel6.TabIndex = 6
        Me.cmdChannel6.Text = "Read"
        Me.cmdChannel6.UseVisualStyleBackColor = True
        '
        'cmdChannel5
        '
        Me.cmdChannel5.Location = New System.Drawing.Point(42, 154)
        Me.cmdChannel5.Name = "cmdChannel5"
        Me.cmdChannel5.Size = New System.Drawing.Size(62, 24)
        Me.cmdChannel5.TabIndex = 5
        Me.cmdChannel5.Text = "Read"
        Me.cmdChannel5.UseVisualStyleBackColor = True
        '
        'cmdChannel4
        '
        Me.cmdChannel4.Location = New System.Drawing.Point(42, 124)
        Me.cmdChannel4.Name = "cmdChannel4"
        Me.cmdChannel4.Size = New System.Drawing.Size(62, 24)
        Me.cmdChannel4.TabIndex = 4
        Me.cmdChannel4.Text = "Read"
        Me.cmdChannel4.UseVisualStyleBackColor = True
        '
        'cmdChannel3
        '
        Me.cmdChannel3.Location = New System.Drawing.Point(42, 94)
        Me.cmdChannel3.Name = "cmdChannel3"
        Me.cmdChannel3.Size = New System.Drawing.Size(62, 24)
        Me.cmdChannel3.TabIndex = 3
        Me.cmdChannel3.Text = "Read"
        Me.cmdChannel3.UseVisualStyleBackColor = True
        '
        'cmdChannel2
        '
        Me.cmdChannel2.Location = New System.Drawing.Point(42, 64)
        Me.cmdChannel2.Name = "cmdChannel2"
        Me.cmdChannel2.Size = New System.Drawing.Size(62, 24)
        Me.cmdChannel2.TabIndex = 2
        Me.cmdChannel2.Text = "Read"
        Me.cmdChannel2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(178, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 23)
        Me.Label1.TabIndex = 1
        '
        'cmdChannel1
        '
        Me.cmdChannel1.Location = New System.Drawing.Point(42, 35)
        Me.cmdChannel1.Name = "cmdChannel1"
        Me.cmdChannel1.Size = New System.Drawing.Size(62, 24)
        Me.cmdChannel1.TabIndex = 0
        Me.cmdChannel1.Text = "Read"
        Me.cmdChannel1.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'D0_on
        '
        Me.D0_on.Appearance = System.Windows.Forms.Appearance.Button
        Me.D0_on.AutoSize = True
        Me.D0_on.Location = New System.Drawing.Point(10, 16)
        Me.D0_on.Name = "D0_on"
        Me.D0_on.Size = New System.Drawing.Size(46, 23)
        Me.D0_on.TabIndex = 0
        Me.D0_on.TabStop = True
        Me.D0_on.Text = "D0 on"
        Me.D0_on.UseVisualStyleBackColor = True
        '
        'D0_off
        '
        Me.D0_off.Appearance = System.Windows.Forms.Appearance.Button
        Me.D0_off.AutoSize = True
        Me.D0_off.Location = New System.Drawing.Point(10, 45)
        Me.D0_off.Name = "D0_off"
        Me.D0_off.Size = New System.Drawing.Size(46, 23)
        Me.D0_off.TabIndex = 1
        Me.D0_off.Text = "D0 off"
        Me.D0_off.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox16)
        Me.GroupBox2.Controls.Add(Me.GroupBox15)
        Me.GroupBox2.Controls.Add(Me.GroupBox14)
        Me.GroupBox2.Controls.Add(Me.GroupBox13)
        Me.GroupBox2.Controls.Add(Me.GroupBox12)
        Me.GroupBox2.Controls.Add(Me.GroupBox11)
        Me.GroupBox2.Controls.Add(Me.GroupBox10)
        Me.GroupBox2.Controls.Add(Me.GroupBox9)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GB_D0)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 313)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(443, 187)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Digital Output"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RadioButton21)
        Me.GroupBox16.Controls.Add(Me.RadioButton22)
        Me.GroupBox16.Location = New System.Drawing.Point(369, 100)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox16.TabIndex = 15
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "D11"
        '
        'RadioButton21
        '
        Me.RadioButton21.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(6, 45)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(52, 23)
        Me.RadioButton21.TabIndex = 1
        Me.RadioButton21.Text = "D11 off"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(6, 16)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(52, 23)
        Me.RadioButton22.TabIndex = 0
        Me.RadioButton22.Text = "D11 on"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton19)
        Me.GroupBox15.Controls.Add(Me.RadioButton20)
        Me.GroupBox15.Location = New System.Drawing.Point(297, 100)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox15.TabIndex = 14
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "D10"
        '
        'RadioButton19
        '
        Me.RadioButton19.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(6, 45)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(52, 23)
        Me.RadioButton19.TabIndex = 1
        Me.RadioButton19.Text = "D10 off"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(6, 16)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(52, 23)
        Me.RadioButton20.TabIndex = 0
        Me.RadioButton20.Text = "D10 on"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RadioButton17)
        Me.GroupBox14.Controls.Add(Me.RadioButton18)
        Me.GroupBox14.Location = New System.Drawing.Point(225, 100)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox14.TabIndex = 13
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "D9"
        '
        'RadioButton17
        '
        Me.RadioButton17.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton17.TabIndex = 1
        Me.RadioButton17.Text = "D9 off"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton18.TabIndex = 0
        Me.RadioButton18.Text = "D9 on"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton15)
        Me.GroupBox13.Controls.Add(Me.RadioButton16)
        Me.GroupBox13.Location = New System.Drawing.Point(153, 100)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "D8"
        '
        'RadioButton15
        '
        Me.RadioButton15.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton15.TabIndex = 1
        Me.RadioButton15.Text = "D8 off"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton16.TabIndex = 0
        Me.RadioButton16.Text = "D8 on"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RadioButton13)
        Me.GroupBox12.Controls.Add(Me.RadioButton14)
        Me.GroupBox12.Location = New System.Drawing.Point(81, 100)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox12.TabIndex = 11
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "D7"
        '
        'RadioButton13
        '
        Me.RadioButton13.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton13.TabIndex = 1
        Me.RadioButton13.Text = "D7 off"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton14.TabIndex = 0
        Me.RadioButton14.Text = "D7 on"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RadioButton11)
        Me.GroupBox11.Controls.Add(Me.RadioButton12)
        Me.GroupBox11.Location = New System.Drawing.Point(9, 100)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox11.TabIndex = 10
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "D6"
        '
        'RadioButton11
        '
        Me.RadioButton11.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.Text = "D6 off"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton12.TabIndex = 0
        Me.RadioButton12.Text = "D6 on"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RadioButton9)
        Me.GroupBox10.Controls.Add(Me.RadioButton10)
        Me.GroupBox10.Location = New System.Drawing.Point(369, 19)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "D5"
        '
        'RadioButton9
        '
        Me.RadioButton9.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.Text = "D5 off"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "D5 on"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RadioButton7)
        Me.GroupBox9.Controls.Add(Me.RadioButton8)
        Me.GroupBox9.Location = New System.Drawing.Point(297, 19)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "D4"
        '
        'RadioButton7
        '
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.Text = "D4 off"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.Text = "D4 on"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton5)
        Me.GroupBox8.Controls.Add(Me.RadioButton6)
        Me.GroupBox8.Location = New System.Drawing.Point(225, 19)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "D3"
        '
        'RadioButton5
        '
        Me.RadioButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "D3 off"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "D3 on"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton3)
        Me.GroupBox7.Controls.Add(Me.RadioButton4)
        Me.GroupBox7.Location = New System.Drawing.Point(153, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "D2"
        '
        'RadioButton3
        '
        Me.RadioButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton3.TabIndex = 1
        Me.RadioButton3.Text = "D2 off"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton4.TabIndex = 0
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "D2 on"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RadioButton1)
        Me.GroupBox6.Controls.Add(Me.RadioButton2)
        Me.GroupBox6.Location = New System.Drawing.Point(81, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(66, 75)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "D1"
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(10, 45)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.Text = "D1 off"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(10, 16)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(46, 23)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "D1 on"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GB_D0
        '
        Me.GB_D0.Controls.Add(Me.D0_off)
        Me.GB_D0.Controls.Add(Me.D0_on)
        Me.GB_D0.Location = New System.Drawing.Point(9, 19)
        Me.GB_D0.Name = "GB_D0"
        Me.GB_D0.Size = New System.Drawing.Size(66, 75)
        Me.GB_D0.TabIndex = 4
        Me.GB_D0.TabStop = False
        Me.GB_D0.Text = "D0"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 529)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DAQ Board Software "
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GB_D0.ResumeLayout(False)
        Me.GB_D0.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    'Controls
    Private components As System.ComponentModel.IContainer
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents cmdDuty1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Starts at 50 with the default range and LargeChange of 10, so the user can reach only 0 to
    ''' 91. The top of the bar is the minimum. VScrollBar2 is set up the same way.
    ''' </summary>
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDuty2 As System.Windows.Forms.Button
    Friend WithEvents VScrollBar2 As System.Windows.Forms.VScrollBar
    Friend WithEvents cmdPWMStop2 As System.Windows.Forms.Button
    Friend WithEvents cmdPWMstart2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdPWMstop1 As System.Windows.Forms.Button
    Friend WithEvents cmdPWMstart1 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisconnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COMPortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Checked at start, but the designer leaves SerialPort1 at its default port and baud rate, so
    ''' this mark alone does not select COM3.
    ''' </summary>
    Friend WithEvents COM3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagnosticToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Neither Enabled nor Disabled is checked at start.
    ''' </summary>
    Friend WithEvents SplashScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnabledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisabledToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BaudRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The 9600 entry, checked at start. ToolStripMenuItem4 to 7 are 19200 to 115200.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectDeviceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DAQRS232ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Neither device entry is checked at start.
    ''' </summary>
    Friend WithEvents DAQUSB18F2553ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' None of the four rates is checked at start.
    ''' </summary>
    Friend WithEvents AcquisitionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The "?" menu, which holds About.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value boxes: Label1 to Label6 show Ch#0 to Ch#5, and Label13 and Label14 show Ch#6 and Ch#7.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Start-Stop for Ch#7. Like Button9 for Ch#6, it is disabled at start, while Button1 to
    ''' Button6 start enabled.
    ''' </summary>
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    ''' <summary>
    ''' Read for Ch#6, and Button8 reads Ch#7. The cmdChannel buttons cover only Ch#0 to Ch#5, with
    ''' cmdChannel1 reading Ch#0.
    ''' </summary>
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdChannel6 As System.Windows.Forms.Button
    Friend WithEvents cmdChannel5 As System.Windows.Forms.Button
    Friend WithEvents cmdChannel4 As System.Windows.Forms.Button
    Friend WithEvents cmdChannel3 As System.Windows.Forms.Button
    Friend WithEvents cmdChannel2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdChannel1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Runs every 500 ms, which is two ticks per second and matches none of the Sample Frequency
    ''' rates. It is not enabled at start.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents D0_on As System.Windows.Forms.RadioButton
    Friend WithEvents D0_off As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Each of the twelve outputs D0 to D11 has its own group box, so its on and off buttons
    ''' exclude only each other. Neither button of a pair is checked at start.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' From D1 on, the odd RadioButton is off and the even one is on: RadioButton1 and 2 for D1, up
    ''' to 21 and 22 for D11.
    ''' </summary>
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GB_D0 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Interval is left at the 100 ms default. It is also off at start.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource

End Class
