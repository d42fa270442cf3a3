''' <summary>
''' Runs Update_Statistics each time this form is activated, such as when it regains focus from
''' another window.
''' </summary>
Public Class Statistics

    Private Sub Statistics_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Update_Statistics()
    End Sub

    Private Sub Statistics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
