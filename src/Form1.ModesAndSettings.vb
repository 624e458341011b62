' Drives a serial-attached radio device from the form. Two mode check boxes, RX normal and test,
' exclude each other; each reopens SerialPort1 at 115200 baud and chooses which group box can be
' used. The power, SF and BW buttons each write one AT register command ending in CRLF. Port
' events and sent commands are appended to .\LoRa.txt with a millisecond timestamp. PingPong and
' RXNormal turn the shared received data (msg, msg0 to msg15) into ping/error statistics or a hex
' dump, steered by the isRSSIEnabled and isNetEnabled flags that buttons here set. Preset buttons
' reuse ButtonSendCommand to send fixed commands.
Option Explicit On

Partial Public Class Form1


    'Richiesto da Progettazione Windows Form

    Private Sub CheckBoxTest_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxTest.CheckedChanged
        Try
            If CheckBoxTest.Checked Then
                ' Close comes before Open because SerialPort.Open throws when the port is already
                ' open; closing a port that is already closed is harmless.
                Me.SerialPort1.Close()

                Me.BaudRateSelect.ResetText()
                ' After ResetText the edit text is empty, so this puts the second list item into
                ' the combo's text; the real rate is fixed at 115200 on the next line whatever
                ' that item says.
                Me.BaudRateSelect.SelectedText = BaudRateSelect.Items(1)
                Me.SerialPort1.BaudRate = 115200

                Me.SerialPort1.Open()
                If Me.SerialPort1.IsOpen = True Then
                    Me.TextBoxOUT.AppendText(DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "PORT " + Me.COMPortSelect.Text + " OPEN, working in RADIO TEST-MODE" + Environment.NewLine)
                    ' WriteAllText with append True adds to the log file in the current working
                    ' directory, creating it if needed; unlike the RX normal message, this one has
                    ' no space after the timestamp.
                    My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "PORT " + Me.COMPortSelect.Text + " OPEN, working in RADIO TEST-MODE" + Environment.NewLine, True)
                End If
                Me.CheckBoxTest.BackColor = Color.LightBlue
                Me.CheckBoxTest.ForeColor = Control.DefaultForeColor

                ' Unchecking the other mode box raises its CheckedChanged only if it was checked,
                ' which toggles isRXNormalTXADC and greys GroupBox6 through that handler's Else
                ' branch.
                Me.CheckBoxRxNormal.CheckState = CheckState.Unchecked

                Me.CommandSection.Enabled = False

                Me.GroupBox4.Enabled = True
                Me.GroupBox6.Enabled = False

            Else
                ' Unchecking leaves the port open; it only locks the test controls and restores
                ' the box colour.
                Me.GroupBox4.Enabled = False
                Me.CheckBoxTest.BackColor = Control.DefaultBackColor
            End If
        Catch ex As Exception
            ' An exception can stop partway through, for example after Close but before Open, so
            ' the port and panels may be left half switched.
            MsgBox("Action not performed")
        End Try
    End Sub

    Private Sub CheckBoxRxNormal_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBoxRxNormal.CheckedChanged
        ' This flag flips on every CheckedChanged, checked or unchecked, including the uncheck
        ' made from CheckBoxTest's handler. When it flips from True to False, both buffers of an
        ' open port are emptied. This code runs outside the Try.
        If isRXNormalTXADC Then
            isRXNormalTXADC = False
            If Me.SerialPort1.IsOpen Then
                Me.SerialPort1.DiscardInBuffer()
                Me.SerialPort1.DiscardOutBuffer()
            End If
        Else
            isRXNormalTXADC = True
        End If
        Try
            If CheckBoxRxNormal.Checked Then
                Me.SerialPort1.Close()

                Me.BaudRateSelect.ResetText()
                Me.BaudRateSelect.SelectedText = BaudRateSelect.Items(1)
                Me.SerialPort1.BaudRate = 115200
                ' This check runs after the port is already closed, so an empty COM name leaves
                ' the port shut.
                If Me.COMPortSelect.Text.Length = 0 Then
                    MsgBox("Insert a valid COM Port")
                    Me.COMPortSelect.Focus()
                    ' Unchecking itself re-enters this handler, which flips isRXNormalTXADC back
                    ' and runs the Else branch before the Return below.
                    Me.CheckBoxRxNormal.CheckState = CheckState.Unchecked
                    Return
                End If
                Me.SerialPort1.Open()
                If Me.SerialPort1.IsOpen = True Then
                    Me.TextBoxOUT.AppendText(DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + " PORT " + Me.COMPortSelect.Text + " OPEN, working in RX NORMAL MODE" + Environment.NewLine)
                    My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + " PORT " + Me.COMPortSelect.Text + " OPEN, working in RX NORMAL MODE" + Environment.NewLine, True)
                End If

                Me.CheckBoxRxNormal.BackColor = Color.LightBlue
                Me.CheckBoxRxNormal.ForeColor = Control.DefaultForeColor

                ' If the test box was checked, its handler now runs its Else branch and disables
                ' GroupBox4, which the next lines also do.
                Me.CheckBoxTest.CheckState = CheckState.Unchecked

                Me.CommandSection.Enabled = False


                Me.GroupBox4.Enabled = False
                Me.GroupBox6.Enabled = True


            Else
                Me.GroupBox6.Enabled = False
                Me.CheckBoxRxNormal.BackColor = Control.DefaultBackColor

            End If
        Catch ex As Exception
            MsgBox("Action not performed")
        End Try
    End Sub

    Private Sub buttonPot5dBm_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles buttonPot5dBm.CheckedChanged
        ' When checked, this button unchecks the other two power buttons, and their handlers reset
        ' their own colours; only the checked branch writes to the device.
        If buttonPot5dBm.Checked = True Then
            Me.buttonPot5dBm.ForeColor = Color.Blue
            Me.buttonPot5dBm.Text = "+5dBm"
            Me.buttonPot10dBm.Checked = False
            Me.buttonPot20dBm.Checked = False
            ' SerialPort.Write needs an open port, so a mode must have opened SerialPort1 before a
            ' power level is picked; the +5dBm button sends register value 0.
            Me.SerialPort1.Write("ATS4=0" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS4=0" + Environment.NewLine, True)
        Else
            Me.buttonPot5dBm.ForeColor = Control.DefaultForeColor
            Me.buttonPot5dBm.Text = "+5dBm"
        End If
    End Sub

    Private Sub buttonPot10dBm_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles buttonPot10dBm.CheckedChanged
        If buttonPot10dBm.Checked = True Then
            Me.buttonPot10dBm.ForeColor = Color.Blue
            Me.buttonPot10dBm.Text = "+10dBm"
            Me.buttonPot20dBm.Checked = False
            Me.buttonPot5dBm.Checked = False
            ' The +10dBm button sends register value 1, following the same pattern as the +5dBm
            ' handler.
            Me.SerialPort1.Write("ATS4=1" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS4=1" + Environment.NewLine, True)
        Else
            Me.buttonPot10dBm.ForeColor = Control.DefaultForeColor
            Me.buttonPot10dBm.Text = "+10dBm"
        End If
    End Sub

    Private Sub buttonPot20dBm_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles buttonPot20dBm.CheckedChanged
        If buttonPot20dBm.Checked = True Then
            Me.buttonPot20dBm.ForeColor = Color.Blue
            Me.buttonPot20dBm.Text = "+20dBm"
            Me.buttonPot5dBm.Checked = False
            Me.buttonPot10dBm.Checked = False
            ' The +20dBm button sends register value 2.
            Me.SerialPort1.Write("ATS4=2" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS4=2" + Environment.NewLine, True)
        Else
            Me.buttonPot20dBm.ForeColor = Control.DefaultForeColor
            Me.buttonPot20dBm.Text = "+20dBm"
        End If
    End Sub

    Private Sub RButtonSF6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonSF6.CheckedChanged
        ' Unlike the power buttons, the SF handlers uncheck nothing; each writes ATS5 with the
        ' same number as its label, and the label is set to the same text in both branches.
        If RButtonSF6.Checked = True Then
            Me.RButtonSF6.ForeColor = Color.Blue
            Me.RButtonSF6.Text = "6"
            ' As with the power buttons, the port must already be open for this write to succeed.
            Me.SerialPort1.Write("ATS5=6" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS5=6" + Environment.NewLine, True)
        Else
            Me.RButtonSF6.Text = "6"
            Me.RButtonSF6.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub RButtonSF7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonSF7.CheckedChanged
        If RButtonSF7.Checked = True Then
            Me.RButtonSF7.ForeColor = Color.Blue
            Me.RButtonSF7.Text = "7"
            Me.SerialPort1.Write("ATS5=7" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS5=7" + Environment.NewLine, True)
        Else
            Me.RButtonSF7.Text = "7"
            Me.RButtonSF7.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub RButtonSF8_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonSF8.CheckedChanged
        If RButtonSF8.Checked = True Then
            Me.RButtonSF8.ForeColor = Color.Blue
            Me.RButtonSF8.Text = "8"
            Me.SerialPort1.Write("ATS5=8" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS5=8" + Environment.NewLine, True)
        Else
            Me.RButtonSF8.Text = "8"
            Me.RButtonSF8.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub RButtonSF9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonSF9.CheckedChanged
        If RButtonSF9.Checked = True Then
            Me.RButtonSF9.ForeColor = Color.Blue
            Me.RButtonSF9.Text = "9"
            Me.SerialPort1.Write("ATS5=9" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS5=9" + Environment.NewLine, True)
        Else
            Me.RButtonSF9.Text = "9"
            Me.RButtonSF9.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub RButtonSF10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonSF10.CheckedChanged
        If RButtonSF10.Checked = True Then
            Me.RButtonSF10.ForeColor = Color.Blue
            Me.RButtonSF10.Text = "10"
            Me.SerialPort1.Write("ATS5=10" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS5=10" + Environment.NewLine, True)
        Else
            Me.RButtonSF10.Text = "10"
            Me.RButtonSF10.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub RButtonSF11_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonSF11.CheckedChanged
        If RButtonSF11.Checked = True Then
            Me.RButtonSF11.ForeColor = Color.Blue
            Me.RButtonSF11.Text = "11"
            Me.SerialPort1.Write("ATS5=11" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS5=11" + Environment.NewLine, True)
        Else
            Me.RButtonSF11.Text = "11"
            Me.RButtonSF11.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub RButtonSF12_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonSF12.CheckedChanged
        If RButtonSF12.Checked = True Then
            Me.RButtonSF12.ForeColor = Color.Blue
            Me.RButtonSF12.Text = "12"
            Me.SerialPort1.Write("ATS5=12" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS5=12" + Environment.NewLine, True)
        Else
            Me.RButtonSF12.Text = "12"
            Me.RButtonSF12.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub RButtonBW0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonBW0.CheckedChanged
        ' The BW handlers send ATS2 with values 0 to 2. A selected label loses the space before
        ' "Khz" and gets it back when unselected.
        If RButtonBW0.Checked = True Then
            Me.RButtonBW0.ForeColor = Color.Blue
            Me.RButtonBW0.Text = "20,8Khz"
            Me.SerialPort1.Write("ATS2=0" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS2=0" + Environment.NewLine, True)
        Else
            Me.RButtonBW0.Text = "20,8 Khz"
            Me.RButtonBW0.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub RButtonBW1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonBW1.CheckedChanged
        If RButtonBW1.Checked = True Then
            Me.RButtonBW1.ForeColor = Color.Blue
            Me.RButtonBW1.Text = "62,5Khz"
            Me.SerialPort1.Write("ATS2=1" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS2=1" + Environment.NewLine, True)
        Else
            Me.RButtonBW1.Text = "62,5 Khz"
            Me.RButtonBW1.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    Private Sub RButtonBW2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RButtonBW2.CheckedChanged
        If RButtonBW2.Checked = True Then
            Me.RButtonBW2.ForeColor = Color.Blue
            Me.RButtonBW2.Text = "125Khz"
            Me.SerialPort1.Write("ATS2=2" + vbCrLf)
            My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + "   String sent= ATS2=2" + Environment.NewLine, True)
        Else
            Me.RButtonBW2.Text = "125 Khz"
            Me.RButtonBW2.ForeColor = Control.DefaultForeColor
        End If
    End Sub

    ''' <summary>
    ''' Reads the shared msg string: a line containing RxTO counts as an error, and one containing
    ''' PONG or PING counts as a ping. One line can match both tests.
    ''' </summary>
    Private Sub PingPong()
        If msg.Contains("RxTO") Then
            err_counter += 1
            Me.TotPingErrorsText.Text = err_counter
        End If
        If msg.Contains("PONG") Or msg.Contains("PING") Then
            line_counter += 1
            Me.TotPingsText.Text = line_counter
        End If
        ' The percentage uses the running totals. For example, 3 errors over 40 pings gives
        ' 3*100/40 = 7.5, rounded to two decimals.
        errorTestModePercent = Math.Round(err_counter * 100 / line_counter, 2)
        Me.PercentErrorsText.Text = errorTestModePercent
    End Sub




    Private Sub RXNormal()
        ' Packet_Counter is the on-screen count that ClearButton resets. Packet_CounterTotal is
        ' never reset here, and it numbers the entries in the log file.
        Packet_Counter += 1
        Packet_CounterTotal += 1
        Me.AdcPacketTextBox.Text = Packet_Counter.ToString

        Me.TextBoxOUT.AppendText(DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + " _  ")
        ' The log entry holds the timestamp and packet number but not the hex bytes, and it has no
        ' newline.
        My.Computer.FileSystem.WriteAllText(".\LoRa.txt", DateAndTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") + " _  Packet Number: " + Packet_CounterTotal.ToString + "  _ ", True)
        If isRSSIEnabled = True Then
            ' RSSI is only decoded when the high byte msg8 is FF; otherwise RSSITextBox keeps its
            ' last value. Example with msg9 = B0: "FFB0" is 65456, its 32-bit Not is -65457,
            ' adding 1 gives -65456, and Hex of that is FFFF0050. Substring(4) leaves 0050, so the
            ' box shows "- 80 dBm". In effect the shown value is 65536 minus the 16-bit reading.
            If msg8.ToString("X2") = "FF" Then
                'calcolo con il complemento a 2 perchè i dati sono in formato signed integer
                notDecInt = Not Convert.ToInt32(msg8.ToString("X2") + msg9.ToString("X2"), 16)

                'il 2-complemento è effettuato sommando 1 al complemento a 1
                notHex = Hex(notDecInt + 1)

                'considero solo le due cifre più significative ed elimino quelle precedenti (le prime 4) che son FFFF
                rssiDec = Convert.ToInt32(notHex.Substring(4), 16)
                Me.RSSITextBox.Text = "- " + rssiDec.ToString + " dBm"

            ElseIf msg8.ToString("X2") = "00" Then
                'solo in questo caso si torna a piena scala in quanto 2 al complemento della somma con 00Hex ha 2 cifre ( i riporti vengono troncati)
            End If
            ' With RSSI on, the dump covers msg0 to msg9; otherwise it covers msg0 to msg7. msg5
            ' and msg6 are joined without a space, so they read as one four-digit group.
            RXmsg = msg0.ToString("X2") + " " + msg1.ToString("X2") + " " + msg2.ToString("X2") + " " + msg3.ToString("X2") + " " + msg4.ToString("X2") + " " + msg5.ToString("X2") + msg6.ToString("X2") + " " + msg7.ToString("X2") + " " + msg8.ToString("X2") + " " + msg9.ToString("X2") + " "
        Else
            RXmsg = msg0.ToString("X2") + " " + msg1.ToString("X2") + " " + msg2.ToString("X2") + " " + msg3.ToString("X2") + " " + msg4.ToString("X2") + " " + msg5.ToString("X2") + msg6.ToString("X2") + " " + msg7.ToString("X2") + " "
        End If
        ' With the network flag off, this 16-byte dump of msg0 to msg15 replaces whichever line
        ' was built above, regardless of the RSSI setting.
        If isNetEnabled = False Then
            RXmsg = msg0.ToString("X2") + " " + msg1.ToString("X2") + " " + msg2.ToString("X2") + " " + msg3.ToString("X2") + " " + msg4.ToString("X2") + " " + msg5.ToString("X2") + msg6.ToString("X2") + " " + msg7.ToString("X2") + " " + msg8.ToString("X2") + " " + msg9.ToString("X2") + " " + msg10.ToString("X2") + " " + msg11.ToString("X2") + " " + msg12.ToString("X2") + " " + msg13.ToString("X2") + " " + msg14.ToString("X2") + " " + msg15.ToString("X2") + " "
        End If
        Me.TextBoxOUT.AppendText(RXmsg)

        Me.TextBoxOUT.AppendText(Environment.NewLine)
    End Sub

    ''' <summary>
    ''' Only switches the local decoding flag and the button label; the device itself is told
    ''' through RSSIOnbtn or RSSIOffbtn.
    ''' </summary>
    Private Sub RSSIEnButton_Click(sender As System.Object, e As System.EventArgs) Handles RSSIEnButton.Click
        If isRSSIEnabled = True Then
            isRSSIEnabled = False
            Me.RSSIEnButton.Text = "RSSI:OFF"
        Else
            isRSSIEnabled = True
            Me.RSSIEnButton.Text = "RSSI:ON"
        End If
    End Sub

    ''' <summary>
    ''' These handlers fire on both check and uncheck, so isNetEnabled ends at the value set by
    ''' whichever event of the pair is raised last.
    ''' </summary>
    Private Sub NetNoRadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NetNoRadioButton1.CheckedChanged
        isNetEnabled = False
    End Sub

    Private Sub NetNoRadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NetNoRadioButton2.CheckedChanged
        isNetEnabled = False
    End Sub

    Private Sub NetYesRadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NetYesRadioButton1.CheckedChanged
        isNetEnabled = True
    End Sub

    Private Sub NetYesRadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles NetYesRadioButton2.CheckedChanged
        isNetEnabled = True
    End Sub

    Private Sub ClearButton_Click(sender As System.Object, e As System.EventArgs) Handles ClearButton.Click
        ' Only the on-screen count is cleared; Packet_CounterTotal keeps numbering log entries.
        Me.AdcPacketTextBox.Text = "0"
        Me.Packet_Counter = 0
    End Sub

    Private Sub DefaultButton_Click(sender As System.Object, e As System.EventArgs) Handles DefaultButton.Click
        ' The preset buttons load a fixed command into CommandBox and reuse ButtonSendCommand's
        ' Click handler to send it. PerformClick only raises Click when that button is enabled and
        ' visible.
        Me.CommandBox.Text = "ATS91=1"
        Me.ButtonSendCommand.PerformClick()
    End Sub

    Private Sub RegisterListButton_Click(sender As System.Object, e As System.EventArgs) Handles RegisterListButton.Click

        Me.CommandBox.Text = "ATS90"
        Me.ButtonSendCommand.PerformClick()


    End Sub

    Private Sub RSSIOnbtn_Click(sender As System.Object, e As System.EventArgs) Handles RSSIOnbtn.Click
        Me.CommandBox.Text = "ATS7=1"
        Me.ButtonSendCommand.PerformClick()

    End Sub

    Private Sub RSSIOffbtn_Click(sender As System.Object, e As System.EventArgs) Handles RSSIOffbtn.Click
        Me.CommandBox.Text = "ATS7=0"
        Me.ButtonSendCommand.PerformClick()
    End Sub

    Private Sub NetONbtn_Click(sender As System.Object, e As System.EventArgs) Handles NetONbtn.Click
        Me.CommandBox.Text = "ATS10=1"
        Me.ButtonSendCommand.PerformClick()
    End Sub

    Private Sub NetOFFbtn_Click(sender As System.Object, e As System.EventArgs) Handles NetOFFbtn.Click
        Me.CommandBox.Text = "ATS10=0"
        Me.ButtonSendCommand.PerformClick()
    End Sub

    Private Sub PPMasterbtn_Click(sender As System.Object, e As System.EventArgs) Handles PPMasterbtn.Click
        Me.CommandBox.Text = "ATS92=1"
        Me.ButtonSendCommand.PerformClick()
    End Sub

    Private Sub PPSlavebtn_Click(sender As System.Object, e As System.EventArgs) Handles PPSlavebtn.Click
        Me.CommandBox.Text = "ATS92=2"
        Me.ButtonSendCommand.PerformClick()
    End Sub

    Private Sub PPNonebtn_Click(sender As System.Object, e As System.EventArgs) Handles PPNonebtn.Click
        Me.CommandBox.Text = "ATS92=0"
        Me.ButtonSendCommand.PerformClick()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form cleanup still runs if disposing the designer
        ' components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
