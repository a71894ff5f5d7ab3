''' <summary>
''' Continuous acquisition on Timer2, the sample frequency, the save file and Exit.
''' </summary>
Public Class AcquisitionTests

    ''' <summary>
    ''' Timer2_Tick writes channel 0 before channel 1 within a tick. The 1.90 just before the first
    ''' 2.85 therefore opens the first tick that polled both, and from there the lines must
    ''' alternate. Four or more lines mean at least two such ticks.
    ''' </summary>
    <Fact>
    Public Sub ContinuousAcquisition_PollsEachStartedChannelOnEveryTickIntoTheFile()
        Dim form = ConnectedForm1()
        Dim saved = SaveAs(form)
        Readings(0) = 100
        Readings(1) = 150
        ' At 20 ms, the 200 ms pump below leaves room for several ticks. Readings 100 and 150
        ' scale to 1.90 and 2.85.
        form.SsToolStripMenuItem2.PerformClick()
        form.Button1.PerformClick()
        Pump(Function() form.Label1.Text = "1.90V")
        form.Button2.PerformClick()
        Pump(Function() form.Label2.Text = "2.85V")
        Pump(Function() False, 200)
        form.Button1.PerformClick()
        form.Button2.PerformClick()
        Assert.Equal("1.90V", form.Label1.Text)
        Assert.Equal("2.85V", form.Label2.Text)
        Dim lines = File.ReadAllLines(saved)
        Dim first = Array.IndexOf(lines, "2.85")
        Assert.True(first > 0)
        Assert.All(lines.Take(first), Sub(value) Assert.Equal("1.90", value))
        Dim ticks = lines.Skip(first - 1).ToArray()
        Assert.True(ticks.Length >= 4)
        Assert.Equal(Enumerable.Range(0, ticks.Length).Select(Function(index) If(index Mod 2 = 0, "1.90", "2.85")), ticks)
    End Sub

    <Fact>
    Public Sub ContinuousAcquisition_PausesWhileDisconnected()
        Dim form = ConnectedForm1()
        Readings(0) = 100
        ' Timer2 stays on through Disconnect. Clearing Label1 makes its return after Connect prove
        ' that polling resumed, while Timer2_Tick's IsOpen check keeps the 300 ms of ticks off the
        ' closed port.
        form.Button1.PerformClick()
        Pump(Function() form.Label1.Text = "1.90V")
        form.DisconnectToolStripMenuItem.PerformClick()
        form.Label1.Text = ""
        Pump(Function() False, 300)
        form.ConnectToolStripMenuItem.PerformClick()
        Pump(Function() form.Label1.Text = "1.90V")
        Assert.Equal("1.90V", form.Label1.Text)
        form.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub SampleFrequency_SetsTimer2sInterval()
        Dim form = StartedForm1()
        Dim rates = {(form.SsToolStripMenuItem, 1000), (form.SsToolStripMenuItem1, 100), (form.SsToolStripMenuItem2, 20), (form.SsToolStripMenuItem3, 10)}
        For Each choice In rates
            choice.Item1.PerformClick()
            Assert.Equal(choice.Item2, form.Timer2.Interval)
        Next
    End Sub

    <Fact>
    Public Sub SaveAs_TheChosenFileHasEachValueAsSoonAsItShows()
        Dim form = ConnectedForm1()
        Dim saved = SaveAs(form)
        Readings(0) = 100
        form.Button1.PerformClick()
        Pump(Function() form.Label1.Text = "1.90V")
        ' The form's writer still holds the file here, so these lines show only because FileOk
        ' turned on AutoFlush.
        Dim lines = ReadWhileOpen(saved)
        form.Button1.PerformClick()
        Assert.NotEmpty(lines)
        Assert.All(lines, Sub(value) Assert.Equal("1.90", value))
    End Sub

    <Fact>
    Public Sub Exit_EndsTheProgram()
        ' Only Exit ending the child gives exit code 0; if Application.Run returned instead,
        ' ExitChild would exit with 1.
        Dim child = Process.Start(New ProcessStartInfo("mono", """" & GetType(ExitChild).Assembly.Location & """") With {.UseShellExecute = False})
        Dim ended = child.WaitForExit(60000)
        If Not ended Then child.Kill()
        Assert.True(ended)
        Assert.Equal(0, child.ExitCode)
    End Sub

    <Fact>
    Public Sub ReadAfterStoppedAcquisition_ShowsItsOwnChannel()
        Dim form = ConnectedForm1()
        Readings(0) = 100
        ' 102 scales to 1.938, shown as 1.94V. cmdChannel3 reads channel 2 into Label3 after
        ' channel 0's acquisition has been stopped.
        Readings(2) = 102
        form.Button1.PerformClick()
        Pump(Function() form.Label1.Text = "1.90V")
        form.Button1.PerformClick()
        form.cmdChannel3.PerformClick()
        Pump(Function() form.Label3.Text <> "")
        Assert.Equal("1.94V", form.Label3.Text)
    End Sub

    ''' <summary>
    ''' File > Save As..., answering the dialog with a new file in the working directory.
    ''' </summary>
    Private Function SaveAs(ByVal form As Form1) As String
        ' The random name is relative, so the file lands in the temporary folder that Line's Open
        ' made current, and GetFullPath resolves against that same folder.
        Dim name = Path.GetRandomFileName()
        form.SaveFileDialog1.FileName = name
        WhenDialogOpens(Sub(dialog) dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = "Save").PerformClick())
        form.SaveAsToolStripMenuItem.PerformClick()
        Return Path.GetFullPath(name)
    End Function

    Private Function ReadWhileOpen(ByVal saved As String) As String()
        Using reader As New StreamReader(New FileStream(saved, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            ' FileShare.ReadWrite lets this open beside the form's writer, and RemoveEmptyEntries
            ' drops the empty piece after the final line break.
            Return reader.ReadToEnd().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function
End Class
