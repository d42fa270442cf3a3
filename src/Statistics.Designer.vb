<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statistics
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label_RX_Data_Format = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label_Data_Format = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label_RI_Event_Counter = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label_CDC_Event_Counter = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label_CTS_Event_Counter = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label_DSR_Event_Counter = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label_RX_Data_Counter = New System.Windows.Forms.Label
        Me.Label_TX_Data_Counter = New System.Windows.Forms.Label
        Me.Label_MessageLength = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_RX_Data_Format)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label_Data_Format)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(270, 91)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Format"
        '
        'Label_RX_Data_Format
        '
        Me.Label_RX_Data_Format.AutoSize = True
        Me.Label_RX_Data_Format.Location = New System.Drawing.Point(138, 57)
        Me.Label_RX_Data_Format.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_RX_Data_Format.Name = "Label_RX_Data_Format"
        Me.Label_RX_Data_Format.Size = New System.Drawing.Size(86, 17)
        Me.Label_RX_Data_Format.TabIndex = 26
        Me.Label_RX_Data_Format.Text = "Data Format"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 57)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(133, 17)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "RX Data Format :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 28)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(132, 17)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "TX Data Format :"
        '
        'Label_Data_Format
        '
        Me.Label_Data_Format.AutoSize = True
        Me.Label_Data_Format.Location = New System.Drawing.Point(138, 28)
        Me.Label_Data_Format.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Data_Format.Name = "Label_Data_Format"
        Me.Label_Data_Format.Size = New System.Drawing.Size(86, 17)
        Me.Label_Data_Format.TabIndex = 22
        Me.Label_Data_Format.Text = "Data Format"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label_RI_Event_Counter)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label_CDC_Event_Counter)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label_CTS_Event_Counter)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label_DSR_Event_Counter)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label_RX_Data_Counter)
        Me.GroupBox1.Controls.Add(Me.Label_TX_Data_Counter)
        Me.GroupBox1.Controls.Add(Me.Label_MessageLength)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 119)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(269, 230)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Counters"
        '
        'Label_RI_Event_Counter
        '
        Me.Label_RI_Event_Counter.AutoSize = True
        Me.Label_RI_Event_Counter.Location = New System.Drawing.Point(167, 166)
        Me.Label_RI_Event_Counter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_RI_Event_Counter.Name = "Label_RI_Event_Counter"
        Me.Label_RI_Event_Counter.Size = New System.Drawing.Size(79, 17)
        Me.Label_RI_Event_Counter.TabIndex = 42
        Me.Label_RI_Event_Counter.Text = "RI_Counter"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(22, 165)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(141, 17)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "RI Event Counter :"
        '
        'Label_CDC_Event_Counter
        '
        Me.Label_CDC_Event_Counter.AutoSize = True
        Me.Label_CDC_Event_Counter.Location = New System.Drawing.Point(167, 138)
        Me.Label_CDC_Event_Counter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_CDC_Event_Counter.Name = "Label_CDC_Event_Counter"
        Me.Label_CDC_Event_Counter.Size = New System.Drawing.Size(94, 17)
        Me.Label_CDC_Event_Counter.TabIndex = 40
        Me.Label_CDC_Event_Counter.Text = "CDC_Counter"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 137)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(157, 17)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "CDC Event Counter :"
        '
        'Label_CTS_Event_Counter
        '
        Me.Label_CTS_Event_Counter.AutoSize = True
        Me.Label_CTS_Event_Counter.Location = New System.Drawing.Point(167, 111)
        Me.Label_CTS_Event_Counter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_CTS_Event_Counter.Name = "Label_CTS_Event_Counter"
        Me.Label_CTS_Event_Counter.Size = New System.Drawing.Size(93, 17)
        Me.Label_CTS_Event_Counter.TabIndex = 38
        Me.Label_CTS_Event_Counter.Text = "CTS_Counter"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 110)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(156, 17)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "CTS Event Counter :"
        '
        'Label_DSR_Event_Counter
        '
        Me.Label_DSR_Event_Counter.AutoSize = True
        Me.Label_DSR_Event_Counter.Location = New System.Drawing.Point(167, 84)
        Me.Label_DSR_Event_Counter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_DSR_Event_Counter.Name = "Label_DSR_Event_Counter"
        Me.Label_DSR_Event_Counter.Size = New System.Drawing.Size(95, 17)
        Me.Label_DSR_Event_Counter.TabIndex = 36
        Me.Label_DSR_Event_Counter.Text = "DSR_Counter"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 83)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(158, 17)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "DSR Event Counter :"
        '
        'Label_RX_Data_Counter
        '
        Me.Label_RX_Data_Counter.AutoSize = True
        Me.Label_RX_Data_Counter.Location = New System.Drawing.Point(167, 59)
        Me.Label_RX_Data_Counter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_RX_Data_Counter.Name = "Label_RX_Data_Counter"
        Me.Label_RX_Data_Counter.Size = New System.Drawing.Size(85, 17)
        Me.Label_RX_Data_Counter.TabIndex = 34
        Me.Label_RX_Data_Counter.Text = "RX_Counter"
        '
        'Label_TX_Data_Counter
        '
        Me.Label_TX_Data_Counter.AutoSize = True
        Me.Label_TX_Data_Counter.Location = New System.Drawing.Point(166, 30)
        Me.Label_TX_Data_Counter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_TX_Data_Counter.Name = "Label_TX_Data_Counter"
        Me.Label_TX_Data_Counter.Size = New System.Drawing.Size(84, 17)
        Me.Label_TX_Data_Counter.TabIndex = 33
        Me.Label_TX_Data_Counter.Text = "TX_Counter"
        '
        'Label_MessageLength
        '
        Me.Label_MessageLength.AutoSize = True
        Me.Label_MessageLength.Location = New System.Drawing.Point(167, 195)
        Me.Label_MessageLength.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_MessageLength.Name = "Label_MessageLength"
        Me.Label_MessageLength.Size = New System.Drawing.Size(52, 17)
        Me.Label_MessageLength.TabIndex = 29
        Me.Label_MessageLength.Text = "Length"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(1, 194)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(162, 17)
        Me.Label14.TabIndex = 30
        Me.Label14.Text = "TX Message Length :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(24, 29)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(139, 17)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "TX Data Counter :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(23, 58)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 17)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "RX Data Counter :"
        '
        'Statistics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(294, 362)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Statistics"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Statistics"
        Me.TopMost = True
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_RX_Data_Format As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_Data_Format As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_RI_Event_Counter As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label_CDC_Event_Counter As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_CTS_Event_Counter As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_DSR_Event_Counter As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_RX_Data_Counter As System.Windows.Forms.Label
    Friend WithEvents Label_TX_Data_Counter As System.Windows.Forms.Label
    Friend WithEvents Label_MessageLength As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
