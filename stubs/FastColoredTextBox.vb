Namespace FastColoredTextBoxNS
    Public Class TextStyle
        Public ForeBrush As Brush
        Public BackgroundBrush As Brush
        Public FontStyle As FontStyle
        Public Sub New(ByVal foreBrush As Brush, ByVal backgroundBrush As Brush, ByVal fontStyle As FontStyle)
            Me.ForeBrush = foreBrush
            Me.BackgroundBrush = backgroundBrush
            Me.FontStyle = fontStyle
        End Sub
    End Class
    Public Class FastColoredTextBox
        Inherits RichTextBox
        Public Sub GoEnd()
        End Sub
        Public Overloads Sub AppendText(ByVal text As String, ByVal style As TextStyle)
        End Sub
        Public Property ShowLineNumbers As Boolean
    End Class
End Namespace
