''' <summary>
''' Drives the RS232_Terminal form's RX text box and TX message box: appending styled text,
''' scrolling, clearing, and applying the colors and font named by the configuration strings. The
''' TextStyle objects are shared module state, and set_colors swaps their brushes in place rather
''' than replacing the objects, so callers holding these styles see the change. The autoscroll
''' setting is kept both as a Boolean here and as a configuration string, and changing it saves the
''' settings file at once.
''' </summary>
Module procedure_fast_text

#Region "ENUMs / DEFINITIONs"


#End Region

#Region "GLOBAL DECLARATION / NESTED STUFF / GETs / SETs"
    ''' <summary>
    ''' The defaults of black RX and blue TX match the default file's colors. set_colors recolors
    ''' each text style together with its bold label style.
    ''' </summary>
    Public style_RX_Text As New FastColoredTextBoxNS.TextStyle(Brushes.Black, Nothing, FontStyle.Regular)
    Public style_TX_Text As New FastColoredTextBoxNS.TextStyle(Brushes.Blue, Nothing, FontStyle.Regular)
    Public style_TX_label As New FastColoredTextBoxNS.TextStyle(Brushes.Blue, Nothing, FontStyle.Bold)
    Public style_RX_label As New FastColoredTextBoxNS.TextStyle(Brushes.Black, Nothing, FontStyle.Bold)
    ''' <summary>
    ''' set_colors never changes this style, so messages stay blue whatever the configuration says.
    ''' </summary>
    Public style_Message_Text As New FastColoredTextBoxNS.TextStyle(Brushes.Blue, Nothing, FontStyle.Regular)

    ''' <summary>
    ''' Starts True and changes only through set_RX_Text_autoscroll. set_configuration stores the
    ''' autoscroll string but does not touch this flag.
    ''' </summary>
    Private auto_scroll_flag As Boolean = True
#End Region


#Region "PROCEDUREs (declaration)"
#End Region

#Region "VARIABLEs GETs / SETs / Other-VARIABLE related procedures"
    ''' <summary>
    ''' Keeps the flag, the configuration string and the menu check mark in step, then saves, so
    ''' every toggle rewrites the whole settings file.
    ''' </summary>
    Public Sub set_RX_Text_autoscroll(ByVal value As Boolean)
        auto_scroll_flag = value
        If (value = True) Then
            configuration_autoscroll_rx_data = AUTOSCROLL_RX_DATA_TRUE_C
        Else
            configuration_autoscroll_rx_data = AUTOSCROLL_RX_DATA_FALSE_C
        End If
        RS232_Terminal.AutoscrollRXDataToolStripMenuItem.Checked = value
        Call store_configuration()
    End Sub
    Public Function get_RX_Text_autoscroll() As Boolean
        Return auto_scroll_flag
    End Function
    ''' <summary>
    ''' Appends with the given style, scrolls to the end only when autoscroll is on, and then
    ''' reapplies the configured font to both boxes, building two new Font objects on each call.
    ''' </summary>
    Public Sub RX_Text_append(ByVal text As String, ByVal style As FastColoredTextBoxNS.TextStyle)
        Call RS232_Terminal.fast_RX_Text.AppendText(text, style)
        If (get_RX_Text_autoscroll() = True) Then
            Call RX_Text_go_to_end()
        End If
        ' Because the font is read from the configuration variables, a changed font or size takes
        ' effect on the next append.
        Call set_font(configuration_font_type, configuration_font_size)
    End Sub
    Public Sub RX_Text_go_to_end()
        Call RS232_Terminal.fast_RX_Text.GoEnd()
    End Sub
    ''' <summary>
    ''' Uses plain AppendText with no style, so the line break gets the box's default style and
    ''' triggers neither autoscroll nor a font reapply.
    ''' </summary>
    Public Sub RX_Text_new_line()
        Call RS232_Terminal.fast_RX_Text.AppendText(vbCrLf)
    End Sub
    Public Sub RX_Text_Clear()
        Call RS232_Terminal.fast_RX_Text.Clear()
    End Sub
    Public Sub RX_Text_set_read_only(ByVal value As Boolean)
        RS232_Terminal.fast_RX_Text.ReadOnly = value
    End Sub
    Public Sub RX_Text_set_line_number_enable(ByVal value As Boolean)
        RS232_Terminal.fast_RX_Text.ShowLineNumbers = value
    End Sub
    Public Function RX_Text_get_line_number_enable() As Boolean
        Return RS232_Terminal.fast_RX_Text.ShowLineNumbers
    End Function
    ''' <summary>
    ''' Names are compared one by one, and a name that matches none leaves the previous brush or
    ''' color. For example, an RX_COLOR of Yellow keeps the RX text black.
    ''' </summary>
    Public Sub set_colors()
        If configuration_rx_color = BLACK_COLOR_C Then
            style_RX_Text.ForeBrush = Brushes.Black
            style_RX_label.ForeBrush = Brushes.Black

        End If
        If configuration_rx_color = BLUE_COLOR_C Then
            style_RX_Text.ForeBrush = Brushes.Blue
            style_RX_label.ForeBrush = Brushes.Blue
        End If
        If configuration_rx_color = GREEN_COLOR_C Then
            style_RX_Text.ForeBrush = Brushes.Green
            style_RX_label.ForeBrush = Brushes.Green
        End If
        If configuration_rx_color = RED_COLOR_C Then
            style_RX_Text.ForeBrush = Brushes.Red
            style_RX_label.ForeBrush = Brushes.Red
        End If
        If configuration_rx_color = WHITE_COLOR_C Then
            style_RX_Text.ForeBrush = Brushes.White
            style_RX_label.ForeBrush = Brushes.White
        End If

        ' *******************************************************************************************************************************************************************************
        If configuration_tx_color = BLACK_COLOR_C Then
            style_TX_Text.ForeBrush = Brushes.Black
            style_TX_label.ForeBrush = Brushes.Black
            RS232_Terminal.Text_TX_Message.ForeColor = Color.Black
            RS232_Terminal.fast_RX_Text.ForeColor = Color.Black
        End If
        If configuration_tx_color = BLUE_COLOR_C Then
            style_TX_Text.ForeBrush = Brushes.Blue
            style_TX_label.ForeBrush = Brushes.Blue
            RS232_Terminal.Text_TX_Message.ForeColor = Color.Blue
            RS232_Terminal.fast_RX_Text.ForeColor = Color.Blue
        End If
        If configuration_tx_color = GREEN_COLOR_C Then
            style_TX_Text.ForeBrush = Brushes.Green
            style_TX_label.ForeBrush = Brushes.Green
            RS232_Terminal.Text_TX_Message.ForeColor = Color.Green
            RS232_Terminal.fast_RX_Text.ForeColor = Color.Green
        End If
        If configuration_tx_color = RED_COLOR_C Then
            style_TX_Text.ForeBrush = Brushes.Red
            style_TX_label.ForeBrush = Brushes.Red
            RS232_Terminal.Text_TX_Message.ForeColor = Color.Red
            RS232_Terminal.fast_RX_Text.ForeColor = Color.Red
        End If
        If configuration_tx_color = WHITE_COLOR_C Then
            style_TX_Text.ForeBrush = Brushes.White
            style_TX_label.ForeBrush = Brushes.White
            RS232_Terminal.Text_TX_Message.ForeColor = Color.White
            RS232_Terminal.fast_RX_Text.ForeColor = Color.White
        End If

        ' Only three backgrounds are handled, so a Red or Blue background setting leaves the
        ' current BackColor unchanged.
        If configuration_background_color = WHITE_COLOR_C Then
            RS232_Terminal.Text_TX_Message.BackColor = Color.White
            RS232_Terminal.fast_RX_Text.BackColor = Color.White
        End If
        If configuration_background_color = BLACK_COLOR_C Then
            RS232_Terminal.Text_TX_Message.BackColor = Color.Black
            RS232_Terminal.fast_RX_Text.BackColor = Color.Black
        End If
        If configuration_background_color = GREEN_COLOR_C Then
            RS232_Terminal.Text_TX_Message.BackColor = Color.Green
            RS232_Terminal.fast_RX_Text.BackColor = Color.Green
        End If
    End Sub
    ''' <summary>
    ''' Both boxes always get the same family and size, with the size taken in points.
    ''' </summary>
    Public Sub set_font(ByVal font_type_value As String, ByVal font_size_value As Integer)
        RS232_Terminal.Text_TX_Message.Font = New Font(font_type_value, font_size_value, FontStyle.Regular)
        RS232_Terminal.fast_RX_Text.Font = New Font(font_type_value, font_size_value, FontStyle.Regular)
    End Sub

    ''' <summary>
    ''' Calls Initialize_Parser after clearing, so the display and whatever that routine resets
    ''' start over together.
    ''' </summary>
    Public Sub RS232_Clear_RX_Buffer()
        Call RX_Text_Clear()
        Call Initialize_Parser()
    End Sub
    ''' <summary>
    ''' Only the TX box's text is cleared; nothing is sent to the port.
    ''' </summary>
    Public Sub RS232_Clear_TX_Buffer()
        RS232_Terminal.Text_TX_Message.Text = ""
    End Sub
#End Region

End Module
