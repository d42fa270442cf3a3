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
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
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
        Me.CheckBox_Start_Byte_I = New System.Windows.Forms.CheckBox
        Me.TextBox_StartPacket_Byte_I = New System.Windows.Forms.TextBox
        Me.Label_Start_Byte_I = New System.Windows.Forms.Label
        Me.CheckBox_EnableDataFormatParser = New System.Windows.Forms.CheckBox
        Me.TextBox_DataPacketLength = New System.Windows.Forms.TextBox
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
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Text_TX_Message = New System.Windows.Forms.TextBox
        Me.RS232_Send_Button = New System.Windows.Forms.Button
        Me.fast_RX_Text = New FastColoredTextBoxNS.FastColoredTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DSR_LED_GREEN = New System.Windows.Forms.Panel
        Me.CTS_LED_GREEN = New System.Windows.Forms.Panel
        Me.DCD_LED_GREEN = New System.Windows.Forms.Panel
        Me.RI_LED_GREEN = New System.Windows.Forms.Panel
        Me.ImportFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem_Terminal_Mode = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoscrollRXDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Hide_Ack_Signals_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripButton_Refresh = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip_Reset_Port = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TabsToolStrip_Hide_Setting_Tabs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_TX_Clean = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_RX_Clean = New System.Windows.Forms.ToolStripButton
        Me.CheckBox_Append_Carriage_Return = New System.Windows.Forms.CheckBox
        Me.CheckBox_Append_New_Line_Feed = New System.Windows.Forms.CheckBox
        Me.Label_Auto_Repeat = New System.Windows.Forms.Label
        Me.TextBox_Auto_Repeat = New System.Windows.Forms.TextBox
        Me.Label_Start_Byte_II = New System.Windows.Forms.Label
        Me.TextBox_StartPacket_Byte_II = New System.Windows.Forms.TextBox
        Me.CheckBox_Start_Byte_II = New System.Windows.Forms.CheckBox
        Me.Label_Parser_Data_Format = New System.Windows.Forms.Label
        Me.ComboBox_Parser_Data_Format = New System.Windows.Forms.ComboBox
        Me.CheckBox_Enable_Auto_Response = New System.Windows.Forms.CheckBox
        Me.Label_Auto_Response = New System.Windows.Forms.Label
        Me.TextBox_Auto_Response = New System.Windows.Forms.TextBox
        Me.CheckBox_TX_RX_Prefix = New System.Windows.Forms.CheckBox
        Me.CheckBox_Write_Signal_Events = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox_Ignore_ASCII_Symbol = New System.Windows.Forms.CheckBox
        Me.CheckBox_Ignore_CR = New System.Windows.Forms.CheckBox
        Me.CheckBox_Ignore_LF = New System.Windows.Forms.CheckBox
        Me.CheckBox_Delete_RX_Buffer_ASCII_Code = New System.Windows.Forms.CheckBox
        Me.CheckBox_Delete_by_ASCII_Code_XXX = New System.Windows.Forms.CheckBox
        Me.TextBox_Clear_RX_Buffer_ASCII_Code = New System.Windows.Forms.TextBox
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
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox_Handshake.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ActionToolStripMenuItem, Me.ToolToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1012, 28)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripMenuItem_SaveLogData, Me.OpenLogDataToolStripMenuItem, Me.ImportFileToolStripMenuItem, Me.ToolStripMenuItem2, Me.ExitToolStripMenuItem})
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
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InterfaceToolStripMenuItem, Me.ToolStripMenuItem_Terminal_Mode, Me.AutoscrollRXDataToolStripMenuItem, Me.Hide_Ack_Signals_ToolStripMenuItem})
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(74, 24)
        Me.SettingsToolStripMenuItem.Text = "&Settings"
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
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_ClosePort, Me.ToolStripSeparator1, Me.ToolStripButton_OpenPort, Me.ToolStripButton_Refresh, Me.ToolStrip_Reset_Port, Me.ToolStripSeparator2, Me.TabsToolStrip_Hide_Setting_Tabs, Me.ToolStripSeparator3, Me.ToolStripButton_TX_Clean, Me.ToolStripButton_RX_Clean})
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox5)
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
        Me.GroupBox8.Controls.Add(Me.Label_Auto_Repeat)
        Me.GroupBox8.Controls.Add(Me.TextBox_Auto_Repeat)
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
        Me.GroupBox6.Controls.Add(Me.CheckBox_Append_Carriage_Return)
        Me.GroupBox6.Controls.Add(Me.CheckBox_Append_New_Line_Feed)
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
        Me.GroupBox_Parser.Controls.Add(Me.CheckBox_Start_Byte_II)
        Me.GroupBox_Parser.Controls.Add(Me.TextBox_StartPacket_Byte_II)
        Me.GroupBox_Parser.Controls.Add(Me.Label_Start_Byte_II)
        Me.GroupBox_Parser.Controls.Add(Me.ComboBox_Parser_Data_Format)
        Me.GroupBox_Parser.Controls.Add(Me.Label_Parser_Data_Format)
        Me.GroupBox_Parser.Controls.Add(Me.CheckBox_Enable_Auto_Response)
        Me.GroupBox_Parser.Controls.Add(Me.TextBox_Auto_Response)
        Me.GroupBox_Parser.Controls.Add(Me.Label_Auto_Response)
        Me.GroupBox_Parser.Controls.Add(Me.CheckBox_PacketSize)
        Me.GroupBox_Parser.Controls.Add(Me.CheckBox_Start_Byte_I)
        Me.GroupBox_Parser.Controls.Add(Me.TextBox_StartPacket_Byte_I)
        Me.GroupBox_Parser.Controls.Add(Me.Label_Start_Byte_I)
        Me.GroupBox_Parser.Controls.Add(Me.CheckBox_EnableDataFormatParser)
        Me.GroupBox_Parser.Controls.Add(Me.TextBox_DataPacketLength)
        Me.GroupBox_Parser.Controls.Add(Me.Label_Packet_Size)
        Me.GroupBox_Parser.Location = New System.Drawing.Point(8, 141)
        Me.GroupBox_Parser.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox_Parser.Name = "GroupBox_Parser"
        Me.GroupBox_Parser.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox_Parser.Size = New System.Drawing.Size(345, 310)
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
        'CheckBox_Start_Byte_I
        '
        Me.CheckBox_Start_Byte_I.AutoSize = True
        Me.CheckBox_Start_Byte_I.Location = New System.Drawing.Point(209, 108)
        Me.CheckBox_Start_Byte_I.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox_Start_Byte_I.Name = "CheckBox_Start_Byte_I"
        Me.CheckBox_Start_Byte_I.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox_Start_Byte_I.TabIndex = 25
        Me.CheckBox_Start_Byte_I.Text = "Active"
        Me.CheckBox_Start_Byte_I.UseVisualStyleBackColor = True
        '
        'TextBox_StartPacket_Byte_I
        '
        Me.TextBox_StartPacket_Byte_I.AccessibleDescription = ""
        Me.TextBox_StartPacket_Byte_I.Location = New System.Drawing.Point(127, 106)
        Me.TextBox_StartPacket_Byte_I.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox_StartPacket_Byte_I.Name = "TextBox_StartPacket_Byte_I"
        Me.TextBox_StartPacket_Byte_I.Size = New System.Drawing.Size(73, 22)
        Me.TextBox_StartPacket_Byte_I.TabIndex = 22
        '
        'Label_Start_Byte_I
        '
        Me.Label_Start_Byte_I.AutoSize = True
        Me.Label_Start_Byte_I.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Start_Byte_I.Location = New System.Drawing.Point(16, 111)
        Me.Label_Start_Byte_I.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Start_Byte_I.Name = "Label_Start_Byte_I"
        Me.Label_Start_Byte_I.Size = New System.Drawing.Size(90, 17)
        Me.Label_Start_Byte_I.TabIndex = 21
        Me.Label_Start_Byte_I.Text = "Start Byte I :"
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
        'TextBox_DataPacketLength
        '
        Me.TextBox_DataPacketLength.Location = New System.Drawing.Point(127, 49)
        Me.TextBox_DataPacketLength.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox_DataPacketLength.Name = "TextBox_DataPacketLength"
        Me.TextBox_DataPacketLength.Size = New System.Drawing.Size(73, 22)
        Me.TextBox_DataPacketLength.TabIndex = 19
        Me.TextBox_DataPacketLength.Text = "1"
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
        Me.TabPage4.Controls.Add(Me.GroupBox4)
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
        Me.GroupBox3.Controls.Add(Me.CheckBox_TX_RX_Prefix)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Write_Signal_Events)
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
        Me.GroupBox_Handshake.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_Handshake.Controls.Add(Me.DCD_LED_GREEN)
        Me.GroupBox_Handshake.Controls.Add(Me.CTS_LED_GREEN)
        Me.GroupBox_Handshake.Controls.Add(Me.DSR_LED_GREEN)
        Me.GroupBox_Handshake.Controls.Add(Me.RI_LED_GREEN)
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
        Me.GroupBox_Handshake.Location = New System.Drawing.Point(14, 590)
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
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.Panel1)
        Me.GroupBox5.Controls.Add(Me.Text_TX_Message)
        Me.GroupBox5.Controls.Add(Me.RS232_Send_Button)
        Me.GroupBox5.Location = New System.Drawing.Point(14, 13)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(592, 570)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Send / Read Message"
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
        'fast_RX_Text
        '
        Me.fast_RX_Text.BackColor = System.Drawing.SystemColors.Window
        Me.fast_RX_Text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fast_RX_Text.Location = New System.Drawing.Point(0, 0)
        Me.fast_RX_Text.Name = "fast_RX_Text"
        Me.fast_RX_Text.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.fast_RX_Text.Size = New System.Drawing.Size(576, 412)
        Me.fast_RX_Text.TabIndex = 6
        Me.fast_RX_Text.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.fast_RX_Text)
        Me.Panel1.Location = New System.Drawing.Point(7, 151)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(576, 412)
        Me.Panel1.TabIndex = 2
        '
        'DSR_LED_GREEN
        '
        Me.DSR_LED_GREEN.BackColor = System.Drawing.Color.Lime
        Me.DSR_LED_GREEN.Location = New System.Drawing.Point(46, 24)
        Me.DSR_LED_GREEN.Name = "DSR_LED_GREEN"
        Me.DSR_LED_GREEN.Size = New System.Drawing.Size(16, 22)
        Me.DSR_LED_GREEN.TabIndex = 29
        Me.DSR_LED_GREEN.Visible = False
        '
        'CTS_LED_GREEN
        '
        Me.CTS_LED_GREEN.BackColor = System.Drawing.Color.Lime
        Me.CTS_LED_GREEN.Location = New System.Drawing.Point(125, 24)
        Me.CTS_LED_GREEN.Name = "CTS_LED_GREEN"
        Me.CTS_LED_GREEN.Size = New System.Drawing.Size(16, 22)
        Me.CTS_LED_GREEN.TabIndex = 30
        Me.CTS_LED_GREEN.Visible = False
        '
        'DCD_LED_GREEN
        '
        Me.DCD_LED_GREEN.BackColor = System.Drawing.Color.Lime
        Me.DCD_LED_GREEN.Location = New System.Drawing.Point(205, 24)
        Me.DCD_LED_GREEN.Name = "DCD_LED_GREEN"
        Me.DCD_LED_GREEN.Size = New System.Drawing.Size(16, 22)
        Me.DCD_LED_GREEN.TabIndex = 31
        Me.DCD_LED_GREEN.Visible = False
        '
        'RI_LED_GREEN
        '
        Me.RI_LED_GREEN.BackColor = System.Drawing.Color.Lime
        Me.RI_LED_GREEN.Location = New System.Drawing.Point(283, 24)
        Me.RI_LED_GREEN.Name = "RI_LED_GREEN"
        Me.RI_LED_GREEN.Size = New System.Drawing.Size(16, 22)
        Me.RI_LED_GREEN.TabIndex = 32
        Me.RI_LED_GREEN.Visible = False
        '
        'ImportFileToolStripMenuItem
        '
        Me.ImportFileToolStripMenuItem.Name = "ImportFileToolStripMenuItem"
        Me.ImportFileToolStripMenuItem.Size = New System.Drawing.Size(188, 24)
        Me.ImportFileToolStripMenuItem.Text = "&Import File..."
        '
        'ToolStripMenuItem_Terminal_Mode
        '
        Me.ToolStripMenuItem_Terminal_Mode.Name = "ToolStripMenuItem_Terminal_Mode"
        Me.ToolStripMenuItem_Terminal_Mode.Size = New System.Drawing.Size(210, 24)
        Me.ToolStripMenuItem_Terminal_Mode.Text = "&Terminal Mode"
        '
        'AutoscrollRXDataToolStripMenuItem
        '
        Me.AutoscrollRXDataToolStripMenuItem.Name = "AutoscrollRXDataToolStripMenuItem"
        Me.AutoscrollRXDataToolStripMenuItem.Size = New System.Drawing.Size(210, 24)
        Me.AutoscrollRXDataToolStripMenuItem.Text = "&Autoscroll RX Data"
        '
        'Hide_Ack_Signals_ToolStripMenuItem
        '
        Me.Hide_Ack_Signals_ToolStripMenuItem.Name = "Hide_Ack_Signals_ToolStripMenuItem"
        Me.Hide_Ack_Signals_ToolStripMenuItem.Size = New System.Drawing.Size(210, 24)
        Me.Hide_Ack_Signals_ToolStripMenuItem.Text = "&Hide Ack Signals"
        '
        'ToolStripButton_Refresh
        '
        Me.ToolStripButton_Refresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_Refresh.Name = "ToolStripButton_Refresh"
        Me.ToolStripButton_Refresh.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripButton_Refresh.Text = "Refresh"
        Me.ToolStripButton_Refresh.ToolTipText = "Refresh Port List"
        '
        'ToolStrip_Reset_Port
        '
        Me.ToolStrip_Reset_Port.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStrip_Reset_Port.Name = "ToolStrip_Reset_Port"
        Me.ToolStrip_Reset_Port.Size = New System.Drawing.Size(40, 22)
        Me.ToolStrip_Reset_Port.Text = "Reset"
        Me.ToolStrip_Reset_Port.ToolTipText = "Reset Serial Port"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'TabsToolStrip_Hide_Setting_Tabs
        '
        Me.TabsToolStrip_Hide_Setting_Tabs.CheckOnClick = True
        Me.TabsToolStrip_Hide_Setting_Tabs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TabsToolStrip_Hide_Setting_Tabs.Name = "TabsToolStrip_Hide_Setting_Tabs"
        Me.TabsToolStrip_Hide_Setting_Tabs.Size = New System.Drawing.Size(72, 22)
        Me.TabsToolStrip_Hide_Setting_Tabs.Text = "Hide Tabs"
        Me.TabsToolStrip_Hide_Setting_Tabs.ToolTipText = "Hide the Setting Tabs while the Port is open"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_TX_Clean
        '
        Me.ToolStripButton_TX_Clean.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_TX_Clean.Name = "ToolStripButton_TX_Clean"
        Me.ToolStripButton_TX_Clean.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripButton_TX_Clean.Text = "Clear TX"
        Me.ToolStripButton_TX_Clean.ToolTipText = "Clear TX Buffer"
        '
        'ToolStripButton_RX_Clean
        '
        Me.ToolStripButton_RX_Clean.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButton_RX_Clean.Name = "ToolStripButton_RX_Clean"
        Me.ToolStripButton_RX_Clean.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripButton_RX_Clean.Text = "Clear RX"
        Me.ToolStripButton_RX_Clean.ToolTipText = "Clear RX Buffer"
        '
        'CheckBox_Append_Carriage_Return
        '
        Me.CheckBox_Append_Carriage_Return.AutoSize = True
        Me.CheckBox_Append_Carriage_Return.Location = New System.Drawing.Point(220, 67)
        Me.CheckBox_Append_Carriage_Return.Name = "CheckBox_Append_Carriage_Return"
        Me.CheckBox_Append_Carriage_Return.Size = New System.Drawing.Size(95, 21)
        Me.CheckBox_Append_Carriage_Return.TabIndex = 4
        Me.CheckBox_Append_Carriage_Return.Text = "Append CR"
        Me.CheckBox_Append_Carriage_Return.UseVisualStyleBackColor = True
        '
        'CheckBox_Append_New_Line_Feed
        '
        Me.CheckBox_Append_New_Line_Feed.AutoSize = True
        Me.CheckBox_Append_New_Line_Feed.Location = New System.Drawing.Point(220, 95)
        Me.CheckBox_Append_New_Line_Feed.Name = "CheckBox_Append_New_Line_Feed"
        Me.CheckBox_Append_New_Line_Feed.Size = New System.Drawing.Size(93, 21)
        Me.CheckBox_Append_New_Line_Feed.TabIndex = 5
        Me.CheckBox_Append_New_Line_Feed.Text = "Append LF"
        Me.CheckBox_Append_New_Line_Feed.UseVisualStyleBackColor = True
        '
        'Label_Auto_Repeat
        '
        Me.Label_Auto_Repeat.AutoSize = True
        Me.Label_Auto_Repeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Repeat.Location = New System.Drawing.Point(205, 79)
        Me.Label_Auto_Repeat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Auto_Repeat.Name = "Label_Auto_Repeat"
        Me.Label_Auto_Repeat.Size = New System.Drawing.Size(68, 17)
        Me.Label_Auto_Repeat.TabIndex = 19
        Me.Label_Auto_Repeat.Text = "Repeat :"
        '
        'TextBox_Auto_Repeat
        '
        Me.TextBox_Auto_Repeat.Location = New System.Drawing.Point(275, 76)
        Me.TextBox_Auto_Repeat.Name = "TextBox_Auto_Repeat"
        Me.TextBox_Auto_Repeat.Size = New System.Drawing.Size(55, 22)
        Me.TextBox_Auto_Repeat.TabIndex = 5
        '
        'Label_Start_Byte_II
        '
        Me.Label_Start_Byte_II.AutoSize = True
        Me.Label_Start_Byte_II.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Start_Byte_II.Location = New System.Drawing.Point(16, 153)
        Me.Label_Start_Byte_II.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Start_Byte_II.Name = "Label_Start_Byte_II"
        Me.Label_Start_Byte_II.Size = New System.Drawing.Size(103, 17)
        Me.Label_Start_Byte_II.TabIndex = 27
        Me.Label_Start_Byte_II.Text = "Start Byte II :"
        '
        'TextBox_StartPacket_Byte_II
        '
        Me.TextBox_StartPacket_Byte_II.Location = New System.Drawing.Point(127, 150)
        Me.TextBox_StartPacket_Byte_II.Name = "TextBox_StartPacket_Byte_II"
        Me.TextBox_StartPacket_Byte_II.Size = New System.Drawing.Size(73, 22)
        Me.TextBox_StartPacket_Byte_II.TabIndex = 28
        '
        'CheckBox_Start_Byte_II
        '
        Me.CheckBox_Start_Byte_II.AutoSize = True
        Me.CheckBox_Start_Byte_II.Location = New System.Drawing.Point(209, 152)
        Me.CheckBox_Start_Byte_II.Name = "CheckBox_Start_Byte_II"
        Me.CheckBox_Start_Byte_II.Size = New System.Drawing.Size(68, 21)
        Me.CheckBox_Start_Byte_II.TabIndex = 29
        Me.CheckBox_Start_Byte_II.Text = "Active"
        Me.CheckBox_Start_Byte_II.UseVisualStyleBackColor = True
        '
        'Label_Parser_Data_Format
        '
        Me.Label_Parser_Data_Format.AutoSize = True
        Me.Label_Parser_Data_Format.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Parser_Data_Format.Location = New System.Drawing.Point(16, 197)
        Me.Label_Parser_Data_Format.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Parser_Data_Format.Name = "Label_Parser_Data_Format"
        Me.Label_Parser_Data_Format.Size = New System.Drawing.Size(103, 17)
        Me.Label_Parser_Data_Format.TabIndex = 30
        Me.Label_Parser_Data_Format.Text = "Data Format :"
        '
        'ComboBox_Parser_Data_Format
        '
        Me.ComboBox_Parser_Data_Format.FormattingEnabled = True
        Me.ComboBox_Parser_Data_Format.Location = New System.Drawing.Point(127, 193)
        Me.ComboBox_Parser_Data_Format.Name = "ComboBox_Parser_Data_Format"
        Me.ComboBox_Parser_Data_Format.Size = New System.Drawing.Size(150, 24)
        Me.ComboBox_Parser_Data_Format.TabIndex = 31
        '
        'CheckBox_Enable_Auto_Response
        '
        Me.CheckBox_Enable_Auto_Response.AutoSize = True
        Me.CheckBox_Enable_Auto_Response.Location = New System.Drawing.Point(16, 237)
        Me.CheckBox_Enable_Auto_Response.Name = "CheckBox_Enable_Auto_Response"
        Me.CheckBox_Enable_Auto_Response.Size = New System.Drawing.Size(172, 21)
        Me.CheckBox_Enable_Auto_Response.TabIndex = 32
        Me.CheckBox_Enable_Auto_Response.Text = "Enable Auto Response"
        Me.CheckBox_Enable_Auto_Response.UseVisualStyleBackColor = True
        '
        'Label_Auto_Response
        '
        Me.Label_Auto_Response.AutoSize = True
        Me.Label_Auto_Response.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Response.Location = New System.Drawing.Point(16, 271)
        Me.Label_Auto_Response.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label_Auto_Response.Name = "Label_Auto_Response"
        Me.Label_Auto_Response.Size = New System.Drawing.Size(90, 17)
        Me.Label_Auto_Response.TabIndex = 33
        Me.Label_Auto_Response.Text = "Response :"
        '
        'TextBox_Auto_Response
        '
        Me.TextBox_Auto_Response.Location = New System.Drawing.Point(127, 268)
        Me.TextBox_Auto_Response.Name = "TextBox_Auto_Response"
        Me.TextBox_Auto_Response.Size = New System.Drawing.Size(200, 22)
        Me.TextBox_Auto_Response.TabIndex = 34
        '
        'CheckBox_TX_RX_Prefix
        '
        Me.CheckBox_TX_RX_Prefix.AutoSize = True
        Me.CheckBox_TX_RX_Prefix.Location = New System.Drawing.Point(205, 33)
        Me.CheckBox_TX_RX_Prefix.Name = "CheckBox_TX_RX_Prefix"
        Me.CheckBox_TX_RX_Prefix.Size = New System.Drawing.Size(110, 21)
        Me.CheckBox_TX_RX_Prefix.TabIndex = 20
        Me.CheckBox_TX_RX_Prefix.Text = "TX/RX Prefix"
        Me.CheckBox_TX_RX_Prefix.UseVisualStyleBackColor = True
        '
        'CheckBox_Write_Signal_Events
        '
        Me.CheckBox_Write_Signal_Events.AutoSize = True
        Me.CheckBox_Write_Signal_Events.Location = New System.Drawing.Point(205, 62)
        Me.CheckBox_Write_Signal_Events.Name = "CheckBox_Write_Signal_Events"
        Me.CheckBox_Write_Signal_Events.Size = New System.Drawing.Size(120, 21)
        Me.CheckBox_Write_Signal_Events.TabIndex = 21
        Me.CheckBox_Write_Signal_Events.Text = "Signal Events"
        Me.CheckBox_Write_Signal_Events.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.TextBox_Clear_RX_Buffer_ASCII_Code)
        Me.GroupBox4.Controls.Add(Me.CheckBox_Delete_by_ASCII_Code_XXX)
        Me.GroupBox4.Controls.Add(Me.CheckBox_Delete_RX_Buffer_ASCII_Code)
        Me.GroupBox4.Controls.Add(Me.CheckBox_Ignore_LF)
        Me.GroupBox4.Controls.Add(Me.CheckBox_Ignore_CR)
        Me.GroupBox4.Controls.Add(Me.CheckBox_Ignore_ASCII_Symbol)
        Me.GroupBox4.Location = New System.Drawing.Point(7, 472)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(344, 135)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ignore / Clear"
        '
        'CheckBox_Ignore_ASCII_Symbol
        '
        Me.CheckBox_Ignore_ASCII_Symbol.AutoSize = True
        Me.CheckBox_Ignore_ASCII_Symbol.Location = New System.Drawing.Point(16, 24)
        Me.CheckBox_Ignore_ASCII_Symbol.Name = "CheckBox_Ignore_ASCII_Symbol"
        Me.CheckBox_Ignore_ASCII_Symbol.Size = New System.Drawing.Size(190, 21)
        Me.CheckBox_Ignore_ASCII_Symbol.TabIndex = 24
        Me.CheckBox_Ignore_ASCII_Symbol.Text = "Ignore ASCII codes 0-31"
        Me.CheckBox_Ignore_ASCII_Symbol.UseVisualStyleBackColor = True
        '
        'CheckBox_Ignore_CR
        '
        Me.CheckBox_Ignore_CR.AutoSize = True
        Me.CheckBox_Ignore_CR.Location = New System.Drawing.Point(16, 51)
        Me.CheckBox_Ignore_CR.Name = "CheckBox_Ignore_CR"
        Me.CheckBox_Ignore_CR.Size = New System.Drawing.Size(91, 21)
        Me.CheckBox_Ignore_CR.TabIndex = 25
        Me.CheckBox_Ignore_CR.Text = "Ignore CR"
        Me.CheckBox_Ignore_CR.UseVisualStyleBackColor = True
        '
        'CheckBox_Ignore_LF
        '
        Me.CheckBox_Ignore_LF.AutoSize = True
        Me.CheckBox_Ignore_LF.Location = New System.Drawing.Point(140, 51)
        Me.CheckBox_Ignore_LF.Name = "CheckBox_Ignore_LF"
        Me.CheckBox_Ignore_LF.Size = New System.Drawing.Size(89, 21)
        Me.CheckBox_Ignore_LF.TabIndex = 26
        Me.CheckBox_Ignore_LF.Text = "Ignore LF"
        Me.CheckBox_Ignore_LF.UseVisualStyleBackColor = True
        '
        'CheckBox_Delete_RX_Buffer_ASCII_Code
        '
        Me.CheckBox_Delete_RX_Buffer_ASCII_Code.AutoSize = True
        Me.CheckBox_Delete_RX_Buffer_ASCII_Code.Location = New System.Drawing.Point(16, 78)
        Me.CheckBox_Delete_RX_Buffer_ASCII_Code.Name = "CheckBox_Delete_RX_Buffer_ASCII_Code"
        Me.CheckBox_Delete_RX_Buffer_ASCII_Code.Size = New System.Drawing.Size(230, 21)
        Me.CheckBox_Delete_RX_Buffer_ASCII_Code.TabIndex = 27
        Me.CheckBox_Delete_RX_Buffer_ASCII_Code.Text = "Clear RX buffer on DEL (127)"
        Me.CheckBox_Delete_RX_Buffer_ASCII_Code.UseVisualStyleBackColor = True
        '
        'CheckBox_Delete_by_ASCII_Code_XXX
        '
        Me.CheckBox_Delete_by_ASCII_Code_XXX.AutoSize = True
        Me.CheckBox_Delete_by_ASCII_Code_XXX.Location = New System.Drawing.Point(16, 105)
        Me.CheckBox_Delete_by_ASCII_Code_XXX.Name = "CheckBox_Delete_by_ASCII_Code_XXX"
        Me.CheckBox_Delete_by_ASCII_Code_XXX.Size = New System.Drawing.Size(205, 21)
        Me.CheckBox_Delete_by_ASCII_Code_XXX.TabIndex = 28
        Me.CheckBox_Delete_by_ASCII_Code_XXX.Text = "Clear RX buffer on code :"
        Me.CheckBox_Delete_by_ASCII_Code_XXX.UseVisualStyleBackColor = True
        '
        'TextBox_Clear_RX_Buffer_ASCII_Code
        '
        Me.TextBox_Clear_RX_Buffer_ASCII_Code.Location = New System.Drawing.Point(230, 103)
        Me.TextBox_Clear_RX_Buffer_ASCII_Code.Name = "TextBox_Clear_RX_Buffer_ASCII_Code"
        Me.TextBox_Clear_RX_Buffer_ASCII_Code.Size = New System.Drawing.Size(55, 22)
        Me.TextBox_Clear_RX_Buffer_ASCII_Code.TabIndex = 29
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
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox_Handshake.ResumeLayout(False)
        Me.GroupBox_Handshake.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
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
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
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
    Friend WithEvents TextBox_DataPacketLength As System.Windows.Forms.TextBox
    Friend WithEvents Label_Packet_Size As System.Windows.Forms.Label
    Friend WithEvents TextBox_StartPacket_Byte_I As System.Windows.Forms.TextBox
    Friend WithEvents Label_Start_Byte_I As System.Windows.Forms.Label
    Friend WithEvents CheckBox_EnableDataFormatParser As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Start_Byte_I As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_PacketSize As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Send_As_You_Type As System.Windows.Forms.CheckBox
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
    Friend WithEvents fast_RX_Text As FastColoredTextBoxNS.FastColoredTextBox
    Friend WithEvents CheckBox_Echo_Sent_Data As System.Windows.Forms.CheckBox
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DSR_LED_GREEN As System.Windows.Forms.Panel
    Friend WithEvents CTS_LED_GREEN As System.Windows.Forms.Panel
    Friend WithEvents DCD_LED_GREEN As System.Windows.Forms.Panel
    Friend WithEvents RI_LED_GREEN As System.Windows.Forms.Panel
    Friend WithEvents ImportFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_Terminal_Mode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoscrollRXDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hide_Ack_Signals_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_Refresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip_Reset_Port As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabsToolStrip_Hide_Setting_Tabs As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_TX_Clean As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_RX_Clean As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckBox_Append_Carriage_Return As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Append_New_Line_Feed As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Auto_Repeat As System.Windows.Forms.Label
    Friend WithEvents TextBox_Auto_Repeat As System.Windows.Forms.TextBox
    Friend WithEvents Label_Start_Byte_II As System.Windows.Forms.Label
    Friend WithEvents TextBox_StartPacket_Byte_II As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Start_Byte_II As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Parser_Data_Format As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Parser_Data_Format As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_Enable_Auto_Response As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Auto_Response As System.Windows.Forms.Label
    Friend WithEvents TextBox_Auto_Response As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_TX_RX_Prefix As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Write_Signal_Events As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Ignore_ASCII_Symbol As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Ignore_CR As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Ignore_LF As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Delete_RX_Buffer_ASCII_Code As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Delete_by_ASCII_Code_XXX As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_Clear_RX_Buffer_ASCII_Code As System.Windows.Forms.TextBox

End Class
