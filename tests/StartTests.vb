<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub The_program_starts_behind_the_license_agreement()
        UI.Run(Sub()
                   ' The window is dropped and the cof file deleted, so the next start must ask
                   ' for the license.
                   Terminal.Stop()
                   File.Delete(Path.Combine(UI.Folder, "RS232 Terminal.cof"))
                   UI.Answer(UI.Click("License", "Button_Accept"))
                   Dim main As RS232_Terminal.RS232_Terminal = MyProject.Forms.RS232_Terminal
                   main.Show()
                   Assert.False(MyProject.Forms.License.Visible)
                   ' A new cof file starts from 115200 baud and an auto-send value of 1000.
                   Assert.Equal("115200", main.RS232_BaudRate.Text.Trim())
                   Assert.Equal("1000", main.TextBox_Auto_Send_Value.Text)
                   Assert.Contains("LICENSE_ACCEPTED : ACCEPTED", File.ReadAllText("RS232 Terminal.cof"))
                   main.Close()

                   ' A second start finds the acceptance and shows no dialog; after Decline it does.
                   Dim shown As Integer = 0
                   ' Counts a License dialog only when pressing Accept has closed it.
                   Dim count_and_accept = Function(f As Form)
                                              If f.Name <> "License" Then Return False
                                              CType(f, RS232_Terminal.License).Button_Accept.PerformClick()
                                              If f.Visible Then Return False
                                              shown += 1
                                              Return True
                                          End Function
                   UI.Answer(count_and_accept)
                   MyProject.Forms.RS232_Terminal.Show()
                   UI.Wait(300)
                   ' The acceptance is stored, so the second start asks nothing.
                   Assert.Equal(0, shown)
                   UI.Forget()
                   UI.Answer(UI.Click("License", "Button_Decline"))
                   ' Declining from the menu stores NOT_ACCEPTED, so the next start shows the
                   ' dialog exactly once.
                   MyProject.Forms.RS232_Terminal.LicenseToolStripMenuItem.PerformClick()
                   Assert.Contains("LICENSE_ACCEPTED : NOT_ACCEPTED", File.ReadAllText("RS232 Terminal.cof"))
                   MyProject.Forms.RS232_Terminal.Close()
                   UI.Answer(count_and_accept)
                   MyProject.Forms.RS232_Terminal.Show()
                   Assert.Equal(1, shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub Declining_the_license_at_start_ends_the_program()
        ' The program runs in its own folder, where it writes its own cof file.
        Dim folder As String = Path.Combine(UI.Folder, "decline")
        Directory.CreateDirectory(folder)
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RS232_Terminal.exe") & """") With {.WorkingDirectory = folder, .UseShellExecute = False})
        Try
            ' A mouse click on Decline, at its place in the 480 x 214 dialog as the display scales it.
            Dim click = Process.Start(New ProcessStartInfo("bash", "-c 'eval $(timeout 60 xdotool search --sync --onlyvisible --name ""^License Agreement$"" getwindowgeometry --shell)" &
                                      " && xdotool mousemove --window $WINDOW $((WIDTH * 418 / 480)) $((HEIGHT * 188 / 214)) click 1'") With {.UseShellExecute = False})
            ' The script waits up to 60 seconds for the visible window titled License Agreement
            ' and reads its geometry; at 960 by 428 the click lands at 836, 376. Waiting 70
            ' seconds covers that timeout, and exit code 0 means the click ran.
            Assert.True(click.WaitForExit(70000) AndAlso click.ExitCode = 0)
            ' The program ending within 30 seconds shows that Decline closed it.
            Assert.True(program.WaitForExit(30000), "The main window opened after Decline.")
            Assert.Contains("LICENSE_ACCEPTED : NOT_ACCEPTED", File.ReadAllText(Path.Combine(folder, "RS232 Terminal.cof")))
        Finally
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
