''' <summary>
''' Keeps the terminal's settings as "KEY : VALUE" lines in a text file, loads them into the shared
''' configuration_ variables and holds start-up until the license is accepted. check_license runs
''' first: with no file it writes a default file, then reads it; on either path it shows the License
''' dialog when needed. read_configuration passes each line through get_parameter_type and
''' get_parameter_value into set_configuration, then applies colors with set_colors from
''' procedure_fast_text. store_configuration rewrites the whole file from the current variables in
''' the same layout, so the next read restores them. Reading and storing both use file number 1, so
''' neither may run while the other has the file open.
''' </summary>
Module procedure_configuration

#Region "ENUMs / DEFINITIONs"
    ''' <summary>
    ''' This is a relative name, so File.Exists and FileOpen resolve it against the process's
    ''' current working directory, and the settings file lives wherever the program is started from.
    ''' </summary>
    Public Const CONFIGURATION_FILE = "RS232 Terminal.cof"
    ''' <summary>
    ''' This key is written as the first line of every save, but set_configuration has no branch for
    ''' it, so its value is recorded and never read back.
    ''' </summary>
    Private Const RS232_TERMINAL_VERSION_C = "RS232_TERMINAL_VERSION"
    Private Const SHOW_LICENSE_AGREEMENT_C = "SHOW_LICENSE_AGREEMENT"
    Private Const LICENSE_ACCEPTED_C = "LICENSE_ACCEPTED"
    Private Const START_UP_CONFIGURATION_C = "START_UP_CONFIGURATION"
    Private Const RX_COLOR_C = "RX_COLOR"
    Private Const TX_COLOR_C = "TX_COLOR"
    Private Const BACKGROUND_COLOR_C = "BACKGROUND_COLOR"
    ''' <summary>
    ''' Only ACCEPTED_C lets check_license continue past the dialog; any other value of
    ''' configuration_license_is_accepted ends the program.
    ''' </summary>
    Public Const ACCEPTED_C = "ACCEPTED"
    Public Const NOT_ACCEPTED_C = "NOT_ACCEPTED"
    Public Const YES_C = "YES"
    Public Const NO_C = "NO"
    Public Const NO_FILE_C = "NO_FILE"

    ''' <summary>
    ''' Each on/off setting is saved as one of two fixed words rather than True or False.
    ''' </summary>
    Public Const HIDE_SETTING_TABS_C = "HIDE_SETTING_TABS"
    Public Const HIDE_SETTING_TABS_TRUE_C = "HIDE_SETTINGS"
    Public Const HIDE_SETTING_TABS_FALSE_C = "SHOW_SETTINGS"

    Public Const TERMINAL_MODE_C = "TERMINAL_MODE"
    Public Const TERMINAL_MODE_TRUE_C = "ENABLE_TERMINAL_MODE"
    Public Const TERMINAL_MODE_FALSE_C = "DISABLE_TERMINAL_MODE"

    Public Const AUTOSCROLL_RX_DATA_C = "AUTOSCROLL_RX_DATA"
    Public Const AUTOSCROLL_RX_DATA_TRUE_C = "ENABLE_AUTOSCROLL"
    Public Const AUTOSCROLL_RX_DATA_FALSE_C = "DISABLE_AUTOSCROLL"
    Public Const SHOW_LINE_NUMBERS_C = "SHOW_LINE_NUMBERS"
    Public Const SHOW_LINE_NUMBERS_TRUE_C = "ENABLE_LINE_NUMBERS"
    Public Const SHOW_LINE_NUMBERS_FALSE_C = "DISABLE_LINE_NUMBERS"

    ''' <summary>
    ''' Color settings act only when their value equals one of these names; set_colors accepts all
    ''' five for RX and TX text, but only White, Black and Green for the background.
    ''' </summary>
    Public Const BLACK_COLOR_C = "Black"
    Public Const RED_COLOR_C = "Red"
    Public Const GREEN_COLOR_C = "Green"
    Public Const BLUE_COLOR_C = "Blue"
    Public Const WHITE_COLOR_C = "White"

    Public Const FONT_TYPE_C = "FONT_TYPE"
    ''' <summary>
    ''' The default font is the same family as FONT_COURIER_NEW_C.
    ''' </summary>
    Public Const FONT_DEFAULT_FONT_TYPE_C = "Courier New"
    Public Const FONT_ARIAL_C = "Arial"
    Public Const FONT_TIMES_NEW_ROMAN_C = "Times New Roman"
    Public Const FONT_COURIER_NEW_C = "Courier New"

    Public Const FONT_SIZE_C = "FONT_SIZE"
    ''' <summary>
    ''' The size is kept as text in the file but parsed with CInt in set_configuration, so a value
    ''' that is not numeric stops reading at that line.
    ''' </summary>
    Public Const FONT_DEFAULT_SIZE_C = "10"
