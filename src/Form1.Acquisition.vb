' Polls up to six analog channels over a serial port, turns each reply byte into a voltage, shows
' it in a label and appends it to a log writer. Channel buttons set per-channel flags that
' Timer2_Tick reads, and each button also starts or stops the shared Timer2. Menu items set the
' polling interval. The save dialog swaps the writer that the tick logs to. Choosing RS232 mode
' enables this form's serial controls and disables four buttons on form2.
Imports System
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.IO.Ports


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub DAQRS232ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DAQRS232ToolStripMenuItem.Click
        ' The two acquisition menu items act as a pair, so checking RS232 clears the USB item.
        DAQUSB18F2553ToolStripMenuItem.Checked = False
        DAQRS232ToolStripMenuItem.Checked = True
        RadioButton15.Enabled = True
        RadioButton16.Enabled = True
        RadioButton17.Enabled = True
        RadioButton18.Enabled = True
        RadioButton19.Enabled = True
        RadioButton20.Enabled = True
        RadioButton21.Enabled = True
        RadioButton22.Enabled = True
        Button7.Enabled = True
        Button8.Enabled = True
        BaudRateToolStripMenuItem.Enabled = True
        ToolStripMenuItem3.Enabled = True
        ToolStripMenuItem4.Enabled = True
        ToolStripMenuItem5.Enabled = True
        ToolStripMenuItem6.Enabled = True
        ToolStripMenuItem7.Enabled = True

        ' In RS232 mode these form2 buttons stay disabled while this form's serial radio buttons,
        ' buttons and rate menu items are enabled.
        form2.Button2.Enabled = False
        form2.Button3.Enabled = False
        form2.Button4.Enabled = False
        form2.Button5.Enabled = False
        GroupBox5.Enabled = True
    End Sub
    Private Sub BaudRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BaudRateToolStripMenuItem.Click

    End Sub
    Private Sub SplashScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplashScreenToolStripMenuItem.Click

    End Sub
    ''' <summary>
    ''' Channels are handled in fixed order 0 to 5, and only those whose flag is 1. Each is a
    ''' blocking request and reply: write "E" plus the digit, then read one byte. The byte is scaled
    ''' by 0.019; for example, 100 becomes 1.9, shown as "1.90V". A full byte of 255 gives about
    ''' 4.85.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' With the port closed (before Connect, after Disconnect) a tick polls nothing.
        If SerialPort1.IsOpen = False Then Exit Sub
        If ch0_flag = 1 Then
            SerialPort1.Write("E0")
            ' ReadByte waits for the reply, so a slow device stalls the UI thread for this tick.
            ' Replies are matched to channels only by order, so a stray or late byte would be
            ' taken as the next channel's value.
            sample_0 = SerialPort1.ReadByte
            sample_0 = sample_0 * 0.019
            Label1.Text = Format(sample_0, "0.00") + "V"
            ' Each enabled channel adds one unlabeled line per tick, so the log's lines are
            ' identified only by their order within each tick.
            sw.WriteLine(Format(sample_0, "0.00"))
        End If
        If ch1_flag = 1 Then
            SerialPort1.Write("E1")
            sample_1 = SerialPort1.ReadByte
            sample_1 = sample_1 * 0.019
            Label2.Text = Format(sample_1, "0.00") + "V"
            sw.WriteLine(Format(sample_1, "0.00"))
        End If
        If ch2_flag = 1 Then
            SerialPort1.Write("E2")
            sample_2 = SerialPort1.ReadByte
            sample_2 = sample_2 * 0.019
            Label3.Text = Format(sample_2, "0.00") + "V"
            sw.WriteLine(Format(sample_2, "0.00"))
        End If
        If ch3_flag = 1 Then
            SerialPort1.Write("E3")
            sample_3 = SerialPort1.ReadByte
            sample_3 = sample_3 * 0.019
            Label4.Text = Format(sample_3, "0.00") + "V"
            sw.WriteLine(Format(sample_3, "0.00"))
        End If
        If ch4_flag = 1 Then
            SerialPort1.Write("E4")
            sample_4 = SerialPort1.ReadByte
            sample_4 = sample_4 * 0.019
            Label5.Text = Format(sample_4, "0.00") + "V"
            sw.WriteLine(Format(sample_4, "0.00"))
        End If
        If ch5_flag = 1 Then
            SerialPort1.Write("E5")
            sample_5 = SerialPort1.ReadByte
            sample_5 = sample_5 * 0.019
            Label6.Text = Format(sample_5, "0.00") + "V"
            sw.WriteLine(Format(sample_5, "0.00"))
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' ch1_flag_t2 keeps this button's on/off toggle state, while ch1_flag tells Timer2_Tick
        ' whether to poll the channel; both flip together.
        If ch1_flag_t2 = 0 Then
            ch1_flag = 1
            Timer2.Enabled = True
            ch1_flag_t2 = 1
        Else
            ' Timer2 is shared, so switching any one channel off stops polling for every channel,
            ' even those whose flags are still 1, until some channel is switched on again.
            Timer2.Enabled = False
            ch1_flag_t2 = 0
            ch1_flag = 0
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ch2_flag_t2 = 0 Then
            ch2_flag = 1
            Timer2.Enabled = True
            ch2_flag_t2 = 1
        Else
            Timer2.Enabled = False
            ch2_flag_t2 = 0
            ch2_flag = 0
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ch3_flag_t2 = 0 Then
            ch3_flag = 1
            Timer2.Enabled = True
            ch3_flag_t2 = 1
        Else
            Timer2.Enabled = False
            ch3_flag_t2 = 0
            ch3_flag = 0
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If ch4_flag_t2 = 0 Then
            ch4_flag = 1
            Timer2.Enabled = True
            ch4_flag_t2 = 1
        Else
            Timer2.Enabled = False
            ch4_flag_t2 = 0
            ch4_flag = 0
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ch5_flag_t2 = 0 Then
            ch5_flag = 1
            Timer2.Enabled = True
            ch5_flag_t2 = 1
        Else
            Timer2.Enabled = False
            ch5_flag_t2 = 0
            ch5_flag = 0
        End If
    End Sub

    Private Sub AcquisitionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcquisitionToolStripMenuItem.Click

    End Sub

    Private Sub SsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SsToolStripMenuItem.Click
        ' Interval is in milliseconds, so this item polls once a second and the items below poll
        ' every 100, 20 and 10 ms.
        Timer2.Interval = 1000
    End Sub

    Private Sub SsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SsToolStripMenuItem1.Click
        Timer2.Interval = 100
    End Sub

    Private Sub SsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SsToolStripMenuItem2.Click
        Timer2.Interval = 20
    End Sub

    Private Sub SsToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SsToolStripMenuItem3.Click
        Timer2.Interval = 10
    End Sub

    ''' <summary>
    ''' No Handles clause is attached, so these two run only if wired to an event elsewhere.
    ''' </summary>
    Private Sub KSsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer2.Interval = 2
    End Sub

    Private Sub KSsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer2.Interval = 1
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' sw must already hold a writer, because Close is called on it before the chosen file is
        ' opened. Later ticks then write only to the new file.
        sw.Close()
        sw = New StreamWriter(SaveFileDialog1.FileName)
        ' Each value reaches the file as soon as it shows in its box.
        sw.AutoFlush = True
    End Sub

    Private Sub ZedGraphControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub


End Class
