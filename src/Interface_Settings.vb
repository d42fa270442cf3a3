''' <summary>
''' Apply and OK both call procedures_generic.Initialize_Interface_Settings; Cancel only closes.
''' </summary>
Public Class Interface_Settings

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Aborts all modifications and closes the window
        Me.Close()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub ComboBox_RX_Color_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_RX_Color.KeyPress
        ' Marking every keystroke handled stops typed text, so the box changes only through its
        ' list. The other colour and font boxes below do the same.
        e.Handled = True

    End Sub

    Private Sub ComboBox_RX_Color_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_RX_Color.SelectedIndexChanged

    End Sub

    Private Sub ComboBox_TX_Color_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_TX_Color.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBox_Font_Type_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Font_Type.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_BackColor.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBox_Font_Size_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox_Font_Size.KeyPress
        e.Handled = True

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Apply leaves the window open, so it can be pressed again after more changes.
        procedures_generic.Initialize_Interface_Settings()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same call as Apply, made before Close so it runs while the window is still open.
        procedures_generic.Initialize_Interface_Settings()
        Me.Close()

    End Sub
End Class
