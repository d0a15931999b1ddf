' Declares the fields of a designer-built Windows Forms window: three private values, followed by
' the controls the window is made of. These controls are menus, a status strip, a list view with
' three column headers, four Windows Forms timers, ten serial ports, a tab control and groups of
' text boxes, labels, check boxes and buttons. Every control field is Friend WithEvents, so a
' method of the class that lists one in a Handles clause is bound to that control's events through
' the field.
Imports System.IO.Ports
Imports FSUIPC
Imports CPTX_C_O

Namespace CockpitX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainClass
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level makes these fields private to the class, and both strings hold Nothing
    ''' until something assigns them.
    ''' </summary>
    Dim primKey As String
    Dim secKey As String
    ''' <summary>
    ''' Starts at 0. Int32 is Visual Basic's Integer, so with integer overflow checks on, arithmetic
    ''' that passes 2,147,483,647 throws OverflowException instead of wrapping.
    ''' </summary>
    Dim ctrVal As Int32

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different MenuStrip to it moves the Handles
    ''' bindings to the new object and drops them from the old one.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FSXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisconnectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ListViewMain As System.Windows.Forms.ListView
    Friend WithEvents Item As System.Windows.Forms.ColumnHeader
    Friend WithEvents Description As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop. Tick
    ''' handlers can therefore touch controls directly, but a slow handler stalls painting and
    ''' delays the other three timers.
    ''' </summary>
    Friend WithEvents TimerSegOne As System.Windows.Forms.Timer
    Friend WithEvents TimerAnnun As System.Windows.Forms.Timer
    Friend WithEvents TimerGauges As System.Windows.Forms.Timer
    Friend WithEvents Timerinit As System.Windows.Forms.Timer
    Friend WithEvents MonitorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SerialPortContrallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' SerialPort raises DataReceived, ErrorReceived and PinChanged on a thread-pool thread rather
    ''' than the UI thread. Any handler of these events that updates a control must go through
    ''' Invoke or BeginInvoke, and handlers for different ports can run at the same time.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort2 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort3 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort4 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort5 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort6 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort7 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort8 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort9 As System.IO.Ports.SerialPort
    Friend WithEvents SerialPort10 As System.IO.Ports.SerialPort
    Friend WithEvents AnnunciatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SegmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GaugesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnnunciatorToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SoppToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SegmentDisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GaugesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalysisSerialPortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnableAllIOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControlMain As System.Windows.Forms.TabControl
    Friend WithEvents TextBoxportError As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeaderDescription As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_MSC_Port_YawDamper As System.Windows.Forms.TextBox
    Friend WithEvents LabelYAW_Damper As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared as a CheckBox despite its Label prefix, so it has Checked and CheckedChanged rather
    ''' than only Text.
    ''' </summary>
    Friend WithEvents LabelYAW_DamperLB As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_MSC_Port_Auto_Throttle_Btn As System.Windows.Forms.TextBox
    Friend WithEvents LabelYAW_DamperAT As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Auto_Throttle_Arm As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_MSC_Port_Engine_Starter_2 As System.Windows.Forms.TextBox
    Friend WithEvents LabeEngineStarter_2 As System.Windows.Forms.Label
    Friend WithEvents TB_MSC_Port_Engine_Starter_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LabeEngineStarter_1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Engine_Starte2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Engine_Starter1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCtrlCode As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ButtonPauseDisable As System.Windows.Forms.Button
    Friend WithEvents StationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonCMD_SEND As System.Windows.Forms.Button
    ''' <summary>
    ''' Value is a Decimal kept between Minimum and Maximum, so using it as an integer needs an
    ''' explicit conversion such as CInt, which rounds halves to even: 2.5 gives 2 and 3.5 gives 4.
    ''' </summary>
    Friend WithEvents NumericUpDownPram As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Button Click is raised on the UI thread, so a handler that writes to a serial port here
    ''' blocks the window until the write returns or the port's WriteTimeout expires.
    ''' </summary>
    Friend WithEvents btnSendCtrl As System.Windows.Forms.Button

End Class
End Namespace
