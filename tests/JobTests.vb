''' <summary>
''' One test for each job of the program, through Form1 and form2's default instances, with the
''' tests playing the board on the other end of the line (Line.vb).
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub Start_ShowsReadyWithTheUsbBoardsState()
        ' Showing a fresh default Form1 runs Load. The USB board is the default choice, so the
        ' RS232-only controls and the baud rate menu start disabled.
        Dim form = StartedForm1()
        Assert.Equal("Status: Ready", form.ToolStripStatusLabel1.Text)
        Assert.True(form.DAQUSB18F2553ToolStripMenuItem.Checked)
        Assert.False(form.Button7.Enabled)
        Assert.False(form.Button8.Enabled)
        Assert.False(form.RadioButton16.Enabled)
        Assert.False(form.GroupBox5.Enabled)
        Assert.False(form.BaudRateToolStripMenuItem.Enabled)
        Assert.NotNull(form.SaveAsToolStripMenuItem.Image)
    End Sub

    <Fact>
    Public Sub ComPort_IsTheOneCheckedAndOpenedAtConnect()
        Dim form = StartedForm1()
        ' The COM items are exclusive: clicking one checks it and clears the other two.
        form.COM1ToolStripMenuItem.PerformClick()
        Assert.Equal({True, False, False}, {form.COM1ToolStripMenuItem.Checked, form.COM2ToolStripMenuItem.Checked, form.COM3ToolStripMenuItem.Checked})
        ' There is no COM1 here: Connect tries that port and fails.
        Assert.ThrowsAny(Of IOException)(Sub() form.ConnectToolStripMenuItem.PerformClick())
        ' The failed open still leaves the chosen name in PortName.
        Assert.Equal("COM1", form.SerialPort1.PortName)
        ' COM3 is the socat link in the working directory, so this Connect opens and sends F1.
        form.COM3ToolStripMenuItem.PerformClick()
        Assert.Equal({False, False, True}, {form.COM1ToolStripMenuItem.Checked, form.COM2ToolStripMenuItem.Checked, form.COM3ToolStripMenuItem.Checked})
        form.ConnectToolStripMenuItem.PerformClick()
        Assert.Equal("F1", Received(2))
    End Sub

    <Fact>
    Public Sub SelectDevice_Rs232EnablesItsControlsAndUsbDisablesThem()
        Dim form = StartedForm1()
        ' The controls are of different types, so they sit in an Object array and
        ' CBool(item.Enabled) is resolved at run time. All seven are among those DAQRS232's
        ' handler enables.
        Dim rs232Only As Object() = {form.Button7, form.Button8, form.RadioButton15, form.RadioButton22, form.GroupBox5, form.BaudRateToolStripMenuItem, form.ToolStripMenuItem7}
        form.DAQRS232ToolStripMenuItem.PerformClick()
        Assert.True(form.DAQRS232ToolStripMenuItem.Checked)
        Assert.False(form.DAQUSB18F2553ToolStripMenuItem.Checked)
        Assert.All(rs232Only, Sub(item) Assert.True(CBool(item.Enabled)))
        form.DAQUSB18F2553ToolStripMenuItem.PerformClick()
        Assert.True(form.DAQUSB18F2553ToolStripMenuItem.Checked)
        Assert.False(form.DAQRS232ToolStripMenuItem.Checked)
        Assert.All(rs232Only, Sub(item) Assert.False(CBool(item.Enabled)))
    End Sub

    <Fact>
    Public Sub BaudRate_IsTheOneCheckedAndUsedAtConnect()
        Dim form = StartedForm1()
        ' The baud rate items are enabled only through the RS232 choice, so it is made first.
        ' ToolStripMenuItem6 is the 57600 entry, and the five items are checked one at a time.
        form.DAQRS232ToolStripMenuItem.PerformClick()
        form.ToolStripMenuItem6.PerformClick()
        Dim items = {form.ToolStripMenuItem3, form.ToolStripMenuItem4, form.ToolStripMenuItem5, form.ToolStripMenuItem6, form.ToolStripMenuItem7}
        Assert.Equal({False, False, False, True, False}, items.Select(Function(item) item.Checked))
        form.ConnectToolStripMenuItem.PerformClick()
        Assert.Equal("F1", Received(2))
        Assert.Equal(57600, form.SerialPort1.BaudRate)
        Assert.Equal("Status: Connected @ 57600 baud", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub Connect_OpensThePortAndSendsF1()
        Dim form = StartedForm1()
        ' With the USB default and no baud choice, the port opens at 9600.
        form.ConnectToolStripMenuItem.PerformClick()
        Assert.Equal("F1", Received(2))
        Assert.True(form.SerialPort1.IsOpen)
        Assert.Equal(9600, form.SerialPort1.BaudRate)
        Assert.Equal("Status: Connected @ 9600 baud", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub Disconnect_SendsF0OnlyWithRs232AndClosesThePort()
        Dim form = ConnectedForm1()
        form.DAQRS232ToolStripMenuItem.PerformClick()
        ' With RS232 selected, Disconnect tells the board F0 before closing the port.
        form.DisconnectToolStripMenuItem.PerformClick()
        Assert.Equal("F0", Received(2))
        Assert.False(form.SerialPort1.IsOpen)
        Assert.Equal("Status: Disconnected", form.ToolStripStatusLabel1.Text)

        form.ConnectToolStripMenuItem.PerformClick()
        Assert.Equal("F1", Received(2))
        form.DAQUSB18F2553ToolStripMenuItem.PerformClick()
        form.DisconnectToolStripMenuItem.PerformClick()
        Pump(Function() False, 300)
        ' Under the USB choice Disconnect sends nothing, so Received(1) waits its full 5 s and
        ' returns an empty string.
        Assert.Equal("", Received(1))
        Assert.False(form.SerialPort1.IsOpen)
    End Sub

    <Fact>
    Public Sub Pwm_StartStopAndDutyCyclesReachTheBoard()
        Dim form = ConnectedForm1()
        form.DAQRS232ToolStripMenuItem.PerformClick()
        ' A duty cycle travels as one raw byte after C or D, so scroll values 70 and 33 arrive as
        ' the characters with those codes. The six commands make 12 bytes, with Pe and Pf starting
        ' and stopping PWM 1 and Pg and Ph doing so for PWM 2.
        form.VScrollBar1.Value = 70
        form.VScrollBar2.Value = 33
        form.cmdPWMstart1.PerformClick()
        form.cmdDuty1.PerformClick()
        form.cmdPWMstop1.PerformClick()
        form.cmdPWMstart2.PerformClick()
        form.cmdDuty2.PerformClick()
        form.cmdPWMStop2.PerformClick()
        Assert.Equal("Pe" & "C" & ChrW(70) & "Pf" & "Pg" & "D" & ChrW(33) & "Ph", Received(12))
    End Sub

    <Fact>
    Public Sub AnalogRead_EachChannelShowsItsOwnReadingInItsBox()
        Dim form = ConnectedForm1()
        form.DAQRS232ToolStripMenuItem.PerformClick()
        ' cmdChannel1 to cmdChannel6 read channels 0 to 5, and Button7 and Button8 read channels 6
        ' and 7; those last two are enabled only by the RS232 choice above.
        Dim reads = {form.cmdChannel1, form.cmdChannel2, form.cmdChannel3, form.cmdChannel4, form.cmdChannel5, form.cmdChannel6, form.Button7, form.Button8}
        Dim boxes = {form.Label1, form.Label2, form.Label3, form.Label4, form.Label5, form.Label6, form.Label13, form.Label14}
        For channel = 0 To 7
            ' Readings run from 100 to 170; channel 7's 170 scales to 3.23, shown as 3.23V.
            Readings(channel) = CByte(100 + channel * 10)
            reads(channel).PerformClick()
            Assert.Equal("E" & channel, Received(2))
            Dim box = boxes(channel)
            Pump(Function() box.Text <> "")
            Assert.Equal(Format((100 + channel * 10) * 0.019, "0.00") & "V", box.Text)
        Next
        ' Label1 still holds channel 0's value after the seven later reads, so none of them wrote
        ' into another channel's box.
        Assert.Equal("1.90V", form.Label1.Text)
    End Sub

    <Fact>
    Public Sub DigitalOutputs_EachPairSendsItsLetterWithOneOrZero()
        Dim form = ConnectedForm1()
        form.DAQRS232ToolStripMenuItem.PerformClick()
        Dim pairs = {
            (form.D0_on, form.D0_off), (form.RadioButton2, form.RadioButton1), (form.RadioButton4, form.RadioButton3),
            (form.RadioButton6, form.RadioButton5), (form.RadioButton8, form.RadioButton7), (form.RadioButton10, form.RadioButton9),
            (form.RadioButton12, form.RadioButton11), (form.RadioButton14, form.RadioButton13), (form.RadioButton16, form.RadioButton15),
            (form.RadioButton18, form.RadioButton17), (form.RadioButton20, form.RadioButton19), (form.RadioButton22, form.RadioButton21)}
        For output = 0 To 11
            ' Output n uses the nth letter of GHILMNORSTUV, the same table as OutputLetters in
            ' Board.vb. The on button sends the letter and 1, and the off button the letter and 0.
            Dim letter = "GHILMNORSTUV"(output)
            pairs(output).Item1.Checked = True
            Assert.Equal(letter & "1", Received(2))
            ' Under Mono the partner being cleared sends its own command first.
            pairs(output).Item2.Checked = True
            Assert.Equal(letter & "1" & letter & "0", Received(4))
        Next
    End Sub

    <Fact>
    Public Sub About_ShowsAMessageBoxWithTheProgramsName()
        Dim form = StartedForm1()
        Dim caption As String = Nothing
        WhenDialogOpens(Sub(box)
                            caption = box.Text
                            box.Close()
                        End Sub)
        ' The caption is captured inside the answer, because the message box is closed before
        ' PerformClick returns.
        form.AboutToolStripMenuItem.PerformClick()
        Assert.Equal("About Multi-Purpose SB..", caption)
    End Sub

    <Fact>
    Public Sub Diagnostic_OpensTheDiagnosticBoxEnabled()
        Dim form = StartedForm1()
        form.DiagnosticToolStripMenuItem.PerformClick()
        ' StartedForm1 set form2's default instance to Nothing, so this check sees the instance
        ' that Diagnostic made and showed.
        Assert.True(WindowsApplication1.My.MyProject.Forms.form2.Visible)
        Assert.True(WindowsApplication1.My.MyProject.Forms.form2.Enabled)
    End Sub

    <Fact>
    Public Sub SimpleTerminal_SendsTheTextExactlyAsTyped()
        Dim form = ConnectedForm1()
        form.DiagnosticToolStripMenuItem.PerformClick()
        Dim box = WindowsApplication1.My.MyProject.Forms.form2
        ' The text carries a trailing space and no line ending. Received(9) takes exactly its nine
        ' bytes, and the empty Received(1) after 200 ms shows that no terminator followed.
        box.TextBox1.Text = "Pe hello "
        box.Button1.PerformClick()
        Assert.Equal("Pe hello ", Received(9))
        Pump(Function() False, 200)
        Assert.Equal("", Received(1))
    End Sub

    <Fact>
    Public Sub CheckCommunication_ShowsWhetherTheBoardAnswered65()
        Dim form = ConnectedForm1()
        form.DiagnosticToolStripMenuItem.PerformClick()
        Dim box = WindowsApplication1.My.MyProject.Forms.form2
        ' Line's answer thread replies to X0 with Presence, which is 65 by default, and the check
        ' reports that as Comunicazione attiva.
        box.cmdCheckComm.PerformClick()
        Assert.Equal("X0", Received(2))
        Pump(Function() box.lblCheckComm.Text <> "")
        Assert.Equal("Comunicazione attiva", box.lblCheckComm.Text)

        ' Presence is shared module state, so the Finally puts 65 back for the tests that follow.
        Presence = 66
        Try
            box.cmdCheckComm.PerformClick()
            Assert.Equal("X0", Received(2))
            ' The label still reads attiva from the first check, so the wait is for it to change.
            Pump(Function() box.lblCheckComm.Text <> "Comunicazione attiva")
            Assert.Equal("Comunicazione non attiva", box.lblCheckComm.Text)

            ' A board that never answers: the check does not wait for it (the timeout only keeps
            ' a wait from stalling the run).
            Presence = Nothing
            form.SerialPort1.ReadTimeout = 2000
            ' Clearing the label first lets the pump notice the new result even though it matches
            ' the previous one.
            box.lblCheckComm.Text = ""
            box.cmdCheckComm.PerformClick()
            Assert.Equal("X0", Received(2))
            Pump(Function() box.lblCheckComm.Text <> "")
            Assert.Equal("Comunicazione non attiva", box.lblCheckComm.Text)
        Finally
            Presence = 65
        End Try
    End Sub

    <Fact>
    Public Sub CheckCommunication_WithThePortClosedSendsNothing()
        Dim form = StartedForm1()
        form.DiagnosticToolStripMenuItem.PerformClick()
        Dim box = WindowsApplication1.My.MyProject.Forms.form2
        ' The label is preset so that an unchanged value proves the check did nothing with the
        ' port closed; the 800 ms pump gives any late write time to show.
        box.lblCheckComm.Text = "before"
        box.cmdCheckComm.PerformClick()
        Pump(Function() False, 800)
        Assert.Equal("", Received(1))
        Assert.Equal("before", box.lblCheckComm.Text)
    End Sub

    <Fact>
    Public Sub CloseDiagnosticBox_HidesAndDisablesItUntilDiagnosticShowsItAgain()
        Dim form = StartedForm1()
        form.DiagnosticToolStripMenuItem.PerformClick()
        Dim box = WindowsApplication1.My.MyProject.Forms.form2
        ' The test expects Esci to hide and disable form2 rather than close it, so Diagnostic
        ' reshows the same default instance.
        box.EsciToolStripMenuItem.PerformClick()
        Assert.False(box.Visible)
        Assert.False(box.Enabled)
        form.DiagnosticToolStripMenuItem.PerformClick()
        Assert.Same(box, WindowsApplication1.My.MyProject.Forms.form2)
        Assert.True(box.Visible)
        Assert.True(box.Enabled)
    End Sub
End Class
