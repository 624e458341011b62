''' <summary>The ping/pong radio test.</summary>
Public Class RadioTestModeTests

    ''' <summary>
    ''' Sets the module to ping-pong master in command mode at 9600 (Configure closes the port
    ''' afterwards), then reopens at 115200, selects the test tab and starts the test. The asserts
    ''' confirm the port is open at that rate and the test group is enabled.
    ''' </summary>
    Private Shared Sub StartAsPingPongMaster(rig As Rig)
        rig.Configure(rig.Form.PPMasterbtn)
        rig.Open("115200")
        rig.Form.TabControl.SelectTab(rig.Form.TabPage2)
        rig.Form.CheckBoxTest.Checked = True
        Assert.True(rig.Form.SerialPort1.IsOpen)
        Assert.Equal(115200, rig.Form.SerialPort1.BaudRate)
        Assert.True(rig.Form.GroupBox4.Enabled)
        Assert.Contains("OPEN, working in RADIO TEST-MODE", rig.Log)
    End Sub

    <Fact>
    Public Sub PingPong_CountsPingsAndErrors_ResetValoriYesClearsThem()
        Using rig As New Rig()
            StartAsPingPongMaster(rig)
            ' The test runs until the first error is counted, and every PING or PONG line in the
            ' monitor must have been counted as a ping.
            Assert.True(rig.ReceiveUntil(Function() rig.Form.TotPingErrorsText.Text = "1"))
            Dim pings = Integer.Parse(rig.Form.TotPingsText.Text)
            Assert.Equal(Regex.Matches(rig.Form.TextBoxOUT.Text, "PING|PONG").Count, pings)
            ' With one error the percentage is 100 / pings rounded to two places. For example, 3
            ' pings give 33.33.
            Assert.Equal(Math.Round(100 / pings, 2).ToString(), rig.Form.PercentErrorsText.Text)

            ' Answering Yes empties all three counters, and counting then resumes from 1.
            Assert.Equal("Cancellare i valori della modalità test?", Rig.Answer(DialogResult.Yes, AddressOf rig.Form.ButtonClearTestMode.PerformClick))
            Assert.Equal({"", "", ""}, {rig.Form.TotPingsText.Text, rig.Form.TotPingErrorsText.Text, rig.Form.PercentErrorsText.Text})
            Assert.True(rig.ReceiveUntil(Function() rig.Form.TotPingsText.Text <> ""))
            Assert.Equal("1", rig.Form.TotPingsText.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithTheNetworkOn_CountsPingAndPongFromAnAddressWhoseLowByteIsXon()
        Using rig As New Rig()
            ' With the network on, each radio line starts with SOH, EOT and the address' low byte, here 11 (XON).
            rig.Configure("ATS12=0011", rig.Form.NetONbtn, rig.Form.PPMasterbtn)
            rig.Open("115200")
            ' The send tab's network choice must be Yes, so address bytes are expected at the
            ' start of each line.
            rig.Form.NetYesRadioButton1.Checked = True
            rig.Form.TabControl.SelectTab(rig.Form.TabPage2)
            rig.Form.CheckBoxTest.Checked = True
            ' "PONG *RxTO" comes right after its PING line.
            Assert.True(rig.ReceiveUntil(Function() rig.Form.TotPingErrorsText.Text = "1"))
            ' Anchored at the end, the last two monitor lines must be a numbered PING and then the
            ' timeout PONG. Neither line may be dropped because of the XON address byte.
            Assert.Matches("_ PING \d+\r?\n.* _ PONG \*RxTO\r?\n$", rig.Form.TextBoxOUT.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetValori_No_KeepsTheCounts()
        Using rig As New Rig()
            StartAsPingPongMaster(rig)
            Assert.True(rig.ReceiveUntil(Function() rig.Form.TotPingsText.Text <> ""))
            Dim pings = rig.Form.TotPingsText.Text
            ' Answering No leaves the count as it was.
            Rig.Answer(DialogResult.No, AddressOf rig.Form.ButtonClearTestMode.PerformClick)
            Assert.Equal(pings, rig.Form.TotPingsText.Text)
        End Using
    End Sub

End Class
