' Stand-in for the DataReceived event that Mono's SerialPort never raises. It loads the program,
' starts a thread that every 20 ms looks at the SerialPort fields of each open form and, for an open
' port with bytes waiting, raises DataReceived through SerialPort's own OnDataReceived, so every
' handler the program attached runs as it would on Windows; then it starts the program through the
' program's own entry point. Used by start.sh.
Module SerialEvents

    <STAThread>
    Sub Main(args As String())
        Dim program = Assembly.LoadFrom(If(args.Length > 0, args(0), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LoraDemo.exe")))
        Dim raise = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim chars = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {SerialData.Chars}, Nothing)
        Dim watcher As New Thread(Sub() Watch(raise, chars)) With {.IsBackground = True}
        watcher.Start()
        program.EntryPoint.Invoke(Nothing, Nothing)
    End Sub

    Sub Watch(raise As MethodInfo, chars As Object)
        Do
            Thread.Sleep(20)
            Try
                For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
                    For Each field In form.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                        Dim port = TryCast(field.GetValue(form), SerialPort)
                        If port IsNot Nothing AndAlso port.IsOpen AndAlso port.BytesToRead > 0 Then raise.Invoke(port, {chars})
                    Next
                Next
            Catch ex As Exception
                ' A port closed between the look and the event: the next round looks again.
            End Try
        Loop
    End Sub

End Module
