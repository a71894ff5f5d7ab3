' Stand-in for the DAQ board, which is a device and is not rebuilt here. It sits on the other
' end of the serial line (a socat pty pair, see start.sh) and does what the program asks of the
' board: it answers E0 ... E7 with that channel's reading and X0 with 65, keeps the state that
' the other commands set, and prints one line for each command it gets. Bytes that make no
' command are printed as the text received.
' Use: mono Board.exe LINE [READING0 [READING1 ... [READING7]]], readings 0 ... 255; a channel
' given no reading reads 0.

Module Board

    Const OutputLetters As String = "GHILMNORSTUV"
    Const CommandLetters As String = "EXFPCD" & OutputLetters

    Dim readings(7) As Byte
    Dim outputs(11) As Boolean
    Dim pwmRunning(1) As Boolean
    Dim pwmDuty(1) As Integer
    Dim powered As Boolean

    Sub Main(ByVal args As String())
        For channel = 0 To args.Length - 2
            readings(channel) = Byte.Parse(args(channel + 1))
        Next
        Using line As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim pending As New List(Of Byte)
            Dim buffer(255) As Byte
            Do
                If pending.Count = 0 OrElse (pending.Count = 1 AndAlso CommandLetters.IndexOf(ChrW(pending(0))) >= 0) Then
                    Dim count = line.Read(buffer, 0, buffer.Length)
                    If count = 0 Then Exit Do
                    pending.AddRange(buffer.Take(count))
                    Continue Do
                End If
                If pending.Count >= 2 AndAlso IsCommand(pending(0), pending(1)) Then
                    Console.WriteLine(Execute(line, ChrW(pending(0)), ChrW(pending(1))))
                    pending.RemoveRange(0, 2)
                Else
                    Dim length = 1
                    Do While length < pending.Count AndAlso Not StartsCommand(pending, length)
                        length += 1
                    Loop
                    Console.WriteLine("text received: " & Text.Encoding.ASCII.GetString(pending.ToArray(), 0, length))
                    pending.RemoveRange(0, length)
                End If
            Loop
        End Using
    End Sub

    ' A command letter at the end of what has come may still get its second byte.
    Function StartsCommand(ByVal pending As List(Of Byte), ByVal index As Integer) As Boolean
        If CommandLetters.IndexOf(ChrW(pending(index))) < 0 Then Return False
        Return index + 1 = pending.Count OrElse IsCommand(pending(index), pending(index + 1))
    End Function

    Function IsCommand(ByVal first As Byte, ByVal second As Byte) As Boolean
        Select Case ChrW(first)
            Case "E"c : Return second >= AscW("0"c) AndAlso second <= AscW("7"c)
            Case "X"c : Return second = AscW("0"c)
            Case "P"c : Return "efgh".IndexOf(ChrW(second)) >= 0
            Case "C"c, "D"c : Return True
            Case Else : Return CommandLetters.IndexOf(ChrW(first)) >= 0 AndAlso (second = AscW("0"c) OrElse second = AscW("1"c))
        End Select
    End Function

    Function Execute(ByVal line As Stream, ByVal first As Char, ByVal second As Char) As String
        Dim command As String = first & second
        Select Case first
            Case "E"c
                Dim channel = AscW(second) - AscW("0"c)
                Reply(line, readings(channel))
                Return command & ": read Ch#" & channel & ", answered " & readings(channel)
            Case "X"c
                Reply(line, 65)
                Return command & ": are you there, answered 65"
            Case "F"c
                powered = (second = "1"c)
                Return command & ": board " & If(powered, "on", "off")
            Case "P"c
                Dim pwm = If(second < "g"c, 0, 1)
                pwmRunning(pwm) = (second = "e"c OrElse second = "g"c)
                Return command & ": PWM " & (pwm + 1) & If(pwmRunning(pwm), " started", " stopped")
            Case "C"c, "D"c
                Dim pwm = If(first = "C"c, 0, 1)
                pwmDuty(pwm) = AscW(second)
                Return first & " " & pwmDuty(pwm) & ": PWM " & (pwm + 1) & " duty cycle set to " & pwmDuty(pwm)
            Case Else
                Dim output = OutputLetters.IndexOf(first)
                outputs(output) = (second = "1"c)
                Return command & ": D" & output & If(outputs(output), " on", " off")
        End Select
    End Function

    Sub Reply(ByVal line As Stream, ByVal value As Byte)
        line.WriteByte(value)
        line.Flush()
    End Sub
End Module
