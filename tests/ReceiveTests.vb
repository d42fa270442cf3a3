''' <summary>
''' Each test opens the terminal through Terminal.Start_Open, sets form controls as a user would,
''' feeds bytes in from the far end with Terminal.Send_From_Far, and checks the text of fast_RX_Text
''' and the module counters. Every test ends with Terminal.Stop inside the same UI.Run block.
''' RS232_Clear_RX_Buffer empties the view and resets the parser but leaves the counters alone, so
''' counts keep adding up within a test. Line changes go through Terminal.Set_Lines, which writes
''' the control file named by RS232_LINES.
''' </summary>
Public Class ReceiveTests

    <Fact>
    Public Sub Received_bytes_are_shown_in_the_read_format_with_separators_and_counted()
        UI.Run(Sub()
                   Dim main = Terminal.Start_Open()
                   main.RadioButton_Hexadecimal_Read_Format.Checked = True
                   main.CheckBox_InsertCommaBetweenBytes.Checked = True
                   ' Clearing before each batch lets each assert see only that batch's bytes and
                   ' start with a fresh parser.
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   Terminal.Send_From_Far(&H41, &H5)
                   ' In hexadecimal format each byte comes out as a leading space, 0x and two
                   ' digits, followed by the comma separator.
                   Assert.Equal(" 0x41, 0x05,", main.fast_RX_Text.Text)
                   Assert.Equal(2UL, RS232_Terminal.RX_Data_Counter)

                   main.CheckBox_InsertCommaBetweenBytes.Checked = False
                   main.CheckBox_InsertSpaceBetweenBytes.Checked = True
                   main.RadioButton_Integer_Read_Format.Checked = True
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   Terminal.Send_From_Far(65)
                   Assert.Equal("  65 ", main.fast_RX_Text.Text)

                   main.CheckBox_InsertSpaceBetweenBytes.Checked = False
                   main.CheckBox_InsertTabBetweenBytes.Checked = True
                   main.CheckBox_InsertReturnBetweenBytes.Checked = True
                   main.RadioButton_ASCII_Read_Format.Checked = True
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   Terminal.Send_From_Far(65, 200)
                   ' CR is stripped so the comparison holds whichever line break the view stores,
                   ' and 200 shows as "?" in ASCII format.
                   Assert.Equal(" A" & vbTab & vbLf & " ?" & vbTab & vbLf, main.fast_RX_Text.Text.Replace(vbCr, ""))
                   main.CheckBox_InsertTabBetweenBytes.Checked = False
                   main.CheckBox_InsertReturnBetweenBytes.Checked = False

                   main.RS232_DisplayReadData_Check.Checked = False
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   Terminal.Send_From_Far(66)
                   Assert.Equal("", main.fast_RX_Text.Text)
                   ' The counter was not reset by the clears. Two bytes, then one, then two, then
                   ' this one give 2 + 1 + 2 + 1 = 6, even though this last byte is not displayed.
                   Assert.Equal(6UL, RS232_Terminal.RX_Data_Counter)
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub Ignored_codes_are_not_shown_and_clear_codes_empty_the_view()
        UI.Run(Sub()
                   Dim main = Terminal.Start_Open()
                   main.RadioButton_ASCII_Read_Format.Checked = True
                   main.CheckBox_Ignore_CR.Checked = True
                   main.CheckBox_Ignore_LF.Checked = True
                   ' CR (13) and LF (10) are dropped, so only the two letters appear.
                   Terminal.Send_From_Far(65, 13, 10, 66)
                   Assert.Equal(" A B", main.fast_RX_Text.Text)
                   main.CheckBox_Ignore_ASCII_Symbol.Checked = True
                   ' The control codes 1 and 31 are dropped as symbols; only C is added.
                   Terminal.Send_From_Far(1, 31, 67)
                   Assert.Equal(" A B C", main.fast_RX_Text.Text)

                   main.CheckBox_Delete_RX_Buffer_ASCII_Code.Checked = True
                   ' 127 empties the view, and the D after it is shown on its own.
                   Terminal.Send_From_Far(127, 68)
                   Assert.Equal(" D", main.fast_RX_Text.Text)
                   main.CheckBox_Delete_by_ASCII_Code_XXX.Checked = True
                   main.TextBox_Clear_RX_Buffer_ASCII_Code.Text = "35"
                   ' Code 35 now clears the view, so E is wiped and only F remains.
                   Terminal.Send_From_Far(69, 35, 70)
                   Assert.Equal(" F", main.fast_RX_Text.Text)
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub The_parser_splits_packets_at_start_bytes_and_sizes_and_answers_them()
        UI.Run(Sub()
                   Dim main = Terminal.Start_Open()
                   main.RadioButton_ASCII_Read_Format.Checked = True
                   main.CheckBox_EnableDataFormatParser.Checked = True
                   Assert.False(main.CheckBox_Start_Byte_II.Enabled)
                   main.ComboBox_Parser_Data_Format.Text = "Hexadecimal"
                   ' In Hexadecimal parser format, 53 matches the "S" bytes sent below.
                   main.TextBox_StartPacket_Byte_I.Text = "53"
                   main.CheckBox_Start_Byte_I.Checked = True
                   Assert.True(main.CheckBox_Start_Byte_II.Enabled)
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   Terminal.Send_From_Far(AscW("x"), AscW("S"), AscW("a"), AscW("S"), AscW("b"))
                   ' The x before the first start byte never shows. Each packet begins with a line
                   ' break, which gives the empty first element.
                   Assert.Equal({"", " S a", " S b"}, main.fast_RX_Text.Text.Replace(vbCr, "").Split(CChar(vbLf)))

                   ' With start byte II a packet starts only where byte I is followed by byte II.
                   main.ComboBox_Parser_Data_Format.Text = "ASCII"
                   main.TextBox_StartPacket_Byte_I.Text = "S"
                   main.TextBox_StartPacket_Byte_II.Text = "T"
                   main.CheckBox_Start_Byte_II.Checked = True
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   Terminal.Send_From_Far(AscW("S"), AscW("a"), AscW("S"), AscW("T"), AscW("b"))
                   ' The S followed by a is not a packet start; only S followed by T starts one.
                   Assert.Equal({"", " T b"}, main.fast_RX_Text.Text.Replace(vbCr, "").Split(CChar(vbLf)))
                   main.CheckBox_Start_Byte_I.Checked = False
                   Assert.False(main.CheckBox_Start_Byte_II.Checked)

                   ' Packet size alone: a header line after each full packet, and the auto response.
                   main.RadioButton_ASCII_Write_Format.Checked = True
                   main.CheckBox_Enable_Auto_Response.Checked = True
                   main.TextBox_Auto_Response.Text = "OK"
                   main.TextBox_DataPacketLength.Text = "2"
                   main.CheckBox_PacketSize.Checked = True
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   Terminal.Send_From_Far(AscW("a"), AscW("b"), AscW("c"))
                   ' With a size of 2, "a b" closes a packet, followed by a header line and the
                   ' auto response notice. The c then starts the next packet at the end.
                   Assert.StartsWith(" a b" & vbLf & " RX: " & vbLf & "Auto response message has been sent.", main.fast_RX_Text.Text.Replace(vbCr, ""))
                   Assert.EndsWith(" c", main.fast_RX_Text.Text)
                   ' The auto response text reaches the far end.
                   Assert.Equal("OK", Terminal.Received_At_Far())
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub A_line_change_lights_its_indicator_counts_and_writes_the_event()
        UI.Run(Sub()
                   ' All lines start low before opening, so each later write is a known change.
                   Terminal.Set_Lines("CTS=0" & vbLf & "DSR=0" & vbLf & "CD=0" & vbLf & "RI=0" & vbLf)
                   Dim main = Terminal.Start_Open()
                   main.CheckBox_Write_Signal_Events.Checked = True
                   RS232_Terminal.RS232_Clear_RX_Buffer()
                   ' CTS and RI go high while DSR stays low, so only those two indicators light.
                   Terminal.Set_Lines("CTS=1" & vbLf & "DSR=0" & vbLf & "CD=0" & vbLf & "RI=1" & vbLf)
                   Assert.True(main.CTS_LED_GREEN.Visible)
                   Assert.False(main.DSR_LED_GREEN.Visible)
                   Assert.True(main.RI_LED_GREEN.Visible)
                   ' Only at least one CTS event is required, while RI must be counted exactly
                   ' once.
                   Assert.True(RS232_Terminal.CTS_Event_Counter >= 1UL)
                   Assert.Equal(1UL, RS232_Terminal.RI_Event_Counter)
                   Assert.Contains("CTS : ON", main.fast_RX_Text.Text)
                   Terminal.Set_Lines("CTS=0" & vbLf & "DSR=0" & vbLf & "CD=0" & vbLf & "RI=0" & vbLf)
                   Assert.False(main.CTS_LED_GREEN.Visible)
                   Assert.False(main.RI_LED_GREEN.Visible)
                   Assert.Contains("CTS : OFF", main.fast_RX_Text.Text)

                   main.CheckBox_DTR.Checked = True
                   ' The DTR output is written to the same control file that the input lines are
                   ' read from.
                   Assert.Contains("DTR=1", File.ReadAllText(Environment.GetEnvironmentVariable("RS232_LINES")))
                   Terminal.Stop()
               End Sub)
    End Sub
End Class
