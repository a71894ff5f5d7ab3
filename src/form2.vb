Public Class form2
    Dim check_comm
    ''' <summary>
    ''' The text is sent exactly as typed, because Write adds no line ending.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.SerialPort1.Write(TextBox1.Text)

    End Sub

    ''' <summary>
    ''' The form is hidden and disabled rather than closed, so Form1 can still reach the same
    ''' instance and its controls.
    ''' </summary>
    Private Sub EsciToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EsciToolStripMenuItem.Click
        Me.Enabled = False
        Me.Hide()
    End Sub

    Private Sub lblCheckComm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCheckComm.Click

    End Sub

    ''' <summary>
    ''' When the port is closed, nothing is sent and the label keeps its last text.
    ''' </summary>
    Private Sub cmdCheckComm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckComm.Click
        If Form1.SerialPort1.IsOpen = True Then
            Form1.SerialPort1.Write("X0")
            Timer1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' The reply to X0 is read once, if it has come, on the first tick 500 ms after the request,
    ''' and stopping Timer1 here ends the check.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Form1.SerialPort1.BytesToRead > 0 Then check_comm = Form1.SerialPort1.ReadByte Else check_comm = 0

        '***** VERIFICA SE IL DISPOSITIVO HA RISPOSTO ENTRO IL TEMPO STABILITO DALL'INTERVALLO DEL TIMER AL 'COMANDO X0'
        Timer1.Enabled = False
        ' Only a reply byte of 65 counts as active communication.
        If check_comm = 65 Then lblCheckComm.Text = "Comunicazione attiva" Else lblCheckComm.Text = "Comunicazione non attiva"
    End Sub

    Private Sub form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
