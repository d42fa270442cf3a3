''' <summary>
''' Fills the about label on load with the program name and, on a new line, the version from
''' version.getVersion; OK closes the box.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label_About.Text = "RS232 Terminal" + vbCrLf + "Version " + version.getVersion
    End Sub

    Private Sub Button_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_OK.Click
        Me.Close()
    End Sub
End Class
