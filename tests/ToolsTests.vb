''' <summary>
''' Tests the tool windows opened from the main window, and the settings, log and counter menus.
''' Most tests start through Ready_To_Send, which opens the port and turns terminal mode off, then
''' drive a tool and check Text_TX_Message, the bytes at the far end or the last entry of
''' UI.Messages. File tests save to a file named by a new GUID, change the values, import a short
''' two-line file and then the saved one, and check that the saved values return. Each UI test ends
''' with Terminal.Stop.
''' </summary>
Public Class ToolsTests

    ''' <summary>
    ''' Finds a non-public instance method that takes one EventArgs on the control's own type, then
    ''' invokes it with EventArgs.Empty to fire that event as the user would. Methods with other
    ''' argument types, such as OnKeyPress, are not matched.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal method As String)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    Private Shared Function Ready_To_Send() As RS232_Terminal.RS232_Terminal
        Dim main = Terminal.Start_Open()
        RS232_Terminal.set_Terminal_Mode(False)
        Return main
    End Function

    <Fact>
    Public Sub A_click_in_the_ASCII_table_adds_the_code_in_the_write_format()
        UI.Run(Sub()
                   Dim main = Ready_To_Send()
                   main.ASCIITableToolStripMenuItem.PerformClick()
                   Dim table = MyProject.Forms.Tool_ASCII_Table
                   table.CheckBox_Send_Code.Checked = True
                   ' Item 1 is the entry whose code, by the assertion below, is 65, 'A'.
                   table.ListView3.FocusedItem = table.ListView3.Items(1)
                   Dim added As New List(Of String)
                   ' One click per write format adds the same code three ways: "  65" with two
                   ' leading spaces for integers, "41" for hex and "A" for ASCII.
                   For Each write_format In {main.RadioButton_Int_Write_Format, main.RadioButton_Hex_Write_Format, main.RadioButton_ASCII_Write_Format}
                       write_format.Checked = True
                       ' The box is emptied first so that each entry holds the text of that click
                       ' alone.
                       main.Text_TX_Message.Text = ""
                       Raise(table.ListView3, "OnClick")
                       added.Add(main.Text_TX_Message.Text)
                   Next
                   Assert.Equal({"  65", "41", "A"}, added)
                   table.Close()
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub The_data_converter_converts_and_adds_only_in_the_write_format()
        UI.Run(Sub()
                   Dim main = Ready_To_Send()
                   main.DataConverterToolStripMenuItem.PerformClick()
                   Dim converter = MyProject.Forms.Tool_Data_Converter
                   converter.Input_ASCII_RadioButton.Checked = True
                   converter.Output_Int_RadioButton.Checked = True
                   converter.InputData_Text.Text = "A"
                   ' The output follows the input text and the radio buttons without a button
                   ' press: 'A' gives 65, then 41 in hex.
                   Assert.Equal("65", converter.OutputData_Text.Text)
                   converter.Output_HEX_RadioButton.Checked = True
                   Assert.Equal("41", converter.OutputData_Text.Text)
                   converter.Input_HEX_RadioButton.Checked = True
                   converter.Output_ASCII_RadioButton.Checked = True
                   Dim keys As New List(Of Char)
                   ' 'a' is a hex digit and passes unchanged; 'G' is not, and its KeyChar is
                   ' changed to ChrW(0).
                   For Each key In "aG"
                       Dim press As New KeyPressEventArgs(key)
                       converter.InputData_Text.GetType().GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(converter.InputData_Text, {press})
                       keys.Add(press.KeyChar)
                   Next
                   Assert.Equal({"a"c, ChrW(0)}, keys)
                   converter.InputData_Text.Text = "42"
                   ' Hex 42 is 66, 'B'.
                   Assert.Equal("B", converter.OutputData_Text.Text)

                   main.RadioButton_ASCII_Write_Format.Checked = True
                   main.Text_TX_Message.Text = ""
                   ' ASCII output matches the ASCII write format, so "B" is added.
                   converter.Button_Add_to_Send_Text.PerformClick()
                   Assert.Equal("B", main.Text_TX_Message.Text)
                   converter.Output_HEX_RadioButton.Checked = True
                   ' With hex input 42 also shown as hex, the converter outputs "Identity".
                   Assert.Equal("Identity", converter.OutputData_Text.Text)
                   ' Hex output no longer matches the ASCII write format, so the add is refused
                   ' with a message and the box keeps "B".
                   converter.Button_Add_to_Send_Text.PerformClick()
                   Assert.Contains("not the same", UI.Messages(UI.Messages.Count - 1))
                   Assert.Equal("B", main.Text_TX_Message.Text)
                   converter.Close()
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub A_macro_is_sent_with_its_ends_and_its_file_reads_back()
        UI.Run(Sub()
                   Dim main = Ready_To_Send()
                   main.RadioButton_ASCII_Write_Format.Checked = True
                   Dim macros = MyProject.Forms.Tool_Macros
                   ' The form is shown directly from its default instance, not through a menu.
                   macros.Show()
                   macros.TextBox_Macro_1.Text = "AT"
                   macros.TextBox_Macro_Label_1.Text = "Hello"
                   macros.CheckBox_Prepend_Data.Checked = True
                   macros.TextBox_Prepend_Data.Text = "<"
                   macros.CheckBox_Post_Pend_Data.Checked = True
                   macros.TextBox_Post_Pend_data.Text = ">"
                   ' Prepend and postpend wrap the macro, so "AT" reaches the far end as "<AT>".
                   macros.Button_Macro_1.PerformClick()
                   Assert.Equal("<AT>", Terminal.Received_At_Far())

                   ' A new GUID for the name keeps each run's file apart.
                   Dim macro_file As String = Path.Combine(UI.Folder, Guid.NewGuid().ToString("N") & ".mcr")
                   UI.Answer(UI.Pick_File(macros.SaveFileDialog1, macro_file))
                   macros.ExportMacrosToolStripMenuItem.PerformClick()
                   ' Clearing empties the macro box, so the text checked later must come from the
                   ' import.
                   macros.ClearMacrosToolStripMenuItem.PerformClick()
                   Assert.Equal("", macros.TextBox_Macro_1.Text)
                   Dim short_file As String = Path.Combine(UI.Folder, "short.txt")
                   ' The file holds a version line and one more line; the values asserted below
                   ' come from the saved file imported after it.
                   File.WriteAllLines(short_file, {"RS232 Terminal Version : 2.0.0", "Short"})
                   UI.Answer(UI.Pick_File(macros.OpenFileDialog1, short_file))
                   macros.ImportMacrosToolStripMenuItem.PerformClick()
                   UI.Answer(UI.Pick_File(macros.OpenFileDialog1, macro_file))
                   macros.ImportMacrosToolStripMenuItem.PerformClick()
                   Assert.Equal("AT", macros.TextBox_Macro_1.Text)
                   ' The imported label becomes the text of the macro button.
                   Assert.Equal("Hello", macros.Button_Macro_1.Text)
                   macros.Close()
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub A_slider_sends_its_index_and_padded_value()
        UI.Run(Sub()
                   Dim main = Ready_To_Send()
                   main.RadioButton_ASCII_Write_Format.Checked = True
                   Dim sliders = MyProject.Forms.Tool_Sliders
                   sliders.Show()
                   sliders.CheckBox_Slider_Send_Slider_Index.Checked = True
                   sliders.CheckBox_Append_0.Checked = True
                   sliders.TextBox_Slider_1_Max.Text = "255"
                   ' With the index and zero padding on, slider 1 at 7 sends "1" then "007",
                   ' giving "1007".
                   sliders.Slider_1.Value = 7
                   Raise(sliders.Slider_1, "OnScroll")
                   Assert.Equal("1007", Terminal.Received_At_Far())
                   ' An offset of 4 moves the sent index from 1 to 5, giving "5007".
                   sliders.ComboBox_Slider_Offset.Text = "4"
                   Raise(sliders.Slider_1, "OnScroll")
                   Assert.Equal("5007", Terminal.Received_At_Far())

                   main.RadioButton_Hex_Write_Format.Checked = True
                   ' In hex write format the slider refuses to send and reports the format as not
                   ' compatible.
                   Raise(sliders.Slider_1, "OnScroll")
                   Assert.Contains("not compatible with HEX", UI.Messages(UI.Messages.Count - 1))

                   Dim slider_file As String = Path.Combine(UI.Folder, Guid.NewGuid().ToString("N") & ".sld")
                   sliders.Slider_1_Label.Text = "Speed"
                   UI.Answer(UI.Pick_File(sliders.SaveFileDialog1, slider_file))
                   sliders.ExportSettingsToolStripMenuItem.PerformClick()
                   sliders.Slider_1_Label.Text = "Slider 1"
                   sliders.TextBox_Slider_1_Max.Text = "100"
                   ' A cancelled export leaves the file holding "Speed" and 255.
                   UI.Answer(UI.Cancel_File(sliders.SaveFileDialog1))
                   sliders.ExportSettingsToolStripMenuItem.PerformClick()
                   Dim short_file As String = Path.Combine(UI.Folder, "short.txt")
                   File.WriteAllLines(short_file, {"RS232 Terminal Version : 2.0.0", "Short"})
                   UI.Answer(UI.Pick_File(sliders.OpenFileDialog1, short_file))
                   sliders.ImportSettingsToolStripMenuItem.PerformClick()
                   UI.Answer(UI.Pick_File(sliders.OpenFileDialog1, slider_file))
                   sliders.ImportSettingsToolStripMenuItem.PerformClick()
                   Assert.Equal("Speed", sliders.Slider_1_Label.Text)
                   ' Both values come from the saved file, not from the ones set after it.
                   Assert.Equal("255", sliders.TextBox_Slider_1_Max.Text)
                   sliders.Close()
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub Check_bits_send_one_hex_byte()
        UI.Run(Sub()
                   Dim main = Ready_To_Send()
                   main.RadioButton_ASCII_Write_Format.Checked = True
                   Dim bits = MyProject.Forms.Tool_Check_Bits
                   bits.Show()
                   ' Showing the tool switches the write format to hex, though ASCII was chosen
                   ' above.
                   Assert.True(main.RadioButton_Hex_Write_Format.Checked)
                   bits.CheckBox_Bit_0.Checked = True
                   bits.Button_Send.PerformClick()
                   ' Bit 0 stays checked, so the second send is bits 0, 3 and 7: 1 + 8 + 128 =
                   ' 137, which is 0x89.
                   bits.CheckBox_Bit_3.Checked = True
                   bits.CheckBox_Bit_7.Checked = True
                   bits.Button_Send.PerformClick()
                   ' Decoded with the same encoding as the far end, so each char maps back to one
                   ' byte.
                   Assert.Equal({1, &H89}, Text.Encoding.GetEncoding(28591).GetBytes(Terminal.Received_At_Far()).Select(Function(b) CInt(b)).ToArray())
                   ' Two sends of one byte each give a count of 2.
                   Assert.Equal(2UL, RS232_Terminal.TX_Data_Counter)

                   Dim bits_file As String = Path.Combine(UI.Folder, Guid.NewGuid().ToString("N") & ".cbt")
                   bits.TextBox_Label_Bit_0.Text = "Motor"
                   UI.Answer(UI.Pick_File(bits.SaveFileDialog1, bits_file))
                   bits.ExportToolStripMenuItem.PerformClick()
                   bits.TextBox_Label_Bit_0.Text = "Bit 0"
                   Dim short_file As String = Path.Combine(UI.Folder, "short.txt")
                   File.WriteAllLines(short_file, {"RS232 Terminal Version : 2.0.0", "Short"})
                   ' The import uses the main window's open dialog, not one of the tool's.
                   UI.Answer(UI.Pick_File(main.OpenFileDialog1, short_file))
                   bits.ImportSettingsToolStripMenuItem.PerformClick()
                   UI.Answer(UI.Pick_File(main.OpenFileDialog1, bits_file))
                   bits.ImportSettingsToolStripMenuItem.PerformClick()
                   Assert.Equal("Motor", bits.Label_Bit_0.Text)
                   bits.Close()
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub Exported_settings_are_read_back_by_import()
        UI.Run(Sub()
                   Dim main = Terminal.Start()
                   main.RS232_BaudRate.Text = "9600"
                   main.CheckBox_Ignore_CR.Checked = True
                   ' Disabling the beep box, rather than unchecking it, shows that export keeps
                   ' each control's enabled state.
                   main.CheckBox_Auto_Send_Beep.Enabled = False
                   Dim settings_file As String = Path.Combine(UI.Folder, Guid.NewGuid().ToString("N") & ".rst")
                   UI.Answer(UI.Pick_File(main.SaveFileDialog1, settings_file))
                   RS232_Terminal.export_settings()
                   Assert.Contains("BAUD_RATE : 9600", File.ReadAllText(settings_file))
                   main.RS232_BaudRate.Text = "115200"
                   main.CheckBox_Ignore_CR.Checked = False
                   UI.Answer(UI.Cancel_File(main.SaveFileDialog1))
                   ' Cancelling the save dialog writes nothing, so the file still holds 9600.
                   RS232_Terminal.export_settings()
                   Assert.Contains("BAUD_RATE : 9600", File.ReadAllText(settings_file))

                   ' A line without a colon stops an import; the file is released for the next one.
                   Dim bad_file As String = Path.Combine(UI.Folder, "bad.rst")
                   File.WriteAllLines(bad_file, {"BAUD_RATE : 4800", "no colon"})
                   UI.Answer(UI.Pick_File(main.OpenFileDialog1, bad_file))
                   ' The import stops at "no colon"; the good file imported next must still open,
                   ' and its 9600 is what stays.
                   RS232_Terminal.import_settings()
                   UI.Answer(UI.Pick_File(main.OpenFileDialog1, settings_file))
                   RS232_Terminal.import_settings()
                   Assert.Equal("9600", main.RS232_BaudRate.Text)
                   Assert.True(main.CheckBox_Ignore_CR.Checked)
                   ' The enabled states come back as they were at export.
                   Assert.True(main.CheckBox_Auto_Send.Enabled)
                   Assert.False(main.CheckBox_Auto_Send_Beep.Enabled)

                   ' A file that another program holds open is not written, and the user is told.
                   main.SaveFileDialog1.OverwritePrompt = False
                   ' FileShare.None blocks any other open of the file until the Using ends, so the
                   ' export cannot write it.
                   Using File.Open(settings_file, FileMode.Open, FileAccess.Read, FileShare.None)
                       UI.Answer(UI.Pick_File(main.SaveFileDialog1, settings_file))
                       RS232_Terminal.export_settings()
                   End Using
                   Assert.Contains("Sharing violation", UI.Messages(UI.Messages.Count - 1))
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub A_saved_log_opens_in_the_viewer_and_the_counters_follow_the_traffic()
        UI.Run(Sub()
                   Dim main = Terminal.Start_Open()
                   ' ASCII read format shows bytes 65, 66 and 67 as letters.
                   main.RadioButton_ASCII_Read_Format.Checked = True
                   Terminal.Send_From_Far(65, 66, 67)
                   main.StatisticsToolStripMenuItem.PerformClick()
                   ' Three bytes received means three counted.
                   Assert.Equal("3", MyProject.Forms.Statistics.Label_RX_Data_Counter.Text.Trim())
                   Assert.True(main.ClearCountersToolStripMenuItem.Enabled)
                   ' Clearing the counters sets the RX count back to 0.
                   main.ClearCountersToolStripMenuItem.PerformClick()
                   Assert.Equal(0UL, RS232_Terminal.RX_Data_Counter)
                   MyProject.Forms.Statistics.Close()

                   Dim log_file As String = Path.Combine(UI.Folder, Guid.NewGuid().ToString("N") & ".log")
                   UI.Answer(UI.Pick_File(main.SaveFileDialog1, log_file))
                   main.ToolStripMenuItem_SaveLogData.PerformClick()
                   ' The log holds the view's text, with each letter after a space.
                   Assert.Equal(" A B C", File.ReadAllText(log_file).TrimEnd())
                   UI.Answer(UI.Pick_File(main.OpenFileDialog1, log_file))
                   main.OpenLogDataToolStripMenuItem.PerformClick()
                   Assert.Contains(" A B C", MyProject.Forms.LogFileViewer.RichTextBox_LogFileViewer.Text)
                   MyProject.Forms.LogFileViewer.Close()

                   Dim about As String = ""
                   ' The answer copies the About text, closes the box and reports it handled.
                   UI.Answer(Function(f As Form)
                                 If f.Name <> "About" OrElse Not f.Visible Then Return False
                                 about = CType(f, RS232_Terminal.About).Label_About.Text
                                 f.Close()
                                 Return True
                             End Function)
                   main.AboutToolStripMenuItem.PerformClick()
                   Assert.Contains("2.0.0", about)
                   Dim history As String = ""
                   ' The same pattern is used for the History box, whose text must name 2.0.0 as
                   ' the current version.
                   UI.Answer(Function(f As Form)
                                 If f.Name <> "History" OrElse Not f.Visible Then Return False
                                 history = CType(f, RS232_Terminal.History).TextBox_History.Text
                                 f.Close()
                                 Return True
                             End Function)
                   main.HistoryToolStripMenuItem.PerformClick()
                   Assert.Contains("2.0.0 (current version)", history)
                   Terminal.Stop()
               End Sub)
    End Sub
End Class
