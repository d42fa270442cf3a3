''' <summary>
''' Saves the RS232_Terminal window's port, send, parser and display settings to an .rst text file
''' and loads them back into the same controls. export_settings writes one "KEY : value" line per
''' setting, with the version first and blank lines between groups. import_settings reads the lines
''' in order, splits each at its first colon through get_parameter_type and get_parameter_value, and
''' passes the pair to set_parameters, which updates the matching control. The private constants are
''' the only link between writer and reader. Both directions use file number 1, which each closes on
''' success and on error.
''' </summary>
Module procedure_Import_Export_Settings

   ''' <summary>
   ''' Keys of the settings file. Export writes each key before " : ", and set_parameters compares
   ''' it as a whole string with the text before a line's first colon. A key respelled here no
   ''' longer matches lines in files written with the old spelling, and those lines are then skipped
   ''' without any message. The version key is compared but sets no control.
   ''' </summary>
   Private Const RS232_TERMINAL_VERSION_C As String = "RS232_TERMINAL_VERSION"
   Private Const COM_PORT_C As String = "COM_PORT"
   Private Const BAUD_RATE_C As String = "BAUD_RATE"
   Private Const DATA_BITS_C As String = "DATA_BITS"
   Private Const STOP_BITS_C As String = "STOP_BITS"
   Private Const PARITY_C As String = "PARITY"
   Private Const HANDSHAKE_C As String = "HANDSHAKE"

   Private Const WRITE_DATA_FORMAT_C As String = "WRITE_DATA_FORMAT"

   ''' <summary>
   ''' Check boxes are saved as CHECK/ENABLE pairs. The CHECK key holds the box's Checked state and
   ''' the ENABLE key its Enabled state, so import restores both whether the option is on and
   ''' whether the user may change it.
   ''' </summary>
   Private Const CLEAR_TX_BUFFER_CHECK_C As String = "CLEAR_TX_BUFFER_CHECK"
   Private Const CLEAR_TX_BUFFER_ENABLE_C As String = "CLEAR_TX_BUFFER_ENABLE"
   Private Const SEND_AS_YOU_TYPE_CHECK_C As String = "SEND_AS_YOU_TYPE_CHECK"
   Private Const SEND_AS_YOU_TYPE_ENABLE_C As String = "SEND_AS_YOU_TYPE_ENABLE"

   Private Const SEND_ON_CARRIAGE_RETURN_CHECK_C As String = "SEND_ON_CARRIAGE_RETURN_CHECK"
   Private Const SEND_ON_CARRIAGE_RETURN_ENABLE_C As String = "SEND_ON_CARRIAGE_RETURN_ENABLE"

   Private Const LOCAL_ECHO_CHECK_C As String = "LOCAL_ECHO_CHECK"
   Private Const LOCAL_ECHO_ENABLE_C As String = "LOCAL_ECHO_ENABLE"

   Private Const APPEND_CARRIAGE_RETURN_CHECK_C As String = "APPEND_CARRIAGE_RETURN_CHECK"
   Private Const APPEND_CARRIAGE_RETURN_ENABLE_C As String = "APPEND_CARRIAGE_RETURN_ENABLE"

   Private Const APPEND_NEW_LINE_CHECK_C As String = "APPEND_NEW_LINE_CHECK"
   Private Const APPEND_NEW_LINE_ENABLE_C As String = "APPEND_NEW_LINE_ENABLE"

   Private Const ENABLE_AUTO_SEND_CHECK_C As String = "ENABLE_AUTO_SEND_CHECK"
   Private Const ENABLE_AUTO_SEND_ENABLE_C As String = "ENABLE_AUTO_SEND_ENABLE"

   Private Const AUTO_SEND_BEEP_CHECK_C As String = "AUTO_SEND_BEEP_CHECK"
   Private Const AUTO_SEND_BEEP_ENABLE_C As String = "AUTO_SEND_BEEP_ENABLE"

   ''' <summary>
   ''' Text-box contents are saved as typed. Spaces around a value are lost on import because
   ''' get_parameter_value trims, so " 100 " comes back as "100".
   ''' </summary>
   Private Const AUTO_SEND_VALUE_C As String = "AUTO_SEND_VALUE"
   Private Const AUTO_REPEAT_C As String = "AUTO_REPEAT"

   Private Const WRITE_BUFFER_SIZE_C As String = "WRITE_BUFFER_SIZE"

   Private Const ENABLE_DATA_PARSER_CHECK_C As String = "ENABLE_DATA_PARSER_CHECK"
   Private Const ENABLE_DATA_PARSER_ENABLE_C As String = "ENABLE_DATA_PARSER_ENABLE"
   Private Const PACKET_SIZE_CHECK_C As String = "PACKET_SIZE_CHECK"
   Private Const PACKET_SIZE_ENABLE_C As String = "PACKET_SIZE_ENABLE"

   Private Const DATA_PACKET_LENGTH_C As String = "DATA_PACKET_LENGTH"

   Private Const START_BYTE_A_CHECK_C As String = "START_BYTE_A_CHECK"
   Private Const START_BYTE_A_ENABLE_C As String = "START_BYTE_A_ENABLE"
   Private Const DATA_PACKET_START_BYTE_A_C As String = "DATA_PACKET_START_BYTE_A"

   Private Const START_BYTE_B_CHECK_C As String = "START_BYTE_B_CHECK"
   Private Const START_BYTE_B_ENABLE_C As String = "START_BYTE_B_ENABLE"
   ''' <summary>
   ''' Declared among the start-byte keys, but export writes it first in the parser section. The
   ''' file order, not the order of declaration, decides when import applies it.
   ''' </summary>
   Private Const PARSER_DATA_FORMAT_C As String = "PARSER_DATA_FORMAT"
   Private Const DATA_PACKET_START_BYTE_B_C As String = "DATA_PACKET_START_BYTE_B"

   Private Const ENABLE_AUTO_RESPONSE_CHECK_C As String = "ENABLE_AUTO_RESPONSE_CHECK"
   Private Const ENABLE_AUTO_RESPONSE_ENABLE_C As String = "ENABLE_AUTO_RESPONSE_ENABLE"
   Private Const AUTO_RESPONSE_VALUE_C As String = "AUTO_RESPONSE_VALUE"

   Private Const READ_BUFFER_SIZE_C As String = "READ_BUFFER_SIZE"
   Private Const DISPLAY_DATA_FORMAT_C As String = "DISPLAY_DATA_FORMAT"

   Private Const DISPLAY_READ_DATA_CHECK_C As String = "DISPLAY_READ_DATA_CHECK"
   Private Const DISPLAY_READ_DATA_ENABLE_C As String = "DISPLAY_READ_DATA_ENABLE"

   Private Const DATA_TIME_STAMP_CHECK_C As String = "DATA_TIME_STAMP_CHECK"
   Private Const DATA_TIME_STAMP_ENABLE_C As String = "DATA_TIME_STAMP_ENABLE"

   ''' <summary>
   ''' Unlike the other keys, these two key strings end in "_C" in the file itself. Export and
   ''' import both go through these constants, so they match each other, but the strings must keep
   ''' this spelling for files already saved to load this setting.
   ''' </summary>
   Private Const SHOW_TX_RX_PREFIX_CHECK_C As String = "SHOW_TX_RX_PREFIX_CHECK_C"
   Private Const SHOW_TX_RX_PREFIX_ENABLE_C As String = "SHOW_TX_RX_PREFIX_ENABLE_C"
   Private Const WRITE_SIGNAL_EVENTS_CHECK_C As String = "WRITE_SIGNAL_EVENTS_CHECK"
   Private Const WRITE_SIGNAL_EVENTS_ENABLE_C As String = "WRITE_SIGNAL_EVENTS_ENABLE"

   Private Const INSERT_SPACE_BETWEEN_BYTES_CHECK_C As String = "INSERT_SPACE_BETWEEN_BYTES_CHECK"
   Private Const INSERT_SPACE_BETWEEN_BYTES_ENABLE_C As String = "INSERT_SPACE_BETWEEN_BYTES_ENABLE"

   Private Const INSERT_TAB_BETWEEN_BYTES_CHECK_C As String = "INSERT_TAB_BETWEEN_BYTES_CHECK"
   Private Const INSERT_TAB_BETWEEN_BYTES_ENABLE_C As String = "INSERT_TAB_BETWEEN_BYTES_ENABLE"

   Private Const INSERT_COMMA_BETWEEN_BYTES_CHECK_C As String = "INSERT_COMMA_BETWEEN_BYTES_CHECK"
   Private Const INSERT_COMMA_BETWEEN_BYTES_ENABLE_C As String = "INSERT_COMMA_BETWEEN_BYTES_ENABLE"

   Private Const INSERT_RETURN_BETWEEN_BYTES_CHECK_C As String = "INSERT_RETURN_BETWEEN_BYTES_CHECK"
   Private Const INSERT_RETURN_BETWEEN_BYTES_ENABLE_C As String = "INSERT_RETURN_BETWEEN_BYTES_ENABLE"

   Private Const IGNORE_0_31_ASCII_CODE_CHECK_C As String = "IGNORE_0_31_ASCII_CODE_CHECK"
   Private Const IGNORE_0_31_ASCII_CODE_ENABLE_C As String = "IGNORE_0_31_ASCII_CODE_ENABLE"
   Private Const IGNORE_CR_ASCII_CODE_CHECK_C As String = "IGNORE_CR_ASCII_CODE_CHECK"
   Private Const IGNORE_CR_ASCII_CODE_ENABLE_C As String = "IGNORE_CR_ASCII_CODE_ENABLE"
   Private Const IGNORE_LF_ASCII_CODE_CHECK_C As String = "IGNORE_LF_ASCII_CODE_CHECK"
   Private Const IGNORE_LF_ASCII_CODE_ENABLE_C As String = "IGNORE_LF_ASCII_CODE_ENABLE"

   Private Const DELETE_RX_BUFFER_BY_ASCII_CODE_DEL_CHECK_C As String = "DELETE_RX_BUFFER_BY_ASCII_CODE_DEL_CHECK"
   Private Const DELETE_RX_BUFFER_BY_ASCII_CODE_DEL_ENABLE_C As String = "DELETE_RX_BUFFER_BY_ASCII_CODE_DEL_ENABLE"
   Private Const DELETE_RX_BUFFER_BY_ASCII_CODE_XXX_CHECK_C As String = "DELETE_RX_BUFFER_BY_ASCII_CODE_XXX_CHECK"
   Private Const DELETE_RX_BUFFER_BY_ASCII_CODE_XXX_ENABLE_C As String = "DELETE_RX_BUFFER_BY_ASCII_CODE_XXX_ENABLE"
   ''' <summary>
   ''' Key for the contents of a text box rather than a check-box state. It is written and matched
   ''' the same way as the other keys.
   ''' </summary>
   Private Const DELETE_RX_BUFFER_BY_ASCII_CODE As String = "DELETE_RX_BUFFER_BY_ASCII_CODE"

   ''' <summary>
   ''' Asks for a target file and, when the dialog gives a name, writes the current control states
   ''' to it. OpenMode.Output replaces an existing file rather than appending, so the file holds a
   ''' single snapshot. Check boxes are written through Str, whose text set_parameters later
   ''' compares with "True". Text boxes and combo boxes are written as their Text.
   ''' </summary>
   Public Sub export_settings()
      Try
         With RS232_Terminal
            ' Cleared first, as on import, so a cancelled dialog leaves the name empty and nothing
            ' is written.
            .SaveFileDialog1.FileName = ""
            ' The import dialog filters on the same .rst extension, so exported files are listed
            ' there.
            .SaveFileDialog1.Filter = "Export Settings (*.rst)|*.rst"
            .SaveFileDialog1.ShowDialog()
            If (.SaveFileDialog1.FileName <> "") Then
               ' File number 1 is shared with import_settings, so it must be closed again on every
               ' path. FileClose below and the one in the handler do this.
               FileOpen(1, .SaveFileDialog1.FileName, OpenMode.Output)
               ' The version line goes first. Because set_parameters applies lines in file order,
               ' any version warning appears before other controls change.
               PrintLine(1, RS232_TERMINAL_VERSION_C & " : " & version.getVersion())
               'General Setup
               PrintLine(1, "")
               ' Port settings are saved as the Text each control shows, and import puts back
               ' exactly that text without checking it against the control's list of choices.
               PrintLine(1, COM_PORT_C & " : " & .RS232_PortName.Text)
               PrintLine(1, BAUD_RATE_C & " : " & .RS232_BaudRate.Text)
               PrintLine(1, DATA_BITS_C & " : " & .RS232_DataBits.Text)
               PrintLine(1, STOP_BITS_C & " : " & .RS232_StopBits.Text)
               PrintLine(1, PARITY_C & " : " & .RS232_Parity.Text)
               PrintLine(1, HANDSHAKE_C & " : " & .RS232_Handshake.Text)
               'Send Settings
               PrintLine(1, "")
               ' write_data_format is written as it stands. On import only the exact values
               ' "ASCII", "HEX" and "INT" select a write-format radio button; any other text
               ' leaves the current selection.
               PrintLine(1, WRITE_DATA_FORMAT_C & " : " & write_data_format)
               ' set_parameters checks the box only when the trimmed value is exactly "True". Any
               ' other value, including an empty one, unchecks it.
               PrintLine(1, CLEAR_TX_BUFFER_CHECK_C & " : " & Str(.CheckBox_Clear_TX_BufferAsSent.Checked))
               ' Enabled is saved next to Checked, so a box the form had greyed out is greyed out
               ' again after import.
               PrintLine(1, CLEAR_TX_BUFFER_ENABLE_C & " : " & Str(.CheckBox_Clear_TX_BufferAsSent.Enabled))
               PrintLine(1, SEND_AS_YOU_TYPE_CHECK_C & " : " & Str(.CheckBox_Send_As_You_Type.Checked))
               PrintLine(1, SEND_AS_YOU_TYPE_ENABLE_C & " : " & Str(.CheckBox_Send_As_You_Type.Enabled))
               PrintLine(1, SEND_ON_CARRIAGE_RETURN_CHECK_C & " : " & Str(.CheckBox_Carriage_Return.Checked))
               PrintLine(1, SEND_ON_CARRIAGE_RETURN_ENABLE_C & " : " & Str(.CheckBox_Carriage_Return.Enabled))
               PrintLine(1, LOCAL_ECHO_CHECK_C & " : " & Str(.CheckBox_Echo_Sent_Data.Checked))
               PrintLine(1, LOCAL_ECHO_ENABLE_C & " : " & Str(.CheckBox_Echo_Sent_Data.Enabled))
               PrintLine(1, APPEND_CARRIAGE_RETURN_CHECK_C & " : " & Str(.CheckBox_Append_Carriage_Return.Checked))
               PrintLine(1, APPEND_CARRIAGE_RETURN_ENABLE_C & " : " & Str(.CheckBox_Append_Carriage_Return.Enabled))
               PrintLine(1, APPEND_NEW_LINE_CHECK_C & " : " & Str(.CheckBox_Append_New_Line_Feed.Checked))
               PrintLine(1, APPEND_NEW_LINE_ENABLE_C & " : " & Str(.CheckBox_Append_New_Line_Feed.Enabled))

               PrintLine(1, ENABLE_AUTO_SEND_CHECK_C & " : " & Str(.CheckBox_Auto_Send.Checked))
               PrintLine(1, ENABLE_AUTO_SEND_ENABLE_C & " : " & Str(.CheckBox_Auto_Send.Enabled))

               PrintLine(1, AUTO_SEND_BEEP_CHECK_C & " : " & Str(.CheckBox_Auto_Send_Beep.Checked))
               PrintLine(1, AUTO_SEND_BEEP_ENABLE_C & " : " & Str(.CheckBox_Auto_Send_Beep.Enabled))

               ' The value is everything after the first colon of the line, so colons inside the
               ' text survive the round trip. For example, "AUTO_SEND_VALUE : A:B" reads back as
               ' "A:B".
               PrintLine(1, AUTO_SEND_VALUE_C & " : " & .TextBox_Auto_Send_Value.Text)
               PrintLine(1, AUTO_REPEAT_C & " : " & .TextBox_Auto_Repeat.Text)

               ' Buffer sizes are saved and restored as text; neither direction checks them as
               ' numbers here.
               PrintLine(1, WRITE_BUFFER_SIZE_C & " : " & .RS232_WriteBufferSize.Text)


               'Data Format Parser
               PrintLine(1, "")
               ' The parser format is written before the parser's check-box lines. Because import
               ' applies lines in file order, the combo box text is set before those check boxes
               ' change.
               PrintLine(1, PARSER_DATA_FORMAT_C & " : " & .ComboBox_Parser_Data_Format.Text)
               PrintLine(1, ENABLE_DATA_PARSER_CHECK_C & " : " & Str(.CheckBox_EnableDataFormatParser.Checked))
               PrintLine(1, ENABLE_DATA_PARSER_ENABLE_C & " : " & Str(.CheckBox_EnableDataFormatParser.Enabled))

               PrintLine(1, PACKET_SIZE_CHECK_C & " : " & Str(.CheckBox_PacketSize.Checked))
               PrintLine(1, PACKET_SIZE_ENABLE_C & " : " & Str(.CheckBox_PacketSize.Enabled))
               ' The packet length and the start-byte boxes are saved as raw text, with no number
               ' or range check in either direction.
               PrintLine(1, DATA_PACKET_LENGTH_C & " : " & .TextBox_DataPacketLength.Text)

               PrintLine(1, START_BYTE_A_CHECK_C & " : " & Str(.CheckBox_Start_Byte_I.Checked))
               PrintLine(1, START_BYTE_A_ENABLE_C & " : " & Str(.CheckBox_Start_Byte_I.Enabled))

               PrintLine(1, DATA_PACKET_START_BYTE_A_C & " : " & .TextBox_StartPacket_Byte_I.Text)

               PrintLine(1, START_BYTE_B_CHECK_C & " : " & Str(.CheckBox_Start_Byte_II.Checked))
               PrintLine(1, START_BYTE_B_ENABLE_C & " : " & Str(.CheckBox_Start_Byte_II.Enabled))

               PrintLine(1, DATA_PACKET_START_BYTE_B_C & " : " & .TextBox_StartPacket_Byte_II.Text)

               'Auto Respose to packet
               PrintLine(1, ENABLE_AUTO_RESPONSE_CHECK_C & " : " & Str(.CheckBox_Enable_Auto_Response.Checked))
               PrintLine(1, ENABLE_AUTO_RESPONSE_ENABLE_C & " : " & Str(.CheckBox_Enable_Auto_Response.Enabled))

               PrintLine(1, AUTO_RESPONSE_VALUE_C & " : " & .TextBox_Auto_Response.Text)

               'Read Setings
               PrintLine(1, READ_BUFFER_SIZE_C & " : " & .RS232_ReadBufferSize.Text)

               'Display Settings
               PrintLine(1, "")
               ' Handled like write_data_format, but on import it selects one of the read-format
               ' radio buttons.
               PrintLine(1, DISPLAY_DATA_FORMAT_C & " : " & display_data_format)
               PrintLine(1, DISPLAY_READ_DATA_CHECK_C & " : " & Str(.RS232_DisplayReadData_Check.Checked))
               PrintLine(1, DISPLAY_READ_DATA_ENABLE_C & " : " & Str(.RS232_DisplayReadData_Check.Enabled))

               PrintLine(1, DATA_TIME_STAMP_CHECK_C & " : " & Str(.CheckBox_Time_Stamp.Checked))
               PrintLine(1, DATA_TIME_STAMP_ENABLE_C & " : " & Str(.CheckBox_Time_Stamp.Enabled))

               PrintLine(1, SHOW_TX_RX_PREFIX_CHECK_C & " : " & Str(.CheckBox_TX_RX_Prefix.Checked))
               PrintLine(1, SHOW_TX_RX_PREFIX_ENABLE_C & " : " & Str(.CheckBox_TX_RX_Prefix.Enabled))

               PrintLine(1, WRITE_SIGNAL_EVENTS_CHECK_C & " : " & Str(.CheckBox_Write_Signal_Events.Checked))
               PrintLine(1, WRITE_SIGNAL_EVENTS_ENABLE_C & " : " & Str(.CheckBox_Write_Signal_Events.Enabled))

               PrintLine(1, INSERT_SPACE_BETWEEN_BYTES_CHECK_C & " : " & Str(.CheckBox_InsertSpaceBetweenBytes.Checked))
               PrintLine(1, INSERT_SPACE_BETWEEN_BYTES_ENABLE_C & " : " & Str(.CheckBox_InsertSpaceBetweenBytes.Enabled))

               PrintLine(1, INSERT_TAB_BETWEEN_BYTES_CHECK_C & " : " & Str(.CheckBox_InsertTabBetweenBytes.Checked))
               PrintLine(1, INSERT_TAB_BETWEEN_BYTES_ENABLE_C & " : " & Str(.CheckBox_InsertTabBetweenBytes.Enabled))

               PrintLine(1, INSERT_COMMA_BETWEEN_BYTES_CHECK_C & " : " & Str(.CheckBox_InsertCommaBetweenBytes.Checked))
               PrintLine(1, INSERT_COMMA_BETWEEN_BYTES_ENABLE_C & " : " & Str(.CheckBox_InsertCommaBetweenBytes.Enabled))

               PrintLine(1, INSERT_RETURN_BETWEEN_BYTES_CHECK_C & " : " & Str(.CheckBox_InsertReturnBetweenBytes.Checked))
               PrintLine(1, INSERT_RETURN_BETWEEN_BYTES_ENABLE_C & " : " & Str(.CheckBox_InsertReturnBetweenBytes.Enabled))

               ' Each separator and ignore option is a separate check box with its own pair of
               ' lines. Nothing here enforces a combination between them, and import restores
               ' whatever combination was saved.
               PrintLine(1, IGNORE_0_31_ASCII_CODE_CHECK_C & " : " & Str(.CheckBox_Ignore_ASCII_Symbol.Checked))
               PrintLine(1, IGNORE_0_31_ASCII_CODE_ENABLE_C & " : " & Str(.CheckBox_Ignore_ASCII_Symbol.Enabled))

               PrintLine(1, IGNORE_CR_ASCII_CODE_CHECK_C & " : " & Str(.CheckBox_Ignore_CR.Checked))
               PrintLine(1, IGNORE_CR_ASCII_CODE_ENABLE_C & " : " & Str(.CheckBox_Ignore_CR.Enabled))

               PrintLine(1, IGNORE_LF_ASCII_CODE_CHECK_C & " : " & Str(.CheckBox_Ignore_LF.Checked))
               PrintLine(1, IGNORE_LF_ASCII_CODE_ENABLE_C & " : " & Str(.CheckBox_Ignore_LF.Enabled))

               PrintLine(1, DELETE_RX_BUFFER_BY_ASCII_CODE_DEL_CHECK_C & " : " & Str(.CheckBox_Delete_RX_Buffer_ASCII_Code.Checked))
               PrintLine(1, DELETE_RX_BUFFER_BY_ASCII_CODE_DEL_ENABLE_C & " : " & Str(.CheckBox_Delete_RX_Buffer_ASCII_Code.Enabled))

               PrintLine(1, DELETE_RX_BUFFER_BY_ASCII_CODE_XXX_CHECK_C & " : " & Str(.CheckBox_Delete_by_ASCII_Code_XXX.Checked))
               PrintLine(1, DELETE_RX_BUFFER_BY_ASCII_CODE_XXX_ENABLE_C & " : " & Str(.CheckBox_Delete_by_ASCII_Code_XXX.Enabled))

               ' The last setting. File order only decides the order in which import applies the
               ' lines, so a new key works wherever it is written, as long as set_parameters tests
               ' the same constant.
               PrintLine(1, DELETE_RX_BUFFER_BY_ASCII_CODE & " : " & .TextBox_Clear_RX_Buffer_ASCII_Code.Text)


               ' Closing writes out the buffered lines and frees file number 1 for the next import
               ' or export.
               FileClose(1)
            End If
         End With
      Catch ex As Exception
         ' A file that cannot be written, such as one another program holds open, is released and
         ' reported, so the settings are not taken as saved.
         FileClose(1)
         ' ex.Message gives the system's reason. If the failure comes after FileOpen, the lines
         ' already printed stay in the file.
         MsgBox(ex.Message, MsgBoxStyle.Exclamation, "File Error")
      End Try
   End Sub

   ''' <summary>
   ''' Asks for an .rst file and applies it line by line to RS232_Terminal's controls. Every line,
   ''' blank ones included, is split into key and value and passed to set_parameters. Unknown keys
   ''' are ignored, and a key that appears twice ends with the value of its last line. Controls with
   ''' no line in the file keep their current state, so an older or partial file changes only what
   ''' it names.
   ''' </summary>
   Public Sub import_settings()
      Dim text_line As String
      Dim parameter_type As String
      Dim parameter_value As String
      Try
         With RS232_Terminal
            ' Cleared for the same reason as in export_settings: ShowDialog's result is not
            ' checked, and only a non-empty name starts the import.
            .OpenFileDialog1.FileName = ""
            .OpenFileDialog1.Filter = "Import Settings (*.rst)|*.rst"
            .OpenFileDialog1.ShowDialog()
            If (.OpenFileDialog1.FileName <> "") Then
               ' Uses file number 1, the same number export_settings uses.
               FileOpen(1, .OpenFileDialog1.FileName, OpenMode.Input)
               ' An empty file ends the loop at once and changes nothing.
               Do Until EOF(1)
                  text_line = LineInput(1)
                  ' A blank line gives an empty key and value, which match no constant. A
                  ' non-empty line without a colon makes get_parameter_value throw, so the import
                  ' ends at that line.
                  parameter_type = get_parameter_type(text_line)
                  parameter_value = get_parameter_value(text_line)
                  ' Each setting is applied as soon as its line is read. Setting Checked raises
                  ' the box's CheckedChanged event when the value changes, so any handler on the
                  ' form runs during the import. Each ENABLE line follows its CHECK line in the
                  ' file, so Enabled is set last.
                  set_parameters(parameter_type, parameter_value)
               Loop
               ' Frees file number 1 so a later import or export can open it.
               FileClose(1)
            End If
         End With
      Catch ex As Exception
         ' A line that cannot be read or applied ends the import here; the lines before it stay
         ' applied. The file is released for the next import or export.
         FileClose(1)
         ' The message is fixed, so the actual reason, such as a line without a colon, is not
         ' shown.
         MsgBox("An error occured while opening the file!", MsgBoxStyle.Exclamation, "File Error")
      End Try
   End Sub

   ''' <summary>
   ''' Returns the trimmed text before the first colon of the line. With no colon it returns the
   ''' whole line, trimmed, and an empty line gives an empty string.
   ''' </summary>
   Public Function get_parameter_type(text_line As String) As String
      Dim written_text As String = ""
      Dim i = 0
      Dim text_len = 0
      ' Only the empty-line branch keeps this trimmed copy; the loop overwrites it on its first
      ' pass.
      written_text = Trim(text_line)
      ' The length is taken from the untrimmed line, because the loop indexes into text_line
      ' itself.
      text_len = text_line.Length
      If (text_len > 0) Then
         i = 0
         ' Left(text_line, i) ends in a colon exactly when character i is the first colon, and at
         ' that point written_text still holds the i - 1 characters before it. For "BAUD_RATE :
         ' 9600" the colon is character 11, the loop stops at i = 11 with written_text =
         ' "BAUD_RATE ", and Trim gives "BAUD_RATE". At i = 0 the test looks at an empty string
         ' and never stops the loop.
         Do Until (Right(Left(text_line, i), 1) = ":")
            written_text = Left(text_line, i)
            i = i + 1
            ' Without a colon the loop runs past the last character. At i = text_len written_text
            ' becomes the whole line, then i exceeds the length and the loop ends.
            If (i > text_len) Then
               Exit Do
            End If
         Loop
         get_parameter_type = Trim(written_text)
      Else
         get_parameter_type = Trim(written_text)
      End If
   End Function

   ''' <summary>
   ''' Returns the trimmed text after the first colon. It repeats get_parameter_type's search to
   ''' find where the key ends and takes the rest of the line, so later colons stay in the value.
   ''' </summary>
   Public Function get_parameter_value(text_line As String) As String
      Dim written_text As String = ""
      Dim i = 0
      Dim text_len = 0
      written_text = Trim(text_line)
      text_len = text_line.Length
      If (text_len > 0) Then
         i = 0
         ' The same search as in get_parameter_type; it stops with written_text holding the
         ' characters before the first colon.
         Do Until (Right(Left(text_line, i), 1) = ":")
            written_text = Left(text_line, i)
            i = i + 1
            If (i > text_len) Then
               Exit Do
            End If
         Loop
         ' Takes the last text_len - (key length + 1) characters, which skips the key and the
         ' colon. For "BAUD_RATE : 9600", 16 - (10 + 1) = 5 gives " 9600", trimmed to "9600".
         ' Without a colon written_text is the whole line, the count becomes -1, and Right throws,
         ' which ends import_settings at that line.
         written_text = Right(text_line, text_len - (written_text.Length + 1))
         get_parameter_value = Trim(written_text)
      Else
         get_parameter_value = Trim(written_text)
      End If
   End Function

   ''' <summary>
   ''' Applies one key-value pair to the control the key names. Each key has its own If, and the
   ''' constant strings all differ, so at most one branch acts. Unknown keys, including the empty
   ''' key from blank lines, fall through and do nothing. Values are not checked against what the
   ''' control accepts.
   ''' </summary>
   Public Sub set_parameters(parameter_type As String, parameter_value As String)
      With RS232_Terminal

         ' The version line only warns. The remaining lines are still applied whatever the
         ' comparison gives.
         If (parameter_type = RS232_TERMINAL_VERSION_C) Then
            ' An exact string comparison, so any difference in the version text raises the
            ' message. A file with no version line raises none.
            If (parameter_value <> version.getVersion()) Then
               MsgBox("The imported settings version is " & parameter_value & " while the application one is " & version.getVersion() & ". Please check for the settings before opening the Terminal connection and export it to the new version format.", MsgBoxStyle.Information, "Info")
            End If
         End If
         If (parameter_type = COM_PORT_C) Then
            ' Port settings are assigned as text, with no check here that the text is one of the
            ' control's choices.
            .RS232_PortName.Text = parameter_value
         End If
         If (parameter_type = BAUD_RATE_C) Then
            .RS232_BaudRate.Text = parameter_value
         End If
         If (parameter_type = DATA_BITS_C) Then
            .RS232_DataBits.Text = parameter_value
         End If
         If (parameter_type = STOP_BITS_C) Then
            .RS232_StopBits.Text = parameter_value
         End If
         If (parameter_type = PARITY_C) Then
            .RS232_Parity.Text = parameter_value
         End If
         If (parameter_type = HANDSHAKE_C) Then
            .RS232_Handshake.Text = parameter_value
         End If
         If (parameter_type = WRITE_DATA_FORMAT_C) Then
            ' A recognised value sets exactly one of the three write-format radio buttons. Any
            ' other text leaves the current selection unchanged.
            If (parameter_value = "ASCII") Then
               .RadioButton_ASCII_Write_Format.Checked = True
            End If
            If (parameter_value = "HEX") Then
               .RadioButton_Hex_Write_Format.Checked = True
            End If
            If (parameter_value = "INT") Then
               .RadioButton_Int_Write_Format.Checked = True
            End If
         End If
         If (parameter_type = CLEAR_TX_BUFFER_CHECK_C) Then
            ' Only the exact text "True" checks the box. "False", an empty value or anything else
            ' unchecks it, so a mistyped value turns the option off rather than keeping it.
            If (parameter_value = "True") Then
               .CheckBox_Clear_TX_BufferAsSent.Checked = True
            Else
               .CheckBox_Clear_TX_BufferAsSent.Checked = False
            End If
         End If
         If (parameter_type = CLEAR_TX_BUFFER_ENABLE_C) Then
            ' The same rule for Enabled: anything but "True" disables the box. A disabled box
            ' keeps its imported Checked state, but the user cannot change it.
            If (parameter_value = "True") Then
               .CheckBox_Clear_TX_BufferAsSent.Enabled = True
            Else
               .CheckBox_Clear_TX_BufferAsSent.Enabled = False
            End If
         End If
         If (parameter_type = SEND_AS_YOU_TYPE_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Send_As_You_Type.Checked = True
            Else
               .CheckBox_Send_As_You_Type.Checked = False
            End If
         End If
         If (parameter_type = SEND_AS_YOU_TYPE_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Send_As_You_Type.Enabled = True
            Else
               .CheckBox_Send_As_You_Type.Enabled = False
            End If
         End If


         If (parameter_type = SEND_ON_CARRIAGE_RETURN_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Carriage_Return.Checked = True
            Else
               .CheckBox_Carriage_Return.Checked = False
            End If
         End If
         If (parameter_type = SEND_ON_CARRIAGE_RETURN_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Carriage_Return.Enabled = True
            Else
               .CheckBox_Carriage_Return.Enabled = False
            End If
         End If

         If (parameter_type = LOCAL_ECHO_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Echo_Sent_Data.Checked = True
            Else
               .CheckBox_Echo_Sent_Data.Checked = False
            End If
         End If
         If (parameter_type = LOCAL_ECHO_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Echo_Sent_Data.Enabled = True
            Else
               .CheckBox_Echo_Sent_Data.Enabled = False
            End If
         End If

         If (parameter_type = APPEND_CARRIAGE_RETURN_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Append_Carriage_Return.Checked = True
            Else
               .CheckBox_Append_Carriage_Return.Checked = False
            End If
         End If
         If (parameter_type = APPEND_CARRIAGE_RETURN_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Append_Carriage_Return.Enabled = True
            Else
               .CheckBox_Append_Carriage_Return.Enabled = False
            End If
         End If

         If (parameter_type = APPEND_NEW_LINE_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Append_New_Line_Feed.Checked = True
            Else
               .CheckBox_Append_New_Line_Feed.Checked = False
            End If
         End If
         If (parameter_type = APPEND_NEW_LINE_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Append_New_Line_Feed.Enabled = True
            Else
               .CheckBox_Append_New_Line_Feed.Enabled = False
            End If
         End If

         If (parameter_type = ENABLE_AUTO_SEND_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Auto_Send.Checked = True
            Else
               .CheckBox_Auto_Send.Checked = False
            End If
         End If
         If (parameter_type = ENABLE_AUTO_SEND_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Auto_Send.Enabled = True
            Else
               .CheckBox_Auto_Send.Enabled = False
            End If
         End If

         If (parameter_type = AUTO_SEND_BEEP_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Auto_Send_Beep.Checked = True
            Else
               .CheckBox_Auto_Send_Beep.Checked = False
            End If
         End If
         If (parameter_type = AUTO_SEND_BEEP_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Auto_Send_Beep.Enabled = True
            Else
               .CheckBox_Auto_Send_Beep.Enabled = False
            End If
         End If

         ' The auto-send text arrives trimmed of surrounding spaces, so a value that needs leading
         ' or trailing spaces does not survive the round trip.
         If (parameter_type = AUTO_SEND_VALUE_C) Then
            .TextBox_Auto_Send_Value.Text = parameter_value
         End If
         If (parameter_type = AUTO_REPEAT_C) Then
            .TextBox_Auto_Repeat.Text = parameter_value
         End If

         ' Restored as text only, with no numeric check in this method.
         If (parameter_type = WRITE_BUFFER_SIZE_C) Then
            .RS232_WriteBufferSize.Text = parameter_value
         End If

         If (parameter_type = ENABLE_DATA_PARSER_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_EnableDataFormatParser.Checked = True
            Else
               .CheckBox_EnableDataFormatParser.Checked = False
            End If
         End If
         If (parameter_type = ENABLE_DATA_PARSER_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_EnableDataFormatParser.Enabled = True
            Else
               .CheckBox_EnableDataFormatParser.Enabled = False
            End If
         End If

         If (parameter_type = PACKET_SIZE_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_PacketSize.Checked = True
            Else
               .CheckBox_PacketSize.Checked = False
            End If
         End If
         If (parameter_type = PACKET_SIZE_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_PacketSize.Enabled = True
            Else
               .CheckBox_PacketSize.Enabled = False
            End If
         End If
         ' The packet length is assigned as raw text; nothing here checks that it is a number or
         ' in range.
         If (parameter_type = DATA_PACKET_LENGTH_C) Then
            .TextBox_DataPacketLength.Text = parameter_value
         End If


         If (parameter_type = START_BYTE_A_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Start_Byte_I.Checked = True
            Else
               .CheckBox_Start_Byte_I.Checked = False
            End If
         End If
         If (parameter_type = START_BYTE_A_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Start_Byte_I.Enabled = True
            Else
               .CheckBox_Start_Byte_I.Enabled = False
            End If
         End If

         ' The start-byte text is restored as written, whatever format it uses.
         If (parameter_type = DATA_PACKET_START_BYTE_A_C) Then
            .TextBox_StartPacket_Byte_I.Text = parameter_value
         End If

         If (parameter_type = START_BYTE_B_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Start_Byte_II.Checked = True
            Else
               .CheckBox_Start_Byte_II.Checked = False
            End If
         End If
         If (parameter_type = START_BYTE_B_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Start_Byte_II.Enabled = True
            Else
               .CheckBox_Start_Byte_II.Enabled = False
            End If
         End If

         If (parameter_type = DATA_PACKET_START_BYTE_B_C) Then
            .TextBox_StartPacket_Byte_II.Text = parameter_value
         End If
         If (parameter_type = PARSER_DATA_FORMAT_C) Then
            .ComboBox_Parser_Data_Format.Text = parameter_value
         End If

         If (parameter_type = ENABLE_AUTO_RESPONSE_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Enable_Auto_Response.Checked = True
            Else
               .CheckBox_Enable_Auto_Response.Checked = False
            End If
         End If
         If (parameter_type = ENABLE_AUTO_RESPONSE_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Enable_Auto_Response.Enabled = True
            Else
               .CheckBox_Enable_Auto_Response.Enabled = False
            End If
         End If

         ' Like the auto-send value, the response text loses its surrounding spaces and keeps any
         ' colons after the first.
         If (parameter_type = AUTO_RESPONSE_VALUE_C) Then
            .TextBox_Auto_Response.Text = parameter_value
         End If

         If (parameter_type = READ_BUFFER_SIZE_C) Then
            .RS232_ReadBufferSize.Text = parameter_value
         End If

         ' The same three values as the write format, here selecting one of the read-format radio
         ' buttons; other text leaves the current choice.
         If (parameter_type = DISPLAY_DATA_FORMAT_C) Then
            If (parameter_value = "ASCII") Then
               .RadioButton_ASCII_Read_Format.Checked = True
            End If
            If (parameter_value = "HEX") Then
               .RadioButton_Hexadecimal_Read_Format.Checked = True
            End If
            If (parameter_value = "INT") Then
               .RadioButton_Integer_Read_Format.Checked = True
            End If
         End If

         If (parameter_type = DISPLAY_READ_DATA_CHECK_C) Then
            If (parameter_value = "True") Then
               .RS232_DisplayReadData_Check.Checked = True
            Else
               .RS232_DisplayReadData_Check.Checked = False
            End If
         End If
         If (parameter_type = DISPLAY_READ_DATA_ENABLE_C) Then
            If (parameter_value = "True") Then
               .RS232_DisplayReadData_Check.Enabled = True
            Else
               .RS232_DisplayReadData_Check.Enabled = False
            End If
         End If

         If (parameter_type = DATA_TIME_STAMP_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Time_Stamp.Checked = True
            Else
               .CheckBox_Time_Stamp.Checked = False
            End If
         End If
         If (parameter_type = DATA_TIME_STAMP_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Time_Stamp.Enabled = True
            Else
               .CheckBox_Time_Stamp.Enabled = False
            End If
         End If

         ' Matches the "_C"-ending key strings that export writes for the prefix box.
         If (parameter_type = SHOW_TX_RX_PREFIX_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_TX_RX_Prefix.Checked = True
            Else
               .CheckBox_TX_RX_Prefix.Checked = False
            End If
         End If
         If (parameter_type = SHOW_TX_RX_PREFIX_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_TX_RX_Prefix.Enabled = True
            Else
               .CheckBox_TX_RX_Prefix.Enabled = False
            End If
         End If


         If (parameter_type = WRITE_SIGNAL_EVENTS_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Write_Signal_Events.Checked = True
            Else
               .CheckBox_Write_Signal_Events.Checked = False
            End If
         End If
         If (parameter_type = WRITE_SIGNAL_EVENTS_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Write_Signal_Events.Enabled = True
            Else
               .CheckBox_Write_Signal_Events.Enabled = False
            End If
         End If

         If (parameter_type = INSERT_SPACE_BETWEEN_BYTES_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_InsertSpaceBetweenBytes.Checked = True
            Else
               .CheckBox_InsertSpaceBetweenBytes.Checked = False
            End If
         End If
         If (parameter_type = INSERT_SPACE_BETWEEN_BYTES_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_InsertSpaceBetweenBytes.Enabled = True
            Else
               .CheckBox_InsertSpaceBetweenBytes.Enabled = False
            End If
         End If

         If (parameter_type = INSERT_TAB_BETWEEN_BYTES_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_InsertTabBetweenBytes.Checked = True
            Else
               .CheckBox_InsertTabBetweenBytes.Checked = False
            End If
         End If
         If (parameter_type = INSERT_TAB_BETWEEN_BYTES_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_InsertTabBetweenBytes.Enabled = True
            Else
               .CheckBox_InsertTabBetweenBytes.Enabled = False
            End If
         End If

         If (parameter_type = INSERT_COMMA_BETWEEN_BYTES_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_InsertCommaBetweenBytes.Checked = True
            Else
               .CheckBox_InsertCommaBetweenBytes.Checked = False
            End If
         End If
         If (parameter_type = INSERT_COMMA_BETWEEN_BYTES_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_InsertCommaBetweenBytes.Enabled = True
            Else
               .CheckBox_InsertCommaBetweenBytes.Enabled = False
            End If
         End If

         If (parameter_type = INSERT_RETURN_BETWEEN_BYTES_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_InsertReturnBetweenBytes.Checked = True
            Else
               .CheckBox_InsertReturnBetweenBytes.Checked = False
            End If
         End If
         If (parameter_type = INSERT_RETURN_BETWEEN_BYTES_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_InsertReturnBetweenBytes.Enabled = True
            Else
               .CheckBox_InsertReturnBetweenBytes.Enabled = False
            End If
         End If


         ' Each If tests one key, so reordering these blocks changes nothing. Reordering lines in
         ' the file changes the order in which controls are set.
         If (parameter_type = IGNORE_0_31_ASCII_CODE_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Ignore_ASCII_Symbol.Checked = True
            Else
               .CheckBox_Ignore_ASCII_Symbol.Checked = False
            End If
         End If
         If (parameter_type = IGNORE_0_31_ASCII_CODE_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Ignore_ASCII_Symbol.Enabled = True
            Else
               .CheckBox_Ignore_ASCII_Symbol.Enabled = False
            End If
         End If

         If (parameter_type = IGNORE_CR_ASCII_CODE_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Ignore_CR.Checked = True
            Else
               .CheckBox_Ignore_CR.Checked = False
            End If
         End If
         If (parameter_type = IGNORE_CR_ASCII_CODE_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Ignore_CR.Enabled = True
            Else
               .CheckBox_Ignore_CR.Enabled = False
            End If
         End If

         If (parameter_type = IGNORE_LF_ASCII_CODE_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Ignore_LF.Checked = True
            Else
               .CheckBox_Ignore_LF.Checked = False
            End If
         End If
         If (parameter_type = IGNORE_LF_ASCII_CODE_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Ignore_LF.Enabled = True
            Else
               .CheckBox_Ignore_LF.Enabled = False
            End If
         End If

         If (parameter_type = DELETE_RX_BUFFER_BY_ASCII_CODE_DEL_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Delete_RX_Buffer_ASCII_Code.Checked = True
            Else
               .CheckBox_Delete_RX_Buffer_ASCII_Code.Checked = False
            End If
         End If
         If (parameter_type = DELETE_RX_BUFFER_BY_ASCII_CODE_DEL_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Delete_RX_Buffer_ASCII_Code.Enabled = True
            Else
               .CheckBox_Delete_RX_Buffer_ASCII_Code.Enabled = False
            End If
         End If

         If (parameter_type = DELETE_RX_BUFFER_BY_ASCII_CODE_XXX_CHECK_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Delete_by_ASCII_Code_XXX.Checked = True
            Else
               .CheckBox_Delete_by_ASCII_Code_XXX.Checked = False
            End If
         End If
         If (parameter_type = DELETE_RX_BUFFER_BY_ASCII_CODE_XXX_ENABLE_C) Then
            If (parameter_value = "True") Then
               .CheckBox_Delete_by_ASCII_Code_XXX.Enabled = True
            Else
               .CheckBox_Delete_by_ASCII_Code_XXX.Enabled = False
            End If
         End If

         ' The last key. The code in the box is assigned as text and is not checked here.
         If (parameter_type = DELETE_RX_BUFFER_BY_ASCII_CODE) Then
            .TextBox_Clear_RX_Buffer_ASCII_Code.Text = parameter_value
         End If
      End With
   End Sub

End Module