#End Region

#Region "GLOBAL DECLARATION / NESTED STUFF / GETs / SETs"

#End Region

#Region "PROCEDUREs (declaration)"

#End Region

#Region "VARIABLEs GETs / SETs / Other-VARIABLE related procedures"
    ''' <summary>
    ''' Runs before the main window, because a refused license ends the process with End.
    ''' </summary>
    Public Sub check_license()
        If System.IO.File.Exists(CONFIGURATION_FILE) = True Then
            Call read_configuration()
            ' The dialog shows if either flag calls for it. For example, SHOW_LICENSE_AGREEMENT :
            ' NO with LICENSE_ACCEPTED : ACCEPTED skips it, while NO with NOT_ACCEPTED still shows
            ' it.
            If (configuration_show_license = YES_C) Or (configuration_license_is_accepted = NOT_ACCEPTED_C) Then
                Call License.ShowDialog()
                ' Without Accept the program ends here, before its main window shows.
                If configuration_license_is_accepted <> ACCEPTED_C Then End
            End If
        Else
            'create configuration file & write default settings
            FileOpen(1, CONFIGURATION_FILE, OpenMode.Output)
            PrintLine(1, RS232_TERMINAL_VERSION_C + " : " + version.getVersion)
            PrintLine(1, "")
            PrintLine(1, SHOW_LICENSE_AGREEMENT_C + " : " + YES_C)
            PrintLine(1, LICENSE_ACCEPTED_C + " : " + NOT_ACCEPTED_C)
            PrintLine(1, START_UP_CONFIGURATION_C + " : " + NO_FILE_C)
            PrintLine(1, "")
            PrintLine(1, RX_COLOR_C + " : " + BLACK_COLOR_C)
            PrintLine(1, TX_COLOR_C + " : " + BLUE_COLOR_C)
            PrintLine(1, BACKGROUND_COLOR_C + " : " + WHITE_COLOR_C)
            PrintLine(1, "")
            PrintLine(1, FONT_TYPE_C + " : " + FONT_DEFAULT_FONT_TYPE_C)
            PrintLine(1, FONT_SIZE_C + " : " + FONT_DEFAULT_SIZE_C)
            PrintLine(1, "")
            PrintLine(1, HIDE_SETTING_TABS_C + " : " + HIDE_SETTING_TABS_TRUE_C)
            PrintLine(1, "")
            PrintLine(1, TERMINAL_MODE_C + " : " + TERMINAL_MODE_TRUE_C)
            PrintLine(1, "")
            PrintLine(1, AUTOSCROLL_RX_DATA_C + " : " + AUTOSCROLL_RX_DATA_TRUE_C)
            PrintLine(1, "")
            PrintLine(1, SHOW_LINE_NUMBERS_C + " : " + SHOW_LINE_NUMBERS_FALSE_C)
            FileClose(1)

            'read configuration
            Call read_configuration()
            ' There is no condition here because the defaults just written always require
            ' acceptance.
            Call License.ShowDialog()
            If configuration_license_is_accepted <> ACCEPTED_C Then End
        End If
    End Sub
    ''' <summary>
    ''' Lines are applied in file order, so a key that appears twice keeps its last value. A failure
    ''' on any line, such as a non-numeric font size, ends reading there with no message. Keys
    ''' already read keep their values, set_colors is not applied and the file is closed.
    ''' </summary>
    Public Sub read_configuration()
        Dim txt As String
        Dim configuration_parameter_type As String
        Dim configuration_parameter_value As String

        Try
            ' File number 1 is fixed here and also used by store_configuration and check_license.
            FileOpen(1, CONFIGURATION_FILE, OpenMode.Input)
            Do Until EOF(1)
                txt = LineInput(1)
                ' set_configuration ignores any type that matches none of its keys, which is how
                ' the version line and separator lines pass through.
                configuration_parameter_type = get_parameter_type(txt)
                configuration_parameter_value = get_parameter_value(txt)


                Call set_configuration(configuration_parameter_type, configuration_parameter_value)
            Loop
            ' Colors are applied once, after every key is read, so the RX, TX and background
            ' choices reflect the last values in the file.
            Call set_colors()
            FileClose(1)
        Catch ex As Exception
            FileClose(1)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the keys in the same order, with the same blank separators, as the default file, and
    ''' refreshes the version line with the current version. Any failure is swallowed with no
    ''' message.
    ''' </summary>
    Public Sub store_configuration()
        Try
            'create configuration file & write current settings
            FileOpen(1, CONFIGURATION_FILE, OpenMode.Output)
            PrintLine(1, RS232_TERMINAL_VERSION_C + " : " + version.getVersion())
            PrintLine(1, "")
            PrintLine(1, SHOW_LICENSE_AGREEMENT_C + " : " + Trim(configuration_show_license))
            PrintLine(1, LICENSE_ACCEPTED_C + " : " + Trim(configuration_license_is_accepted))
            PrintLine(1, START_UP_CONFIGURATION_C + " : " + Trim(configuration_start_up_configuration))
            PrintLine(1, "")
            PrintLine(1, RX_COLOR_C + " : " + Trim(configuration_rx_color))
            PrintLine(1, TX_COLOR_C + " : " + Trim(configuration_tx_color))
            PrintLine(1, BACKGROUND_COLOR_C + " : " + Trim(configuration_background_color))
            PrintLine(1, "")
            PrintLine(1, FONT_TYPE_C + " : " + Trim(configuration_font_type))
            PrintLine(1, FONT_SIZE_C + " : " + Trim(CStr(configuration_font_size)))
            PrintLine(1, "")
            ' The hide-tabs value comes from get_hide_settings_tabs_value rather than a stored
            ' string, mirroring set_configuration, which turns it into a Boolean via
            ' set_hide_settings_tabs.
            PrintLine(1, HIDE_SETTING_TABS_C + " : " + get_hide_settings_tabs_value())
            PrintLine(1, "")
            PrintLine(1, TERMINAL_MODE_C + " : " + Trim(configuration_terminal_mode))
            PrintLine(1, "")
            PrintLine(1, AUTOSCROLL_RX_DATA_C + " : " + Trim(configuration_autoscroll_rx_data))
            PrintLine(1, "")
            PrintLine(1, SHOW_LINE_NUMBERS_C + " : " + Trim(configuration_show_line_numbers))
            FileClose(1)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each If is checked independently. A matching key stores its value without validation, apart
    ''' from the font size and hide-tabs keys.
    ''' </summary>
    Public Sub set_configuration(ByVal parameter_type As String, ByVal parameter_value As String)
        If parameter_type = SHOW_LICENSE_AGREEMENT_C Then
            configuration_show_license = parameter_value
        End If
        If parameter_type = LICENSE_ACCEPTED_C Then
            configuration_license_is_accepted = parameter_value
        End If
        If parameter_type = START_UP_CONFIGURATION_C Then
            configuration_start_up_configuration = parameter_value
        End If
        If parameter_type = RX_COLOR_C Then
            configuration_rx_color = parameter_value
        End If
        If parameter_type = TX_COLOR_C Then
            configuration_tx_color = parameter_value
        End If
        If parameter_type = BACKGROUND_COLOR_C Then
            configuration_background_color = parameter_value
        End If
        If parameter_type = FONT_TYPE_C Then
            configuration_font_type = parameter_value
        End If
        If parameter_type = FONT_SIZE_C Then
            ' CInt throws on text such as "abc", ending read_configuration at this line. It rounds
            ' text like "10.6" to 11.
            configuration_font_size = CInt(parameter_value)
        End If
        If parameter_type = HIDE_SETTING_TABS_C Then
            ' Only the exact word HIDE_SETTINGS hides the tabs. SHOW_SETTINGS, or any other value
            ' including a misspelling, passes False.
            If parameter_value = HIDE_SETTING_TABS_TRUE_C Then
                Call set_hide_settings_tabs(True)
            Else
                Call set_hide_settings_tabs(False)
            End If
        End If
        If parameter_type = TERMINAL_MODE_C Then
            configuration_terminal_mode = parameter_value
        End If
        If parameter_type = AUTOSCROLL_RX_DATA_C Then
            configuration_autoscroll_rx_data = parameter_value
        End If
        If parameter_type = SHOW_LINE_NUMBERS_C Then
            configuration_show_line_numbers = parameter_value
        End If
    End Sub


#End Region

End Module
