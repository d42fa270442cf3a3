' Stand-in for the serial driver's events (in-process part of the serial device stand-in).
' Mono's SerialPort never raises DataReceived or PinChanged. This watcher finds the SerialPort
' components of the open windows and, from a background thread as the Windows driver does, raises
' DataReceived when new bytes wait and PinChanged when an input line in the control file named by
' RS232_LINES changes (Ring for RI).

Public Module Serial_Events
    Private Const ANY_INSTANCE As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
    Private watcher As Thread
    Private ReadOnly waiting_bytes As New Dictionary(Of SerialPort, Integer)
    Private last_lines As String = ""

    Public Sub Start()
        If watcher IsNot Nothing Then Return
        watcher = New Thread(AddressOf Watch) With {.IsBackground = True, .Name = "serial events"}
        watcher.Start()
    End Sub

    Private Sub Watch()
        Do
            Thread.Sleep(20)
            Try
                Dim lines As String = Read_Lines()
                If lines = "" Then lines = last_lines ' the file is being rewritten
                For Each port In Open_Ports()
                    Dim count As Integer = port.BytesToRead
                    Dim seen As Integer = 0
                    waiting_bytes.TryGetValue(port, seen)
                    If count > seen Then
                        Raise(port, GetType(SerialDataReceivedEventArgs), SerialData.Chars)
                        count = port.BytesToRead
                    End If
                    waiting_bytes(port) = count
                    For Each change In Changed_Lines(last_lines, lines)
                        Raise(port, GetType(SerialPinChangedEventArgs), change)
                    Next
                Next
                last_lines = lines
            Catch ex As Exception
                ' A port closed or a window disposed while it was looked at: try again next time.
            End Try
        Loop
    End Sub

    Private Function Read_Lines() As String
        Dim path As String = Environment.GetEnvironmentVariable("RS232_LINES")
        If path Is Nothing OrElse Not File.Exists(path) Then Return ""
        Using reader As New StreamReader(New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    Private Function Line_Is_High(ByVal lines As String, ByVal name As String) As Boolean
        Return lines.Contains(name & "=1")
    End Function

    Private Function Changed_Lines(ByVal before As String, ByVal now As String) As List(Of SerialPinChange)
        Dim changes As New List(Of SerialPinChange)
        For Each pair In {New KeyValuePair(Of String, SerialPinChange)("CTS", SerialPinChange.CtsChanged),
                          New KeyValuePair(Of String, SerialPinChange)("DSR", SerialPinChange.DsrChanged),
                          New KeyValuePair(Of String, SerialPinChange)("CD", SerialPinChange.CDChanged),
                          New KeyValuePair(Of String, SerialPinChange)("RI", SerialPinChange.Ring)}
            If Line_Is_High(before, pair.Key) <> Line_Is_High(now, pair.Key) Then changes.Add(pair.Value)
        Next
        Return changes
    End Function

    Private Function Open_Ports() As List(Of SerialPort)
        Dim ports As New List(Of SerialPort)
        Dim forms As New List(Of Form)
        For Each f As Form In Application.OpenForms
            forms.Add(f)
        Next
        For Each f In forms
            For Each field In f.GetType().GetFields(ANY_INSTANCE)
                Dim port = TryCast(field.GetValue(f), SerialPort)
                If port IsNot Nothing AndAlso port.IsOpen Then ports.Add(port)
            Next
        Next
        Return ports
    End Function

    Private Sub Raise(ByVal port As SerialPort, ByVal args_type As Type, ByVal event_type As Object)
        Dim args As Object = Activator.CreateInstance(args_type, ANY_INSTANCE, Nothing, {event_type}, Nothing)
        GetType(SerialPort).GetMethod("OnDataReceived", ANY_INSTANCE, Nothing, {args_type}, Nothing).Invoke(port, {args})
    End Sub
End Module
