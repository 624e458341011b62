''' <summary>RX Normal / TX ADC mode, against the module stand-in sending ADC frames.</summary>
Public Class RxNormalTests

    ''' <summary>The bytes of the last frame shown in the monitor.</summary>
    Private Shared Function LastFrame(rig As Rig) As Byte()
        ' Takes the hex run after "_  " at the very end of the monitor text and removes its
        ' spaces. With no match the string is empty, and so is the array.
        Dim hex = Regex.Match(rig.Form.TextBoxOUT.Text, "_  ([0-9A-F ]+)\s*$").Groups(1).Value.Replace(" ", "")
        ' Each pair of hex digits becomes one byte. For example, "FFC4" gives &HFF and &HC4.
        Return Enumerable.Range(0, hex.Length \ 2).Select(Function(i) Convert.ToByte(hex.Substring(2 * i, 2), 16)).ToArray()
    End Function

    ''' <summary>
    ''' Opens at 115200, chooses the network option on the RX tab, optionally switches RSSI on, and
    ''' starts the mode. The enabled group box and the log entry confirm that it started.
    ''' </summary>
    Private Shared Sub StartRxNormal(rig As Rig, network As RadioButton, rssi As Boolean)
        rig.Open("115200")
        rig.Form.TabControl.SelectTab(rig.Form.TabPage3)
        network.Checked = True
        If rssi Then rig.Form.RSSIEnButton.PerformClick()
        rig.Form.CheckBoxRxNormal.Checked = True
        Assert.True(rig.Form.GroupBox6.Enabled)
        Assert.Contains("OPEN, working in RX NORMAL MODE", rig.Log)
    End Sub

    ' Reset Valori (ButtonClearAdcCiclico) is hidden by the designer, so PerformClick would not raise its Click.
    <Fact>
    Public Sub RxNormal_CountsFramesShowsThemInHexAndDecodesRssi()
        Using rig As New Rig("--adc")
            StartRxNormal(rig, rig.Form.NetNoRadioButton2, True)
            Assert.Equal("RSSI:ON", rig.Form.RSSIEnButton.Text)
            Assert.True(rig.ReceiveUntil(Function() rig.Form.AdcPacketTextBox.Text = "2"))
            Dim frame = LastFrame(rig)
            ' With the network off and RSSI on, a frame is 16 bytes, with &HFF at index 8 and the
            ' RSSI at index 9. The RSSI is shown as 256 minus the byte, so &HC4 (196) shows "- 60
            ' dBm".
            Assert.Equal(16, frame.Length)
            Assert.Equal(&HFF, frame(8))
            Assert.Equal($"- {256 - frame(9)} dBm", rig.Form.RSSITextBox.Text)
            ' The trailing space stops "Packet Number: 2" from matching 20 or more.
            Assert.Contains("Packet Number: 2 ", rig.Log)

            ' Clear resets the shown count to 0, but the log numbering continues: the next frame
            ' shows 1 and is logged as packet 3.
            rig.Form.ClearButton.PerformClick()
            Assert.Equal("0", rig.Form.AdcPacketTextBox.Text)
            Assert.True(rig.ReceiveUntil(Function() rig.Form.AdcPacketTextBox.Text = "1"))
            Assert.Contains("Packet Number: 3 ", rig.Log)

            Assert.Equal("Cancellare i valori della modalità TxAdcCiclico?", Rig.Answer(DialogResult.Yes, Sub() Rig.RaiseClick(rig.Form.ButtonClearAdcCiclico)))
            ' Answering Yes empties both the count box and the RSSI box.
            Assert.Equal({"", ""}, {rig.Form.AdcPacketTextBox.Text, rig.Form.RSSITextBox.Text})

            rig.Form.RSSIEnButton.PerformClick()
            Assert.Equal("RSSI:OFF", rig.Form.RSSIEnButton.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetValori_No_KeepsTheCount()
        Using rig As New Rig("--adc")
            StartRxNormal(rig, rig.Form.NetNoRadioButton2, False)
            Assert.True(rig.ReceiveUntil(Function() rig.Form.AdcPacketTextBox.Text = "1"))
            Rig.Answer(DialogResult.No, Sub() Rig.RaiseClick(rig.Form.ButtonClearAdcCiclico))
            Assert.Equal("1", rig.Form.AdcPacketTextBox.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(True, 10)>
    <InlineData(False, 8)>
    Public Sub WithTheNetworkOn_FrameLengthFollowsRssi(rssi As Boolean, length As Integer)
        Using rig As New Rig("--adc")
            ' The module is set to network on, with RSSI on or off, before the RX mode starts at
            ' 115200.
            rig.Configure(rig.Form.NetONbtn, If(rssi, rig.Form.RSSIOnbtn, rig.Form.RSSIOffbtn))
            StartRxNormal(rig, rig.Form.NetYesRadioButton2, rssi)
            Assert.True(rig.ReceiveUntil(Function() rig.Form.AdcPacketTextBox.Text = "2"))
            Dim frame = LastFrame(rig)
            ' With the network on, a frame is 10 bytes with RSSI and 8 bytes without.
            Assert.Equal(length, frame.Length)
            ' The RSSI box shows the decoded last byte only when RSSI is on.
            Assert.Equal(rssi, rig.Form.RSSITextBox.Text = $"- {256 - frame.Last()} dBm")
        End Using
    End Sub

    <Fact>
    Public Sub RxNormal_WithNoPort_AsksForOne()
        Using rig As New Rig()
            rig.Form.TabControl.SelectTab(rig.Form.TabPage3)
            ' Checking the mode with no port shows the message and unchecks the box again, and the
            ' port stays closed.
            Assert.Equal("Insert a valid COM Port", Rig.Answer(DialogResult.OK, Sub() rig.Form.CheckBoxRxNormal.Checked = True))
            Assert.False(rig.Form.CheckBoxRxNormal.Checked)
            Assert.False(rig.Form.SerialPort1.IsOpen)
        End Using
    End Sub

End Class
