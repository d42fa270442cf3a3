<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tool_Macros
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
        Me.TextBox_Macro_8 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_1 = New System.Windows.Forms.TextBox()
        Me.Button_Macro_8 = New System.Windows.Forms.Button()
        Me.Button_Macro_7 = New System.Windows.Forms.Button()
        Me.Button_Macro_6 = New System.Windows.Forms.Button()
        Me.Button_Macro_5 = New System.Windows.Forms.Button()
        Me.Button_Macro_4 = New System.Windows.Forms.Button()
        Me.Button_Macro_3 = New System.Windows.Forms.Button()
        Me.Button_Macro_2 = New System.Windows.Forms.Button()
        Me.Button_Macro_1 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox_Post_Pend_data = New System.Windows.Forms.TextBox()
        Me.CheckBox_Post_Pend_Data = New System.Windows.Forms.CheckBox()
        Me.TextBox_Prepend_Data = New System.Windows.Forms.TextBox()
        Me.CheckBox_Prepend_Data = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMacrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMacrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearMacrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeepTheWindowOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox_Macro_Label_8 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_Label_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_Label_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_Label_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_Label_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_Label_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_Label_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Macro_Label_1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox_Macro_8)
        Me.GroupBox1.Controls.Add(Me.TextBox_Macro_7)
        Me.GroupBox1.Controls.Add(Me.TextBox_Macro_6)
        Me.GroupBox1.Controls.Add(Me.TextBox_Macro_5)
        Me.GroupBox1.Controls.Add(Me.TextBox_Macro_4)
        Me.GroupBox1.Controls.Add(Me.TextBox_Macro_3)
        Me.GroupBox1.Controls.Add(Me.TextBox_Macro_2)
        Me.GroupBox1.Controls.Add(Me.TextBox_Macro_1)
        Me.GroupBox1.Controls.Add(Me.Button_Macro_8)
        Me.GroupBox1.Controls.Add(Me.Button_Macro_7)
        Me.GroupBox1.Controls.Add(Me.Button_Macro_6)
        Me.GroupBox1.Controls.Add(Me.Button_Macro_5)
        Me.GroupBox1.Controls.Add(Me.Button_Macro_4)
        Me.GroupBox1.Controls.Add(Me.Button_Macro_3)
        Me.GroupBox1.Controls.Add(Me.Button_Macro_2)
        Me.GroupBox1.Controls.Add(Me.Button_Macro_1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(357, 249)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TextBox_Macro_8
        '
        Me.TextBox_Macro_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_8.Location = New System.Drawing.Point(111, 215)
        Me.TextBox_Macro_8.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_8.Name = "TextBox_Macro_8"
        Me.TextBox_Macro_8.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_8.TabIndex = 15
        '
        'TextBox_Macro_7
        '
        Me.TextBox_Macro_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_7.Location = New System.Drawing.Point(111, 188)
        Me.TextBox_Macro_7.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_7.Name = "TextBox_Macro_7"
        Me.TextBox_Macro_7.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_7.TabIndex = 14
        '
        'TextBox_Macro_6
        '
        Me.TextBox_Macro_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_6.Location = New System.Drawing.Point(111, 160)
        Me.TextBox_Macro_6.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_6.Name = "TextBox_Macro_6"
        Me.TextBox_Macro_6.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_6.TabIndex = 13
        '
        'TextBox_Macro_5
        '
        Me.TextBox_Macro_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_5.Location = New System.Drawing.Point(111, 132)
        Me.TextBox_Macro_5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_5.Name = "TextBox_Macro_5"
        Me.TextBox_Macro_5.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_5.TabIndex = 12
        '
        'TextBox_Macro_4
        '
        Me.TextBox_Macro_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_4.Location = New System.Drawing.Point(111, 105)
        Me.TextBox_Macro_4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_4.Name = "TextBox_Macro_4"
        Me.TextBox_Macro_4.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_4.TabIndex = 11
        '
        'TextBox_Macro_3
        '
        Me.TextBox_Macro_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_3.Location = New System.Drawing.Point(111, 77)
        Me.TextBox_Macro_3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_3.Name = "TextBox_Macro_3"
        Me.TextBox_Macro_3.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_3.TabIndex = 10
        '
        'TextBox_Macro_2
        '
        Me.TextBox_Macro_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_2.Location = New System.Drawing.Point(111, 50)
        Me.TextBox_Macro_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_2.Name = "TextBox_Macro_2"
        Me.TextBox_Macro_2.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_2.TabIndex = 9
        '
        'TextBox_Macro_1
        '
        Me.TextBox_Macro_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_1.Location = New System.Drawing.Point(111, 22)
        Me.TextBox_Macro_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_1.Name = "TextBox_Macro_1"
        Me.TextBox_Macro_1.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_1.TabIndex = 8
        '
        'Button_Macro_8
        '
        Me.Button_Macro_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Macro_8.Location = New System.Drawing.Point(4, 213)
        Me.Button_Macro_8.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Macro_8.Name = "Button_Macro_8"
        Me.Button_Macro_8.Size = New System.Drawing.Size(86, 23)
        Me.Button_Macro_8.TabIndex = 7
        Me.Button_Macro_8.Text = "Macro 8"
        Me.Button_Macro_8.UseVisualStyleBackColor = True
        '
        'Button_Macro_7
        '
        Me.Button_Macro_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Macro_7.Location = New System.Drawing.Point(4, 185)
        Me.Button_Macro_7.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Macro_7.Name = "Button_Macro_7"
        Me.Button_Macro_7.Size = New System.Drawing.Size(86, 23)
        Me.Button_Macro_7.TabIndex = 6
        Me.Button_Macro_7.Text = "Macro 7"
        Me.Button_Macro_7.UseVisualStyleBackColor = True
        '
        'Button_Macro_6
        '
        Me.Button_Macro_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Macro_6.Location = New System.Drawing.Point(4, 158)
        Me.Button_Macro_6.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Macro_6.Name = "Button_Macro_6"
        Me.Button_Macro_6.Size = New System.Drawing.Size(86, 23)
        Me.Button_Macro_6.TabIndex = 5
        Me.Button_Macro_6.Text = "Macro 6"
        Me.Button_Macro_6.UseVisualStyleBackColor = True
        '
        'Button_Macro_5
        '
        Me.Button_Macro_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Macro_5.Location = New System.Drawing.Point(4, 130)
        Me.Button_Macro_5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Macro_5.Name = "Button_Macro_5"
        Me.Button_Macro_5.Size = New System.Drawing.Size(86, 23)
        Me.Button_Macro_5.TabIndex = 4
        Me.Button_Macro_5.Text = "Macro 5"
        Me.Button_Macro_5.UseVisualStyleBackColor = True
        '
        'Button_Macro_4
        '
        Me.Button_Macro_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Macro_4.Location = New System.Drawing.Point(4, 102)
        Me.Button_Macro_4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Macro_4.Name = "Button_Macro_4"
        Me.Button_Macro_4.Size = New System.Drawing.Size(86, 23)
        Me.Button_Macro_4.TabIndex = 3
        Me.Button_Macro_4.Text = "Macro 4"
        Me.Button_Macro_4.UseVisualStyleBackColor = True
        '
        'Button_Macro_3
        '
        Me.Button_Macro_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Macro_3.Location = New System.Drawing.Point(4, 75)
        Me.Button_Macro_3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Macro_3.Name = "Button_Macro_3"
        Me.Button_Macro_3.Size = New System.Drawing.Size(86, 23)
        Me.Button_Macro_3.TabIndex = 2
        Me.Button_Macro_3.Text = "Macro 3"
        Me.Button_Macro_3.UseVisualStyleBackColor = True
        '
        'Button_Macro_2
        '
        Me.Button_Macro_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Macro_2.Location = New System.Drawing.Point(4, 47)
        Me.Button_Macro_2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Macro_2.Name = "Button_Macro_2"
        Me.Button_Macro_2.Size = New System.Drawing.Size(86, 23)
        Me.Button_Macro_2.TabIndex = 1
        Me.Button_Macro_2.Text = "Macro 2"
        Me.Button_Macro_2.UseVisualStyleBackColor = True
        '
        'Button_Macro_1
        '
        Me.Button_Macro_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Macro_1.Location = New System.Drawing.Point(4, 20)
        Me.Button_Macro_1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button_Macro_1.Name = "Button_Macro_1"
        Me.Button_Macro_1.Size = New System.Drawing.Size(86, 23)
        Me.Button_Macro_1.TabIndex = 0
        Me.Button_Macro_1.Text = "Macro 1"
        Me.Button_Macro_1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox_Post_Pend_data)
        Me.GroupBox2.Controls.Add(Me.CheckBox_Post_Pend_Data)
        Me.GroupBox2.Controls.Add(Me.TextBox_Prepend_Data)
        Me.GroupBox2.Controls.Add(Me.CheckBox_Prepend_Data)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(8, 312)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(376, 87)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Settings"
        '
        'TextBox_Post_Pend_data
        '
        Me.TextBox_Post_Pend_data.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Post_Pend_data.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox_Post_Pend_data.Location = New System.Drawing.Point(122, 51)
        Me.TextBox_Post_Pend_data.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Post_Pend_data.Name = "TextBox_Post_Pend_data"
        Me.TextBox_Post_Pend_data.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Post_Pend_data.TabIndex = 18
        '
        'CheckBox_Post_Pend_Data
        '
        Me.CheckBox_Post_Pend_Data.AutoSize = True
        Me.CheckBox_Post_Pend_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Post_Pend_Data.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_Post_Pend_Data.Location = New System.Drawing.Point(16, 53)
        Me.CheckBox_Post_Pend_Data.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Post_Pend_Data.Name = "CheckBox_Post_Pend_Data"
        Me.CheckBox_Post_Pend_Data.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox_Post_Pend_Data.TabIndex = 17
        Me.CheckBox_Post_Pend_Data.Text = "Post-Pend Data"
        Me.CheckBox_Post_Pend_Data.UseVisualStyleBackColor = True
        '
        'TextBox_Prepend_Data
        '
        Me.TextBox_Prepend_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Prepend_Data.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox_Prepend_Data.Location = New System.Drawing.Point(122, 27)
        Me.TextBox_Prepend_Data.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Prepend_Data.Name = "TextBox_Prepend_Data"
        Me.TextBox_Prepend_Data.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Prepend_Data.TabIndex = 16
        '
        'CheckBox_Prepend_Data
        '
        Me.CheckBox_Prepend_Data.AutoSize = True
        Me.CheckBox_Prepend_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Prepend_Data.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_Prepend_Data.Location = New System.Drawing.Point(16, 28)
        Me.CheckBox_Prepend_Data.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Prepend_Data.Name = "CheckBox_Prepend_Data"
        Me.CheckBox_Prepend_Data.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox_Prepend_Data.TabIndex = 0
        Me.CheckBox_Prepend_Data.Text = "Prepend Data"
        Me.CheckBox_Prepend_Data.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(388, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportMacrosToolStripMenuItem, Me.ExportMacrosToolStripMenuItem, Me.ToolStripMenuItem2, Me.ClearMacrosToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ImportMacrosToolStripMenuItem
        '
        Me.ImportMacrosToolStripMenuItem.Name = "ImportMacrosToolStripMenuItem"
        Me.ImportMacrosToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ImportMacrosToolStripMenuItem.Text = "&Import Macros"
        '
        'ExportMacrosToolStripMenuItem
        '
        Me.ExportMacrosToolStripMenuItem.Name = "ExportMacrosToolStripMenuItem"
        Me.ExportMacrosToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ExportMacrosToolStripMenuItem.Text = "&Export Macros"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(199, 6)
        '
        'ClearMacrosToolStripMenuItem
        '
        Me.ClearMacrosToolStripMenuItem.Name = "ClearMacrosToolStripMenuItem"
        Me.ClearMacrosToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ClearMacrosToolStripMenuItem.Text = "Clear Macros and Labels"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(199, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(9, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(375, 280)
        Me.TabControl1.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(367, 254)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Macros"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(367, 254)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Labels"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox_Macro_Label_8)
        Me.GroupBox3.Controls.Add(Me.TextBox_Macro_Label_7)
        Me.GroupBox3.Controls.Add(Me.TextBox_Macro_Label_6)
        Me.GroupBox3.Controls.Add(Me.TextBox_Macro_Label_5)
        Me.GroupBox3.Controls.Add(Me.TextBox_Macro_Label_4)
        Me.GroupBox3.Controls.Add(Me.TextBox_Macro_Label_3)
        Me.GroupBox3.Controls.Add(Me.TextBox_Macro_Label_2)
        Me.GroupBox3.Controls.Add(Me.TextBox_Macro_Label_1)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(355, 250)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'TextBox_Macro_Label_8
        '
        Me.TextBox_Macro_Label_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_Label_8.Location = New System.Drawing.Point(111, 214)
        Me.TextBox_Macro_Label_8.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_Label_8.Name = "TextBox_Macro_Label_8"
        Me.TextBox_Macro_Label_8.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_Label_8.TabIndex = 23
        '
        'TextBox_Macro_Label_7
        '
        Me.TextBox_Macro_Label_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_Label_7.Location = New System.Drawing.Point(111, 187)
        Me.TextBox_Macro_Label_7.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_Label_7.Name = "TextBox_Macro_Label_7"
        Me.TextBox_Macro_Label_7.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_Label_7.TabIndex = 22
        '
        'TextBox_Macro_Label_6
        '
        Me.TextBox_Macro_Label_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_Label_6.Location = New System.Drawing.Point(111, 159)
        Me.TextBox_Macro_Label_6.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_Label_6.Name = "TextBox_Macro_Label_6"
        Me.TextBox_Macro_Label_6.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_Label_6.TabIndex = 21
        '
        'TextBox_Macro_Label_5
        '
        Me.TextBox_Macro_Label_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_Label_5.Location = New System.Drawing.Point(111, 131)
        Me.TextBox_Macro_Label_5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_Label_5.Name = "TextBox_Macro_Label_5"
        Me.TextBox_Macro_Label_5.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_Label_5.TabIndex = 20
        '
        'TextBox_Macro_Label_4
        '
        Me.TextBox_Macro_Label_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_Label_4.Location = New System.Drawing.Point(111, 104)
        Me.TextBox_Macro_Label_4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_Label_4.Name = "TextBox_Macro_Label_4"
        Me.TextBox_Macro_Label_4.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_Label_4.TabIndex = 19
        '
        'TextBox_Macro_Label_3
        '
        Me.TextBox_Macro_Label_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_Label_3.Location = New System.Drawing.Point(111, 76)
        Me.TextBox_Macro_Label_3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_Label_3.Name = "TextBox_Macro_Label_3"
        Me.TextBox_Macro_Label_3.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_Label_3.TabIndex = 18
        '
        'TextBox_Macro_Label_2
        '
        Me.TextBox_Macro_Label_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_Label_2.Location = New System.Drawing.Point(111, 49)
        Me.TextBox_Macro_Label_2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_Label_2.Name = "TextBox_Macro_Label_2"
        Me.TextBox_Macro_Label_2.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_Label_2.TabIndex = 17
        '
        'TextBox_Macro_Label_1
        '
        Me.TextBox_Macro_Label_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Macro_Label_1.Location = New System.Drawing.Point(111, 21)
        Me.TextBox_Macro_Label_1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Macro_Label_1.Name = "TextBox_Macro_Label_1"
        Me.TextBox_Macro_Label_1.Size = New System.Drawing.Size(231, 19)
        Me.TextBox_Macro_Label_1.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Macro 8 Lable :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Macro 7 Lable :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Macro 6 Lable :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Macro 5 Lable :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Macro 4 Lable :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Macro 3 Lable :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Macro 2 Lable :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Macro 1 Lable :"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Tool_Macros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 405)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "Tool_Macros"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Macros"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Macro_8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_1 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Macro_8 As System.Windows.Forms.Button
    Friend WithEvents Button_Macro_7 As System.Windows.Forms.Button
    Friend WithEvents Button_Macro_6 As System.Windows.Forms.Button
    Friend WithEvents Button_Macro_5 As System.Windows.Forms.Button
    Friend WithEvents Button_Macro_4 As System.Windows.Forms.Button
    Friend WithEvents Button_Macro_3 As System.Windows.Forms.Button
    Friend WithEvents Button_Macro_2 As System.Windows.Forms.Button
    Friend WithEvents Button_Macro_1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Post_Pend_data As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Post_Pend_Data As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Prepend_Data As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Prepend_Data As System.Windows.Forms.CheckBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportMacrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMacrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearMacrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Macro_Label_8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_Label_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_Label_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_Label_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_Label_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_Label_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_Label_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Macro_Label_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeepTheWindowOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
