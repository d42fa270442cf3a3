''' <summary>
''' Fills the history text box on load with one fixed block: a line naming the current version from
''' version.getVersion, then one dash line per feature group, joined by vbCrLf. The text comes only
''' from this string, so a new entry means editing it here; OK closes the form.
''' </summary>
Public Class History

    Private Sub History_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox_History.Text = "Version " + version.getVersion + " (current version)" + vbCrLf + _
            "- Receive view with line numbers and autoscroll; terminal mode." + vbCrLf + _
            "- Data parser with packet size, two start bytes and auto response." + vbCrLf + _
            "- Display options to ignore codes or clear the receive view on a code." + vbCrLf + _
            "- Handshake line indicators and signal events." + vbCrLf + _
            "- Interface settings kept in the configuration file, with a start-up settings file." + vbCrLf + _
            "- Tools: ASCII table, data converter, macros, sliders, check bits; settings export and import."
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        Me.Close()
    End Sub
End Class
