' Stand-in for the LoRa radio module, which is hardware this machine lacks. It opens the far end of
' the pseudo-terminal pair that start.sh (or the tests) make and answers as the program's code
' expects a module to, from its own registers: "++++" enters command mode, ATSn=v, ATS90, ATS91=1,
' ATCC and ATWR are served there, and out of command mode it sends PING/PONG lines (S92=1 master,
' S92=2 slave) or, started with --adc, binary ADC frames every S30 seconds. Every chunk it receives
' is printed to stdout as text and hex. Lines it sends go out back to back, as a module's do.
Module LoraModule

    ReadOnly Defaults As New Dictionary(Of Integer, Integer) From {
        {2, 2}, {4, 2}, {5, 7}, {7, 1}, {10, 0}, {11, &HA}, {12, 2}, {30, 1}, {92, 0}}
    ReadOnly Registers As New SortedDictionary(Of Integer, Integer)(Defaults)
    ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)
    ReadOnly Gate As New Object
    Dim CommandMode As Boolean
    Dim Output As FileStream

    Sub Main(args As String())
        Dim sendsAdc = args.Contains("--adc")
        Output = New FileStream(args(0), FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Dim input As New FileStream(args(0), FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
        Dim receiver As New Thread(Sub() Receive(input)) With {.IsBackground = True}
        receiver.Start()
        Console.WriteLine("LoRa module stand-in on " & args(0))
        Dim count = 0
        Do
            Thread.Sleep(1000 * Math.Max(1, Registers(30)))
            SyncLock Gate
                If Not CommandMode Then
                    count += 1
                    Select Case Registers(92)
                        Case 1
                            SendRadioLine("PING " & count)
                            SendRadioLine(If(count Mod 5 = 0, "PONG *RxTO", "PONG " & count))
                        Case 2
                            SendRadioLine("PING " & count)
                        Case Else
                            If sendsAdc Then SendFrame(count)
                    End Select
                End If
            End SyncLock
        Loop While receiver.IsAlive
    End Sub

    Sub Receive(input As FileStream)
        Dim buffer(1023) As Byte
        Dim pending = ""
        Do
            Dim length = input.Read(buffer, 0, buffer.Length)
            If length = 0 Then Return
            Dim chunk = Latin1.GetString(buffer, 0, length)
            Console.WriteLine("<< " & New String(chunk.Select(Function(c) If(c < " "c, "."c, c)).ToArray()) &
                              "   [" & BitConverter.ToString(buffer, 0, length).Replace("-", " ") & "]")
            pending &= chunk
            ' "LCC>>" commands come raw, with no line end.
            If pending.StartsWith("LCC>>") AndAlso pending.IndexOfAny({ControlChars.Cr, ControlChars.Lf}) < 0 Then pending = ""
            Dim lineEnd = pending.IndexOfAny({ControlChars.Cr, ControlChars.Lf})
            While lineEnd >= 0
                Dim line = pending.Substring(0, lineEnd)
                pending = pending.Substring(lineEnd + 1)
                If line.Length > 0 Then Answer(line)
                lineEnd = pending.IndexOfAny({ControlChars.Cr, ControlChars.Lf})
            End While
        Loop
    End Sub

    Sub Answer(line As String)
        SyncLock Gate
            If Not CommandMode Then
                ' Out of command mode, anything but "++++" goes out over the radio.
                If line = "++++" Then
                    CommandMode = True
                    SendLine("COMMAND-MODE")
                End If
                Return
            End If
            Dim setting = Regex.Match(line, "^ATS(\d+)=(\w+)$")
            If line = "ATCC" OrElse line = "ATWR" Then
                CommandMode = False
                SendLine("EXIT")
            ElseIf line = "ATS90" Then
                For Each register In Registers.Keys
                    SendLine(Listing(register))
                Next
            ElseIf line = "ATS91=1" Then
                Registers.Clear()
                For Each register In Defaults
                    Registers.Add(register.Key, register.Value)
                Next
                SendLine("OK")
            ElseIf setting.Success Then
                Dim register = Integer.Parse(setting.Groups(1).Value)
                Dim value As Integer
                If register = 11 OrElse register = 12 Then
                    If Not Integer.TryParse(setting.Groups(2).Value, Globalization.NumberStyles.HexNumber, Nothing, value) Then SendLine("ERROR") : Return
                ElseIf Not Integer.TryParse(setting.Groups(2).Value, value) Then
                    SendLine("ERROR") : Return
                End If
                Registers(register) = value
                SendLine("OK")
            Else
                SendLine("ERROR")
            End If
        End SyncLock
    End Sub

    Function Listing(register As Integer) As String
        Dim value = Registers(register)
        Select Case register
            Case 11 : Return "S11=0x" & value.ToString("X8")
            Case 12 : Return "S12=0x" & value.ToString("X4")
            Case 30 : Return "S30=" & value.ToString().PadLeft(5)
            Case Else : Return "S" & register.ToString().PadLeft(2) & "=" & value.ToString().PadLeft(2)
        End Select
    End Function

    ''' <summary>With the network on (S10=1) a received radio line starts with SOH, EOT and the address' low byte.</summary>
    Sub SendRadioLine(text As String)
        If Registers(10) = 1 Then text = ChrW(1) & ChrW(4) & ChrW(Registers(12) And &HFF) & text
        SendLine(text)
    End Sub

    ''' <summary>A line ends in LF, the NewLine that the program's ReadLine reads up to.</summary>
    Sub SendLine(text As String)
        Send(Latin1.GetBytes(text & vbLf))
    End Sub

    ''' <summary>8 data bytes (frame number, ADC reading), 2 RSSI bytes (FF, RSSI in two's complement)
    ''' when S7=1 or S10=0, and 6 more bytes when S10=0.</summary>
    Sub SendFrame(count As Integer)
        Dim reading = count * 97 Mod 4096
        Dim frame As New List(Of Byte)(BitConverter.GetBytes(count).Reverse().Concat(BitConverter.GetBytes(reading).Reverse()))
        If Registers(7) = 1 OrElse Registers(10) = 0 Then frame.AddRange({&HFF, CByte(256 - (70 + count Mod 11))})
        If Registers(10) = 0 Then frame.AddRange(New Byte(5) {})
        Send(frame.ToArray())
    End Sub

    Sub Send(bytes As Byte())
        Output.Write(bytes, 0, bytes.Length)
        Output.Flush()
    End Sub

End Module
