''' <summary>
''' Lets the user drive four track bars whose moves are sent as text through RS232_SendMessage,
''' optionally preceded by a prefix and by the slider index plus a chosen offset. Each slider has a
''' Min and a Max box that accept only digits and control characters; their TextChanged handlers cap
''' Max at 255, reset Min to 0 when it exceeds Max, and copy both into the track bar's range. A
''' scroll handler shows the value in a read-only box and calls Send_Slider_Value, which may
''' left-pad the number with zeros to the width of that slider's Max text. Settings, captions
''' included, round-trip through a text file written and read in the same fixed order, and importing
''' can switch the terminal's write format to the one stored in the file. The shared
''' write_data_format value gates the tool: with "HEX" each scroll only shows a warning.
''' </summary>
Public Class Tool_Sliders


    Private Sub Slider_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The HEX warning does not stop setup; the scroll handlers repeat the check and refuse to
        ' send while the format is HEX.
        If write_data_format = "HEX" Then
            MsgBox("Slider Tool is not compatible with HEX writing format. Please change the write data format either to ASCII or Integer format.", MsgBoxStyle.Exclamation)
        End If
        ' The caption editors stay hidden until a caption label is clicked.
        Slider_1_TextBox.Visible = False
        Slider_2_TextBox.Visible = False
        Slider_3_TextBox.Visible = False
        Slider_4_TextBox.Visible = False
        ' Max is written before Min so that, when the Min box's TextChanged handler runs, it
        ' compares 5 against 25 and keeps it. Str yields " 25" with a leading space, which the
        ' handlers remove with Trim or skip through Val.
        TextBox_Slider_1_Max.Text = Str(25)
        TextBox_Slider_1_Min.Text = Str(5)
        TextBox_Slider_1_Value.Text = TextBox_Slider_1_Min.Text
        ' These assignments repeat what the TextChanged handlers do, so the range holds even if a
        ' text already had this value and no change event fired.
        Slider_1.Minimum = Val(TextBox_Slider_1_Min.Text)
        Slider_1.Maximum = Val(TextBox_Slider_1_Max.Text)
        ' Each slider starts disabled and unchecked; only its enable box's CheckedChanged handler
        ' turns it on again.
        Slider_1.Enabled = False
        CheckBox_Slider_1_Enable.Checked = False


        TextBox_Slider_2_Max.Text = Str(25)
        TextBox_Slider_2_Min.Text = Str(5)
        TextBox_Slider_2_Value.Text = TextBox_Slider_2_Min.Text
        Slider_2.Minimum = Val(TextBox_Slider_2_Min.Text)
        Slider_2.Maximum = Val(TextBox_Slider_2_Max.Text)
        Slider_2.Enabled = False
        CheckBox_Slider_2_Enable.Checked = False

        TextBox_Slider_3_Max.Text = Str(25)
        TextBox_Slider_3_Min.Text = Str(5)
        TextBox_Slider_3_Value.Text = TextBox_Slider_3_Min.Text
        Slider_3.Minimum = Val(TextBox_Slider_3_Min.Text)
        Slider_3.Maximum = Val(TextBox_Slider_3_Max.Text)
        Slider_3.Enabled = False
        CheckBox_Slider_3_Enable.Checked = False

        TextBox_Slider_4_Max.Text = Str(25)
        TextBox_Slider_4_Min.Text = Str(5)
        TextBox_Slider_4_Value.Text = TextBox_Slider_4_Min.Text
        Slider_4.Minimum = Val(TextBox_Slider_4_Min.Text)
        Slider_4.Maximum = Val(TextBox_Slider_4_Max.Text)
        Slider_4.Enabled = False
        CheckBox_Slider_4_Enable.Checked = False


        ' The prefix text and the offset list stay disabled until their send options are ticked,
        ' which their CheckedChanged handlers handle.
        TextBox_Slider_Prefix.Enabled = False
        ComboBox_Slider_Offset.Enabled = False
        ' Zero padding is offered only under the ASCII write format; Send_Slider_Value checks the
        ' same radio button again at send time.
        If RS232_Terminal.RadioButton_ASCII_Write_Format.Checked Then CheckBox_Append_0.Enabled = True Else CheckBox_Append_0.Enabled = False

        ' Offsets step by 4: with offset 4 the sliders send indices 5 to 8, with 12 they send 13
        ' to 16.
        ComboBox_Slider_Offset.Items.Add("0")
        ComboBox_Slider_Offset.Items.Add("4")
        ComboBox_Slider_Offset.Items.Add("8")
        ComboBox_Slider_Offset.Items.Add("12")

    End Sub

    ''' <summary>
    ''' Swallows every key, so the value box is read-only to the keyboard and changes only through
    ''' scrolling or import.
    ''' </summary>
    Private Sub TextBox_Slider_1_Value_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_1_Value.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Lets through codes 32 and below (control keys such as backspace, and space) and the digits
    ''' 48 to 57. Any other character, for example 'a' (97) or '-' (45), is replaced with Chr(0) and
    ''' reported through set_Wrong_Character_pressed, so typed values are non-negative whole
    ''' numbers.
    ''' </summary>
    Private Sub TextBox_Slider_1_Min_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_1_Min.KeyPress
        Dim intChr As Short
        intChr = Asc(e.KeyChar)
        If ((intChr > 57 Or intChr < 48) And intChr > 32) Then
            e.KeyChar = Chr(0)
            set_Wrong_Character_pressed()
        End If
    End Sub

    ''' <summary>
    ''' Runs after every edit, so typing "30" with Max at 25 first passes "3", then "30" fails: the
    ''' message shows and Min becomes "0".
    ''' </summary>
    Private Sub TextBox_Slider_1_Min_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Slider_1_Min.TextChanged
        If (Val(Trim(TextBox_Slider_1_Min.Text)) > Val(Trim(TextBox_Slider_1_Max.Text))) Then
            MsgBox("Min. Value must be smaller than Max. Value.", MsgBoxStyle.Information)
            ' Assigning the integer 0 becomes the text "0" and re-enters this handler, which
            ' passes, before the lines below run.
            TextBox_Slider_1_Min.Text = 0
        End If
        ' Val returns 0 for blank text and reads only leading digits; its Double result is
        ' narrowed into the track bar's Integer range properties.
        Slider_1.Minimum = Val(Trim(TextBox_Slider_1_Min.Text))
        Slider_1.Maximum = Val(Trim(TextBox_Slider_1_Max.Text))
    End Sub

    Private Sub TextBox_Slider_1_Max_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_1_Max.KeyPress
        Dim intChr As Short
        intChr = Asc(e.KeyChar)
        If ((intChr > 57 Or intChr < 48) And intChr > 32) Then
            e.KeyChar = Chr(0)
            set_Wrong_Character_pressed()
        End If
    End Sub

    ''' <summary>
    ''' Edits here can also move Min: deleting the last digit of "25" leaves "2", and with Min at 5
    ''' this handler resets Min to 0 with a message.
    ''' </summary>
    Private Sub TextBox_Slider_1_Max_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Slider_1_Max.TextChanged
        ' The cap, together with digit-only input, keeps the track bar range within 0 to 255.
        If Val(Trim(TextBox_Slider_1_Max.Text)) > 255 Then
            MsgBox("Max. cannot be set higher than 255.", MsgBoxStyle.Information)
            ' Str(255) gives " 255"; the change re-enters this handler, where 255 passes the cap.
            TextBox_Slider_1_Max.Text = Str(255)
        End If
        ' Min is checked after the cap so it is compared with the capped Max.
        If (Val(Trim(TextBox_Slider_1_Min.Text)) > Val(Trim(TextBox_Slider_1_Max.Text))) Then
            MsgBox("Min. Value must be smaller than Max. Value.", MsgBoxStyle.Information)
            TextBox_Slider_1_Min.Text = Str(0)
        End If
        Slider_1.Minimum = Val(Trim(TextBox_Slider_1_Min.Text))
        Slider_1.Maximum = Val(Trim(TextBox_Slider_1_Max.Text))
    End Sub

    ''' <summary>
    ''' Sends up to three pieces through separate RS232_SendMessage calls, in the order prefix,
    ''' index, value; the prefix and the index go out only when their boxes are ticked. It is called
    ''' from the scroll handlers with slider_index set to the slider number plus the offset.
    ''' </summary>
    Sub Send_Slider_Value(ByVal slider_index As Integer, ByVal slider_value As Integer)
        ' The prefix is sent trimmed, so spaces typed at either end of the prefix box are dropped.
        If CheckBox_Slider_Send_Prefix.Checked Then RS232_SendMessage(Trim(TextBox_Slider_Prefix.Text))
        ' slider_index already includes the offset, so slider 2 with offset 8 sends "10"; Trim
        ' removes the leading space Str adds to positive numbers.
        If CheckBox_Slider_Send_Slider_Index.Checked Then RS232_SendMessage(Trim(Str(slider_index)))
        Dim msg As String
        ' The value as text without Str's leading space, for example "7".
        msg = Trim(Str(slider_value))

        ' Zero padding applies only when the ASCII write format is selected, even if the box is
        ' checked. Each branch picks the Max box by the slider number, the index less the offset.
        Dim slider_number As Integer = slider_index - Val(ComboBox_Slider_Offset.Text)
        If CheckBox_Append_0.Checked And RS232_Terminal.RadioButton_ASCII_Write_Format.Checked Then
            ' Pads to the length of this slider's trimmed Max text: with Max " 255" and value 7,
            ' div is 3 - 1 = 2 and msg becomes "007". When the value is as long as Max or longer,
            ' div is 0 or below and the loop does not run.
            If slider_number = 1 Then
                Dim div As Integer = Len(Trim(TextBox_Slider_1_Max.Text)) - Len(msg)
                For i = 1 To div
                    msg = "0" & msg
                Next
            End If
            If slider_number = 2 Then
                Dim div As Integer = Len(Trim(TextBox_Slider_2_Max.Text)) - Len(msg)
                For i = 1 To div
                    msg = "0" & msg
                Next
            End If
            If slider_number = 3 Then
                Dim div As Integer = Len(Trim(TextBox_Slider_3_Max.Text)) - Len(msg)
                For i = 1 To div
                    msg = "0" & msg
                Next
            End If
            If slider_number = 4 Then
                Dim div As Integer = Len(Trim(TextBox_Slider_4_Max.Text)) - Len(msg)
                For i = 1 To div
                    msg = "0" & msg
                Next
            End If
        End If
        ' The value is sent whether or not padding ran; msg holds no spaces by now, so this Trim
        ' changes nothing.
        RS232_SendMessage(Trim(msg))


    End Sub
    ''' <summary>
    ''' The slider's Enabled state mirrors its check box, so an unchecked slider cannot be scrolled
    ''' and sends nothing.
    ''' </summary>
    Private Sub CheckBox_Slider_1_Enable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Slider_1_Enable.CheckedChanged
        If CheckBox_Slider_1_Enable.Checked Then
            Slider_1.Enabled = True
        Else
            Slider_1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring for slider 2.
    ''' </summary>
    Private Sub CheckBox_Slider_2_Enable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Slider_2_Enable.CheckedChanged
        If CheckBox_Slider_2_Enable.Checked Then
            Slider_2.Enabled = True
        Else
            Slider_2.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Same mirroring for slider 3.
    ''' </summary>
    Private Sub CheckBox_Slider_3_Enable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Slider_3_Enable.CheckedChanged
        If CheckBox_Slider_3_Enable.Checked Then
            Slider_3.Enabled = True
        Else
            Slider_3.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Same mirroring for slider 4.
    ''' </summary>
    Private Sub CheckBox_Slider_4_Enable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Slider_4_Enable.CheckedChanged
        If CheckBox_Slider_4_Enable.Checked Then
            Slider_4.Enabled = True
        Else
            Slider_4.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Scroll is raised by the user moving the track bar, not by code setting Value, so setting
    ''' Value on import sends nothing. With HEX as the format the value box is not updated and
    ''' nothing is sent.
    ''' </summary>
    Private Sub Slider_1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider_1.Scroll
        If write_data_format = "HEX" Then
            MsgBox("Slider Tool is not compatible with HEX writing format. Please change the write data format either to ASCII or Integer format.", MsgBoxStyle.Exclamation)
        Else
            TextBox_Slider_1_Value.Text = Str(Slider_1.Value)
            ' The index is 1 plus the offset; Send_Slider_Value subtracts the offset again to find
            ' which Max box sets the padding width. Blank or non-numeric offset text counts as 0
            ' through Val.
            Send_Slider_Value(1 + Val(ComboBox_Slider_Offset.Text), Slider_1.Value)
        End If
    End Sub

    ''' <summary>
    ''' Same as slider 1, with base index 2.
    ''' </summary>
    Private Sub Slider_2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider_2.Scroll
        If write_data_format = "HEX" Then
            MsgBox("Slider Tool is not compatible with HEX writing format. Please change the write data format either to ASCII or Integer format.", MsgBoxStyle.Exclamation)
        Else
            TextBox_Slider_2_Value.Text = Str(Slider_2.Value)
            Send_Slider_Value(2 + Val(ComboBox_Slider_Offset.Text), Slider_2.Value)
        End If
    End Sub

    ''' <summary>
    ''' Same as slider 1, with base index 3.
    ''' </summary>
    Private Sub Slider_3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider_3.Scroll
        If write_data_format = "HEX" Then
            MsgBox("Slider Tool is not compatible with HEX writing format. Please change the write data format either to ASCII or Integer format.", MsgBoxStyle.Exclamation)
        Else
            TextBox_Slider_3_Value.Text = Str(Slider_3.Value)
            Send_Slider_Value(3 + Val(ComboBox_Slider_Offset.Text), Slider_3.Value)
        End If
    End Sub
    ''' <summary>
    ''' Same as slider 1, with base index 4.
    ''' </summary>
    Private Sub Slider_4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider_4.Scroll
        If write_data_format = "HEX" Then
            MsgBox("Slider Tool is not compatible with HEX writing format. Please change the write data format either to ASCII or Integer format.", MsgBoxStyle.Exclamation)
        Else
            TextBox_Slider_4_Value.Text = Str(Slider_4.Value)
            Send_Slider_Value(4 + Val(ComboBox_Slider_Offset.Text), Slider_4.Value)
        End If
    End Sub
    ''' <summary>
    ''' Keyboard read-only, like slider 1's value box.
    ''' </summary>
    Private Sub TextBox_Slider_2_Value_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_2_Value.KeyPress
        e.Handled = True
    End Sub

    Private Sub TextBox_Slider_3_Value_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_3_Value.KeyPress
        e.Handled = True
    End Sub

    Private Sub TextBox_Slider_4_Value_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_4_Value.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Same digit filter as the slider 1 Min box; codes 32 and below pass.
    ''' </summary>
    Private Sub TextBox_Slider_2_Max_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_2_Max.KeyPress
        Dim intChr As Int32
        intChr = Asc(e.KeyChar)
        If ((intChr > 57 Or intChr < 48) And intChr > 32) Then
            e.KeyChar = Chr(0)
            set_Wrong_Character_pressed()
        End If
    End Sub

    ''' <summary>
    ''' Same cap and check order as slider 1's Max handler.
    ''' </summary>
    Private Sub TextBox_Slider_2_Max_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Slider_2_Max.TextChanged
        If Val(Trim(TextBox_Slider_2_Max.Text)) > 255 Then
            MsgBox("Max. cannot be set higher than 255.", MsgBoxStyle.Information)
            TextBox_Slider_2_Max.Text = Str(255)
        End If
        If (Val(Trim(TextBox_Slider_2_Min.Text)) > Val(Trim(TextBox_Slider_2_Max.Text))) Then
            MsgBox("Min. Value must be smaller than Max. Value.", MsgBoxStyle.Information)
            TextBox_Slider_2_Min.Text = Str(0)
        End If
        Slider_2.Minimum = Val(Trim(TextBox_Slider_2_Min.Text))
        Slider_2.Maximum = Val(Trim(TextBox_Slider_2_Max.Text))
    End Sub

    Private Sub TextBox_Slider_3_Max_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_3_Max.KeyPress
        Dim intChr As Int32
        intChr = Asc(e.KeyChar)
        If ((intChr > 57 Or intChr < 48) And intChr > 32) Then
            e.KeyChar = Chr(0)
            set_Wrong_Character_pressed()
        End If
    End Sub

    ''' <summary>
    ''' Same cap and check order as slider 1's Max handler.
    ''' </summary>
    Private Sub TextBox_Slider_3_Max_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Slider_3_Max.TextChanged
        If Val(Trim(TextBox_Slider_3_Max.Text)) > 255 Then
            MsgBox("Max. cannot be set higher than 255.", MsgBoxStyle.Information)
            TextBox_Slider_3_Max.Text = Str(255)
        End If
        If (Val(Trim(TextBox_Slider_3_Min.Text)) > Val(Trim(TextBox_Slider_3_Max.Text))) Then
            MsgBox("Min. Value must be smaller than Max. Value.", MsgBoxStyle.Information)
            TextBox_Slider_3_Min.Text = Str(0)
        End If
        Slider_3.Minimum = Val(Trim(TextBox_Slider_3_Min.Text))
        Slider_3.Maximum = Val(Trim(TextBox_Slider_3_Max.Text))
    End Sub

    Private Sub TextBox_Slider_4_Max_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_4_Max.KeyPress
        Dim intChr As Int32
        intChr = Asc(e.KeyChar)
        If ((intChr > 57 Or intChr < 48) And intChr > 32) Then
            e.KeyChar = Chr(0)
            set_Wrong_Character_pressed()
        End If
    End Sub

    ''' <summary>
    ''' Same cap and check order as slider 1's Max handler.
    ''' </summary>
    Private Sub TextBox_Slider_4_Max_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Slider_4_Max.TextChanged
        If Val(Trim(TextBox_Slider_4_Max.Text)) > 255 Then
            MsgBox("Max. cannot be set higher than 255.", MsgBoxStyle.Information)
            TextBox_Slider_4_Max.Text = Str(255)
        End If
        If (Val(Trim(TextBox_Slider_4_Min.Text)) > Val(Trim(TextBox_Slider_4_Max.Text))) Then
            MsgBox("Min. Value must be smaller than Max. Value.", MsgBoxStyle.Information)
            TextBox_Slider_4_Min.Text = Str(0)
        End If
        Slider_4.Minimum = Val(Trim(TextBox_Slider_4_Min.Text))
        Slider_4.Maximum = Val(Trim(TextBox_Slider_4_Max.Text))
    End Sub

    Private Sub TextBox_Slider_2_Min_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_2_Min.KeyPress
        Dim intChr As Int32
        intChr = Asc(e.KeyChar)
        If ((intChr > 57 Or intChr < 48) And intChr > 32) Then
            e.KeyChar = Chr(0)
            set_Wrong_Character_pressed()
        End If
    End Sub

    ''' <summary>
    ''' Same check as slider 1's Min handler; the reset to 0 re-enters this handler once.
    ''' </summary>
    Private Sub TextBox_Slider_2_Min_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Slider_2_Min.TextChanged
        If (Val(Trim(TextBox_Slider_2_Min.Text)) > Val(Trim(TextBox_Slider_2_Max.Text))) Then
            MsgBox("Min. Value must be smaller than Max. Value.", MsgBoxStyle.Information)
            TextBox_Slider_2_Min.Text = 0
        End If
        Slider_2.Minimum = Val(Trim(TextBox_Slider_2_Min.Text))
        Slider_2.Maximum = Val(Trim(TextBox_Slider_2_Max.Text))
    End Sub

    Private Sub TextBox_Slider_3_Min_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_3_Min.KeyPress
        Dim intChr As Int32
        intChr = Asc(e.KeyChar)
        If ((intChr > 57 Or intChr < 48) And intChr > 32) Then
            e.KeyChar = Chr(0)
            set_Wrong_Character_pressed()
        End If
    End Sub

    ''' <summary>
    ''' Same check as slider 1's Min handler.
    ''' </summary>
    Private Sub TextBox_Slider_3_Min_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Slider_3_Min.TextChanged
        If (Val(Trim(TextBox_Slider_3_Min.Text)) > Val(Trim(TextBox_Slider_3_Max.Text))) Then
            MsgBox("Min. Value must be smaller than Max. Value.", MsgBoxStyle.Information)
            TextBox_Slider_3_Min.Text = 0
        End If
        Slider_3.Minimum = Val(Trim(TextBox_Slider_3_Min.Text))
        Slider_3.Maximum = Val(Trim(TextBox_Slider_3_Max.Text))
    End Sub

    Private Sub TextBox_Slider_4_Min_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Slider_4_Min.KeyPress
        Dim intChr As Int32
        intChr = Asc(e.KeyChar)
        If ((intChr > 57 Or intChr < 48) And intChr > 32) Then
            e.KeyChar = Chr(0)
            set_Wrong_Character_pressed()
        End If
    End Sub

    ''' <summary>
    ''' Same check as slider 1's Min handler.
    ''' </summary>
    Private Sub TextBox_Slider_4_Min_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Slider_4_Min.TextChanged
        If (Val(Trim(TextBox_Slider_4_Min.Text)) > Val(Trim(TextBox_Slider_4_Max.Text))) Then
            MsgBox("Min. Value must be smaller than Max. Value.", MsgBoxStyle.Information)
            TextBox_Slider_4_Min.Text = 0
        End If
        Slider_4.Minimum = Val(Trim(TextBox_Slider_4_Min.Text))
        Slider_4.Maximum = Val(Trim(TextBox_Slider_4_Max.Text))
    End Sub

    ''' <summary>
    ''' The prefix box is editable only while prefixes are sent; Send_Slider_Value decides on the
    ''' check box, not on the box's Enabled state.
    ''' </summary>
    Private Sub CheckBox_Slider_Send_Prefix_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Slider_Send_Prefix.CheckedChanged
        If CheckBox_Slider_Send_Prefix.Checked Then
            TextBox_Slider_Prefix.Enabled = True
        Else
            TextBox_Slider_Prefix.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The scroll handlers read the offset even while this list is disabled; since they add it and
    ''' Send_Slider_Value subtracts it, padding is unaffected either way.
    ''' </summary>
    Private Sub CheckBox_Slider_Send_Slider_Index_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Slider_Send_Slider_Index.CheckedChanged
        If CheckBox_Slider_Send_Slider_Index.Checked Then
            ComboBox_Slider_Offset.Enabled = True
        Else
            ComboBox_Slider_Offset.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Under INT the tick is undone; unchecking raises this handler again, where the condition is
    ''' false. Under HEX or ASCII the tick stays, and Send_Slider_Value pads only while the ASCII
    ''' radio button is checked.
    ''' </summary>
    Private Sub CheckBox_Append_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Append_0.CheckedChanged
        If write_data_format = "INT" And CheckBox_Append_0.Checked Then
            MsgBox("The 0 append option can be activate only if the write format is ASCII. There is no need of it with the integer format", MsgBoxStyle.Exclamation)
            CheckBox_Append_0.Checked = False
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The menu item's check is flipped here by hand, and TopMost follows it.
    ''' </summary>
    Private Sub KeepTheWindowOnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeepTheWindowOnTopToolStripMenuItem.Click
        If KeepTheWindowOnTopToolStripMenuItem.Checked Then
            KeepTheWindowOnTopToolStripMenuItem.Checked = False
        Else
            KeepTheWindowOnTopToolStripMenuItem.Checked = True
        End If
        Me.TopMost = KeepTheWindowOnTopToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' Clicking a caption swaps it for a text box holding the same text; the label returns only
    ''' when Enter is pressed in that box.
    ''' </summary>
    Private Sub Slider_1_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider_1_Label.Click
        Slider_1_TextBox.Visible = True
        Slider_1_Label.Visible = False
        Slider_1_TextBox.Text = Slider_1_Label.Text
    End Sub

    ''' <summary>
    ''' ChrW(Keys.Enter) is carriage return (13); other keys fall through to normal editing and
    ''' leave the text box showing.
    ''' </summary>
    Private Sub Slider_1_TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Slider_1_TextBox.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Slider_1_TextBox.Visible = False
            Slider_1_Label.Visible = True
            ' The new caption lives in the label, which export writes out.
            Slider_1_Label.Text = Slider_1_TextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' Same caption editing as slider 1.
    ''' </summary>
    Private Sub Slider_2_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider_2_Label.Click
        Slider_2_TextBox.Visible = True
        Slider_2_Label.Visible = False
        Slider_2_TextBox.Text = Slider_2_Label.Text
    End Sub

    Private Sub Slider_2_TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Slider_2_TextBox.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Slider_2_TextBox.Visible = False
            Slider_2_Label.Visible = True
            Slider_2_Label.Text = Slider_2_TextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' Same caption editing as slider 1.
    ''' </summary>
    Private Sub Slider_3_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider_3_Label.Click
        Slider_3_TextBox.Visible = True
        Slider_3_Label.Visible = False
        Slider_3_TextBox.Text = Slider_3_Label.Text
    End Sub

    Private Sub Slider_3_TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Slider_3_TextBox.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Slider_3_TextBox.Visible = False
            Slider_3_Label.Visible = True
            Slider_3_Label.Text = Slider_3_TextBox.Text
        End If
    End Sub


    ''' <summary>
    ''' Same caption editing as slider 1.
    ''' </summary>
    Private Sub Slider_4_Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider_4_Label.Click
        Slider_4_TextBox.Visible = True
        Slider_4_Label.Visible = False
        Slider_4_TextBox.Text = Slider_4_Label.Text
    End Sub

    Private Sub Slider_4_TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Slider_4_TextBox.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            Slider_4_TextBox.Visible = False
            Slider_4_Label.Visible = True
            Slider_4_Label.Text = Slider_4_TextBox.Text
        End If
    End Sub

    ''' <summary>
    ''' Reads a file written by the export handler, one value per line in the same order, and fills
    ''' the controls as it goes.
    ''' </summary>
    Private Sub ImportSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportSettingsToolStripMenuItem.Click
        Try
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "Terminal Slider File (*.sld)|*.sld"
            ' The dialog result is not checked; with the name cleared above, a cancelled dialog
            ' leaves it empty and the If below skips the read.
            OpenFileDialog1.ShowDialog()
            If OpenFileDialog1.FileName <> "" Then
                ' Line order: version header, four captions, then Max, Min and enable flag for
                ' each slider in turn, prefix flag, prefix text, index flag, zero-padding flag,
                ' offset, write format.
                FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)

                Dim slider_file_imported_write_format As String
                ' The first line is the version header written on export; it is read here only to
                ' skip it and is overwritten by the format line at the end.
                slider_file_imported_write_format = Trim(LineInput(1))

                Slider_1_Label.Text = Trim(LineInput(1))
                Slider_2_Label.Text = Trim(LineInput(1))
                Slider_3_Label.Text = Trim(LineInput(1))
                Slider_4_Label.Text = Trim(LineInput(1))

                ' Max is loaded before Min so the Min TextChanged check compares against the
                ' file's Max; a Min above it is reset to 0 with a message, and a Max above 255 is
                ' capped.
                TextBox_Slider_1_Max.Text = Trim(LineInput(1))
                TextBox_Slider_1_Min.Text = Trim(LineInput(1))
                TextBox_Slider_1_Value.Text = TextBox_Slider_1_Min.Text
                ' Value is set to the loaded Min, which the Min handler has already made the track
                ' bar's Minimum.
                Slider_1.Value = Val(TextBox_Slider_1_Min.Text)
                ' Flags were written with Str on a Boolean, giving "True" or "False"; any other
                ' text counts as False. Changing the check box raises its handler, which enables
                ' or disables the slider.
                If (Trim(LineInput(1)) = "True") Then
                    CheckBox_Slider_1_Enable.Checked = True
                Else : CheckBox_Slider_1_Enable.Checked = False
                End If

                ' Same three lines for slider 2.
                TextBox_Slider_2_Max.Text = Trim(LineInput(1))
                TextBox_Slider_2_Min.Text = Trim(LineInput(1))
                TextBox_Slider_2_Value.Text = TextBox_Slider_2_Min.Text
                Slider_2.Value = Val(TextBox_Slider_2_Min.Text)
                If (Trim(LineInput(1)) = "True") Then
                    CheckBox_Slider_2_Enable.Checked = True
                Else : CheckBox_Slider_2_Enable.Checked = False
                End If

                ' Same three lines for slider 3.
                TextBox_Slider_3_Max.Text = Trim(LineInput(1))
                TextBox_Slider_3_Min.Text = Trim(LineInput(1))
                TextBox_Slider_3_Value.Text = TextBox_Slider_3_Min.Text
                Slider_3.Value = Val(TextBox_Slider_3_Min.Text)
                If (Trim(LineInput(1)) = "True") Then
                    CheckBox_Slider_3_Enable.Checked = True
                Else : CheckBox_Slider_3_Enable.Checked = False
                End If

                ' Same three lines for slider 4.
                TextBox_Slider_4_Max.Text = Trim(LineInput(1))
                TextBox_Slider_4_Min.Text = Trim(LineInput(1))
                TextBox_Slider_4_Value.Text = TextBox_Slider_4_Min.Text
                Slider_4.Value = Val(TextBox_Slider_4_Min.Text)
                If (Trim(LineInput(1)) = "True") Then
                    CheckBox_Slider_4_Enable.Checked = True
                Else : CheckBox_Slider_4_Enable.Checked = False
                End If

                ' Ticking this also enables the prefix box through its CheckedChanged handler.
                If (Trim(LineInput(1)) = "True") Then
                    CheckBox_Slider_Send_Prefix.Checked = True
                Else : CheckBox_Slider_Send_Prefix.Checked = False
                End If
                TextBox_Slider_Prefix.Text = Trim(LineInput(1))

                ' Index flag, then the padding flag; a padding tick under INT is undone by its
                ' handler with a message.
                If (Trim(LineInput(1)) = "True") Then
                    CheckBox_Slider_Send_Slider_Index.Checked = True
                Else : CheckBox_Slider_Send_Slider_Index.Checked = False
                End If
                If (Trim(LineInput(1)) = "True") Then
                    CheckBox_Append_0.Checked = True
                Else : CheckBox_Append_0.Checked = False
                End If

                ' Val reads this text at scroll time, so non-numeric text counts as an offset of
                ' 0.
                ComboBox_Slider_Offset.Text = Trim(LineInput(1))
                ' The last line holds the write format saved with the file.
                slider_file_imported_write_format = Trim(LineInput(1))


                ' On a mismatch the terminal's format radio buttons are switched; a format other
                ' than ASCII, HEX or INT matches none of them and leaves the settings as they are.
                If slider_file_imported_write_format <> write_data_format Then
                    MsgBox("The Macros you are try to open require " & slider_file_imported_write_format & " write data format, while the current format is " & write_data_format & ". Write settings will be changed!", MsgBoxStyle.Information, "Info")
                    ' When the terminal mode menu item is checked, that mode is turned off through
                    ' set_Terminal_Mode before the radio button changes.
                    If RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked Then set_Terminal_Mode(False)
                    If slider_file_imported_write_format = "ASCII" Then RS232_Terminal.RadioButton_ASCII_Write_Format.Checked = True
                    If slider_file_imported_write_format = "HEX" Then RS232_Terminal.RadioButton_Hex_Write_Format.Checked = True
                    If slider_file_imported_write_format = "INT" Then RS232_Terminal.RadioButton_Int_Write_Format.Checked = True
                End If
                ' Reached only when every line was read; failures close the file in the Catch
                ' block.
                FileClose(1)
            End If
        Catch ex As Exception
            ' LineInput throws once the file has fewer than 23 lines, so a short or foreign file
            ' ends up here. Controls filled before the failing line keep their new values, and the
            ' file is closed.
            FileClose(1)
            MsgBox("An error occured while opening the file!", MsgBoxStyle.Exclamation, "File Error")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the layout the import handler reads, one value per line through PrintLine.
    ''' </summary>
    Private Sub ExportSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportSettingsToolStripMenuItem.Click
        ' Cleared first, as on import, so a cancelled dialog leaves the name empty.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Terminal Slider File (*.sld)|*.sld"
        SaveFileDialog1.ShowDialog()
        If SaveFileDialog1.FileName <> "" Then
            ' Import uses file number 1 too; both handlers close it before returning normally.
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)

            ' Import reads this header line and discards it, so its text does not affect loading.
            PrintLine(1, "RS232 Terminal Version : " & version.getVersion())

            PrintLine(1, Trim(Slider_1_Label.Text))
            PrintLine(1, Trim(Slider_2_Label.Text))
            PrintLine(1, Trim(Slider_3_Label.Text))
            PrintLine(1, Trim(Slider_4_Label.Text))

            PrintLine(1, Trim(TextBox_Slider_1_Max.Text))
            PrintLine(1, Trim(TextBox_Slider_1_Min.Text))
            ' Str on a Boolean gives "True" or "False", the strings import compares against.
            PrintLine(1, Trim(Str(CheckBox_Slider_1_Enable.Checked)))

            PrintLine(1, Trim(TextBox_Slider_2_Max.Text))
            PrintLine(1, Trim(TextBox_Slider_2_Min.Text))
            PrintLine(1, Trim(Str(CheckBox_Slider_2_Enable.Checked)))

            PrintLine(1, Trim(TextBox_Slider_3_Max.Text))
            PrintLine(1, Trim(TextBox_Slider_3_Min.Text))
            PrintLine(1, Trim(Str(CheckBox_Slider_3_Enable.Checked)))

            PrintLine(1, Trim(TextBox_Slider_4_Max.Text))
            PrintLine(1, Trim(TextBox_Slider_4_Min.Text))
            PrintLine(1, Trim(Str(CheckBox_Slider_4_Enable.Checked)))

            ' Prefix flag and prefix text are written even when prefixes are off, so the line
            ' count stays fixed.
            PrintLine(1, Trim(Str(CheckBox_Slider_Send_Prefix.Checked)))
            PrintLine(1, Trim(TextBox_Slider_Prefix.Text))

            PrintLine(1, Trim(Str(CheckBox_Slider_Send_Slider_Index.Checked)))
            PrintLine(1, Trim(Str(CheckBox_Append_0.Checked)))
            ' The offset is saved as its current text.
            PrintLine(1, Trim(ComboBox_Slider_Offset.Text))
            ' The format goes last; import compares it with the current write_data_format and
            ' switches the terminal's format when they differ.
            PrintLine(1, Trim(write_data_format))

            FileClose(1)
        End If
    End Sub
End Class
