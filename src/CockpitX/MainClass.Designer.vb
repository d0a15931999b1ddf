Namespace CockpitX
Partial Class MainClass
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainClass))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnunciatorToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SegmentToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GaugesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnunciatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SegmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GaugesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnableAllIOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalysisSerialPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SerialPortContrallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectHardwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FSXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisconnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenSwitchGaurdsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseSwitchGaurdsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartAllTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopAllTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnnunciatorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SegmentDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GaugesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ListViewMain = New System.Windows.Forms.ListView()
        Me.Item = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Description = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderBaud = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderDescription = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TabControlMain = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridViewMain_Annun = New System.Windows.Forms.DataGridView()
        Me.DGID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGEnable = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DGDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGStates = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGIOCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGCard = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridViewSwitches = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.DataGridViewSegmentDisp = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Card = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.DataGridViewGauges = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.NumericUpDownPram = New System.Windows.Forms.NumericUpDown()
        Me.ButtonCMD_SEND = New System.Windows.Forms.Button()
        Me.ButtonPauseDisable = New System.Windows.Forms.Button()
        Me.TextBoxCtrlCode = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TB_MSC_Port_Auto_Throttle_Btn = New System.Windows.Forms.TextBox()
        Me.LabelYAW_DamperAT = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBox_Auto_Throttle_Arm = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TB_MSC_Port_Engine_Starter_2 = New System.Windows.Forms.TextBox()
        Me.LabeEngineStarter_2 = New System.Windows.Forms.Label()
        Me.TB_MSC_Port_Engine_Starter_1 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LabeEngineStarter_1 = New System.Windows.Forms.Label()
        Me.CheckBox_Engine_Starte2 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CheckBox_Engine_Starter1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TB_MSC_Port_YawDamper = New System.Windows.Forms.TextBox()
        Me.LabelYAW_Damper = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.LabelYAW_DamperLB = New System.Windows.Forms.CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TextBoxMonitor = New System.Windows.Forms.TextBox()
        Me.ContextMenuStripSerialMonitor = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveLogFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.StartToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TextBoxZ = New System.Windows.Forms.TextBox()
        Me.TextBoxY = New System.Windows.Forms.TextBox()
        Me.TextBoxX = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelThrottleR = New System.Windows.Forms.Label()
        Me.LabelThrottleL = New System.Windows.Forms.Label()
        Me.TrackBarRudderPositionControl = New System.Windows.Forms.TrackBar()
        Me.TrackBarElevator = New System.Windows.Forms.TrackBar()
        Me.TrackBarAlieronIndicator = New System.Windows.Forms.TrackBar()
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.TrackTrustReverserR = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.TrackTrustReverserL = New System.Windows.Forms.TrackBar()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TextBoxportError = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ButtonSrlDisConect_10 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_10 = New System.Windows.Forms.Button()
        Me.ButtonSrlDisConect_9 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_9 = New System.Windows.Forms.Button()
        Me.ButtonSrlDisConect_8 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_8 = New System.Windows.Forms.Button()
        Me.ButtonSrlDisConect_7 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_7 = New System.Windows.Forms.Button()
        Me.ButtonSrlDisConect_6 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_6 = New System.Windows.Forms.Button()
        Me.ButtonSrlDisConect_5 = New System.Windows.Forms.Button()
        Me.ButtonSrlDisConect_4 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_5 = New System.Windows.Forms.Button()
        Me.ButtonSrlDisConect_3 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_4 = New System.Windows.Forms.Button()
        Me.ButtonSrlDisConect_2 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_3 = New System.Windows.Forms.Button()
        Me.ButtonSrlDisConect_1 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_2 = New System.Windows.Forms.Button()
        Me.ButtonSrlConect_1 = New System.Windows.Forms.Button()
        Me.TimerSegOne = New System.Windows.Forms.Timer(Me.components)
        Me.TimerAnnun = New System.Windows.Forms.Timer(Me.components)
        Me.TimerGauges = New System.Windows.Forms.Timer(Me.components)
        Me.Timerinit = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort2 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort3 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort4 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort5 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort6 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort7 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort8 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort9 = New System.IO.Ports.SerialPort(Me.components)
        Me.SerialPort10 = New System.IO.Ports.SerialPort(Me.components)
        Me.SaveFileDialogSerialMonotor = New System.Windows.Forms.SaveFileDialog()
        Me.Timer_PrimaryContrall = New System.Windows.Forms.Timer(Me.components)
        Me.TimerinitSwitchGaurd = New System.Windows.Forms.Timer(Me.components)
        Me.btnSendCtrl = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControlMain.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridViewMain_Annun, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridViewSwitches, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridViewSegmentDisp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.DataGridViewGauges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.NumericUpDownPram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.ContextMenuStripSerialMonitor.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        CType(Me.TrackBarRudderPositionControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarElevator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarAlieronIndicator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackTrustReverserR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackTrustReverserL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.FSXToolStripMenuItem, Me.TimersToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(925, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnableToolStripMenuItem, Me.NewToolStripMenuItem, Me.ToolStripSeparator4, Me.EnableAllIOToolStripMenuItem, Me.ClearAllToolStripMenuItem, Me.ToolStripSeparator5, Me.SaveToolStripMenuItem, Me.LoadToolStripMenuItem, Me.ToolStripSeparator6, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'EnableToolStripMenuItem
        '
        Me.EnableToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnnunciatorToolStripMenuItem2, Me.SegmentToolStripMenuItem1, Me.GaugesToolStripMenuItem2})
        Me.EnableToolStripMenuItem.Name = "EnableToolStripMenuItem"
        Me.EnableToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.EnableToolStripMenuItem.Text = "Enable"
        '
        'AnnunciatorToolStripMenuItem2
        '
        Me.AnnunciatorToolStripMenuItem2.Name = "AnnunciatorToolStripMenuItem2"
        Me.AnnunciatorToolStripMenuItem2.Size = New System.Drawing.Size(140, 22)
        Me.AnnunciatorToolStripMenuItem2.Text = "Annunciator"
        '
        'SegmentToolStripMenuItem1
        '
        Me.SegmentToolStripMenuItem1.Name = "SegmentToolStripMenuItem1"
        Me.SegmentToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.SegmentToolStripMenuItem1.Text = "Segment"
        '
        'GaugesToolStripMenuItem2
        '
        Me.GaugesToolStripMenuItem2.Name = "GaugesToolStripMenuItem2"
        Me.GaugesToolStripMenuItem2.Size = New System.Drawing.Size(140, 22)
        Me.GaugesToolStripMenuItem2.Text = "Gauges"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnnunciatorToolStripMenuItem, Me.SegmentToolStripMenuItem, Me.GaugesToolStripMenuItem})
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.NewToolStripMenuItem.Text = "Disable"
        '
        'AnnunciatorToolStripMenuItem
        '
        Me.AnnunciatorToolStripMenuItem.Name = "AnnunciatorToolStripMenuItem"
        Me.AnnunciatorToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.AnnunciatorToolStripMenuItem.Text = "Annunciator"
        '
        'SegmentToolStripMenuItem
        '
        Me.SegmentToolStripMenuItem.Name = "SegmentToolStripMenuItem"
        Me.SegmentToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.SegmentToolStripMenuItem.Text = "Segment"
        '
        'GaugesToolStripMenuItem
        '
        Me.GaugesToolStripMenuItem.Name = "GaugesToolStripMenuItem"
        Me.GaugesToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.GaugesToolStripMenuItem.Text = "Gauges"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(143, 6)
        '
        'EnableAllIOToolStripMenuItem
        '
        Me.EnableAllIOToolStripMenuItem.Name = "EnableAllIOToolStripMenuItem"
        Me.EnableAllIOToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.EnableAllIOToolStripMenuItem.Text = "Enable All I/O"
        '
        'ClearAllToolStripMenuItem
        '
        Me.ClearAllToolStripMenuItem.Name = "ClearAllToolStripMenuItem"
        Me.ClearAllToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ClearAllToolStripMenuItem.Text = "Clear all"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(143, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.LoadToolStripMenuItem.Text = "Load"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(143, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnalysisSerialPortToolStripMenuItem, Me.MonitorToolStripMenuItem, Me.ToolStripSeparator2, Me.SerialPortContrallToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ConnectHardwareToolStripMenuItem, Me.StationToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'AnalysisSerialPortToolStripMenuItem
        '
        Me.AnalysisSerialPortToolStripMenuItem.Name = "AnalysisSerialPortToolStripMenuItem"
        Me.AnalysisSerialPortToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.AnalysisSerialPortToolStripMenuItem.Text = "Analysis Serial Port"
        '
        'MonitorToolStripMenuItem
        '
        Me.MonitorToolStripMenuItem.Name = "MonitorToolStripMenuItem"
        Me.MonitorToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.MonitorToolStripMenuItem.Text = "Monitor"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(187, 6)
        '
        'SerialPortContrallToolStripMenuItem
        '
        Me.SerialPortContrallToolStripMenuItem.Name = "SerialPortContrallToolStripMenuItem"
        Me.SerialPortContrallToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.SerialPortContrallToolStripMenuItem.Text = " Port "
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ConnectHardwareToolStripMenuItem
        '
        Me.ConnectHardwareToolStripMenuItem.Name = "ConnectHardwareToolStripMenuItem"
        Me.ConnectHardwareToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ConnectHardwareToolStripMenuItem.Text = "Connect All Hardware"
        '
        'StationToolStripMenuItem
        '
        Me.StationToolStripMenuItem.Name = "StationToolStripMenuItem"
        Me.StationToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.StationToolStripMenuItem.Text = "Station"
        '
        'FSXToolStripMenuItem
        '
        Me.FSXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConnectToolStripMenuItem, Me.DisconnectToolStripMenuItem, Me.ToolStripSeparator7, Me.OpenSwitchGaurdsToolStripMenuItem, Me.CloseSwitchGaurdsToolStripMenuItem})
        Me.FSXToolStripMenuItem.Name = "FSXToolStripMenuItem"
        Me.FSXToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FSXToolStripMenuItem.Text = "FSX"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ConnectToolStripMenuItem.Text = "Connect "
        '
        'DisconnectToolStripMenuItem
        '
        Me.DisconnectToolStripMenuItem.Name = "DisconnectToolStripMenuItem"
        Me.DisconnectToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.DisconnectToolStripMenuItem.Text = "Disconnect"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(178, 6)
        '
        'OpenSwitchGaurdsToolStripMenuItem
        '
        Me.OpenSwitchGaurdsToolStripMenuItem.Name = "OpenSwitchGaurdsToolStripMenuItem"
        Me.OpenSwitchGaurdsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.OpenSwitchGaurdsToolStripMenuItem.Text = "Open Switch Gaurds"
        '
        'CloseSwitchGaurdsToolStripMenuItem
        '
        Me.CloseSwitchGaurdsToolStripMenuItem.Name = "CloseSwitchGaurdsToolStripMenuItem"
        Me.CloseSwitchGaurdsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CloseSwitchGaurdsToolStripMenuItem.Text = "Close Switch Gaurds"
        '
        'TimersToolStripMenuItem
        '
        Me.TimersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartAllTimerToolStripMenuItem, Me.StopAllTimerToolStripMenuItem, Me.ToolStripSeparator3, Me.AnnunciatorToolStripMenuItem1, Me.SegmentDisplayToolStripMenuItem, Me.GaugesToolStripMenuItem1})
        Me.TimersToolStripMenuItem.Name = "TimersToolStripMenuItem"
        Me.TimersToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.TimersToolStripMenuItem.Text = "Timers"
        '
        'StartAllTimerToolStripMenuItem
        '
        Me.StartAllTimerToolStripMenuItem.Name = "StartAllTimerToolStripMenuItem"
        Me.StartAllTimerToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.StartAllTimerToolStripMenuItem.Text = "Start All Timer"
        '
        'StopAllTimerToolStripMenuItem
        '
        Me.StopAllTimerToolStripMenuItem.Name = "StopAllTimerToolStripMenuItem"
        Me.StopAllTimerToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.StopAllTimerToolStripMenuItem.Text = "Stop All Timer"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(159, 6)
        '
        'AnnunciatorToolStripMenuItem1
        '
        Me.AnnunciatorToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem, Me.SoppToolStripMenuItem})
        Me.AnnunciatorToolStripMenuItem1.Name = "AnnunciatorToolStripMenuItem1"
        Me.AnnunciatorToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.AnnunciatorToolStripMenuItem1.Text = "Annunciator"
        '
        'StartToolStripMenuItem
        '
        Me.StartToolStripMenuItem.Name = "StartToolStripMenuItem"
        Me.StartToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.StartToolStripMenuItem.Text = "Start"
        '
        'SoppToolStripMenuItem
        '
        Me.SoppToolStripMenuItem.Name = "SoppToolStripMenuItem"
        Me.SoppToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.SoppToolStripMenuItem.Text = "Stop"
        '
        'SegmentDisplayToolStripMenuItem
        '
        Me.SegmentDisplayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem1, Me.StopToolStripMenuItem})
        Me.SegmentDisplayToolStripMenuItem.Name = "SegmentDisplayToolStripMenuItem"
        Me.SegmentDisplayToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SegmentDisplayToolStripMenuItem.Text = "Segment Display"
        '
        'StartToolStripMenuItem1
        '
        Me.StartToolStripMenuItem1.Name = "StartToolStripMenuItem1"
        Me.StartToolStripMenuItem1.Size = New System.Drawing.Size(98, 22)
        Me.StartToolStripMenuItem1.Text = "Start"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(98, 22)
        Me.StopToolStripMenuItem.Text = "Stop"
        '
        'GaugesToolStripMenuItem1
        '
        Me.GaugesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartToolStripMenuItem2, Me.StopToolStripMenuItem1})
        Me.GaugesToolStripMenuItem1.Name = "GaugesToolStripMenuItem1"
        Me.GaugesToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.GaugesToolStripMenuItem1.Text = "Gauges"
        '
        'StartToolStripMenuItem2
        '
        Me.StartToolStripMenuItem2.Name = "StartToolStripMenuItem2"
        Me.StartToolStripMenuItem2.Size = New System.Drawing.Size(98, 22)
        Me.StartToolStripMenuItem2.Text = "Start"
        '
        'StopToolStripMenuItem1
        '
        Me.StopToolStripMenuItem1.Name = "StopToolStripMenuItem1"
        Me.StopToolStripMenuItem1.Size = New System.Drawing.Size(98, 22)
        Me.StopToolStripMenuItem1.Text = "Stop"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 571)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(925, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.ListViewMain, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControlMain, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 24)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(925, 547)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'ListViewMain
        '
        Me.ListViewMain.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Item, Me.Description, Me.ColumnHeaderBaud, Me.ColumnHeaderDescription})
        Me.ListViewMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListViewMain.Location = New System.Drawing.Point(3, 432)
        Me.ListViewMain.Name = "ListViewMain"
        Me.ListViewMain.Size = New System.Drawing.Size(928, 92)
        Me.ListViewMain.TabIndex = 0
        Me.ListViewMain.UseCompatibleStateImageBehavior = False
        Me.ListViewMain.View = System.Windows.Forms.View.Details
        '
        'Item
        '
        Me.Item.Text = "COCKPIT X PORT NAME"
        Me.Item.Width = 200
        '
        'Description
        '
        Me.Description.Text = "ONLINE RS232 PORT NAME"
        Me.Description.Width = 200
        '
        'ColumnHeaderBaud
        '
        Me.ColumnHeaderBaud.Text = "RS232 BAUD RATES"
        Me.ColumnHeaderBaud.Width = 183
        '
        'ColumnHeaderDescription
        '
        Me.ColumnHeaderDescription.Text = "DESCRIPTION"
        Me.ColumnHeaderDescription.Width = 239
        '
        'TabControlMain
        '
        Me.TabControlMain.Controls.Add(Me.TabPage1)
        Me.TabControlMain.Controls.Add(Me.TabPage2)
        Me.TabControlMain.Controls.Add(Me.TabPage3)
        Me.TabControlMain.Controls.Add(Me.TabPage4)
        Me.TabControlMain.Controls.Add(Me.TabPage5)
        Me.TabControlMain.Controls.Add(Me.TabPage6)
        Me.TabControlMain.Controls.Add(Me.TabPage7)
        Me.TabControlMain.Controls.Add(Me.TabPage8)
        Me.TabControlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlMain.Location = New System.Drawing.Point(3, 3)
        Me.TabControlMain.Name = "TabControlMain"
        Me.TabControlMain.SelectedIndex = 0
        Me.TabControlMain.Size = New System.Drawing.Size(928, 423)
        Me.TabControlMain.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridViewMain_Annun)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(920, 397)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Annunciators"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridViewMain_Annun
        '
        Me.DataGridViewMain_Annun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewMain_Annun.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewMain_Annun.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DGID, Me.DGEnable, Me.DGDescription, Me.DGStates, Me.DGIOCode, Me.DGCard})
        Me.DataGridViewMain_Annun.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataGridViewMain_Annun.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewMain_Annun.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewMain_Annun.Name = "DataGridViewMain_Annun"
        Me.DataGridViewMain_Annun.Size = New System.Drawing.Size(914, 391)
        Me.DataGridViewMain_Annun.TabIndex = 1
        '
        'DGID
        '
        Me.DGID.HeaderText = "ID"
        Me.DGID.Name = "DGID"
        Me.DGID.ReadOnly = True
        Me.DGID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGID.Width = 50
        '
        'DGEnable
        '
        Me.DGEnable.HeaderText = "Enable"
        Me.DGEnable.Name = "DGEnable"
        Me.DGEnable.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGEnable.Width = 50
        '
        'DGDescription
        '
        Me.DGDescription.HeaderText = "Description"
        Me.DGDescription.Name = "DGDescription"
        Me.DGDescription.ReadOnly = True
        Me.DGDescription.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DGDescription.Width = 350
        '
        'DGStates
        '
        Me.DGStates.HeaderText = "States"
        Me.DGStates.Name = "DGStates"
        Me.DGStates.ReadOnly = True
        Me.DGStates.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DGIOCode
        '
        Me.DGIOCode.HeaderText = "I/O Code"
        Me.DGIOCode.Name = "DGIOCode"
        Me.DGIOCode.ReadOnly = True
        Me.DGIOCode.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DGCard
        '
        Me.DGCard.HeaderText = "Card"
        Me.DGCard.Name = "DGCard"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridViewSwitches)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(920, 397)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Switches"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridViewSwitches
        '
        Me.DataGridViewSwitches.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewSwitches.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSwitches.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.Column1})
        Me.DataGridViewSwitches.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataGridViewSwitches.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSwitches.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewSwitches.Name = "DataGridViewSwitches"
        Me.DataGridViewSwitches.Size = New System.Drawing.Size(914, 391)
        Me.DataGridViewSwitches.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Enable"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewCheckBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 350
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "States"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "I/O Code"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column1
        '
        Me.Column1.HeaderText = "Card"
        Me.Column1.Name = "Column1"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridViewSegmentDisp)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(920, 397)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Segment Display"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridViewSegmentDisp
        '
        Me.DataGridViewSegmentDisp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewSegmentDisp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewSegmentDisp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.Card})
        Me.DataGridViewSegmentDisp.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataGridViewSegmentDisp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewSegmentDisp.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewSegmentDisp.Name = "DataGridViewSegmentDisp"
        Me.DataGridViewSegmentDisp.Size = New System.Drawing.Size(914, 391)
        Me.DataGridViewSegmentDisp.TabIndex = 3
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 50
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Enable"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewCheckBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn6.Width = 350
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "States"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "I/O Code"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Card
        '
        Me.Card.HeaderText = "Column2"
        Me.Card.Name = "Card"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.DataGridViewGauges)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(920, 397)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Gauges"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DataGridViewGauges
        '
        Me.DataGridViewGauges.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridViewGauges.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewGauges.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.Column2})
        Me.DataGridViewGauges.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataGridViewGauges.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewGauges.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewGauges.Name = "DataGridViewGauges"
        Me.DataGridViewGauges.Size = New System.Drawing.Size(914, 391)
        Me.DataGridViewGauges.TabIndex = 4
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Enable"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewCheckBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn10.Width = 350
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "States"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "I/O Code"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column2
        '
        Me.Column2.HeaderText = "Card"
        Me.Column2.Name = "Column2"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.NumericUpDownPram)
        Me.TabPage5.Controls.Add(Me.ButtonPauseDisable)
        Me.TabPage5.Controls.Add(Me.ButtonCMD_SEND)
        Me.TabPage5.Controls.Add(Me.btnSendCtrl)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.TextBoxCtrlCode)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(920, 397)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Miscellaneous "
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'NumericUpDownPram
        '
        Me.NumericUpDownPram.Location = New System.Drawing.Point(87, 301)
        Me.NumericUpDownPram.Maximum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDownPram.Name = "NumericUpDownPram"
        Me.NumericUpDownPram.Size = New System.Drawing.Size(41, 20)
        Me.NumericUpDownPram.TabIndex = 7
        '
        'ButtonCMD_SEND
        '
        Me.ButtonCMD_SEND.Location = New System.Drawing.Point(139, 299)
        Me.ButtonCMD_SEND.Name = "ButtonCMD_SEND"
        Me.ButtonCMD_SEND.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCMD_SEND.TabIndex = 6
        Me.ButtonCMD_SEND.Text = "Send"
        Me.ButtonCMD_SEND.UseVisualStyleBackColor = True
        '
        'ButtonPauseDisable
        '
        Me.ButtonPauseDisable.Location = New System.Drawing.Point(258, 298)
        Me.ButtonPauseDisable.Name = "ButtonPauseDisable"
        Me.ButtonPauseDisable.Size = New System.Drawing.Size(111, 23)
        Me.ButtonPauseDisable.TabIndex = 5
        Me.ButtonPauseDisable.Text = "FSX Pause Disable"
        Me.ButtonPauseDisable.UseVisualStyleBackColor = True
        '
        'TextBoxCtrlCode
        '
        Me.TextBoxCtrlCode.Location = New System.Drawing.Point(20, 301)
        Me.TextBoxCtrlCode.Name = "TextBoxCtrlCode"
        Me.TextBoxCtrlCode.Size = New System.Drawing.Size(61, 20)
        Me.TextBoxCtrlCode.TabIndex = 4
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TB_MSC_Port_Auto_Throttle_Btn)
        Me.GroupBox5.Controls.Add(Me.LabelYAW_DamperAT)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.CheckBox_Auto_Throttle_Arm)
        Me.GroupBox5.Location = New System.Drawing.Point(21, 194)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(589, 67)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Auto Throttle"
        '
        'TB_MSC_Port_Auto_Throttle_Btn
        '
        Me.TB_MSC_Port_Auto_Throttle_Btn.Location = New System.Drawing.Point(526, 29)
        Me.TB_MSC_Port_Auto_Throttle_Btn.Name = "TB_MSC_Port_Auto_Throttle_Btn"
        Me.TB_MSC_Port_Auto_Throttle_Btn.Size = New System.Drawing.Size(57, 20)
        Me.TB_MSC_Port_Auto_Throttle_Btn.TabIndex = 4
        Me.TB_MSC_Port_Auto_Throttle_Btn.Text = "0"
        '
        'LabelYAW_DamperAT
        '
        Me.LabelYAW_DamperAT.AutoSize = True
        Me.LabelYAW_DamperAT.Location = New System.Drawing.Point(171, 31)
        Me.LabelYAW_DamperAT.Name = "LabelYAW_DamperAT"
        Me.LabelYAW_DamperAT.Size = New System.Drawing.Size(35, 13)
        Me.LabelYAW_DamperAT.TabIndex = 2
        Me.LabelYAW_DamperAT.Text = "XXXX"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(428, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(92, 13)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "Data Port Number"
        '
        'CheckBox_Auto_Throttle_Arm
        '
        Me.CheckBox_Auto_Throttle_Arm.AutoSize = True
        Me.CheckBox_Auto_Throttle_Arm.Location = New System.Drawing.Point(22, 31)
        Me.CheckBox_Auto_Throttle_Arm.Name = "CheckBox_Auto_Throttle_Arm"
        Me.CheckBox_Auto_Throttle_Arm.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox_Auto_Throttle_Arm.TabIndex = 0
        Me.CheckBox_Auto_Throttle_Arm.Text = "Auto Throttle Arm"
        Me.CheckBox_Auto_Throttle_Arm.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(18, 281)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(107, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Contrall Code Sender"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TB_MSC_Port_Engine_Starter_2)
        Me.GroupBox4.Controls.Add(Me.LabeEngineStarter_2)
        Me.GroupBox4.Controls.Add(Me.TB_MSC_Port_Engine_Starter_1)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.LabeEngineStarter_1)
        Me.GroupBox4.Controls.Add(Me.CheckBox_Engine_Starte2)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.CheckBox_Engine_Starter1)
        Me.GroupBox4.Location = New System.Drawing.Point(21, 98)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(589, 90)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Engine Starter"
        '
        'TB_MSC_Port_Engine_Starter_2
        '
        Me.TB_MSC_Port_Engine_Starter_2.Location = New System.Drawing.Point(526, 55)
        Me.TB_MSC_Port_Engine_Starter_2.Name = "TB_MSC_Port_Engine_Starter_2"
        Me.TB_MSC_Port_Engine_Starter_2.Size = New System.Drawing.Size(57, 20)
        Me.TB_MSC_Port_Engine_Starter_2.TabIndex = 4
        Me.TB_MSC_Port_Engine_Starter_2.Text = "0"
        '
        'LabeEngineStarter_2
        '
        Me.LabeEngineStarter_2.AutoSize = True
        Me.LabeEngineStarter_2.Location = New System.Drawing.Point(171, 57)
        Me.LabeEngineStarter_2.Name = "LabeEngineStarter_2"
        Me.LabeEngineStarter_2.Size = New System.Drawing.Size(35, 13)
        Me.LabeEngineStarter_2.TabIndex = 2
        Me.LabeEngineStarter_2.Text = "XXXX"
        '
        'TB_MSC_Port_Engine_Starter_1
        '
        Me.TB_MSC_Port_Engine_Starter_1.Location = New System.Drawing.Point(526, 29)
        Me.TB_MSC_Port_Engine_Starter_1.Name = "TB_MSC_Port_Engine_Starter_1"
        Me.TB_MSC_Port_Engine_Starter_1.Size = New System.Drawing.Size(57, 20)
        Me.TB_MSC_Port_Engine_Starter_1.TabIndex = 4
        Me.TB_MSC_Port_Engine_Starter_1.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(428, 58)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(92, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Data Port Number"
        '
        'LabeEngineStarter_1
        '
        Me.LabeEngineStarter_1.AutoSize = True
        Me.LabeEngineStarter_1.Location = New System.Drawing.Point(171, 31)
        Me.LabeEngineStarter_1.Name = "LabeEngineStarter_1"
        Me.LabeEngineStarter_1.Size = New System.Drawing.Size(35, 13)
        Me.LabeEngineStarter_1.TabIndex = 2
        Me.LabeEngineStarter_1.Text = "XXXX"
        '
        'CheckBox_Engine_Starte2
        '
        Me.CheckBox_Engine_Starte2.AutoSize = True
        Me.CheckBox_Engine_Starte2.Location = New System.Drawing.Point(22, 57)
        Me.CheckBox_Engine_Starte2.Name = "CheckBox_Engine_Starte2"
        Me.CheckBox_Engine_Starte2.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox_Engine_Starte2.TabIndex = 0
        Me.CheckBox_Engine_Starte2.Text = "Engine Starter_2"
        Me.CheckBox_Engine_Starte2.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(428, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(92, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Data Port Number"
        '
        'CheckBox_Engine_Starter1
        '
        Me.CheckBox_Engine_Starter1.AutoSize = True
        Me.CheckBox_Engine_Starter1.Location = New System.Drawing.Point(22, 31)
        Me.CheckBox_Engine_Starter1.Name = "CheckBox_Engine_Starter1"
        Me.CheckBox_Engine_Starter1.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox_Engine_Starter1.TabIndex = 0
        Me.CheckBox_Engine_Starter1.Text = "Engine Starter_1"
        Me.CheckBox_Engine_Starter1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TB_MSC_Port_YawDamper)
        Me.GroupBox1.Controls.Add(Me.LabelYAW_Damper)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.LabelYAW_DamperLB)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(589, 67)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hydrulics"
        '
        'TB_MSC_Port_YawDamper
        '
        Me.TB_MSC_Port_YawDamper.Location = New System.Drawing.Point(526, 29)
        Me.TB_MSC_Port_YawDamper.Name = "TB_MSC_Port_YawDamper"
        Me.TB_MSC_Port_YawDamper.Size = New System.Drawing.Size(57, 20)
        Me.TB_MSC_Port_YawDamper.TabIndex = 4
        Me.TB_MSC_Port_YawDamper.Text = "0"
        '
        'LabelYAW_Damper
        '
        Me.LabelYAW_Damper.AutoSize = True
        Me.LabelYAW_Damper.Location = New System.Drawing.Point(171, 31)
        Me.LabelYAW_Damper.Name = "LabelYAW_Damper"
        Me.LabelYAW_Damper.Size = New System.Drawing.Size(35, 13)
        Me.LabelYAW_Damper.TabIndex = 2
        Me.LabelYAW_Damper.Text = "XXXX"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(428, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(92, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Data Port Number"
        '
        'LabelYAW_DamperLB
        '
        Me.LabelYAW_DamperLB.AutoSize = True
        Me.LabelYAW_DamperLB.Location = New System.Drawing.Point(22, 31)
        Me.LabelYAW_DamperLB.Name = "LabelYAW_DamperLB"
        Me.LabelYAW_DamperLB.Size = New System.Drawing.Size(91, 17)
        Me.LabelYAW_DamperLB.TabIndex = 0
        Me.LabelYAW_DamperLB.Text = "YAW Damper"
        Me.LabelYAW_DamperLB.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TextBoxMonitor)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(920, 397)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Monitor"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TextBoxMonitor
        '
        Me.TextBoxMonitor.BackColor = System.Drawing.SystemColors.MenuText
        Me.TextBoxMonitor.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxMonitor.ContextMenuStrip = Me.ContextMenuStripSerialMonitor
        Me.TextBoxMonitor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMonitor.ForeColor = System.Drawing.Color.White
        Me.TextBoxMonitor.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxMonitor.Multiline = True
        Me.TextBoxMonitor.Name = "TextBoxMonitor"
        Me.TextBoxMonitor.ReadOnly = True
        Me.TextBoxMonitor.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxMonitor.Size = New System.Drawing.Size(920, 376)
        Me.TextBoxMonitor.TabIndex = 1
        '
        'ContextMenuStripSerialMonitor
        '
        Me.ContextMenuStripSerialMonitor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem, Me.SaveLogFileToolStripMenuItem, Me.ClearToolStripMenuItem, Me.ToolStripSeparator1, Me.StartToolStripMenuItem4, Me.StopToolStripMenuItem3})
        Me.ContextMenuStripSerialMonitor.Name = "ContextMenuStripSerialMonitor"
        Me.ContextMenuStripSerialMonitor.Size = New System.Drawing.Size(146, 120)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'SaveLogFileToolStripMenuItem
        '
        Me.SaveLogFileToolStripMenuItem.Name = "SaveLogFileToolStripMenuItem"
        Me.SaveLogFileToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.SaveLogFileToolStripMenuItem.Text = "Save Log File "
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ClearToolStripMenuItem.Text = "Clear "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(142, 6)
        '
        'StartToolStripMenuItem4
        '
        Me.StartToolStripMenuItem4.Name = "StartToolStripMenuItem4"
        Me.StartToolStripMenuItem4.Size = New System.Drawing.Size(145, 22)
        Me.StartToolStripMenuItem4.Text = "Start"
        '
        'StopToolStripMenuItem3
        '
        Me.StopToolStripMenuItem3.Name = "StopToolStripMenuItem3"
        Me.StopToolStripMenuItem3.Size = New System.Drawing.Size(145, 22)
        Me.StopToolStripMenuItem3.Text = "Stop"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.TextBoxZ)
        Me.TabPage7.Controls.Add(Me.TextBoxY)
        Me.TabPage7.Controls.Add(Me.TextBoxX)
        Me.TabPage7.Controls.Add(Me.Label2)
        Me.TabPage7.Controls.Add(Me.Label4)
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.Controls.Add(Me.Label8)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.Label3)
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.TabPage7.Controls.Add(Me.LabelThrottleR)
        Me.TabPage7.Controls.Add(Me.LabelThrottleL)
        Me.TabPage7.Controls.Add(Me.TrackBarRudderPositionControl)
        Me.TabPage7.Controls.Add(Me.TrackBarElevator)
        Me.TabPage7.Controls.Add(Me.TrackBarAlieronIndicator)
        Me.TabPage7.Controls.Add(Me.TrackBar3)
        Me.TabPage7.Controls.Add(Me.TrackTrustReverserR)
        Me.TabPage7.Controls.Add(Me.TrackBar2)
        Me.TabPage7.Controls.Add(Me.TrackTrustReverserL)
        Me.TabPage7.Controls.Add(Me.TrackBar1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(920, 397)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Primary Flight Control"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TextBoxZ
        '
        Me.TextBoxZ.Location = New System.Drawing.Point(144, 340)
        Me.TextBoxZ.Name = "TextBoxZ"
        Me.TextBoxZ.ReadOnly = True
        Me.TextBoxZ.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxZ.TabIndex = 5
        '
        'TextBoxY
        '
        Me.TextBoxY.Location = New System.Drawing.Point(79, 340)
        Me.TextBoxY.Name = "TextBoxY"
        Me.TextBoxY.ReadOnly = True
        Me.TextBoxY.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxY.TabIndex = 5
        '
        'TextBoxX
        '
        Me.TextBoxX.Location = New System.Drawing.Point(17, 340)
        Me.TextBoxX.Name = "TextBoxX"
        Me.TextBoxX.ReadOnly = True
        Me.TextBoxX.Size = New System.Drawing.Size(54, 20)
        Me.TextBoxX.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(462, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "R"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(524, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Flaps"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(413, 276)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Rudder Trim"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(150, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Rudder"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(81, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Yoke Y"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Yoke X"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(301, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Speed Break"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(412, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "L"
        '
        'LabelThrottleR
        '
        Me.LabelThrottleR.AutoSize = True
        Me.LabelThrottleR.Location = New System.Drawing.Point(499, 163)
        Me.LabelThrottleR.Name = "LabelThrottleR"
        Me.LabelThrottleR.Size = New System.Drawing.Size(13, 13)
        Me.LabelThrottleR.TabIndex = 3
        Me.LabelThrottleR.Text = "0"
        '
        'LabelThrottleL
        '
        Me.LabelThrottleL.AutoSize = True
        Me.LabelThrottleL.Location = New System.Drawing.Point(378, 163)
        Me.LabelThrottleL.Name = "LabelThrottleL"
        Me.LabelThrottleL.Size = New System.Drawing.Size(13, 13)
        Me.LabelThrottleL.TabIndex = 3
        Me.LabelThrottleL.Text = "0"
        Me.LabelThrottleL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TrackBarRudderPositionControl
        '
        Me.TrackBarRudderPositionControl.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TrackBarRudderPositionControl.Cursor = System.Windows.Forms.Cursors.No
        Me.TrackBarRudderPositionControl.Enabled = False
        Me.TrackBarRudderPositionControl.LargeChange = 50
        Me.TrackBarRudderPositionControl.Location = New System.Drawing.Point(147, 71)
        Me.TrackBarRudderPositionControl.Maximum = 100
        Me.TrackBarRudderPositionControl.Minimum = -100
        Me.TrackBarRudderPositionControl.Name = "TrackBarRudderPositionControl"
        Me.TrackBarRudderPositionControl.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarRudderPositionControl.Size = New System.Drawing.Size(45, 266)
        Me.TrackBarRudderPositionControl.SmallChange = 10
        Me.TrackBarRudderPositionControl.TabIndex = 2
        Me.TrackBarRudderPositionControl.TickFrequency = 5
        Me.TrackBarRudderPositionControl.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarElevator
        '
        Me.TrackBarElevator.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TrackBarElevator.Cursor = System.Windows.Forms.Cursors.No
        Me.TrackBarElevator.LargeChange = 50
        Me.TrackBarElevator.Location = New System.Drawing.Point(84, 71)
        Me.TrackBarElevator.Maximum = 100
        Me.TrackBarElevator.Minimum = -100
        Me.TrackBarElevator.Name = "TrackBarElevator"
        Me.TrackBarElevator.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarElevator.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TrackBarElevator.Size = New System.Drawing.Size(45, 266)
        Me.TrackBarElevator.SmallChange = 10
        Me.TrackBarElevator.TabIndex = 2
        Me.TrackBarElevator.TickFrequency = 5
        Me.TrackBarElevator.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBarAlieronIndicator
        '
        Me.TrackBarAlieronIndicator.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TrackBarAlieronIndicator.Cursor = System.Windows.Forms.Cursors.No
        Me.TrackBarAlieronIndicator.Enabled = False
        Me.TrackBarAlieronIndicator.LargeChange = 50
        Me.TrackBarAlieronIndicator.Location = New System.Drawing.Point(21, 71)
        Me.TrackBarAlieronIndicator.Maximum = 100
        Me.TrackBarAlieronIndicator.Minimum = -100
        Me.TrackBarAlieronIndicator.Name = "TrackBarAlieronIndicator"
        Me.TrackBarAlieronIndicator.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBarAlieronIndicator.Size = New System.Drawing.Size(45, 266)
        Me.TrackBarAlieronIndicator.SmallChange = 10
        Me.TrackBarAlieronIndicator.TabIndex = 2
        Me.TrackBarAlieronIndicator.TickFrequency = 5
        Me.TrackBarAlieronIndicator.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar3
        '
        Me.TrackBar3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TrackBar3.Cursor = System.Windows.Forms.Cursors.No
        Me.TrackBar3.Enabled = False
        Me.TrackBar3.LargeChange = 50
        Me.TrackBar3.Location = New System.Drawing.Point(373, 292)
        Me.TrackBar3.Maximum = 100
        Me.TrackBar3.Minimum = -100
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(147, 45)
        Me.TrackBar3.SmallChange = 10
        Me.TrackBar3.TabIndex = 2
        Me.TrackBar3.TickFrequency = 5
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackTrustReverserR
        '
        Me.TrackTrustReverserR.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TrackTrustReverserR.Cursor = System.Windows.Forms.Cursors.No
        Me.TrackTrustReverserR.Enabled = False
        Me.TrackTrustReverserR.LargeChange = 50
        Me.TrackTrustReverserR.Location = New System.Drawing.Point(518, 71)
        Me.TrackTrustReverserR.Maximum = 50
        Me.TrackTrustReverserR.Name = "TrackTrustReverserR"
        Me.TrackTrustReverserR.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackTrustReverserR.Size = New System.Drawing.Size(45, 147)
        Me.TrackTrustReverserR.SmallChange = 10
        Me.TrackTrustReverserR.TabIndex = 2
        Me.TrackTrustReverserR.TickFrequency = 50
        Me.TrackTrustReverserR.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBar2
        '
        Me.TrackBar2.Cursor = System.Windows.Forms.Cursors.NoMoveVert
        Me.TrackBar2.Enabled = False
        Me.TrackBar2.LargeChange = 50
        Me.TrackBar2.Location = New System.Drawing.Point(448, 71)
        Me.TrackBar2.Maximum = 139
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar2.Size = New System.Drawing.Size(45, 147)
        Me.TrackBar2.SmallChange = 10
        Me.TrackBar2.TabIndex = 2
        Me.TrackBar2.TickFrequency = 10
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TrackTrustReverserL
        '
        Me.TrackTrustReverserL.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TrackTrustReverserL.Cursor = System.Windows.Forms.Cursors.No
        Me.TrackTrustReverserL.Enabled = False
        Me.TrackTrustReverserL.LargeChange = 50
        Me.TrackTrustReverserL.Location = New System.Drawing.Point(315, 71)
        Me.TrackTrustReverserL.Maximum = 50
        Me.TrackTrustReverserL.Name = "TrackTrustReverserL"
        Me.TrackTrustReverserL.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackTrustReverserL.Size = New System.Drawing.Size(45, 146)
        Me.TrackTrustReverserL.SmallChange = 10
        Me.TrackTrustReverserL.TabIndex = 2
        Me.TrackTrustReverserL.TickFrequency = 50
        Me.TrackTrustReverserL.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TrackBar1
        '
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.NoMoveVert
        Me.TrackBar1.Enabled = False
        Me.TrackBar1.LargeChange = 50
        Me.TrackBar1.Location = New System.Drawing.Point(397, 71)
        Me.TrackBar1.Maximum = 139
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.[No]
        Me.TrackBar1.Size = New System.Drawing.Size(45, 147)
        Me.TrackBar1.SmallChange = 10
        Me.TrackBar1.TabIndex = 2
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TextBoxportError)
        Me.TabPage8.Controls.Add(Me.GroupBox3)
        Me.TabPage8.Controls.Add(Me.GroupBox2)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(920, 397)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Hardware"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TextBoxportError
        '
        Me.TextBoxportError.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxportError.Enabled = False
        Me.TextBoxportError.Location = New System.Drawing.Point(265, 17)
        Me.TextBoxportError.Multiline = True
        Me.TextBoxportError.Name = "TextBoxportError"
        Me.TextBoxportError.Size = New System.Drawing.Size(306, 302)
        Me.TextBoxportError.TabIndex = 12
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Location = New System.Drawing.Point(769, 280)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(128, 75)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "All Ports"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(15, 16)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(97, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "ConnectAll"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(15, 45)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(97, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "Disconnect All"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_10)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_10)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_9)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_9)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_8)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_8)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_7)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_7)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_6)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_6)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_5)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_4)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_5)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_3)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_4)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_2)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_3)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlDisConect_1)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_2)
        Me.GroupBox2.Controls.Add(Me.ButtonSrlConect_1)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(253, 310)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Port Contol"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(229, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 13)
        Me.Label19.TabIndex = 13
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 274)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 13)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "PORT 10"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 246)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "PORT 9"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 134)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "PORT 5"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 218)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 13)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "PORT 8"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "PORT 4"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 190)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "PORT 7"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "PORT 3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(46, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "PORT 6"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 13)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "PORT 2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "PORT 1"
        '
        'ButtonSrlDisConect_10
        '
        Me.ButtonSrlDisConect_10.Enabled = False
        Me.ButtonSrlDisConect_10.Location = New System.Drawing.Point(148, 272)
        Me.ButtonSrlDisConect_10.Name = "ButtonSrlDisConect_10"
        Me.ButtonSrlDisConect_10.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_10.TabIndex = 7
        Me.ButtonSrlDisConect_10.Text = "Disconnect"
        Me.ButtonSrlDisConect_10.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_10
        '
        Me.ButtonSrlConect_10.Location = New System.Drawing.Point(67, 272)
        Me.ButtonSrlConect_10.Name = "ButtonSrlConect_10"
        Me.ButtonSrlConect_10.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_10.TabIndex = 7
        Me.ButtonSrlConect_10.Text = "Connect"
        Me.ButtonSrlConect_10.UseVisualStyleBackColor = True
        '
        'ButtonSrlDisConect_9
        '
        Me.ButtonSrlDisConect_9.Enabled = False
        Me.ButtonSrlDisConect_9.Location = New System.Drawing.Point(148, 244)
        Me.ButtonSrlDisConect_9.Name = "ButtonSrlDisConect_9"
        Me.ButtonSrlDisConect_9.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_9.TabIndex = 7
        Me.ButtonSrlDisConect_9.Text = "Disconnect"
        Me.ButtonSrlDisConect_9.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_9
        '
        Me.ButtonSrlConect_9.Location = New System.Drawing.Point(67, 244)
        Me.ButtonSrlConect_9.Name = "ButtonSrlConect_9"
        Me.ButtonSrlConect_9.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_9.TabIndex = 7
        Me.ButtonSrlConect_9.Text = "Connect"
        Me.ButtonSrlConect_9.UseVisualStyleBackColor = True
        '
        'ButtonSrlDisConect_8
        '
        Me.ButtonSrlDisConect_8.Enabled = False
        Me.ButtonSrlDisConect_8.Location = New System.Drawing.Point(148, 216)
        Me.ButtonSrlDisConect_8.Name = "ButtonSrlDisConect_8"
        Me.ButtonSrlDisConect_8.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_8.TabIndex = 6
        Me.ButtonSrlDisConect_8.Text = "Disconnect"
        Me.ButtonSrlDisConect_8.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_8
        '
        Me.ButtonSrlConect_8.Location = New System.Drawing.Point(67, 216)
        Me.ButtonSrlConect_8.Name = "ButtonSrlConect_8"
        Me.ButtonSrlConect_8.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_8.TabIndex = 6
        Me.ButtonSrlConect_8.Text = "Connect"
        Me.ButtonSrlConect_8.UseVisualStyleBackColor = True
        '
        'ButtonSrlDisConect_7
        '
        Me.ButtonSrlDisConect_7.Enabled = False
        Me.ButtonSrlDisConect_7.Location = New System.Drawing.Point(148, 188)
        Me.ButtonSrlDisConect_7.Name = "ButtonSrlDisConect_7"
        Me.ButtonSrlDisConect_7.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_7.TabIndex = 5
        Me.ButtonSrlDisConect_7.Text = "Disconnect"
        Me.ButtonSrlDisConect_7.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_7
        '
        Me.ButtonSrlConect_7.Location = New System.Drawing.Point(67, 188)
        Me.ButtonSrlConect_7.Name = "ButtonSrlConect_7"
        Me.ButtonSrlConect_7.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_7.TabIndex = 5
        Me.ButtonSrlConect_7.Text = "Connect"
        Me.ButtonSrlConect_7.UseVisualStyleBackColor = True
        '
        'ButtonSrlDisConect_6
        '
        Me.ButtonSrlDisConect_6.Enabled = False
        Me.ButtonSrlDisConect_6.Location = New System.Drawing.Point(148, 160)
        Me.ButtonSrlDisConect_6.Name = "ButtonSrlDisConect_6"
        Me.ButtonSrlDisConect_6.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_6.TabIndex = 4
        Me.ButtonSrlDisConect_6.Text = "Disconnect"
        Me.ButtonSrlDisConect_6.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_6
        '
        Me.ButtonSrlConect_6.Location = New System.Drawing.Point(67, 160)
        Me.ButtonSrlConect_6.Name = "ButtonSrlConect_6"
        Me.ButtonSrlConect_6.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_6.TabIndex = 4
        Me.ButtonSrlConect_6.Text = "Connect"
        Me.ButtonSrlConect_6.UseVisualStyleBackColor = True
        '
        'ButtonSrlDisConect_5
        '
        Me.ButtonSrlDisConect_5.Enabled = False
        Me.ButtonSrlDisConect_5.Location = New System.Drawing.Point(148, 132)
        Me.ButtonSrlDisConect_5.Name = "ButtonSrlDisConect_5"
        Me.ButtonSrlDisConect_5.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_5.TabIndex = 3
        Me.ButtonSrlDisConect_5.Text = "Disconnect"
        Me.ButtonSrlDisConect_5.UseVisualStyleBackColor = True
        '
        'ButtonSrlDisConect_4
        '
        Me.ButtonSrlDisConect_4.Enabled = False
        Me.ButtonSrlDisConect_4.Location = New System.Drawing.Point(148, 104)
        Me.ButtonSrlDisConect_4.Name = "ButtonSrlDisConect_4"
        Me.ButtonSrlDisConect_4.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_4.TabIndex = 2
        Me.ButtonSrlDisConect_4.Text = "Disconnect"
        Me.ButtonSrlDisConect_4.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_5
        '
        Me.ButtonSrlConect_5.Location = New System.Drawing.Point(67, 132)
        Me.ButtonSrlConect_5.Name = "ButtonSrlConect_5"
        Me.ButtonSrlConect_5.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_5.TabIndex = 3
        Me.ButtonSrlConect_5.Text = "Connect"
        Me.ButtonSrlConect_5.UseVisualStyleBackColor = True
        '
        'ButtonSrlDisConect_3
        '
        Me.ButtonSrlDisConect_3.Enabled = False
        Me.ButtonSrlDisConect_3.Location = New System.Drawing.Point(148, 76)
        Me.ButtonSrlDisConect_3.Name = "ButtonSrlDisConect_3"
        Me.ButtonSrlDisConect_3.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_3.TabIndex = 1
        Me.ButtonSrlDisConect_3.Text = "Disconnect"
        Me.ButtonSrlDisConect_3.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_4
        '
        Me.ButtonSrlConect_4.Location = New System.Drawing.Point(67, 104)
        Me.ButtonSrlConect_4.Name = "ButtonSrlConect_4"
        Me.ButtonSrlConect_4.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_4.TabIndex = 2
        Me.ButtonSrlConect_4.Text = "Connect"
        Me.ButtonSrlConect_4.UseVisualStyleBackColor = True
        '
        'ButtonSrlDisConect_2
        '
        Me.ButtonSrlDisConect_2.Enabled = False
        Me.ButtonSrlDisConect_2.Location = New System.Drawing.Point(148, 48)
        Me.ButtonSrlDisConect_2.Name = "ButtonSrlDisConect_2"
        Me.ButtonSrlDisConect_2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_2.TabIndex = 0
        Me.ButtonSrlDisConect_2.Text = "Disconnect"
        Me.ButtonSrlDisConect_2.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_3
        '
        Me.ButtonSrlConect_3.Location = New System.Drawing.Point(67, 76)
        Me.ButtonSrlConect_3.Name = "ButtonSrlConect_3"
        Me.ButtonSrlConect_3.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_3.TabIndex = 1
        Me.ButtonSrlConect_3.Text = "Connect"
        Me.ButtonSrlConect_3.UseVisualStyleBackColor = True
        '
        'ButtonSrlDisConect_1
        '
        Me.ButtonSrlDisConect_1.Enabled = False
        Me.ButtonSrlDisConect_1.Location = New System.Drawing.Point(148, 20)
        Me.ButtonSrlDisConect_1.Name = "ButtonSrlDisConect_1"
        Me.ButtonSrlDisConect_1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlDisConect_1.TabIndex = 0
        Me.ButtonSrlDisConect_1.Text = "Disconnect"
        Me.ButtonSrlDisConect_1.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_2
        '
        Me.ButtonSrlConect_2.Location = New System.Drawing.Point(67, 48)
        Me.ButtonSrlConect_2.Name = "ButtonSrlConect_2"
        Me.ButtonSrlConect_2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_2.TabIndex = 0
        Me.ButtonSrlConect_2.Text = "Connect"
        Me.ButtonSrlConect_2.UseVisualStyleBackColor = True
        '
        'ButtonSrlConect_1
        '
        Me.ButtonSrlConect_1.Location = New System.Drawing.Point(67, 20)
        Me.ButtonSrlConect_1.Name = "ButtonSrlConect_1"
        Me.ButtonSrlConect_1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSrlConect_1.TabIndex = 0
        Me.ButtonSrlConect_1.Text = "Connect"
        Me.ButtonSrlConect_1.UseVisualStyleBackColor = True
        '
        'Timerinit
        '
        Me.Timerinit.Interval = 500
        '
        'Timer_PrimaryContrall
        '
        Me.Timer_PrimaryContrall.Enabled = True
        Me.Timer_PrimaryContrall.Interval = 1
        '
        'btnSendCtrl
        '
        Me.btnSendCtrl.Location = New System.Drawing.Point(479, 299)
        Me.btnSendCtrl.Name = "btnSendCtrl"
        Me.btnSendCtrl.Size = New System.Drawing.Size(75, 23)
        Me.btnSendCtrl.TabIndex = 5
        Me.btnSendCtrl.Text = "Send"
        Me.btnSendCtrl.UseVisualStyleBackColor = True
        '
        'MainClass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(925, 593)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainClass"
        Me.Text = "Cockpit X v1.5"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControlMain.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridViewMain_Annun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridViewSwitches, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridViewSegmentDisp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.DataGridViewGauges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.NumericUpDownPram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ContextMenuStripSerialMonitor.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.TrackBarRudderPositionControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarElevator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarAlieronIndicator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackTrustReverserR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackTrustReverserL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
