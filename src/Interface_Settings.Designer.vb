<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Interface_Settings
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox_Font = New System.Windows.Forms.GroupBox()
        Me.ComboBox_BackColor = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox_TX_Color = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox_RX_Color = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Font_Type = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_Font_Size = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBox_Request_License_Agreement = New System.Windows.Forms.CheckBox()
        Me.CheckBox_License_Accepted = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Hide_Setting_Tabs = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Terminal_Mode = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Autoscroll_RX_Data = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Show_Line_Numbers = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_Settings_File = New System.Windows.Forms.TextBox()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_Apply = New System.Windows.Forms.Button()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox_Font.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(354, 238)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox_Font)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(346, 209)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Colors"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox_Font
        '
        Me.GroupBox_Font.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Font.Controls.Add(Me.ComboBox_BackColor)
        Me.GroupBox_Font.Controls.Add(Me.Label2)
        Me.GroupBox_Font.Controls.Add(Me.ComboBox_TX_Color)
        Me.GroupBox_Font.Controls.Add(Me.Label9)
        Me.GroupBox_Font.Controls.Add(Me.ComboBox_RX_Color)
        Me.GroupBox_Font.Controls.Add(Me.Label8)
        Me.GroupBox_Font.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox_Font.Name = "GroupBox_Font"
        Me.GroupBox_Font.Size = New System.Drawing.Size(334, 197)
        Me.GroupBox_Font.TabIndex = 22
        Me.GroupBox_Font.TabStop = False
        '
        'ComboBox_BackColor
        '
        Me.ComboBox_BackColor.FormattingEnabled = True
        Me.ComboBox_BackColor.Location = New System.Drawing.Point(117, 136)
        Me.ComboBox_BackColor.Name = "ComboBox_BackColor"
        Me.ComboBox_BackColor.Size = New System.Drawing.Size(96, 24)
        Me.ComboBox_BackColor.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 17)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Background : "
        '
        'ComboBox_TX_Color
        '
        Me.ComboBox_TX_Color.FormattingEnabled = True
        Me.ComboBox_TX_Color.Location = New System.Drawing.Point(117, 86)
        Me.ComboBox_TX_Color.Name = "ComboBox_TX_Color"
        Me.ComboBox_TX_Color.Size = New System.Drawing.Size(96, 24)
        Me.ComboBox_TX_Color.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 17)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "TX Color : "
        '
        'ComboBox_RX_Color
        '
        Me.ComboBox_RX_Color.FormattingEnabled = True
        Me.ComboBox_RX_Color.Location = New System.Drawing.Point(117, 36)
        Me.ComboBox_RX_Color.Name = "ComboBox_RX_Color"
        Me.ComboBox_RX_Color.Size = New System.Drawing.Size(96, 24)
        Me.ComboBox_RX_Color.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 39)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(87, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "RX Color : "
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(346, 209)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Font"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox_Font_Type)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox_Font_Size)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(334, 197)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'ComboBox_Font_Type
        '
        Me.ComboBox_Font_Type.FormattingEnabled = True
        Me.ComboBox_Font_Type.Location = New System.Drawing.Point(83, 36)
        Me.ComboBox_Font_Type.Name = "ComboBox_Font_Type"
        Me.ComboBox_Font_Type.Size = New System.Drawing.Size(220, 24)
        Me.ComboBox_Font_Type.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 17)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Type : "
        '
        'ComboBox_Font_Size
        '
        Me.ComboBox_Font_Size.FormattingEnabled = True
        Me.ComboBox_Font_Size.Location = New System.Drawing.Point(83, 86)
        Me.ComboBox_Font_Size.Name = "ComboBox_Font_Size"
        Me.ComboBox_Font_Size.Size = New System.Drawing.Size(96, 24)
        Me.ComboBox_Font_Size.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 17)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Size : "
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TextBox_Settings_File)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.CheckBox_Show_Line_Numbers)
        Me.TabPage3.Controls.Add(Me.CheckBox_Autoscroll_RX_Data)
        Me.TabPage3.Controls.Add(Me.CheckBox_Terminal_Mode)
        Me.TabPage3.Controls.Add(Me.CheckBox_Hide_Setting_Tabs)
        Me.TabPage3.Controls.Add(Me.CheckBox_License_Accepted)
        Me.TabPage3.Controls.Add(Me.CheckBox_Request_License_Agreement)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(346, 209)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "General"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CheckBox_Request_License_Agreement
        '
        Me.CheckBox_Request_License_Agreement.AutoSize = True
        Me.CheckBox_Request_License_Agreement.Location = New System.Drawing.Point(10, 8)
        Me.CheckBox_Request_License_Agreement.Name = "CheckBox_Request_License_Agreement"
        Me.CheckBox_Request_License_Agreement.Size = New System.Drawing.Size(262, 21)
        Me.CheckBox_Request_License_Agreement.TabIndex = 0
        Me.CheckBox_Request_License_Agreement.Text = "Show the license agreement at start"
        Me.CheckBox_Request_License_Agreement.UseVisualStyleBackColor = True
        '
        'CheckBox_License_Accepted
        '
        Me.CheckBox_License_Accepted.AutoSize = True
        Me.CheckBox_License_Accepted.Enabled = False
        Me.CheckBox_License_Accepted.Location = New System.Drawing.Point(10, 33)
        Me.CheckBox_License_Accepted.Name = "CheckBox_License_Accepted"
        Me.CheckBox_License_Accepted.Size = New System.Drawing.Size(139, 21)
        Me.CheckBox_License_Accepted.TabIndex = 1
        Me.CheckBox_License_Accepted.Text = "License accepted"
        Me.CheckBox_License_Accepted.UseVisualStyleBackColor = True
        '
        'CheckBox_Hide_Setting_Tabs
        '
        Me.CheckBox_Hide_Setting_Tabs.AutoSize = True
        Me.CheckBox_Hide_Setting_Tabs.Location = New System.Drawing.Point(10, 58)
        Me.CheckBox_Hide_Setting_Tabs.Name = "CheckBox_Hide_Setting_Tabs"
        Me.CheckBox_Hide_Setting_Tabs.Size = New System.Drawing.Size(320, 21)
        Me.CheckBox_Hide_Setting_Tabs.TabIndex = 2
        Me.CheckBox_Hide_Setting_Tabs.Text = "Hide the setting tabs while the port is open"
        Me.CheckBox_Hide_Setting_Tabs.UseVisualStyleBackColor = True
        '
        'CheckBox_Terminal_Mode
        '
        Me.CheckBox_Terminal_Mode.AutoSize = True
        Me.CheckBox_Terminal_Mode.Location = New System.Drawing.Point(10, 83)
        Me.CheckBox_Terminal_Mode.Name = "CheckBox_Terminal_Mode"
        Me.CheckBox_Terminal_Mode.Size = New System.Drawing.Size(120, 21)
        Me.CheckBox_Terminal_Mode.TabIndex = 3
        Me.CheckBox_Terminal_Mode.Text = "Terminal mode"
        Me.CheckBox_Terminal_Mode.UseVisualStyleBackColor = True
        '
        'CheckBox_Autoscroll_RX_Data
        '
        Me.CheckBox_Autoscroll_RX_Data.AutoSize = True
        Me.CheckBox_Autoscroll_RX_Data.Location = New System.Drawing.Point(10, 108)
        Me.CheckBox_Autoscroll_RX_Data.Name = "CheckBox_Autoscroll_RX_Data"
        Me.CheckBox_Autoscroll_RX_Data.Size = New System.Drawing.Size(150, 21)
        Me.CheckBox_Autoscroll_RX_Data.TabIndex = 4
        Me.CheckBox_Autoscroll_RX_Data.Text = "Autoscroll RX data"
        Me.CheckBox_Autoscroll_RX_Data.UseVisualStyleBackColor = True
        '
        'CheckBox_Show_Line_Numbers
        '
        Me.CheckBox_Show_Line_Numbers.AutoSize = True
        Me.CheckBox_Show_Line_Numbers.Location = New System.Drawing.Point(10, 133)
        Me.CheckBox_Show_Line_Numbers.Name = "CheckBox_Show_Line_Numbers"
        Me.CheckBox_Show_Line_Numbers.Size = New System.Drawing.Size(150, 21)
        Me.CheckBox_Show_Line_Numbers.TabIndex = 5
        Me.CheckBox_Show_Line_Numbers.Text = "Show line numbers"
        Me.CheckBox_Show_Line_Numbers.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 166)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Settings file :"
        '
        'TextBox_Settings_File
        '
        Me.TextBox_Settings_File.Location = New System.Drawing.Point(111, 163)
        Me.TextBox_Settings_File.Name = "TextBox_Settings_File"
        Me.TextBox_Settings_File.Size = New System.Drawing.Size(225, 22)
        Me.TextBox_Settings_File.TabIndex = 7
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Location = New System.Drawing.Point(278, 256)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(84, 29)
        Me.Button_Cancel.TabIndex = 1
        Me.Button_Cancel.Text = "&Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Apply
        '
        Me.Button_Apply.Location = New System.Drawing.Point(96, 257)
        Me.Button_Apply.Name = "Button_Apply"
        Me.Button_Apply.Size = New System.Drawing.Size(74, 28)
        Me.Button_Apply.TabIndex = 2
        Me.Button_Apply.Text = "&Apply"
        Me.Button_Apply.UseVisualStyleBackColor = True
        '
        'Button_OK
        '
        Me.Button_OK.Location = New System.Drawing.Point(188, 256)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(74, 28)
        Me.Button_OK.TabIndex = 3
        Me.Button_OK.Text = "&OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Interface_Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(376, 293)
        Me.Controls.Add(Me.Button_OK)
        Me.Controls.Add(Me.Button_Apply)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Interface_Settings"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Interface"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox_Font.ResumeLayout(False)
        Me.GroupBox_Font.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Apply As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Font As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_TX_Color As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_RX_Color As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_Font_Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Font_Size As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_BackColor As System.Windows.Forms.ComboBox
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox_Request_License_Agreement As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_License_Accepted As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Hide_Setting_Tabs As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Terminal_Mode As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Autoscroll_RX_Data As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Show_Line_Numbers As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Settings_File As System.Windows.Forms.TextBox
End Class
