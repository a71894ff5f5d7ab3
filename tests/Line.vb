''' <summary>
''' The tests' end of the serial line. A socat pty pair links COM3, which the program opens in
''' the working directory, to "board", which the tests open: they play the board there. A
''' reader thread keeps every byte the board gets, and answers E0 ... E7 with that channel's
''' reading and X0 with the presence byte (if any), so that the program's ReadByte has its
''' reply even while the message loop is blocked in it.
''' </summary>
Friend Module Line

    Friend ReadOnly Readings(7) As Byte
    Friend Presence As Byte? = 65
    Private ReadOnly arrived As New System.Text.StringBuilder
    Private board As SerialPort

    ''' <summary>
    ''' A new default instance of Form1, shown, so that its Load runs as at the start; the one
    ''' before it is closed with its port and timers, and what the board got so far is dropped.
    ''' </summary>
    Friend Function StartedForm1() As WindowsApplication1.Form1
        If board Is Nothing Then Open()
        Dim forms = WindowsApplication1.My.MyProject.Forms
        If forms.m_Form1 IsNot Nothing Then
            forms.m_Form1.Timer1.Enabled = False
            forms.m_Form1.Timer2.Enabled = False
            forms.m_Form1.SerialPort1.Close()
            forms.Form1 = Nothing
        End If
        forms.form2 = Nothing
        forms.Form1.Show()
        Pump(Function() False, 100)
        Received(arrived.Length)
        Return forms.Form1
    End Function

    ''' <summary>
    ''' StartedForm1, connected through Connection > Connect, with the board's F1 taken.
    ''' </summary>
    Friend Function ConnectedForm1() As WindowsApplication1.Form1
        Dim form = StartedForm1()
        form.ConnectToolStripMenuItem.PerformClick()
        Assert.Equal("F1", Received(2))
        Return form
    End Function

    ''' <summary>
    ''' Takes the first count bytes the board got, waiting for them at most 5 s.
    ''' </summary>
    Friend Function Received(ByVal count As Integer) As String
        Pump(Function() arrived.Length >= count)
        SyncLock arrived
            Dim taken = arrived.ToString(0, Math.Min(count, arrived.Length))
            arrived.Remove(0, taken.Length)
            Return taken
        End SyncLock
    End Function

    ''' <summary>
    ''' Runs the message loop until the condition holds, for milliseconds at most.
    ''' </summary>
    Friend Sub Pump(ByVal condition As Func(Of Boolean), Optional ByVal milliseconds As Integer = 5000)
        Dim limit = DateTime.Now.AddMilliseconds(milliseconds)
        Do Until condition() OrElse DateTime.Now > limit
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Hands the next modal window (a message box, a file dialog) to answer, from a WinForms
    ''' timer, since the call that opens it does not return until it is closed.
    ''' </summary>
    Friend Sub WhenDialogOpens(ByVal answer As Action(Of Form))
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.Modal Then
                                           timer.Stop()
                                           Try
                                               answer(open)
                                           Finally
                                               open.Close()
                                           End Try
                                           Return
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    Private Sub Open()
        ' A fault in a handler fails the test that caused it instead of opening a window.
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Directory.SetCurrentDirectory(folder)
        Dim socat = Process.Start("socat", "pty,raw,echo=0,link=COM3 pty,raw,echo=0,link=board")
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() socat.Kill()
        Do Until File.Exists("board") AndAlso File.Exists("COM3")
            Thread.Sleep(50)
        Loop
        board = New SerialPort("board")
        board.Open()
        Dim reader As New Thread(AddressOf Answer) With {.IsBackground = True}
        reader.Start()
    End Sub

    Private Sub Answer()
        Dim previous = 0
        Try
            Do
                Dim value = board.ReadByte()
                SyncLock arrived
                    arrived.Append(ChrW(value))
                End SyncLock
                If previous = AscW("E"c) AndAlso value >= AscW("0"c) AndAlso value <= AscW("7"c) Then
                    board.Write(New Byte() {Readings(value - AscW("0"c))}, 0, 1)
                ElseIf previous = AscW("X"c) AndAlso value = AscW("0"c) AndAlso Presence.HasValue Then
                    board.Write(New Byte() {Presence.Value}, 0, 1)
                End If
                previous = value
            Loop
        Catch ex As Exception
            ' The line ends at the process's exit: socat is killed and the port is closed.
        End Try
    End Sub
End Module
