''' <summary>
''' A small form that takes one value typed as hex, as a single character or as a decimal number,
''' calls DataConversion to fill the output box, and can pass the result to RS232_Terminal. KeyPress
''' filtering caps the input length for the selected input format, and every input edit or radio
''' button change calls DataConversion again. The add button first checks that the chosen output
''' format matches Variables.write_data_format. It then either sends the value at once in terminal
''' mode or appends it to the terminal's TX message box.
''' </summary>
Public Class Tool_Data_Converter
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub InputData_Text_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles InputData_Text.KeyPress
        Dim cKey As Short
        ' Asc gives the character code, so the Select below works on numbers; code 8 is backspace.
        cKey = Asc(e.KeyChar)
        Select Case cKey
            ' Backspace skips every check below, so a field that has reached its cap can still be
            ' shortened.
            Case 8 'backspace
            Case Else
                If Input_HEX_RadioButton.Checked = True Then
                    ' The caps count the existing text and ignore any selection, so typing over a
                    ' selected full field is also refused. The limits are two hex characters, one
                    ' character, or three digits.
                    If InputData_Text.Text.Length = 2 Then
                        ' Setting KeyChar to Nothing discards the keystroke, so the text box never
                        ' receives it.
                        e.KeyChar = Nothing
                        Beep()
                        Exit Sub
                    End If
                End If
                If Input_ASCII_RadioButton.Checked = True Then
                    If InputData_Text.Text.Length = 1 Then
                        e.KeyChar = Nothing
                        Beep()
                        Exit Sub
                    End If
                End If
                If Input_Int_RadioButton.Checked = True Then
                    If InputData_Text.Text.Length = 3 Then
                        e.KeyChar = Nothing
                        Beep()
                        Exit Sub
                    End If
                End If
                ' The code returned by check_integer_format or check_HEX_format replaces the typed
                ' character, so those helpers decide what actually reaches the box.
                If Input_Int_RadioButton.Checked = True Then
                    e.KeyChar = Chr(check_integer_format(cKey))
                End If
                If Input_HEX_RadioButton.Checked = True Then
                    e.KeyChar = Chr(check_HEX_format(cKey))
                End If
        End Select
    End Sub

    Private Sub InputData_Text_TextChanged(sender As System.Object, e As System.EventArgs) Handles InputData_Text.TextChanged
        ' This runs on every keystroke and on the clearing done by the input radio handlers, so
        ' the output follows the input continuously.
        DataConversion()
    End Sub

    Private Sub Output_Int_RadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Output_Int_RadioButton.CheckedChanged
        DataConversion()
        ' Focus goes back to the input box so typing can continue right after clicking a format.
        InputData_Text.Focus()
        OutputData_Text.CharacterCasing = CharacterCasing.Normal
    End Sub

    Private Sub Output_ASCII_RadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Output_ASCII_RadioButton.CheckedChanged
        DataConversion()
        InputData_Text.Focus()
        OutputData_Text.CharacterCasing = CharacterCasing.Normal
    End Sub

    Private Sub Output_HEX_RadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Output_HEX_RadioButton.CheckedChanged
        DataConversion()
        InputData_Text.Focus()
        ' Hex output is shown in upper case; the other output formats switch back to normal
        ' casing.
        OutputData_Text.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub Input_Int_RadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Input_Int_RadioButton.CheckedChanged
        ' Conversion runs before the input is cleared. Clearing raises TextChanged, which runs
        ' DataConversion again on the now empty input.
        DataConversion()
        InputData_Text.Text = ""
        InputData_Text.Focus()
        InputData_Text.CharacterCasing = CharacterCasing.Normal
    End Sub

    Private Sub Input_ASCII_RadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Input_ASCII_RadioButton.CheckedChanged
        DataConversion()
        InputData_Text.Text = ""
        InputData_Text.Focus()
        InputData_Text.CharacterCasing = CharacterCasing.Normal
    End Sub

    Private Sub Input_HEX_RadioButton_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Input_HEX_RadioButton.CheckedChanged
        DataConversion()
        InputData_Text.Text = ""
        InputData_Text.Focus()
        InputData_Text.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub Data_Converter_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        InputData_Text.Focus()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub Button_Add_to_Send_Text_Click(sender As System.Object, e As System.EventArgs) Handles Button_Add_to_Send_Text.Click
        ' The output radio must agree with the global write format ("ASCII", "HEX" or "INT"); any
        ' other combination shows a warning and sends nothing.
        If (Variables.write_data_format = "ASCII" And Output_ASCII_RadioButton.Checked) Or (Variables.write_data_format = "HEX" And Output_HEX_RadioButton.Checked) Or (Variables.write_data_format = "INT" And Output_Int_RadioButton.Checked) Then
            'ok go on
        Else
            MsgBox("Converted Output format and write data format are not the same.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim temp_output As String
        ' An IDENTITY output reuses the input text instead. In hex, a single digit is padded, so
        ' "A" becomes "0A".
        If OutputData_Text.Text = "IDENTITY" Or OutputData_Text.Text = "Identity" Then
            If Output_HEX_RadioButton.Checked Then
                If InputData_Text.Text.Length = 1 Then
                    temp_output = "0" + InputData_Text.Text
                Else
                    temp_output = InputData_Text.Text
                End If
            Else
                temp_output = InputData_Text.Text
            End If
        Else
            temp_output = OutputData_Text.Text
        End If
        ' In terminal mode the value is sent immediately. Otherwise it is appended to the TX text,
        ' and INT values get a leading space, so "65" is appended as " 65".
        If RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked = True Then
            RS232_SendMessage(temp_output)
        Else
            If write_data_format = "INT" Then
                RS232_Terminal.Text_TX_Message.Text &= (" " & temp_output)
            Else
                RS232_Terminal.Text_TX_Message.Text &= (temp_output)
            End If
        End If

    End Sub


    Private Sub OutputData_Text_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles OutputData_Text.KeyPress
        ' Every keystroke is discarded, which makes the output box effectively read-only for
        ' typing.
        e.KeyChar = Nothing
        Beep()
    End Sub

    Private Sub OutputData_Text_TextChanged(sender As System.Object, e As System.EventArgs) Handles OutputData_Text.TextChanged

    End Sub
    
    Private Sub KeepTheWindowOnTopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KeepTheWindowOnTopToolStripMenuItem.Click
        ' The menu item's check state is toggled here, and TopMost is then set to follow it.
        If KeepTheWindowOnTopToolStripMenuItem.Checked = True Then
            KeepTheWindowOnTopToolStripMenuItem.Checked = False
        Else
            KeepTheWindowOnTopToolStripMenuItem.Checked = True
        End If
        Me.TopMost = KeepTheWindowOnTopToolStripMenuItem.Checked
    End Sub

    Private Sub Data_Converter_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
    End Sub
End Class
