' Stand-in for the FastColoredTextBox library (FastColoredTextBoxNS), which no package registry
' here serves: only the members this program calls, on a RichTextBox. AppendText writes in the
' style's colour and font style and leaves the caret where it was, GoEnd moves to the end and
' scrolls there, and ShowLineNumbers shows the numbers of the visible lines in a gutter beside
' the text.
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

        Private gutter As Label

        Public Overloads Sub AppendText(ByVal text As String, ByVal style As TextStyle)
            Dim keep_read_only As Boolean = Me.ReadOnly
            Dim keep_start As Integer = SelectionStart, keep_length As Integer = SelectionLength
            Me.ReadOnly = False
            SelectionStart = TextLength
            SelectionLength = 0
            SelectionColor = CType(style.ForeBrush, SolidBrush).Color
            SelectionFont = New Font(Font, style.FontStyle)
            SelectedText = text
            Me.Select(keep_start, keep_length)
            Me.ReadOnly = keep_read_only
        End Sub

        ''' <summary>Setting the same font again keeps the styles of the text already written.</summary>
        Public Overrides Property Font As Font
            Get
                Return MyBase.Font
            End Get
            Set(ByVal value As Font)
                If Not value.Equals(MyBase.Font) Then MyBase.Font = value
            End Set
        End Property

        Public Sub GoEnd()
            SelectionStart = TextLength
            ScrollToCaret()
        End Sub

        Public Property ShowLineNumbers As Boolean
            Get
                Return gutter IsNot Nothing AndAlso gutter.Visible
            End Get
            Set(ByVal value As Boolean)
                If gutter Is Nothing AndAlso value AndAlso Parent IsNot Nothing Then
                    gutter = New Label With {.Dock = DockStyle.Left, .Width = 48, .TextAlign = ContentAlignment.TopRight, .Name = "LineNumbers"}
                    Parent.Controls.Add(gutter)
                    gutter.SendToBack()
                End If
                If gutter IsNot Nothing Then
                    gutter.Visible = value
                    Number_Lines()
                End If
            End Set
        End Property

        ''' <summary>The numbers of the lines from the first visible one, one a line.</summary>
        Private Sub Number_Lines() Handles Me.TextChanged, Me.VScroll, Me.Resize, Me.FontChanged
            If Not ShowLineNumbers Then Return
            gutter.Font = Font
            Dim first As Integer = GetLineFromCharIndex(GetCharIndexFromPosition(New Point(1, 1)))
            Dim count As Integer = Math.Max(1, Lines.Length)
            Dim numbers As New System.Text.StringBuilder
            For line As Integer = first + 1 To count
                numbers.AppendLine(CStr(line))
            Next
            gutter.Text = numbers.ToString()
        End Sub
    End Class
End Namespace
