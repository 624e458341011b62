''' <summary>Start, port list, baud rate, open, close, monitor, event log.</summary>
Public Class ConnectionTests

    ''' <summary>
    ''' Before any port opens, the test checks the title, the two instruction labels and that every
    ''' tab is disabled.
    ''' </summary>
    <Fact>
    Public Sub Start_OpensTheWindowWithAllFourTabsLocked()
        Using rig As New Rig()
            Assert.Equal("LoRa_SW v1.0", rig.Form.Text)
            Assert.All(rig.Form.TabControl.TabPages.Cast(Of TabPage)(), Sub(page) Assert.False(page.Enabled))
            Assert.StartsWith("INSTRUCTIONS:", rig.Form.Label14.Text)
            Assert.StartsWith("INSTRUCTIONS:", rig.Form.Label18.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingThePortBox_ListsTheModulePortOnce()
        Using rig As New Rig()
            ' Clicking twice refreshes the list twice. Assert.Single with a value requires the
            ' module's port to appear exactly once, so a refresh must not append a duplicate.
            Rig.RaiseClick(rig.Form.COMPortSelect)
            Rig.RaiseClick(rig.Form.COMPortSelect)
            Assert.Single(rig.Form.COMPortSelect.Items.Cast(Of String)(), rig.Port)
        End Using
    End Sub

    <Fact>
    Public Sub BaudRate9600_ClearsAndDisablesTheNetworkChoice_115200EnablesIt()
        Using rig As New Rig()
            ' Unlocked here so that Enabled shows the radio buttons' own state, not their tab's.
            rig.Form.TabControl.TabPages(0).Enabled = True
            ' 115200 enables the network choice, and checking Yes gives the later switch to 9600 a
            ' selection to clear.
            rig.Form.BaudRateSelect.SelectedItem = "115200"
            Assert.True(rig.Form.NetYesRadioButton1.Enabled)
            rig.Form.NetYesRadioButton1.Checked = True

            rig.Form.BaudRateSelect.SelectedItem = "9600"
            ' Or over the four flags is False only if the Yes button was unchecked and both
            ' buttons and their label were disabled.
            Assert.False(rig.Form.NetYesRadioButton1.Checked Or rig.Form.NetYesRadioButton1.Enabled Or rig.Form.NetNoRadioButton1.Enabled Or rig.Form.LabelNet.Enabled)
            Assert.Equal("BaudRate: 9600", rig.Form.ToolStripStatusLabel2.Text)
            ' The baud choice is logged to LoRa.txt as well as shown in the status strip.
            Assert.Contains("BaudRate selected= 9600", rig.Log)

            rig.Form.BaudRateSelect.SelectedItem = "115200"
            Assert.True(rig.Form.NetYesRadioButton1.Enabled And rig.Form.NetNoRadioButton1.Enabled And rig.Form.LabelNet.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OpenCom_WithNoPort_AsksForOne()
        Using rig As New Rig()
            rig.Form.BaudRateSelect.SelectedItem = "9600"
            ' No port was chosen, so Open COM shows a message instead of opening, and Answer
            ' returns the message text.
            Assert.Equal("Insert a valid COM Port", Rig.Answer(DialogResult.OK, AddressOf rig.Form.ButtonOpenCOM.PerformClick))
            Assert.False(rig.Form.SerialPort1.IsOpen)
            ' Tab 3 is the configuration tab, which 9600 would otherwise unlock.
            Assert.False(rig.Form.TabControl.TabPages(3).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OpenCom_At9600_UnlocksOnlyConfigurationMode()
        Using rig As New Rig()
            rig.Open("9600")
            Assert.True(rig.Form.SerialPort1.IsOpen)
            ' At 9600 only the last tab, configuration, is usable, and the mode labels agree.
            Assert.Equal({False, False, False, True}, rig.Form.TabControl.TabPages.Cast(Of TabPage)().Select(Function(page) page.Enabled))
            Assert.Equal("Configuration Mode: ON", rig.Form.ConfigurationModeLabel.Text)
            Assert.Equal("Radio Test Mode: OFF", rig.Form.RadioTestModeLabel.Text)
            Assert.Equal("Porta: " & rig.Port, rig.Form.ToolStripStatusLabel1.Text)
            Assert.Contains("PORT " & rig.Port & " OPEN", rig.Form.TextBoxOUT.Text)
            Assert.Contains("PORT " & rig.Port & " OPEN", rig.Log)
        End Using
    End Sub

    <Fact>
    Public Sub OpenCom_At115200_UnlocksTheOtherThree()
        Using rig As New Rig()
            rig.Open("115200")
            ' 115200 unlocks exactly the complement: the three working tabs, but not
            ' configuration.
            Assert.Equal({True, True, True, False}, rig.Form.TabControl.TabPages.Cast(Of TabPage)().Select(Function(page) page.Enabled))
            Assert.Equal("Configuration Mode: OFF", rig.Form.ConfigurationModeLabel.Text)
            Assert.Equal({"Sending String Mode: ON", "Radio Test Mode: ON", "RX Normal TX ADC Mode: ON"},
                         {rig.Form.SendingStringModeLabel.Text, rig.Form.RadioTestModeLabel.Text, rig.Form.RXNormalTXADCModeLabel.Text})
        End Using
    End Sub

    <Fact>
    Public Sub CloseCom_Yes_LeavesCommandModeClosesAndLocksTheTabs()
        Using rig As New Rig()
            rig.EnterCommandMode()
            ' A parameter is chosen before closing, to check that closing clears the choice.
            rig.Form.RButtonSF8.Checked = True
            ' Close asks for a confirmation that names the port, and answering Yes lets the rest
            ' of the close run.
            Dim question = Rig.Answer(DialogResult.Yes, AddressOf rig.Form.ButtonCloseCOM.PerformClick)
            Assert.Equal("Confirm to close the " & rig.Port & "?", question)
            ' Command mode is on, so closing sends ATCC before the port shuts.
            Assert.True(rig.WaitReceived("ATCC.."))
            Assert.False(rig.Form.SerialPort1.IsOpen)
            Assert.False(rig.Form.RButtonSF8.Checked)
            Assert.Equal("COM: ", rig.Form.ToolStripStatusLabel1.Text)
            Assert.Equal("Enter Command Mode", rig.Form.CommandModebtn.Text)
            Assert.Contains("PORT " & rig.Port & " CLOSED", rig.Form.TextBoxOUT.Text)
            Assert.Contains("PORT " & rig.Port & " CLOSED", rig.Log)
            ' Every tab is locked again, and only Open COM stays enabled.
            Assert.All(rig.Form.TabControl.TabPages.Cast(Of TabPage)(), Sub(page) Assert.False(page.Enabled))
            Assert.True(rig.Form.ButtonOpenCOM.Enabled And Not rig.Form.ButtonCloseCOM.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CloseCom_No_KeepsThePortOpen()
        Using rig As New Rig()
            rig.Open("9600")
            ' Answering No changes nothing: the port stays open, tab 3 stays unlocked and no
            ' CLOSED entry is logged.
            Rig.Answer(DialogResult.No, AddressOf rig.Form.ButtonCloseCOM.PerformClick)
            Assert.True(rig.Form.SerialPort1.IsOpen)
            Assert.True(rig.Form.TabControl.TabPages(3).Enabled)
            Assert.DoesNotContain("CLOSED", rig.Log)
        End Using
    End Sub

    <Fact>
    Public Sub Monitor_ShowsEachReceivedLineWithATimestamp_ClearMonitorEmptiesIt()
        Using rig As New Rig()
            rig.EnterCommandMode()
            ' Each monitor line is prefixed with a date and a time to the millisecond, then " _ "
            ' and the received text.
            Assert.Matches("(?m)^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3} _ COMMAND-MODE", rig.Form.TextBoxOUT.Text)
            rig.Form.ButtonClearMonitor.PerformClick()
            Assert.Equal("", rig.Form.TextBoxOUT.Text)
            Assert.Contains("ButtonClearMonitor clicked", rig.Log)
        End Using
    End Sub

    <Fact>
    Public Sub Monitor_AfterAReopen_EachEventReadsOneLineAndEachLineIsShownOnce()
        Using rig As New Rig()
            rig.Open("9600")
            ' The port is opened and closed once before command mode, so the receive path is
            ' exercised after a reopen.
            Rig.Answer(DialogResult.Yes, AddressOf rig.Form.ButtonCloseCOM.PerformClick)
            rig.EnterCommandMode()
            ' A read that waits past the burst fails the test instead of hanging it.
            rig.Form.SerialPort1.ReadTimeout = 1000
            ' The register read-out supplies a burst of several short lines.
            rig.Form.RegisterListButton.PerformClick()
            ' The module's nine register lines, 78 bytes, arrive in one burst.
            Assert.True(Rig.Wait(Function() rig.Form.SerialPort1.BytesToRead = 78))
            ' One event takes one line, "S 2= 2" and its LF.
            rig.RaiseDataReceived()
            ' After one event 78 - 7 = 71 bytes remain, so the handler read exactly one line and
            ' stopped.
            Assert.Equal(78 - 7, rig.Form.SerialPort1.BytesToRead)
            ' The next line is read before the form has shown the first.
            rig.RaiseDataReceived()
            ' DoEvents runs the monitor updates queued by both events. The pattern, anchored at
            ' the end, requires exactly the two lines after COMMAND-MODE, each once and in order.
            Application.DoEvents()
            Assert.Matches("_ COMMAND-MODE\r?\n.* _ S 2= 2\r?\n.* _ S 4= 2\r?\n$", rig.Form.TextBoxOUT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EventLog_AppendsEachEventInOrderToLoRaTxtInTheWorkingDirectory()
        Using rig As New Rig()
            ' Rig deleted LoRa.txt before building the form, so this line checks that the program
            ' appends rather than rewrites.
            File.WriteAllText("LoRa.txt", "earlier session" & Environment.NewLine)
            rig.Open("9600")
            rig.Form.ButtonClearMonitor.PerformClick()
            Rig.Answer(DialogResult.Yes, AddressOf rig.Form.ButtonCloseCOM.PerformClick)
            ' The anchored pattern fixes the order and allows nothing else: after the earlier text
            ' come the baud choice, open, monitor clear and close, each on its own line.
            Assert.Matches("^earlier session\r?\n.*BaudRate selected= 9600\r?\n.*PORT \S+ OPEN\r?\n.*ButtonClearMonitor clicked.*\r?\n.*PORT \S+ CLOSED\r?\n$", rig.Log)
        End Using
    End Sub

End Class
