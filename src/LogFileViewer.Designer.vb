<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LogFileViewer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RichTextBox_LogFileViewer = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'RichTextBox_LogFileViewer
        '
        Me.RichTextBox_LogFileViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox_LogFileViewer.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox_LogFileViewer.Name = "RichTextBox_LogFileViewer"
        Me.RichTextBox_LogFileViewer.ReadOnly = True
        Me.RichTextBox_LogFileViewer.Size = New System.Drawing.Size(640, 480)
        Me.RichTextBox_LogFileViewer.TabIndex = 0
        Me.RichTextBox_LogFileViewer.Text = ""
        '
        'LogFileViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.RichTextBox_LogFileViewer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LogFileViewer"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Log File Viewer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBox_LogFileViewer As System.Windows.Forms.RichTextBox
End Class
