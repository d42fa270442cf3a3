''' <summary>
''' The license agreement shown by check_license and Help > License. Accept stores the acceptance
''' and stops the dialog at start; Decline or closing the window stores it as not accepted, so the
''' dialog comes back at the next start (at start, check_license then ends the program).
''' </summary>
Public Class License

    Private accepted As Boolean

    Private Sub License_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox_License.Text = "RS232 Terminal " + version.getVersion + vbCrLf + vbCrLf + _
            "Use of this program requires that you accept its license agreement." + vbCrLf + vbCrLf + _
            "Press Accept to accept it and use the program. Press Decline if you do not accept it; the agreement will be shown again at the next start."
    End Sub

    Private Sub Button_Accept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Accept.Click
        accepted = True
        Me.Close()
    End Sub

    Private Sub Button_Decline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Decline.Click
        Me.Close()
    End Sub

    Private Sub License_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If accepted Then
            configuration_license_is_accepted = ACCEPTED_C
            configuration_show_license = NO_C
        Else
            configuration_license_is_accepted = NOT_ACCEPTED_C
        End If
        accepted = False
        store_configuration()
    End Sub
End Class
