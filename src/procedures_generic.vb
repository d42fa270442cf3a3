''' <summary>
''' Sets up and drives the serial terminal's forms: start-up fills the combo lists, applies stored
''' configuration and may replay a settings file, and the open and close routines switch SerialPort1
''' while flipping the port controls between two enabled states. Outgoing text goes through
''' RS232_SendMessage, which picks the ASCII, hex or integer encoder from the write-format radio
''' buttons, adds terminators, echoes into the receive window and updates TX_Data_Counter.
''' Load_Initialization must run before the first open, because RS232_set_port_parameters turns the
''' list positions of Parity and Handshake into enum values. Every file routine uses file number 1,
''' so they cannot be open at the same time.
''' </summary>
Module procedures_generic

    ''' <summary>
    ''' Rebuilds the port list from SerialPort.GetPortNames, selects the first name and copies it to
    ''' SerialPort1.PortName. With no ports the array is empty and indexing its lower bound throws,
    ''' so the caller's handler deals with it; in Load_Initialization that handler shows the "No
    ''' serial Ports" message.
    ''' </summary>
    Public Sub Set_Active_Port()
        Dim port_name As String
        Dim port_names() As String
        With RS232_Terminal
            ' Cleared first so that calling this again to refresh the list does not add duplicate
            ' names.
            .RS232_PortName.Items.Clear()
            port_names = System.IO.Ports.SerialPort.GetPortNames()
            ' The text is set before the list is filled; a ComboBox accepts text that is not yet
            ' among its items, so this order still shows the chosen name.
            .RS232_PortName.Text = port_names(LBound(port_names))
            For Each port_name In port_names
                .RS232_PortName.Items.Add(port_name)
            Next
            .SerialPort1.PortName = .RS232_PortName.Text
        End With
    End Sub

    ''' <summary>
    ''' Runs once at start-up. The counters, licence and display options are handled first, outside
    ''' any handler. All form setup then runs in one Try, so an exception at any step skips every
    ''' step after it and ends in the "No serial Ports" message and RS232_ClosePort. With no port
    ''' present, Set_Active_Port is such a step, so the clean-button setup and the settings-file
    ''' load are skipped.
    ''' </summary>
    Public Sub Load_Initialization()
        Dim i As Integer

        ' The received flag and the counter used by set_Wrong_Character_pressed start from zero.
        Variables.received_flag = 0
        Variables.wrong_char_format_counter = 0

        'check the license of the program and if the menu items must be enabled
        'based on licencing
        version.disable_inactive_options()
        check_license()

        'check if the Settings tabs have to be hidden 
        If Get_hide_settings_tabs_value() = HIDE_SETTING_TABS_TRUE_C Then
            set_hide_settings_tabs(True)
        Else
            set_hide_settings_tabs(False)
        End If

        'Chek if terminal should operate in terminal mode and set the menu
        'to the right mode
        If configuration_terminal_mode = TERMINAL_MODE_TRUE_C Then
            set_Terminal_Mode(True)
        Else
            set_Terminal_Mode(False)
        End If

        ' As in the two checks above, any stored value other than the TRUE constant selects the
        ' off state.
        If configuration_autoscroll_rx_data = AUTOSCROLL_RX_DATA_TRUE_C Then
            Set_RX_Text_autoscroll(True)
        Else
            Set_RX_Text_autoscroll(False)
        End If

        If configuration_show_line_numbers = SHOW_LINE_NUMBERS_TRUE_C Then
            RX_Text_set_line_number_enable(True)
        Else
            RX_Text_set_line_number_enable(False)
        End If

        set_colors()

        'set the font's properties used in the receiver window
        set_font(configuration_font_type, configuration_font_size)

        Try
            With RS232_Terminal

                .TabPage1.Text = "Port Settings"
                .TabPage2.Text = "Write Settings"
                .TabPage3.Text = "Read Settings"
                .TabPage4.Text = "Display"

                'Standard Settings
                .RS232_BaudRate.Text = Str(115200)
                .RS232_Parity.Text = "None"
                ' Str puts a leading space before a positive number, so the baud, data-bit and
                ' stop-bit boxes hold " 115200", " 8" and " 1" rather than the list entries; the
                ' numeric conversions in RS232_set_port_parameters still read them.
                .RS232_DataBits.Text = Str(8)
                .RS232_StopBits.Text = Str(1)
                .RS232_Handshake.Text = "None"

                '-------------------------------------------------------------------------------

                'Adding the standard options to RS232_Setting Menu

                'Adding Standard BaudRates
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

                'Adding Parity Options
                .RS232_Parity.Items.Add("None")
                ' Positions 0 to 4 of these names match the System.IO.Ports.Parity values None,
                ' Odd, Even, Mark and Space, and RS232_set_port_parameters uses the position as
                ' the enum value, so this order must not change.
                .RS232_Parity.Items.Add("Odd")
                .RS232_Parity.Items.Add("Even")
                .RS232_Parity.Items.Add("Mark")
                .RS232_Parity.Items.Add("Space")

                'Adding DataBits
                .RS232_DataBits.Items.Add(5)
                ' Data bits are added as integers, unlike the string items of the other lists;
                ' RS232_set_port_parameters reads only the box text, so either form works there.
                .RS232_DataBits.Items.Add(7)
                .RS232_DataBits.Items.Add(8)

                'Adding StopBits
                .RS232_StopBits.Items.Add("1")
                ' Converted with Int, "1" and "2" give 1 and 2, which are StopBits.One and
                ' StopBits.Two.
                .RS232_StopBits.Items.Add("2")

                'Adding Handshake
                .RS232_Handshake.Items.Add("None")
                ' Positions 0 and 1 equal Handshake.None and Handshake.XOnXOff; any new entry must
                ' follow the Handshake enum order, where RequestToSend is 2, for the position
                ' lookup to stay correct.
                .RS232_Handshake.Items.Add("XOnXOff")

                '-----------------------------------------------------------------------------------------------------------------

                'Set Carriage Return Enable by default
                .CheckBox_Carriage_Return.Checked = True
                .CheckBox_Append_Carriage_Return.Checked = False

                'Set the Read and Write Buffer Size
                .RS232_ReadBufferSize.Text = "1024"
                ' Both the text boxes and SerialPort1 get 1024, so the shown and the actual sizes
                ' agree even before the first open copies the boxes into the port.
                .RS232_WriteBufferSize.Text = "1024"

                .SerialPort1.ReadBufferSize = 1024
                .SerialPort1.WriteBufferSize = 1024

                'Set the Received Data to be visible by default
                .RS232_DisplayReadData_Check.Checked = True

                'Disable Buttons
                .ToolStripButton_ClosePort.Enabled = False
                .ToolStripMenuItem_ClosePort.Enabled = False

                'set the text to read only for receiver and sending window
                .fast_RX_Text.ReadOnly = True
                .Text_TX_Message.ReadOnly = True

                'Adding the standard options to Write Setting
                .ComboBox_Parser_Data_Format.Items.Add("ASCII")
                .ComboBox_Parser_Data_Format.Items.Add("Hexadecimal")
                .ComboBox_Parser_Data_Format.Items.Add("Integer")

                ' Compute_Parsing_Byte branches on this exact text, so the default must be spelled
                ' like one of the three items.
                .ComboBox_Parser_Data_Format.Text = "ASCII"

                'Disable Parser's Function to avoid wrong configuration
                ParsingOptions_Disable()

                'Adding the standard options to Auto_Send
                .TextBox_Auto_Send_Value.Text = "1000"

                'Adding the standard options to Auto_Repeat
                .TextBox_Auto_Repeat.Text = "100"

                'disable auto response
                Auto_Response_Disable()

                'Disable Time Stamp by default
                .CheckBox_Time_Stamp.Enabled = False

                'Disable Import File
                .ImportFileToolStripMenuItem.Enabled = False

                'Set the configuration RX text Color in the settings form
                Interface_Settings.ComboBox_RX_Color.Text = configuration_rx_color

                'Adding the standard options to RX_Color
                Interface_Settings.ComboBox_RX_Color.Items.Add("Black")
                ' Each settings combo gets its configured value as text before its option list is
                ' filled; a stored value that is not in the list still shows as it was saved.
                Interface_Settings.ComboBox_RX_Color.Items.Add("Red")
                Interface_Settings.ComboBox_RX_Color.Items.Add("Green")
                Interface_Settings.ComboBox_RX_Color.Items.Add("Blue")
                Interface_Settings.ComboBox_RX_Color.Items.Add("White")

                'Set the configuration Tx text Color in the settings form
                Interface_Settings.ComboBox_TX_Color.Text = configuration_tx_color

                'Adding the standard options to TX_Color
                Interface_Settings.ComboBox_TX_Color.Items.Add("Black")
                Interface_Settings.ComboBox_TX_Color.Items.Add("Red")
                Interface_Settings.ComboBox_TX_Color.Items.Add("Green")
                Interface_Settings.ComboBox_TX_Color.Items.Add("Blue")
                Interface_Settings.ComboBox_TX_Color.Items.Add("White")

                'Setting the bending font size to the settings form
                Interface_Settings.ComboBox_Font_Size.Text = Str(configuration_font_size)

                'Adding the standard options to Configuration Font Size
                For i = 10 To 25 Step 2
                    Interface_Settings.ComboBox_Font_Size.Items.Add(Str(i))
                Next i

                'configure the font type
                Interface_Settings.ComboBox_Font_Type.Text = configuration_font_type

                'Adding the standard options for comboBox Font Type
                Interface_Settings.ComboBox_Font_Type.Items.Add("Times New Roman")
                Interface_Settings.ComboBox_Font_Type.Items.Add("Arial")
                Interface_Settings.ComboBox_Font_Type.Items.Add("Courier New")

                'Setting the bending background color to the settings form
                Interface_Settings.ComboBox_BackColor.Text = configuration_background_color

                'Adding the standard options to Configuration Background Color
                Interface_Settings.ComboBox_BackColor.Items.Add("White")
                Interface_Settings.ComboBox_BackColor.Items.Add("Black")
                Interface_Settings.ComboBox_BackColor.Items.Add("Green")

                'Clear Rx and Tx window
                RS232_Clear_RX_Buffer()
                ' The receive window stays read-only until RS232_OpenPort makes it writable.
                RX_Text_set_read_only(True)

                'Adding information anbout the current version of the program
                RS232_Terminal.Text = "RS232 Terminal " + version.getVersion + "   - by  CyvoLia"

                'Disable Clear Buffer Functions in the Tool Menu
                .ToolStripMenuItem_ClearRXBuffer.Enabled = False
                .ToolStripMenuItem_ClearTXBuffer.Enabled = False
                .ToolStripMenuItem_SaveLogData.Enabled = False

                'Disable Reset Port in the Toolbar
                .ToolStrip_Reset_Port.Enabled = False

                'Disabling Hardware Control Leds until the port is open
                .DCD_LED_GREEN.Visible = False
                .CTS_LED_GREEN.Visible = False
                .DSR_LED_GREEN.Visible = False
                .RI_LED_GREEN.Visible = False

                'Initialize Counters
                Statistic_Functions.Initialize_Statistics()

                'Initialize the Active port menu
                Set_Active_Port()

                'Initialize the Tx and RX clean buttons 
                .ToolStripButton_TX_Clean.Enabled = False
                .ToolStripButton_RX_Clean.Enabled = False

                'load previeusly save settings
                Try
                    ' This inner handler gives a bad settings file its own message while the
                    ' standard settings remain, without reaching the outer "No serial Ports"
                    ' handler. NO_FILE_C marks that no start-up file is chosen;
                    ' Initialize_Interface_Settings stores it whenever the entered path does not
                    ' exist.
                    If configuration_start_up_configuration <> NO_FILE_C Then
                        Dim file As String
                        Dim parameter_type As String
                        Dim parameter_value As String

                        FileOpen(1, configuration_start_up_configuration, OpenMode.Input)
                        ' Each line is split into a parameter name and a value by
                        ' get_parameter_type and get_parameter_value and handed to set_parameters,
                        ' in file order.
                        Do Until EOF(1)
                            file = LineInput(1)
                            parameter_type = get_parameter_type(file)
                            parameter_value = get_parameter_value(file)
                            set_parameters(parameter_type, parameter_value)
                        Loop
                        FileClose(1)
                    End If
                Catch ex As Exception
                    ' Releases file number 1 so the other file routines can use it after a failed
                    ' read.
                    FileClose(1)
                    MsgBox("Loading the prefered settings failed, the standard ones will be used. Make sure that the settings file exist. ", MsgBoxStyle.Exclamation)
                    ' Parameters already applied from the file before the failure remain, and the
                    ' port controls are put into the closed state.
                    RS232_ClosePort()
                End Try
            End With

        Catch ex As Exception
            MsgBox("No serial Ports have been found. No Port will be shown among the available ones.", MsgBoxStyle.Information)
            RS232_ClosePort()
        End Try

    End Sub

    ''' <summary>
    ''' Counts wrong keys in the shared counter: the third press shows a first hint, the sixth shows
    ''' a second hint and resets the counter to zero, so hints come at presses 3 and 6, then 9 and
    ''' 12, and so on.
    ''' </summary>
    Public Sub set_Wrong_Character_pressed()
        wrong_char_format_counter += 1
        If wrong_char_format_counter = 3 Then
            MsgBox("You are pressing too many wrong keys! Make sure that the data format is the one you want or accepted by the parameter you are entering.", vbInformation, "Info")
        End If

        If wrong_char_format_counter = 6 Then
            MsgBox("Please make sure that the Data Format within the ""Write Settings Tab"" is correct or the parameter accepts the data you are entering.", vbInformation, "Info")
            wrong_char_format_counter = 0
        End If
    End Sub

    ''' <summary>
    ''' Sends one message and mirrors it in the receive window. The encoder is chosen by the checked
    ''' write-format radio button, then optional CR and LF are written as separate writes, the echo
    ''' is drawn, the TX buffer is optionally cleared and TX_Data_Counter is raised.
    ''' ComputeMessageLength receives only the message text, not the CR and LF. An exception at any
    ''' step, for example writing to a closed port, shows its text and skips the remaining steps, so
    ''' the counter is not raised for that message.
    ''' </summary>
    Public Sub RS232_SendMessage(ByVal message As String)
        Try

            With RS232_Terminal

                If .RadioButton_ASCII_Write_Format.Checked = True Then
                    RS232_SendMessage_ASCII(message)
                End If

                If .RadioButton_Hex_Write_Format.Checked = True Then
                    RS232_SendMessage_Hex(message)
                End If

                If .RadioButton_Int_Write_Format.Checked = True Then
                    RS232_SendMessage_Int(message)
                End If

                'Adding end of message at the end
                If .CheckBox_Append_Carriage_Return.Checked = True Then
                    ' CR is written before LF, so with both boxes checked the line ends with CR
                    ' LF.
                    RS232_Terminal.SerialPort1.Write(vbCr)
                End If

                If .CheckBox_Append_New_Line_Feed.Checked = True Then
                    RS232_Terminal.SerialPort1.Write(vbLf)
                End If

                ' Echo layout, traced: outside terminal mode with the prefix box checked it writes
                ' two new lines, "TX : " and the message; with the prefix unchecked it writes a
                ' new line, the message and another new line; in terminal mode without the prefix
                ' the message is appended to the current line.
                If .CheckBox_Echo_Sent_Data.Checked = True Then

                    'start new line only if not in terminal mode
                    If .ToolStripMenuItem_Terminal_Mode.Checked = False Then
                        RX_Text_new_line()
                    End If

                    If RS232_Terminal.CheckBox_TX_RX_Prefix.Checked = True Then
                        RX_Text_new_line()
                        RX_Text_append("TX : ", style_TX_label)
                    End If

                    If .RadioButton_Hex_Write_Format.Checked = True Then
                        ' Spaces are removed before Add_0x_to_Hex_data gets the digits, so "0A 1B"
                        ' and "0A1B" are echoed alike.
                        RX_Text_append(" " + Add_0x_to_Hex_data(Replace(message, " ", "")), style_TX_Text)
                    Else
                        RX_Text_append(message, style_TX_Text)
                    End If

                    If (RS232_Terminal.CheckBox_TX_RX_Prefix.Checked = False) And (.ToolStripMenuItem_Terminal_Mode.Checked = False) Then
                        RX_Text_new_line()
                    End If

                End If

                'Clear TX Buffer if Cleat TX Buffer As Sent is checked
                If .CheckBox_Clear_TX_BufferAsSent.Checked = True Then
                    RS232_Clear_TX_Buffer()
                End If

                'Increment Tx Message Counter
                TX_Data_Counter = TX_Data_Counter + ComputeMessageLength(message, "none")
            End With

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the settings controls into SerialPort1. Parity and Handshake come from the list
    ''' position of the shown text, so a text that is not in its list gives -1, which SerialPort
    ''' rejects with an exception that RS232_OpenPort reports as "Port is not Valid".
    ''' </summary>
    Public Sub RS232_set_port_parameters()
        With RS232_Terminal
            .SerialPort1.PortName = .RS232_PortName.Text
            .SerialPort1.BaudRate = Int(.RS232_BaudRate.Text)
            .SerialPort1.Parity = .RS232_Parity.Items.IndexOf(.RS232_Parity.Text)
            .SerialPort1.DataBits = Int(.RS232_DataBits.Text)
            .SerialPort1.StopBits = Int(.RS232_StopBits.Text)
            .SerialPort1.Handshake = .RS232_Handshake.Items.IndexOf(.RS232_Handshake.Text)
            ' SerialPort refuses buffer-size changes while the port is open, so these must be set
            ' before Open, which is why RS232_OpenPort calls this routine first.
            .SerialPort1.ReadBufferSize = Int(.RS232_ReadBufferSize.Text)
            .SerialPort1.WriteBufferSize = Int(.RS232_WriteBufferSize.Text)
        End With
    End Sub

    ''' <summary>
    ''' Opens SerialPort1 and switches the form to its open state. If Open throws, because the port
    ''' is in use or missing, control jumps to the handler before any control is changed, so the
    ''' form stays in its closed-port state.
    ''' </summary>
    Public Sub RS232_OpenPort()
        Try

            ' Parameters are copied from the controls on every open, so Reset_Port reopens with
            ' whatever the controls show at that moment. With no port name they are not copied, so
            ' the no-port message below is shown.
            If RS232_Terminal.RS232_PortName.Text <> "" Then RS232_set_port_parameters()
            With RS232_Terminal

                'Checking if a Port is Available before open the Port
                If .RS232_PortName.Text <> "" Then

                    'Activating SerialPort and enabling and  disabling all the corresponding buttons
                    .SerialPort1.Open()

                    'Activating Send Button
                    .RS232_Send_Button.Enabled = True

                    'Activating the Function Import File
                    .ImportFileToolStripMenuItem.Enabled = True

                    'Activate Close Port Option
                    .ToolStripButton_ClosePort.Enabled = True
                    .ToolStripMenuItem_ClosePort.Enabled = True

                    'Enable Reset Port Option
                    .ToolStrip_Reset_Port.Enabled = True

                    'Disable Open Port Option
                    .ToolStripMenuItem_OpenPort.Enabled = False
                    .ToolStripButton_OpenPort.Enabled = False

                    'Sending and Receiving Windows are Writable
                    .Text_TX_Message.ReadOnly = False
                    .fast_RX_Text.ReadOnly = False

                    'Disable  the Port Setting and Enable th Port Functions
                    .RS232_PortName.Enabled = False
                    ' The settings controls are locked while open because they are only read when
                    ' opening; new values take effect through a close and reopen.
                    .RS232_BaudRate.Enabled = False
                    .RS232_DataBits.Enabled = False
                    .RS232_StopBits.Enabled = False
                    .RS232_Parity.Enabled = False
                    .RS232_Handshake.Enabled = False

                    .RefreshPortToolStripMenuItem.Enabled = False
                    .ToolStripButton_Refresh.Enabled = False

                    .RS232_ReadBufferSize.Enabled = False
                    .RS232_WriteBufferSize.Enabled = False

                    'autosend
                    .CheckBox_Auto_Send.Enabled = True

                    'hide settings tabs
                    If get_hide_settings_tabs_state() = True Then
                        ' The settings panel is collapsed only while the port is open;
                        ' RS232_ClosePort shows it again under the same condition.
                        .SplitContainer1.Panel1Collapsed = True
                    End If

                    'Enable writing at the end of the Rx window
                    RX_Text_set_read_only(False)

                    'set the Focus on the TX_textbox
                    .Text_TX_Message.Focus()

                Else
                    ' Reached when no port name is shown, as after Set_Active_Port found no port.
                    MsgBox("Requested action can not be performed since no Port is Available.", MsgBoxStyle.Critical, "Error")
                End If

            End With

        Catch ex As Exception
            MsgBox("Port is not Valid", vbCritical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Passes the whole current content of the TX box to RS232_SendMessage on each call, so the
    ''' text is sent in full each time, not only the newest character.
    ''' </summary>
    Public Sub RS232_SendAsYouType()
        With RS232_Terminal
            If .CheckBox_Send_As_You_Type.Checked = True Then
                RS232_SendMessage(.Text_TX_Message.Text)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Close, clear the receive window, reopen; if the reopen fails, the port stays closed and the
    ''' controls stay in the closed-port state.
    ''' </summary>
    Public Sub Reset_Port()
        RS232_ClosePort()
        RS232_Clear_RX_Buffer()
        RS232_OpenPort()
    End Sub

    ''' <summary>
    ''' Closes SerialPort1 and returns every control that RS232_OpenPort changed to its closed-port
    ''' state, along with the DTR and RTS boxes and the signal LEDs. An exception at any step skips
    ''' the remaining resets and shows the information box.
    ''' </summary>
    Public Sub RS232_ClosePort()
        Try

            With RS232_Terminal

                'close the serial port 
                .SerialPort1.Close()

                'reset the ACK options
                .CheckBox_DTR.Checked = False
                ' Both boxes are unchecked so they read off for the next session.
                .CheckBox_RTS.Checked = False

                'Desactivating Send Button
                .RS232_Send_Button.Enabled = False

                'Desactivating the Function Import File
                .ImportFileToolStripMenuItem.Enabled = False

                'Disable Close Port Option
                .ToolStripButton_ClosePort.Enabled = False
                .ToolStripMenuItem_ClosePort.Enabled = False

                'Disable Reset Port Option
                .ToolStrip_Reset_Port.Enabled = False

                'Enable Open Port Option
                .ToolStripMenuItem_OpenPort.Enabled = True
                .ToolStripButton_OpenPort.Enabled = True

                'set Sending and Recieving Window to Read Only
                .Text_TX_Message.ReadOnly = True
                .fast_RX_Text.ReadOnly = True

                'reset the lead button to default
                .DCD_LED_GREEN.Visible = False
                .CTS_LED_GREEN.Visible = False
                .DSR_LED_GREEN.Visible = False
                .RI_LED_GREEN.Visible = False

                'Enable the Port Setting and disbale th Port Functions
                .RS232_PortName.Enabled = True
                .RS232_BaudRate.Enabled = True
                .RS232_DataBits.Enabled = True
                .RS232_StopBits.Enabled = True
                .RS232_Parity.Enabled = True
                .RS232_Handshake.Enabled = True

                .RefreshPortToolStripMenuItem.Enabled = True
                .ToolStripButton_Refresh.Enabled = True

                .RS232_ReadBufferSize.Enabled = True
                .RS232_WriteBufferSize.Enabled = True

                'disable settings tabs
                If get_hide_settings_tabs_state() = True Then
                    ' Restores the panel that RS232_OpenPort collapsed, under the same hide-tabs
                    ' condition.
                    .SplitContainer1.Panel1Collapsed = False
                End If

                'disable rx window 
                RX_Text_set_read_only(True)

            End With

        Catch ex As Exception
            MsgBox("The hardware resorses are already released", MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the converter output from its input for each pair of input and output radio buttons;
    ''' the three pairs with equal formats show "Identity" instead of converting. Any conversion
    ''' exception is swallowed, so the previous output text stays in place.
    ''' </summary>
    Public Sub DataConversion()
        Try

            With Tool_Data_Converter

                If .Input_Int_RadioButton.Checked = True And .Output_Int_RadioButton.Checked = True Then
                    .OutputData_Text.Text = "Identity"
                End If

                If .Input_ASCII_RadioButton.Checked = True And .Output_Int_RadioButton.Checked = True Then
                    ' CChar takes only the first character, so "AB" converts just "A".
                    .OutputData_Text.Text = CStr(Convert_ASCII_to_Int(CChar(.InputData_Text.Text)))
                End If

                If .Input_HEX_RadioButton.Checked = True And .Output_Int_RadioButton.Checked = True Then
                    .OutputData_Text.Text = CStr(Convert_Hex_to_Int(.InputData_Text.Text))
                End If

                If .Input_Int_RadioButton.Checked = True And .Output_ASCII_RadioButton.Checked = True Then
                    ' Val reads the leading number and stops at the first non-numeric character,
                    ' e.g. "65x" gives 65 and "" gives 0, before CInt makes it an integer.
                    .OutputData_Text.Text = CStr(Convert_Int_to_ASCII(CInt(Val(.InputData_Text.Text))))
                End If

                If .Input_ASCII_RadioButton.Checked = True And .Output_ASCII_RadioButton.Checked = True Then
                    .OutputData_Text.Text = "Identity"
                End If

                If .Input_ASCII_RadioButton.Checked = True And .Output_HEX_RadioButton.Checked = True Then
                    .OutputData_Text.Text = Convert_ASCII_to_Hex(CChar(.InputData_Text.Text))
                End If

                If .Input_Int_RadioButton.Checked = True And .Output_HEX_RadioButton.Checked = True Then
                    .OutputData_Text.Text = Convert_Int_to_Hex(CInt(Val(.InputData_Text.Text)))
                End If

                If .Input_HEX_RadioButton.Checked = True And .Output_HEX_RadioButton.Checked = True Then
                    .OutputData_Text.Text = "Identity"
                End If

                If .Input_HEX_RadioButton.Checked = True And .Output_ASCII_RadioButton.Checked = True Then
                    .OutputData_Text.Text = CStr(Convert_Hex_to_ASCII(.InputData_Text.Text))
                End If

            End With

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Turns on the packet-length and first start-byte controls. Echo of sent data is unchecked and
    ''' locked, and the second start byte's box and check box stay disabled here even though its
    ''' label is enabled.
    ''' </summary>
    Public Sub ParsingOptions_Enable()
        With RS232_Terminal
            .TextBox_DataPacketLength.Enabled = True
            .TextBox_StartPacket_Byte_I.Enabled = True
            .Label_Packet_Size.Enabled = True
            .Label_Start_Byte_I.Enabled = True
            .CheckBox_PacketSize.Enabled = True
            .CheckBox_Start_Byte_I.Enabled = True
            .CheckBox_Echo_Sent_Data.Enabled = False
            .CheckBox_Echo_Sent_Data.Checked = False
            .CheckBox_Start_Byte_II.Enabled = False
            .Label_Start_Byte_II.Enabled = True
            .TextBox_StartPacket_Byte_II.Enabled = False
            .ComboBox_Parser_Data_Format.Enabled = True
            .Label_Parser_Data_Format.Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' Disables every parser control and unchecks all their check boxes, so no parsing option stays
    ''' active while hidden; echo becomes selectable again but starts unchecked.
    ''' </summary>
    Public Sub ParsingOptions_Disable()
        With RS232_Terminal
            .TextBox_DataPacketLength.Enabled = False
            .TextBox_StartPacket_Byte_I.Enabled = False
            .Label_Packet_Size.Enabled = False
            .Label_Start_Byte_I.Enabled = False
            .CheckBox_PacketSize.Enabled = False
            .CheckBox_Start_Byte_I.Enabled = False
            .CheckBox_Echo_Sent_Data.Enabled = True
            .Label_Start_Byte_II.Enabled = False
            .TextBox_StartPacket_Byte_II.Enabled = False
            .CheckBox_Start_Byte_II.Enabled = False
            .CheckBox_PacketSize.Checked = False
            .CheckBox_Start_Byte_I.Checked = False
            .CheckBox_Echo_Sent_Data.Checked = False
            .CheckBox_Start_Byte_II.Checked = False
            .ComboBox_Parser_Data_Format.Enabled = False
            .Label_Parser_Data_Format.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' Asks for a file name and writes the receive window to it. The name is cleared first, so a
    ''' cancelled dialog leaves it empty and nothing is written. There is no handler here, so a
    ''' failure to open or write reaches the caller.
    ''' </summary>
    Public Sub SaveLogFile()
        With RS232_Terminal

            'Save and option to just save the log file but not clear it
            .SaveFileDialog1.FileName = ""
            .SaveFileDialog1.Filter = ("Log File (*.log)|*.log |Text File (*.txt)|*.txt |Reach Text File (*.rtf)|*.rtf")
            .SaveFileDialog1.ShowDialog()

            If .SaveFileDialog1.FileName <> "" Then

                FileOpen(1, .SaveFileDialog1.FileName, OpenMode.Output)
                ' FilterIndex is 1-based: the log and text choices write the plain text, the
                ' rich-text choice writes the Rtf markup, and PrintLine adds a line end after the
                ' content.
                If .SaveFileDialog1.FilterIndex = 1 Then
                    PrintLine(1, .fast_RX_Text.Text)
                End If

                If .SaveFileDialog1.FilterIndex = 2 Then
                    PrintLine(1, .fast_RX_Text.Text)
                End If

                If .SaveFileDialog1.FilterIndex = 3 Then
                    PrintLine(1, .fast_RX_Text.Rtf)
                End If

                FileClose(1)
            End If

        End With
    End Sub

    ''' <summary>
    ''' Reads a chosen file line by line into the log viewer, then shows the viewer. The viewer is
    ''' emptied first, and a cancelled dialog leaves the name empty so nothing is read. Any
    ''' exception is swallowed without a message.
    ''' </summary>
    Public Sub OpenLogFile()
        Try

            With RS232_Terminal

                Dim LineOfText As String
                LogFileViewer.RichTextBox_LogFileViewer.Text = ""

                .OpenFileDialog1.FileName = ""
                .OpenFileDialog1.Filter = ("Log File (*.log)|*.log |Text File (*.txt)|*.txt |Reach Text File (*.rtf)|*.rtf |All Files (*.*)|*.*")
                .OpenFileDialog1.ShowDialog()

                If .OpenFileDialog1.FileName <> "" Then

                    FileOpen(1, .OpenFileDialog1.FileName, OpenMode.Input)

                    Do Until EOF(1)
                        LineOfText = LineInput(1)
                        ' LineInput drops the line end, so vbCrLf is added back to keep the lines
                        ' apart.
                        LogFileViewer.RichTextBox_LogFileViewer.Text += LineOfText + vbCrLf
                    Loop
                    LogFileViewer.Show()

                    FileClose(1)

                End If


            End With

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Sends hex text as bytes, two digits at a time. The text is trimmed, the two leftmost
    ''' characters are sent if neither is a space, two characters are removed and the rest is
    ''' trimmed again, so spaces between pairs are optional. Example: "0A 1B" sends 0A, leaves "1B",
    ''' sends it, then stops on the empty rest. A lone trailing digit, as in "0A1", is not sent. The
    ''' loop bound is only an upper limit, since each pass removes two characters.
    ''' </summary>
    Public Sub RS232_SendMessage_Hex(ByVal message As String)
        Dim working_str As String
        Dim byte_str As String
        Dim str_length As Integer
        Dim data_array_1() As Byte
        ' ReDim(1) gives elements 0 and 1; only index 1 is filled, and Write sends one byte from
        ' offset 1.
        ReDim data_array_1(1)
        working_str = message
        working_str = Trim(working_str)
        str_length = working_str.Length

        For index As Integer = 1 To str_length

            byte_str = Left(working_str, 2)
            byte_str = Trim(byte_str)
            If byte_str.Length = 2 Then
                data_array_1(1) = CByte(Convert_Hex_to_Int(byte_str))
                'send the byte
                RS232_Terminal.SerialPort1.Write(data_array_1, 1, 1)
            End If
            If working_str.Length < 2 Then
                Exit Sub
            End If
            working_str = Right(working_str, working_str.Length - 2)
            working_str = Trim(working_str)

        Next
    End Sub

    ''' <summary>
    ''' SerialPort.Write(String) encodes the text through the port's Encoding, ASCII by default, and
    ''' adds no terminator.
    ''' </summary>
    Public Sub RS232_SendMessage_ASCII(ByVal message As String)
        RS232_Terminal.SerialPort1.Write(message)
    End Sub

    ''' <summary>
    ''' Sends space-separated decimal numbers as one byte each. Digits are gathered until a space,
    ''' converted with Convert.ToByte and sent; repeated spaces send nothing extra, and the last
    ''' number is sent after the loop. Example: "12 300" sends 12, then ToByte("300") overflows and
    ''' the handler reports index 2, value 300. Bytes sent before a failure stay sent. An empty
    ''' message reaches ToByte("") and reports index 1 with an empty value.
    ''' </summary>
    Public Sub RS232_SendMessage_Int(ByVal message As String)
        Dim SendIntegerData(1) As Byte

        Dim index As Integer
        Dim parse_str As String
        Dim converted_str As String
        Dim bit_str As String
        Dim total_data_nr As UInt64

        'clear buffer
        parse_str = ""
        converted_str = ""
        bit_str = ""
        total_data_nr = 0
        message = Trim(message)

        Try

            ' The bound runs to message.Length inclusive; at that index Right returns "", so the
            ' last pass adds nothing and the final number is handled after the loop.
            For index = 0 To message.Length

                'removte the precedent white spaces
                converted_str = Right(Trim(message), message.Length - index)
                bit_str = Left(converted_str, 1)

                If bit_str <> " " Then
                    parse_str = parse_str & bit_str
                Else
                    If parse_str.Length > 0 Then
                        total_data_nr += 1
                        SendIntegerData(1) = Convert.ToByte(parse_str)

                        'send the byte
                        RS232_Terminal.SerialPort1.Write(SendIntegerData, 1, 1)

                        'clear string for processing another integer
                        parse_str = ""
                    End If
                End If
            Next index

            total_data_nr += 1
            SendIntegerData(1) = Convert.ToByte(parse_str)

            'send the byte
            RS232_Terminal.SerialPort1.Write(SendIntegerData, 1, 1)

        Catch ex As Exception
            MsgBox("The integer should be smaller than 256. Index : " + Convert.ToString(total_data_nr) + "  Value : " + Convert.ToString(parse_str) + ".", vbExclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Converts the two start-byte boxes into start_parsing_byte_I and start_parsing_byte_II by the
    ''' parser format, then checks that each fits one byte: one character for ASCII, at most two
    ''' characters for hex, at most 255 for integers. If either fails, both values go to 0 and both
    ''' boxes are cleared, e.g. Integer "300". A conversion exception, such as empty or non-numeric
    ''' integer text, is swallowed silently, and a byte converted before the failing one keeps its
    ''' new value.
    ''' </summary>
    Public Sub Compute_Parsing_Byte()
        Try
            Dim value_is_too_big As Boolean = False
            With RS232_Terminal

                'first parse the strings containing the start parsing bytes using the selected data format and compute a combined integer
                '------------------------------------------------------------------------------------
                'compute the parsing byte in ASCII format
                If .ComboBox_Parser_Data_Format.Text = "ASCII" Then
                    start_parsing_byte_I = Convert_ASCII_to_Int(CChar(.TextBox_StartPacket_Byte_I.Text))
                    start_parsing_byte_II = Convert_ASCII_to_Int(CChar(.TextBox_StartPacket_Byte_II.Text))
                End If

                'convert the HEX bytes to integer
                If .ComboBox_Parser_Data_Format.Text = "Hexadecimal" Then
                    start_parsing_byte_I = Convert_Hex_to_Int(.TextBox_StartPacket_Byte_I.Text)
                    start_parsing_byte_II = Convert_Hex_to_Int(.TextBox_StartPacket_Byte_II.Text)
                End If

                'convert the integer strings to integer
                If .ComboBox_Parser_Data_Format.Text = "Integer" Then
                    start_parsing_byte_I = Convert.ToUInt16(.TextBox_StartPacket_Byte_I.Text)
                    start_parsing_byte_II = Convert.ToUInt16(.TextBox_StartPacket_Byte_II.Text)
                End If

                'checking if it is possible to represent the values on 1 byte
                If .ComboBox_Parser_Data_Format.Text = "ASCII" Then
                    ' The values were converted before this check, so the globals hold an
                    ' oversized value until the reset below.
                    If .TextBox_StartPacket_Byte_I.TextLength > 1 Then
                        value_is_too_big = True
                    End If
                    If .TextBox_StartPacket_Byte_II.TextLength > 1 Then
                        value_is_too_big = True
                    End If
                End If

                'checking if it is possible to represent the values on 1 byte
                If .ComboBox_Parser_Data_Format.Text = "Hexadecimal" Then
                    If .TextBox_StartPacket_Byte_I.TextLength > 2 Then
                        value_is_too_big = True
                    End If
                    If .TextBox_StartPacket_Byte_II.TextLength > 2 Then
                        value_is_too_big = True
                    End If
                End If

                'checking if it is possible to represent the values on 1 byte
                If .ComboBox_Parser_Data_Format.Text = "Integer" Then
                    If Convert.ToUInt16(.TextBox_StartPacket_Byte_I.Text) > 255 Then
                        value_is_too_big = True
                    End If
                    If Convert.ToUInt16(.TextBox_StartPacket_Byte_II.Text) > 255 Then
                        value_is_too_big = True
                    End If
                End If

                If value_is_too_big = True Then
                    MsgBox("The Parser Byte you have entered is not valid with the format you have selected. Each byte must be either one letter, one byte or an integer smaller than 256.", vbExclamation)
                    start_parsing_byte_I = 0
                    start_parsing_byte_II = 0
                    .TextBox_StartPacket_Byte_I.Text = ""
                    .TextBox_StartPacket_Byte_II.Text = ""
                End If

            End With
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Zeroes the per-line character count and clears the start-token flag, so parsing begins again
    ''' from a clean state.
    ''' </summary>
    Public Sub Initialize_Parser()
        char_per_line = 0
        start_token_found = False
    End Sub

    ''' <summary>
    ''' Copies the settings dialog into the configuration variables, stores them with
    ''' store_configuration, reapplies colours and font and clears the receive window. Every
    ''' variable is assigned before the store call, so it sees the full new set.
    ''' </summary>
    Public Sub Initialize_Interface_Settings()
        With Interface_Settings

            'check if the license should be shown or not
            If .CheckBox_Request_License_Agreement.Checked = True Then
                configuration_show_license = "YES"
            Else
                configuration_show_license = "NO"
            End If

            'check if the license has been accepted
            If .CheckBox_License_Accepted.Checked = True Then
                configuration_license_is_accepted = "ACCEPTED"
            Else
                configuration_license_is_accepted = "NOT_ACCEPTED"
            End If

            'check if settings tabs have to be hidden
            If .CheckBox_Hide_Setting_Tabs.Checked = True Then
                set_hide_settings_tabs(HIDE_SETTING_TABS_TRUE_C)
            Else
                set_hide_settings_tabs(HIDE_SETTING_TABS_FALSE_C)
            End If
            ' Keeps the main form's menu tick in step with the dialog check box.
            RS232_Terminal.TabsToolStrip_Hide_Setting_Tabs.Checked = .CheckBox_Hide_Setting_Tabs.Checked

            'check if the terminal should enter terminal mode
            set_Terminal_Mode(.CheckBox_Terminal_Mode.Checked)

            If .CheckBox_Autoscroll_RX_Data.Checked = True Then
                configuration_autoscroll_rx_data = AUTOSCROLL_RX_DATA_TRUE_C
            Else
                configuration_autoscroll_rx_data = AUTOSCROLL_RX_DATA_FALSE_C
            End If

            'check if line numbers have to be shown
            If .CheckBox_Show_Line_Numbers.Checked = True Then
                configuration_show_line_numbers = SHOW_LINE_NUMBERS_TRUE_C
                RX_Text_set_line_number_enable(True)
            Else
                configuration_show_line_numbers = SHOW_LINE_NUMBERS_FALSE_C
                RX_Text_set_line_number_enable(False)
            End If

            'connect start up settings file and only if it really exists
            If System.IO.File.Exists(.TextBox_Settings_File.Text) Then
                ' The raw text is checked for existence but the trimmed text is stored; a missing
                ' file stores NO_FILE_C and empties the box, so start-up skips the settings load.
                configuration_start_up_configuration = Trim(.TextBox_Settings_File.Text)
            Else
                configuration_start_up_configuration = NO_FILE_C
                .TextBox_Settings_File.Text = ""
            End If


            configuration_rx_color = .ComboBox_RX_Color.Text
            configuration_tx_color = .ComboBox_TX_Color.Text
            configuration_background_color = .ComboBox_BackColor.Text
            configuration_font_type = Trim(.ComboBox_Font_Type.Text)
            ' Val ignores the leading space the size list got from Str, so " 12" gives 12.
            configuration_font_size = CInt(Val(.ComboBox_Font_Size.Text))
            RX_Text_set_line_number_enable(.CheckBox_Show_Line_Numbers.Checked)

            store_configuration()
            set_colors()
            set_font(configuration_font_type, configuration_font_size)
            RS232_Clear_RX_Buffer()

        End With
    End Sub

    ''' <summary>
    ''' Makes the auto-response controls usable without checking the enable box, so nothing is sent
    ''' until the user checks it.
    ''' </summary>
    Public Sub Auto_Response_Enable()
        With RS232_Terminal
            .CheckBox_Enable_Auto_Response.Enabled = True
            .TextBox_Auto_Response.Enabled = True
            .Label_Auto_Response.Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' Unchecking here stops Send_Auto_Response from sending, because it tests this box.
    ''' </summary>
    Public Sub Auto_Response_Disable()
        With RS232_Terminal
            .CheckBox_Enable_Auto_Response.Enabled = False
            .CheckBox_Enable_Auto_Response.Checked = False
            .TextBox_Auto_Response.Enabled = False
            .Label_Auto_Response.Enabled = False
        End With
    End Sub

    ''' <summary>
    ''' When enabled, writes a notice line into the receive window, then sends the configured
    ''' response through RS232_SendMessage, so the current write format, terminators and echo
    ''' settings apply to it.
    ''' </summary>
    Public Sub Send_Auto_Response()
        With RS232_Terminal
            If .CheckBox_Enable_Auto_Response.Checked = True Then
                RX_Text_new_line()
                RX_Text_append("Auto response message has been sent.", style_Message_Text)
                RS232_SendMessage(.TextBox_Auto_Response.Text)
                RX_Text_new_line()
            End If
        End With
    End Sub

    Public Sub Hide_ACK_Signals()

    End Sub

    ''' <summary>
    ''' Reads a chosen text file line by line. In terminal mode each line is sent as its own
    ''' message; otherwise lines are appended to the TX box, and because LineInput drops line ends
    ''' they are joined with no separator. Any exception is swallowed without a message.
    ''' </summary>
    Public Sub Import_File()
        Try

            With RS232_Terminal

                Dim LineOfText As String

                .OpenFileDialog1.FileName = ""
                .OpenFileDialog1.Filter = ("Import File (*.txt)|*.txt")
                .OpenFileDialog1.ShowDialog()

                If .OpenFileDialog1.FileName <> "" Then

                    FileOpen(1, .OpenFileDialog1.FileName, OpenMode.Input)

                    Do While EOF(1) <> True
                        LineOfText = LineInput(1)
                        If .ToolStripMenuItem_Terminal_Mode.Checked = True Then
                            'send each line individually if the termina mode is selected
                            RS232_SendMessage(LineOfText)
                        Else
                            'add the content of the file in the send window
                            .Text_TX_Message.Text += LineOfText

                        End If
                    Loop
                    FileClose(1)
                End If

            End With

        Catch ex As Exception

        End Try
    End Sub

End Module
