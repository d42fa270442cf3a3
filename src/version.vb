''' <summary>
''' Returns a fixed version string and hides one menu item on the default RS232_Terminal form.
''' </summary>
Module version
    Public Function getVersion() As String
        Return "2.0.0"
    End Function

    Sub disable_inactive_options()
        With My.Forms.RS232_Terminal
            .Hide_Ack_Signals_ToolStripMenuItem.Visible = False
        End With
    End Sub
End Module
