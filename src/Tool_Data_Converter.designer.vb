<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tool_Data_Converter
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Input_HEX_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Input_ASCII_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Input_Int_RadioButton = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Output_HEX_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Output_ASCII_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Output_Int_RadioButton = New System.Windows.Forms.RadioButton()
        Me.InputData_Text = New System.Windows.Forms.TextBox()
        Me.OutputData_Text = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button_Add_to_Send_Text = New System.Windows.Forms.Button()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeepTheWindowOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Input_HEX_RadioButton)
        Me.GroupBox1.Controls.Add(Me.Input_ASCII_RadioButton)
        Me.GroupBox1.Controls.Add(Me.Input_Int_RadioButton)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(11, 26)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(134, 108)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input"
        '
        'Input_HEX_RadioButton
        '
        Me.Input_HEX_RadioButton.AutoSize = True
        Me.Input_HEX_RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Input_HEX_RadioButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Input_HEX_RadioButton.Location = New System.Drawing.Point(15, 67)
        Me.Input_HEX_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.Input_HEX_RadioButton.Name = "Input_HEX_RadioButton"
        Me.Input_HEX_RadioButton.Size = New System.Drawing.Size(47, 17)
        Me.Input_HEX_RadioButton.TabIndex = 2
        Me.Input_HEX_RadioButton.Text = "HEX"
        Me.Input_HEX_RadioButton.UseVisualStyleBackColor = True
        '
        'Input_ASCII_RadioButton
        '
        Me.Input_ASCII_RadioButton.AutoSize = True
        Me.Input_ASCII_RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Input_ASCII_RadioButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Input_ASCII_RadioButton.Location = New System.Drawing.Point(15, 46)
        Me.Input_ASCII_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.Input_ASCII_RadioButton.Name = "Input_ASCII_RadioButton"
        Me.Input_ASCII_RadioButton.Size = New System.Drawing.Size(52, 17)
        Me.Input_ASCII_RadioButton.TabIndex = 1
        Me.Input_ASCII_RadioButton.Text = "ASCII"
        Me.Input_ASCII_RadioButton.UseVisualStyleBackColor = True
        '
        'Input_Int_RadioButton
        '
        Me.Input_Int_RadioButton.AutoSize = True
        Me.Input_Int_RadioButton.Checked = True
        Me.Input_Int_RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Input_Int_RadioButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Input_Int_RadioButton.Location = New System.Drawing.Point(15, 24)
        Me.Input_Int_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.Input_Int_RadioButton.Name = "Input_Int_RadioButton"
        Me.Input_Int_RadioButton.Size = New System.Drawing.Size(37, 17)
        Me.Input_Int_RadioButton.TabIndex = 0
        Me.Input_Int_RadioButton.TabStop = True
        Me.Input_Int_RadioButton.Text = "Int"
        Me.Input_Int_RadioButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Output_HEX_RadioButton)
        Me.GroupBox2.Controls.Add(Me.Output_ASCII_RadioButton)
        Me.GroupBox2.Controls.Add(Me.Output_Int_RadioButton)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(163, 26)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(134, 108)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Output"
        '
        'Output_HEX_RadioButton
        '
        Me.Output_HEX_RadioButton.AutoSize = True
        Me.Output_HEX_RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output_HEX_RadioButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Output_HEX_RadioButton.Location = New System.Drawing.Point(11, 67)
        Me.Output_HEX_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.Output_HEX_RadioButton.Name = "Output_HEX_RadioButton"
        Me.Output_HEX_RadioButton.Size = New System.Drawing.Size(47, 17)
        Me.Output_HEX_RadioButton.TabIndex = 2
        Me.Output_HEX_RadioButton.Text = "HEX"
        Me.Output_HEX_RadioButton.UseVisualStyleBackColor = True
        '
        'Output_ASCII_RadioButton
        '
        Me.Output_ASCII_RadioButton.AutoSize = True
        Me.Output_ASCII_RadioButton.Checked = True
        Me.Output_ASCII_RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output_ASCII_RadioButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Output_ASCII_RadioButton.Location = New System.Drawing.Point(11, 46)
        Me.Output_ASCII_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.Output_ASCII_RadioButton.Name = "Output_ASCII_RadioButton"
        Me.Output_ASCII_RadioButton.Size = New System.Drawing.Size(52, 17)
        Me.Output_ASCII_RadioButton.TabIndex = 1
        Me.Output_ASCII_RadioButton.TabStop = True
        Me.Output_ASCII_RadioButton.Text = "ASCII"
        Me.Output_ASCII_RadioButton.UseVisualStyleBackColor = True
        '
        'Output_Int_RadioButton
        '
        Me.Output_Int_RadioButton.AutoSize = True
        Me.Output_Int_RadioButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output_Int_RadioButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Output_Int_RadioButton.Location = New System.Drawing.Point(11, 24)
        Me.Output_Int_RadioButton.Margin = New System.Windows.Forms.Padding(2)
        Me.Output_Int_RadioButton.Name = "Output_Int_RadioButton"
        Me.Output_Int_RadioButton.Size = New System.Drawing.Size(37, 17)
        Me.Output_Int_RadioButton.TabIndex = 0
        Me.Output_Int_RadioButton.Text = "Int"
        Me.Output_Int_RadioButton.UseVisualStyleBackColor = True
        '
        'InputData_Text
        '
        Me.InputData_Text.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.InputData_Text.Location = New System.Drawing.Point(15, 25)
        Me.InputData_Text.Margin = New System.Windows.Forms.Padding(2)
        Me.InputData_Text.Name = "InputData_Text"
        Me.InputData_Text.Size = New System.Drawing.Size(102, 20)
        Me.InputData_Text.TabIndex = 4
        '
        'OutputData_Text
        '
        Me.OutputData_Text.Location = New System.Drawing.Point(163, 25)
        Me.OutputData_Text.Margin = New System.Windows.Forms.Padding(2)
        Me.OutputData_Text.Name = "OutputData_Text"
        Me.OutputData_Text.Size = New System.Drawing.Size(107, 20)
        Me.OutputData_Text.TabIndex = 5
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.OutputData_Text)
        Me.GroupBox3.Controls.Add(Me.InputData_Text)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 138)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(286, 58)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(305, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'Button_Add_to_Send_Text
        '
        Me.Button_Add_to_Send_Text.Location = New System.Drawing.Point(11, 201)
        Me.Button_Add_to_Send_Text.Name = "Button_Add_to_Send_Text"
        Me.Button_Add_to_Send_Text.Size = New System.Drawing.Size(286, 23)
        Me.Button_Add_to_Send_Text.TabIndex = 8
        Me.Button_Add_to_Send_Text.Text = "&Add to Send Text"
        Me.Button_Add_to_Send_Text.UseVisualStyleBackColor = True
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KeepTheWindowOnTopToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        '
        'KeepTheWindowOnTopToolStripMenuItem
        '
        Me.KeepTheWindowOnTopToolStripMenuItem.Checked = True
        Me.KeepTheWindowOnTopToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KeepTheWindowOnTopToolStripMenuItem.Name = "KeepTheWindowOnTopToolStripMenuItem"
        Me.KeepTheWindowOnTopToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.KeepTheWindowOnTopToolStripMenuItem.Text = "&Keep the window on Top"
        '
        'Data_Converter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(305, 229)
        Me.Controls.Add(Me.Button_Add_to_Send_Text)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Data_Converter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Converter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Input_HEX_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Input_ASCII_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Input_Int_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Output_HEX_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Output_ASCII_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Output_Int_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents InputData_Text As System.Windows.Forms.TextBox
    Friend WithEvents OutputData_Text As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button_Add_to_Send_Text As System.Windows.Forms.Button
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeepTheWindowOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
