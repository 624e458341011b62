''' <summary>
''' One test's setting: the LoraModule stand-in on a fresh pseudo-terminal pair whose program end is
''' linked as /dev/ttyUSB&lt;n&gt;, an empty LoRa.txt, and Form1 built and shown as the program shows it.
''' </summary>
Friend NotInheritable Class Rig
    Implements IDisposable

    Public ReadOnly Port As String
    ReadOnly FarEnd As String = Path.Combine(Path.GetTempPath(), "lora-module-" & Guid.NewGuid().ToString("N"))
    ReadOnly Relay As Process
    ReadOnly Radio As Process
    ReadOnly Output As New Text.StringBuilder
    Public ReadOnly Form As Form1

    Public Sub New(Optional moduleOptions As String = "")
        Dim n = 0
        While Taken("/dev/ttyUSB" & n)
            n += 1
        End While
        Port = "/dev/ttyUSB" & n
        Relay = Process.Start(New ProcessStartInfo("socat", $"pty,raw,echo=0,link={Port} pty,raw,echo=0,link={FarEnd}") With {.UseShellExecute = False})
        Wait(Function() Taken(Port) AndAlso Taken(FarEnd))
        Dim stand_in = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LoraModule.exe")
        Radio = Process.Start(New ProcessStartInfo("mono", $"{stand_in} {FarEnd} {moduleOptions}") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler Radio.OutputDataReceived, Sub(sender, e)
                                                  SyncLock Output
                                                      Output.AppendLine(e.Data)
                                                  End SyncLock
                                              End Sub
        Radio.BeginOutputReadLine()
        Wait(Function() Printed.Contains("stand-in on"))
        File.Delete("LoRa.txt")
        Form = New Form1()
        Form.Show()
        Application.DoEvents()
    End Sub

    ReadOnly Property Printed As String
        Get
            SyncLock Output
                Return Output.ToString()
            End SyncLock
        End Get
    End Property

    ''' <summary>The text of every chunk the module printed as received, joined, control characters as dots.</summary>
    Public ReadOnly Property Received As String
        Get
            Return String.Concat(Regex.Matches(Printed, "^<< (.*)   \[[0-9A-F ]*\]$", RegexOptions.Multiline).Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
        End Get
    End Property

    ''' <summary>The bytes the module received, in hex, joined.</summary>
    Public ReadOnly Property ReceivedHex As String
        Get
            Return String.Join(" ", Regex.Matches(Printed, "\[([0-9A-F ]*)\]$", RegexOptions.Multiline).Cast(Of Match)().Select(Function(m) m.Groups(1).Value))
        End Get
    End Property

    Public ReadOnly Property Log As String
        Get
            Return If(File.Exists("LoRa.txt"), File.ReadAllText("LoRa.txt"), "")
        End Get
    End Property

    ''' <summary>Chooses the port and the baud rate as a user does and clicks Open COM.</summary>
    Public Sub Open(baud As String)
        Form.UpdateCOMPortList()
        Form.COMPortSelect.SelectedItem = Port
        Form.BaudRateSelect.SelectedItem = baud
        Form.ButtonOpenCOM.PerformClick()
    End Sub

    ''' <summary>Opens at 9600 and enters command mode, up to the module's COMMAND-MODE reply.</summary>
    Public Sub EnterCommandMode()
        Open("9600")
        Form.CommandModebtn.PerformClick()
        Assert.True(ReceiveUntil(Function() Form.TextBoxOUT.Text.Contains("COMMAND-MODE")))
    End Sub

    ''' <summary>Sets the module's registers through the preset buttons in command mode at 9600, and a
    ''' typed command for a text, then leaves command mode and closes the port, as a user does before
    ''' working at 115200.</summary>
    Public Sub Configure(ParamArray presets As Object())
        EnterCommandMode()
        For Each preset In presets
            If TypeOf preset Is Button Then CType(preset, Button).PerformClick() Else Form.CommandBox.Text = preset : Form.ButtonSendCommand.PerformClick()
            Assert.True(WaitReceived(Form.CommandBox.Text))
        Next
        Form.CommandModebtn.PerformClick()
        Assert.True(ReceiveUntil(Function() Form.TextBoxOUT.Text.Contains("EXIT")))
        Answer(DialogResult.Yes, AddressOf Form.ButtonCloseCOM.PerformClick)
    End Sub

    ''' <summary>
    ''' Lets the program's receive path take what the module sends: SerialPort1_DataReceived as the
    ''' port's event calls it, then the BeginInvoke it queued, until done holds (10 s at most).
    ''' </summary>
    Public Function ReceiveUntil(done As Func(Of Boolean)) As Boolean
        Return ReceiveUntil(Form, done)
    End Function

    Public Shared Function ReceiveUntil(form As Form1, done As Func(Of Boolean)) As Boolean
        Return Wait(Function()
                        If form.SerialPort1.IsOpen AndAlso form.SerialPort1.BytesToRead > 0 Then form.SerialPort1_DataReceived(form.SerialPort1, Nothing)
                        Application.DoEvents()
                        Return done()
                    End Function)
    End Function

    ''' <summary>Raises the port's DataReceived once, as the port does when bytes arrive: every handler attached to it runs.</summary>
    Public Sub RaiseDataReceived()
        Dim chars = Activator.CreateInstance(GetType(IO.Ports.SerialDataReceivedEventArgs), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {IO.Ports.SerialData.Chars}, Nothing)
        GetType(IO.Ports.SerialPort).GetMethod("OnDataReceived", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {chars.GetType()}, Nothing).Invoke(Form.SerialPort1, {chars})
    End Sub

    ''' <summary>Raises a control's Click as a mouse click does, also where PerformClick would not (a combo box, a hidden button).</summary>
    Public Shared Sub RaiseClick(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Function WaitReceived(text As String) As Boolean
        Return Wait(Function() Received.Contains(text))
    End Function

    ''' <summary>Runs action and answers each message box it opens; returns their texts joined by " | ", or Nothing when none opened.</summary>
    Public Shared Function Answer(result As DialogResult, action As Action) As String
        Dim text As String = Nothing
        Using answering As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler answering.Tick, Sub()
                                           For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                               If box.DialogResult = result Then Continue For
                                               text = If(text Is Nothing, "", text & " | ") & CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
                                               box.DialogResult = result
                                           Next
                                       End Sub
            answering.Start()
            action()
        End Using
        Return text
    End Function

    Shared Function Wait(done As Func(Of Boolean)) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(10)
        While Not done()
            If DateTime.Now > deadline Then Return False
            Thread.Sleep(10)
        End While
        Return True
    End Function

    Shared Function Taken(name As String) As Boolean
        Return Directory.GetFileSystemEntries(Path.GetDirectoryName(name), Path.GetFileName(name)).Length > 0
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form.SerialPort1.IsOpen Then Form.SerialPort1.Close()
        Form.Dispose()
        For Each child In {Radio, Relay}
            If Not child.HasExited Then child.Kill()
            child.WaitForExit()
        Next
        File.Delete(Port)
        File.Delete(FarEnd)
    End Sub

End Class
