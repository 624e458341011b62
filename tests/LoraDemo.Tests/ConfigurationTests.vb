''' <summary>Command mode, typed commands, the register read-out, presets and radio parameters.</summary>
Public Class ConfigurationTests

    ''' <summary>
    ''' Command mode is toggled by the same button. Entering waits for the module's reply inside
    ''' EnterCommandMode. Leaving sends ATCC with its line end, shown as two dots. After that, the
    ''' button text, the command section and the debug label's ConfStatus flag all return to their
    ''' idle values.
    ''' </summary>
    <Fact>
    Public Sub CommandMode_EnterOnCommandModeReply_ExitOnExitReply()
        Using rig As New Rig()
            rig.EnterCommandMode()
            Assert.Equal("Exit Command Mode", rig.Form.CommandModebtn.Text)
            Assert.True(rig.Form.CommandSection.Enabled)
            Assert.EndsWith("ConfStatus=TRUE", rig.Form.DebugLabel.Text)

            ' The labels change only after ReceiveUntil has passed the module's reply to leaving
            ' through the receive path, so the checks below wait on it.
            rig.Form.CommandModebtn.PerformClick()
            Assert.True(rig.WaitReceived("ATCC.."))
            Assert.True(rig.ReceiveUntil(Function() rig.Form.DebugLabel.Text.EndsWith("ConfStatus=FALSE")))
            Assert.Equal("Enter Command Mode", rig.Form.CommandModebtn.Text)
            Assert.False(rig.Form.CommandSection.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorReply_AlsoSwitchesToConfigurationState()
        Using rig As New Rig()
            ' An earlier session ended with the module still in command mode, so "++++" gets ERROR.
            rig.EnterCommandMode()
            ' Closing only the first form's port, without sending ATCC, leaves the module in
            ' command mode and frees the device for a second Form1.
            rig.Form.SerialPort1.Close()
            Using again As New Form1()
                again.Show()
                again.COMPortSelect.Items.Add(rig.Port)
                again.COMPortSelect.SelectedItem = rig.Port
                again.BaudRateSelect.SelectedItem = "9600"
                again.ButtonOpenCOM.PerformClick()
                again.CommandModebtn.PerformClick()
                ' The shared ReceiveUntil overload is used because the reply arrives on the second
                ' form's port. The debug label must show ERROR and still set ConfStatus=TRUE.
                Assert.True(Rig.ReceiveUntil(again, Function() again.DebugLabel.Text.EndsWith("ERROR" & vbNewLine & "ConfStatus=TRUE")))
                ' Rig.Dispose closes only its own form's port, so the second form's port is closed
                ' here.
                again.SerialPort1.Close()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SendCommand_WritesTheTypedCommand_LccRaw()
        Using rig As New Rig()
            rig.EnterCommandMode()
            rig.Form.CommandBox.Text = "ATS7=0"
            rig.Form.ButtonSendCommand.PerformClick()
            ' A typed command goes out as typed, followed by a line end shown as two dots.
            Assert.True(rig.WaitReceived("ATS7=0.."))
            rig.Form.CommandBox.Text = "LCC>>1"
            rig.Form.ButtonSendCommand.PerformClick()
            Assert.True(rig.WaitReceived("LCC>>1"))
            ' An LCC command is expected without a line end. The last bytes the module received
            ' must be exactly the six ASCII bytes of LCC>>1, with no 0D 0A after them.
            Assert.EndsWith("4C 43 43 3E 3E 31", rig.ReceivedHex)
            Assert.Contains("String sent= LCC>>1", rig.Log)
        End Using
    End Sub

    <Fact>
    Public Sub RegisterList_FillsLocalStatus()
        Using rig As New Rig()
            rig.EnterCommandMode()
            rig.Form.RegisterListButton.PerformClick()
            Assert.True(rig.WaitReceived("ATS90.."))
            ' ATS90 asks for the register read-out. The test treats the role label as the last one
            ' filled, so the other labels are read below without waiting.
            Assert.True(rig.ReceiveUntil(Function() rig.Form.MasterSlaveLabel.Text = "None"))
            ' Each text is the label's formatting of one register. For example, SF 7 is shown as
            ' 128 chip/symbol, which is 2^7.
            Assert.Equal({"RSSI: ON", "NetID: 0000000A", "Addr: 0002", "Network Enabled: NO", "BW: 125kHz", "RF Power: +20dBm", "SF: 128 chip/symbol (7)", "TX Time: 1sec"},
                         {rig.Form.RSSILabel.Text, rig.Form.NetworkLabel.Text, rig.Form.AddressLabel.Text, rig.Form.NetENLabel.Text, rig.Form.BandwidthLabel.Text, rig.Form.RFPowerLabel.Text, rig.Form.SFLabel.Text, rig.Form.TXTimeLabel.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ConfigurationReplies_EachPatternLandsInItsLabel()
        ' The three arrays are indexed by the same values written to ATS2, ATS4 and ATS92, so
        ' setting 0 maps to index 0.
        Dim bandwidths = {"BW: 20.8kHz", "BW: 62.5kHz", "BW: 125kHz"}
        Dim powers = {"RF Power: +5dBm", "RF Power: +10dBm", "RF Power: +20dBm"}
        Dim roles = {"None", "Master", "Slave"}
        Using rig As New Rig()
            rig.EnterCommandMode()
            ' Each round uses a spreading factor from 6 to 12 and derives the other settings from
            ' i = factor - 6. For factor 7 (i = 1) it sends ATS2=1, ATS4=2, ATS7=1, ATS10=1,
            ' ATS92=1 and ATS30=1, and expects 62.5kHz, +20dBm, RSSI ON, network YES, Master and
            ' 1sec.
            For each_factor = 6 To 12
                ' These values are copied into locals declared inside the loop so the lambdas
                ' below capture this round's values.
                Dim factor = each_factor, i = each_factor - 6
                ' ATS90 is sent last so the read-out reflects every setting of the round.
                For Each setting In {$"ATS5={factor}", $"ATS2={i Mod 3}", $"ATS4={(i + 1) Mod 3}", $"ATS7={i Mod 2}", $"ATS10={i Mod 2}", $"ATS92={i Mod 3}", $"ATS30={If(i Mod 2 = 0, 10, 1)}", "ATS90"}
                    rig.Form.CommandBox.Text = setting
                    rig.Form.ButtonSendCommand.PerformClick()
                Next
                ' The SF label differs every round, so the previous round's read-out cannot
                ' satisfy this wait. For example, factor 12 gives 4096 chip/symbol (12).
                Assert.True(rig.ReceiveUntil(Function() rig.Form.SFLabel.Text = $"SF: {2 ^ factor} chip/symbol ({factor})"))
                ' TX Time alternates between 10 and 1 sec from round to round, so this wait also
                ' tells rounds apart before the remaining labels are read without waiting.
                Assert.True(rig.ReceiveUntil(Function() rig.Form.MasterSlaveLabel.Text = roles(i Mod 3) AndAlso rig.Form.TXTimeLabel.Text = $"TX Time: {If(i Mod 2 = 0, 10, 1)}sec"))
                Assert.Equal(bandwidths(i Mod 3), rig.Form.BandwidthLabel.Text)
                Assert.Equal(powers((i + 1) Mod 3), rig.Form.RFPowerLabel.Text)
                Assert.Equal(If(i Mod 2 = 1, "RSSI: ON", "RSSI: OFF"), rig.Form.RSSILabel.Text)
                Assert.Equal(If(i Mod 2 = 1, "Network Enabled: YES", "Network Enabled: NO"), rig.Form.NetENLabel.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PresetButtons_SendTheirCommands()
        Using rig As New Rig()
            rig.EnterCommandMode()
            Dim presets = {rig.Form.DefaultButton, rig.Form.RegisterListButton, rig.Form.RSSIOnbtn, rig.Form.RSSIOffbtn, rig.Form.NetONbtn, rig.Form.NetOFFbtn, rig.Form.PPMasterbtn, rig.Form.PPSlavebtn, rig.Form.PPNonebtn}
            For Each preset In presets
                preset.PerformClick()
            Next
            ' The commands must appear in click order. DefaultButton sends ATS91=1,
            ' RegisterListButton sends ATS90, the RSSI pair sends ATS7=1 and 0, the network pair
            ' sends ATS10=1 and 0, and the three roles send ATS92=1, 2 and 0.
            Dim sent = "ATS91=1..ATS90..ATS7=1..ATS7=0..ATS10=1..ATS10=0..ATS92=1..ATS92=2..ATS92=0.."
            ' If the wait fails, the assertion message is the module's received text.
            Assert.True(rig.WaitReceived(sent), rig.Received)
            ' EndsWith also proves that nothing was sent after the last preset.
            Assert.EndsWith(sent, rig.Received)
        End Using
    End Sub

    <Fact>
    Public Sub RadioParameters_EachChoiceSendsOneCommandAndTurnsBlue()
        Using rig As New Rig()
            rig.EnterCommandMode()
            ' The test relies on Keys and Values enumerating in the same order, so the expected
            ' stream matches the order of the clicks.
            Dim choices As New Dictionary(Of RadioButton, String) From {
                {rig.Form.buttonPot5dBm, "ATS4=0"}, {rig.Form.buttonPot10dBm, "ATS4=1"}, {rig.Form.buttonPot20dBm, "ATS4=2"},
                {rig.Form.RButtonSF6, "ATS5=6"}, {rig.Form.RButtonSF7, "ATS5=7"}, {rig.Form.RButtonSF8, "ATS5=8"}, {rig.Form.RButtonSF9, "ATS5=9"},
                {rig.Form.RButtonSF10, "ATS5=10"}, {rig.Form.RButtonSF11, "ATS5=11"}, {rig.Form.RButtonSF12, "ATS5=12"},
                {rig.Form.RButtonBW0, "ATS2=0"}, {rig.Form.RButtonBW1, "ATS2=1"}, {rig.Form.RButtonBW2, "ATS2=2"}}
            Dim previous As RadioButton = Nothing
            For Each button In choices.Keys
                ' Setting Checked runs the change handler as a click would, and the chosen button
                ' must turn blue.
                button.Checked = True
                Assert.Equal(Color.Blue, button.ForeColor)
                ' Radio buttons sharing a parent uncheck each other, so the previous button in the
                ' same group must return to the default colour. Across a group change the previous
                ' button stays checked and is not tested.
                If previous IsNot Nothing AndAlso previous.Parent Is button.Parent Then Assert.Equal(Control.DefaultForeColor, previous.ForeColor)
                previous = button
            Next
            Dim sent = String.Concat(choices.Values.Select(Function(command) command & ".."))
            Assert.True(rig.WaitReceived(sent), rig.Received)
            Assert.EndsWith(sent, rig.Received)
            ' The newline after each command stops it from matching as the prefix of a longer
            ' logged command.
            Assert.All(choices.Values, Sub(command) Assert.Contains("String sent= " & command & Environment.NewLine, rig.Log))
        End Using
    End Sub

End Class
