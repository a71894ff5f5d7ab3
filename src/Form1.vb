' Drives a data-acquisition board over SerialPort1 by writing short ASCII commands, mostly a
' letter plus a digit, from button, radio-button and menu handlers. The port name and baud rate
' picked in the menus are only held in fields until Connect applies them and opens the port. Every
' command handler assumes the port is already open, since SerialPort.Write on a closed port
' throws. An analog read happens in two steps: a channel button sends "E<n>", raises that
' channel's flag and starts Timer1, and the next tick reads one reply byte, scales it to volts and
' shows it. Selecting the USB board type disables the channel 6 and 7 controls, the baud menu and
' several buttons on form2.
Imports ZedGraph


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Duty-cycle payloads for the two PWM outputs. Each is a single character whose code is the
    ''' matching scrollbar value.
    ''' </summary>
    Dim DC1, DC2 As String
    ''' <summary>
    ''' Applied to SerialPort1 only inside Connect, so changing it while connected has no effect
    ''' until the next Connect.
    ''' </summary>
    Dim baud_rate As Integer
    ''' <summary>
    ''' Defaults to COM3 in Form1_Load; only the three COM menu handlers change it afterwards.
    ''' </summary>
    Dim port_name As String
    ''' <summary>
    ''' Pending-read flags, one per analog channel. A flag is 1 while a read of that channel waits
    ''' for Timer1_Tick, and the tick resets it to 0 after reading the byte.
    ''' </summary>
    Dim ch0_flag, ch1_flag, ch2_flag, ch3_flag, ch4_flag, ch5_flag, ch6_flag, ch7_flag As Integer
    ''' <summary>
    ''' Toggle state of the continuous-acquisition buttons, 0 when stopped and 1 when running; here
    ''' only channel 0's is toggled, by Button1.
    ''' </summary>
    Dim ch0_flag_t2, ch1_flag_t2, ch2_flag_t2, ch3_flag_t2, ch4_flag_t2, ch5_flag_t2, ch6_flag_t2, ch7_flag_t2 As Integer
    ''' <summary>
    ''' Last reading of each channel in volts, after scaling the raw byte by 0.019.
    ''' </summary>
    Dim sample_0, sample_1, sample_2, sample_3, sample_4, sample_5, sample_6, sample_7 As Double
    ' Until Save As chooses a file, the acquired values go to no file.
    Dim sw As StreamWriter = New StreamWriter(Stream.Null)

    'In this Sub, I setup an initial GraphPane and some other elements.
    '
    Private Sub CreateGraph(ByVal zgc As ZedGraphControl)

        'Get a reference to the GraphPane object
        Dim myPane As GraphPane = zgc.GraphPane

        'Set the pane title
        myPane.Title.Text = "My Test Date Graph"
        myPane.XAxis.Title.Text = "X Value"
        myPane.YAxis.Title.Text = "My Y Axis"

        ' The curve starts with no points. AxisChange below computes the scales from that empty
        ' data, so it must run again after points are added for the axes to fit them.
        Dim list As New PointPairList()
        'Add the data point list to the chart as a new curve
        Dim myCurve As LineItem = myPane.AddCurve("My Curve", list,
                                                  Color.Blue, SymbolType.None)

        'Fill the chart area with a gradient
        myPane.Chart.Fill = New Fill(Color.White,
                            Color.LightGoldenrodYellow, 45.0F)

        'Add a background gradient fill to the Pane
        myPane.Fill = New Fill(Color.White, _
                               Color.FromArgb(220, 220, 255), 45.0F)

        'This method examines the data we have added to the plot
        'and adjusts the scale range to fit all the data using "nice"
        'values.  This is typically always called after adding data.
        zgc.AxisChange()

    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Sends "C" and then one character whose code equals the scrollbar value. For example, a value
    ''' of 65 sends "C" followed by "A". The prefix is written first so the value character follows
    ''' it directly on the line.
    ''' </summary>
    Private Sub cmdDuty1_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles _
                                          cmdDuty1.Click
        SerialPort1.Write("C")
        DC1 = ChrW(VScrollBar1.Value)
        SerialPort1.Write(DC1)
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Sets the starting state: 9600 baud on COM3, all continuous toggles stopped, and the USB
    ''' board type checked. It disables the same controls as DAQUSB18F2553ToolStripMenuItem_Click,
    ''' plus the splash-screen menu item.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStripStatusLabel1.Text = "Status: Ready"
        baud_rate = 9600
        port_name = "COM3"

        ' Zero means stopped, so the first click on Button1 starts Timer2.
        ch0_flag_t2 = 0
        ch1_flag_t2 = 0
        ch2_flag_t2 = 0
        ch3_flag_t2 = 0
        ch4_flag_t2 = 0
        ch5_flag_t2 = 0
        ch6_flag_t2 = 0
        ch7_flag_t2 = 0

     
        'RIMESSO A TRUE PER INIZIALIZZAZIONE
        DAQUSB18F2553ToolStripMenuItem.Checked = True
        DAQRS232ToolStripMenuItem.Checked = False

        RadioButton15.Enabled = False
        RadioButton16.Enabled = False
        RadioButton17.Enabled = False
        RadioButton18.Enabled = False
        RadioButton19.Enabled = False
        RadioButton20.Enabled = False
        RadioButton21.Enabled = False
        RadioButton22.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        BaudRateToolStripMenuItem.Enabled = False
        ToolStripMenuItem3.Enabled = False
        ToolStripMenuItem4.Enabled = False
        ToolStripMenuItem5.Enabled = False
        ToolStripMenuItem6.Enabled = False
        ToolStripMenuItem7.Enabled = False
        SplashScreenToolStripMenuItem.Enabled = False
        form2.Button2.Enabled = False
        form2.Button3.Enabled = False
        form2.Button4.Enabled = False
        form2.Button5.Enabled = False
        GroupBox5.Enabled = False
        
        
    End Sub
    ''' <summary>
    ''' The four PWM handlers send fixed two-character commands: "Pe" and "Pf" for the first
    ''' output's start and stop, and "Pg" and "Ph" for the second's.
    ''' </summary>
    Private Sub cmdPWMstart1_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles _
                                          cmdPWMstart1.Click
        'MODIFICA PER PWM FREQUENZIALE SU DUE PORTE
        SerialPort1.Write("Pe")

    End Sub

    Private Sub cmdPWMstop1_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) Handles _
                                        cmdPWMstop1.Click

        'MODIFICA PER PWM FREQUENZIALE SU DUE PORTE
        SerialPort1.Write("Pf")
    End Sub

   
    Private Sub cmdPWMstart2_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles _
                                          cmdPWMstart2.Click
        'MODIFICA PER PWM FREQUENZIALE SU DUE PORTE
        SerialPort1.Write("Pg")
    End Sub

    Private Sub cmdPWMStop2_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles _
                                          cmdPWMStop2.Click
        'MODIFICA PER PWM FREQUENZIALE SU DUE PORTE
        SerialPort1.Write("Ph")

    End Sub

    ''' <summary>
    ''' Uses the same framing as cmdDuty1_Click, but with the "D" prefix and VScrollBar2, so the
    ''' second output gets its own duty value.
    ''' </summary>
    Private Sub cmdDuty2_Click(ByVal sender As System.Object, _
                                            ByVal e As System.EventArgs) Handles _
                                            cmdDuty2.Click
        SerialPort1.Write("D")
        DC2 = ChrW(VScrollBar2.Value)
        SerialPort1.Write(DC2)
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    ''' <summary>
    ''' Applies the held port name and baud rate, opens the port and sends "F1". Open throws if the
    ''' named port does not exist or is already open, and in that case the status text and "F1" are
    ''' skipped.
    ''' </summary>
    Private Sub ConnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectToolStripMenuItem.Click
        SerialPort1.PortName = port_name
        SerialPort1.BaudRate = baud_rate
        SerialPort1.Open()
        ' Reports baud_rate as applied at this moment; with the defaults the label reads "Status:
        ' Connected @ 9600 baud".
        ToolStripStatusLabel1.Text = "Status: Connected @ " & baud_rate & " baud"
        SerialPort1.Write("F1")


    End Sub

    ''' <summary>
    ''' "F0" is written only when the USB board type is not checked, while Connect sends "F1" in
    ''' both modes. The port is closed either way.
    ''' </summary>
    Private Sub DisconnectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisconnectToolStripMenuItem.Click

        If DAQUSB18F2553ToolStripMenuItem.Checked = False Then
            SerialPort1.Write("F0")
        End If

        SerialPort1.Close()
        ToolStripStatusLabel1.Text = "Status: Disconnected"
       
        

    End Sub

    ''' <summary>
    ''' The COM1, COM2 and COM3 handlers keep exactly one of the three items checked and change only
    ''' port_name. An open port keeps its old name until Disconnect and Connect.
    ''' </summary>
    Private Sub COM1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COM1ToolStripMenuItem.Click
        port_name = "COM1"
        COM1ToolStripMenuItem.Checked = True
        COM2ToolStripMenuItem.Checked = False
        COM3ToolStripMenuItem.Checked = False


    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub ConnectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnectionToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Closes the writer so buffered output is flushed, then End stops the program at once, without
    ''' raising the form's closing events.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        

        sw.Close()
        End
    End Sub
    Private Sub FontDialog1_Apply(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal l As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Starts a one-shot read of channel 0. The handlers for cmdChannel1 to cmdChannel6, Button7
    ''' and Button8 send "E0" to "E7" in that order. Timer1 raises Tick on the UI thread, so it
    ''' cannot tick before this handler returns, and the order of these three steps does not matter.
    ''' </summary>
    Private Sub cmdChannel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChannel1.Click
        SerialPort1.Write("E0")
        Timer1.Enabled = True
        ch0_flag = 1
    End Sub

    ''' <summary>
    ''' Checks the flags in channel order 0 to 7 and reads one byte for each raised flag. If several
    ''' channels were requested before a tick, their bytes are assigned in channel order, not click
    ''' order. ReadByte blocks the UI thread until a byte arrives or ReadTimeout passes, and by
    ''' default ReadTimeout is infinite.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If ch0_flag = 1 Then
            sample_0 = SerialPort1.ReadByte()
            ' A raw byte from 0 to 255 scales to 0 to 4.845 V. For example, 200 becomes 3.8, which
            ' the "0.00" format shows as "3.80V".
            sample_0 = sample_0 * 0.019
            Label1.Text = Format(sample_0, "0.00") & "V"
            ch0_flag = 0
            ' Each branch turns Timer1 off after its read, so one tick serves all pending
            ' requests. The timer stays off until a channel button enables it again.
            Timer1.Enabled = False
        End If
        If ch1_flag = 1 Then
            sample_1 = SerialPort1.ReadByte()
            sample_1 = sample_1 * 0.019
            Label2.Text = Format(sample_1, "0.00") & "V"
            ch1_flag = 0
            Timer1.Enabled = False
        End If
        If ch2_flag = 1 Then
            sample_2 = SerialPort1.ReadByte()
            sample_2 = sample_2 * 0.019
            Label3.Text = Format(sample_2, "0.00") & "V"
            ch2_flag = 0
            Timer1.Enabled = False
        End If
        If ch3_flag = 1 Then
            sample_3 = SerialPort1.ReadByte()
            sample_3 = sample_3 * 0.019
            Label4.Text = Format(sample_3, "0.00") & "V"
            ch3_flag = 0
            Timer1.Enabled = False
        End If
        If ch4_flag = 1 Then
            sample_4 = SerialPort1.ReadByte()
            sample_4 = sample_4 * 0.019
            Label5.Text = Format(sample_4, "0.00") & "V"
            ch4_flag = 0
            Timer1.Enabled = False
        End If
        If ch5_flag = 1 Then
            sample_5 = SerialPort1.ReadByte()
            sample_5 = sample_5 * 0.019
            Label6.Text = Format(sample_5, "0.00") & "V"
            ch5_flag = 0
            Timer1.Enabled = False
        End If
        If ch6_flag = 1 Then
            sample_6 = SerialPort1.ReadByte()
            sample_6 = sample_6 * 0.019
            ' Channels 6 and 7 report to Label13 and Label14.
            Label13.Text = Format(sample_6, "0.00") & "V"
            ch6_flag = 0
            Timer1.Enabled = False
        End If
        If ch7_flag = 1 Then
            sample_7 = SerialPort1.ReadByte()
            sample_7 = sample_7 * 0.019
            Label14.Text = Format(sample_7, "0.00") & "V"
            ch7_flag = 0
            Timer1.Enabled = False
        End If

    End Sub
    

    ''' <summary>
    ''' Toggles continuous acquisition of channel 0 through Timer2, flipping ch0_flag_t2 between 0
    ''' and 1 on each click. Unlike the one-shot buttons, it writes nothing to the port itself.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ch0_flag_t2 = 0 Then
            ' ch0_flag makes each Timer2 tick ask the board for channel 0 and read its reply.
            ch0_flag = 1
            Timer2.Enabled = True
            ch0_flag_t2 = 1
        Else
            Timer2.Enabled = False
            ch0_flag_t2 = 0
            ' ch0_flag is shared with Timer1_Tick, so clearing it here also cancels a one-shot
            ' channel 0 read that is still waiting for Timer1.
            ch0_flag = 0
        End If

        

    End Sub

    ''' <summary>
    ''' Re-enables form2 before showing it, so it accepts input even if it was left disabled.
    ''' </summary>
    Private Sub DiagnosticToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagnosticToolStripMenuItem.Click
        form2.Enabled = True
        form2.Show()

    End Sub

    ''' <summary>
    ''' Button7 and Button8 are disabled while the USB board type is checked, so channels 6 and 7
    ''' can be requested only outside that mode.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        SerialPort1.Write("E7")
        Timer1.Enabled = True
        ch7_flag = 1
    End Sub

    Private Sub zg1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdChannel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChannel2.Click
        SerialPort1.Write("E1")
        Timer1.Enabled = True
        ch1_flag = 1
    End Sub

    Private Sub cmdChannel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChannel3.Click
        SerialPort1.Write("E2")
        Timer1.Enabled = True
        ch2_flag = 1
    End Sub

    Private Sub cmdChannel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChannel4.Click
        SerialPort1.Write("E3")
        Timer1.Enabled = True
        ch3_flag = 1

    End Sub

    Private Sub cmdChannel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChannel5.Click
        SerialPort1.Write("E4")
        Timer1.Enabled = True
        ch4_flag = 1
    End Sub

    Private Sub cmdChannel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChannel6.Click
        SerialPort1.Write("E5")
        Timer1.Enabled = True
        ch5_flag = 1

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        SerialPort1.Write("E6")
        Timer1.Enabled = True
        ch6_flag = 1


    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

 
    ''' <summary>
    ''' CheckedChanged fires for the radio button being cleared and for the one being set. Switching
    ''' within a pair therefore sends both of its commands, for example "G0" and "G1" when moving
    ''' from D0_off to D0_on.
    ''' </summary>
    Private Sub D0_on_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D0_on.CheckedChanged
        SerialPort1.Write("G1")

    End Sub

   
    Private Sub D0_off_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles D0_off.CheckedChanged
        SerialPort1.Write("G0")
    End Sub

    ''' <summary>
    ''' The remaining pairs work the same way. The letter picks the output (H, I, L, M, N, O, R, S,
    ''' T, U, V), and the lower-numbered button of each pair sends 0 while the higher sends 1.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        SerialPort1.Write("H1")
    End Sub

    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        SerialPort1.Write("H0")
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        SerialPort1.Write("I1")
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        SerialPort1.Write("I0")
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        SerialPort1.Write("L1")
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        SerialPort1.Write("L0")
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        SerialPort1.Write("M1")
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        SerialPort1.Write("M0")
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        SerialPort1.Write("N1")
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        SerialPort1.Write("N0")
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        SerialPort1.Write("O1")
    End Sub

    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        SerialPort1.Write("O0")
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        SerialPort1.Write("R1")
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        SerialPort1.Write("R0")
    End Sub

    ''' <summary>
    ''' The S, T, U and V pairs (RadioButton15 to 22) are disabled while the USB board type is
    ''' checked.
    ''' </summary>
    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        SerialPort1.Write("T1")

    End Sub

    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        SerialPort1.Write("T0")
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        SerialPort1.Write("S0")

    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        SerialPort1.Write("S1")

    End Sub

    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        SerialPort1.Write("U1")
    End Sub

    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        SerialPort1.Write("U0")
    End Sub

    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        SerialPort1.Write("V1")
    End Sub

    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        SerialPort1.Write("V0")
    End Sub

    Private Sub COM2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COM2ToolStripMenuItem.Click
        port_name = "COM2"
        COM1ToolStripMenuItem.Checked = False
        COM2ToolStripMenuItem.Checked = True
        COM3ToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' ToolStripMenuItem3 to 7 select 9600, 19200, 38400, 57600 and 115200 baud. Each handler
    ''' checks only its own item, and the new rate takes effect at the next Connect.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        baud_rate = 57600
        ToolStripMenuItem3.Checked = False
        ToolStripMenuItem4.Checked = False
        ToolStripMenuItem5.Checked = False
        ToolStripMenuItem6.Checked = True
        ToolStripMenuItem7.Checked = False

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Multi-Purpose SB Acquisition Software by Jordan Sample", MsgBoxStyle.Information, "About Multi-Purpose SB..")

    End Sub

   
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        baud_rate = 9600
        ToolStripMenuItem3.Checked = True
        ToolStripMenuItem4.Checked = False
        ToolStripMenuItem5.Checked = False
        ToolStripMenuItem6.Checked = False
        ToolStripMenuItem7.Checked = False
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        baud_rate = 19200
        ToolStripMenuItem3.Checked = False
        ToolStripMenuItem4.Checked = True
        ToolStripMenuItem5.Checked = False
        ToolStripMenuItem6.Checked = False
        ToolStripMenuItem7.Checked = False
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        baud_rate = 38400
        ToolStripMenuItem3.Checked = False
        ToolStripMenuItem4.Checked = False
        ToolStripMenuItem5.Checked = True
        ToolStripMenuItem6.Checked = False
        ToolStripMenuItem7.Checked = False
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        baud_rate = 115200
        ToolStripMenuItem3.Checked = False
        ToolStripMenuItem4.Checked = False
        ToolStripMenuItem5.Checked = False
        ToolStripMenuItem6.Checked = False
        ToolStripMenuItem7.Checked = True
    End Sub

    Private Sub COM3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COM3ToolStripMenuItem.Click
        port_name = "COM3"
        COM1ToolStripMenuItem.Checked = False
        COM2ToolStripMenuItem.Checked = False
        COM3ToolStripMenuItem.Checked = True

    End Sub

    ''' <summary>
    ''' Checks the USB board type and disables the channel 6 and 7 buttons, the S to V output pairs,
    ''' the baud menu and its items, four form2 buttons and GroupBox5. baud_rate keeps the last
    ''' chosen value, and Connect still applies it.
    ''' </summary>
    Private Sub DAQUSB18F2553ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAQUSB18F2553ToolStripMenuItem.Click
        DAQUSB18F2553ToolStripMenuItem.Checked = True
        DAQRS232ToolStripMenuItem.Checked = False

        RadioButton15.Enabled = False
        RadioButton16.Enabled = False
        RadioButton17.Enabled = False
        RadioButton18.Enabled = False
        RadioButton19.Enabled = False
        RadioButton20.Enabled = False
        RadioButton21.Enabled = False
        RadioButton22.Enabled = False
        Button7.Enabled = False
        Button8.Enabled = False
        BaudRateToolStripMenuItem.Enabled = False
        ToolStripMenuItem3.Enabled = False
        ToolStripMenuItem4.Enabled = False
        ToolStripMenuItem5.Enabled = False
        ToolStripMenuItem6.Enabled = False
        ToolStripMenuItem7.Enabled = False
        form2.Button2.Enabled = False
        form2.Button3.Enabled = False
        form2.Button4.Enabled = False
        form2.Button5.Enabled = False
        GroupBox5.Enabled = False
       
    End Sub
End Class
