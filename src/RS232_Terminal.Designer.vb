<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RS232_Terminal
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RS232_Terminal))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.StatusMessage = New System.Windows.Forms.ToolStripStatusLabel
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem_SaveLogData = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenLogDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ActionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem_OpenPort = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem_ClosePort = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem_ClearTXBuffer = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem_ClearRXBuffer = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.ClearCountersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ASCIITableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DataConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.StatisticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InterfaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton_ClosePort = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_OpenPort = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.PortSetting = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1_Communication_Settings = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.RS232_Handshake = New System.Windows.Forms.ComboBox
        Me.RS232_Parity = New System.Windows.Forms.ComboBox
        Me.RS232_StopBits = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.RS232_DataBits = New System.Windows.Forms.ComboBox
        Me.RS232_BaudRate = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.RS232_PortName = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label_Auto_Send = New System.Windows.Forms.Label
        Me.TextBox_Auto_Send_Value = New System.Windows.Forms.TextBox
        Me.CheckBox_Auto_Send_Beep = New System.Windows.Forms.CheckBox
        Me.CheckBox_Auto_Send = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButton_Int_Write_Format = New System.Windows.Forms.RadioButton
        Me.RadioButton_ASCII_Write_Format = New System.Windows.Forms.RadioButton
        Me.RadioButton_Hex_Write_Format = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.CheckBox_Carriage_Return = New System.Windows.Forms.CheckBox
        Me.CheckBox_Echo_Sent_Data = New System.Windows.Forms.CheckBox
        Me.CheckBox_Send_As_You_Type = New System.Windows.Forms.CheckBox
        Me.CheckBox_Clear_TX_BufferAsSent = New System.Windows.Forms.CheckBox
        Me.GroupBox_Write_Buffer = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.RS232_WriteBufferSize = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox_Parser = New System.Windows.Forms.GroupBox
        Me.CheckBox_PacketSize = New System.Windows.Forms.CheckBox
        Me.CheckBox_Strart_Byte = New System.Windows.Forms.CheckBox
        Me.TextBox_StartPacket_Byte = New System.Windows.Forms.TextBox
        Me.Label_Start_Byte = New System.Windows.Forms.Label
        Me.CheckBox_EnableDataFormatParser = New System.Windows.Forms.CheckBox
        Me.TextBox_DataPacketLenght = New System.Windows.Forms.TextBox
        Me.Label_Packet_Size = New System.Windows.Forms.Label
        Me.GroupBox_Read_Buffer = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.RS232_ReadBufferSize = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox_InsertReturnBetweenBytes = New System.Windows.Forms.CheckBox
        Me.CheckBox_InsertCommaBetweenBytes = New System.Windows.Forms.CheckBox
        Me.CheckBox_InsertTabBetweenBytes = New System.Windows.Forms.CheckBox
        Me.CheckBox_InsertSpaceBetweenBytes = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox_Time_Stamp = New System.Windows.Forms.CheckBox
        Me.RS232_DisplayReadData_Check = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton_Integer_Read_Format = New System.Windows.Forms.RadioButton
        Me.RadioButton_ASCII_Read_Format = New System.Windows.Forms.RadioButton
        Me.RadioButton_Hexadecimal_Read_Format = New System.Windows.Forms.RadioButton
        Me.GroupBox_Handshake = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Flag_RI = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Flag_DSR = New System.Windows.Forms.TextBox
        Me.Flag_CTS = New System.Windows.Forms.TextBox
        Me.Flag_CD = New System.Windows.Forms.TextBox
        Me.CheckBox_DTR = New System.Windows.Forms.CheckBox
        Me.CheckBox_RTS = New System.Windows.Forms.CheckBox
        Me.GroupBox_WriteText = New System.Windows.Forms.GroupBox
        Me.Text_TX_Message = New System.Windows.Forms.TextBox
        Me.RS232_Send_Button = New System.Windows.Forms.Button
        Me.GroupBox_read_Message = New System.Windows.Forms.GroupBox
        Me.Text_RX_Message = New System.Windows.Forms.RichTextBox
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.Timer_Auto_Send = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.PortSetting.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1_Communication_Settings.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox_Write_Buffer.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox_Parser.SuspendLayout()
        Me.GroupBox_Read_Buffer.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox_Handshake.SuspendLayout()
        Me.GroupBox_WriteText.SuspendLayout()
        Me.GroupBox_read_Message.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusMessage})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 708)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1012, 25)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'StatusMessage
        '
        Me.StatusMessage.Name = "StatusMessage"
        Me.StatusMessage.Size = New System.Drawing.Size(107, 20)
        Me.StatusMessage.Text = "StatusMessage"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ActionToolStripMenuItem, Me.ToolToolStripMenuItem, Me.SetingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1012, 28)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem_SaveLogData, Me.OpenLogDataToolStripMenuItem, Me.ToolStripMenuItem2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(185, 6)
        '
        'ToolStripMenuItem_SaveLogData
        '
        Me.ToolStripMenuItem_SaveLogData.Name = "ToolStripMenuItem_SaveLogData"
        Me.ToolStripMenuItem_SaveLogData.Size = New System.Drawing.Size(188, 24)
        Me.ToolStripMenuItem_SaveLogData.Text = "&Save Log Data..."
        '
        'OpenLogDataToolStripMenuItem
        '
        Me.OpenLogDataToolStripMenuItem.Name = "OpenLogDataToolStripMenuItem"
        Me.OpenLogDataToolStripMenuItem.Size = New System.Drawing.Size(188, 24)
        Me.OpenLogDataToolStripMenuItem.Text = "&Open Log Data..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(185, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(188, 24)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'ActionToolStripMenuItem
        '
        Me.ActionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_OpenPort, Me.ToolStripMenuItem_ClosePort, Me.RefreshPortToolStripMenuItem, Me.ToolStripMenuItem3, Me.ToolStripMenuItem_ClearTXBuffer, Me.ToolStripMenuItem_ClearRXBuffer, Me.ToolStripMenuItem5, Me.ClearCountersToolStripMenuItem})
        Me.ActionToolStripMenuItem.Name = "ActionToolStripMenuItem"
        Me.ActionToolStripMenuItem.Size = New System.Drawing.Size(70, 24)
        Me.ActionToolStripMenuItem.Text = "&Actions"
        '
        'ToolStripMenuItem_OpenPort
        '
        Me.ToolStripMenuItem_OpenPort.Image = Global.RS232_Terminal.My.Resources.Resources.Check_h
        Me.ToolStripMenuItem_OpenPort.Name = "ToolStripMenuItem_OpenPort"
        Me.ToolStripMenuItem_OpenPort.Size = New System.Drawing.Size(210, 24)
        Me.ToolStripMenuItem_OpenPort.Text = "&Open Port "
        '
        'ToolStripMenuItem_ClosePort
        '
        Me.ToolStripMenuItem_ClosePort.Image = Global.RS232_Terminal.My.Resources.Resources.Delete
        Me.ToolStripMenuItem_ClosePort.Name = "ToolStripMenuItem_ClosePort"
        Me.ToolStripMenuItem_ClosePort.Size = New System.Drawing.Size(210, 24)
        Me.ToolStripMenuItem_ClosePort.Text = "&Close Port"
        '
        'RefreshPortToolStripMenuItem
        '
        Me.RefreshPortToolStripMenuItem.Name = "RefreshPortToolStripMenuItem"
        Me.RefreshPortToolStripMenuItem.Size = New System.Drawing.Size(210, 24)
        Me.RefreshPortToolStripMenuItem.Text = "&Refresh Port List"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(207, 6)
        '
        'ToolStripMenuItem_ClearTXBuffer
        '
        Me.ToolStripMenuItem_ClearTXBuffer.Name = "ToolStripMenuItem_ClearTXBuffer"
        Me.ToolStripMenuItem_ClearTXBuffer.Size = New System.Drawing.Size(210, 24)
        Me.ToolStripMenuItem_ClearTXBuffer.Text = "Clear &TX Buffer"
        '
        'ToolStripMenuItem_ClearRXBuffer
        '
        Me.ToolStripMenuItem_ClearRXBuffer.Name = "ToolStripMenuItem_ClearRXBuffer"
        Me.ToolStripMenuItem_ClearRXBuffer.Size = New System.Drawing.Size(210, 24)
        Me.ToolStripMenuItem_ClearRXBuffer.Text = "Clear &RX Buffer"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(207, 6)
        '
        'ClearCountersToolStripMenuItem
        '
        Me.ClearCountersToolStripMenuItem.Name = "ClearCountersToolStripMenuItem"
        Me.ClearCountersToolStripMenuItem.Size = New System.Drawing.Size(210, 24)
        Me.ClearCountersToolStripMenuItem.Text = "Clear Data Cou&nters"
        '
        'ToolToolStripMenuItem
        '
        Me.ToolToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ASCIITableToolStripMenuItem, Me.DataConverterToolStripMenuItem, Me.ToolStripMenuItem6, Me.StatisticsToolStripMenuItem})
        Me.ToolToolStripMenuItem.Name = "ToolToolStripMenuItem"
        Me.ToolToolStripMenuItem.Size = New System.Drawing.Size(57, 24)
        Me.ToolToolStripMenuItem.Text = "&Tools"
        '
        'ASCIITableToolStripMenuItem
        '
        Me.ASCIITableToolStripMenuItem.Name = "ASCIITableToolStripMenuItem"
        Me.ASCIITableToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.ASCIITableToolStripMenuItem.Text = "A&SCII Table"
        '
        'DataConverterToolStripMenuItem
        '
        Me.DataConverterToolStripMenuItem.Name = "DataConverterToolStripMenuItem"
        Me.DataConverterToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.DataConverterToolStripMenuItem.Text = "&Data Converter"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(175, 6)
        '
        'StatisticsToolStripMenuItem
        '
        Me.StatisticsToolStripMenuItem.Name = "StatisticsToolStripMenuItem"
        Me.StatisticsToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.StatisticsToolStripMenuItem.Text = "St&atistics"
        '
        'SetingsToolStripMenuItem
        '
        Me.SetingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InterfaceToolStripMenuItem})
        Me.SetingsToolStripMenuItem.Name = "SetingsToolStripMenuItem"
        Me.SetingsToolStripMenuItem.Size = New System.Drawing.Size(74, 24)
        Me.SetingsToolStripMenuItem.Text = "&Settings"
        '
        'InterfaceToolStripMenuItem
        '
        Me.InterfaceToolStripMenuItem.Name = "InterfaceToolStripMenuItem"
        Me.InterfaceToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.InterfaceToolStripMenuItem.Text = "&Interface"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripMenuItem1, Me.LicenseToolStripMenuItem, Me.HistoryToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(126, 24)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(123, 6)
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(126, 24)
        Me.LicenseToolStripMenuItem.Text = "&License"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(126, 24)
        Me.HistoryToolStripMenuItem.Text = "&History"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_ClosePort, Me.ToolStripSeparator1, Me.ToolStripButton_OpenPort})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1012, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton_ClosePort
        '
        Me.ToolStripButton_ClosePort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_ClosePort.Image = Global.RS232_Terminal.My.Resources.Resources.Delete
        Me.ToolStripButton_ClosePort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_ClosePort.Name = "ToolStripButton_ClosePort"
        Me.ToolStripButton_ClosePort.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_ClosePort.Text = "ToolStripButton1"
        Me.ToolStripButton_ClosePort.ToolTipText = "Close Serial Port"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_OpenPort
        '
        Me.ToolStripButton_OpenPort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_OpenPort.Image = Global.RS232_Terminal.My.Resources.Resources.Check_h
        Me.ToolStripButton_OpenPort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_OpenPort.Name = "ToolStripButton_OpenPort"
        Me.ToolStripButton_OpenPort.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton_OpenPort.Text = "ToolStripButton2"
        Me.ToolStripButton_OpenPort.ToolTipText = "Open Serial Port"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 53)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.PortSetting)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox_Handshake)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox_WriteText)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox_read_Message)
        Me.SplitContainer1.Size = New System.Drawing.Size(1012, 655)
        Me.SplitContainer1.SplitterDistance = 374
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 4
        '
        'PortSetting
        '
        Me.PortSetting.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PortSetting.Controls.Add(Me.TabPage1)
        Me.PortSetting.Controls.Add(Me.TabPage2)
        Me.PortSetting.Controls.Add(Me.TabPage3)
        Me.PortSetting.Controls.Add(Me.TabPage4)
        Me.PortSetting.Location = New System.Drawing.Point(0, 4)
        Me.PortSetting.Margin = New System.Windows.Forms.Padding(4)
        Me.PortSetting.Name = "PortSetting"
        Me.PortSetting.SelectedIndex = 0
        Me.PortSetting.Size = New System.Drawing.Size(370, 641)
        Me.PortSetting.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1_Communication_Settings)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(362, 612)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1_Communication_Settings
        '
        Me.GroupBox1_Communication_Settings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.Label6)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.RS232_Handshake)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.RS232_Parity)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.RS232_StopBits)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.Label5)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.Label4)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.RS232_DataBits)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.RS232_BaudRate)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.Label3)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.RS232_PortName)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.Label2)
        Me.GroupBox1_Communication_Settings.Controls.Add(Me.Label1)
        Me.GroupBox1_Communication_Settings.Location = New System.Drawing.Point(8, 19)
        Me.GroupBox1_Communication_Settings.Name = "GroupBox1_Communication_Settings"
        Me.GroupBox1_Communication_Settings.Size = New System.Drawing.Size(347, 360)
        Me.GroupBox1_Communication_Settings.TabIndex = 23
        Me.GroupBox1_Communication_Settings.TabStop = False
        Me.GroupBox1_Communication_Settings.Text = "Communication Settings"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 320)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 17)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Handshake :"
        '
        'RS232_Handshake
        '
        Me.RS232_Handshake.FormattingEnabled = True
        Me.RS232_Handshake.Location = New System.Drawing.Point(115, 310)
        Me.RS232_Handshake.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_Handshake.Name = "RS232_Handshake"
        Me.RS232_Handshake.Size = New System.Drawing.Size(111, 24)
        Me.RS232_Handshake.TabIndex = 33
        '
        'RS232_Parity
        '
        Me.RS232_Parity.FormattingEnabled = True
        Me.RS232_Parity.Location = New System.Drawing.Point(115, 257)
        Me.RS232_Parity.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_Parity.Name = "RS232_Parity"
        Me.RS232_Parity.Size = New System.Drawing.Size(111, 24)
        Me.RS232_Parity.TabIndex = 32
        '
        'RS232_StopBits
        '
        Me.RS232_StopBits.FormattingEnabled = True
        Me.RS232_StopBits.Location = New System.Drawing.Point(115, 205)
        Me.RS232_StopBits.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_StopBits.Name = "RS232_StopBits"
        Me.RS232_StopBits.Size = New System.Drawing.Size(111, 24)
        Me.RS232_StopBits.TabIndex = 31
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 267)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 17)
        Me.Label5.TabIndex = 30
        Me.Label5.Text = "Parity :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 215)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 17)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Stop Bits :"
        '
        'RS232_DataBits
        '
        Me.RS232_DataBits.FormattingEnabled = True
        Me.RS232_DataBits.Location = New System.Drawing.Point(115, 155)
        Me.RS232_DataBits.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_DataBits.Name = "RS232_DataBits"
        Me.RS232_DataBits.Size = New System.Drawing.Size(111, 24)
        Me.RS232_DataBits.TabIndex = 28
        '
        'RS232_BaudRate
        '
        Me.RS232_BaudRate.FormattingEnabled = True
        Me.RS232_BaudRate.Location = New System.Drawing.Point(115, 102)
        Me.RS232_BaudRate.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_BaudRate.Name = "RS232_BaudRate"
        Me.RS232_BaudRate.Size = New System.Drawing.Size(111, 24)
        Me.RS232_BaudRate.TabIndex = 27
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 165)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 17)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Data Bits :"
        '
        'RS232_PortName
        '
        Me.RS232_PortName.FormattingEnabled = True
        Me.RS232_PortName.Location = New System.Drawing.Point(115, 52)
        Me.RS232_PortName.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_PortName.Name = "RS232_PortName"
        Me.RS232_PortName.Size = New System.Drawing.Size(111, 24)
        Me.RS232_PortName.TabIndex = 25
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 112)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 17)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Baud Rate :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 61)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 17)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Port :"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox7)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox_Write_Buffer)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(362, 612)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.Label_Auto_Send)
        Me.GroupBox8.Controls.Add(Me.TextBox_Auto_Send_Value)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Auto_Send_Beep)
        Me.GroupBox8.Controls.Add(Me.CheckBox_Auto_Send)
        Me.GroupBox8.Location = New System.Drawing.Point(9, 488)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(345, 112)
        Me.GroupBox8.TabIndex = 19
        Me.GroupBox8.TabStop = False
        '
        'Label_Auto_Send
        '
        Me.Label_Auto_Send.AutoSize = True
        Me.Label_Auto_Send.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Send.Location = New System.Drawing.Point(16, 76)
        Me.Label_Auto_Send.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Auto_Send.Name = "Label_Auto_Send"
        Me.Label_Auto_Send.Size = New System.Drawing.Size(90, 17)
        Me.Label_Auto_Send.TabIndex = 18
        Me.Label_Auto_Send.Text = "Time (ms) :"
        '
        'TextBox_Auto_Send_Value
        '
        Me.TextBox_Auto_Send_Value.Location = New System.Drawing.Point(113, 76)
        Me.TextBox_Auto_Send_Value.Name = "TextBox_Auto_Send_Value"
        Me.TextBox_Auto_Send_Value.Size = New System.Drawing.Size(79, 22)
        Me.TextBox_Auto_Send_Value.TabIndex = 4
        '
        'CheckBox_Auto_Send_Beep
        '
        Me.CheckBox_Auto_Send_Beep.AutoSize = True
        Me.CheckBox_Auto_Send_Beep.Location = New System.Drawing.Point(18, 42)
        Me.CheckBox_Auto_Send_Beep.Name = "CheckBox_Auto_Send_Beep"
        Me.CheckBox_Auto_Send_Beep.Size = New System.Drawing.Size(133, 21)
        Me.CheckBox_Auto_Send_Beep.TabIndex = 3
        Me.CheckBox_Auto_Send_Beep.Text = "Auto Send Beeb"
        Me.CheckBox_Auto_Send_Beep.UseVisualStyleBackColor = True
        '
        'CheckBox_Auto_Send
        '
        Me.CheckBox_Auto_Send.AutoSize = True
        Me.CheckBox_Auto_Send.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.CheckBox_Auto_Send.Location = New System.Drawing.Point(18, 0)
        Me.CheckBox_Auto_Send.Name = "CheckBox_Auto_Send"
        Me.CheckBox_Auto_Send.Size = New System.Drawing.Size(144, 21)
        Me.CheckBox_Auto_Send.TabIndex = 2
        Me.CheckBox_Auto_Send.Text = "Enable Auto Send"
        Me.CheckBox_Auto_Send.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.RadioButton_Int_Write_Format)
        Me.GroupBox7.Controls.Add(Me.RadioButton_ASCII_Write_Format)
        Me.GroupBox7.Controls.Add(Me.RadioButton_Hex_Write_Format)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 141)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(342, 140)
        Me.GroupBox7.TabIndex = 18
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Data Format"
        '
        'RadioButton_Int_Write_Format
        '
        Me.RadioButton_Int_Write_Format.AutoSize = True
        Me.RadioButton_Int_Write_Format.Location = New System.Drawing.Point(22, 96)
        Me.RadioButton_Int_Write_Format.Name = "RadioButton_Int_Write_Format"
        Me.RadioButton_Int_Write_Format.Size = New System.Drawing.Size(73, 21)
        Me.RadioButton_Int_Write_Format.TabIndex = 2
        Me.RadioButton_Int_Write_Format.Text = "Integer"
        Me.RadioButton_Int_Write_Format.UseVisualStyleBackColor = True
        '
        'RadioButton_ASCII_Write_Format
        '
        Me.RadioButton_ASCII_Write_Format.AutoSize = True
        Me.RadioButton_ASCII_Write_Format.Location = New System.Drawing.Point(22, 69)
        Me.RadioButton_ASCII_Write_Format.Name = "RadioButton_ASCII_Write_Format"
        Me.RadioButton_ASCII_Write_Format.Size = New System.Drawing.Size(62, 21)
        Me.RadioButton_ASCII_Write_Format.TabIndex = 1
        Me.RadioButton_ASCII_Write_Format.Text = "ASCII"
        Me.RadioButton_ASCII_Write_Format.UseVisualStyleBackColor = True
        '
        'RadioButton_Hex_Write_Format
        '
        Me.RadioButton_Hex_Write_Format.AutoSize = True
        Me.RadioButton_Hex_Write_Format.Checked = True
        Me.RadioButton_Hex_Write_Format.Location = New System.Drawing.Point(22, 42)
        Me.RadioButton_Hex_Write_Format.Name = "RadioButton_Hex_Write_Format"
        Me.RadioButton_Hex_Write_Format.Size = New System.Drawing.Size(109, 21)
        Me.RadioButton_Hex_Write_Format.TabIndex = 0
        Me.RadioButton_Hex_Write_Format.TabStop = True
        Me.RadioButton_Hex_Write_Format.Text = "Hexadecimal"
        Me.RadioButton_Hex_Write_Format.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.CheckBox_Carriage_Return)
        Me.GroupBox6.Controls.Add(Me.CheckBox_Echo_Sent_Data)
        Me.GroupBox6.Controls.Add(Me.CheckBox_Send_As_You_Type)
        Me.GroupBox6.Controls.Add(Me.CheckBox_Clear_TX_BufferAsSent)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 303)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(345, 165)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Send"
        '
        'CheckBox_Carriage_Return
        '
        Me.CheckBox_Carriage_Return.AutoSize = True
        Me.CheckBox_Carriage_Return.Location = New System.Drawing.Point(22, 95)
        Me.CheckBox_Carriage_Return.Name = "CheckBox_Carriage_Return"
        Me.CheckBox_Carriage_Return.Size = New System.Drawing.Size(188, 21)
        Me.CheckBox_Carriage_Return.TabIndex = 3
        Me.CheckBox_Carriage_Return.Text = "Send on Carriage Return"
        Me.CheckBox_Carriage_Return.UseVisualStyleBackColor = True
        '
        'CheckBox_Echo_Sent_Data
        '
        Me.CheckBox_Echo_Sent_Data.AutoSize = True
        Me.CheckBox_Echo_Sent_Data.Location = New System.Drawing.Point(22, 122)
        Me.CheckBox_Echo_Sent_Data.Name = "CheckBox_Echo_Sent_Data"
        Me.CheckBox_Echo_Sent_Data.Size = New System.Drawing.Size(129, 21)
        Me.CheckBox_Echo_Sent_Data.TabIndex = 2
        Me.CheckBox_Echo_Sent_Data.Text = "Echo Sent Data"
        Me.CheckBox_Echo_Sent_Data.UseVisualStyleBackColor = True
        '
        'CheckBox_Send_As_You_Type
        '
        Me.CheckBox_Send_As_You_Type.AutoSize = True
        Me.CheckBox_Send_As_You_Type.Location = New System.Drawing.Point(21, 67)
        Me.CheckBox_Send_As_You_Type.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Send_As_You_Type.Name = "CheckBox_Send_As_You_Type"
        Me.CheckBox_Send_As_You_Type.Size = New System.Drawing.Size(140, 21)
        Me.CheckBox_Send_As_You_Type.TabIndex = 1
        Me.CheckBox_Send_As_You_Type.Text = "Send as you type"
        Me.CheckBox_Send_As_You_Type.UseVisualStyleBackColor = True
        '
        'CheckBox_Clear_TX_BufferAsSent
        '
        Me.CheckBox_Clear_TX_BufferAsSent.AutoSize = True
        Me.CheckBox_Clear_TX_BufferAsSent.Location = New System.Drawing.Point(21, 38)
        Me.CheckBox_Clear_TX_BufferAsSent.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Clear_TX_BufferAsSent.Name = "CheckBox_Clear_TX_BufferAsSent"
        Me.CheckBox_Clear_TX_BufferAsSent.Size = New System.Drawing.Size(269, 21)
        Me.CheckBox_Clear_TX_BufferAsSent.TabIndex = 0
        Me.CheckBox_Clear_TX_BufferAsSent.Text = "Clear TX buffer when message is sent"
        Me.CheckBox_Clear_TX_BufferAsSent.UseVisualStyleBackColor = True
        '
        'GroupBox_Write_Buffer
        '
        Me.GroupBox_Write_Buffer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Write_Buffer.Controls.Add(Me.Label11)
        Me.GroupBox_Write_Buffer.Controls.Add(Me.RS232_WriteBufferSize)
        Me.GroupBox_Write_Buffer.Location = New System.Drawing.Point(9, 19)
        Me.GroupBox_Write_Buffer.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox_Write_Buffer.Name = "GroupBox_Write_Buffer"
        Me.GroupBox_Write_Buffer.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox_Write_Buffer.Size = New System.Drawing.Size(345, 102)
        Me.GroupBox_Write_Buffer.TabIndex = 15
        Me.GroupBox_Write_Buffer.TabStop = False
        Me.GroupBox_Write_Buffer.Text = "Buffer"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(18, 49)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 17)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Size :"
        '
        'RS232_WriteBufferSize
        '
        Me.RS232_WriteBufferSize.Location = New System.Drawing.Point(78, 46)
        Me.RS232_WriteBufferSize.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_WriteBufferSize.Name = "RS232_WriteBufferSize"
        Me.RS232_WriteBufferSize.Size = New System.Drawing.Size(132, 22)
        Me.RS232_WriteBufferSize.TabIndex = 16
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox_Parser)
        Me.TabPage3.Controls.Add(Me.GroupBox_Read_Buffer)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Size = New System.Drawing.Size(362, 612)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox_Parser
        '
        Me.GroupBox_Parser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Parser.Controls.Add(Me.CheckBox_PacketSize)
        Me.GroupBox_Parser.Controls.Add(Me.CheckBox_Strart_Byte)
        Me.GroupBox_Parser.Controls.Add(Me.TextBox_StartPacket_Byte)
        Me.GroupBox_Parser.Controls.Add(Me.Label_Start_Byte)
        Me.GroupBox_Parser.Controls.Add(Me.CheckBox_EnableDataFormatParser)
        Me.GroupBox_Parser.Controls.Add(Me.TextBox_DataPacketLenght)
        Me.GroupBox_Parser.Controls.Add(Me.Label_Packet_Size)
        Me.GroupBox_Parser.Location = New System.Drawing.Point(8, 141)
        Me.GroupBox_Parser.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox_Parser.Name = "GroupBox_Parser"
        Me.GroupBox_Parser.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox_Parser.Size = New System.Drawing.Size(345, 155)
        Me.GroupBox_Parser.TabIndex = 17
        Me.GroupBox_Parser.TabStop = False
        '
        'CheckBox_PacketSize
        '
        Me.CheckBox_PacketSize.AutoSize = True
        Me.CheckBox_PacketSize.Location = New System.Drawing.Point(209, 53)
        Me.CheckBox_PacketSize.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_PacketSize.Name = "CheckBox_PacketSize"
        Me.CheckBox_PacketSize.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox_PacketSize.TabIndex = 26
        Me.CheckBox_PacketSize.Text = "Active"
        Me.CheckBox_PacketSize.UseVisualStyleBackColor = True
        '
        'CheckBox_Strart_Byte
        '
        Me.CheckBox_Strart_Byte.AutoSize = True
        Me.CheckBox_Strart_Byte.Location = New System.Drawing.Point(209, 108)
        Me.CheckBox_Strart_Byte.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Strart_Byte.Name = "CheckBox_Strart_Byte"
        Me.CheckBox_Strart_Byte.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox_Strart_Byte.TabIndex = 25
        Me.CheckBox_Strart_Byte.Text = "Active"
        Me.CheckBox_Strart_Byte.UseVisualStyleBackColor = True
        '
        'TextBox_StartPacket_Byte
        '
        Me.TextBox_StartPacket_Byte.AccessibleDescription = ""
        Me.TextBox_StartPacket_Byte.Location = New System.Drawing.Point(127, 106)
        Me.TextBox_StartPacket_Byte.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox_StartPacket_Byte.Name = "TextBox_StartPacket_Byte"
        Me.TextBox_StartPacket_Byte.Size = New System.Drawing.Size(73, 22)
        Me.TextBox_StartPacket_Byte.TabIndex = 22
        '
        'Label_Start_Byte
        '
        Me.Label_Start_Byte.AutoSize = True
        Me.Label_Start_Byte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Start_Byte.Location = New System.Drawing.Point(16, 111)
        Me.Label_Start_Byte.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Start_Byte.Name = "Label_Start_Byte"
        Me.Label_Start_Byte.Size = New System.Drawing.Size(90, 17)
        Me.Label_Start_Byte.TabIndex = 21
        Me.Label_Start_Byte.Text = "Start Byte :"
        '
        'CheckBox_EnableDataFormatParser
        '
        Me.CheckBox_EnableDataFormatParser.AutoSize = True
        Me.CheckBox_EnableDataFormatParser.BackColor = System.Drawing.SystemColors.Window
        Me.CheckBox_EnableDataFormatParser.Location = New System.Drawing.Point(12, 0)
        Me.CheckBox_EnableDataFormatParser.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_EnableDataFormatParser.Name = "CheckBox_EnableDataFormatParser"
        Me.CheckBox_EnableDataFormatParser.Size = New System.Drawing.Size(154, 21)
        Me.CheckBox_EnableDataFormatParser.TabIndex = 20
        Me.CheckBox_EnableDataFormatParser.Text = "Enable Data Parser"
        Me.CheckBox_EnableDataFormatParser.UseVisualStyleBackColor = False
        '
        'TextBox_DataPacketLenght
        '
        Me.TextBox_DataPacketLenght.Location = New System.Drawing.Point(127, 49)
        Me.TextBox_DataPacketLenght.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox_DataPacketLenght.Name = "TextBox_DataPacketLenght"
        Me.TextBox_DataPacketLenght.Size = New System.Drawing.Size(73, 22)
        Me.TextBox_DataPacketLenght.TabIndex = 19
        Me.TextBox_DataPacketLenght.Text = "1"
        '
        'Label_Packet_Size
        '
        Me.Label_Packet_Size.AutoSize = True
        Me.Label_Packet_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Packet_Size.Location = New System.Drawing.Point(16, 53)
        Me.Label_Packet_Size.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Packet_Size.Name = "Label_Packet_Size"
        Me.Label_Packet_Size.Size = New System.Drawing.Size(103, 17)
        Me.Label_Packet_Size.TabIndex = 18
        Me.Label_Packet_Size.Text = "Packet Size :"
        '
        'GroupBox_Read_Buffer
        '
        Me.GroupBox_Read_Buffer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Read_Buffer.Controls.Add(Me.Label12)
        Me.GroupBox_Read_Buffer.Controls.Add(Me.RS232_ReadBufferSize)
        Me.GroupBox_Read_Buffer.Location = New System.Drawing.Point(9, 19)
        Me.GroupBox_Read_Buffer.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox_Read_Buffer.Name = "GroupBox_Read_Buffer"
        Me.GroupBox_Read_Buffer.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox_Read_Buffer.Size = New System.Drawing.Size(345, 102)
        Me.GroupBox_Read_Buffer.TabIndex = 16
        Me.GroupBox_Read_Buffer.TabStop = False
        Me.GroupBox_Read_Buffer.Text = "Buffer"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 50)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 17)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Size :"
        '
        'RS232_ReadBufferSize
        '
        Me.RS232_ReadBufferSize.Location = New System.Drawing.Point(80, 47)
        Me.RS232_ReadBufferSize.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_ReadBufferSize.Name = "RS232_ReadBufferSize"
        Me.RS232_ReadBufferSize.Size = New System.Drawing.Size(132, 22)
        Me.RS232_ReadBufferSize.TabIndex = 17
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Size = New System.Drawing.Size(362, 612)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.CheckBox_InsertReturnBetweenBytes)
        Me.GroupBox1.Controls.Add(Me.CheckBox_InsertCommaBetweenBytes)
        Me.GroupBox1.Controls.Add(Me.CheckBox_InsertTabBetweenBytes)
        Me.GroupBox1.Controls.Add(Me.CheckBox_InsertSpaceBetweenBytes)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 306)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(344, 160)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Formatting"
        '
        'CheckBox_InsertReturnBetweenBytes
        '
        Me.CheckBox_InsertReturnBetweenBytes.AutoSize = True
        Me.CheckBox_InsertReturnBetweenBytes.Location = New System.Drawing.Point(16, 117)
        Me.CheckBox_InsertReturnBetweenBytes.Name = "CheckBox_InsertReturnBetweenBytes"
        Me.CheckBox_InsertReturnBetweenBytes.Size = New System.Drawing.Size(219, 21)
        Me.CheckBox_InsertReturnBetweenBytes.TabIndex = 23
        Me.CheckBox_InsertReturnBetweenBytes.Text = "Insert a Return between bytes"
        Me.CheckBox_InsertReturnBetweenBytes.UseVisualStyleBackColor = True
        '
        'CheckBox_InsertCommaBetweenBytes
        '
        Me.CheckBox_InsertCommaBetweenBytes.AutoSize = True
        Me.CheckBox_InsertCommaBetweenBytes.Location = New System.Drawing.Point(16, 90)
        Me.CheckBox_InsertCommaBetweenBytes.Name = "CheckBox_InsertCommaBetweenBytes"
        Me.CheckBox_InsertCommaBetweenBytes.Size = New System.Drawing.Size(223, 21)
        Me.CheckBox_InsertCommaBetweenBytes.TabIndex = 22
        Me.CheckBox_InsertCommaBetweenBytes.Text = "Insert a Comma between bytes"
        Me.CheckBox_InsertCommaBetweenBytes.UseVisualStyleBackColor = True
        '
        'CheckBox_InsertTabBetweenBytes
        '
        Me.CheckBox_InsertTabBetweenBytes.AutoSize = True
        Me.CheckBox_InsertTabBetweenBytes.Location = New System.Drawing.Point(16, 63)
        Me.CheckBox_InsertTabBetweenBytes.Name = "CheckBox_InsertTabBetweenBytes"
        Me.CheckBox_InsertTabBetweenBytes.Size = New System.Drawing.Size(203, 21)
        Me.CheckBox_InsertTabBetweenBytes.TabIndex = 21
        Me.CheckBox_InsertTabBetweenBytes.Text = "Insert a TAB between bytes"
        Me.CheckBox_InsertTabBetweenBytes.UseVisualStyleBackColor = True
        '
        'CheckBox_InsertSpaceBetweenBytes
        '
        Me.CheckBox_InsertSpaceBetweenBytes.AutoSize = True
        Me.CheckBox_InsertSpaceBetweenBytes.Location = New System.Drawing.Point(16, 34)
        Me.CheckBox_InsertSpaceBetweenBytes.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_InsertSpaceBetweenBytes.Name = "CheckBox_InsertSpaceBetweenBytes"
        Me.CheckBox_InsertSpaceBetweenBytes.Size = New System.Drawing.Size(204, 21)
        Me.CheckBox_InsertSpaceBetweenBytes.TabIndex = 20
        Me.CheckBox_InsertSpaceBetweenBytes.Text = "Insert Space between bytes"
        Me.CheckBox_InsertSpaceBetweenBytes.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Time_Stamp)
        Me.GroupBox3.Controls.Add(Me.RS232_DisplayReadData_Check)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 19)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(345, 101)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Output"
        '
        'CheckBox_Time_Stamp
        '
        Me.CheckBox_Time_Stamp.AutoSize = True
        Me.CheckBox_Time_Stamp.Location = New System.Drawing.Point(16, 62)
        Me.CheckBox_Time_Stamp.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Time_Stamp.Name = "CheckBox_Time_Stamp"
        Me.CheckBox_Time_Stamp.Size = New System.Drawing.Size(133, 21)
        Me.CheckBox_Time_Stamp.TabIndex = 19
        Me.CheckBox_Time_Stamp.Text = "Data Timestamp"
        Me.CheckBox_Time_Stamp.UseVisualStyleBackColor = True
        Me.CheckBox_Time_Stamp.Visible = False
        '
        'RS232_DisplayReadData_Check
        '
        Me.RS232_DisplayReadData_Check.AutoSize = True
        Me.RS232_DisplayReadData_Check.Location = New System.Drawing.Point(16, 33)
        Me.RS232_DisplayReadData_Check.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_DisplayReadData_Check.Name = "RS232_DisplayReadData_Check"
        Me.RS232_DisplayReadData_Check.Size = New System.Drawing.Size(179, 21)
        Me.RS232_DisplayReadData_Check.TabIndex = 18
        Me.RS232_DisplayReadData_Check.Text = "Display read data bytes"
        Me.RS232_DisplayReadData_Check.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.RadioButton_Integer_Read_Format)
        Me.GroupBox2.Controls.Add(Me.RadioButton_ASCII_Read_Format)
        Me.GroupBox2.Controls.Add(Me.RadioButton_Hexadecimal_Read_Format)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 141)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(345, 142)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Data Format"
        '
        'RadioButton_Integer_Read_Format
        '
        Me.RadioButton_Integer_Read_Format.AutoSize = True
        Me.RadioButton_Integer_Read_Format.Location = New System.Drawing.Point(16, 97)
        Me.RadioButton_Integer_Read_Format.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton_Integer_Read_Format.Name = "RadioButton_Integer_Read_Format"
        Me.RadioButton_Integer_Read_Format.Size = New System.Drawing.Size(73, 21)
        Me.RadioButton_Integer_Read_Format.TabIndex = 2
        Me.RadioButton_Integer_Read_Format.Text = "Integer"
        Me.RadioButton_Integer_Read_Format.UseVisualStyleBackColor = True
        '
        'RadioButton_ASCII_Read_Format
        '
        Me.RadioButton_ASCII_Read_Format.AutoSize = True
        Me.RadioButton_ASCII_Read_Format.Location = New System.Drawing.Point(15, 68)
        Me.RadioButton_ASCII_Read_Format.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton_ASCII_Read_Format.Name = "RadioButton_ASCII_Read_Format"
        Me.RadioButton_ASCII_Read_Format.Size = New System.Drawing.Size(62, 21)
        Me.RadioButton_ASCII_Read_Format.TabIndex = 1
        Me.RadioButton_ASCII_Read_Format.Text = "ASCII"
        Me.RadioButton_ASCII_Read_Format.UseVisualStyleBackColor = True
        '
        'RadioButton_Hexadecimal_Read_Format
        '
        Me.RadioButton_Hexadecimal_Read_Format.AutoSize = True
        Me.RadioButton_Hexadecimal_Read_Format.Checked = True
        Me.RadioButton_Hexadecimal_Read_Format.Location = New System.Drawing.Point(16, 39)
        Me.RadioButton_Hexadecimal_Read_Format.Margin = New System.Windows.Forms.Padding(4)
        Me.RadioButton_Hexadecimal_Read_Format.Name = "RadioButton_Hexadecimal_Read_Format"
        Me.RadioButton_Hexadecimal_Read_Format.Size = New System.Drawing.Size(109, 21)
        Me.RadioButton_Hexadecimal_Read_Format.TabIndex = 0
        Me.RadioButton_Hexadecimal_Read_Format.TabStop = True
        Me.RadioButton_Hexadecimal_Read_Format.Text = "Hexadecimal"
        Me.RadioButton_Hexadecimal_Read_Format.UseVisualStyleBackColor = True
        '
        'GroupBox_Handshake
        '
        Me.GroupBox_Handshake.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Handshake.Controls.Add(Me.Label10)
        Me.GroupBox_Handshake.Controls.Add(Me.Flag_RI)
        Me.GroupBox_Handshake.Controls.Add(Me.Label9)
        Me.GroupBox_Handshake.Controls.Add(Me.Label8)
        Me.GroupBox_Handshake.Controls.Add(Me.Label7)
        Me.GroupBox_Handshake.Controls.Add(Me.Flag_DSR)
        Me.GroupBox_Handshake.Controls.Add(Me.Flag_CTS)
        Me.GroupBox_Handshake.Controls.Add(Me.Flag_CD)
        Me.GroupBox_Handshake.Controls.Add(Me.CheckBox_DTR)
        Me.GroupBox_Handshake.Controls.Add(Me.CheckBox_RTS)
        Me.GroupBox_Handshake.Location = New System.Drawing.Point(14, 157)
        Me.GroupBox_Handshake.Name = "GroupBox_Handshake"
        Me.GroupBox_Handshake.Size = New System.Drawing.Size(593, 57)
        Me.GroupBox_Handshake.TabIndex = 6
        Me.GroupBox_Handshake.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(306, 26)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(23, 17)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "RI"
        '
        'Flag_RI
        '
        Me.Flag_RI.BackColor = System.Drawing.Color.DimGray
        Me.Flag_RI.Location = New System.Drawing.Point(283, 24)
        Me.Flag_RI.Name = "Flag_RI"
        Me.Flag_RI.Size = New System.Drawing.Size(16, 22)
        Me.Flag_RI.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(228, 26)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 17)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "CDC"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(148, 26)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 17)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "CTS"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(69, 26)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 17)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "DSR"
        '
        'Flag_DSR
        '
        Me.Flag_DSR.BackColor = System.Drawing.Color.DimGray
        Me.Flag_DSR.Location = New System.Drawing.Point(46, 24)
        Me.Flag_DSR.Name = "Flag_DSR"
        Me.Flag_DSR.Size = New System.Drawing.Size(16, 22)
        Me.Flag_DSR.TabIndex = 2
        '
        'Flag_CTS
        '
        Me.Flag_CTS.BackColor = System.Drawing.Color.DimGray
        Me.Flag_CTS.Location = New System.Drawing.Point(125, 24)
        Me.Flag_CTS.Name = "Flag_CTS"
        Me.Flag_CTS.Size = New System.Drawing.Size(16, 22)
        Me.Flag_CTS.TabIndex = 3
        '
        'Flag_CD
        '
        Me.Flag_CD.BackColor = System.Drawing.Color.DimGray
        Me.Flag_CD.Location = New System.Drawing.Point(205, 24)
        Me.Flag_CD.Name = "Flag_CD"
        Me.Flag_CD.Size = New System.Drawing.Size(16, 22)
        Me.Flag_CD.TabIndex = 4
        '
        'CheckBox_DTR
        '
        Me.CheckBox_DTR.AutoSize = True
        Me.CheckBox_DTR.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_DTR.Location = New System.Drawing.Point(414, 24)
        Me.CheckBox_DTR.Name = "CheckBox_DTR"
        Me.CheckBox_DTR.Size = New System.Drawing.Size(62, 21)
        Me.CheckBox_DTR.TabIndex = 2
        Me.CheckBox_DTR.Text = "DTR"
        Me.CheckBox_DTR.UseVisualStyleBackColor = True
        '
        'CheckBox_RTS
        '
        Me.CheckBox_RTS.AutoSize = True
        Me.CheckBox_RTS.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_RTS.Location = New System.Drawing.Point(498, 25)
        Me.CheckBox_RTS.Name = "CheckBox_RTS"
        Me.CheckBox_RTS.Size = New System.Drawing.Size(61, 21)
        Me.CheckBox_RTS.TabIndex = 3
        Me.CheckBox_RTS.Text = "RTS"
        Me.CheckBox_RTS.UseVisualStyleBackColor = True
        '
        'GroupBox_WriteText
        '
        Me.GroupBox_WriteText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_WriteText.Controls.Add(Me.Text_TX_Message)
        Me.GroupBox_WriteText.Controls.Add(Me.RS232_Send_Button)
        Me.GroupBox_WriteText.Location = New System.Drawing.Point(14, 13)
        Me.GroupBox_WriteText.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox_WriteText.Name = "GroupBox_WriteText"
        Me.GroupBox_WriteText.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox_WriteText.Size = New System.Drawing.Size(592, 137)
        Me.GroupBox_WriteText.TabIndex = 1
        Me.GroupBox_WriteText.TabStop = False
        Me.GroupBox_WriteText.Text = "Send Message"
        '
        'Text_TX_Message
        '
        Me.Text_TX_Message.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_TX_Message.BackColor = System.Drawing.SystemColors.Window
        Me.Text_TX_Message.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text_TX_Message.Location = New System.Drawing.Point(6, 32)
        Me.Text_TX_Message.Margin = New System.Windows.Forms.Padding(4)
        Me.Text_TX_Message.Multiline = True
        Me.Text_TX_Message.Name = "Text_TX_Message"
        Me.Text_TX_Message.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Text_TX_Message.Size = New System.Drawing.Size(576, 60)
        Me.Text_TX_Message.TabIndex = 1
        '
        'RS232_Send_Button
        '
        Me.RS232_Send_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RS232_Send_Button.Location = New System.Drawing.Point(482, 100)
        Me.RS232_Send_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.RS232_Send_Button.Name = "RS232_Send_Button"
        Me.RS232_Send_Button.Size = New System.Drawing.Size(100, 28)
        Me.RS232_Send_Button.TabIndex = 0
        Me.RS232_Send_Button.Text = "&Send"
        Me.RS232_Send_Button.UseVisualStyleBackColor = True
        '
        'GroupBox_read_Message
        '
        Me.GroupBox_read_Message.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_read_Message.Controls.Add(Me.Text_RX_Message)
        Me.GroupBox_read_Message.Location = New System.Drawing.Point(14, 221)
        Me.GroupBox_read_Message.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox_read_Message.Name = "GroupBox_read_Message"
        Me.GroupBox_read_Message.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox_read_Message.Size = New System.Drawing.Size(592, 418)
        Me.GroupBox_read_Message.TabIndex = 5
        Me.GroupBox_read_Message.TabStop = False
        Me.GroupBox_read_Message.Text = "Read Message"
        '
        'Text_RX_Message
        '
        Me.Text_RX_Message.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Text_RX_Message.BackColor = System.Drawing.SystemColors.Window
        Me.Text_RX_Message.Location = New System.Drawing.Point(6, 33)
        Me.Text_RX_Message.Name = "Text_RX_Message"
        Me.Text_RX_Message.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.Text_RX_Message.Size = New System.Drawing.Size(579, 378)
        Me.Text_RX_Message.TabIndex = 6
        Me.Text_RX_Message.Text = ""
        '
        'SerialPort1
        '
        Me.SerialPort1.ReadBufferSize = 32000
        Me.SerialPort1.ReadTimeout = 1000
        Me.SerialPort1.WriteBufferSize = 32000
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 13)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Size :"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(68, 25)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(67, 22)
        Me.TextBox1.TabIndex = 17
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'RS232_Terminal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1012, 733)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "RS232_Terminal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.PortSetting.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1_Communication_Settings.ResumeLayout(False)
        Me.GroupBox1_Communication_Settings.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox_Write_Buffer.ResumeLayout(False)
        Me.GroupBox_Write_Buffer.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox_Parser.ResumeLayout(False)
        Me.GroupBox_Parser.PerformLayout()
        Me.GroupBox_Read_Buffer.ResumeLayout(False)
        Me.GroupBox_Read_Buffer.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox_Handshake.ResumeLayout(False)
        Me.GroupBox_Handshake.PerformLayout()
        Me.GroupBox_WriteText.ResumeLayout(False)
        Me.GroupBox_WriteText.PerformLayout()
        Me.GroupBox_read_Message.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_ClosePort As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_OpenPort As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox_WriteText As System.Windows.Forms.GroupBox
    Friend WithEvents PortSetting As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents StatusMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Text_TX_Message As System.Windows.Forms.TextBox
    Friend WithEvents RS232_Send_Button As System.Windows.Forms.Button
    Friend WithEvents ToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RS232_DisplayReadData_Check As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_Integer_Read_Format As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ASCII_Read_Format As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Hexadecimal_Read_Format As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_Write_Buffer As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RS232_WriteBufferSize As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_Read_Buffer As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RS232_ReadBufferSize As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckBox_InsertSpaceBetweenBytes As System.Windows.Forms.CheckBox
    Friend WithEvents ActionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_OpenPort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_ClosePort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_ClearTXBuffer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_ClearRXBuffer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ASCIITableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox_Clear_TX_BufferAsSent As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_Parser As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_DataPacketLenght As System.Windows.Forms.TextBox
    Friend WithEvents Label_Packet_Size As System.Windows.Forms.Label
    Friend WithEvents TextBox_StartPacket_Byte As System.Windows.Forms.TextBox
    Friend WithEvents Label_Start_Byte As System.Windows.Forms.Label
    Friend WithEvents CheckBox_EnableDataFormatParser As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Strart_Byte As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_PacketSize As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Send_As_You_Type As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_read_Message As System.Windows.Forms.GroupBox
    Friend WithEvents DataConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshPortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1_Communication_Settings As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RS232_Handshake As System.Windows.Forms.ComboBox
    Friend WithEvents RS232_Parity As System.Windows.Forms.ComboBox
    Friend WithEvents RS232_StopBits As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RS232_DataBits As System.Windows.Forms.ComboBox
    Friend WithEvents RS232_BaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RS232_PortName As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_InsertTabBetweenBytes As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_InsertReturnBetweenBytes As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_InsertCommaBetweenBytes As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_Int_Write_Format As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ASCII_Write_Format As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Hex_Write_Format As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Auto_Send As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Auto_Send_Value As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Auto_Send_Beep As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Auto_Send As System.Windows.Forms.Label
    Friend WithEvents Timer_Auto_Send As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem_SaveLogData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenLogDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Text_RX_Message As System.Windows.Forms.RichTextBox
    Friend WithEvents CheckBox_Echo_Sent_Data As System.Windows.Forms.CheckBox
    Friend WithEvents SetingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InterfaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox_Carriage_Return As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Time_Stamp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_RTS As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DTR As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_Handshake As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearCountersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatisticsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Flag_DSR As System.Windows.Forms.TextBox
    Friend WithEvents Flag_CTS As System.Windows.Forms.TextBox
    Friend WithEvents Flag_CD As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Flag_RI As System.Windows.Forms.TextBox

End Class
