''' <summary>
''' Apply and OK both call procedures_generic.Initialize_Interface_Settings; Cancel only closes.
''' </summary>
Public Class Interface_Settings

    ''' <summary>
    ''' Edits exist only in the controls until Initialize_Interface_Settings runs, so closing here
    ''' leaves the configuration values untouched, and the next showing reloads the controls from
    ''' them.
    ''' </summary>
    Private Sub Button_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Cancel.Click
        ' Aborts all modifications and closes the window
        Me.Close()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Marking every typed character as handled stops free text, so the colour can only be picked
    ''' from the list; the TX colour, font type, background colour and font size boxes below use the
    ''' same guard.
    ''' </summary>
    Private Sub ComboBox_RX_Color_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_RX_Color.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBox_RX_Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_RX_Color.SelectedIndexChanged

    End Sub

    Private Sub ComboBox_TX_Color_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_TX_Color.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBox_Font_Type_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Font_Type.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBox_BackColor_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_BackColor.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBox_Font_Size_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Font_Size.KeyPress
        e.Handled = True

    End Sub

    ''' <summary>
    ''' Each time the dialog opens its controls show the settings in force, so Apply and OK change
    ''' only what the user changed and Cancel leaves them as they are.
    ''' </summary>
    Private Sub Interface_Settings_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the window hides or closes, so the reload runs only on
        ' the transition to visible.
        If Not Me.Visible Then Return
        ' Each checkbox is ticked only when its stored value equals the matching constant; any
        ' other stored value shows as unticked.
        CheckBox_Request_License_Agreement.Checked = (configuration_show_license = YES_C)
        CheckBox_License_Accepted.Checked = (configuration_license_is_accepted = ACCEPTED_C)
        CheckBox_Hide_Setting_Tabs.Checked = (get_hide_settings_tabs_value() = HIDE_SETTING_TABS_TRUE_C)
        CheckBox_Terminal_Mode.Checked = (configuration_terminal_mode = TERMINAL_MODE_TRUE_C)
        CheckBox_Autoscroll_RX_Data.Checked = (configuration_autoscroll_rx_data = AUTOSCROLL_RX_DATA_TRUE_C)
        CheckBox_Show_Line_Numbers.Checked = (configuration_show_line_numbers = SHOW_LINE_NUMBERS_TRUE_C)
        ' The NO_FILE_C marker is shown as an empty box rather than as its own text.
        TextBox_Settings_File.Text = If(configuration_start_up_configuration = NO_FILE_C, "", configuration_start_up_configuration)
        ComboBox_RX_Color.Text = configuration_rx_color
        ComboBox_TX_Color.Text = configuration_tx_color
        ComboBox_BackColor.Text = configuration_background_color
        ComboBox_Font_Type.Text = configuration_font_type
        ' Str gives a non-negative number a leading space, so a size of 10 appears as " 10".
        ComboBox_Font_Size.Text = Str(configuration_font_size)
    End Sub

    Private Sub Button_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Apply.Click
        ' Apply keeps the window open, so further changes can be made and applied again.
        procedures_generic.Initialize_Interface_Settings()

    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        ' Settings are applied before closing, so OK behaves as Apply followed by Cancel.
        procedures_generic.Initialize_Interface_Settings()
        Me.Close()

    End Sub
End Class
