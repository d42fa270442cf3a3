Imports System.IO.Ports
Module functions

    Function getVersion() As String
        Return My.Application.Info.Version.Major & "." _
                  & My.Application.Info.Version.Minor & "." _
                  & My.Application.Info.Version.Build & "." _
                  & My.Application.Info.Version.Revision
    End Function

    Function Convert_ASCII_to_Int(ByVal ascii_char As Char) As Integer
        ' AscW returns the UTF-16 code unit, so the result can exceed 255.
        Return (AscW(ascii_char))
    End Function

    Function Convert_Hex_to_Int(ByVal hex_data As String) As Integer
        Return Val(Convert_Hexa_to_int_step_1(hex_data))
    End Function

    Function Convert_Hexa_to_int_step_1(ByVal hex_data As String) As String
        If Not (hex_data Is Nothing) Then
            ' The upper bound Ceiling(len / 2 - 1) gives one slot per two characters. Length 5
            ' gives bound 2, which holds three chunks: "ab", "cd", "e".
            Dim strArr(Math.Ceiling((hex_data.Length / 2) - 1)) As String
            Dim i As Integer = 0
            While hex_data.Length > 0
                strArr(i) = hex_data.Substring(0, If(hex_data.Length > 2, 2, hex_data.Length))
                hex_data = hex_data.Substring(If(hex_data.Length > 2, 2, hex_data.Length))
                i += 1
            End While
            Convert_Hexa_to_int_step_1 = (Convert_Hexa_to_int_step_2(strArr))


        End If
    End Function
    Function Convert_Hexa_to_int_step_2(ByVal strArr As String()) As String
        ' Only the first chunk is used, so at most the first two characters of the input are
        ' converted, read as hexadecimal digits: "41" gives 65 and "0A" gives 10.
        Return If(strArr IsNot Nothing, Int("&H" & strArr(0)), Nothing)
    End Function

    ''' <summary>
    ''' Key filters of the tool windows: the code of a digit, or of a key at code 32 and below, comes
    ''' back; any other key counts as a wrong key and gives 0.
    ''' </summary>
    Function check_integer_format(ByVal key_code As Integer) As Integer
        If ((key_code > 57 Or key_code < 48) And key_code > 32) Then
            set_Wrong_Character_pressed()
            Return 0
        End If
        Return key_code
    End Function

    Function check_HEX_format(ByVal key_code As Integer) As Integer
        If InStr("ABCDEFabcdef", ChrW(key_code)) > 0 Then
            Return key_code
        End If
        Return check_integer_format(key_code)
    End Function

    Function Convert_Int_to_ASCII(ByVal int_value As Integer) As Char
        Return (ChrW(int_value))
    End Function

    Function Convert_ASCII_to_Hex(ByVal ascii_char As Char) As String
        Return Convert_Int_to_Hex(Convert_ASCII_to_Int(ascii_char))
    End Function

    Function Convert_Int_to_Hex(ByVal int_data As Integer) As String

        ' Hex of a negative Integer gives its two's-complement form, so -1 becomes "FFFFFFFF".
        Return Hex(int_data)


    End Function

    Function Convert_Hex_to_ASCII(ByVal hex_data As String) As Char
        Convert_Hex_to_ASCII = Convert_Int_to_ASCII(Convert_Hex_to_Int(hex_data))
    End Function

    ''' <summary>
    ''' Cuts the text into two-character pieces as it stands; spaces are not removed first. With an
    ''' odd length the last piece has one character, e.g. "410" gives "0x41 0x0".
    ''' </summary>
    Function Add_0x_to_Hex_data(ByVal hex_data As String) As String
        Dim hex_data_with_0x As String
        If hex_data.CompareTo("") <> 0 Then
            hex_data_with_0x = "0x" + Microsoft.VisualBasic.Left(hex_data, 2)
            hex_data = Mid(hex_data, 3)
            While Not (hex_data.CompareTo("") = 0)
                hex_data_with_0x = hex_data_with_0x + " " + "0x" + Microsoft.VisualBasic.Left(hex_data, 2)
                hex_data = Mid(hex_data, 3)
            End While
            Return hex_data_with_0x
        Else
            Return ""
        End If
    End Function
End Module
