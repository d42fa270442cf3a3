''' <summary>
''' Checks how the Interface Settings dialog and the menu toggles store settings in the cof file and
''' apply them to the main window. Change_Interface registers a form answer and then opens the
''' dialog from the menu; the answer lets a test set controls and then presses OK. Tests read COF to
''' see what was written and call Terminal.Start again to see what a new window loads from it.
''' Because the file outlives each test, tests put back the colours, autoscroll and line numbers
''' they changed before Terminal.Stop.
''' </summary>
Public Class SettingsTests
    ''' <summary>
    ''' A relative path, so it names the file in the working directory.
    ''' </summary>
    Private Const COF As String = "RS232 Terminal.cof"

    ''' <summary>Opens Settings > Interface, lets change set its controls, then presses OK.</summary>
    Private Shared Sub Change_Interface(ByVal main As RS232_Terminal.RS232_Terminal, ByVal change As Action(Of RS232_Terminal.Interface_Settings))
        UI.Answer(Function(f As Form)
                      If f.Name <> "Interface_Settings" OrElse Not f.Visible Then Return False
                      Dim dialog = CType(f, RS232_Terminal.Interface_Settings)
                      change(dialog)
                      dialog.Button_OK.PerformClick()
                      ' The answer is True only once OK has hidden the dialog.
                      Return Not dialog.Visible
                  End Function)
        ' The answer is registered before this click, which is what shows the dialog.
        main.InterfaceToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub The_dialog_shows_the_settings_in_force_and_OK_keeps_them()
        UI.Run(Sub()
                   Dim main = Terminal.Start()
                   RS232_Terminal.set_Terminal_Mode(True)
                   RS232_Terminal.set_RX_Text_autoscroll(False)
                   ' Pressing OK with nothing changed must leave the file byte for byte as it was.
                   Dim before As String = File.ReadAllText(COF)
                   Dim shown As New List(Of Boolean)
                   Change_Interface(main, Sub(dialog) shown.AddRange({dialog.CheckBox_Terminal_Mode.Checked, dialog.CheckBox_Autoscroll_RX_Data.Checked, dialog.CheckBox_License_Accepted.Checked}))
                   ' The dialog shows the terminal mode and autoscroll set just above, and the
                   ' license accepted at start.
                   Assert.Equal({True, False, True}, shown)
                   Assert.Equal(before, File.ReadAllText(COF))
                   RS232_Terminal.set_RX_Text_autoscroll(True)
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub A_colour_and_font_change_reaches_the_file_and_the_views()
        UI.Run(Sub()
                   ' A font size that does not read stops reading the file, which is still released.
                   Terminal.Start()
                   ' ".*" stops at the line end, so only the font size value becomes the
                   ' unreadable "x".
                   File.WriteAllText(COF, Text.RegularExpressions.Regex.Replace(File.ReadAllText(COF), "FONT_SIZE : .*", "FONT_SIZE : x"))
                   Dim main = Terminal.Start()
                   Change_Interface(main, Sub(dialog)
                                              dialog.ComboBox_RX_Color.Text = "Red"
                                              dialog.ComboBox_BackColor.Text = "Black"
                                              ' The leading space is dropped: the file records
                                              ' "FONT_SIZE : 12" and the view's font becomes 12.0.
                                              dialog.ComboBox_Font_Size.Text = " 12"
                                          End Sub)
                   Dim configuration As String = File.ReadAllText(COF)
                   Assert.Contains("RX_COLOR : Red", configuration)
                   Assert.Contains("BACKGROUND_COLOR : Black", configuration)
                   Assert.Contains("FONT_SIZE : 12", configuration)
                   Assert.Equal(12.0F, main.fast_RX_Text.Font.Size)
                   Assert.Equal(Drawing.Color.Black, main.Text_TX_Message.BackColor)
                   ' This is the same object as Brushes.Red, so the RX style uses that named brush
                   ' itself.
                   Assert.Same(Drawing.Brushes.Red, RS232_Terminal.style_RX_Text.ForeBrush)
                   ' Black on White at size 10 is put back so that later tests start from it.
                   Change_Interface(main, Sub(dialog)
                                              dialog.ComboBox_RX_Color.Text = "Black"
                                              dialog.ComboBox_BackColor.Text = "White"
                                              dialog.ComboBox_Font_Size.Text = " 10"
                                          End Sub)
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub The_start_up_settings_file_sets_the_controls_it_names()
        UI.Run(Sub()
                   Dim settings_file As String = Path.Combine(UI.Folder, "start.rst")
                   ' The file holds a version line and three settings, each in the form "NAME :
                   ' value".
                   File.WriteAllLines(settings_file, {"RS232_TERMINAL_VERSION : 2.0.0", "BAUD_RATE : 9600", "WRITE_DATA_FORMAT : INT", "CLEAR_TX_BUFFER_CHECK : True"})
                   ' OK stores the path under START_UP_CONFIGURATION, and each later start applies
                   ' that file.
                   Change_Interface(Terminal.Start(), Sub(dialog) dialog.TextBox_Settings_File.Text = settings_file)
                   Assert.Contains("START_UP_CONFIGURATION : " & settings_file, File.ReadAllText(COF))
                   Dim main = Terminal.Start()
                   Assert.Equal("9600", main.RS232_BaudRate.Text)
                   Assert.True(main.RadioButton_Int_Write_Format.Checked)
                   Assert.True(main.CheckBox_Clear_TX_BufferAsSent.Checked)
                   ' A line without a colon stops the file with a message; the file is released.
                   File.AppendAllLines(settings_file, {"no colon"})
                   main = Terminal.Start()
                   Assert.Contains("prefered settings failed", UI.Messages(UI.Messages.Count - 1))

                   ' A path to no file is stored as NO_FILE and the dialog's box is emptied, which
                   ' also leaves later starts with no start-up file.
                   Change_Interface(main, Sub(dialog) dialog.TextBox_Settings_File.Text = Path.Combine(UI.Folder, "missing.rst"))
                   Assert.Contains("START_UP_CONFIGURATION : NO_FILE", File.ReadAllText(COF))
                   Assert.Equal("", MyProject.Forms.Interface_Settings.TextBox_Settings_File.Text)
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub Hide_tabs_collapses_the_setting_tabs_while_the_port_is_open()
        UI.Run(Sub()
                   Dim main = Terminal.Start_Open()
                   ' The box is unchecked first, so the next click always hides the tabs.
                   If main.TabsToolStrip_Hide_Setting_Tabs.Checked Then main.TabsToolStrip_Hide_Setting_Tabs.PerformClick()
                   Assert.False(main.SplitContainer1.Panel1Collapsed)
                   main.TabsToolStrip_Hide_Setting_Tabs.PerformClick()
                   Assert.True(main.SplitContainer1.Panel1Collapsed)
                   Assert.True(MyProject.Forms.Interface_Settings.CheckBox_Hide_Setting_Tabs.Checked)
                   Assert.Contains("HIDE_SETTING_TABS : HIDE_SETTINGS", File.ReadAllText(COF))
                   ' Closing the port shows the tabs again.
                   main.ToolStripMenuItem_ClosePort.PerformClick()
                   Assert.False(main.SplitContainer1.Panel1Collapsed)
                   Terminal.Stop()
               End Sub)
    End Sub

    <Fact>
    Public Sub Autoscroll_and_line_numbers_are_kept_for_the_next_start()
        UI.Run(Sub()
                   Dim main = Terminal.Start()
                   ' The item is made checked first, so the next click always turns autoscroll
                   ' off.
                   If Not main.AutoscrollRXDataToolStripMenuItem.Checked Then main.AutoscrollRXDataToolStripMenuItem.PerformClick()
                   main.AutoscrollRXDataToolStripMenuItem.PerformClick()
                   Assert.Contains("AUTOSCROLL_RX_DATA : DISABLE_AUTOSCROLL", File.ReadAllText(COF))
                   Change_Interface(main, Sub(dialog) dialog.CheckBox_Show_Line_Numbers.Checked = True)
                   Assert.True(main.fast_RX_Text.ShowLineNumbers)
                   Assert.True(main.Panel1.Controls.Find("LineNumbers", False)(0).Visible)

                   ' The new window reads both choices back from the file.
                   main = Terminal.Start()
                   Assert.False(main.AutoscrollRXDataToolStripMenuItem.Checked)
                   Assert.True(main.fast_RX_Text.ShowLineNumbers)
                   ' Both settings are turned back for later tests.
                   main.AutoscrollRXDataToolStripMenuItem.PerformClick()
                   Change_Interface(main, Sub(dialog) dialog.CheckBox_Show_Line_Numbers.Checked = False)
                   Terminal.Stop()
               End Sub)
    End Sub
End Class
