''' <summary>
''' A form that builds one byte from eight bit check boxes and sends it to the serial link as two
''' hex digits. The byte can have user-entered text added before and after it. Before each send it
''' takes the main terminal form out of terminal mode and selects its hex write format. Sending
''' happens from the Send button, or on every bit change while the send-on-change box is ticked.
''' Each bit has an editable caption that is mirrored into its label. All captions and the
''' prepend/post-pend options are saved to and loaded from a .cbt text file, one value per line in a
''' fixed order.
''' </summary>
Public Class Tool_Check_Bits

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if called directly; the handler wired to the check
    ''' box is CheckBox_Prepend_Data_CheckedChanged_1.
    ''' </summary>
    Private Sub CheckBox_Prepend_Data_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox_Prepend_Data.Enabled = CheckBox_Prepend_Data.Enabled
    End Sub

    ''' <summary>
    ''' Has no Handles clause either; CheckBox_Post_Pend_Data_CheckedChanged_1 is the one wired to
    ''' the check box.
    ''' </summary>
    Private Sub CheckBox_Post_Pend_Data_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TextBox_Post_Pend_data.Enabled = CheckBox_Post_Pend_Data.Enabled
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Tool_Check_Bits_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Only warns; the switch itself is made by the two steps below, on the main RS232_Terminal
        ' form.
        If (write_data_format) <> "HEX" Then
            MsgBox("Check Bits Tool only supports HEX format, while you are using " + write_data_format + " write data format. Write data format will be changed to HEX format.", MsgBoxStyle.Information)
        End If

        If (RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked = True) Then
            set_Terminal_Mode(False)
        End If
        RS232_Terminal.RadioButton_Hex_Write_Format.Checked = True

        ' Seeds each caption editor from its label. Each assignment fires the matching TextChanged
        ' handler, which writes the same text back to the label, so the labels stay unchanged.
        TextBox_Label_Bit_0.Text = Label_Bit_0.Text
        TextBox_Label_Bit_1.Text = Label_Bit_1.Text
        TextBox_Label_Bit_2.Text = Label_Bit_2.Text
        TextBox_Label_Bit_3.Text = Label_Bit_3.Text
        TextBox_Label_Bit_4.Text = Label_Bit_4.Text
        TextBox_Label_Bit_5.Text = Label_Bit_5.Text
        TextBox_Label_Bit_6.Text = Label_Bit_6.Text
        TextBox_Label_Bit_7.Text = Label_Bit_7.Text

        ' CheckedChanged fires only on a change, so the initial enabled state of both text boxes
        ' must be set here from the current check state.
        TextBox_Prepend_Data.Enabled = CheckBox_Prepend_Data.Checked
        TextBox_Post_Pend_data.Enabled = CheckBox_Post_Pend_Data.Checked

        ' Makes typed hex letters upper case, so both boxes hold the same letter casing as the two
        ' digits built in send_check_data.
        TextBox_Prepend_Data.CharacterCasing = CharacterCasing.Upper
        TextBox_Post_Pend_data.CharacterCasing = CharacterCasing.Upper

    End Sub

    Private Sub ClearBitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearBitsToolStripMenuItem.Click

        ' Cleared first so that unchecking the eight bits below does not fire eight sends through
        ' the bit CheckedChanged handlers.
        CheckBox_send_on_data_change.Checked = False
        Label_Bit_0.Text = "- Label 0"
        Label_Bit_1.Text = "- Label 1"
        Label_Bit_2.Text = "- Label 2"
        Label_Bit_3.Text = "- Label 3"
        Label_Bit_4.Text = "- Label 4"
        Label_Bit_5.Text = "- Label 5"
        Label_Bit_6.Text = "- Label 6"
        Label_Bit_7.Text = "- Label 7"

        ' Pushes the reset captions into the editors; their TextChanged handlers copy them
        ' straight back to the labels.
        TextBox_Label_Bit_0.Text = Label_Bit_0.Text
        TextBox_Label_Bit_1.Text = Label_Bit_1.Text
        TextBox_Label_Bit_2.Text = Label_Bit_2.Text
        TextBox_Label_Bit_3.Text = Label_Bit_3.Text
        TextBox_Label_Bit_4.Text = Label_Bit_4.Text
        TextBox_Label_Bit_5.Text = Label_Bit_5.Text
        TextBox_Label_Bit_6.Text = Label_Bit_6.Text
        TextBox_Label_Bit_7.Text = Label_Bit_7.Text

        ' Only boxes that were checked raise CheckedChanged here, and with send-on-change already
        ' off none of them sends.
        CheckBox_Bit_0.Checked = False
        CheckBox_Bit_1.Checked = False
        CheckBox_Bit_2.Checked = False
        CheckBox_Bit_3.Checked = False
        CheckBox_Bit_4.Checked = False
        CheckBox_Bit_5.Checked = False
        CheckBox_Bit_6.Checked = False
        CheckBox_Bit_7.Checked = False

    End Sub

    ''' <summary>
    ''' Each of the eight caption editors keeps its label equal to its text on every keystroke, so
    ''' the label always shows what was last typed or imported.
    ''' </summary>
    Private Sub TextBox_Label_Bit_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Label_Bit_0.TextChanged
        Label_Bit_0.Text = TextBox_Label_Bit_0.Text
    End Sub

    Private Sub TextBox_Label_Bit_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Label_Bit_1.TextChanged
        Label_Bit_1.Text = TextBox_Label_Bit_1.Text
    End Sub

    Private Sub TextBox_Label_Bit_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Label_Bit_2.TextChanged
        Label_Bit_2.Text = TextBox_Label_Bit_2.Text
    End Sub

    Private Sub TextBox_Label_Bit_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Label_Bit_3.TextChanged
        Label_Bit_3.Text = TextBox_Label_Bit_3.Text
    End Sub

    Private Sub TextBox_Label_Bit_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Label_Bit_4.TextChanged
        Label_Bit_4.Text = TextBox_Label_Bit_4.Text
    End Sub

    Private Sub TextBox_Label_Bit_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Label_Bit_5.TextChanged
        Label_Bit_5.Text = TextBox_Label_Bit_5.Text
    End Sub

    Private Sub TextBox_Label_Bit_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Label_Bit_6.TextChanged
        Label_Bit_6.Text = TextBox_Label_Bit_6.Text
    End Sub

    Private Sub TextBox_Label_Bit_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Label_Bit_7.TextChanged
        Label_Bit_7.Text = TextBox_Label_Bit_7.Text
    End Sub

    ''' <summary>
    ''' Builds the outgoing string as prepend text, then the two-digit byte, then post-pend text,
    ''' and passes it to RS232_SendMessage. It is called by the Send button and by every bit handler
    ''' while send-on-change is ticked.
    ''' </summary>
    Sub send_check_data()

        Dim send_data As String
        Dim send_data_hex As String
        Dim check_bits As Int32

        send_data = ""
        send_data_hex = ""
        check_bits = 0

        ' Repeats the format switch done on load, so a format change made on the main form while
        ' this tool is open is reverted again before every send.
        If (write_data_format) <> "HEX" Then
            MsgBox("Check Bits Tool only supports HEX format, while you are using " + write_data_format + " write data format. Write data format will be changed to HEX format.", MsgBoxStyle.Information)
        End If

        If (RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked = True) Then
            set_Terminal_Mode(False)
        End If
        RS232_Terminal.RadioButton_Hex_Write_Format.Checked = True

        ' Each ticked box adds its power of two, so bit n contributes 2^n and the eight boxes map
        ' one to one onto the bits of a single byte.
        If (CheckBox_Bit_0.Checked = True) Then
            check_bits = check_bits + 1
        End If

        If (CheckBox_Bit_1.Checked = True) Then
            check_bits = check_bits + 2
        End If

        If (CheckBox_Bit_2.Checked = True) Then
            check_bits = check_bits + 4
        End If

        If (CheckBox_Bit_3.Checked = True) Then
            check_bits = check_bits + 8
        End If

        If (CheckBox_Bit_4.Checked = True) Then
            check_bits = check_bits + 16
        End If

        If (CheckBox_Bit_5.Checked = True) Then
            check_bits = check_bits + 32
        End If

        If (CheckBox_Bit_6.Checked = True) Then
            check_bits = check_bits + 64
        End If

        If (CheckBox_Bit_7.Checked = True) Then
            check_bits = check_bits + 128
        End If

        ' check_bits is always between 0 and 255, for example bits 0, 3 and 7 give 1 + 8 + 128 =
        ' 137 (0x89). Below 16 it is padded to two digits, which the hex sender needs.
        send_data_hex = Convert_Int_to_Hex(check_bits)
        If check_bits < 16 Then send_data_hex = "0" & send_data_hex

        ' The prepend text goes in exactly as typed, with no length check, so it may hold any
        ' number of hex characters.
        If (CheckBox_Prepend_Data.Checked = True) Then
            send_data = TextBox_Prepend_Data.Text
        End If

        ' Worked example: prepend "AA", bits 0 and 1 ticked (1 + 2 = 3, giving "03"), post-pend
        ' "FF" produces "AA03FF".
        send_data = send_data + send_data_hex

        If (CheckBox_Post_Pend_Data.Checked = True) Then
            send_data = send_data + TextBox_Post_Pend_data.Text
        End If

        RS232_SendMessage(send_data)

    End Sub

    Private Sub Button_Send_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Send.Click

        send_check_data()

    End Sub

    ''' <summary>
    ''' Passes the typed character code to the validator for whichever write format is selected on
    ''' the main form, and the returned code replaces the key. If neither of those two buttons is
    ''' checked, the key passes through unchanged.
    ''' </summary>
    Private Sub TextBox_Prepend_Data_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Prepend_Data.KeyPress
        Dim keyascii As Short
        keyascii = Asc(e.KeyChar)
        If RS232_Terminal.RadioButton_Int_Write_Format.Checked = True Then
            e.KeyChar = Chr(check_integer_format(keyascii))
        End If
        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked = True Then
            e.KeyChar = Chr(check_HEX_format(keyascii))
        End If
    End Sub

    ''' <summary>
    ''' Same key filtering as the prepend box, applied to the post-pend box.
    ''' </summary>
    Private Sub TextBox_Post_Pend_data_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Post_Pend_data.KeyPress
        Dim keyascii As Short
        keyascii = Asc(e.KeyChar)
        If RS232_Terminal.RadioButton_Int_Write_Format.Checked = True Then
            e.KeyChar = Chr(check_integer_format(keyascii))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked = True Then
            e.KeyChar = Chr(check_HEX_format(keyascii))
        End If
    End Sub

    Private Sub TextBox_Post_Pend_data_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Post_Pend_data.TextChanged

    End Sub

    ''' <summary>
    ''' Wired handler: the prepend text box can be edited only while its check box is ticked. The
    ''' text stays in the box while it is disabled, but send_check_data ignores it then.
    ''' </summary>
    Private Sub CheckBox_Prepend_Data_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Prepend_Data.CheckedChanged
        TextBox_Prepend_Data.Enabled = CheckBox_Prepend_Data.Checked
    End Sub

    ''' <summary>
    ''' Wired handler for the post-pend box, same rule as the prepend box.
    ''' </summary>
    Private Sub CheckBox_Post_Pend_Data_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Post_Pend_Data.CheckedChanged
        TextBox_Post_Pend_data.Enabled = CheckBox_Post_Pend_Data.Checked
    End Sub

    Private Sub CheckBox_send_on_data_change_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_send_on_data_change.CheckedChanged

    End Sub

    ''' <summary>
    ''' CheckedChanged runs after Checked has changed, so the byte sent already includes this bit's
    ''' new state. The other seven bit handlers below behave the same way.
    ''' </summary>
    Private Sub CheckBox_Bit_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Bit_0.CheckedChanged

        If (CheckBox_send_on_data_change.Checked = True) Then
            send_check_data()
        End If

    End Sub

    Private Sub CheckBox_Bit_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Bit_1.CheckedChanged

        If (CheckBox_send_on_data_change.Checked = True) Then
            send_check_data()
        End If

    End Sub

    Private Sub CheckBox_Bit_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Bit_2.CheckedChanged

        If (CheckBox_send_on_data_change.Checked = True) Then
            send_check_data()
        End If

    End Sub

    Private Sub CheckBox_Bit_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Bit_3.CheckedChanged

        If (CheckBox_send_on_data_change.Checked = True) Then
            send_check_data()
        End If

    End Sub

    Private Sub CheckBox_Bit_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Bit_4.CheckedChanged

        If (CheckBox_send_on_data_change.Checked = True) Then
            send_check_data()
        End If

    End Sub

    Private Sub CheckBox_Bit_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Bit_5.CheckedChanged

        If (CheckBox_send_on_data_change.Checked = True) Then
            send_check_data()
        End If

    End Sub

    Private Sub CheckBox_Bit_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Bit_6.CheckedChanged

        If (CheckBox_send_on_data_change.Checked = True) Then
            send_check_data()
        End If

    End Sub

    Private Sub CheckBox_Bit_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Bit_7.CheckedChanged

        If (CheckBox_send_on_data_change.Checked = True) Then
            send_check_data()
        End If

    End Sub

    ''' <summary>
    ''' Flips the menu check mark by hand and copies it into TopMost, so the window stays above
    ''' others exactly while the item shows as checked.
    ''' </summary>
    Private Sub KeepTheWindowFrontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeepTheWindowFrontToolStripMenuItem.Click

        If KeepTheWindowFrontToolStripMenuItem.Checked = True Then
            KeepTheWindowFrontToolStripMenuItem.Checked = False
        Else
            KeepTheWindowFrontToolStripMenuItem.Checked = True
        End If
        Me.TopMost = KeepTheWindowFrontToolStripMenuItem.Checked

    End Sub

    Private Sub ImportSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportSettingsToolStripMenuItem.Click

        ' If the file has fewer lines, LineInput throws partway through. Fields read before that
        ' point keep their imported values; the file is closed and an error message is shown.
        Try
            Dim data_format As String
            With RS232_Terminal

                ' Clearing the name first means a cancelled dialog leaves it empty, so the If
                ' below skips reading. This dialog belongs to the main RS232_Terminal form, while
                ' export uses this form's own SaveFileDialog1.
                .OpenFileDialog1.FileName = ""
                .OpenFileDialog1.Filter = "Terminal Check Bits Settings (*.cbt)|*.cbt"
                .OpenFileDialog1.ShowDialog()

                If (.OpenFileDialog1.FileName) <> "" Then

                    ' File number 1 is also used by export and by the Catch block below.
                    FileOpen(1, .OpenFileDialog1.FileName, OpenMode.Input)

                    ' The first line is the version header written by export. It is read only to
                    ' skip it, since data_format is overwritten by the last line.
                    data_format = Trim(LineInput(1))

                    ' Line order must match the PrintLine order in ExportToolStripMenuItem_Click.
                    ' Each assignment also updates the matching label through its TextChanged
                    ' handler.
                    TextBox_Label_Bit_0.Text = Trim(LineInput(1))
                    TextBox_Label_Bit_1.Text = Trim(LineInput(1))
                    TextBox_Label_Bit_2.Text = Trim(LineInput(1))
                    TextBox_Label_Bit_3.Text = Trim(LineInput(1))
                    TextBox_Label_Bit_4.Text = Trim(LineInput(1))
                    TextBox_Label_Bit_5.Text = Trim(LineInput(1))
                    TextBox_Label_Bit_6.Text = Trim(LineInput(1))
                    TextBox_Label_Bit_7.Text = Trim(LineInput(1))

                    ' Only a line that trims to exactly "True" ticks the box; any other text,
                    ' including an empty line, unticks it and disables its text box.
                    If Trim(LineInput(1)) = "True" Then
                        CheckBox_Prepend_Data.Checked = True
                    Else
                        CheckBox_Prepend_Data.Checked = False
                    End If
                    TextBox_Prepend_Data.Text = Trim(LineInput(1))

                    If Trim(LineInput(1)) = "True" Then
                        CheckBox_Post_Pend_Data.Checked = True
                    Else
                        CheckBox_Post_Pend_Data.Checked = False
                    End If
                    TextBox_Post_Pend_data.Text = Trim(LineInput(1))

                    ' The bit check boxes are not stored in the file, so ticking send-on-change
                    ' here does not send anything by itself.
                    If Trim(LineInput(1)) = "True" Then
                        CheckBox_send_on_data_change.Checked = True
                    Else
                        CheckBox_send_on_data_change.Checked = False
                    End If

                    ' The last line holds the write format saved at export time. A value other
                    ' than "HEX" only produces the warning; nothing is changed.
                    data_format = Trim(LineInput(1))

                    If data_format = "HEX" Then
                    Else
                        MsgBox("Check Bits Tool is not compatible with neither ASCII nor Integer writing format. Please change the write data format to HEX", MsgBoxStyle.Exclamation)
                    End If

                    FileClose(1)

                    ' The labels already took the imported text, so this copy-back leaves both the
                    ' editors and the labels as they are.
                    TextBox_Label_Bit_0.Text = Label_Bit_0.Text
                    TextBox_Label_Bit_1.Text = Label_Bit_1.Text
                    TextBox_Label_Bit_2.Text = Label_Bit_2.Text
                    TextBox_Label_Bit_3.Text = Label_Bit_3.Text
                    TextBox_Label_Bit_4.Text = Label_Bit_4.Text
                    TextBox_Label_Bit_5.Text = Label_Bit_5.Text
                    TextBox_Label_Bit_6.Text = Label_Bit_6.Text
                    TextBox_Label_Bit_7.Text = Label_Bit_7.Text

                End If

            End With

        Catch ex As Exception
            ' Releases file number 1 after a failed read, so a later import or export can open it
            ' again.
            FileClose(1)
            MsgBox("An error occured while opening the file!", MsgBoxStyle.Exclamation, "File Error")
        End Try
    End Sub

    Private Sub ExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportToolStripMenuItem.Click

        ' An empty name after the dialog means it was cancelled, and no file is written.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Terminal Check Bits Settings (*.cbt)|*.cbt"
        SaveFileDialog1.ShowDialog()

        If SaveFileDialog1.FileName <> "" Then
            ' OpenMode.Output replaces any existing file of that name.
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)

            ' Header line; import reads it as line one and does not use it.
            PrintLine(1, "RS232 Terminal Version : " + version.getVersion())

            ' From here, the order of the lines is the exact order the import handler reads them
            ' back.
            PrintLine(1, Trim(TextBox_Label_Bit_0.Text))
            PrintLine(1, Trim(TextBox_Label_Bit_1.Text))
            PrintLine(1, Trim(TextBox_Label_Bit_2.Text))
            PrintLine(1, Trim(TextBox_Label_Bit_3.Text))
            PrintLine(1, Trim(TextBox_Label_Bit_4.Text))
            PrintLine(1, Trim(TextBox_Label_Bit_5.Text))
            PrintLine(1, Trim(TextBox_Label_Bit_6.Text))
            PrintLine(1, Trim(TextBox_Label_Bit_7.Text))

            ' Written as text so that import can compare each flag line with "True".
            PrintLine(1, Trim(Str(CheckBox_Prepend_Data.Checked)))
            PrintLine(1, Trim(TextBox_Prepend_Data.Text))

            PrintLine(1, Trim(Str(CheckBox_Post_Pend_Data.Checked)))
            PrintLine(1, Trim(TextBox_Post_Pend_data.Text))

            PrintLine(1, Trim(CheckBox_send_on_data_change.Checked))
            ' Stored last; on import, any value other than "HEX" only triggers a warning.
            PrintLine(1, Trim(write_data_format))

            FileClose(1)

        End If

    End Sub
End Class
