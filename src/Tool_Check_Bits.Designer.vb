<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tool_Check_Bits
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
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label_Bit_0 = New System.Windows.Forms.Label()
        Me.Label_Bit_1 = New System.Windows.Forms.Label()
        Me.Label_Bit_2 = New System.Windows.Forms.Label()
        Me.Label_Bit_3 = New System.Windows.Forms.Label()
        Me.Label_Bit_4 = New System.Windows.Forms.Label()
        Me.Label_Bit_5 = New System.Windows.Forms.Label()
        Me.Label_Bit_6 = New System.Windows.Forms.Label()
        Me.Label_Bit_7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox_Bit_7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Bit_6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Bit_5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Bit_4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Bit_3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Bit_2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Bit_1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Bit_0 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TextBox_Label_Bit_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Label_Bit_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Label_Bit_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Label_Bit_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Label_Bit_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Label_Bit_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Label_Bit_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Label_Bit_0 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ClearBitsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeepTheWindowFrontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_Send = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_send_on_data_change = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Prepend_Data = New System.Windows.Forms.CheckBox()
        Me.TextBox_Post_Pend_data = New System.Windows.Forms.TextBox()
        Me.TextBox_Prepend_Data = New System.Windows.Forms.TextBox()
        Me.CheckBox_Post_Pend_Data = New System.Windows.Forms.CheckBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(4, 26)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(383, 270)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(375, 244)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Data"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label_Bit_0)
        Me.GroupBox3.Controls.Add(Me.Label_Bit_1)
        Me.GroupBox3.Controls.Add(Me.Label_Bit_2)
        Me.GroupBox3.Controls.Add(Me.Label_Bit_3)
        Me.GroupBox3.Controls.Add(Me.Label_Bit_4)
        Me.GroupBox3.Controls.Add(Me.Label_Bit_5)
        Me.GroupBox3.Controls.Add(Me.Label_Bit_6)
        Me.GroupBox3.Controls.Add(Me.Label_Bit_7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Bit_7)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Bit_6)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Bit_5)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Bit_4)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Bit_3)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Bit_2)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Bit_1)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Bit_0)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(369, 241)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'Label_Bit_0
        '
        Me.Label_Bit_0.AutoSize = True
        Me.Label_Bit_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bit_0.Location = New System.Drawing.Point(88, 33)
        Me.Label_Bit_0.Name = "Label_Bit_0"
        Me.Label_Bit_0.Size = New System.Drawing.Size(57, 13)
        Me.Label_Bit_0.TabIndex = 25
        Me.Label_Bit_0.Text = "- Label 0"
        '
        'Label_Bit_1
        '
        Me.Label_Bit_1.AutoSize = True
        Me.Label_Bit_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bit_1.Location = New System.Drawing.Point(88, 57)
        Me.Label_Bit_1.Name = "Label_Bit_1"
        Me.Label_Bit_1.Size = New System.Drawing.Size(57, 13)
        Me.Label_Bit_1.TabIndex = 24
        Me.Label_Bit_1.Text = "- Label 1"
        '
        'Label_Bit_2
        '
        Me.Label_Bit_2.AutoSize = True
        Me.Label_Bit_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bit_2.Location = New System.Drawing.Point(88, 80)
        Me.Label_Bit_2.Name = "Label_Bit_2"
        Me.Label_Bit_2.Size = New System.Drawing.Size(57, 13)
        Me.Label_Bit_2.TabIndex = 23
        Me.Label_Bit_2.Text = "- Label 2"
        '
        'Label_Bit_3
        '
        Me.Label_Bit_3.AutoSize = True
        Me.Label_Bit_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bit_3.Location = New System.Drawing.Point(88, 104)
        Me.Label_Bit_3.Name = "Label_Bit_3"
        Me.Label_Bit_3.Size = New System.Drawing.Size(57, 13)
        Me.Label_Bit_3.TabIndex = 22
        Me.Label_Bit_3.Text = "- Label 3"
        '
        'Label_Bit_4
        '
        Me.Label_Bit_4.AutoSize = True
        Me.Label_Bit_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bit_4.Location = New System.Drawing.Point(88, 128)
        Me.Label_Bit_4.Name = "Label_Bit_4"
        Me.Label_Bit_4.Size = New System.Drawing.Size(57, 13)
        Me.Label_Bit_4.TabIndex = 21
        Me.Label_Bit_4.Text = "- Label 4"
        '
        'Label_Bit_5
        '
        Me.Label_Bit_5.AutoSize = True
        Me.Label_Bit_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bit_5.Location = New System.Drawing.Point(88, 152)
        Me.Label_Bit_5.Name = "Label_Bit_5"
        Me.Label_Bit_5.Size = New System.Drawing.Size(57, 13)
        Me.Label_Bit_5.TabIndex = 20
        Me.Label_Bit_5.Text = "- Label 5"
        '
        'Label_Bit_6
        '
        Me.Label_Bit_6.AutoSize = True
        Me.Label_Bit_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bit_6.Location = New System.Drawing.Point(88, 176)
        Me.Label_Bit_6.Name = "Label_Bit_6"
        Me.Label_Bit_6.Size = New System.Drawing.Size(57, 13)
        Me.Label_Bit_6.TabIndex = 19
        Me.Label_Bit_6.Text = "- Label 6"
        '
        'Label_Bit_7
        '
        Me.Label_Bit_7.AutoSize = True
        Me.Label_Bit_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bit_7.Location = New System.Drawing.Point(88, 200)
        Me.Label_Bit_7.Name = "Label_Bit_7"
        Me.Label_Bit_7.Size = New System.Drawing.Size(57, 13)
        Me.Label_Bit_7.TabIndex = 18
        Me.Label_Bit_7.Text = "- Label 7"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(44, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Bit 0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(44, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Bit 1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(44, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Bit 2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(44, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Bit 3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Bit 4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(44, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Bit 5"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(44, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Bit 6"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Bit 7"
        '
        'CheckBox_Bit_7
        '
        Me.CheckBox_Bit_7.AutoSize = True
        Me.CheckBox_Bit_7.Location = New System.Drawing.Point(20, 200)
        Me.CheckBox_Bit_7.Name = "CheckBox_Bit_7"
        Me.CheckBox_Bit_7.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bit_7.TabIndex = 7
        Me.CheckBox_Bit_7.UseVisualStyleBackColor = True
        '
        'CheckBox_Bit_6
        '
        Me.CheckBox_Bit_6.AutoSize = True
        Me.CheckBox_Bit_6.Location = New System.Drawing.Point(20, 176)
        Me.CheckBox_Bit_6.Name = "CheckBox_Bit_6"
        Me.CheckBox_Bit_6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bit_6.TabIndex = 6
        Me.CheckBox_Bit_6.UseVisualStyleBackColor = True
        '
        'CheckBox_Bit_5
        '
        Me.CheckBox_Bit_5.AutoSize = True
        Me.CheckBox_Bit_5.Location = New System.Drawing.Point(20, 152)
        Me.CheckBox_Bit_5.Name = "CheckBox_Bit_5"
        Me.CheckBox_Bit_5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bit_5.TabIndex = 5
        Me.CheckBox_Bit_5.UseVisualStyleBackColor = True
        '
        'CheckBox_Bit_4
        '
        Me.CheckBox_Bit_4.AutoSize = True
        Me.CheckBox_Bit_4.Location = New System.Drawing.Point(20, 128)
        Me.CheckBox_Bit_4.Name = "CheckBox_Bit_4"
        Me.CheckBox_Bit_4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bit_4.TabIndex = 4
        Me.CheckBox_Bit_4.UseVisualStyleBackColor = True
        '
        'CheckBox_Bit_3
        '
        Me.CheckBox_Bit_3.AutoSize = True
        Me.CheckBox_Bit_3.Location = New System.Drawing.Point(20, 104)
        Me.CheckBox_Bit_3.Name = "CheckBox_Bit_3"
        Me.CheckBox_Bit_3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bit_3.TabIndex = 3
        Me.CheckBox_Bit_3.UseVisualStyleBackColor = True
        '
        'CheckBox_Bit_2
        '
        Me.CheckBox_Bit_2.AutoSize = True
        Me.CheckBox_Bit_2.Location = New System.Drawing.Point(20, 80)
        Me.CheckBox_Bit_2.Name = "CheckBox_Bit_2"
        Me.CheckBox_Bit_2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bit_2.TabIndex = 2
        Me.CheckBox_Bit_2.UseVisualStyleBackColor = True
        '
        'CheckBox_Bit_1
        '
        Me.CheckBox_Bit_1.AutoSize = True
        Me.CheckBox_Bit_1.Location = New System.Drawing.Point(20, 56)
        Me.CheckBox_Bit_1.Name = "CheckBox_Bit_1"
        Me.CheckBox_Bit_1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bit_1.TabIndex = 1
        Me.CheckBox_Bit_1.UseVisualStyleBackColor = True
        '
        'CheckBox_Bit_0
        '
        Me.CheckBox_Bit_0.AutoSize = True
        Me.CheckBox_Bit_0.Location = New System.Drawing.Point(20, 32)
        Me.CheckBox_Bit_0.Name = "CheckBox_Bit_0"
        Me.CheckBox_Bit_0.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Bit_0.TabIndex = 0
        Me.CheckBox_Bit_0.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TextBox_Label_Bit_7)
        Me.TabPage2.Controls.Add(Me.TextBox_Label_Bit_6)
        Me.TabPage2.Controls.Add(Me.TextBox_Label_Bit_5)
        Me.TabPage2.Controls.Add(Me.TextBox_Label_Bit_4)
        Me.TabPage2.Controls.Add(Me.TextBox_Label_Bit_3)
        Me.TabPage2.Controls.Add(Me.TextBox_Label_Bit_2)
        Me.TabPage2.Controls.Add(Me.TextBox_Label_Bit_1)
        Me.TabPage2.Controls.Add(Me.TextBox_Label_Bit_0)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(375, 244)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Labels"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TextBox_Label_Bit_7
        '
        Me.TextBox_Label_Bit_7.Location = New System.Drawing.Point(61, 208)
        Me.TextBox_Label_Bit_7.Name = "TextBox_Label_Bit_7"
        Me.TextBox_Label_Bit_7.Size = New System.Drawing.Size(303, 20)
        Me.TextBox_Label_Bit_7.TabIndex = 33
        '
        'TextBox_Label_Bit_6
        '
        Me.TextBox_Label_Bit_6.Location = New System.Drawing.Point(61, 182)
        Me.TextBox_Label_Bit_6.Name = "TextBox_Label_Bit_6"
        Me.TextBox_Label_Bit_6.Size = New System.Drawing.Size(303, 20)
        Me.TextBox_Label_Bit_6.TabIndex = 32
        '
        'TextBox_Label_Bit_5
        '
        Me.TextBox_Label_Bit_5.Location = New System.Drawing.Point(61, 156)
        Me.TextBox_Label_Bit_5.Name = "TextBox_Label_Bit_5"
        Me.TextBox_Label_Bit_5.Size = New System.Drawing.Size(303, 20)
        Me.TextBox_Label_Bit_5.TabIndex = 31
        '
        'TextBox_Label_Bit_4
        '
        Me.TextBox_Label_Bit_4.Location = New System.Drawing.Point(61, 130)
        Me.TextBox_Label_Bit_4.Name = "TextBox_Label_Bit_4"
        Me.TextBox_Label_Bit_4.Size = New System.Drawing.Size(303, 20)
        Me.TextBox_Label_Bit_4.TabIndex = 30
        '
        'TextBox_Label_Bit_3
        '
        Me.TextBox_Label_Bit_3.Location = New System.Drawing.Point(61, 104)
        Me.TextBox_Label_Bit_3.Name = "TextBox_Label_Bit_3"
        Me.TextBox_Label_Bit_3.Size = New System.Drawing.Size(303, 20)
        Me.TextBox_Label_Bit_3.TabIndex = 29
        '
        'TextBox_Label_Bit_2
        '
        Me.TextBox_Label_Bit_2.Location = New System.Drawing.Point(61, 81)
        Me.TextBox_Label_Bit_2.Name = "TextBox_Label_Bit_2"
        Me.TextBox_Label_Bit_2.Size = New System.Drawing.Size(303, 20)
        Me.TextBox_Label_Bit_2.TabIndex = 28
        '
        'TextBox_Label_Bit_1
        '
        Me.TextBox_Label_Bit_1.Location = New System.Drawing.Point(61, 55)
        Me.TextBox_Label_Bit_1.Name = "TextBox_Label_Bit_1"
        Me.TextBox_Label_Bit_1.Size = New System.Drawing.Size(303, 20)
        Me.TextBox_Label_Bit_1.TabIndex = 27
        '
        'TextBox_Label_Bit_0
        '
        Me.TextBox_Label_Bit_0.Location = New System.Drawing.Point(61, 29)
        Me.TextBox_Label_Bit_0.Name = "TextBox_Label_Bit_0"
        Me.TextBox_Label_Bit_0.Size = New System.Drawing.Size(303, 20)
        Me.TextBox_Label_Bit_0.TabIndex = 26
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Bit 0 :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Bit 1 :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Bit 2 :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 107)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Bit 3 :"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 133)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 13)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "Bit 4 :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(14, 159)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 13)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Bit 5 :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(14, 185)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 13)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "Bit 6 :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 211)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Bit 7 :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(3, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(369, 241)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(387, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportSettingsToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ToolStripMenuItem2, Me.ClearBitsToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ImportSettingsToolStripMenuItem
        '
        Me.ImportSettingsToolStripMenuItem.Name = "ImportSettingsToolStripMenuItem"
        Me.ImportSettingsToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ImportSettingsToolStripMenuItem.Text = "Import S&ettings"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ExportToolStripMenuItem.Text = "Export &Settings"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(179, 6)
        '
        'ClearBitsToolStripMenuItem
        '
        Me.ClearBitsToolStripMenuItem.Name = "ClearBitsToolStripMenuItem"
        Me.ClearBitsToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ClearBitsToolStripMenuItem.Text = "Clear Bits and Labels"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(179, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KeepTheWindowFrontToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
        '
        'KeepTheWindowFrontToolStripMenuItem
        '
        Me.KeepTheWindowFrontToolStripMenuItem.Checked = True
        Me.KeepTheWindowFrontToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KeepTheWindowFrontToolStripMenuItem.Name = "KeepTheWindowFrontToolStripMenuItem"
        Me.KeepTheWindowFrontToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.KeepTheWindowFrontToolStripMenuItem.Text = "&Keep the window on Top"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_Send)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 406)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(379, 44)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'Button_Send
        '
        Me.Button_Send.Location = New System.Drawing.Point(293, 13)
        Me.Button_Send.Name = "Button_Send"
        Me.Button_Send.Size = New System.Drawing.Size(75, 23)
        Me.Button_Send.TabIndex = 0
        Me.Button_Send.Text = "&Send"
        Me.Button_Send.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox_send_on_data_change)
        Me.GroupBox4.Controls.Add(Me.CheckBox_Prepend_Data)
        Me.GroupBox4.Controls.Add(Me.TextBox_Post_Pend_data)
        Me.GroupBox4.Controls.Add(Me.TextBox_Prepend_Data)
        Me.GroupBox4.Controls.Add(Me.CheckBox_Post_Pend_Data)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox4.Location = New System.Drawing.Point(4, 298)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(379, 102)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Settings"
        '
        'CheckBox_send_on_data_change
        '
        Me.CheckBox_send_on_data_change.AutoSize = True
        Me.CheckBox_send_on_data_change.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_send_on_data_change.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_send_on_data_change.Location = New System.Drawing.Point(16, 72)
        Me.CheckBox_send_on_data_change.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_send_on_data_change.Name = "CheckBox_send_on_data_change"
        Me.CheckBox_send_on_data_change.Size = New System.Drawing.Size(132, 17)
        Me.CheckBox_send_on_data_change.TabIndex = 19
        Me.CheckBox_send_on_data_change.Text = "Send on Data Change"
        Me.CheckBox_send_on_data_change.UseVisualStyleBackColor = True
        '
        'CheckBox_Prepend_Data
        '
        Me.CheckBox_Prepend_Data.AutoSize = True
        Me.CheckBox_Prepend_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Prepend_Data.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_Prepend_Data.Location = New System.Drawing.Point(16, 24)
        Me.CheckBox_Prepend_Data.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Prepend_Data.Name = "CheckBox_Prepend_Data"
        Me.CheckBox_Prepend_Data.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox_Prepend_Data.TabIndex = 0
        Me.CheckBox_Prepend_Data.Text = "Prepend Data"
        Me.CheckBox_Prepend_Data.UseVisualStyleBackColor = True
        '
        'TextBox_Post_Pend_data
        '
        Me.TextBox_Post_Pend_data.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Post_Pend_data.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox_Post_Pend_data.Location = New System.Drawing.Point(120, 48)
        Me.TextBox_Post_Pend_data.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Post_Pend_data.Name = "TextBox_Post_Pend_data"
        Me.TextBox_Post_Pend_data.Size = New System.Drawing.Size(252, 19)
        Me.TextBox_Post_Pend_data.TabIndex = 18
        '
        'TextBox_Prepend_Data
        '
        Me.TextBox_Prepend_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Prepend_Data.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox_Prepend_Data.Location = New System.Drawing.Point(120, 24)
        Me.TextBox_Prepend_Data.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Prepend_Data.Name = "TextBox_Prepend_Data"
        Me.TextBox_Prepend_Data.Size = New System.Drawing.Size(252, 19)
        Me.TextBox_Prepend_Data.TabIndex = 16
        '
        'CheckBox_Post_Pend_Data
        '
        Me.CheckBox_Post_Pend_Data.AutoSize = True
        Me.CheckBox_Post_Pend_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Post_Pend_Data.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_Post_Pend_Data.Location = New System.Drawing.Point(16, 48)
        Me.CheckBox_Post_Pend_Data.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Post_Pend_Data.Name = "CheckBox_Post_Pend_Data"
        Me.CheckBox_Post_Pend_Data.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox_Post_Pend_Data.TabIndex = 17
        Me.CheckBox_Post_Pend_Data.Text = "Post-Pend Data"
        Me.CheckBox_Post_Pend_Data.UseVisualStyleBackColor = True
        '
        'Tool_Check_Bits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 455)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Tool_Check_Bits"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Bits"
        Me.TopMost = True
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Bit_7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Bit_6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Bit_5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Bit_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Bit_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Bit_2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Bit_1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Bit_0 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_send_on_data_change As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Prepend_Data As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Post_Pend_data As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Prepend_Data As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Post_Pend_Data As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Bit_0 As System.Windows.Forms.Label
    Friend WithEvents Label_Bit_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Bit_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Bit_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Bit_4 As System.Windows.Forms.Label
    Friend WithEvents Label_Bit_5 As System.Windows.Forms.Label
    Friend WithEvents Label_Bit_6 As System.Windows.Forms.Label
    Friend WithEvents Label_Bit_7 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox_Label_Bit_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Label_Bit_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Label_Bit_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Label_Bit_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Label_Bit_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Label_Bit_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Label_Bit_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Label_Bit_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ClearBitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_Send As System.Windows.Forms.Button
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeepTheWindowFrontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
End Class
