' Starts the program with the in-process part of the serial device stand-in (SerialEvents.vb):
' the watcher is started, then the program's own entry point runs as it does when started itself.
Module Launcher
    <STAThread>
    Sub Main(ByVal args As String())
        Serial_Events.Start()
        GetType(RS232_Terminal.RS232_Terminal).Assembly.EntryPoint.Invoke(Nothing, New Object() {args})
    End Sub
End Module
