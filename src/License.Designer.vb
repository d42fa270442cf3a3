<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class License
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
        Me.TextBox_License = New System.Windows.Forms.TextBox()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Button_Decline = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBox_License
        '
        Me.TextBox_License.Location = New System.Drawing.Point(12, 12)
        Me.TextBox_License.Multiline = True
        Me.TextBox_License.Name = "TextBox_License"
        Me.TextBox_License.ReadOnly = True
        Me.TextBox_License.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_License.Size = New System.Drawing.Size(456, 150)
        Me.TextBox_License.TabIndex = 2
        '
        'Button_Accept
        '
        Me.Button_Accept.Location = New System.Drawing.Point(262, 174)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(100, 28)
        Me.Button_Accept.TabIndex = 0
        Me.Button_Accept.Text = "&Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Button_Decline
        '
        Me.Button_Decline.Location = New System.Drawing.Point(368, 174)
        Me.Button_Decline.Name = "Button_Decline"
        Me.Button_Decline.Size = New System.Drawing.Size(100, 28)
        Me.Button_Decline.TabIndex = 1
        Me.Button_Decline.Text = "&Decline"
        Me.Button_Decline.UseVisualStyleBackColor = True
        '
        'License
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 214)
        Me.Controls.Add(Me.TextBox_License)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Button_Decline)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "License"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "License Agreement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_License As System.Windows.Forms.TextBox
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Button_Decline As System.Windows.Forms.Button
End Class
