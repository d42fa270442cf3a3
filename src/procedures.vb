' Drives the terminal window: it fills the setting lists and defaults, lists the serial ports,
' opens and closes SerialPort1, sends typed text as ASCII, hex or integer bytes, echoes it into
' the receive view, keeps the message length and counters, saves and opens log files, and applies
' colour and font choices. The receive view is kept as one RTF string, received_text, that
' RS232_Clear_RX_Buffer rebuilds with a header and that Add_RX_Buffer_Text extends just before its
' closing brace. RS232_Clear_RX_Buffer must therefore run before any Add_RX_Buffer_Text call. The
' colour words \cf0 to \cf4 point into the colour table written by that header.
Imports System.IO
Imports System.IO.Ports

Module procedures
    ''' <summary>
    ''' Needs at least one port name: with none, GetPortNames gives an empty array, and reading its
    ''' first element throws. Load_Initialization catches that and shows its no-ports message.
    ''' </summary>
    Public Sub Set_Active_Port()
        With RS232_Terminal
            .RS232_PortName.Items.Clear()
            Dim portnames() As String
            portnames = SerialPort.GetPortNames()
            ' The first name that GetPortNames returns becomes the shown choice, before the list
            ' is filled.
            .RS232_PortName.Text = portnames(LBound(portnames))

            For Each port As String In portnames
                .RS232_PortName.Items.Add(port)
            Next
            ' The port name is copied now so the port has a name even before
            ' RS232_set_port_parameters copies it again on open.
            .SerialPort1.PortName = .RS232_PortName.Text

        End With

    End Sub

    ''' <summary>
    ''' Adds items without clearing the lists first, so a second call would duplicate every entry;
    ''' it is meant for a single run when the window loads.
    ''' </summary>
    Public Sub Load_Initialization()

        Try
            With RS232_Terminal

                .TabPage1.Text = "Port Settings"
                .TabPage2.Text = "Write Settings"
                .TabPage3.Text = "Read Settings"
                .TabPage4.Text = "Display"

                ' Str puts a leading space before a positive number, so these texts read "
                ' 115200", " 8" and " 1"; the numeric conversions in RS232_set_port_parameters
                ' still read them.
                .RS232_BaudRate.Text = Str(115200)
                .RS232_Parity.Text = "None"
                .RS232_DataBits.Text = Str(8)
                .RS232_StopBits.Text = Str(1)
                .RS232_Handshake.Text = "None"

                .RS232_BaudRate.Items.Add("50")
                .RS232_BaudRate.Items.Add("75")
                .RS232_BaudRate.Items.Add("110")
                .RS232_BaudRate.Items.Add("134")
                .RS232_BaudRate.Items.Add("150")
                .RS232_BaudRate.Items.Add("200")
                .RS232_BaudRate.Items.Add("300")
                .RS232_BaudRate.Items.Add("600")
                .RS232_BaudRate.Items.Add("1200")
                .RS232_BaudRate.Items.Add("1800")
                .RS232_BaudRate.Items.Add("2400")
                .RS232_BaudRate.Items.Add("4800")
                .RS232_BaudRate.Items.Add("9600")
                .RS232_BaudRate.Items.Add("19200")
                .RS232_BaudRate.Items.Add("38400")
                .RS232_BaudRate.Items.Add("57600")
                .RS232_BaudRate.Items.Add("115200")

                .RS232_Parity.Items.Add("None")
                .RS232_Parity.Items.Add("Odd")
                .RS232_Parity.Items.Add("Even")
                .RS232_Parity.Items.Add("Mark")
                .RS232_Parity.Items.Add("Space")

                ' Data bits are added as integers rather than strings; RS232_set_port_parameters
                ' reads only the box text.
                .RS232_DataBits.Items.Add(5)
                .RS232_DataBits.Items.Add(7)
                .RS232_DataBits.Items.Add(8)

                .RS232_StopBits.Items.Add("1")
                .RS232_StopBits.Items.Add("2")

                .RS232_Handshake.Items.Add("None")
                .RS232_Handshake.Items.Add("XOnXOff")

                'Statistics
                Statistics.Label_MessageLength.Text = "0"

                'Write and Read Options
                .RS232_ReadBufferSize.Text = "1024"
                .RS232_WriteBufferSize.Text = "1024"
                ' These sizes differ from the 1024 shown in the boxes, but
                ' RS232_set_port_parameters replaces them with the box values each time the port
                ' opens.
                .SerialPort1.ReadBufferSize = 16000
                .SerialPort1.WriteBufferSize = 1024
                .RS232_DisplayReadData_Check.Checked = True
                .CheckBox_InsertSpaceBetweenBytes.Checked = True
                ' Starts in the closed state, with the same control states that RS232_ClosePort
                ' sets.
                .ToolStripButton_ClosePort.Enabled = False
                .ToolStripMenuItem_ClosePort.Enabled = False
                .StatusMessage.Text = "Port Status: Close"
                .GroupBox_WriteText.Enabled = False
                .GroupBox_read_Message.Enabled = False
                .GroupBox_Handshake.Enabled = False
                .TextBox_Auto_Send_Value.Text = "1000"
                .CheckBox_Auto_Send.Enabled = False
                .CheckBox_Auto_Send_Beep.Enabled = False
                .TextBox_Auto_Send_Value.Enabled = False
                .Label_Auto_Send.Enabled = False

                'Initialization interface settings
                font_size = 10
                ' font_size is shared with Initialize_Interface_Settings and
                ' RS232_Clear_RX_Buffer.
                Interface_Settings.ComboBox_Font_Size.Text = Str(font_size)
                Dim font_size_count As Integer
                font_size_count = 10
                ' Steps by 2 from 10, so the list holds 10, 12 and so on up to 24, eight sizes; 26
                ' fails the bound of 25.
                Do While font_size_count <= 25
                    Interface_Settings.ComboBox_Font_Size.Items.Add(Str(font_size_count))
                    font_size_count = font_size_count + 2
                Loop

                ' Black and Blue defaults match the \cf0 and \cf1 words set for RX and TX further
                ' down, in the same way Initialize_Interface_Settings maps them.
                Interface_Settings.ComboBox_RX_Color.Text = "Black"
                Interface_Settings.ComboBox_RX_Color.Items.Add("Black")
                Interface_Settings.ComboBox_RX_Color.Items.Add("Red")
                Interface_Settings.ComboBox_RX_Color.Items.Add("Green")
                Interface_Settings.ComboBox_RX_Color.Items.Add("Blue")
                Interface_Settings.ComboBox_RX_Color.Items.Add("White")

                Interface_Settings.ComboBox_TX_Color.Text = "Blue"
                Interface_Settings.ComboBox_TX_Color.Items.Add("Black")
                Interface_Settings.ComboBox_TX_Color.Items.Add("Red")
                Interface_Settings.ComboBox_TX_Color.Items.Add("Green")
                Interface_Settings.ComboBox_TX_Color.Items.Add("Blue")
                Interface_Settings.ComboBox_TX_Color.Items.Add("White")

                font_type = "Courier New"
                Interface_Settings.ComboBox_Font_Type.Text = font_type
                Interface_Settings.ComboBox_Font_Type.Items.Add("Times New Roman")
                Interface_Settings.ComboBox_Font_Type.Items.Add("Arial")
                Interface_Settings.ComboBox_Font_Type.Items.Add("Courier New")

                Interface_Settings.ComboBox_BackColor.Text = "White"
                Interface_Settings.ComboBox_BackColor.Items.Add("White")
                Interface_Settings.ComboBox_BackColor.Items.Add("Black")
                Interface_Settings.ComboBox_BackColor.Items.Add("Green")

                'Initialized Default data format to hex
                .RadioButton_Hex_Write_Format.Checked = True


                RS232_Terminal.Text = "RS232 Terminal " + getVersion()
                ParsingOptions_Disable()

                .ToolStripMenuItem_ClearRXBuffer.Enabled = False
                .ToolStripMenuItem_ClearTXBuffer.Enabled = False
                .ToolStripMenuItem_SaveLogData.Enabled = False

                ' Must be set before RS232_Clear_RX_Buffer, which writes RX_message_color when the
                ' packet-size option is checked.
                RX_message_color = "\cf0"
                TX_message_color = "\cf1"

                ' Builds the RTF header that every later Add_RX_Buffer_Text call extends.
                RS232_Clear_RX_Buffer(font_type, font_size)
                .CheckBox_Echo_Sent_Data.Checked = True
                Initialize_Statistics()

                'Look for the license reading file. If the file does not exist display the license
                If File.Exists("license_has_been_read.txt") Then
                Else
                    ' The marker file is looked up by relative path, so the working directory
                    ' decides whether it is found; ShowDialog blocks, so the port listing below
                    ' waits until the dialog closes.
                    License.ShowDialog()
                End If

                ' Runs last, so when no port exists every earlier setting is already in place
                ' before the exception reaches the Catch.
                Set_Active_Port()
            End With
        Catch ex As Exception
            ' Any exception in the Try block leads here, not only the one from an empty port list,
            ' and RS232_ClosePort then puts the controls into the closed state.
            MsgBox("No serial Ports have been found. No Port will be shown among the available ports.",
                   MsgBoxStyle.Information)
            RS232_ClosePort()
        End Try

    End Sub


    ''' <summary>
    ''' Resets the receive view to an empty RTF document in the given font and size. RTF counts size
    ''' in half-points, so size 10 gives "\fs20"; Trim removes the leading space Str adds. A font
    ''' name outside the three known ones leaves no font word, so the default font \f0 (Courier New)
    ''' applies.
    ''' </summary>
    Sub RS232_Clear_RX_Buffer(ByVal font_type_value As String, ByVal font_size_value As Integer)
        Dim font_type_rtf As String = ""
        Dim font_size_rtf As String = "\fs" + Trim(Str(font_size_value * 2))

        If (font_type_value = "Arial") Then
            font_type_rtf = " \f1"
        End If

        If (font_type_value = "Times New Roman") Then
            font_type_rtf = " \f2"
        End If

        If (font_type_value = "Courier New") Then
            font_type_rtf = " \f0"
        End If

        ' The colour table starts with an empty entry, so \cf0 is the default text colour, then
        ' \cf1 is (0,77,187), \cf2 is (0,176,80), \cf3 is (255,0,0) and \cf4 is white. The string
        ' ends in "}", which Add_RX_Buffer_Text relies on.
        received_text = "{\rtf1\ansi\ansicpg1252\deff0\deflang1031{\fonttbl{\f0\fnil\fcharset0 Courier New;}{\f1\fnil\fcharset0 Arial;}{\f2\fnil\fcharset0 Times New Roman;}} {\colortbl ;\red0\green77\blue187;\red0\green176\blue80;\red255\green0\blue0;\red255\green255\blue255;}" + font_type_rtf + font_size_rtf + "}"


        RS232_Terminal.Text_RX_Message.Rtf = received_text
        ' Parser state is reset together with the view, so packet counting starts again on an
        ' empty display.
        Initialize_Parser()

        'Append in case the parsing data option packet size is checked
        If (RS232_Terminal.CheckBox_PacketSize.Checked = True) Then
            ' With packet parsing on, the view starts on an "RX:" label, as it does after each
            ' echoed message.
            Add_RX_Buffer_Text("", "\par")
            Add_RX_Buffer_Text(" RX: ", "\b" + RX_message_color)
            Add_RX_Buffer_Text("", "\b0")
        End If

    End Sub

    Sub RS232_Clear_TX_Buffer()
        RS232_Terminal.Text_TX_Message.Text = ""
    End Sub


    ''' <summary>
    ''' Only the ASCII path sends the message argument; the hex and integer paths read
    ''' Text_TX_Message themselves. The echo shows the box text, so it must still be filled when the
    ''' echo runs.
    ''' </summary>
    Sub RS232_SendMessage(ByVal message As String)
        With RS232_Terminal


            If (.RadioButton_ASCII_Write_Format.Checked = True) Then
                RS232_SendMessage_ASCII(message)
            End If
            If (.RadioButton_Hex_Write_Format.Checked = True) Then
                RS232_SendMessage_Hex(message)
            End If
            If (.RadioButton_Int_Write_Format.Checked = True) Then
                RS232_SendMessage_Int(message)
            End If

            ' The echo is formatted by the read-format choice, not the write format: with
            ' hexadecimal reading, the text "4142" is shown as "0x41 0x42".
            If (.CheckBox_Echo_Sent_Data.Checked = True) Then
                Add_RX_Buffer_Text("", "\par")
                Add_RX_Buffer_Text("TX : ", "\b" + TX_message_color)
                If (.RadioButton_Hexadecimal_Read_Format.Checked = True) Then
                    ' The space before the text is taken by RTF as the delimiter of the control
                    ' word before it, so the text appears without it.
                    Add_RX_Buffer_Text(" " + Add_0x_to_Hex_data(.Text_TX_Message.Text), "\b0" + TX_message_color)
                Else
                    Add_RX_Buffer_Text(" " + .Text_TX_Message.Text, "\b0" + TX_message_color)
                End If

                ' Ends with an open "RX :" label so received data is appended after it.
                Add_RX_Buffer_Text("", "\par")
                Add_RX_Buffer_Text("RX : ", "\b" + RX_message_color)
                Add_RX_Buffer_Text("", "\b0" + RX_message_color)

            End If

            ' Clearing comes after the echo, because the echo reads the same box.
            If (.CheckBox_Clear_TX_BufferAsSent.Checked = True) Then
                RS232_Clear_TX_Buffer()
            End If


            ' Adds the length that ComputeMessageLength last wrote to the Statistics label, so
            ' that must have run on the current text. Val reads " 3" as 3.
            TX_Data_Counter = TX_Data_Counter + Val(Statistics.Label_MessageLength.Text)
            Update_Statistics()

        End With
    End Sub

    ''' <summary>
    ''' Parity and Handshake take the list index as the enum value, so the item order must stay
    ''' None, Odd, Even, Mark, Space (0 to 4) and None, XOnXOff (0, 1). Text not in the list gives
    ''' index -1, which the SerialPort setter rejects. Stop bits 1 and 2 map to StopBits.One and
    ''' StopBits.Two.
    ''' </summary>
    Sub RS232_set_port_parameters()

        With RS232_Terminal
            .SerialPort1.PortName = .RS232_PortName.Text
            .SerialPort1.BaudRate = Int(.RS232_BaudRate.Text)
            .SerialPort1.Parity = .RS232_Parity.Items.IndexOf(.RS232_Parity.Text)
            .SerialPort1.DataBits = Int(.RS232_DataBits.Text)
            .SerialPort1.StopBits = Int(.RS232_StopBits.Text)
            .SerialPort1.Handshake = .RS232_Handshake.Items.IndexOf(.RS232_Handshake.Text)
            .SerialPort1.ReadBufferSize = Int(.RS232_ReadBufferSize.Text)
            .SerialPort1.WriteBufferSize = Int(.RS232_WriteBufferSize.Text)
        End With
    End Sub

    Sub RS232_OpenPort()
        ' Runs before the Try, so a setting that SerialPort rejects throws to the caller and does
        ' not reach the error box below. With no port name it is skipped, so the no-port message
        ' below is shown.
        If RS232_Terminal.RS232_PortName.Text <> "" Then RS232_set_port_parameters()

        Try
            With RS232_Terminal
                ' Checked again inside the Try so an empty name shows the no-port message instead
                ' of an open attempt.
                If (.RS232_PortName.Text <> "") Then
                    ' Open throws if the port cannot be opened; the Catch shows the message and
                    ' none of the control changes below take place.
                    .SerialPort1.Open()
                    .StatusMessage.Text = "Port Status: Open"
                    ' These states are the reverse of what RS232_ClosePort sets; settings that
                    ' only apply on open are locked while the port stays open.
                    .RS232_Send_Button.Enabled = True
                    .ToolStripButton_ClosePort.Enabled = True
                    .ToolStripMenuItem_ClosePort.Enabled = True
                    .ToolStripMenuItem_OpenPort.Enabled = False
                    .ToolStripButton_OpenPort.Enabled = False
                    .GroupBox_WriteText.Enabled = True
                    .GroupBox_read_Message.Enabled = True
                    .GroupBox_Handshake.Enabled = True
                    .RS232_PortName.Enabled = False
                    .RS232_BaudRate.Enabled = False
                    .RS232_DataBits.Enabled = False
                    .RS232_StopBits.Enabled = False
                    .RS232_Parity.Enabled = False
                    .RS232_Handshake.Enabled = False
                    .RefreshPortToolStripMenuItem.Enabled = False
                    .RS232_ReadBufferSize.Enabled = False
                    .RS232_WriteBufferSize.Enabled = False
                    ' Only the auto-send checkbox is enabled here; its value box, beep option and
                    ' label stay disabled.
                    .CheckBox_Auto_Send.Enabled = True
                Else
                    MsgBox("Requested action can not be performed since no Port is Available.",
                           MsgBoxStyle.Critical,
                           "Error")
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message,
                   MsgBoxStyle.Critical,
                   "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Sends the whole box contents each time, not only the last character typed.
    ''' </summary>
    Sub RS232_SendAsYouType()
        With RS232_Terminal
            If (.CheckBox_Send_As_You_Type.Checked = True) Then
                RS232_SendMessage(.Text_TX_Message.Text)
            End If
        End With

    End Sub

    ''' <summary>
    ''' Returns every control to the closed state, including the grey status flags. It also stops
    ''' the auto-send timer and unchecks auto-send, so sending does not resume on the next open.
    ''' </summary>
    Sub RS232_ClosePort()

        Try
            With RS232_Terminal
                .SerialPort1.Close()
                .StatusMessage.Text = "Port Status: Close"
                .RS232_Send_Button.Enabled = False
                .ToolStripButton_ClosePort.Enabled = False
                .ToolStripMenuItem_ClosePort.Enabled = False
                .ToolStripMenuItem_OpenPort.Enabled = True
                .ToolStripButton_OpenPort.Enabled = True
                .GroupBox_WriteText.Enabled = False
                .GroupBox_read_Message.Enabled = False
                .GroupBox_Handshake.Enabled = False
                .Flag_CD.BackColor = Color.Gray
                .Flag_CTS.BackColor = Color.Gray
                .Flag_DSR.BackColor = Color.Gray
                .Flag_RI.BackColor = Color.Gray
                .RS232_PortName.Enabled = True
                .RS232_BaudRate.Enabled = True
                .RS232_DataBits.Enabled = True
                .RS232_StopBits.Enabled = True
                .RS232_Parity.Enabled = True
                .RS232_Handshake.Enabled = True
                .RefreshPortToolStripMenuItem.Enabled = True
                .RS232_ReadBufferSize.Enabled = True
                .RS232_WriteBufferSize.Enabled = True
                .CheckBox_Auto_Send.Enabled = False
                .CheckBox_Auto_Send.Checked = False
                .Timer_Auto_Send.Enabled = False
                .TextBox_Auto_Send_Value.Enabled = False
                .CheckBox_Auto_Send_Beep.Enabled = False
                .Label_Auto_Send.Enabled = False

            End With
        Catch ex As Exception
            MsgBox("The resources is already released", MsgBoxStyle.Information, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Each If tests one input/output pair on its own. Only the first character of ASCII input is
    ''' used ("AB" gives 65), and only the first two of hex input ("1F4" gives 31). Integer input
    ''' goes through Val, so "255" to hex gives "FF". Exceptions are dropped, so a failed conversion
    ''' leaves the output box as it was.
    ''' </summary>
    Sub DataConvertersion()


        Try
            With Data_Converter

                If (.Input_Int_RadioButton.Checked And .Output_Int_RadioButton.Checked) Then
                    .OutputData_Text.Text = "Identity"
                End If

                If (.Input_ASCII_RadioButton.Checked And .Output_Int_RadioButton.Checked) Then
                    .OutputData_Text.Text = Convert_ASCII_to_Int(.InputData_Text.Text)
                End If

                If (.Input_HEX_RadioButton.Checked And .Output_Int_RadioButton.Checked) Then
                    .OutputData_Text.Text = Convert_Hex_to_Int(.InputData_Text.Text)
                End If

                If (.Input_Int_RadioButton.Checked And .Output_ASCII_RadioButton.Checked) Then
                    .OutputData_Text.Text = Convert_Int_to_ASCII(Val(.InputData_Text.Text))
                End If

                If (.Input_ASCII_RadioButton.Checked And .Output_ASCII_RadioButton.Checked) Then
                    .OutputData_Text.Text = "Identity"
                End If

                If (.Input_ASCII_RadioButton.Checked And .Output_HEX_RadioButton.Checked) Then
                    .OutputData_Text.Text = Convert_ASCII_to_Hex(.InputData_Text.Text)
                End If


                If (.Input_Int_RadioButton.Checked And .Output_HEX_RadioButton.Checked) Then
                    .OutputData_Text.Text = Convert_Int_to_Hex(Val(.InputData_Text.Text))
                End If

                If (.Input_HEX_RadioButton.Checked And .Output_HEX_RadioButton.Checked) Then
                    .OutputData_Text.Text = "Identity"
                End If

                If (.Input_HEX_RadioButton.Checked And .Output_ASCII_RadioButton.Checked) Then
                    .OutputData_Text.Text = Convert_Hex_to_ASCII(.InputData_Text.Text)
                End If

            End With

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Writes the byte count of the current TX text to the Statistics label, which
    ''' RS232_SendMessage adds to TX_Data_Counter. Errors are dropped, leaving the last count.
    ''' </summary>
    Sub ComputeMessageLength()

        Try
            With RS232_Terminal
                If (.RadioButton_ASCII_Write_Format.Checked = True) Then
                    ComputeMessageLength_ASCII()
                End If

                If (.RadioButton_Hex_Write_Format.Checked = True) Then
                    ComputeMessageLength_Hex()
                End If

                If (.RadioButton_Int_Write_Format.Checked = True) Then
                    ComputeMessageLength_Int()
                End If
            End With

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Enables the packet-size and start-byte controls together; ParsingOptions_Disable below
    ''' reverses the same six controls.
    ''' </summary>
    Sub ParsingOptions_Enable()
        With RS232_Terminal
            .TextBox_DataPacketLength.Enabled = True
            .TextBox_StartPacket_Byte.Enabled = True
            .Label_Packet_Size.Enabled = True
            .Label_Start_Byte.Enabled = True
            .CheckBox_PacketSize.Enabled = True
            .CheckBox_Start_Byte.Enabled = True
        End With
    End Sub


    Sub ParsingOptions_Disable()
        With RS232_Terminal
            .TextBox_DataPacketLength.Enabled = False
            .TextBox_StartPacket_Byte.Enabled = False
            .Label_Packet_Size.Enabled = False
            .Label_Start_Byte.Enabled = False
            .CheckBox_PacketSize.Enabled = False
            .CheckBox_Start_Byte.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' Saves the plain text of the receive view, not its RTF, and overwrites an existing file. File
    ''' number 1 is shared with OpenLogFile, so only one of them may hold it at a time. No Try here,
    ''' so a write error reaches the caller.
    ''' </summary>
    Public Sub SaveLogFile()
        With RS232_Terminal
            ' Cleared first, as on open, so a cancelled dialog leaves the name empty.
            .SaveFileDialog1.FileName = ""
            .SaveFileDialog1.Filter = "Log File (*.log)|*.log"
            .SaveFileDialog1.ShowDialog()

            If (.SaveFileDialog1.FileName <> "") Then
                FileOpen(1, .SaveFileDialog1.FileName, OpenMode.Output)
                PrintLine(1, .Text_RX_Message.Text)
                FileClose(1)
            End If
        End With

    End Sub

    ''' <summary>
    ''' Reads the chosen file line by line into the viewer, ending each line with CrLf. Errors are
    ''' dropped.
    ''' </summary>
    Sub OpenLogFile()
        Dim line As String
        Try
            With RS232_Terminal
                ' Cleared before the dialog, so a cancelled dialog leaves the viewer empty and not
                ' shown.
                LogFileViewer.RichTextBox_LogFileViewer.Text = ""
                .OpenFileDialog1.FileName = ""
                .OpenFileDialog1.Filter = "Log File (*.log)|*.log| All Files (*.*)|*.*"
                .OpenFileDialog1.ShowDialog()
                If (.OpenFileDialog1.FileName <> "") Then
                    FileOpen(1, .OpenFileDialog1.FileName, OpenMode.Input)
                    While Not EOF(1)
                        line = LineInput(1)
                        LogFileViewer.RichTextBox_LogFileViewer.Text = LogFileViewer.RichTextBox_LogFileViewer.Text + line + ControlChars.CrLf
                    End While

                    LogFileViewer.Show()
                    FileClose(1)
                End If
            End With

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' In ASCII each character counts as one byte; Str adds a leading space that Val later ignores.
    ''' </summary>
    Public Sub ComputeMessageLength_ASCII()
        Statistics.Label_MessageLength.Text = Str(RS232_Terminal.Text_TX_Message.Text.Length)
    End Sub

    ''' <summary>
    ''' Integer format always sends a single byte, so any non-empty text counts as 1.
    ''' </summary>
    Public Sub ComputeMessageLength_Int()
        If Val(RS232_Terminal.Text_TX_Message.Text.Length) > 0 Then
            Statistics.Label_MessageLength.Text = "1"
        Else
            Statistics.Label_MessageLength.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Counts the bytes RS232_SendMessage_Hex will send, by the same walk. After trimming, it takes
    ''' two characters at a time, counts the pair only when it holds two non-space characters, then
    ''' drops them and trims again. "41 42 4" gives 2: "41" and "42" count, and the lone "4" does
    ''' not. A space inside a pair breaks it, so "4 1" gives 0. Each pass removes at least two
    ''' characters, so the loop ends well before its bound.
    ''' </summary>
    Public Sub ComputeMessageLength_Hex()
        Dim current_char As String
        Dim sends_hex As String = RS232_Terminal.Text_TX_Message.Text
        Dim counter As Integer
        Dim length As Integer
        sends_hex = Trim(sends_hex)
        length = sends_hex.Length
        counter = 0
        Statistics.Label_MessageLength.Text = Str(counter)

        For i As Integer = 1 To length
            current_char = Microsoft.VisualBasic.Left(sends_hex, 2)
            current_char = Trim(current_char)
            If (current_char.Length = 2) Then
                counter = counter + 1
            End If
            Statistics.Label_MessageLength.Text = Str(counter)

            If (sends_hex.Length < 2) Then
                Exit For
            Else
                ' Right with length minus 2 drops the first two characters; Trim then skips the
                ' spaces between pairs.
                sends_hex = Microsoft.VisualBasic.Right(sends_hex, sends_hex.Length - 2)
                sends_hex = Trim(sends_hex)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Walks the text exactly as ComputeMessageLength_Hex does, so the counted bytes and the sent
    ''' bytes agree. Each full pair is converted from hex to a value from 0 to 255 and written at
    ''' once as one byte. A lone trailing character is not sent.
    ''' </summary>
    Public Sub RS232_SendMessage_Hex(ByVal message As String)
        Dim buff(1) As Byte
        Dim current_char As String
        Dim sends_hex As String = RS232_Terminal.Text_TX_Message.Text
        Dim length As Integer
        sends_hex = Trim(sends_hex)
        length = sends_hex.Length

        For i As Integer = 1 To length
            current_char = Microsoft.VisualBasic.Left(sends_hex, 2)
            current_char = Trim(current_char)
            If (current_char.Length = 2) Then
                buff(1) = Convert_Hex_to_Int(current_char)
                ' The array has indexes 0 and 1; one byte is written, starting at offset 1.
                RS232_Terminal.SerialPort1.Write(buff, 1, 1)

            End If
            If (sends_hex.Length < 2) Then
                Exit For
            Else
                sends_hex = Microsoft.VisualBasic.Right(sends_hex, sends_hex.Length - 2)
                sends_hex = Trim(sends_hex)
            End If
        Next

    End Sub

    ''' <summary>
    ''' SerialPort converts the string to bytes with its Encoding setting.
    ''' </summary>
    Public Sub RS232_SendMessage_ASCII(ByVal message As String)
        RS232_Terminal.SerialPort1.Write(message)
    End Sub


    ''' <summary>
    ''' Sends one byte from the box, read with Val, e.g. "65" sends 65. A value outside 0 to 255
    ''' throws on the Byte assignment.
    ''' </summary>
    Public Sub RS232_SendMessage_Int(ByVal message As String)
        Dim buff2(1) As Byte
        buff2(1) = Val(RS232_Terminal.Text_TX_Message.Text)
        RS232_Terminal.SerialPort1.Write(buff2, 1, 1)
    End Sub

    ''' <summary>
    ''' Sets start_parsing_byte from the start-byte box in the chosen read format. ASCII uses the
    ''' code of the first character ("A" gives 65). Hex uses the first two characters ("0A" gives
    ''' 10). Integer converts the whole text. On an error the previous value stays.
    ''' </summary>
    Public Sub Compute_Parsing_Byte()
        Try
            With RS232_Terminal
                If (.RadioButton_ASCII_Read_Format.Checked = True) Then
                    start_parsing_byte = Convert_ASCII_to_Int(.TextBox_StartPacket_Byte.Text)
                End If

                If (.RadioButton_Hexadecimal_Read_Format.Checked = True) Then
                    start_parsing_byte = Convert_Hex_to_Int(.TextBox_StartPacket_Byte.Text)
                End If

                If (.RadioButton_Integer_Read_Format.Checked = True) Then
                    start_parsing_byte = Int(.TextBox_StartPacket_Byte.Text)
                End If


            End With

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Removes the final "}", appends the control words and escaped text, closes the brace again
    ''' and reloads the whole document into the box. For example, "\par" then "\b\cf1" with "TX : "
    ''' adds "\par\b\cf1TX : ". Each call re-renders the full log. received_text must already end in
    ''' "}", as RS232_Clear_RX_Buffer leaves it.
    ''' </summary>
    Sub Add_RX_Buffer_Text(ByVal text_to_add As String, ByVal control_words As String)
        Dim spliter As String = Microsoft.VisualBasic.Left(received_text, received_text.Length - 1)
        ' The text is plain, so the RTF marks \, { and } in it are escaped.
        text_to_add = Replace(Replace(Replace(text_to_add, "\", "\\"), "{", "\{"), "}", "\}")
        ' A space right after a control word is read as its delimiter and not shown; text starting
        ' with a letter must follow a control word that ends in a digit or other non-letter.
        received_text = spliter + control_words + text_to_add + "}"
        RS232_Terminal.Text_RX_Message.Rtf = received_text
    End Sub

    ''' <summary>
    ''' Zeroes the RX, TX and signal-event counters and disables the clear-counters item. It then
    ''' refreshes the display through Update_Statistics.
    ''' </summary>
    Sub Initialize_Statistics()
        RX_Data_Counter = 0
        TX_Data_Counter = 0
        DSR_Event_Counter = 0
        CTS_Event_Counter = 0
        CDC_Event_Counter = 0
        RI_Event_Counter = 0
        RS232_Terminal.ClearCountersToolStripMenuItem.Enabled = False

        Update_Statistics()
    End Sub

    Sub Initialize_Parser()
        char_per_line = 0
        start_token_found = False
    End Sub

    ''' <summary>
    ''' Maps colour names to the \cf indexes of the header's colour table (Black \cf0, Blue \cf1,
    ''' Green \cf2, Red \cf3, White \cf4); an unknown name keeps the previous value. It then
    ''' rebuilds the receive view in the chosen font, which also clears the received data shown.
    ''' </summary>
    Sub Initialize_Interface_Settings()
        With Interface_Settings
            If (.ComboBox_RX_Color.Text = "Black") Then
                RX_message_color = "\cf0"
            End If

            If (.ComboBox_RX_Color.Text = "Blue") Then
                RX_message_color = "\cf1"
            End If

            If (.ComboBox_RX_Color.Text = "Green") Then
                RX_message_color = "\cf2"
            End If

            If (.ComboBox_RX_Color.Text = "Red") Then
                RX_message_color = "\cf3"
            End If

            If (.ComboBox_RX_Color.Text = "White") Then
                RX_message_color = "\cf4"
            End If

            If (.ComboBox_TX_Color.Text = "Black") Then
                TX_message_color = "\cf0"
                ' The TX box is plain text, so its colour is set on the control; RX colours apply
                ' only through RTF control words.
                RS232_Terminal.Text_TX_Message.ForeColor = Color.Black
            End If

            If (.ComboBox_TX_Color.Text = "Blue") Then
                TX_message_color = "\cf1"
                RS232_Terminal.Text_TX_Message.ForeColor = Color.Blue
            End If

            If (.ComboBox_TX_Color.Text = "Green") Then
                TX_message_color = "\cf2"
                RS232_Terminal.Text_TX_Message.ForeColor = Color.Green
            End If

            If (.ComboBox_TX_Color.Text = "Red") Then
                TX_message_color = "\cf3"
                RS232_Terminal.Text_TX_Message.ForeColor = Color.Red
            End If

            If (.ComboBox_TX_Color.Text = "White") Then
                TX_message_color = "\cf4"
                RS232_Terminal.Text_TX_Message.ForeColor = Color.White
            End If

            If (.ComboBox_BackColor.Text = "White") Then
                RS232_Terminal.Text_TX_Message.BackColor = Color.White
                RS232_Terminal.Text_RX_Message.BackColor = Color.White
            End If

            If (.ComboBox_BackColor.Text = "Black") Then
                RS232_Terminal.Text_TX_Message.BackColor = Color.Black
                RS232_Terminal.Text_RX_Message.BackColor = Color.Black
            End If

            If (.ComboBox_BackColor.Text = "Green") Then
                RS232_Terminal.Text_TX_Message.BackColor = Color.Green
                RS232_Terminal.Text_RX_Message.BackColor = Color.Green
            End If

            font_type = Trim(.ComboBox_Font_Type.Text)
            ' Val reads the leading-space text from the size list, e.g. " 12" gives 12.
            font_size = Val(.ComboBox_Font_Size.Text)


            RS232_Clear_RX_Buffer(font_type, font_size)

        End With

    End Sub

End Module
