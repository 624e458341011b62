''' <summary>Sending String Mode, and the \xnnnn address translation it shares with the command box.</summary>
Public Class SendStringTests

    ''' <summary>
    ''' This is the start of every message shown for a bad address.
    ''' </summary>
    Const Syntax = "To insert a destination address the correct syntax is: \xnnnn"

    ''' <summary>
    ''' Returns the texts of any message boxes the send opened, or Nothing if none opened, so
    ''' Assert.Null means the text was accepted.
    ''' </summary>
    Private Shared Function Send(rig As Rig, text As String) As String
        rig.Form.TextString.Text = text
        Return Rig.Answer(DialogResult.OK, AddressOf rig.Form.ButtonSendStringCmd.PerformClick)
    End Function

    <Fact>
    Public Sub NetworkOff_SendsTheTextAsTyped()
        Using rig As New Rig()
            rig.Open("115200")
            rig.Form.NetNoRadioButton1.Checked = True
            Assert.Null(Send(rig, "Hello radio"))
            Assert.True(rig.WaitReceived("Hello radio.."))
            ' The whole received stream is the ASCII text followed by CR LF (0D 0A).
            Assert.Equal("48 65 6C 6C 6F 20 72 61 64 69 6F 0D 0A", rig.ReceivedHex)
            Assert.Contains("String sent= Hello radio", rig.Log)
            ' A command typed in the command box goes out once.
            rig.Form.CommandBox.Text = "ATS7=1"
            ' The click handler is called directly. The final Received check shows the command
            ' went out exactly once, between the two texts.
            rig.Form.ButtonSendCommand_Click(rig.Form.ButtonSendCommand, EventArgs.Empty)
            Send(rig, "end")
            Assert.True(rig.WaitReceived("end.."))
            Assert.Equal("Hello radio..ATS7=1..end..", rig.Received)
        End Using
    End Sub

    <Fact>
    Public Sub NetworkOn_SendsTheTwoAddressBytesThenTheText()
        Using rig As New Rig()
            rig.Open("115200")
            rig.Form.NetYesRadioButton1.Checked = True
            ' With the network on, \x0002 becomes the two bytes 00 02 ahead of the text, and the
            ' escape itself is not sent.
            Assert.Null(Send(rig, "\x0002Hi"))
            Assert.True(rig.WaitReceived("Hi.."))
            Assert.Equal("00 02 48 69 0D 0A", rig.ReceivedHex)
        End Using
    End Sub

    <Fact>
    Public Sub AddressTranslation_ReadsUpperAndLowerCaseHex()
        Using rig As New Rig()
            rig.Open("115200")
            rig.Form.NetYesRadioButton1.Checked = True
            ' Both the send box and the command box translate the escape, and lower-case hex is
            ' accepted: 5a3C gives 5A 3C.
            Assert.Null(Send(rig, "\x5a3Cok"))
            rig.Form.CommandBox.Text = "\x2b7Eok"
            rig.Form.ButtonSendCommand_Click(rig.Form.ButtonSendCommand, EventArgs.Empty)
            Assert.True(Rig.Wait(Function() rig.ReceivedHex.EndsWith("2B 7E 6F 6B 0D 0A")))
            ' Bytes above 7F go out unchanged: 80FF gives 80 FF.
            Assert.Null(Send(rig, "\x80FFok"))
            Assert.True(Rig.Wait(Function() rig.ReceivedHex.EndsWith("80 FF 6F 6B 0D 0A")))
            ' The full stream shows no extra bytes around the three sends.
            Assert.Equal("5A 3C 6F 6B 0D 0A 2B 7E 6F 6B 0D 0A 80 FF 6F 6B 0D 0A", rig.ReceivedHex)
        End Using
    End Sub

    <Fact>
    Public Sub NetworkOn_WrongPrefixOrAddress_ShowsTheSyntaxAndSendsNothing()
        Using rig As New Rig()
            rig.Open("115200")
            rig.Form.NetYesRadioButton1.Checked = True
            ' Without the \x prefix, the message also gives an example.
            Assert.Equal(Syntax & Environment.NewLine & "For example: 0x0002 is equal to \x0002", Send(rig, "Hello"))
            ' Non-hex digits also produce the syntax message.
            Assert.StartsWith(Syntax, Send(rig, "\xZZ02Hi"))
            ' An address with too few digits produces the range reminder.
            Assert.Contains("Remember that the address must be between", Send(rig, "\x12"))
            rig.Form.NetNoRadioButton1.Checked = True
            Send(rig, "end")
            Assert.True(rig.WaitReceived("end.."))
            ' Only "end" was received, so none of the rejected sends wrote anything.
            Assert.Equal("end..", rig.Received)
        End Using
    End Sub

End Class
