''' <summary>
''' Holds the interface settings as module-level strings and switches two pieces of the main
''' window's state, the hidden settings tabs and terminal mode, while keeping the controls, the
''' stored strings and the saved configuration in step. The hide-tabs string is private and changes
''' only through the two set_hide_settings_tabs overloads: the Boolean overload checks both the
''' settings checkbox and the menu item, stores the matching string constant through the String
''' overload, and then saves. set_Terminal_Mode rearranges and enables controls for the chosen mode,
''' records its constant, and saves the configuration as well.
''' </summary>
Module settings_variables

    '###################################################################################
    'Variables regarding Interface Settings
    Public configuration_font_size As Integer

    Public configuration_font_type As String

    Public configuration_show_license As String = ""
    Public configuration_license_is_accepted As String = ""
    Public configuration_start_up_configuration As String = ""
    Public configuration_tx_color As String = ""
    Public configuration_rx_color As String = ""
    Public configuration_background_color As String = ""
    ''' <summary>
    ''' Private so that the stored string changes only through set_hide_settings_tabs, with
    ''' get_hide_settings_tabs_value as its reader.
    ''' </summary>
    Private configuration_hide_settings_tabs As String = ""
    Public configuration_terminal_mode As String = ""
    Public configuration_autoscroll_rx_data As String = ""
    Public configuration_show_line_numbers As String = ""

    'Variables regarding Interface Settings
    '###################################################################################

    Sub set_hide_settings_tabs(ByVal value As String)

        configuration_hide_settings_tabs = value

    End Sub

    ''' <summary>
    ''' Sets the checkbox and the menu item first, so both controls show the new state before the
    ''' string is stored and saved.
    ''' </summary>
    Sub set_hide_settings_tabs(ByVal state As Boolean)


            Interface_Settings.CheckBox_Hide_Setting_Tabs.Checked = state
            
            RS232_Terminal.TabsToolStrip_Hide_Setting_Tabs.Checked = state

        If (state) Then

                set_hide_settings_tabs(HIDE_SETTING_TABS_TRUE_C)

        Else

            set_hide_settings_tabs(HIDE_SETTING_TABS_FALSE_C)
            ' Only the false branch touches the split container: it expands Panel1 again, while
            ' the true branch leaves the collapse state as it is.
            RS232_Terminal.SplitContainer1.Panel1Collapsed = False


        End If


        store_configuration()

    End Sub

    ''' <summary>
    ''' Reads the menu item's check mark rather than the stored string; the Boolean setter keeps the
    ''' two in agreement.
    ''' </summary>
    Function get_hide_settings_tabs_state() As Boolean

        Return RS232_Terminal.TabsToolStrip_Hide_Setting_Tabs.Checked

    End Function


    Function get_hide_settings_tabs_value() As String

        Return configuration_hide_settings_tabs

    End Function

    ''' <summary>
    ''' False restores normal mode, with a separate read-only RX panel and all TX controls enabled.
    ''' True makes the RX panel cover the TX box and be editable, and disables the TX controls. Both
    ''' branches clear and disable the time-stamp and prefix options except that normal mode enables
    ''' the prefix checkbox.
    ''' </summary>
    Sub set_Terminal_Mode(ByVal setting_value As Boolean)
        If Not setting_value Then

            configuration_terminal_mode = TERMINAL_MODE_FALSE_C

            Dim data_point As New Drawing.Point

            data_point.X = 7
            data_point.Y = 151

            RS232_Terminal.Panel1.Location = data_point

            RX_Text_set_read_only(True)

            data_point.X = RS232_Terminal.Text_TX_Message.Size.Width
            data_point.Y = RS232_Terminal.GroupBox5.Size.Height - 158


            ' The Point is used as a size: the width matches the TX box and the height leaves 158
            ' pixels for the controls below. With a GroupBox5 height of 400 this gives 242,
            ' against 330 in terminal mode.
            RS232_Terminal.Panel1.Size = data_point

            
            RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked = False

            RS232_Terminal.Text_TX_Message.Enabled = True
            RS232_Terminal.RadioButton_Hex_Write_Format.Enabled = True
            RS232_Terminal.RadioButton_Int_Write_Format.Enabled = True
            RS232_Terminal.CheckBox_TX_RX_Prefix.Enabled = True
            RS232_Terminal.CheckBox_TX_RX_Prefix.Checked = False
            RS232_Terminal.CheckBox_Time_Stamp.Enabled = False
            RS232_Terminal.CheckBox_Time_Stamp.Checked = False

            RS232_Terminal.CheckBox_Clear_TX_BufferAsSent.Enabled = True
            RS232_Terminal.CheckBox_Send_As_You_Type.Enabled = True
            RS232_Terminal.CheckBox_Carriage_Return.Enabled = True

            RS232_Terminal.Text_TX_Message.Focus()

        Else

            configuration_terminal_mode = TERMINAL_MODE_TRUE_C

            Dim data_point As New Drawing.Point

            RS232_Terminal.Panel1.Location = RS232_Terminal.Text_TX_Message.Location
            data_point.X = RS232_Terminal.Text_TX_Message.Size.Width

            data_point.Y = RS232_Terminal.GroupBox5.Size.Height - 70
            RS232_Terminal.Panel1.Size = data_point

            RX_Text_set_read_only(False)
            
            RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked = True

            RS232_Terminal.Text_TX_Message.Enabled = False
            RS232_Terminal.RadioButton_Hex_Write_Format.Enabled = False
            RS232_Terminal.RadioButton_Int_Write_Format.Enabled = False
            RS232_Terminal.CheckBox_TX_RX_Prefix.Enabled = False
            RS232_Terminal.CheckBox_TX_RX_Prefix.Checked = False
            RS232_Terminal.CheckBox_Time_Stamp.Enabled = False
            RS232_Terminal.CheckBox_Time_Stamp.Checked = False

            ' Forces ASCII because the hex and integer write buttons are now disabled, so
            ' ComputeMessageLength with the "none" format counts characters in this mode.
            RS232_Terminal.RadioButton_ASCII_Write_Format.Checked = True

            RS232_Terminal.CheckBox_Clear_TX_BufferAsSent.Enabled = False
            RS232_Terminal.CheckBox_Send_As_You_Type.Enabled = False
            RS232_Terminal.CheckBox_Carriage_Return.Enabled = False

            RS232_Terminal.fast_RX_Text.Focus()

        End If

        store_configuration()

    End Sub

End Module
