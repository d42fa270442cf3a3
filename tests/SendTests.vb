''' <summary>
''' Tests sending from the main window. Each UI test starts the window with Terminal.Start_Open,
''' which opens /dev/ttyUSB0 and empties the far end. It then sets the write-format and terminator
''' controls, sends by button, Enter, typed key or file import, and reads what arrived with
''' Terminal.Received_At_Far. Most tests first turn terminal mode off with set_Terminal_Mode(False),
''' because in terminal mode keys come from the view and imported files are sent rather than loaded.
''' Each UI test ends with Terminal.Stop, and the last test calls Convert_Hex_to_Int with no window.
''' </summary>
Public Class SendTests

    ''' <summary>
    ''' Calls the non-public OnKeyPress declared on Control by reflection, so the control's KeyPress
    ''' handlers run as if the key were typed; looking it up on Control finds it for any kind of
    ''' box.
    ''' </summary>
    Private Shared Sub Type_Into(ByVal box As Control, ByVal key As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {New KeyPressEventArgs(key)})
    End Sub

    <Fact>
    Public Sub The_message_is_sent_in_the_write_format_with_terminators_and_counted()
        UI.Run(Sub()
                   Dim main = Terminal.Start_Open()
                   RS232_Terminal.set_Terminal_Mode(False)
                   main.CheckBox_Carriage_Return.Checked = False
                   main.RadioButton_ASCII_Write_Format.Checked = True
                   main.CheckBox_Append_Carriage_Return.Checked = True
                   main.CheckBox_Append_New_Line_Feed.Checked = True
                   main.Text_TX_Message.Text = "Hi"
                   main.RS232_Send_Button.PerformClick()
                   ' With both append boxes checked, "Hi" arrives followed by CR and then LF.
                   Assert.Equal("Hi" & vbCr & vbLf, Terminal.Received_At_Far())
                   main.CheckBox_Append_Carriage_Return.Checked = False
                   main.CheckBox_Append_New_Line_Feed.Checked = False

                   main.RadioButton_Hex_Write_Format.Checked = True
                   Assert.Equal("HEX", RS232_Terminal.write_data_format)
                   ' Read as two hex bytes: 0x41 is 65, 'A', and 0x0A is 10, a line feed, so the
                   ' far end gets "A" & vbLf.
                   main.Text_TX_Message.Text = "41 0A"
                   main.RS232_Send_Button.PerformClick()
                   Assert.Equal("A" & vbLf, Terminal.Received_At_Far())

                   ' Enter sends with "send on carriage return"; integers above 255 are refused.
                   main.RadioButton_Int_Write_Format.Checked = True
                   main.CheckBox_Carriage_Return.Checked = True
                   main.Text_TX_Message.Text = "65 300"
                   ' ChrW(13) is the CR of the Enter key; with send on carriage return checked it
                   ' sends the message.
                   Type_Into(main.Text_TX_Message, ChrW(13))
                   ' Of "65 300", 65 goes out as 'A', while 300 is past 255 and does not reach the
                   ' far end.
                   Assert.Equal("A", Terminal.Received_At_Far())
                   UI.Wait(200)
                   Assert.Contains("smaller than 256", UI.Messages(UI.Messages.Count - 1))
                   ' Hi with CR and LF is four bytes and A with LF is two, which make the 6
                   ' asserted.
                   Assert.Equal(6UL, RS232_Terminal.TX_Data_Counter)
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub The_echo_shows_the_sent_message_and_clear_as_sent_empties_the_box()
        UI.Run(Sub()
                   Dim main = Terminal.Start_Open()
                   RS232_Terminal.set_Terminal_Mode(False)
                   main.CheckBox_Carriage_Return.Checked = False
                   main.CheckBox_Echo_Sent_Data.Checked = True
                   main.RadioButton_Hex_Write_Format.Checked = True
                   main.CheckBox_Clear_TX_BufferAsSent.Checked = True
                   ' The view is emptied before each send so that each assertion sees a single
                   ' echo.
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   main.Text_TX_Message.Text = "410A"
                   main.RS232_Send_Button.PerformClick()
                   Assert.Equal(vbLf & " 0x41 0x0A" & vbLf, main.fast_RX_Text.Text.Replace(vbCr, ""))
                   Assert.Equal("", main.Text_TX_Message.Text)
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   main.Text_TX_Message.Text = "41 42 0A"
                   main.RS232_Send_Button.PerformClick()
                   Assert.Equal(vbLf & " 0x41 0x42 0x0A" & vbLf, main.fast_RX_Text.Text.Replace(vbCr, ""))
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   ' With an odd digit count, the lone trailing 0 is echoed as 0x0, while the far
                   ' end gets only 'A', as the final assertion shows.
                   main.Text_TX_Message.Text = "410"
                   main.RS232_Send_Button.PerformClick()
                   Assert.Equal(vbLf & " 0x41 0x0" & vbLf, main.fast_RX_Text.Text.Replace(vbCr, ""))

                   main.RadioButton_ASCII_Write_Format.Checked = True
                   main.CheckBox_TX_RX_Prefix.Checked = True
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   main.Text_TX_Message.Text = "Hi"
                   main.RS232_Send_Button.PerformClick()
                   ' In ASCII format with the prefix on, the echo is two line feeds and "TX : Hi",
                   ' with no closing line feed.
                   Assert.Equal(vbLf & vbLf & "TX : Hi", main.fast_RX_Text.Text.Replace(vbCr, ""))
                   ' The far end is read only once here, so it holds every send of this test
                   ' together: A LF, A B LF, A, then Hi.
                   Assert.Equal("A" & vbLf & "AB" & vbLf & "AHi", Terminal.Received_At_Far())
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub In_terminal_mode_each_key_typed_in_the_view_is_sent()
        UI.Run(Sub()
                   Dim main = Terminal.Start_Open()
                   main.ToolStripMenuItem_Terminal_Mode.PerformClick()
                   ' Clicked a second time only if the first click left the mode off, so terminal
                   ' mode ends on whatever state it started in.
                   If Not main.ToolStripMenuItem_Terminal_Mode.Checked Then main.ToolStripMenuItem_Terminal_Mode.PerformClick()
                   Assert.Equal(main.Text_TX_Message.Location, main.Panel1.Location)
                   Assert.Contains("TERMINAL_MODE : ENABLE_TERMINAL_MODE", File.ReadAllText("RS232 Terminal.cof"))
                   Type_Into(main.fast_RX_Text, "o"c)
                   Type_Into(main.fast_RX_Text, "k"c)
                   ' Each typed key is sent as it is pressed, and nothing is written into the
                   ' view.
                   Assert.Equal("ok", Terminal.Received_At_Far())
                   Assert.Equal("", main.fast_RX_Text.Text)

                   main.ToolStripMenuItem_Terminal_Mode.PerformClick()
                   Assert.Equal(New Drawing.Point(7, 151), main.Panel1.Location)
                   Type_Into(main.fast_RX_Text, "x"c)
                   Assert.Equal("", Terminal.Received_At_Far())
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub An_imported_file_is_sent_in_terminal_mode_and_added_to_the_box_outside()
        UI.Run(Sub()
                   Dim import_file As String = Path.Combine(UI.Folder, "import.txt")
                   ' Importing joins the two lines in the box with no line break, giving "onetwo".
                   File.WriteAllLines(import_file, {"one", "two"})
                   Dim main = Terminal.Start_Open()
                   Dim pick = UI.Pick_File(main.OpenFileDialog1, import_file)
                   RS232_Terminal.set_Terminal_Mode(False)
                   UI.Answer(pick)
                   main.ImportFileToolStripMenuItem.PerformClick()
                   Assert.Equal("onetwo", main.Text_TX_Message.Text)
                   Assert.True(main.ToolStripButton_TX_Clean.Enabled)
                   main.ToolStripButton_TX_Clean.PerformClick()
                   Assert.Equal("", main.Text_TX_Message.Text)

                   ' With terminal mode on, the same import sends the file's text to the far end
                   ' instead of loading the box.
                   RS232_Terminal.set_Terminal_Mode(True)
                   UI.Answer(pick)
                   main.ImportFileToolStripMenuItem.PerformClick()
                   Assert.Equal("onetwo", Terminal.Received_At_Far())
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub Reset_reopens_the_port_with_an_empty_view()
        UI.Run(Sub()
                   Dim main = Terminal.Start_Open()
                   ' One byte from the far end puts text in the view, which enables the RX clean
                   ' button.
                   Terminal.Send_From_Far(65)
                   Assert.True(main.ToolStripButton_RX_Clean.Enabled)
                   main.ToolStrip_Reset_Port.PerformClick()
                   Assert.True(main.SerialPort1.IsOpen)
                   Assert.Equal("", main.fast_RX_Text.Text)
                   main.ToolStripButton_ClosePort.PerformClick()
                   Assert.False(main.SerialPort1.IsOpen)
                   main.RS232_PortName.Text = "/dev/no-such-port"
                   main.ToolStripButton_OpenPort.PerformClick()
                   UI.Wait(200)
                   ' The message starts with "Port is not Valid", which is 17 characters, hence
                   ' the Substring.
                   Assert.Equal("Port is not Valid", UI.Messages(UI.Messages.Count - 1).Substring(0, 17))
                   Assert.False(main.SerialPort1.IsOpen)
                   main.ToolStripButton_Refresh.PerformClick()
                   Assert.Equal("/dev/ttyUSB0", main.RS232_PortName.Text)
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub Hex_digits_are_read_as_hexadecimal()
        Assert.Equal(65, RS232_Terminal.Convert_Hex_to_Int("41"))
        Assert.Equal(10, RS232_Terminal.Convert_Hex_to_Int("0A"))
        Assert.Equal(255, RS232_Terminal.Convert_Hex_to_Int("ff"))
    End Sub
End Class
