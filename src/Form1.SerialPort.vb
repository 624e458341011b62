' in questa demo valsania ogni cosa è gestita a stringa di testo, senza enum e senza vetting/tagging.

Imports System.IO
Imports System.DateTime

Partial Public Class Form1

    ''' <summary>
    ''' Checks the port name, falls back to the first baud rate in the list, and sets the port to 8
    ''' data bits, no parity, one stop bit and no handshake. It then opens the port, fills the
    ''' status bar and the log, and picks the UI mode from the position of the baud rate in the
    ''' list, not from its text.
    ''' </summary>
    Private Sub ButtonOpenCOM_Click(sender As Object, e As EventArgs) Handles ButtonOpenCOM.Click

        ' An empty port name ends the click here, before any port setting is touched.
        If COMPortSelect.Text.Length = 0 Then
            MsgBox("Insert a valid COM Port")
            COMPortSelect.Focus()
            Return
        End If
        If BaudRateSelect.Text.Length = 0 Then
            ' Setting SelectedIndex from -1 to 0 raises BaudRateSelect_SelectedIndexChanged, which
            ' sets is9600 or is115200 and the network radio buttons before the port opens.
            If BaudRateSelect.Items.Count > 0 Then
                BaudRateSelect.SelectedIndex = 0
            Else
                MsgBox("Insert the desired BaudRate")
                BaudRateSelect.Focus()
            End If
        End If

        ' SerialPort throws when PortName is changed on an open port, so a port still open from
        ' before is closed first.
        If SerialPort1.IsOpen = True Then
            SerialPort1.Close()
        End If

        Try
            ' The name is stored before any setting below can throw, so it changes even when
            ' opening fails.
            varPortName = COMPortSelect.Text
            ' Convert.ToInt32 turns "115200" into 115200. Text such as "abc" throws
            ' FormatException, which the Catch below turns into the message box.
            SerialPort1.BaudRate = Convert.ToInt32(BaudRateSelect.Text)
            SerialPort1.PortName = COMPortSelect.Text
            SerialPort1.Parity = IO.Ports.Parity.None
            SerialPort1.StopBits = IO.Ports.StopBits.One
            SerialPort1.DataBits = 8
            SerialPort1.Handshake = IO.Ports.Handshake.None
            SerialPort1.RtsEnable = False
            ' DTR is raised and RTS held low for the whole session. Nothing else in this file
            ' changes them.
            SerialPort1.DtrEnable = True
            ' Chr makes an address byte a character of the culture's ANSI code page; this turns it
            ' back into the same byte.
            SerialPort1.Encoding = System.Text.Encoding.GetEncoding(Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage)

        Catch ex As Exception
            ' A failing setting ends the click with the port closed and every control as it was.
            MsgBox("The COM Port " + COMPortSelect.Text + " can't be opened")
            Exit Sub
        End Try

        '''''''''''''''''''''''''''''''''''''''''''''
        'Add DataReceived Events for serial port1, once: Handles has added it already
        ''''''''''''''''''''''''''''''''''''''''''''
        RemoveHandler SerialPort1.DataReceived, AddressOf SerialPort1_DataReceived
        AddHandler SerialPort1.DataReceived, AddressOf SerialPort1_DataReceived

        'Try to open serial port1
        Try
            ' Open throws when the port is missing or already in use. The handler stays attached,
            ' and the click ends with the selectors still enabled.
            SerialPort1.Open()
        Catch ex As Exception
            MsgBox("The COM Port " + COMPortSelect.Text + " can't be opened")
            Exit Sub
        End Try

        ToolStripStatusLabel1.Text = "Porta: " & COMPortSelect.Text
        ToolStripStatusLabel2.Text = "BaudRate: " & BaudRateSelect.Text
        ToolStripStatusLabel3.Text = "DataBits: " & CStr(SerialPort1.DataBits)
        ' CStr on an enum value gives its underlying number, so this shows "Parity: 0" for None
        ' and the next line shows "StopBits: 1" for One.
        ToolStripStatusLabel4.Text = "Parity: " & CStr(SerialPort1.Parity)
        ToolStripStatusLabel5.Text = "StopBits: " & CStr(SerialPort1.StopBits)

        'PORT CONNECTED OK, STARTS SERIAL TEST
        TextBoxOUT.AppendText(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " _ " & "PORT " + COMPortSelect.Text + " OPEN" & Environment.NewLine)
        ' WriteAllText with True appends to LoRa.txt in the current working directory and creates
        ' the file on first use. Every logging line in this file uses the same path.
        My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " _ " & "PORT " + COMPortSelect.Text + " OPEN" & Environment.NewLine, True)

        ' Both test check boxes start unchecked on each new connection, so no test mode runs right
        ' after opening.
        CheckBoxTest.CheckState = CheckState.Unchecked
        CheckBoxRxNormal.CheckState = CheckState.Unchecked

        ' The selectors stay locked while the port is open. ButtonCloseCOM_Click enables them
        ' again.
        COMPortSelect.Enabled = False
        BaudRateSelect.Enabled = False
        ButtonOpenCOM.Enabled = False
        ButtonCloseCOM.Enabled = True

        ' Index 0 is configuration mode, with only tab 3 enabled. Index 1 is operating mode, with
        ' tabs 0 to 2 enabled. Any other index, such as -1 for a typed value, leaves the tabs and
        ' mode labels as they were.
        If BaudRateSelect.SelectedIndex = 0 Then 'MODALITA' CONFIGURAZIONE
            TabControl.TabPages(0).Enabled = False
            TabControl.TabPages(1).Enabled = False
            TabControl.TabPages(2).Enabled = False
            TabControl.TabPages(3).Enabled = True

            ' Tab 3 is selected so the only usable page is the one shown.
            TabControl.SelectTab(3)

            SendingStringModeLabel.ForeColor = Color.Black
            SendingStringModeLabel.Text = "Sending String Mode: OFF"

            RadioTestModeLabel.ForeColor = Color.Black
            RadioTestModeLabel.Text = "Radio Test Mode: OFF"

            RXNormalTXADCModeLabel.ForeColor = Color.Black
            RXNormalTXADCModeLabel.Text = "RX Normal TX ADC Mode: OFF"

            ConfigurationModeLabel.ForeColor = Color.ForestGreen
            ConfigurationModeLabel.Text = "Configuration Mode: ON"

        ElseIf BaudRateSelect.SelectedIndex = 1 Then 'ALL'OPPOSTO!!!! a 115200 MODALITA' OPERATIVA
            TabControl.TabPages(0).Enabled = True
            TabControl.TabPages(1).Enabled = True
            TabControl.TabPages(2).Enabled = True
            TabControl.TabPages(3).Enabled = False


            ' Tab 0 is shown because tab 3 is disabled in this mode.
            TabControl.SelectTab(0)

            SendingStringModeLabel.ForeColor = Color.ForestGreen
            SendingStringModeLabel.Text = "Sending String Mode: ON"

            RadioTestModeLabel.ForeColor = Color.ForestGreen
            RadioTestModeLabel.Text = "Radio Test Mode: ON"

            RXNormalTXADCModeLabel.ForeColor = Color.ForestGreen
            RXNormalTXADCModeLabel.Text = "RX Normal TX ADC Mode: ON"

            ConfigurationModeLabel.ForeColor = Color.Black
            ConfigurationModeLabel.Text = "Configuration Mode: OFF"
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation, resets the status bar and radio selections, and leaves command mode
    ''' on the device if it is active. It then closes the port, disables every tab and turns every
    ''' mode label off. "No" ends the click with the port still open.
    ''' </summary>
    Private Sub ButtonCloseCOM_Click(sender As Object, e As EventArgs) Handles ButtonCloseCOM.Click
        ' These run before the dialog, so the test boxes end up unchecked even when the user
        ' answers No.
        CheckBoxTest.CheckState = CheckState.Unchecked
        CheckBoxRxNormal.CheckState = CheckState.Unchecked

        'Close serial port
        Dim MsgText As String
        Dim Response As MsgBoxResult

        MsgText = "Confirm to close the " + COMPortSelect.Text + "?"   ' Define message.
        ' Evaluate response.
        Response = MsgBox(MsgText, MsgBoxStyle.YesNo, "caption")

        ' "No" returns here, so the Else branch below is never reached with that answer.
        If Response = MsgBoxResult.No Then
            Exit Sub
        End If
        If Response = MsgBoxResult.Yes Then        ' User chose Yes.
            ' The status bar is cleared only after Yes, before the port is actually closed.
            ToolStripStatusLabel1.Text = "COM: "
            ToolStripStatusLabel2.Text = "BaudRate: "
            ToolStripStatusLabel3.Text = "DataBits: "
            ToolStripStatusLabel4.Text = "Parity: "
            ToolStripStatusLabel5.Text = "StopBits: "


        Else : Exit Sub ' User chose No.
        End If


        ' All three radio groups (bandwidth, spreading factor, power) are cleared, so none shows a
        ' setting from the closed session.
        RButtonBW0.Checked = False
        RButtonBW1.Checked = False
        RButtonBW2.Checked = False

        RButtonSF6.Checked = False
        RButtonSF7.Checked = False
        RButtonSF8.Checked = False
        RButtonSF9.Checked = False
        RButtonSF10.Checked = False
        RButtonSF11.Checked = False
        RButtonSF12.Checked = False

        buttonPot10dBm.Checked = False
        buttonPot20dBm.Checked = False
        buttonPot5dBm.Checked = False

        ' The selectors are re-enabled here, even if closing fails further down.
        COMPortSelect.Enabled = True
        BaudRateSelect.Enabled = True
        ButtonOpenCOM.Enabled = True


        ' This runs before Close so that the command-mode button can still write its exit command
        ' to the open port, and only while the button offers the exit, so that it never sends "++++".
        If isConfStatus And CommandModebtn.Text = "Exit Command Mode" Then
            ' PerformClick runs CommandModebtn_Click at once. That switches the button text back
            ' and sends ATCC through ButtonSendCommand_Click, all before Close.
            CommandModebtn.PerformClick()
        End If

        Try
            ' The close and the log lines depend on IsOpen being False afterwards. The Close
            ' button is disabled only in that case.
            SerialPort1.Close()
            If SerialPort1.IsOpen = False Then
                TextBoxOUT.AppendText(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " _ " & "PORT " + COMPortSelect.Text + " CLOSED" & Environment.NewLine)
                My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " _ PORT " + COMPortSelect.Text & " CLOSED" & Environment.NewLine, True)
                ButtonCloseCOM.Enabled = False
            End If
        Catch ex As Exception
            ' A failing Close ends the click with the tabs and mode labels unchanged.
            MsgBox("Port " + SerialPort1.PortName + " cannot be closed")
            Exit Sub
        End Try

        ' All four tabs stay disabled until ButtonOpenCOM_Click opens a port again.
        TabControl.TabPages(0).Enabled = False
        TabControl.TabPages(1).Enabled = False
        TabControl.TabPages(2).Enabled = False
        TabControl.TabPages(3).Enabled = False

        SendingStringModeLabel.ForeColor = Color.Black
        SendingStringModeLabel.Text = "Sending String Mode: OFF"

        RadioTestModeLabel.ForeColor = Color.Black
        RadioTestModeLabel.Text = "Radio Test Mode: OFF"

        RXNormalTXADCModeLabel.ForeColor = Color.Black
        RXNormalTXADCModeLabel.Text = "RX Normal TX ADC Mode: OFF"

        ConfigurationModeLabel.ForeColor = Color.Black
        ConfigurationModeLabel.Text = "Configuration Mode: OFF"

    End Sub

    ''' <summary>
    ''' The button's own text is the toggle state. "Enter" sends "++++" and "Exit" sends "ATCC",
    ''' both by overwriting CommandBox and calling ButtonSendCommand_Click, so whatever the user had
    ''' typed there is replaced. isConfStatus is not set here; DecodeRxPacket sets it when the
    ''' device answers with COMMAND-MODE, ERROR or EXIT.
    ''' </summary>
    Private Sub CommandModebtn_Click(sender As Object, e As EventArgs) Handles CommandModebtn.Click
        'Toggle button
        If CommandModebtn.Text = "Enter Command Mode" Then
            'First click, press enter button and send command
            CommandModebtn.Text = "Exit Command Mode"
            ' The command section is usable as soon as "++++" is sent, before the device confirms.
            CommandSection.Enabled = True

            'Send command to device
            CommandBox.Text = "++++"
            ' "++++" matches StartsWith in ButtonSendCommand_Click, so it goes out followed by
            ' CRLF and is logged to LoRa.txt.
            ButtonSendCommand.PerformClick()

        ElseIf CommandModebtn.Text = "Exit Command Mode" Then
            'Second click, press exit button and send command
            CommandModebtn.Text = "Enter Command Mode"

            'Send command to device
            CommandBox.Text = "ATCC"
            ' "ATCC" contains "AT", so it goes out with CRLF. If isConfStatus is True,
            ' ButtonSendCommand_Click also resets the button text and disables the section.
            ButtonSendCommand.PerformClick()

            ' The section is disabled only after the exit command has been written.
            CommandSection.Enabled = False
        End If

    End Sub

    '<Serial Port Receiver>
    '<Serial Port Handling displays data in windows>

    'legge una riga (passata ad AnalyzeSerialData, che la mette in msg e old_msg) o un frame
    Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived

        ' line stays Nothing when a binary frame is read. AnalyzeSerialData uses that to send the
        ' frame to RXNormal instead of decoding text.
        Dim line As String = Nothing
        Try
            ' This runs on the serial port's worker thread, so it only reads a line or fills the
            ' frame fields. All control updates happen in AnalyzeSerialData through BeginInvoke.
            If isRXNormalTXADC = False Then

                ' Lines are stripped only outside configuration mode, at 115200, with the network
                ' on. In configuration mode or at 9600 the line is kept whole. Substring(3) of a
                ' 10-character line keeps its last 7. A line shorter than 3 characters throws and
                ' is caught below as SerialError.
                If isConfStatus = False And is115200 = True Then

                    ' With the network on at 115200 outside configuration mode, each line starts
                    ' with three framing characters, SOH/EOT included, which are cut off.
                    If isNetEnabled = True Then

                        'stringa viene ricevuta con 3 caratteri prima compresi SOH EOT che servono per identificare righe se si lascia settato end leggendo lineacome fa io lo tolgo a mano senza usare stream
                        line = SerialPort1.ReadLine.Substring(3)

                    Else
                        line = SerialPort1.ReadLine
                    End If

                Else
                    ' ReadLine waits until the port's NewLine text arrives and returns the line
                    ' without it.
                    line = SerialPort1.ReadLine
                End If

            ElseIf isRXNormalTXADC = True Then

                'Serve SerialPort1.ReadByte() (diverso dal line)

                msg0 = CByte(SerialPort1.ReadByte())
                ' Each ReadByte waits for its byte, so the handler blocks until the whole frame is
                ' in. The first eight bytes are read in every configuration.
                msg1 = CByte(SerialPort1.ReadByte())
                msg2 = CByte(SerialPort1.ReadByte())
                msg3 = CByte(SerialPort1.ReadByte())
                msg4 = CByte(SerialPort1.ReadByte())
                msg5 = CByte(SerialPort1.ReadByte())
                msg6 = CByte(SerialPort1.ReadByte())
                msg7 = CByte(SerialPort1.ReadByte())


                ' The frame length follows the device flags. With the network off it is 16 bytes;
                ' with the network on it is 10 bytes with RSSI and 8 without.
                If isRSSIEnabled = True Or isNetEnabled = False Then
                    msg8 = CByte(SerialPort1.ReadByte())
                    msg9 = CByte(SerialPort1.ReadByte())
                Else
                    ' Bytes the frame does not carry are set to 0, so values from a previous,
                    ' longer frame never remain.
                    msg8 = 0
                    msg9 = 0
                End If

                ' Six more bytes, msg10 to msg15, come only when the network is off.
                If isNetEnabled = False Then
                    msg10 = CByte(SerialPort1.ReadByte())
                    msg11 = CByte(SerialPort1.ReadByte())
                    msg12 = CByte(SerialPort1.ReadByte())
                    msg13 = CByte(SerialPort1.ReadByte())
                    msg14 = CByte(SerialPort1.ReadByte())
                    msg15 = CByte(SerialPort1.ReadByte())
                Else
                    msg10 = 0
                    msg11 = 0
                    msg12 = 0
                    msg13 = 0
                    msg14 = 0
                    msg15 = 0
                End If

                ' Whatever follows the frame just read is discarded, so one event yields at most
                ' one frame. A line leaves the lines after it for the next events.
                SerialPort1.DiscardOutBuffer()
                ' The output buffer is discarded as well, so any write still queued on the port is
                ' also dropped.
                SerialPort1.DiscardInBuffer()

            End If

        Catch ex As Exception
            ' Any failure (a timeout, a port closed during a read, or a line too short to strip)
            ' sets SerialError and skips BeginInvoke, so nothing is analysed for this event.
            SerialError = True
            Exit Sub
        End Try

        ' BeginInvoke queues the analysis of this line, or of the frame when there is none, on the
        ' UI thread and returns at once.
        Me.BeginInvoke(MethodDelegateAnalyzeSerialData, line)

    End Sub

    ''' <summary>
    ''' Runs on the UI thread, called through the delegate queued by SerialPort1_DataReceived. A
    ''' text line becomes the new msg, is shown with a timestamp and is then decoded.
    ''' </summary>
    Sub AnalyzeSerialData(ByVal line As String)
        ' A frame read in RX Normal TX ADC mode comes with no line and goes to RXNormal only. It is
        ' not shown as text and not decoded.
        If line IsNot Nothing Then

            ' The previous line moves to old_msg before msg is replaced. After "PING" then "PONG",
            ' old_msg is "PING" and msg is "PONG".
            old_msg = msg
            msg = line

            'ADD TIMESTAMP  AND LOAD Message in textbox_receive
            TextBoxOUT.AppendText(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " _ " & msg & Environment.NewLine)

        Else
            'RX NORMAL TX ADC
            RXNormal()
            ' Returning here keeps the frame away from DecodeRxPacket and leaves msg unchanged.
            Exit Sub
        End If

        ' DecodeRxPacket works on the msg field, not on the line parameter.
        DecodeRxPacket()

    End Sub

    ''' <summary>
    ''' Has two branches, chosen by isConfStatus. In configuration mode each line is compared with
    ''' every register report independently, so one line can update more than one label. The
    ''' isRSSIEnabled and isNetEnabled flags set here decide how SerialPort1_DataReceived reads
    ''' later data. Outside configuration mode, a COMMAND-MODE or ERROR reply switches to
    ''' configuration mode, and ping lines go to PingPong.
    ''' </summary>
    Sub DecodeRxPacket()

        If isConfStatus = True Then

            'USE Dedicated Labels in tab Configurazione

            If msg.Contains("EXIT") Then
                ' Clearing the flag makes the next lines go to the other branch, and
                ' SerialPort1_DataReceived starts stripping prefixes again when the other flags
                ' allow it.
                isConfStatus = False
                DebugLabel.Text = DebugLabel.Text & vbNewLine & "ConfStatus=FALSE"
                ' Discarding here drops any bytes still queued in either direction, so the next
                ' event starts clean.
                SerialPort1.DiscardInBuffer()
                SerialPort1.DiscardOutBuffer()
                ' The button goes back to "Enter" so that its next click sends "++++" again.
                CommandModebtn.Text = "Enter Command Mode"
                CommandSection.Enabled = False
            End If

            ' isRSSIEnabled decides whether network frames carry msg8 and msg9. With RSSI off and
            ' the network on, a frame is 8 bytes instead of 10.
            If msg.Contains("S 7= 0") Then
                RSSILabel.Text = "RSSI: OFF"
                isRSSIEnabled = False
            End If
            If msg.Contains("S 7= 1") Then
                RSSILabel.Text = "RSSI: ON"
                isRSSIEnabled = True
            End If

            ' The six-character prefix is cut off by position, so "S11=0x1234" shows "NetID:
            ' 1234". A line of exactly six characters shows an empty value.
            If msg.Contains("S11=0x") Then
                NetworkLabel.Text = "NetID: " + msg.Substring(6)
            End If
            If msg.Contains("S12=0x") Then
                AddressLabel.Text = "Addr: " + msg.Substring(6)
            End If

            ' isNetEnabled drives both the three-character strip of lines and the frame length in
            ' SerialPort1_DataReceived. It is also checked by ButtonSendStringCmd_Click.
            If msg.Contains("S10= 0") Then
                NetENLabel.Text = "Network Enabled: NO"
                isNetEnabled = False
                DebugLabel.Text = DebugLabel.Text & vbNewLine & "IsNetEnabled=FALSE"
            End If
            If msg.Contains("S10= 1") Then
                NetENLabel.Text = "Network Enabled: YES"
                isNetEnabled = True
                DebugLabel.Text = DebugLabel.Text & vbNewLine & "IsNetEnabled=TRUE"
            End If

            ' Only codes 0, 1 and 2 are recognised. Any other code leaves the bandwidth label as
            ' it was.
            If msg.Contains("S 2= 0") Then
                BandwidthLabel.Text = "BW: 20.8kHz"
            End If
            If msg.Contains("S 2= 1") Then
                BandwidthLabel.Text = "BW: 62.5kHz"
            End If
            If msg.Contains("S 2= 2") Then
                BandwidthLabel.Text = "BW: 125kHz"
            End If

            If msg.Contains("S 4= 0") Then
                RFPowerLabel.Text = "RF Power: +5dBm"
            End If
            If msg.Contains("S 4= 1") Then
                RFPowerLabel.Text = "RF Power: +10dBm"
            End If
            If msg.Contains("S 4= 2") Then
                RFPowerLabel.Text = "RF Power: +20dBm"
            End If

            ' The value is right-aligned in two characters, so "S 5= 6" and "S 5=12" never match
            ' each other. The chip count is 2 to the power of the factor: 6 gives 64 and 12 gives
            ' 4096.
            If msg.Contains("S 5= 6") Then
                SFLabel.Text = "SF: 64 chip/symbol (6)"
            End If
            If msg.Contains("S 5= 7") Then
                SFLabel.Text = "SF: 128 chip/symbol (7)"
            End If
            If msg.Contains("S 5= 8") Then
                SFLabel.Text = "SF: 256 chip/symbol (8)"
            End If
            If msg.Contains("S 5= 9") Then
                SFLabel.Text = "SF: 512 chip/symbol (9)"
            End If
            If msg.Contains("S 5=10") Then
                SFLabel.Text = "SF: 1024 chip/symbol (10)"
            End If
            If msg.Contains("S 5=11") Then
                SFLabel.Text = "SF: 2048 chip/symbol (11)"
            End If
            If msg.Contains("S 5=12") Then
                SFLabel.Text = "SF: 4096 chip/symbol (12)"
            End If

            If msg.Contains("S92= 0") Then
                MasterSlaveLabel.Text = "None"
            End If
            If msg.Contains("S92= 1") Then
                MasterSlaveLabel.Text = "Master"
            End If
            If msg.Contains("S92= 2") Then
                MasterSlaveLabel.Text = "Slave"
            End If

            ' The value is right-aligned in five characters, so "S30=   10" and "S30=    1" are
            ' distinct. Any other time leaves the label unchanged.
            If msg.Contains("S30=   10") Then
                TXTimeLabel.Text = "TX Time: 10sec"
            End If

            If msg.Contains("S30=    1") Then
                TXTimeLabel.Text = "TX Time: 1sec"
            End If

        Else
            ' After this reply, lines are decoded as register reports and read whole, without the
            ' prefix strip.
            If msg.Contains("COMMAND-MODE") Then
                isConfStatus = True
                DebugLabel.Text = DebugLabel.Text & vbNewLine & "ConfStatus=TRUE"
            End If

            ' An ERROR reply also puts the form into configuration mode, and it adds two lines to
            ' the debug label.
            If msg.Contains("ERROR") Then
                isConfStatus = True
                DebugLabel.Text = DebugLabel.Text & vbNewLine & "ERROR"
                DebugLabel.Text = DebugLabel.Text & vbNewLine & "ConfStatus=TRUE"

            End If


            ' A line matching more than one of these texts still calls PingPong only once.
            If msg.Contains("PONG *RxTO") Or msg.Contains("PING") Or msg.Contains("PONG") Then
                PingPong()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Each click on the port list calls UpdateCOMPortList before the list drops down.
    ''' </summary>
    Private Sub COMPortSelect_Click(sender As Object, e As EventArgs) Handles COMPortSelect.Click
        UpdateCOMPortList()
    End Sub

    ''' <summary>
    ''' Writes commands first. Text containing "LCC&gt;&gt;" goes out as it is. Text starting with
    ''' "++++" or containing "AT" is followed by CRLF. Then, when NetYesRadioButton1 is checked, the
    ''' same text also goes through the \xnnnn address conversion. The text is always logged at the
    ''' end.
    ''' </summary>
    Public Sub ButtonSendCommand_Click(sender As Object, e As EventArgs) Handles ButtonSendCommand.Click
        'Send a command to device and update command mode
        If CommandBox.Text.Contains("LCC>>") Then
            SerialPort1.Write(CommandBox.Text)
        ElseIf CommandBox.Text.StartsWith("++++") Or CommandBox.Text.Contains("AT") Then
            SerialPort1.Write(CommandBox.Text & vbCrLf)
        End If

        ' In configuration mode, ATWR or ATCC resets the command button at once. isConfStatus
        ' stays True until the device sends a line containing EXIT.
        If isConfStatus = True And (CommandBox.Text.Contains("ATWR") Or CommandBox.Text.Contains("ATCC")) Then
            CommandModebtn.Text = "Enter Command Mode"
            CommandSection.Enabled = False
        End If

        ' When neither network radio is checked, as at 9600, only the command writes above can
        ' send anything.
        If NetYesRadioButton1.Checked = True Then
            'Serve per fare gia il translate del dest address
            Send = CommandBox.Text

            If CommandBox.Text.StartsWith("\x") Then

                'To insert a destination address the correct syntax is: \xnnnn
                '        For example: 0x0002 is equal to \x0002

                '\x0002Hello World!

                'must translate in 2 digit hexadecimal number from \xnnnn 4 number string
                Try
                    ' Replace removes every "\x", but the payload is taken from CommandBox.Text
                    ' further down, so a "\x" inside the payload still goes out unchanged.
                    Send = Send.Replace("\x", "")
                    Dim SendAddressHex1, SendAddressHex2 As Char
                    Dim SendAddressHex1ByteInt, SendAddressHex2ByteInt, SendAddressHex3ByteInt, SendAddressHex4ByteInt As Integer
                    Dim SendAddressHex1Byte, SendAddressHex2Byte As Byte
                    Dim SendAddressString As String

                    ' Convert.ToByte(Char) throws OverflowException for characters above 255. A
                    ' text with fewer than four characters left makes Chars throw. Both cases end
                    ' in the Catch message.
                    SendAddressHex1ByteInt = Convert.ToByte(Send.Chars(0))
                    SendAddressHex2ByteInt = Convert.ToByte(Send.Chars(1))
                    SendAddressHex3ByteInt = Convert.ToByte(Send.Chars(2))
                    SendAddressHex4ByteInt = Convert.ToByte(Send.Chars(3))

                    ' Digits 48 to 57 become 0 to 9, and letters 65 to 70 or 97 to 102 become 10
                    ' to 15. For example, 'A' is 65 - 55 = 10 and 'f' is 102 - 87 = 15.
                    Select Case SendAddressHex1ByteInt
                        Case 48 To 57
                            SendAddressHex1ByteInt = Convert.ToByte(Send.Chars(0)) - 48
                        Case 65 To 70
                            SendAddressHex1ByteInt = Convert.ToByte(Send.Chars(0)) - 55
                        Case 97 To 102
                            SendAddressHex1ByteInt = Convert.ToByte(Send.Chars(0)) - 87
                    End Select

                    Select Case SendAddressHex2ByteInt
                        Case 48 To 57
                            SendAddressHex2ByteInt = Convert.ToByte(Send.Chars(1)) - 48
                        Case 65 To 70
                            SendAddressHex2ByteInt = Convert.ToByte(Send.Chars(1)) - 55
                        Case 97 To 102
                            SendAddressHex2ByteInt = Convert.ToByte(Send.Chars(1)) - 87
                    End Select

                    Select Case SendAddressHex3ByteInt
                        Case 48 To 57
                            SendAddressHex3ByteInt = Convert.ToByte(Send.Chars(2)) - 48
                        Case 65 To 70
                            SendAddressHex3ByteInt = Convert.ToByte(Send.Chars(2)) - 55
                        Case 97 To 102
                            SendAddressHex3ByteInt = Convert.ToByte(Send.Chars(2)) - 87
                    End Select


                    Select Case SendAddressHex4ByteInt
                        Case 48 To 57
                            SendAddressHex4ByteInt = Convert.ToByte(Send.Chars(3)) - 48
                        Case 65 To 70
                            SendAddressHex4ByteInt = Convert.ToByte(Send.Chars(3)) - 55
                        Case 97 To 102
                            SendAddressHex4ByteInt = Convert.ToByte(Send.Chars(3)) - 87
                    End Select
                    ' A character that is not a hex digit keeps its character code, above 15.
                    If SendAddressHex1ByteInt > 15 Or SendAddressHex2ByteInt > 15 Or SendAddressHex3ByteInt > 15 Or SendAddressHex4ByteInt > 15 Then Throw New FormatException()

                    ' Each pair of digits forms one byte: "0A12" gives 0*16 + 10 = 10 and 1*16 + 2
                    ' = 18.
                    SendAddressHex1Byte = CByte(SendAddressHex1ByteInt * 16 + SendAddressHex2ByteInt)
                    SendAddressHex2Byte = CByte(SendAddressHex3ByteInt * 16 + SendAddressHex4ByteInt)

                    SendAddressHex1 = Chr(SendAddressHex1Byte)
                    SendAddressHex2 = Chr(SendAddressHex2Byte)

                    ' The payload starts after the six characters "\xnnnn". For "\x0002Hello" that
                    ' is "Hello", sent after the characters 0 and 2 with CRLF. A text shorter than
                    ' six characters throws into the Catch.
                    SendAddressString = CommandBox.Text.Substring(6)

                    SerialPort1.Write(SendAddressHex1 & SendAddressHex2 & SendAddressString & vbCrLf)

                Catch

                    MsgBox("To insert a destination address the correct syntax is: \xnnnn" & Environment.NewLine _
                & "For example: 0x0002 is equal to \x0002" & Environment.NewLine _
                & Environment.NewLine _
                & "Remember that the address must be between \x00\x00 to \xFF\xFF")


                End Try

            Else
                ' When the text lacks the "\x" prefix, only this message appears. A command
                ' already written above is not repeated.
                MsgBox("To insert a destination address the correct syntax is: \xnnnn" & Environment.NewLine _
        & "For example: 0x0002 is equal to \x0002")
            End If
        ElseIf NetNoRadioButton1.Checked = True And Not (CommandBox.Text.Contains("LCC>>") Or CommandBox.Text.StartsWith("++++") Or CommandBox.Text.Contains("AT")) Then
            ' With the network off this writes the text that is not a command; commands went out above.
            SerialPort1.Write(CommandBox.Text & vbCrLf)
        End If

        ' The text is logged whether or not anything was written to the port.
        My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & "   " & "String sent= " & CommandBox.Text & Environment.NewLine, True)
    End Sub

    ''' <summary>
    ''' Uses the same address conversion as ButtonSendCommand_Click, but on TextString, and it is
    ''' keyed on isNetEnabled (set by the device's S10 report) rather than on the network radio
    ''' buttons. With the network off, the text is written as it is with CRLF.
    ''' </summary>
    Private Sub ButtonSendStringCmd_Click(sender As Object, e As EventArgs) Handles ButtonSendStringCmd.Click
        If isNetEnabled = True Then

            Dim Send As String
            Send = TextString.Text

            'TextString.text in input dalla tastiera e Send su uscita
            If TextString.Text.StartsWith("\x") Then
                'must translate in 2 digit hexadecimal number from \xnnnn 4 number string
                Try
                    Send = Send.Replace("\x", "")

                    Dim SendAddressHex1, SendAddressHex2 As Char
                    Dim SendAddressHex1ByteInt, SendAddressHex2ByteInt, SendAddressHex3ByteInt, SendAddressHex4ByteInt As Integer
                    Dim SendAddressHex1Byte, SendAddressHex2Byte As Byte
                    Dim SendAddressString As String

                    ' As in ButtonSendCommand_Click, a character above 255 or fewer than four
                    ' digits throws into the Catch message below.
                    SendAddressHex1ByteInt = Convert.ToByte(Send.Chars(0))
                    SendAddressHex2ByteInt = Convert.ToByte(Send.Chars(1))
                    SendAddressHex3ByteInt = Convert.ToByte(Send.Chars(2))
                    SendAddressHex4ByteInt = Convert.ToByte(Send.Chars(3))

                    Select Case SendAddressHex1ByteInt
                        Case 48 To 57
                            SendAddressHex1ByteInt = Convert.ToByte(Send.Chars(0)) - 48
                        Case 65 To 70
                            SendAddressHex1ByteInt = Convert.ToByte(Send.Chars(0)) - 55
                        Case 97 To 102
                            SendAddressHex1ByteInt = Convert.ToByte(Send.Chars(0)) - 87
                    End Select

                    Select Case SendAddressHex2ByteInt
                        Case 48 To 57
                            SendAddressHex2ByteInt = Convert.ToByte(Send.Chars(1)) - 48
                        Case 65 To 70
                            SendAddressHex2ByteInt = Convert.ToByte(Send.Chars(1)) - 55
                        Case 97 To 102
                            SendAddressHex2ByteInt = Convert.ToByte(Send.Chars(1)) - 87
                    End Select

                    Select Case SendAddressHex3ByteInt
                        Case 48 To 57
                            SendAddressHex3ByteInt = Convert.ToByte(Send.Chars(2)) - 48
                        Case 65 To 70
                            SendAddressHex3ByteInt = Convert.ToByte(Send.Chars(2)) - 55
                        Case 97 To 102
                            SendAddressHex3ByteInt = Convert.ToByte(Send.Chars(2)) - 87
                    End Select


                    Select Case SendAddressHex4ByteInt
                        Case 48 To 57
                            SendAddressHex4ByteInt = Convert.ToByte(Send.Chars(3)) - 48
                        Case 65 To 70
                            SendAddressHex4ByteInt = Convert.ToByte(Send.Chars(3)) - 55
                        Case 97 To 102
                            SendAddressHex4ByteInt = Convert.ToByte(Send.Chars(3)) - 87
                    End Select
                    ' A character that is not a hex digit keeps its character code, above 15.
                    If SendAddressHex1ByteInt > 15 Or SendAddressHex2ByteInt > 15 Or SendAddressHex3ByteInt > 15 Or SendAddressHex4ByteInt > 15 Then Throw New FormatException()

                    SendAddressHex1Byte = CByte(SendAddressHex1ByteInt * 16 + SendAddressHex2ByteInt)
                    SendAddressHex2Byte = CByte(SendAddressHex3ByteInt * 16 + SendAddressHex4ByteInt)

                    SendAddressHex1 = Chr(SendAddressHex1Byte)
                    SendAddressHex2 = Chr(SendAddressHex2Byte)

                    ' The payload is everything after the first six characters of the typed text.
                    ' "\x00FFHi" sends the bytes 0 and 255, then "Hi" and CRLF.
                    SendAddressString = TextString.Text.Substring(6)

                    SerialPort1.Write(SendAddressHex1 & SendAddressHex2 & SendAddressString & vbCrLf)

                Catch

                    MsgBox("To insert a destination address the correct syntax is: \xnnnn" & Environment.NewLine _
                & "For example: 0x0002 is equal to \x0002" & Environment.NewLine _
                & Environment.NewLine _
                & "Remember that the address must be between \x00\x00 to \xFF\xFF")
                End Try

            Else
                ' Without the "\x" prefix, nothing is sent while the network is on, but the text
                ' is still logged below.
                MsgBox("To insert a destination address the correct syntax is: \xnnnn" & Environment.NewLine _
        & "For example: 0x0002 is equal to \x0002")
            End If

        Else
            SerialPort1.Write(TextString.Text & vbCrLf)
        End If


        My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & "   " & "String sent= " & TextString.Text & Environment.NewLine, True)
    End Sub

    ''' <summary>
    ''' Only the exact text "9600" disables the network radio buttons and sets is9600. Any other
    ''' text, including a typed one, enables them and sets is115200, which SerialPort1_DataReceived
    ''' checks before stripping line prefixes. The handler also runs when ButtonOpenCOM_Click sets
    ''' SelectedIndex.
    ''' </summary>
    Private Sub BaudRateSelect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles BaudRateSelect.SelectedIndexChanged
        ToolStripStatusLabel2.Text = "BaudRate: " & BaudRateSelect.Text

        ' Every change is logged, even while no port is open.
        My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & "   " & "BaudRate selected= " & BaudRateSelect.Text & Environment.NewLine, True)
        If BaudRateSelect.Text = "9600" Then
            ' Both radios are unchecked, so after a switch to 9600 neither network branch of
            ' ButtonSendCommand_Click runs.
            NetNoRadioButton1.Checked = False
            NetYesRadioButton1.Checked = False
            NetYesRadioButton1.Enabled = False
            NetNoRadioButton1.Enabled = False
            LabelNet.Enabled = False
            is9600 = True
            is115200 = False
        Else
            NetYesRadioButton1.Enabled = True
            NetNoRadioButton1.Enabled = True
            LabelNet.Enabled = True
            is115200 = True
            is9600 = False
        End If
    End Sub

    ''' <summary>
    ''' Only the on-screen monitor is cleared. LoRa.txt keeps its content and gets one more line.
    ''' </summary>
    Private Sub ButtonClearMonitor_Click(sender As Object, e As EventArgs) Handles ButtonClearMonitor.Click
        TextBoxOUT.Clear()
        My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " " & "ButtonClearMonitor clicked, schermo cancellato" & Environment.NewLine, True)
    End Sub

    Private Sub ButtonClearTestMode_Click(sender As Object, e As EventArgs) Handles ButtonClearTestMode.Click

        Dim MsgText As String
        Dim Response As MsgBoxResult

        MsgText = "Cancellare i valori della modalità test?"   ' Define message.
        ' Evaluate response.
        Response = MsgBox(MsgText, MsgBoxStyle.YesNo, "caption")

        If Response = MsgBoxResult.No Then
            Exit Sub
        End If
        ' Yes resets the ping counters line_counter and err_counter and clears their three text
        ' boxes.
        If Response = MsgBoxResult.Yes Then        ' User chose Yes.

            line_counter = 0
            err_counter = 0
            TotPingsText.Clear()
            PercentErrorsText.Clear()
            TotPingErrorsText.Clear()

        Else
            Exit Sub ' User chose No.
        End If
    End Sub

    Private Sub ButtonClearAdcCiclico_Click(sender As Object, e As EventArgs) Handles ButtonClearAdcCiclico.Click

        Dim MsgText As String
        Dim Response As MsgBoxResult

        MsgText = "Cancellare i valori della modalità TxAdcCiclico?"   ' Define message.
        ' Evaluate response.
        Response = MsgBox(MsgText, MsgBoxStyle.YesNo, "caption")

        If Response = MsgBoxResult.No Then
            Exit Sub
        End If
        If Response = MsgBoxResult.Yes Then        ' User chose Yes.

            ' Yes resets both packet counters, clears the packet, RSSI and error boxes, and
            ' restarts the timer count.
            Packet_Counter = 0
            AdcPacketTextBox.Clear()
            RSSITextBox.Clear()
            errPacket_Counter = 0
            errAdcPacketTextBox.Clear()
            errTxAdcPercentTextBox.Clear()
            'Per conteggiare i secondi e i pacchetti persi
            'aggiunto 15/10
            controlTimerTextBox.Text = 10
            ' second is reset together with the timer box, so counting restarts from zero.
            second = 0
            TextBoxMaxRSSI.ForeColor = Color.White
            TextBoxMinRSSI.ForeColor = Color.White
            ' The integers are converted to the strings "-200" and "1" when assigned to Text, and
            ' both RSSI boxes are set back to white text.
            TextBoxMaxRSSI.Text = -200
            TextBoxMinRSSI.Text = 1
            'FINE aggiunta

        Else
            Exit Sub ' User chose No.
        End If
    End Sub

End Class
