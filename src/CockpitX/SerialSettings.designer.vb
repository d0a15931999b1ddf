Namespace CockpitX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerialSettings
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.cbCard1 = New System.Windows.Forms.ComboBox
        Me.cbCard2 = New System.Windows.Forms.ComboBox
        Me.cbCard3 = New System.Windows.Forms.ComboBox
        Me.cbCard4 = New System.Windows.Forms.ComboBox
        Me.cbCard5 = New System.Windows.Forms.ComboBox
        Me.cbCard6 = New System.Windows.Forms.ComboBox
        Me.cbCard7 = New System.Windows.Forms.ComboBox
        Me.cbCard8 = New System.Windows.Forms.ComboBox
        Me.cbCard9 = New System.Windows.Forms.ComboBox
        Me.cbCard10 = New System.Windows.Forms.ComboBox
        Me.cbBaud1 = New System.Windows.Forms.ComboBox
        Me.cbBaud2 = New System.Windows.Forms.ComboBox
        Me.cbBaud3 = New System.Windows.Forms.ComboBox
        Me.cbBaud4 = New System.Windows.Forms.ComboBox
        Me.cbBaud5 = New System.Windows.Forms.ComboBox
        Me.cbBaud6 = New System.Windows.Forms.ComboBox
        Me.cbBaud7 = New System.Windows.Forms.ComboBox
        Me.cbBaud8 = New System.Windows.Forms.ComboBox
        Me.cbBaud9 = New System.Windows.Forms.ComboBox
        Me.cbBaud10 = New System.Windows.Forms.ComboBox
        Me.Port_Init_Button1 = New System.Windows.Forms.Button
        Me.Port_Init_Button2 = New System.Windows.Forms.Button
        Me.Port_Init_Button3 = New System.Windows.Forms.Button
        Me.Port_Init_Button4 = New System.Windows.Forms.Button
        Me.Port_Init_Button5 = New System.Windows.Forms.Button
        Me.Port_Init_Button6 = New System.Windows.Forms.Button
        Me.Port_Init_Button7 = New System.Windows.Forms.Button
        Me.Port_Init_Button8 = New System.Windows.Forms.Button
        Me.Port_Init_Button9 = New System.Windows.Forms.Button
        Me.Port_Init_Button10 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Button_Port_Scan = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(518, 315)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(150, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(79, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'cbCard1
        '
        Me.cbCard1.FormattingEnabled = True
        Me.cbCard1.Location = New System.Drawing.Point(37, 20)
        Me.cbCard1.Name = "cbCard1"
        Me.cbCard1.Size = New System.Drawing.Size(76, 21)
        Me.cbCard1.TabIndex = 1
        '
        'cbCard2
        '
        Me.cbCard2.FormattingEnabled = True
        Me.cbCard2.Location = New System.Drawing.Point(37, 49)
        Me.cbCard2.Name = "cbCard2"
        Me.cbCard2.Size = New System.Drawing.Size(76, 21)
        Me.cbCard2.TabIndex = 2
        '
        'cbCard3
        '
        Me.cbCard3.FormattingEnabled = True
        Me.cbCard3.Location = New System.Drawing.Point(37, 78)
        Me.cbCard3.Name = "cbCard3"
        Me.cbCard3.Size = New System.Drawing.Size(76, 21)
        Me.cbCard3.TabIndex = 3
        '
        'cbCard4
        '
        Me.cbCard4.FormattingEnabled = True
        Me.cbCard4.Location = New System.Drawing.Point(37, 109)
        Me.cbCard4.Name = "cbCard4"
        Me.cbCard4.Size = New System.Drawing.Size(76, 21)
        Me.cbCard4.TabIndex = 4
        '
        'cbCard5
        '
        Me.cbCard5.FormattingEnabled = True
        Me.cbCard5.Location = New System.Drawing.Point(37, 136)
        Me.cbCard5.Name = "cbCard5"
        Me.cbCard5.Size = New System.Drawing.Size(76, 21)
        Me.cbCard5.TabIndex = 5
        '
        'cbCard6
        '
        Me.cbCard6.FormattingEnabled = True
        Me.cbCard6.Location = New System.Drawing.Point(37, 165)
        Me.cbCard6.Name = "cbCard6"
        Me.cbCard6.Size = New System.Drawing.Size(76, 21)
        Me.cbCard6.TabIndex = 6
        '
        'cbCard7
        '
        Me.cbCard7.FormattingEnabled = True
        Me.cbCard7.Location = New System.Drawing.Point(37, 194)
        Me.cbCard7.Name = "cbCard7"
        Me.cbCard7.Size = New System.Drawing.Size(76, 21)
        Me.cbCard7.TabIndex = 7
        '
        'cbCard8
        '
        Me.cbCard8.FormattingEnabled = True
        Me.cbCard8.Location = New System.Drawing.Point(37, 223)
        Me.cbCard8.Name = "cbCard8"
        Me.cbCard8.Size = New System.Drawing.Size(76, 21)
        Me.cbCard8.TabIndex = 8
        '
        'cbCard9
        '
        Me.cbCard9.FormattingEnabled = True
        Me.cbCard9.Location = New System.Drawing.Point(37, 252)
        Me.cbCard9.Name = "cbCard9"
        Me.cbCard9.Size = New System.Drawing.Size(76, 21)
        Me.cbCard9.TabIndex = 9
        '
        'cbCard10
        '
        Me.cbCard10.FormattingEnabled = True
        Me.cbCard10.Location = New System.Drawing.Point(37, 281)
        Me.cbCard10.Name = "cbCard10"
        Me.cbCard10.Size = New System.Drawing.Size(76, 21)
        Me.cbCard10.TabIndex = 10
        '
        'cbBaud1
        '
        Me.cbBaud1.FormattingEnabled = True
        Me.cbBaud1.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud1.Location = New System.Drawing.Point(124, 20)
        Me.cbBaud1.Name = "cbBaud1"
        Me.cbBaud1.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud1.TabIndex = 11
        '
        'cbBaud2
        '
        Me.cbBaud2.FormattingEnabled = True
        Me.cbBaud2.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud2.Location = New System.Drawing.Point(124, 49)
        Me.cbBaud2.Name = "cbBaud2"
        Me.cbBaud2.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud2.TabIndex = 12
        '
        'cbBaud3
        '
        Me.cbBaud3.FormattingEnabled = True
        Me.cbBaud3.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud3.Location = New System.Drawing.Point(124, 78)
        Me.cbBaud3.Name = "cbBaud3"
        Me.cbBaud3.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud3.TabIndex = 13
        '
        'cbBaud4
        '
        Me.cbBaud4.FormattingEnabled = True
        Me.cbBaud4.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud4.Location = New System.Drawing.Point(124, 109)
        Me.cbBaud4.Name = "cbBaud4"
        Me.cbBaud4.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud4.TabIndex = 14
        '
        'cbBaud5
        '
        Me.cbBaud5.FormattingEnabled = True
        Me.cbBaud5.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud5.Location = New System.Drawing.Point(124, 136)
        Me.cbBaud5.Name = "cbBaud5"
        Me.cbBaud5.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud5.TabIndex = 15
        '
        'cbBaud6
        '
        Me.cbBaud6.FormattingEnabled = True
        Me.cbBaud6.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud6.Location = New System.Drawing.Point(124, 165)
        Me.cbBaud6.Name = "cbBaud6"
        Me.cbBaud6.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud6.TabIndex = 16
        '
        'cbBaud7
        '
        Me.cbBaud7.FormattingEnabled = True
        Me.cbBaud7.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud7.Location = New System.Drawing.Point(124, 194)
        Me.cbBaud7.Name = "cbBaud7"
        Me.cbBaud7.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud7.TabIndex = 17
        '
        'cbBaud8
        '
        Me.cbBaud8.FormattingEnabled = True
        Me.cbBaud8.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud8.Location = New System.Drawing.Point(124, 223)
        Me.cbBaud8.Name = "cbBaud8"
        Me.cbBaud8.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud8.TabIndex = 18
        '
        'cbBaud9
        '
        Me.cbBaud9.FormattingEnabled = True
        Me.cbBaud9.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud9.Location = New System.Drawing.Point(124, 252)
        Me.cbBaud9.Name = "cbBaud9"
        Me.cbBaud9.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud9.TabIndex = 19
        '
        'cbBaud10
        '
        Me.cbBaud10.FormattingEnabled = True
        Me.cbBaud10.Items.AddRange(New Object() {"300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "31250", "38400", "57600", "115200"})
        Me.cbBaud10.Location = New System.Drawing.Point(124, 281)
        Me.cbBaud10.Name = "cbBaud10"
        Me.cbBaud10.Size = New System.Drawing.Size(71, 21)
        Me.cbBaud10.TabIndex = 20
        '
        'Port_Init_Button1
        '
        Me.Port_Init_Button1.Location = New System.Drawing.Point(404, 18)
        Me.Port_Init_Button1.Name = "Port_Init_Button1"
        Me.Port_Init_Button1.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button1.TabIndex = 21
        Me.Port_Init_Button1.Text = "Apply"
        Me.Port_Init_Button1.UseVisualStyleBackColor = True
        '
        'Port_Init_Button2
        '
        Me.Port_Init_Button2.Location = New System.Drawing.Point(404, 47)
        Me.Port_Init_Button2.Name = "Port_Init_Button2"
        Me.Port_Init_Button2.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button2.TabIndex = 22
        Me.Port_Init_Button2.Text = "Apply"
        Me.Port_Init_Button2.UseVisualStyleBackColor = True
        '
        'Port_Init_Button3
        '
        Me.Port_Init_Button3.Location = New System.Drawing.Point(404, 76)
        Me.Port_Init_Button3.Name = "Port_Init_Button3"
        Me.Port_Init_Button3.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button3.TabIndex = 23
        Me.Port_Init_Button3.Text = "Apply"
        Me.Port_Init_Button3.UseVisualStyleBackColor = True
        '
        'Port_Init_Button4
        '
        Me.Port_Init_Button4.Location = New System.Drawing.Point(404, 105)
        Me.Port_Init_Button4.Name = "Port_Init_Button4"
        Me.Port_Init_Button4.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button4.TabIndex = 24
        Me.Port_Init_Button4.Text = "Apply"
        Me.Port_Init_Button4.UseVisualStyleBackColor = True
        '
        'Port_Init_Button5
        '
        Me.Port_Init_Button5.Location = New System.Drawing.Point(404, 134)
        Me.Port_Init_Button5.Name = "Port_Init_Button5"
        Me.Port_Init_Button5.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button5.TabIndex = 25
        Me.Port_Init_Button5.Text = "Apply"
        Me.Port_Init_Button5.UseVisualStyleBackColor = True
        '
        'Port_Init_Button6
        '
        Me.Port_Init_Button6.Location = New System.Drawing.Point(404, 163)
        Me.Port_Init_Button6.Name = "Port_Init_Button6"
        Me.Port_Init_Button6.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button6.TabIndex = 26
        Me.Port_Init_Button6.Text = "Apply"
        Me.Port_Init_Button6.UseVisualStyleBackColor = True
        '
        'Port_Init_Button7
        '
        Me.Port_Init_Button7.Location = New System.Drawing.Point(404, 192)
        Me.Port_Init_Button7.Name = "Port_Init_Button7"
        Me.Port_Init_Button7.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button7.TabIndex = 27
        Me.Port_Init_Button7.Text = "Apply"
        Me.Port_Init_Button7.UseVisualStyleBackColor = True
        '
        'Port_Init_Button8
        '
        Me.Port_Init_Button8.Location = New System.Drawing.Point(404, 221)
        Me.Port_Init_Button8.Name = "Port_Init_Button8"
        Me.Port_Init_Button8.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button8.TabIndex = 28
        Me.Port_Init_Button8.Text = "Apply"
        Me.Port_Init_Button8.UseVisualStyleBackColor = True
        '
        'Port_Init_Button9
        '
        Me.Port_Init_Button9.Location = New System.Drawing.Point(404, 250)
        Me.Port_Init_Button9.Name = "Port_Init_Button9"
        Me.Port_Init_Button9.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button9.TabIndex = 29
        Me.Port_Init_Button9.Text = "Apply"
        Me.Port_Init_Button9.UseVisualStyleBackColor = True
        '
        'Port_Init_Button10
        '
        Me.Port_Init_Button10.Location = New System.Drawing.Point(404, 279)
        Me.Port_Init_Button10.Name = "Port_Init_Button10"
        Me.Port_Init_Button10.Size = New System.Drawing.Size(85, 23)
        Me.Port_Init_Button10.TabIndex = 30
        Me.Port_Init_Button10.Text = "Apply"
        Me.Port_Init_Button10.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "01"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "02"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "03"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "04"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "05"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "06"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 197)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "07"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 13)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "08"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 255)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "09"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 284)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "10"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(508, 46)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(163, 251)
        Me.ListBox1.TabIndex = 32
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(505, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "Available Ports"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox1.Location = New System.Drawing.Point(201, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(197, 20)
        Me.TextBox1.TabIndex = 34
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox2.Location = New System.Drawing.Point(201, 52)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(197, 20)
        Me.TextBox2.TabIndex = 34
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox3.Location = New System.Drawing.Point(201, 78)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(197, 20)
        Me.TextBox3.TabIndex = 34
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox4.Location = New System.Drawing.Point(201, 109)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(197, 20)
        Me.TextBox4.TabIndex = 34
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox5.Location = New System.Drawing.Point(201, 138)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(197, 20)
        Me.TextBox5.TabIndex = 34
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox6.Location = New System.Drawing.Point(201, 167)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(197, 20)
        Me.TextBox6.TabIndex = 34
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox7.Location = New System.Drawing.Point(201, 194)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(197, 20)
        Me.TextBox7.TabIndex = 34
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox8.Location = New System.Drawing.Point(201, 224)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(197, 20)
        Me.TextBox8.TabIndex = 34
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox9.Location = New System.Drawing.Point(201, 254)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(197, 20)
        Me.TextBox9.TabIndex = 34
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox10.Location = New System.Drawing.Point(201, 281)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(197, 20)
        Me.TextBox10.TabIndex = 34
        '
        'Button_Port_Scan
        '
        Me.Button_Port_Scan.Location = New System.Drawing.Point(437, 318)
        Me.Button_Port_Scan.Name = "Button_Port_Scan"
        Me.Button_Port_Scan.Size = New System.Drawing.Size(75, 23)
        Me.Button_Port_Scan.TabIndex = 35
        Me.Button_Port_Scan.Text = "Scan"
        Me.Button_Port_Scan.UseVisualStyleBackColor = True
        '
        'SerialSettings
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(680, 356)
        Me.Controls.Add(Me.Button_Port_Scan)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Port_Init_Button10)
        Me.Controls.Add(Me.Port_Init_Button9)
        Me.Controls.Add(Me.Port_Init_Button8)
        Me.Controls.Add(Me.Port_Init_Button7)
        Me.Controls.Add(Me.Port_Init_Button6)
        Me.Controls.Add(Me.Port_Init_Button5)
        Me.Controls.Add(Me.Port_Init_Button4)
        Me.Controls.Add(Me.Port_Init_Button3)
        Me.Controls.Add(Me.Port_Init_Button2)
        Me.Controls.Add(Me.Port_Init_Button1)
        Me.Controls.Add(Me.cbBaud10)
        Me.Controls.Add(Me.cbBaud9)
        Me.Controls.Add(Me.cbBaud8)
        Me.Controls.Add(Me.cbBaud7)
        Me.Controls.Add(Me.cbBaud6)
        Me.Controls.Add(Me.cbBaud5)
        Me.Controls.Add(Me.cbBaud4)
        Me.Controls.Add(Me.cbBaud3)
        Me.Controls.Add(Me.cbBaud2)
        Me.Controls.Add(Me.cbCard1)
        Me.Controls.Add(Me.cbCard2)
        Me.Controls.Add(Me.cbBaud1)
        Me.Controls.Add(Me.cbCard10)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.cbCard3)
        Me.Controls.Add(Me.cbCard7)
        Me.Controls.Add(Me.cbCard9)
        Me.Controls.Add(Me.cbCard6)
        Me.Controls.Add(Me.cbCard4)
        Me.Controls.Add(Me.cbCard5)
        Me.Controls.Add(Me.cbCard8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SerialSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SerialSettings"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents cbCard1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCard2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCard3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCard4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCard5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCard6 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCard7 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCard8 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCard9 As System.Windows.Forms.ComboBox
    Friend WithEvents cbCard10 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud1 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud2 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud3 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud4 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud5 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud6 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud7 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud8 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud9 As System.Windows.Forms.ComboBox
    Friend WithEvents cbBaud10 As System.Windows.Forms.ComboBox
    Friend WithEvents Port_Init_Button1 As System.Windows.Forms.Button
    Friend WithEvents Port_Init_Button2 As System.Windows.Forms.Button
    Friend WithEvents Port_Init_Button3 As System.Windows.Forms.Button
    Friend WithEvents Port_Init_Button4 As System.Windows.Forms.Button
    Friend WithEvents Port_Init_Button5 As System.Windows.Forms.Button
    Friend WithEvents Port_Init_Button6 As System.Windows.Forms.Button
    Friend WithEvents Port_Init_Button7 As System.Windows.Forms.Button
    Friend WithEvents Port_Init_Button8 As System.Windows.Forms.Button
    Friend WithEvents Port_Init_Button9 As System.Windows.Forms.Button
    Friend WithEvents Port_Init_Button10 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button_Port_Scan As System.Windows.Forms.Button
End Class
End Namespace
