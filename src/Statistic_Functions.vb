''' <summary>
''' Counts the data units in an outgoing message according to its write format and copies the
''' traffic counters and the current formats onto the Statistics form. Update_Statistics passes the
''' terminal's TX text to ComputeMessageLength, which picks the ASCII, hex or integer counter either
''' from an explicit format name or from the checked write-format radio button. The RX, TX and
''' modem-line event counters are shared globals: Initialize_Statistics zeroes them and disables the
''' clear-counters menu item, and Update_Statistics enables that item again once either data counter
''' is above zero.
''' </summary>
Module Statistic_Functions
    ''' <summary>
    ''' Only the exact names "ASCII", "Hexadecimal" and "Integer" are matched; any other name leaves
    ''' the result at 0, and an exception is swallowed, so the function then returns the ULong
    ''' default of 0.
    ''' </summary>
    Function ComputeMessageLength(ByVal string_to_analyze As String, Optional ByVal data_format As String = "none") As ULong
        Try
            Dim message_length As ULong = 0

            ' With the default "none", the format comes from the terminal's write-format radio
            ' buttons; if none of the three is checked the length stays 0.
            If data_format = "none" Then


                With RS232_Terminal
                    If .RadioButton_ASCII_Write_Format.Checked = True Then
                        message_length = ComputeMessageLength_ASCII(string_to_analyze)
                    End If

                    If .RadioButton_Hex_Write_Format.Checked = True Then
                        message_length = ComputeMessageLength_Hex(string_to_analyze)
                    End If

                    If .RadioButton_Int_Write_Format.Checked = True Then
                        message_length = ComputeMessageLength_Int(string_to_analyze)
                    End If
                End With

            Else
                If data_format = "ASCII" Then

                    message_length = ComputeMessageLength_ASCII(string_to_analyze)
                End If
                If data_format = "Hexadecimal" Then
                    message_length = ComputeMessageLength_Hex(string_to_analyze)
                End If
                If data_format = "Integer" Then
                    message_length = ComputeMessageLength_Int(string_to_analyze)
                End If
            End If


            Return message_length
        Catch ex As Exception
        End Try
    End Function

    Function ComputeMessageLength_ASCII(ByVal TX_data As String) As ULong

        ' In ASCII format every character counts, spaces and control characters included.
        ComputeMessageLength_ASCII = TX_data.Length
    End Function

    Function ComputeMessageLength_Int(ByVal TX_data As String) As ULong

        Dim temp_int_data_string As String = ""
        Dim DataWord As String = ""
        Dim temp_message_length As ULong = 0

        ' Counts the spaces in the trimmed text and adds one, treating the message as
        ' space-separated numbers. For "12 34 5" (length 7), the loop takes the first character of
        ' Right(s, 7 - i), which is a space at i = 2 and i = 5, so it counts 2 and returns 3.
        For i = 0 To TX_data.Length
            temp_int_data_string = Microsoft.VisualBasic.Right(Trim(TX_data), TX_data.Length - i)
            DataWord = Microsoft.VisualBasic.Left(temp_int_data_string, 1)

            If (DataWord = " ") Then
                temp_message_length = temp_message_length + 1
            End If
        Next

        ' Empty text has no numbers, so it returns 0 rather than 1.
        If TX_data.Length > 0 Then
            temp_message_length = temp_message_length + 1
        End If

        ComputeMessageLength_Int = temp_message_length
    End Function

    Function ComputeMessageLength_Hex(ByVal TX_data As String) As ULong

        Dim hex_length_string As String = TX_data
        hex_length_string = Trim(hex_length_string)
        Dim hex_char_string As String

        Dim max_length As Integer = hex_length_string.Length
        Dim length_counter As Integer = 0


        ' Consumes the trimmed text two characters at a time and trims after each step, so spaces
        ' between bytes are skipped. For "0A 1B C": "0A" counts, leaving "1B C"; "1B" counts,
        ' leaving "C"; then "C" is too short and the loop exits, so the result is 2.
        For i = 1 To max_length
            hex_char_string = Microsoft.VisualBasic.Left(hex_length_string, 2)
            hex_char_string = Trim(hex_char_string)
            ' Only two adjacent non-space characters count as a byte, so a lone trailing nibble,
            ' or a pair split by a space as in "A B", is not counted.
            If (hex_char_string.Length = 2) Then
                length_counter = length_counter + 1
            End If
            If hex_length_string.Length < 2 Then
                Exit For
            End If

            hex_length_string = Microsoft.VisualBasic.Right(hex_length_string, hex_length_string.Length - 2)
            hex_length_string = Trim(hex_length_string)
        Next

        ComputeMessageLength_Hex = length_counter
    End Function

    Sub Update_Statistics()

        Try
            With RS232_Terminal
                ' Str reserves a leading space for the sign, so every number shown on these labels
                ' starts with a blank.
                Statistics.Label_MessageLength.Text = Str(ComputeMessageLength(.Text_TX_Message.Text))

                ' The menu item is only ever enabled here. Initialize_Statistics disables it, so it
                ' stays disabled until traffic is counted.
                If (RX_Data_Counter > 0 Or TX_Data_Counter > 0) Then
                    RS232_Terminal.ClearCountersToolStripMenuItem.Enabled = True
                End If
                With Statistics
                    .Label_RX_Data_Counter.Text = Str(RX_Data_Counter)
                    .Label_TX_Data_Counter.Text = Str(TX_Data_Counter)
                    .Label_DSR_Event_Counter.Text = Str(DSR_Event_Counter)
                    .Label_CTS_Event_Counter.Text = Str(CTS_Event_Counter)
                    .Label_CDC_Event_Counter.Text = Str(CDC_Event_Counter)
                    .Label_RI_Event_Counter.Text = Str(RI_Event_Counter)
                End With

                If (.RadioButton_Hexadecimal_Read_Format.Checked = True) Then
                    Statistics.Label_RX_Data_Format.Text = "Hex"
                End If

                If (.RadioButton_ASCII_Read_Format.Checked = True) Then
                    Statistics.Label_RX_Data_Format.Text = "ASCII"
                End If

                If (.RadioButton_Integer_Read_Format.Checked = True) Then
                    Statistics.Label_RX_Data_Format.Text = "Int"
                End If

                If (RS232_Terminal.RadioButton_Hex_Write_Format.Checked = True) Then
                    Statistics.Label_Data_Format.Text = "Hex"
                End If

                If (RS232_Terminal.RadioButton_ASCII_Write_Format.Checked = True) Then
                    Statistics.Label_Data_Format.Text = "ASCII"
                End If

                If (RS232_Terminal.RadioButton_Int_Write_Format.Checked = True) Then
                    Statistics.Label_Data_Format.Text = "Int"
                End If
            End With

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Zeroing all six counters makes Update_Statistics leave the menu item disabled until new RX
    ''' or TX data is counted.
    ''' </summary>
    Sub Initialize_Statistics()

        RX_Data_Counter = 0

        TX_Data_Counter = 0

        DSR_Event_Counter = 0

        CTS_Event_Counter = 0

        CDC_Event_Counter = 0

        RI_Event_Counter = 0


        RS232_Terminal.ClearCountersToolStripMenuItem.Enabled = False

    End Sub
End Module
