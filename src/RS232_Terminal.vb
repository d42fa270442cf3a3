Imports System.IO.Ports
Imports System.Math

Public Class RS232_Terminal

    Private Sub RS232_Terminal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Load_Initialization()

    End Sub

    Private Sub RS232_Send_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RS232_Send_Button.Click


        RS232_SendMessage(Text_TX_Message.Text)

    End Sub
    ''' <summary>
    ''' Formats one byte in the chosen read format, then appends the separators that are checked, in
    ''' the order space, tab, comma, return. Several separators can be combined.
    ''' </summary>
    Private Sub RS232_WriteRX_Buffer_Text(ByVal inputByte As Byte)


        If (RadioButton_Hexadecimal_Read_Format.Checked = True) Then

            ' Hex drops the leading zero (Hex(5) is "5"), so it is padded by hand: 5 becomes "
            ' 0x05" and 171 becomes " 0xAB".
            If inputByte > &HF Then

                RX_Text_append(" 0x" & Hex(inputByte), style_RX_Text)
            Else
                RX_Text_append(" 0x0" & Hex(inputByte), style_RX_Text)

            End If

        End If

        If (RadioButton_Integer_Read_Format.Checked = True) Then

            ' Str puts a leading space before non-negative numbers, so 65 is shown as "  65".
            RX_Text_append(" " & Str(inputByte), style_RX_Text)

        End If

        If (RadioButton_ASCII_Read_Format.Checked = True) Then

            ' Bytes above 0x7F are shown as "?". Control bytes below 0x20 still go through Chr
            ' unchanged.
            If inputByte > &H7F Then 'Checks whether the byte is an ASCII character

                RX_Text_append(" ?", style_RX_Text)

            Else

                RX_Text_append(" " & Chr(inputByte), style_RX_Text)

            End If

        End If

        If CheckBox_InsertSpaceBetweenBytes.Checked = True Then

            RX_Text_append(" ", style_RX_Text)

        End If

        If CheckBox_InsertTabBetweenBytes.Checked = True Then

            RX_Text_append(vbTab, style_RX_Text)

        End If

        If CheckBox_InsertCommaBetweenBytes.Checked = True Then

            RX_Text_append(",", style_RX_Text)

        End If

        If CheckBox_InsertReturnBetweenBytes.Checked = True Then

            RX_Text_new_line()

        End If

    End Sub


    ''' <summary>
    ''' Drains the bytes waiting on the port and feeds each one through the packet parser to the
    ''' receive box. Only the BytesToRead count taken at entry is read, so bytes that arrive during
    ''' the loop are left for the next DataReceived event.
    ''' </summary>
    Private Sub Data_Received_Handler()


        Dim i As Integer
        Dim read_Byte As Byte
        Dim Num_Bytes_To_Read As Integer
        Dim start_byte_found As Boolean

        Num_Bytes_To_Read = SerialPort1.BytesToRead


        For i = 1 To Num_Bytes_To_Read


            read_Byte = SerialPort1.ReadByte
            RX_Data_Counter = RX_Data_Counter + 1

            ' Display options: a clear code empties the view, ignored codes are not shown or parsed.
            If ((CheckBox_Delete_RX_Buffer_ASCII_Code.Checked = True) And (read_Byte = 127)) Or ((CheckBox_Delete_by_ASCII_Code_XXX.Checked = True) And (read_Byte = Val(TextBox_Clear_RX_Buffer_ASCII_Code.Text))) Then
                RS232_Clear_RX_Buffer()
                Continue For
            End If
            If ((CheckBox_Ignore_ASCII_Symbol.Checked = True) And (read_Byte < 32)) Or ((CheckBox_Ignore_CR.Checked = True) And (read_Byte = 13)) Or ((CheckBox_Ignore_LF.Checked = True) And (read_Byte = 10)) Then
                Continue For
            End If

            ' With start byte II ticked, a start is the byte II that directly follows a byte I.
            If CheckBox_Start_Byte_II.Checked = True Then
                start_byte_found = (received_flag = 1) And (read_Byte = start_parsing_byte_II)
                received_flag = If(read_Byte = start_parsing_byte_I, 1, 0)
            Else
                start_byte_found = (read_Byte = start_parsing_byte_I)
            End If


            ' Parsing Unit
            If (CheckBox_EnableDataFormatParser.Checked = True) And (CheckBox_Start_Byte_I.Checked = True) And (CheckBox_PacketSize.Checked = True) Then
                ' With both start byte and packet size active, the first start byte arms the
                ' packet. A start byte that comes while a packet is still armed breaks the line
                ' and restarts the count.
                If start_byte_found Then
                    If start_token_found = False Then
                        start_token_found = True
                    Else

                        RX_Text_new_line()

                        char_per_line = 0
                        start_token_found = True

                    End If
                End If
            End If

            ' With the start byte alone, every start byte begins a new line, whether or not a
            ' packet is already armed.
            If (CheckBox_EnableDataFormatParser.Checked = True) And (CheckBox_Start_Byte_I.Checked = True) And (CheckBox_PacketSize.Checked = False) Then
                If start_byte_found Then

                    RX_Text_new_line()

                    start_token_found = True
                    char_per_line = 0
                    Send_Auto_Response()
                End If

            End If

            ' This runs after the start byte checks above, so the start byte itself is shown and
            ' counted as the first byte of its packet. For example, with size 4 and the stream S a
            ' b c d, S a b c make one line and d stays hidden until the next S.
            If (CheckBox_EnableDataFormatParser.Checked = True) And (CheckBox_Start_Byte_I.Checked = True) And (CheckBox_PacketSize.Checked = True) Then

                ' The count only advances while display is on, so turning display off pauses
                ' packet counting instead of skipping ahead.
                If (RS232_DisplayReadData_Check.Checked = True) And (start_token_found = True) Then
                    char_per_line = char_per_line + 1

                    RS232_WriteRX_Buffer_Text(read_Byte)

                    ' Int floors the text, so "2.7" gives 2. A size of 0 or below ends a packet
                    ' after every byte. Non-numeric text makes the conversion throw.
                    If char_per_line >= Int(TextBox_DataPacketLength.Text) Then

                        RX_Text_new_line()
                        RX_Text_append(" RX: ", style_RX_label)

                        char_per_line = 0
                        ' Disarming hides every byte after a full packet until the next start byte
                        ' arrives.
                        start_token_found = False
                        Send_Auto_Response()

                    End If
                End If

            End If

            ' Just When parser is enabled and Start Byte is unchecked
            'Just a packet size causes a line break

            If (CheckBox_EnableDataFormatParser.Checked = True) And (CheckBox_Start_Byte_I.Checked = False) And (CheckBox_PacketSize.Checked = True) Then

                ' There is no start byte here, so every byte counts and a header line is written
                ' after each group of packet size bytes.
                If (RS232_DisplayReadData_Check.Checked = True) Then
                    char_per_line = char_per_line + 1

                    RS232_WriteRX_Buffer_Text(read_Byte)

                    If char_per_line >= Int(TextBox_DataPacketLength.Text) Then

                        RX_Text_new_line()
                        RX_Text_append(" RX: ", style_RX_label)

                        char_per_line = 0
                        start_token_found = False
                        Send_Auto_Response()

                    End If
                End If

            End If


            ' Bytes before the first start byte are hidden. This loop never clears
            ' start_token_found in this mode, so after the first start byte everything is shown.
            If (CheckBox_EnableDataFormatParser.Checked = True) And (CheckBox_Start_Byte_I.Checked = True) And (CheckBox_PacketSize.Checked = False) Then

                If (RS232_DisplayReadData_Check.Checked = True) And (start_token_found = True) Then

                    RS232_WriteRX_Buffer_Text(read_Byte)

                End If
            End If

            If (CheckBox_EnableDataFormatParser.Checked = True) And (CheckBox_Start_Byte_I.Checked = False) And (CheckBox_PacketSize.Checked = False) Then

                If (RS232_DisplayReadData_Check.Checked = True) Then

                    RS232_WriteRX_Buffer_Text(read_Byte)

                End If

            End If

            If (CheckBox_EnableDataFormatParser.Checked = False) Then

                If (RS232_DisplayReadData_Check.Checked = True) Then

                    RS232_WriteRX_Buffer_Text(read_Byte)

                End If

            End If

        Next i


        ' The statistics refresh happens once per batch, not once per byte.
        Update_Statistics()

    End Sub


    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived

        ' DataReceived is raised off the UI thread, and the controls may only be touched on the UI
        ' thread. Invoke is synchronous, so the port's event thread waits until the batch is
        ' drawn.
        Me.Invoke(New EventHandler(AddressOf Data_Received_Handler))

    End Sub


    ''' <summary>
    ''' Reads all three input lines on every pin event. Each counter goes up for every event seen
    ''' while its own line is high, not only when that line changed, so a CTS change while DSR is
    ''' high also counts a DSR event.
    ''' </summary>
    Private Sub Pin_Change_Handler()


        If SerialPort1.CtsHolding = True Then
            Flag_CTS.BackColor = Color.Green
            CTS_LED_GREEN.Visible = True

            CTS_Event_Counter = CTS_Event_Counter + 1
            Update_Statistics()


        Else

            Flag_CTS.BackColor = Color.Gray
            CTS_LED_GREEN.Visible = False

        End If

        If SerialPort1.CDHolding = True Then
            Flag_CD.BackColor = Color.Green
            DCD_LED_GREEN.Visible = True
            CDC_Event_Counter = CDC_Event_Counter + 1
            Update_Statistics()


        Else
            Flag_CD.BackColor = Color.Gray
            DCD_LED_GREEN.Visible = False

        End If

        If SerialPort1.DsrHolding = True Then
            Flag_DSR.BackColor = Color.Green
            DSR_LED_GREEN.Visible = True
            DSR_Event_Counter = DSR_Event_Counter + 1
            Update_Statistics()


        Else
            Flag_DSR.BackColor = Color.Gray
            DSR_LED_GREEN.Visible = False

        End If


    End Sub

    ''' <summary>
    ''' Ring only arrives as an event, so the indicator toggles on each one. The counter only
    ''' advances on the gray-to-green step, which is every second ring event. The designer starts
    ''' the flag at DimGray, so the first ring turns it green and counts.
    ''' </summary>
    Public Sub Safe_Ring_Handler()


        If Flag_RI.BackColor = Color.Green Then
            Flag_RI.BackColor = Color.Gray
            RI_LED_GREEN.Visible = False
        Else
            Flag_RI.BackColor = Color.Green
            RI_LED_GREEN.Visible = True
            RI_Event_Counter = RI_Event_Counter + 1
            Update_Statistics()

        End If
    End Sub

    Private Sub SerialPort1_PinChanged(ByVal sender As Object, ByVal e As System.IO.Ports.SerialPinChangedEventArgs) Handles SerialPort1.PinChanged


        ' Runs for every pin change, including ring, so the CTS, CD and DSR indicators are
        ' refreshed on a ring as well.
        Me.Invoke(New EventHandler(AddressOf Pin_Change_Handler))

        'Detects a RI event
        If (e.EventType = SerialPinChange.Ring) Then
            Me.Invoke(New EventHandler(AddressOf Safe_Ring_Handler))
        End If

        Me.Invoke(New Action(Of SerialPinChange)(AddressOf Write_Signal_Event), e.EventType)

    End Sub

    ''' <summary>
    ''' With "write signal events" ticked, each pin event writes the line and its new state.
    ''' </summary>
    Private Sub Write_Signal_Event(ByVal event_type As SerialPinChange)

        If CheckBox_Write_Signal_Events.Checked = True Then
            RX_Text_new_line()
            Select Case event_type
                Case SerialPinChange.CtsChanged
                    RX_Text_append("CTS : " & If(SerialPort1.CtsHolding, "ON", "OFF"), style_Message_Text)
                Case SerialPinChange.DsrChanged
                    RX_Text_append("DSR : " & If(SerialPort1.DsrHolding, "ON", "OFF"), style_Message_Text)
                Case SerialPinChange.CDChanged
                    RX_Text_append("CD : " & If(SerialPort1.CDHolding, "ON", "OFF"), style_Message_Text)
                Case SerialPinChange.Ring
                    RX_Text_append("RI : " & If(RI_LED_GREEN.Visible, "ON", "OFF"), style_Message_Text)
                Case Else
                    RX_Text_append(event_type.ToString(), style_Message_Text)
            End Select
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Statistics.Label_MessageLength.Text = Str(Text_TX_Message.TextLength)

    End Sub

    Private Sub Text_TX_Message_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_TX_Message.KeyPress

        ' Enter sends the message only when send on carriage return is checked. Marking the key
        ' handled keeps the newline out of the multiline box.
        If (Asc(e.KeyChar) = 13) And (CheckBox_Carriage_Return.Checked = True) Then

            RS232_SendMessage(Text_TX_Message.Text)

            e.Handled = True

        End If

    End Sub


    Private Sub RS232_TX_Message_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text_TX_Message.TextChanged

        ' Runs on every edit, including edits made by code.
        RS232_SendAsYouType()


        If Text_TX_Message.Text <> "" Then
            ToolStripMenuItem_ClearTXBuffer.Enabled = True
        Else
            ToolStripMenuItem_ClearTXBuffer.Enabled = False
        End If
        ToolStripButton_TX_Clean.Enabled = ToolStripMenuItem_ClearTXBuffer.Enabled

        Update_Statistics()

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork


    End Sub


    Private Sub OpenPortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_OpenPort.Click

        RS232_OpenPort()

    End Sub

    Private Sub ClosePortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_ClosePort.Click

        RS232_ClosePort()

    End Sub

    Private Sub ClearTXBufferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_ClearTXBuffer.Click, ToolStripButton_TX_Clean.Click

        RS232_Clear_TX_Buffer()

    End Sub

    Private Sub ClearRXBufferToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_ClearRXBuffer.Click, ToolStripButton_RX_Clean.Click

        RS232_Clear_RX_Buffer()

    End Sub

    Private Sub CheckBox_EnableDataFormatParser_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_EnableDataFormatParser.CheckedChanged

        ' The parser is reset and the start byte recomputed before the options are enabled, so the
        ' first byte after enabling is parsed with fresh state.
        Initialize_Parser()

        Compute_Parsing_Byte()

        If (CheckBox_EnableDataFormatParser.Checked = True) Then
            ParsingOptions_Enable()
            Auto_Response_Enable()
        Else
            ParsingOptions_Disable()
            Auto_Response_Disable()
        End If
    End Sub

    Private Sub MaskedTextBox1_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs)

    End Sub

    Private Sub ToolStripButton_ClosePort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_ClosePort.Click

        RS232_ClosePort()

    End Sub

    Private Sub ToolStripButton_OpenPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton_OpenPort.Click

        RS232_OpenPort()

    End Sub

    ''' <summary>
    ''' KeyPress fires before the typed character reaches the text, so the port parameters are
    ''' applied from the text as it was before this keystroke.
    ''' </summary>
    Private Sub RS232_ReadBufferSize_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RS232_ReadBufferSize.KeyPress

        RS232_set_port_parameters()

    End Sub

    Private Sub RS232_ReadBufferSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RS232_ReadBufferSize.TextChanged


    End Sub

    Private Sub RS232_WriteBufferSize_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RS232_WriteBufferSize.KeyPress

        RS232_set_port_parameters()

    End Sub

    Private Sub RS232_WriteBufferSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RS232_WriteBufferSize.TextChanged

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub ComboBox_Byte_to_Read_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        RS232_set_port_parameters()

    End Sub



    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()

    End Sub

    Private Sub FileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileToolStripMenuItem.Click

    End Sub

    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        License.ShowDialog()

    End Sub

    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem.Click
        History.ShowDialog()


    End Sub

    Private Sub RefreshPortToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshPortToolStripMenuItem.Click, ToolStripButton_Refresh.Click

        ' Any failure while listing ports is treated as no ports. The port is closed and the
        ' selected name is cleared.
        Try

            Set_Active_Port()

        Catch ex As Exception

            MsgBox("No serial Ports have been found. No Port will be shown among the available ports.", MsgBoxStyle.Information)
            RS232_ClosePort()
            RS232_PortName.Text = ""

        End Try

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1_Communication_Settings.Enter


    End Sub

    Private Sub ASCIITableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ASCIITableToolStripMenuItem.Click

        Tool_ASCII_Table.Show()

    End Sub

    Private Sub DataConverterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataConverterToolStripMenuItem.Click

        Tool_Data_Converter.Show()

    End Sub

    Private Sub CheckBox_InsertTabBetweenBytes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_InsertTabBetweenBytes.CheckedChanged


    End Sub

    ''' <summary>
    ''' Checked is not tested, so this also runs when the button is cleared. Hex input is forced to
    ''' upper case, and send as you type is only offered in ASCII.
    ''' </summary>
    Private Sub RadioButton_Hex_Write_Format_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Hex_Write_Format.CheckedChanged


        Text_TX_Message.CharacterCasing = CharacterCasing.Upper
        CheckBox_Send_As_You_Type.Enabled = False
        If RadioButton_Hex_Write_Format.Checked Then write_data_format = "HEX"

        Update_Statistics()

    End Sub

    Private Sub RadioButton_ASCII_Write_Format_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ASCII_Write_Format.CheckedChanged

        Text_TX_Message.CharacterCasing = CharacterCasing.Normal
        CheckBox_Send_As_You_Type.Enabled = True
        If RadioButton_ASCII_Write_Format.Checked Then write_data_format = "ASCII"

        Update_Statistics()

    End Sub

    Private Sub RadioButton_Int_Write_Format_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Int_Write_Format.CheckedChanged

        Text_TX_Message.CharacterCasing = CharacterCasing.Normal
        CheckBox_Send_As_You_Type.Enabled = False
        If RadioButton_Int_Write_Format.Checked Then write_data_format = "INT"

        Update_Statistics()
    End Sub

    Private Sub CheckBox_Auto_Send_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Auto_Send.CheckedChanged

        Try
            Timer_Auto_Send.Enabled = CheckBox_Auto_Send.Checked
            ' Val gives 0 for empty or non-numeric text. The timer rejects an interval below 1 by
            ' throwing, which lands in the catch below.
            Timer_Auto_Send.Interval = CInt(Val(TextBox_Auto_Send_Value.Text))

            If CheckBox_Auto_Send.Checked = True Then

                CheckBox_Auto_Send_Beep.Enabled = True
                TextBox_Auto_Send_Value.Enabled = True
                Label_Auto_Send.Enabled = True

            Else

                CheckBox_Auto_Send_Beep.Enabled = False
                TextBox_Auto_Send_Value.Enabled = False
                Label_Auto_Send.Enabled = False

            End If

        Catch ex As Exception

            MsgBox("Invalid Interval has been used.", MsgBoxStyle.Information)
            ' Changing the text runs the TextChanged handler, which applies the 1000 ms interval.
            TextBox_Auto_Send_Value.Text = "1000"

        End Try


    End Sub

    Private Sub Timer_Auto_Send_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Auto_Send.Tick

        RS232_SendMessage(Text_TX_Message.Text)

        'Beep sound
        If CheckBox_Auto_Send_Beep.Checked = True Then

            Beep()

        End If


    End Sub

    Private Sub ToolStripMenuItem_SaveLogData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_SaveLogData.Click

        SaveLogFile()

    End Sub

    Private Sub Text_RX_Message_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        e.Handled = True

    End Sub

    Private Sub Text_RX_Message_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If fast_RX_Text.Text <> "" Then
            ToolStripMenuItem_ClearRXBuffer.Enabled = True
            ToolStripMenuItem_SaveLogData.Enabled = True
        Else
            ToolStripMenuItem_ClearRXBuffer.Enabled = False
            ToolStripMenuItem_SaveLogData.Enabled = False
        End If

    End Sub

    Private Sub OpenLogDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenLogDataToolStripMenuItem.Click

        OpenLogFile()

    End Sub

    Private Sub TextBox_Auto_Send_Value_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Auto_Send_Value.TextChanged

        ' Typing "500" digit by digit hits "5" first, which is below 100 and is reset to 1000.
        ' Setting the text here raises this handler again with a valid value, and that second pass
        ' sets the interval.
        If (Val(TextBox_Auto_Send_Value.Text) < 100) Then
            MsgBox("Interval must be equal or greater than 100ms.", MsgBoxStyle.Information, "Error")
            TextBox_Auto_Send_Value.Text = "1000"
        End If


        Timer_Auto_Send.Interval = CInt(Val(TextBox_Auto_Send_Value.Text))


    End Sub

    Private Sub RadioButton_Hexadecimal_Read_Format_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Hexadecimal_Read_Format.CheckedChanged
        ' The start byte is recomputed whenever the read format changes, so its text is read again
        ' under the new format.
        Compute_Parsing_Byte()
        TextBox_StartPacket_Byte_I.CharacterCasing = CharacterCasing.Upper
        If RadioButton_Hexadecimal_Read_Format.Checked Then display_data_format = "HEX"

        Update_Statistics()

    End Sub

    Private Sub RadioButton_ASCII_Read_Format_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_ASCII_Read_Format.CheckedChanged
        Compute_Parsing_Byte()
        TextBox_StartPacket_Byte_I.CharacterCasing = CharacterCasing.Normal
        If RadioButton_ASCII_Read_Format.Checked Then display_data_format = "ASCII"

        Update_Statistics()

    End Sub

    Private Sub RadioButton_Integer_Read_Format_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Integer_Read_Format.CheckedChanged

        Compute_Parsing_Byte()
        If RadioButton_Integer_Read_Format.Checked Then display_data_format = "INT"
        Update_Statistics()

    End Sub

    Private Sub TextBox_StartPacket_Byte_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_StartPacket_Byte_I.TextChanged, TextBox_StartPacket_Byte_II.TextChanged, ComboBox_Parser_Data_Format.TextChanged
        Compute_Parsing_Byte()
        TextBox_StartPacket_Byte_I.CharacterCasing = CharacterCasing.Normal

    End Sub

    ''' <summary>
    ''' Blocking keys limits the port settings to picking from the list.
    ''' </summary>
    Private Sub RS232_PortName_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RS232_PortName.KeyPress

        e.Handled = True

    End Sub

    Private Sub RS232_BaudRate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RS232_BaudRate.KeyPress

        e.Handled = True

    End Sub

    Private Sub RS232_DataBits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RS232_DataBits.KeyPress

        e.Handled = True

    End Sub

    Private Sub RS232_StopBits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RS232_StopBits.KeyPress


        e.Handled = True

    End Sub

    Private Sub RS232_Parity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RS232_Parity.KeyPress

        e.Handled = True

    End Sub

    Private Sub RS232_Handshake_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RS232_Handshake.KeyPress

        e.Handled = True

    End Sub

    ''' <summary>
    ''' Typing into the receive box is blocked, while text appended by code still goes in. In
    ''' terminal mode each typed key is sent instead; the echo option decides what is shown.
    ''' </summary>
    Private Sub fast_RX_Text_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles fast_RX_Text.KeyPress

        If ToolStripMenuItem_Terminal_Mode.Checked = True Then
            RS232_SendMessage(e.KeyChar)
        End If

        e.Handled = True

    End Sub

    Private Sub fast_RX_Text_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fast_RX_Text.TextChanged

        ' Trim keeps Clear and Save disabled while the box holds only whitespace.
        If Trim(fast_RX_Text.Text) <> "" Then
            ToolStripMenuItem_ClearRXBuffer.Enabled = True
            ToolStripMenuItem_SaveLogData.Enabled = True
        Else
            ToolStripMenuItem_ClearRXBuffer.Enabled = False
            ToolStripMenuItem_SaveLogData.Enabled = False
        End If
        ToolStripButton_RX_Clean.Enabled = ToolStripMenuItem_ClearRXBuffer.Enabled

    End Sub

    Private Sub InterfaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterfaceToolStripMenuItem.Click

        Interface_Settings.ShowDialog()

    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click

    End Sub

    Private Sub CheckBox_Carriage_Return_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Carriage_Return.CheckedChanged

        If CheckBox_Carriage_Return.Checked Then
            ' With send on carriage return checked, Enter takes the place of the Send button.
            RS232_Send_Button.Visible = False
        Else
            RS232_Send_Button.Visible = True
        End If
    End Sub

    Private Sub CheckBox_PacketSize_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_PacketSize.CheckedChanged

        Initialize_Parser()

        ' Packet size cannot be combined with echo. Clearing the box here raises this handler
        ' again with Checked False, which only resets the parser.
        If (CheckBox_Echo_Sent_Data.Checked = True And CheckBox_PacketSize.Checked = True) Then
            MsgBox("This functionality is not compatible with the ""Echo Sent Data"" option, you must disable it before enabling the Parser.", MsgBoxStyle.Information, "Info")
            CheckBox_PacketSize.Checked = False
            Exit Sub
        End If

        If (CheckBox_PacketSize.Checked = True) Then

            ' Starts a bold " RX: " header line, so the first packet begins on its own labelled
            ' line.
            RX_Text_new_line()
            RX_Text_append(" RX: ", style_RX_label)

        End If


    End Sub

    Private Sub ClearCountersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearCountersToolStripMenuItem.Click

        Initialize_Statistics()
    End Sub

    Private Sub StatisticsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatisticsToolStripMenuItem.Click

        Statistics.Show()
    End Sub

    Private Sub CheckBox_DTR_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_DTR.CheckedChanged

        If (CheckBox_DTR.Checked = True) Then
            SerialPort1.DtrEnable = True
        Else
            SerialPort1.DtrEnable = False
        End If
    End Sub

    Private Sub CheckBox_RTS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_RTS.CheckedChanged

        If (CheckBox_RTS.Checked = True) Then
            SerialPort1.RtsEnable = True
        Else
            SerialPort1.RtsEnable = False
        End If
    End Sub

    Private Sub Flag_DSR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Flag_DSR.KeyPress

        e.Handled = True

    End Sub

    Private Sub Flag_CTS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Flag_CTS.KeyPress

        e.Handled = True

    End Sub

    Private Sub Flag_CD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Flag_CD.KeyPress

        e.Handled = True

    End Sub

    Private Sub ToolStrip_Reset_Port_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_Reset_Port.Click

        Reset_Port()

    End Sub

    Private Sub ImportFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportFileToolStripMenuItem.Click

        Import_File()

    End Sub

    Private Sub ToolStripMenuItem_Terminal_Mode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem_Terminal_Mode.Click

        set_Terminal_Mode(Not ToolStripMenuItem_Terminal_Mode.Checked)

    End Sub

    Private Sub AutoscrollRXDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoscrollRXDataToolStripMenuItem.Click

        set_RX_Text_autoscroll(Not get_RX_Text_autoscroll())

    End Sub

    ''' <summary>
    ''' The check button toggles itself before Click; with the port open the setting tabs follow at
    ''' once, as they do on open and close.
    ''' </summary>
    Private Sub TabsToolStrip_Hide_Setting_Tabs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabsToolStrip_Hide_Setting_Tabs.Click

        set_hide_settings_tabs(TabsToolStrip_Hide_Setting_Tabs.Checked)
        If SerialPort1.IsOpen Then
            SplitContainer1.Panel1Collapsed = TabsToolStrip_Hide_Setting_Tabs.Checked
        End If

    End Sub

    ''' <summary>
    ''' Start byte II can only follow a ticked start byte I.
    ''' </summary>
    Private Sub CheckBox_Start_Byte_I_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Start_Byte_I.CheckedChanged

        Initialize_Parser()
        CheckBox_Start_Byte_II.Enabled = CheckBox_Start_Byte_I.Checked
        TextBox_StartPacket_Byte_II.Enabled = CheckBox_Start_Byte_I.Checked
        If CheckBox_Start_Byte_I.Checked = False Then
            CheckBox_Start_Byte_II.Checked = False
        End If

    End Sub

    Private Sub Flag_RI_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Flag_RI.KeyPress

        e.Handled = True

    End Sub

End Class
