Module Variables

    Public start_parsing_byte As Integer
    Public start_parsing_byte_I As Integer
    Public start_parsing_byte_II As Integer
    ''' <summary>
    ''' "ASCII", "HEX" or "INT", set by the write and read format radio buttons of the main window.
    ''' </summary>
    Public write_data_format As String
    Public display_data_format As String
    Public received_flag As Integer
    Public wrong_char_format_counter As Integer
    Public received_text As String
    Public RX_message_color As String
    Public TX_message_color As String
    Public font_message_color As String
    Public font_size As Integer
    Public font_type As String

    ''' <summary>
    ''' These ULong counters start at zero, and every form shares them because a module field has
    ''' only one program-wide copy.
    ''' </summary>
    Public RX_Data_Counter As ULong
    Public TX_Data_Counter As ULong
    Public DSR_Event_Counter As ULong
    Public CTS_Event_Counter As ULong
    Public CDC_Event_Counter As ULong
    Public RI_Event_Counter As ULong

    Public char_per_line As Integer

    Public start_token_found As Boolean
End Module
