''' <summary>
''' Builds an ASCII reference window in which clicking a row can push that code to the serial
''' terminal. On load, four list views are filled with a decimal column, a hex column and a name or
''' character column: ListView1 holds codes 0–31, ListView2 holds 32–63, ListView3 holds 64–95 and
''' ListView4 holds 96–127. All four click handlers follow one path. Each reads the clicked row's
''' decimal text and renders it in the format named by the shared write_data_format value. It then
''' either sends the result at once through RS232_SendMessage or appends it to the RS232_Terminal
''' form's transmit box, depending on that form's terminal-mode menu item. Nothing is sent unless
''' CheckBox_Send_Code is ticked, and the checkbox handler refuses a tick while the terminal's
''' close-port button is disabled.
''' </summary>
Public Class Tool_ASCII_Table

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub
    Private Sub DataGridView1_CellContentClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Tool_ASCII_Table_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' One array of twelve slots (indices 0–11) is reused for every row of all four lists; only
        ' slots 0 to 2 are ever written, giving the decimal, hex and description columns, and each
        ' row is added right after those three slots are overwritten.
        Dim Values(11) As String

        'Console Commands
        Values(0) = "0"
        ' Codes 0–31 are listed by hand so that the third column can carry a readable name instead
        ' of a Chr result.
        Values(1) = "0x00"
        Values(2) = "NULL"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "1"
        Values(1) = "0x01"
        Values(2) = "Start of Heading"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "2"
        Values(1) = "0x02"
        Values(2) = "Start of Text"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "3"
        Values(1) = "0x03"
        Values(2) = "End of Text"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "4"
        Values(1) = "0x04"
        Values(2) = "End of Transmit"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "5"
        Values(1) = "0x05"
        Values(2) = "Enquiry"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "6"
        Values(1) = "0x06"
        Values(2) = "Acknowledge"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "7"
        Values(1) = "0x07"
        Values(2) = "Audible Bell"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "8"
        Values(1) = "0x08"
        Values(2) = "Backspace"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "9"
        Values(1) = "0x09"
        Values(2) = "Horizontal Tab"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "10"
        Values(1) = "0x0A"
        Values(2) = "Line Feed"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "11"
        Values(1) = "0x0B"
        Values(2) = "Vertical Tab"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "12"
        Values(1) = "0x0C"
        Values(2) = "Form Feed"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "13"
        Values(1) = "0x0D"
        Values(2) = "Carriage Return"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "14"
        Values(1) = "0x0E"
        Values(2) = "Shift Out"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "15"
        Values(1) = "0x0F"
        Values(2) = "Shift In"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "16"
        Values(1) = "0x10"
        Values(2) = "Data Link Escape"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "17"
        Values(1) = "0x11"
        Values(2) = "Device Control 1"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "18"
        Values(1) = "0x12"
        Values(2) = "Device Control 2"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "19"
        Values(1) = "0x13"
        Values(2) = "Device Control 3"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "20"
        Values(1) = "0x14"
        Values(2) = "Device Control 4"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "21"
        Values(1) = "0x15"
        Values(2) = "Neg. Acknowledge"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "22"
        Values(1) = "0x16"
        Values(2) = "Synchronous idle"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "23"
        Values(1) = "0x17"
        Values(2) = "End Trans. Block"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "24"
        Values(1) = "0x18"
        Values(2) = "Cancel"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "25"
        Values(1) = "0x19"
        Values(2) = "End of Medium"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "26"
        Values(1) = "0x1A"
        Values(2) = "Substitution"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "27"
        Values(1) = "0x1B"
        Values(2) = "Escape"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "28"
        Values(1) = "0x1C"
        Values(2) = "File Separator"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "29"
        Values(1) = "0x1D"
        Values(2) = "Group Separator"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "30"
        Values(1) = "0x1E"
        Values(2) = "Record Separator"
        ListView1.Items.Add(New ListViewItem(Values))
        Values(0) = "31"
        Values(1) = "0x1F"
        Values(2) = "Unit Separator"
        ListView1.Items.Add(New ListViewItem(Values))

        'Change font and color
        For Each I As ListViewItem In ListView1.Items
            'Change text according to font settings
            I.UseItemStyleForSubItems = False
            ' Turning off UseItemStyleForSubItems is what lets each subitem keep its own colour
            ' and font; with it on, the row's item style would override these settings. Only the
            ' first column, the decimal code, is drawn in blue.
            I.SubItems(0).ForeColor = Color.Blue
            For X As Integer = 0 To 2
                ' Each of the three filled columns gets a new regular-style font built from the
                ' list view's own font, so a bold or italic style on the control is not carried
                ' into the table text.
                I.SubItems(X).Font = New Font(ListView1.Font, FontStyle.Regular)
            Next
        Next

        'ASCII table
        Values(0) = " 32"
        ' Code 32 is added on its own so its third column reads Space instead of a blank Chr(32)
        ' cell; its decimal text above was given a leading space by hand to match what Str
        ' produces for the looped rows.
        Values(1) = "0x20"
        Values(2) = "Space"
        ListView2.Items.Add(New ListViewItem(Values))
        ' Codes 33 to 63 come from a loop; together with code 32 this gives ListView2 thirty-two
        ' rows, the same count as each of the other lists.
        For X As Integer = 33 To 63
            ' Str puts a leading space before non-negative values, so 33 becomes " 33"; the click
            ' handlers later read this text back and Int converts it to 33.
            Values(0) = Str(X)
            ' Hex returns uppercase digits with no padding; every code from 33 to 127 needs
            ' exactly two hex digits, so 63 gives "0x3F" without any padding step.
            Values(1) = "0x" & Hex(X)
            ' Chr maps the code to its character, e.g. 65 gives "A".
            Values(2) = Chr(X)
            ListView2.Items.Add(New ListViewItem(Values))
        Next
        'Change font and color
        For Each I As ListViewItem In ListView2.Items
            'Change text according to font settings
            I.UseItemStyleForSubItems = False
            I.SubItems(0).ForeColor = Color.Blue
            For X As Integer = 0 To 2
                I.SubItems(X).Font = New Font(ListView2.Font, FontStyle.Regular)
            Next
        Next
        ' ListView3 is filled and then styled the same way for codes 64 to 95.
        For X As Integer = 64 To 95
            Values(0) = Str(X)
            Values(1) = "0x" & Hex(X)
            Values(2) = Chr(X)
            ListView3.Items.Add(New ListViewItem(Values))
        Next
        'Change font and color
        For Each I As ListViewItem In ListView3.Items
            'Change text according to font settings
            I.UseItemStyleForSubItems = False
            I.SubItems(0).ForeColor = Color.Blue
            For X As Integer = 0 To 2
                I.SubItems(X).Font = New Font(ListView3.Font, FontStyle.Regular)
            Next
        Next
        ' ListView4 covers 96 to 127 the same way; code 127 gets no hand-written name, so its
        ' third cell shows whatever Chr(127) renders.
        For X As Integer = 96 To 127
            Values(0) = Str(X)
            Values(1) = "0x" & Hex(X)
            Values(2) = Chr(X)
            ListView4.Items.Add(New ListViewItem(Values))
        Next
        'Change font and color
        For Each I As ListViewItem In ListView4.Items
            'Change text according to font settings
            I.UseItemStyleForSubItems = False
            I.SubItems(0).ForeColor = Color.Blue
            For X As Integer = 0 To 2
                I.SubItems(X).Font = New Font(ListView4.Font, FontStyle.Regular)
            Next
        Next
    End Sub

    ''' <summary>
    ''' The three other list click handlers repeat this logic line for line, so a change to how
    ''' codes are formatted or sent has to be made in all four.
    ''' </summary>
    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        Dim write_data As String = ""

        ' Nothing is built or sent unless the send checkbox is ticked, and that checkbox only
        ' stays ticked while the terminal's close-port button is enabled.
        If CheckBox_Send_Code.Checked = True Then
            ' write_data_format is only read here; if it holds none of "INT", "HEX" or "ASCII",
            ' write_data stays empty and an empty string is sent or appended.
            If write_data_format = "INT" Then
                ' In INT mode the decimal cell text is used unchanged, so this list yields "0" to
                ' "31" with no leading space.
                write_data = ListView1.Items(ListView1.FocusedItem.Index).Text
            End If
            If write_data_format = "HEX" Then
                ' Int turns the decimal text back into a number; values under 16 get a leading
                ' zero so every HEX result is two digits, e.g. 10 becomes "0A" while 27 becomes
                ' "1B".
                If Int(ListView1.Items(ListView1.FocusedItem.Index).Text) < 16 Then
                    write_data = "0" & Hex(Int(ListView1.Items(ListView1.FocusedItem.Index).Text))
                Else
                    write_data = Hex(Int(ListView1.Items(ListView1.FocusedItem.Index).Text))
                End If
            End If
            If write_data_format = "ASCII" Then
                ' In ASCII mode the raw character is produced, so clicking code 13 yields a
                ' carriage-return character rather than its name.
                write_data = Chr(Int(ListView1.Items(ListView1.FocusedItem.Index).Text))
            End If

            'Send data
            If RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked Then
                ' With the terminal's Terminal Mode menu item checked, each click is sent at once
                ' as its own message.
                RS232_SendMessage(write_data)
            Else
                ' Otherwise the text is only appended to the terminal's transmit box; INT values
                ' get a space in front so successive numbers stay apart, while HEX and ASCII
                ' values are joined with no separator, e.g. clicking 10 then 27 in HEX mode gives
                ' "0A1B".
                If write_data_format = "INT" Then
                    RS232_Terminal.Text_TX_Message.Text += " " & write_data
                Else
                    RS232_Terminal.Text_TX_Message.Text += write_data
                End If
            End If
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Same steps as the ListView1 handler, applied to the focused row of the 32–63 list.
    ''' </summary>
    Private Sub ListView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.Click
        Dim write_data As String = ""

        If CheckBox_Send_Code.Checked = True Then
            If write_data_format = "INT" Then
                write_data = ListView2.Items(ListView2.FocusedItem.Index).Text
            End If
            If write_data_format = "HEX" Then
                If Int(ListView2.Items(ListView2.FocusedItem.Index).Text) < 16 Then
                    write_data = "0" & Hex(Int(ListView2.Items(ListView2.FocusedItem.Index).Text))
                Else
                    write_data = Hex(Int(ListView2.Items(ListView2.FocusedItem.Index).Text))
                End If
            End If
            If write_data_format = "ASCII" Then
                write_data = Chr(Int(ListView2.Items(ListView2.FocusedItem.Index).Text))
            End If

            'Send data
            If RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked Then
                RS232_SendMessage(write_data)
            Else
                If write_data_format = "INT" Then
                    ' The INT text from this list already begins with Str's space, so clicking 65
                    ' appends two spaces before the digits.
                    RS232_Terminal.Text_TX_Message.Text += " " & write_data
                Else
                    RS232_Terminal.Text_TX_Message.Text += write_data
                End If
            End If
        End If
    End Sub

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView2.SelectedIndexChanged

    End Sub

    Private Sub CheckBox_Send_Code_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Send_Code.CheckedChanged
        ' A disabled close-port button on the terminal form is treated as meaning the port is not
        ' open, and in that state a tick is rejected.
        If RS232_Terminal.ToolStripButton_ClosePort.Enabled = False Then
            If CheckBox_Send_Code.Checked = True Then
                MsgBox("You need to enable the Serial Communication before sending the data.", MsgBoxStyle.Exclamation)
                ' Clearing the tick raises CheckedChanged again, but with Checked now False the
                ' inner test fails, so the message is not shown twice and the handler does not
                ' loop.
                CheckBox_Send_Code.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the 64–95 list; e.g. clicking 65 yields "41" in HEX mode and "A" in ASCII
    ''' mode.
    ''' </summary>
    Private Sub ListView3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView3.Click
        Dim write_data As String = ""

        If CheckBox_Send_Code.Checked = True Then
            If write_data_format = "INT" Then
                write_data = ListView3.Items(ListView3.FocusedItem.Index).Text
            End If
            If write_data_format = "HEX" Then
                If Int(ListView3.Items(ListView3.FocusedItem.Index).Text) < 16 Then
                    write_data = "0" & Hex(Int(ListView3.Items(ListView3.FocusedItem.Index).Text))
                Else
                    write_data = Hex(Int(ListView3.Items(ListView3.FocusedItem.Index).Text))
                End If
            End If
            If write_data_format = "ASCII" Then
                write_data = Chr(Int(ListView3.Items(ListView3.FocusedItem.Index).Text))
            End If

            'Send data
            If RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked Then
                RS232_SendMessage(write_data)
            Else
                If write_data_format = "INT" Then
                    RS232_Terminal.Text_TX_Message.Text += " " & write_data
                Else
                    RS232_Terminal.Text_TX_Message.Text += write_data
                End If
            End If
        End If
    End Sub

    Private Sub ListView3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView3.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Same steps for the 96–127 list; like ListView2 and ListView3, every code here is at least
    ''' 16, so HEX mode never takes the zero-padding branch.
    ''' </summary>
    Private Sub ListView4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView4.Click
        Dim write_data As String = ""

        If CheckBox_Send_Code.Checked = True Then
            If write_data_format = "INT" Then
                write_data = ListView4.Items(ListView4.FocusedItem.Index).Text
            End If
            If write_data_format = "HEX" Then
                If Int(ListView4.Items(ListView4.FocusedItem.Index).Text) < 16 Then
                    write_data = "0" & Hex(Int(ListView4.Items(ListView4.FocusedItem.Index).Text))
                Else
                    write_data = Hex(Int(ListView4.Items(ListView4.FocusedItem.Index).Text))
                End If
            End If
            If write_data_format = "ASCII" Then
                write_data = Chr(Int(ListView4.Items(ListView4.FocusedItem.Index).Text))
            End If

            'Send data
            If RS232_Terminal.ToolStripMenuItem_Terminal_Mode.Checked Then
                RS232_SendMessage(write_data)
            Else
                If write_data_format = "INT" Then
                    RS232_Terminal.Text_TX_Message.Text += " " & write_data
                Else
                    RS232_Terminal.Text_TX_Message.Text += write_data
                End If
            End If
        End If
    End Sub

    Private Sub ListView4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView4.SelectedIndexChanged

    End Sub

    Private Sub KeepTheWindowOnTopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeepTheWindowOnTopToolStripMenuItem.Click
        If KeepTheWindowOnTopToolStripMenuItem.Checked = True Then
            KeepTheWindowOnTopToolStripMenuItem.Checked = False
        Else
            KeepTheWindowOnTopToolStripMenuItem.Checked = True
        End If
        ' The menu item's check mark is flipped by hand and then copied to TopMost, so the check
        ' mark and the window's always-on-top state stay in step.
        Me.TopMost = KeepTheWindowOnTopToolStripMenuItem.Checked
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub


End Class
