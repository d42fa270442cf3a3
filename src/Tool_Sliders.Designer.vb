<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tool_Sliders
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
        Me.Slider_4_Label = New System.Windows.Forms.Label()
        Me.Slider_3_Label = New System.Windows.Forms.Label()
        Me.Slider_2_Label = New System.Windows.Forms.Label()
        Me.Slider_1_Label = New System.Windows.Forms.Label()
        Me.Slider_4 = New System.Windows.Forms.TrackBar()
        Me.Slider_3 = New System.Windows.Forms.TrackBar()
        Me.Slider_2 = New System.Windows.Forms.TrackBar()
        Me.Slider_1 = New System.Windows.Forms.TrackBar()
        Me.Slider_1_TextBox = New System.Windows.Forms.TextBox()
        Me.Slider_2_TextBox = New System.Windows.Forms.TextBox()
        Me.Slider_3_TextBox = New System.Windows.Forms.TextBox()
        Me.Slider_4_TextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBox_Slider_4_Enable = New System.Windows.Forms.CheckBox()
        Me.TextBox_Slider_4_Value = New System.Windows.Forms.TextBox()
        Me.TextBox_Slider_4_Min = New System.Windows.Forms.TextBox()
        Me.TextBox_Slider_4_Max = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox_Slider_3_Enable = New System.Windows.Forms.CheckBox()
        Me.TextBox_Slider_3_Value = New System.Windows.Forms.TextBox()
        Me.TextBox_Slider_3_Min = New System.Windows.Forms.TextBox()
        Me.TextBox_Slider_3_Max = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckBox_Slider_2_Enable = New System.Windows.Forms.CheckBox()
        Me.TextBox_Slider_2_Value = New System.Windows.Forms.TextBox()
        Me.TextBox_Slider_2_Min = New System.Windows.Forms.TextBox()
        Me.TextBox_Slider_2_Max = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBox_Slider_1_Enable = New System.Windows.Forms.CheckBox()
        Me.TextBox_Slider_1_Value = New System.Windows.Forms.TextBox()
        Me.TextBox_Slider_1_Min = New System.Windows.Forms.TextBox()
        Me.TextBox_Slider_1_Max = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Slider_Offset = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox_Append_0 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Slider_Send_Slider_Index = New System.Windows.Forms.CheckBox()
        Me.TextBox_Slider_Prefix = New System.Windows.Forms.TextBox()
        Me.CheckBox_Slider_Send_Prefix = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeepTheWindowOnTopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Slider_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slider_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slider_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slider_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Slider_4_Label)
        Me.GroupBox1.Controls.Add(Me.Slider_3_Label)
        Me.GroupBox1.Controls.Add(Me.Slider_2_Label)
        Me.GroupBox1.Controls.Add(Me.Slider_1_Label)
        Me.GroupBox1.Controls.Add(Me.Slider_4)
        Me.GroupBox1.Controls.Add(Me.Slider_3)
        Me.GroupBox1.Controls.Add(Me.Slider_2)
        Me.GroupBox1.Controls.Add(Me.Slider_1)
        Me.GroupBox1.Controls.Add(Me.Slider_1_TextBox)
        Me.GroupBox1.Controls.Add(Me.Slider_2_TextBox)
        Me.GroupBox1.Controls.Add(Me.Slider_3_TextBox)
        Me.GroupBox1.Controls.Add(Me.Slider_4_TextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 26)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(425, 270)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Slider_4_Label
        '
        Me.Slider_4_Label.AutoSize = True
        Me.Slider_4_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider_4_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slider_4_Label.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Slider_4_Label.Location = New System.Drawing.Point(351, 241)
        Me.Slider_4_Label.Name = "Slider_4_Label"
        Me.Slider_4_Label.Size = New System.Drawing.Size(50, 13)
        Me.Slider_4_Label.TabIndex = 7
        Me.Slider_4_Label.Text = "Slider 4"
        '
        'Slider_3_Label
        '
        Me.Slider_3_Label.AutoSize = True
        Me.Slider_3_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider_3_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slider_3_Label.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Slider_3_Label.Location = New System.Drawing.Point(245, 241)
        Me.Slider_3_Label.Name = "Slider_3_Label"
        Me.Slider_3_Label.Size = New System.Drawing.Size(50, 13)
        Me.Slider_3_Label.TabIndex = 6
        Me.Slider_3_Label.Text = "Slider 3"
        '
        'Slider_2_Label
        '
        Me.Slider_2_Label.AutoSize = True
        Me.Slider_2_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider_2_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slider_2_Label.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Slider_2_Label.Location = New System.Drawing.Point(137, 241)
        Me.Slider_2_Label.Name = "Slider_2_Label"
        Me.Slider_2_Label.Size = New System.Drawing.Size(50, 13)
        Me.Slider_2_Label.TabIndex = 5
        Me.Slider_2_Label.Text = "Slider 2"
        '
        'Slider_1_Label
        '
        Me.Slider_1_Label.AutoSize = True
        Me.Slider_1_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Slider_1_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slider_1_Label.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Slider_1_Label.Location = New System.Drawing.Point(31, 241)
        Me.Slider_1_Label.Name = "Slider_1_Label"
        Me.Slider_1_Label.Size = New System.Drawing.Size(50, 13)
        Me.Slider_1_Label.TabIndex = 4
        Me.Slider_1_Label.Text = "Slider 1"
        '
        'Slider_4
        '
        Me.Slider_4.Location = New System.Drawing.Point(362, 10)
        Me.Slider_4.Margin = New System.Windows.Forms.Padding(2)
        Me.Slider_4.Name = "Slider_4"
        Me.Slider_4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Slider_4.Size = New System.Drawing.Size(45, 223)
        Me.Slider_4.TabIndex = 3
        '
        'Slider_3
        '
        Me.Slider_3.Location = New System.Drawing.Point(256, 10)
        Me.Slider_3.Margin = New System.Windows.Forms.Padding(2)
        Me.Slider_3.Name = "Slider_3"
        Me.Slider_3.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Slider_3.Size = New System.Drawing.Size(45, 223)
        Me.Slider_3.TabIndex = 2
        '
        'Slider_2
        '
        Me.Slider_2.Location = New System.Drawing.Point(150, 10)
        Me.Slider_2.Margin = New System.Windows.Forms.Padding(2)
        Me.Slider_2.Name = "Slider_2"
        Me.Slider_2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Slider_2.Size = New System.Drawing.Size(45, 223)
        Me.Slider_2.TabIndex = 1
        '
        'Slider_1
        '
        Me.Slider_1.Location = New System.Drawing.Point(43, 10)
        Me.Slider_1.Margin = New System.Windows.Forms.Padding(2)
        Me.Slider_1.Name = "Slider_1"
        Me.Slider_1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Slider_1.Size = New System.Drawing.Size(45, 223)
        Me.Slider_1.TabIndex = 0
        '
        'Slider_1_TextBox
        '
        Me.Slider_1_TextBox.Location = New System.Drawing.Point(25, 238)
        Me.Slider_1_TextBox.Name = "Slider_1_TextBox"
        Me.Slider_1_TextBox.Size = New System.Drawing.Size(63, 20)
        Me.Slider_1_TextBox.TabIndex = 8
        '
        'Slider_2_TextBox
        '
        Me.Slider_2_TextBox.Location = New System.Drawing.Point(131, 238)
        Me.Slider_2_TextBox.Name = "Slider_2_TextBox"
        Me.Slider_2_TextBox.Size = New System.Drawing.Size(63, 20)
        Me.Slider_2_TextBox.TabIndex = 9
        '
        'Slider_3_TextBox
        '
        Me.Slider_3_TextBox.Location = New System.Drawing.Point(238, 238)
        Me.Slider_3_TextBox.Name = "Slider_3_TextBox"
        Me.Slider_3_TextBox.Size = New System.Drawing.Size(63, 20)
        Me.Slider_3_TextBox.TabIndex = 10
        '
        'Slider_4_TextBox
        '
        Me.Slider_4_TextBox.Location = New System.Drawing.Point(344, 238)
        Me.Slider_4_TextBox.Name = "Slider_4_TextBox"
        Me.Slider_4_TextBox.Size = New System.Drawing.Size(63, 20)
        Me.Slider_4_TextBox.TabIndex = 11
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.CheckBox_Slider_4_Enable)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_4_Value)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_4_Min)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_4_Max)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.CheckBox_Slider_3_Enable)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_3_Value)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_3_Min)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_3_Max)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.CheckBox_Slider_2_Enable)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_2_Value)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_2_Min)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_2_Max)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.CheckBox_Slider_1_Enable)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_1_Value)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_1_Min)
        Me.GroupBox2.Controls.Add(Me.TextBox_Slider_1_Max)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 300)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(425, 111)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(325, 63)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Value :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(325, 40)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Min :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(325, 17)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Max :"
        '
        'CheckBox_Slider_4_Enable
        '
        Me.CheckBox_Slider_4_Enable.AutoSize = True
        Me.CheckBox_Slider_4_Enable.Location = New System.Drawing.Point(365, 86)
        Me.CheckBox_Slider_4_Enable.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Slider_4_Enable.Name = "CheckBox_Slider_4_Enable"
        Me.CheckBox_Slider_4_Enable.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox_Slider_4_Enable.TabIndex = 24
        Me.CheckBox_Slider_4_Enable.Text = "Enable"
        Me.CheckBox_Slider_4_Enable.UseVisualStyleBackColor = True
        '
        'TextBox_Slider_4_Value
        '
        Me.TextBox_Slider_4_Value.Location = New System.Drawing.Point(365, 59)
        Me.TextBox_Slider_4_Value.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_4_Value.Name = "TextBox_Slider_4_Value"
        Me.TextBox_Slider_4_Value.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_4_Value.TabIndex = 23
        '
        'TextBox_Slider_4_Min
        '
        Me.TextBox_Slider_4_Min.Location = New System.Drawing.Point(365, 37)
        Me.TextBox_Slider_4_Min.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_4_Min.Name = "TextBox_Slider_4_Min"
        Me.TextBox_Slider_4_Min.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_4_Min.TabIndex = 22
        '
        'TextBox_Slider_4_Max
        '
        Me.TextBox_Slider_4_Max.Location = New System.Drawing.Point(365, 15)
        Me.TextBox_Slider_4_Max.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_4_Max.Name = "TextBox_Slider_4_Max"
        Me.TextBox_Slider_4_Max.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_4_Max.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(219, 65)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Value :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(219, 41)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Min :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(219, 19)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Max :"
        '
        'CheckBox_Slider_3_Enable
        '
        Me.CheckBox_Slider_3_Enable.AutoSize = True
        Me.CheckBox_Slider_3_Enable.Location = New System.Drawing.Point(259, 88)
        Me.CheckBox_Slider_3_Enable.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Slider_3_Enable.Name = "CheckBox_Slider_3_Enable"
        Me.CheckBox_Slider_3_Enable.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox_Slider_3_Enable.TabIndex = 17
        Me.CheckBox_Slider_3_Enable.Text = "Enable"
        Me.CheckBox_Slider_3_Enable.UseVisualStyleBackColor = True
        '
        'TextBox_Slider_3_Value
        '
        Me.TextBox_Slider_3_Value.Location = New System.Drawing.Point(259, 60)
        Me.TextBox_Slider_3_Value.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_3_Value.Name = "TextBox_Slider_3_Value"
        Me.TextBox_Slider_3_Value.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_3_Value.TabIndex = 16
        '
        'TextBox_Slider_3_Min
        '
        Me.TextBox_Slider_3_Min.Location = New System.Drawing.Point(259, 38)
        Me.TextBox_Slider_3_Min.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_3_Min.Name = "TextBox_Slider_3_Min"
        Me.TextBox_Slider_3_Min.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_3_Min.TabIndex = 15
        '
        'TextBox_Slider_3_Max
        '
        Me.TextBox_Slider_3_Max.Location = New System.Drawing.Point(259, 16)
        Me.TextBox_Slider_3_Max.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_3_Max.Name = "TextBox_Slider_3_Max"
        Me.TextBox_Slider_3_Max.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_3_Max.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(113, 67)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Value :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(113, 43)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Min :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(113, 20)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Max :"
        '
        'CheckBox_Slider_2_Enable
        '
        Me.CheckBox_Slider_2_Enable.AutoSize = True
        Me.CheckBox_Slider_2_Enable.Location = New System.Drawing.Point(153, 89)
        Me.CheckBox_Slider_2_Enable.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Slider_2_Enable.Name = "CheckBox_Slider_2_Enable"
        Me.CheckBox_Slider_2_Enable.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox_Slider_2_Enable.TabIndex = 10
        Me.CheckBox_Slider_2_Enable.Text = "Enable"
        Me.CheckBox_Slider_2_Enable.UseVisualStyleBackColor = True
        '
        'TextBox_Slider_2_Value
        '
        Me.TextBox_Slider_2_Value.Location = New System.Drawing.Point(153, 62)
        Me.TextBox_Slider_2_Value.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_2_Value.Name = "TextBox_Slider_2_Value"
        Me.TextBox_Slider_2_Value.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_2_Value.TabIndex = 9
        '
        'TextBox_Slider_2_Min
        '
        Me.TextBox_Slider_2_Min.Location = New System.Drawing.Point(153, 40)
        Me.TextBox_Slider_2_Min.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_2_Min.Name = "TextBox_Slider_2_Min"
        Me.TextBox_Slider_2_Min.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_2_Min.TabIndex = 8
        '
        'TextBox_Slider_2_Max
        '
        Me.TextBox_Slider_2_Max.Location = New System.Drawing.Point(153, 18)
        Me.TextBox_Slider_2_Max.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_2_Max.Name = "TextBox_Slider_2_Max"
        Me.TextBox_Slider_2_Max.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_2_Max.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 65)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Value :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 41)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Min :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Max :"
        '
        'CheckBox_Slider_1_Enable
        '
        Me.CheckBox_Slider_1_Enable.AutoSize = True
        Me.CheckBox_Slider_1_Enable.Location = New System.Drawing.Point(46, 88)
        Me.CheckBox_Slider_1_Enable.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Slider_1_Enable.Name = "CheckBox_Slider_1_Enable"
        Me.CheckBox_Slider_1_Enable.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox_Slider_1_Enable.TabIndex = 3
        Me.CheckBox_Slider_1_Enable.Text = "Enable"
        Me.CheckBox_Slider_1_Enable.UseVisualStyleBackColor = True
        '
        'TextBox_Slider_1_Value
        '
        Me.TextBox_Slider_1_Value.Location = New System.Drawing.Point(47, 60)
        Me.TextBox_Slider_1_Value.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_1_Value.Name = "TextBox_Slider_1_Value"
        Me.TextBox_Slider_1_Value.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_1_Value.TabIndex = 2
        '
        'TextBox_Slider_1_Min
        '
        Me.TextBox_Slider_1_Min.Location = New System.Drawing.Point(47, 38)
        Me.TextBox_Slider_1_Min.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_1_Min.Name = "TextBox_Slider_1_Min"
        Me.TextBox_Slider_1_Min.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_1_Min.TabIndex = 1
        '
        'TextBox_Slider_1_Max
        '
        Me.TextBox_Slider_1_Max.Location = New System.Drawing.Point(47, 16)
        Me.TextBox_Slider_1_Max.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_1_Max.Name = "TextBox_Slider_1_Max"
        Me.TextBox_Slider_1_Max.Size = New System.Drawing.Size(33, 20)
        Me.TextBox_Slider_1_Max.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox_Slider_Offset)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Append_0)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Slider_Send_Slider_Index)
        Me.GroupBox3.Controls.Add(Me.TextBox_Slider_Prefix)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Slider_Send_Prefix)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox3.Location = New System.Drawing.Point(8, 415)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(425, 100)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Data Format"
        '
        'ComboBox_Slider_Offset
        '
        Me.ComboBox_Slider_Offset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Slider_Offset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ComboBox_Slider_Offset.FormattingEnabled = True
        Me.ComboBox_Slider_Offset.Location = New System.Drawing.Point(361, 21)
        Me.ComboBox_Slider_Offset.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox_Slider_Offset.Name = "ComboBox_Slider_Offset"
        Me.ComboBox_Slider_Offset.Size = New System.Drawing.Size(34, 21)
        Me.ComboBox_Slider_Offset.TabIndex = 6
        Me.ComboBox_Slider_Offset.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(286, 24)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 13)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Slider Offset :"
        '
        'CheckBox_Append_0
        '
        Me.CheckBox_Append_0.AutoSize = True
        Me.CheckBox_Append_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Append_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_Append_0.Location = New System.Drawing.Point(11, 67)
        Me.CheckBox_Append_0.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Append_0.Name = "CheckBox_Append_0"
        Me.CheckBox_Append_0.Size = New System.Drawing.Size(183, 17)
        Me.CheckBox_Append_0.TabIndex = 3
        Me.CheckBox_Append_0.Text = "Append 0 to get fixed data length"
        Me.CheckBox_Append_0.UseVisualStyleBackColor = True
        '
        'CheckBox_Slider_Send_Slider_Index
        '
        Me.CheckBox_Slider_Send_Slider_Index.AutoSize = True
        Me.CheckBox_Slider_Send_Slider_Index.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Slider_Send_Slider_Index.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_Slider_Send_Slider_Index.Location = New System.Drawing.Point(11, 46)
        Me.CheckBox_Slider_Send_Slider_Index.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Slider_Send_Slider_Index.Name = "CheckBox_Slider_Send_Slider_Index"
        Me.CheckBox_Slider_Send_Slider_Index.Size = New System.Drawing.Size(109, 17)
        Me.CheckBox_Slider_Send_Slider_Index.TabIndex = 2
        Me.CheckBox_Slider_Send_Slider_Index.Text = "Send Slider Index"
        Me.CheckBox_Slider_Send_Slider_Index.UseVisualStyleBackColor = True
        '
        'TextBox_Slider_Prefix
        '
        Me.TextBox_Slider_Prefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Slider_Prefix.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox_Slider_Prefix.Location = New System.Drawing.Point(184, 24)
        Me.TextBox_Slider_Prefix.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox_Slider_Prefix.Name = "TextBox_Slider_Prefix"
        Me.TextBox_Slider_Prefix.Size = New System.Drawing.Size(49, 19)
        Me.TextBox_Slider_Prefix.TabIndex = 1
        '
        'CheckBox_Slider_Send_Prefix
        '
        Me.CheckBox_Slider_Send_Prefix.AutoSize = True
        Me.CheckBox_Slider_Send_Prefix.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Slider_Send_Prefix.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox_Slider_Send_Prefix.Location = New System.Drawing.Point(11, 24)
        Me.CheckBox_Slider_Send_Prefix.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox_Slider_Send_Prefix.Name = "CheckBox_Slider_Send_Prefix"
        Me.CheckBox_Slider_Send_Prefix.Size = New System.Drawing.Size(170, 17)
        Me.CheckBox_Slider_Send_Prefix.TabIndex = 0
        Me.CheckBox_Slider_Send_Prefix.Text = "Send prefix before Sliders data"
        Me.CheckBox_Slider_Send_Prefix.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SettingsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(440, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportSettingsToolStripMenuItem, Me.ExportSettingsToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ImportSettingsToolStripMenuItem
        '
        Me.ImportSettingsToolStripMenuItem.Name = "ImportSettingsToolStripMenuItem"
        Me.ImportSettingsToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ImportSettingsToolStripMenuItem.Text = "&Import Settings"
        '
        'ExportSettingsToolStripMenuItem
        '
        Me.ExportSettingsToolStripMenuItem.Name = "ExportSettingsToolStripMenuItem"
        Me.ExportSettingsToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ExportSettingsToolStripMenuItem.Text = "&Export Settings"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(152, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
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
        Me.KeepTheWindowOnTopToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.KeepTheWindowOnTopToolStripMenuItem.Text = "&Keep the window on Top"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Tool_Sliders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 526)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.Name = "Tool_Sliders"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sliders"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Slider_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slider_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slider_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slider_1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Slider_1 As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Slider_4 As System.Windows.Forms.TrackBar
    Friend WithEvents Slider_3 As System.Windows.Forms.TrackBar
    Friend WithEvents Slider_2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Slider_1_Enable As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Slider_1_Value As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Slider_1_Min As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Slider_1_Max As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Slider_4_Enable As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Slider_4_Value As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Slider_4_Min As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Slider_4_Max As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Slider_3_Enable As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Slider_3_Value As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Slider_3_Min As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Slider_3_Max As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Slider_2_Enable As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Slider_2_Value As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Slider_2_Min As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Slider_2_Max As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Append_0 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Slider_Send_Slider_Index As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Slider_Prefix As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Slider_Send_Prefix As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_Slider_Offset As System.Windows.Forms.ComboBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeepTheWindowOnTopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Slider_4_Label As System.Windows.Forms.Label
    Friend WithEvents Slider_3_Label As System.Windows.Forms.Label
    Friend WithEvents Slider_2_Label As System.Windows.Forms.Label
    Friend WithEvents Slider_1_Label As System.Windows.Forms.Label
    Friend WithEvents Slider_4_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Slider_3_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Slider_2_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Slider_1_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ImportSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
