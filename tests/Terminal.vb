''' <summary>
''' Starts the main window as a user does (accepting the license when it is asked for), opens the
''' stand-in device at /dev/ttyUSB0, and talks to its far end.
''' </summary>
Public Module Terminal
    Private far_end As SerialPort

    ''' <summary>A new main window each time: what an earlier test left open is closed first.</summary>
    Public Function Start() As RS232_Terminal.RS232_Terminal
        [Stop]()
        UI.Answer(UI.Click("License", "Button_Accept"))
        Dim main As RS232_Terminal.RS232_Terminal = MyProject.Forms.RS232_Terminal
        main.Show()
        UI.Forget()
        Return main
    End Function

    Public Function Start_Open() As RS232_Terminal.RS232_Terminal
        Dim main = Start()
        main.RS232_PortName.Text = "/dev/ttyUSB0"
        main.ToolStripMenuItem_OpenPort.PerformClick()
        Assert.True(main.SerialPort1.IsOpen)
        Far().DiscardInBuffer()
        Return main
    End Function

    Public Sub [Stop]()
        MyProject.Forms.RS232_Terminal = Nothing
    End Sub

    Public Function Far() As SerialPort
        If far_end Is Nothing Then
            far_end = New SerialPort(Environment.GetEnvironmentVariable("RS232_FAR"), 115200) With {.ReadTimeout = 2000, .Encoding = Text.Encoding.GetEncoding(28591)}
            far_end.Open()
        End If
        Return far_end
    End Function

    ''' <summary>Writes the bytes at the far end and lets the program receive them.</summary>
    Public Sub Send_From_Far(ParamArray bytes As Byte())
        Far().Write(bytes, 0, bytes.Length)
        UI.Wait(250)
    End Sub

    ''' <summary>What the far end has received so far.</summary>
    Public Function Received_At_Far() As String
        UI.Wait(200)
        Return If(Far().BytesToRead = 0, "", Far().ReadExisting())
    End Function

    Public Sub Set_Lines(ByVal lines As String)
        File.WriteAllText(Environment.GetEnvironmentVariable("RS232_LINES"), lines)
        UI.Wait(250)
    End Sub
End Module
