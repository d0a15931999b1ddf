Namespace CockpitX
Partial Class MainClass
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TrackBarRudderPositionControl As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarElevator As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarAlieronIndicator As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConnectHardwareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents ButtonSrlDisConect_10 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_10 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlDisConect_9 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_9 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlDisConect_8 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_8 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlDisConect_7 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_7 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlDisConect_6 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_6 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlDisConect_5 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlDisConect_4 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_5 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlDisConect_3 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_4 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlDisConect_2 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_3 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlDisConect_1 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_2 As System.Windows.Forms.Button
    Friend WithEvents ButtonSrlConect_1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenSwitchGaurdsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseSwitchGaurdsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerinitSwitchGaurd As System.Windows.Forms.Timer
    Friend WithEvents TextBoxZ As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxY As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxX As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeaderBaud As System.Windows.Forms.ColumnHeader
End Class
End Namespace
