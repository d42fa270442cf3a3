''' <summary>
''' Eight macro buttons each send stored text to the serial port through RS232_SendMessage. When the
''' shared prepend or post-pend checkbox is ticked, that box's text is wrapped around the message.
''' Each button's caption is mirrored by a label text box whose TextChanged handler writes the
''' trimmed text back to the button, so Load, Clear and Import fill those boxes to keep both sides
''' in step. Export writes a fixed 22-line .mcr file that Import reads back in the same order.
''' Import can also switch the main form's write format to the one stored in the file. Every data
''' text box filters typed keys by the write format currently selected on RS232_Terminal.
''' </summary>
Public Class Tool_Macros

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting DialogResult before Close lets a caller that opened this form with ShowDialog
        ' read OK as the outcome.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same pattern as the OK handler, reporting Cancel to a ShowDialog caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub CheckBox_Prepend_Data_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Prepend_Data.CheckedChanged
        ' The prepend text is editable only while its checkbox is ticked. Import sets Checked, and
        ' that also runs this handler, so a loaded file enables or disables the box too.
        TextBox_Prepend_Data.Enabled = CheckBox_Prepend_Data.Checked
    End Sub

    Private Sub Macros_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In HEX write format every data box forces upper case, so hex digits are stored, sent and
        ' exported in one case. This is decided once per load from write_data_format and is not
        ' re-evaluated later.
        If write_data_format = "HEX" Then
            TextBox_Macro_1.CharacterCasing = CharacterCasing.Upper
            TextBox_Macro_2.CharacterCasing = CharacterCasing.Upper
            TextBox_Macro_3.CharacterCasing = CharacterCasing.Upper
            TextBox_Macro_4.CharacterCasing = CharacterCasing.Upper
            TextBox_Macro_5.CharacterCasing = CharacterCasing.Upper
            TextBox_Macro_6.CharacterCasing = CharacterCasing.Upper
            TextBox_Macro_7.CharacterCasing = CharacterCasing.Upper
            TextBox_Macro_8.CharacterCasing = CharacterCasing.Upper
            TextBox_Prepend_Data.CharacterCasing = CharacterCasing.Upper
            TextBox_Post_Pend_data.CharacterCasing = CharacterCasing.Upper
        End If

        ' Both wrap boxes start disabled. They become editable only through the CheckedChanged
        ' handlers, which run when a checkbox's state changes.
        TextBox_Post_Pend_data.Enabled = False
        TextBox_Prepend_Data.Enabled = False

        ' Copying each caption into its label box fires that box's TextChanged handler, which
        ' writes the trimmed text back to the button. A caption such as " Reset " therefore ends
        ' up as "Reset" on the button as well.
        TextBox_Macro_Label_1.Text = Button_Macro_1.Text
        TextBox_Macro_Label_2.Text = Button_Macro_2.Text
        TextBox_Macro_Label_3.Text = Button_Macro_3.Text
        TextBox_Macro_Label_4.Text = Button_Macro_4.Text
        TextBox_Macro_Label_5.Text = Button_Macro_5.Text
        TextBox_Macro_Label_6.Text = Button_Macro_6.Text
        TextBox_Macro_Label_7.Text = Button_Macro_7.Text
        TextBox_Macro_Label_8.Text = Button_Macro_8.Text


    End Sub


    Private Sub TextBox_Post_Pend_data_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Post_Pend_data.KeyPress
        ' The key's character code is passed through check_integer_format in INT mode or
        ' check_HEX_format in HEX mode, and the code returned replaces the typed character. When
        ' neither radio button is checked, as in ASCII mode, the key passes through unchanged.
        Dim int_KeyChar As Short = Asc(e.KeyChar)


        ' The format is read live from RS232_Terminal's radio buttons, not from write_data_format,
        ' so a format change on the main form applies from the next keystroke.
        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If

    End Sub

    Private Sub TextBox_Post_Pend_data_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Post_Pend_data.TextChanged

    End Sub

    Private Sub CheckBox_Post_Pend_Data_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Post_Pend_Data.CheckedChanged
        ' Mirrors the prepend checkbox handler: the post-pend text box is editable only while this
        ' box is ticked.
        TextBox_Post_Pend_data.Enabled = CheckBox_Post_Pend_Data.Checked
    End Sub

    Private Sub ExportMacrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportMacrosToolStripMenuItem.Click

        ' The dialog's result is ignored. Clearing FileName first means a cancelled dialog leaves
        ' it empty, and the If below then skips writing.
        SaveFileDialog1.FileName = ""

        SaveFileDialog1.Filter = "Terminal Macro File (*.mcr)|*.mcr"
        SaveFileDialog1.ShowDialog()

        If Me.SaveFileDialog1.FileName <> "" Then
            ' File number 1 is fixed and shared with Import. Output mode creates the file or
            ' overwrites an existing one.
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)

            PrintLine(1, "RS232 Terminal Version : " & version.getVersion())
            PrintLine(1, Trim(Button_Macro_1.Text))
            PrintLine(1, Trim(TextBox_Macro_1.Text))

            PrintLine(1, Trim(Button_Macro_2.Text))
            PrintLine(1, Trim(TextBox_Macro_2.Text))

            PrintLine(1, Trim(Button_Macro_3.Text))
            PrintLine(1, Trim(TextBox_Macro_3.Text))

            PrintLine(1, Trim(Button_Macro_4.Text))
            PrintLine(1, Trim(TextBox_Macro_4.Text))

            PrintLine(1, Trim(Button_Macro_5.Text))
            PrintLine(1, Trim(TextBox_Macro_5.Text))

            PrintLine(1, Trim(Button_Macro_6.Text))
            PrintLine(1, Trim(TextBox_Macro_6.Text))

            PrintLine(1, Trim(Button_Macro_7.Text))
            PrintLine(1, Trim(TextBox_Macro_7.Text))

            PrintLine(1, Trim(Button_Macro_8.Text))
            PrintLine(1, Trim(TextBox_Macro_8.Text))

            PrintLine(1, Trim(Str(CheckBox_Prepend_Data.Checked)))
            PrintLine(1, Trim(TextBox_Prepend_Data.Text))
            PrintLine(1, Trim(Str(CheckBox_Post_Pend_Data.Checked)))
            PrintLine(1, Trim(TextBox_Post_Pend_data.Text))

            PrintLine(1, Trim(write_data_format))

            FileClose(1)
        End If
    End Sub

    ''' <summary>
    ''' Clearing resets each macro's content and caption to its default name. The prepend and
    ''' post-pend boxes and their checkboxes are left as they are. The label assignment re-runs
    ''' TextChanged, which writes the same caption back to the button.
    ''' </summary>
    Private Sub ClearMacrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearMacrosToolStripMenuItem.Click
        TextBox_Macro_1.Text = ""
        Button_Macro_1.Text = "Macro 1"
        TextBox_Macro_Label_1.Text = "Macro 1"

        TextBox_Macro_2.Text = ""
        Button_Macro_2.Text = "Macro 2"
        TextBox_Macro_Label_2.Text = "Macro 2"

        TextBox_Macro_3.Text = ""
        Button_Macro_3.Text = "Macro 3"
        TextBox_Macro_Label_3.Text = "Macro 3"

        TextBox_Macro_4.Text = ""
        Button_Macro_4.Text = "Macro 4"
        TextBox_Macro_Label_4.Text = "Macro 4"

        TextBox_Macro_5.Text = ""
        Button_Macro_5.Text = "Macro 5"
        TextBox_Macro_Label_5.Text = "Macro 5"

        TextBox_Macro_6.Text = ""
        Button_Macro_6.Text = "Macro 6"
        TextBox_Macro_Label_6.Text = "Macro 6"

        TextBox_Macro_7.Text = ""
        Button_Macro_7.Text = "Macro 7"
        TextBox_Macro_Label_7.Text = "Macro 7"

        TextBox_Macro_8.Text = ""
        Button_Macro_8.Text = "Macro 8"
        TextBox_Macro_Label_8.Text = "Macro 8"

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Button_Macro_1.Text = "prova"
    End Sub

    Private Sub TextBox_Macro_Label_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_Label_1.TextChanged
        ' This is the only path from an edited label box to its button. Export saves Button text,
        ' so what is saved is this trimmed value.
        Button_Macro_1.Text = Trim(TextBox_Macro_Label_1.Text)
    End Sub

    Private Sub TextBox_Macro_Label_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_Label_2.TextChanged
        ' Same caption mirroring as macro 1.
        Button_Macro_2.Text = Trim(TextBox_Macro_Label_2.Text)
    End Sub

    Private Sub TextBox_Macro_Label_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_Label_3.TextChanged
        ' Same caption mirroring as macro 1.
        Button_Macro_3.Text = Trim(TextBox_Macro_Label_3.Text)
    End Sub

    Private Sub TextBox_Macro_Label_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_Label_4.TextChanged
        ' Same caption mirroring as macro 1.
        Button_Macro_4.Text = Trim(TextBox_Macro_Label_4.Text)
    End Sub

    Private Sub TextBox_Macro_Label_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_Label_5.TextChanged
        ' Same caption mirroring as macro 1.
        Button_Macro_5.Text = Trim(TextBox_Macro_Label_5.Text)
    End Sub

    Private Sub TextBox_Macro_Label_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_Label_6.TextChanged
        ' Same caption mirroring as macro 1.
        Button_Macro_6.Text = Trim(TextBox_Macro_Label_6.Text)
    End Sub

    Private Sub TextBox_Macro_Label_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_Label_7.TextChanged
        ' Same caption mirroring as macro 1.
        Button_Macro_7.Text = Trim(TextBox_Macro_Label_7.Text)
    End Sub

    Private Sub TextBox_Macro_Label_8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_Label_8.TextChanged
        ' Same caption mirroring as macro 1.
        Button_Macro_8.Text = Trim(TextBox_Macro_Label_8.Text)
    End Sub

    Private Sub ImportMacrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportMacrosToolStripMenuItem.Click

        Dim str_Readline As String

        Try

            ' As in Export, an empty FileName after the dialog closes stands for Cancel, and
            ' nothing is read.
            OpenFileDialog1.FileName = ""

            OpenFileDialog1.Filter = "Terminal Macro File (*.mcr)|*.mcr"
            OpenFileDialog1.ShowDialog()

            If Me.OpenFileDialog1.FileName <> "" Then
                ' A file shorter than 22 lines makes LineInput throw, which lands in the Catch
                ' below; any fields already read keep their new values, and the file is closed.
                FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)

                ' The header line is consumed so the reads below line up with the field order
                ' Export writes. Its content is not checked.
                str_Readline = Trim(LineInput(1)) 'Program Version

                ' Captions go straight onto the buttons here. The label boxes are refreshed from
                ' them after the file is closed.
                Button_Macro_1.Text = Trim(LineInput(1))
                TextBox_Macro_1.Text = Trim(LineInput(1))

                Button_Macro_2.Text = Trim(LineInput(1))
                TextBox_Macro_2.Text = Trim(LineInput(1))

                Button_Macro_3.Text = Trim(LineInput(1))
                TextBox_Macro_3.Text = Trim(LineInput(1))

                Button_Macro_4.Text = Trim(LineInput(1))
                TextBox_Macro_4.Text = Trim(LineInput(1))

                Button_Macro_5.Text = Trim(LineInput(1))
                TextBox_Macro_5.Text = Trim(LineInput(1))

                Button_Macro_6.Text = Trim(LineInput(1))
                TextBox_Macro_6.Text = Trim(LineInput(1))

                Button_Macro_7.Text = Trim(LineInput(1))
                TextBox_Macro_7.Text = Trim(LineInput(1))

                Button_Macro_8.Text = Trim(LineInput(1))
                TextBox_Macro_8.Text = Trim(LineInput(1))

                ' Any text other than "True" unchecks the box. Setting Checked runs the
                ' CheckedChanged handler, which enables or disables the matching text box.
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

                ' The format line is read after all the fields. So the macros are already loaded
                ' with their stored text even when the format then turns out to differ.
                str_Readline = Trim(LineInput(1))

                ' On a mismatch the user is told, and the main form's write format is changed to
                ' match the file. Terminal mode, when its menu item is checked, is turned off
                ' first through set_Terminal_Mode(False).
                If str_Readline <> write_data_format Then

                    MsgBox("The Macros you are try to open require " & str_Readline & " write data format, while the current format is " & write_data_format & ". Write settings will be changed!", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Info")

                    If RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked = True Then
                        set_Terminal_Mode(False)
                    End If

                    ' Only "ASCII", "HEX" and "INT" select a radio button. Any other stored value
                    ' still shows the message above but changes no setting.
                    If str_Readline = "ASCII" Then
                        RS232_Terminal.RadioButton_ASCII_Write_Format.Checked = True
                    End If

                    If str_Readline = "HEX" Then
                        RS232_Terminal.RadioButton_Hex_Write_Format.Checked = True
                    End If

                    If str_Readline = "INT" Then
                        RS232_Terminal.RadioButton_Int_Write_Format.Checked = True
                    End If


                End If

                ' The file is closed before the labels are synced, so a failure in the UI updates
                ' below cannot leave file number 1 open.
                FileClose(1)

                ' Each assignment fires the label's TextChanged handler, which writes the trimmed
                ' text back to the button. Caption and label box end up identical.
                TextBox_Macro_Label_1.Text = Button_Macro_1.Text
                TextBox_Macro_Label_2.Text = Button_Macro_2.Text
                TextBox_Macro_Label_3.Text = Button_Macro_3.Text
                TextBox_Macro_Label_4.Text = Button_Macro_4.Text
                TextBox_Macro_Label_5.Text = Button_Macro_5.Text
                TextBox_Macro_Label_6.Text = Button_Macro_6.Text
                TextBox_Macro_Label_7.Text = Button_Macro_7.Text
                TextBox_Macro_Label_8.Text = Button_Macro_8.Text

            End If

        Catch ex As Exception
            ' Closes file number 1 after a mid-read failure such as a short file, so the fixed
            ' number is free for the next Import or Export.
            FileClose(1)
            MsgBox("An error occured while opening the file!", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "File Error")
        End Try

    End Sub

    Private Sub TextBox_Macro_1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Macro_1.KeyPress
        ' Same key filtering as the post-pend box: the live write format on RS232_Terminal picks
        ' which check function, if any, rewrites the key.
        Dim int_KeyChar As Short = Asc(e.KeyChar)

        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If
    End Sub

    Private Sub TextBox_Macro_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_1.TextChanged

    End Sub

    Private Sub Button_Macro_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Macro_1.Click
        ' The message is built as prepend, then macro, then post-pend. For example, with both
        ' boxes ticked, prepend "AA", macro "0102" and post-pend "0D" give "AA01020D". With
        ' neither ticked, only "0102" is sent.
        Dim str_Message As String = ""

        If CheckBox_Prepend_Data.Checked Then
            str_Message = TextBox_Prepend_Data.Text
        End If

        ' The text is sent as shown, without trimming. Export and Import trim it, so surrounding
        ' spaces do not survive a save and reload.
        str_Message = str_Message & TextBox_Macro_1.Text

        If CheckBox_Post_Pend_Data.Checked Then
            str_Message = str_Message & TextBox_Post_Pend_data.Text
        End If

        ' The assembled string is handed to RS232_SendMessage as is. This method does no format
        ' conversion of its own.
        RS232_SendMessage(str_Message)
    End Sub

    Private Sub TextBox_Macro_2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Macro_2.KeyPress
        ' Same key filtering as macro 1.
        Dim int_KeyChar As Short = Asc(e.KeyChar)

        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If
    End Sub

    Private Sub TextBox_Macro_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_2.TextChanged

    End Sub

    Private Sub TextBox_Macro_3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Macro_3.KeyPress
        ' Same key filtering as macro 1.
        Dim int_KeyChar As Short = Asc(e.KeyChar)

        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If
    End Sub

    Private Sub TextBox_Macro_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_3.TextChanged

    End Sub

    Private Sub TextBox_Macro_4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Macro_4.KeyPress
        ' Same key filtering as macro 1.
        Dim int_KeyChar As Short = Asc(e.KeyChar)

        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If
    End Sub

    Private Sub TextBox_Macro_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_4.TextChanged

    End Sub

    Private Sub TextBox_Macro_5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Macro_5.KeyPress
        ' Same key filtering as macro 1.
        Dim int_KeyChar As Short = Asc(e.KeyChar)

        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If
    End Sub

    Private Sub TextBox_Macro_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_5.TextChanged

    End Sub

    Private Sub TextBox_Macro_6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Macro_6.KeyPress
        ' Same key filtering as macro 1.
        Dim int_KeyChar As Short = Asc(e.KeyChar)

        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If
    End Sub

    Private Sub TextBox_Macro_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_6.TextChanged

    End Sub

    Private Sub TextBox_Macro_7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Macro_7.KeyPress
        ' Same key filtering as macro 1.
        Dim int_KeyChar As Short = Asc(e.KeyChar)

        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If
    End Sub

    Private Sub TextBox_Macro_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Macro_7.TextChanged

    End Sub

    Private Sub TextBox_Macro_8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Macro_8.KeyPress
        ' Same key filtering as macro 1.
        Dim int_KeyChar As Short = Asc(e.KeyChar)

        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If
    End Sub

    Private Sub Button_Macro_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Macro_2.Click
        ' Same assembly as macro 1, using macro 2's content with the shared prepend and post-pend
        ' settings.
        Dim str_Message As String = ""

        If CheckBox_Prepend_Data.Checked Then
            str_Message = TextBox_Prepend_Data.Text
        End If

        str_Message = str_Message & TextBox_Macro_2.Text

        If CheckBox_Post_Pend_Data.Checked Then
            str_Message = str_Message & TextBox_Post_Pend_data.Text
        End If

        RS232_SendMessage(str_Message)
    End Sub

    Private Sub Button_Macro_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Macro_3.Click
        ' Same assembly as macro 1, using macro 3's content.
        Dim str_Message As String = ""

        If CheckBox_Prepend_Data.Checked Then
            str_Message = TextBox_Prepend_Data.Text
        End If

        str_Message = str_Message & TextBox_Macro_3.Text

        If CheckBox_Post_Pend_Data.Checked Then
            str_Message = str_Message & TextBox_Post_Pend_data.Text
        End If

        RS232_SendMessage(str_Message)
    End Sub

    Private Sub Button_Macro_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Macro_4.Click
        ' Same assembly as macro 1, using macro 4's content.
        Dim str_Message As String = ""

        If CheckBox_Prepend_Data.Checked Then
            str_Message = TextBox_Prepend_Data.Text
        End If

        str_Message = str_Message & TextBox_Macro_4.Text

        If CheckBox_Post_Pend_Data.Checked Then
            str_Message = str_Message & TextBox_Post_Pend_data.Text
        End If

        RS232_SendMessage(str_Message)
    End Sub

    Private Sub Button_Macro_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Macro_5.Click
        ' Same assembly as macro 1, using macro 5's content.
        Dim str_Message As String = ""

        If CheckBox_Prepend_Data.Checked Then
            str_Message = TextBox_Prepend_Data.Text
        End If

        str_Message = str_Message & TextBox_Macro_5.Text

        If CheckBox_Post_Pend_Data.Checked Then
            str_Message = str_Message & TextBox_Post_Pend_data.Text
        End If

        RS232_SendMessage(str_Message)
    End Sub

    Private Sub Button_Macro_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Macro_6.Click
        ' Same assembly as macro 1, using macro 6's content.
        Dim str_Message As String = ""

        If CheckBox_Prepend_Data.Checked Then
            str_Message = TextBox_Prepend_Data.Text
        End If

        str_Message = str_Message & TextBox_Macro_6.Text

        If CheckBox_Post_Pend_Data.Checked Then
            str_Message = str_Message & TextBox_Post_Pend_data.Text
        End If

        RS232_SendMessage(str_Message)
    End Sub

    Private Sub Button_Macro_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Macro_7.Click
        ' Same assembly as macro 1, using macro 7's content.
        Dim str_Message As String = ""

        If CheckBox_Prepend_Data.Checked Then
            str_Message = TextBox_Prepend_Data.Text
        End If

        str_Message = str_Message & TextBox_Macro_7.Text

        If CheckBox_Post_Pend_Data.Checked Then
            str_Message = str_Message & TextBox_Post_Pend_data.Text
        End If

        RS232_SendMessage(str_Message)
    End Sub

    Private Sub Button_Macro_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Macro_8.Click
        ' Same assembly as macro 1, using macro 8's content.
        Dim str_Message As String = ""

        If CheckBox_Prepend_Data.Checked Then
            str_Message = TextBox_Prepend_Data.Text
        End If

        str_Message = str_Message & TextBox_Macro_8.Text

        If CheckBox_Post_Pend_Data.Checked Then
            str_Message = str_Message & TextBox_Post_Pend_data.Text
        End If

        RS232_SendMessage(str_Message)
    End Sub

    Private Sub TextBox_Prepend_Data_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Prepend_Data.KeyPress
        ' The prepend text is filtered like the macro contents, so a prefix typed in HEX or INT
        ' mode passes through the same check function as the data it precedes.
        Dim int_KeyChar As Short = Asc(e.KeyChar)


        If RS232_Terminal.RadioButton_Int_Write_Format.Checked Then
            e.KeyChar = Chr(check_integer_format(int_KeyChar))
        End If

        If RS232_Terminal.RadioButton_Hex_Write_Format.Checked Then
            e.KeyChar = Chr(check_HEX_format(int_KeyChar))
        End If
    End Sub

    Private Sub TextBox_Prepend_Data_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Prepend_Data.TextChanged

    End Sub

    Private Sub KeepTheWindowOnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeepTheWindowOnTopToolStripMenuItem.Click
        ' The check mark is flipped here in code rather than by the menu item. TopMost then
        ' follows the new state, so one click toggles whether the window stays above others.
        If KeepTheWindowOnTopToolStripMenuItem.Checked = True Then
            KeepTheWindowOnTopToolStripMenuItem.Checked = False
        Else
            KeepTheWindowOnTopToolStripMenuItem.Checked = True
        End If

        Me.TopMost = KeepTheWindowOnTopToolStripMenuItem.Checked

    End Sub


End Class
