Namespace CockpitX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QuickLoad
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuickLoad))
        Me.Btn_Start_Fsx = New System.Windows.Forms.Button()
        Me.Btn_init_Coptx = New System.Windows.Forms.Button()
        Me.Btn_Connect = New System.Windows.Forms.Button()
        Me.BtnStart = New System.Windows.Forms.Button()
        Me.Btn_Seson_Winter = New System.Windows.Forms.Button()
        Me.Btn_Seson_Spring = New System.Windows.Forms.Button()
        Me.Btn_Seson_Summer = New System.Windows.Forms.Button()
        Me.Btn_Seson_Fall = New System.Windows.Forms.Button()
        Me.Btn_Day_Dawn = New System.Windows.Forms.Button()
        Me.Btn_Day_Day = New System.Windows.Forms.Button()
        Me.Btn_Day_Dusk = New System.Windows.Forms.Button()
        Me.Btn_Day_Night = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Btn_Shutdown = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Btn_Weather_ClrSkin = New System.Windows.Forms.Button()
        Me.Btn_Weather_BuildingStorm = New System.Windows.Forms.Button()
        Me.Btn_Weather_CloudFromt = New System.Windows.Forms.Button()
        Me.Btn_Weather_FairWeather = New System.Windows.Forms.Button()
        Me.Btn_Weather_FogedIn = New System.Windows.Forms.Button()
        Me.Btn_Weather_GrayRany = New System.Windows.Forms.Button()
        Me.Btn_Weather_StormWeather = New System.Windows.Forms.Button()
        Me.Btn_Weather_HavySnow = New System.Windows.Forms.Button()
        Me.Btn_Weather_WinterWanderLand = New System.Windows.Forms.Button()
        Me.Btn_Weather_MajorStorme = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Btn_Pause = New System.Windows.Forms.Button()
        Me.StationTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Btn_Disconnect = New System.Windows.Forms.Button()
        Me.Btn_LoadFlight = New System.Windows.Forms.Button()
        Me.CheckBox_Startup = New System.Windows.Forms.CheckBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TimerConnect = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_Start_Fsx
        '
        Me.Btn_Start_Fsx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Start_Fsx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Start_Fsx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Start_Fsx.Location = New System.Drawing.Point(19, 106)
        Me.Btn_Start_Fsx.Name = "Btn_Start_Fsx"
        Me.Btn_Start_Fsx.Size = New System.Drawing.Size(100, 50)
        Me.Btn_Start_Fsx.TabIndex = 0
        Me.Btn_Start_Fsx.Text = "Open FSX"
        Me.Btn_Start_Fsx.UseVisualStyleBackColor = True
        '
        'Btn_init_Coptx
        '
        Me.Btn_init_Coptx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_init_Coptx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_init_Coptx.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_init_Coptx.Location = New System.Drawing.Point(231, 106)
        Me.Btn_init_Coptx.Name = "Btn_init_Coptx"
        Me.Btn_init_Coptx.Size = New System.Drawing.Size(100, 50)
        Me.Btn_init_Coptx.TabIndex = 0
        Me.Btn_init_Coptx.Text = "Init Cockpit-X"
        Me.Btn_init_Coptx.UseVisualStyleBackColor = True
        '
        'Btn_Connect
        '
        Me.Btn_Connect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Connect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Connect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Connect.Location = New System.Drawing.Point(125, 106)
        Me.Btn_Connect.Name = "Btn_Connect"
        Me.Btn_Connect.Size = New System.Drawing.Size(100, 50)
        Me.Btn_Connect.TabIndex = 0
        Me.Btn_Connect.Text = "Connect"
        Me.Btn_Connect.UseVisualStyleBackColor = True
        '
        'BtnStart
        '
        Me.BtnStart.BackColor = System.Drawing.SystemColors.ControlDark
        Me.BtnStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnStart.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStart.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BtnStart.Location = New System.Drawing.Point(19, 16)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.Size = New System.Drawing.Size(418, 73)
        Me.BtnStart.TabIndex = 0
        Me.BtnStart.Text = " Start"
        Me.BtnStart.UseVisualStyleBackColor = False
        '
        'Btn_Seson_Winter
        '
        Me.Btn_Seson_Winter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Seson_Winter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Seson_Winter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Seson_Winter.Location = New System.Drawing.Point(17, 261)
        Me.Btn_Seson_Winter.Name = "Btn_Seson_Winter"
        Me.Btn_Seson_Winter.Size = New System.Drawing.Size(79, 43)
        Me.Btn_Seson_Winter.TabIndex = 0
        Me.Btn_Seson_Winter.Text = "Winter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Btn_Seson_Winter.UseVisualStyleBackColor = True
        '
        'Btn_Seson_Spring
        '
        Me.Btn_Seson_Spring.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Seson_Spring.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Seson_Spring.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Seson_Spring.Location = New System.Drawing.Point(100, 261)
        Me.Btn_Seson_Spring.Name = "Btn_Seson_Spring"
        Me.Btn_Seson_Spring.Size = New System.Drawing.Size(79, 43)
        Me.Btn_Seson_Spring.TabIndex = 0
        Me.Btn_Seson_Spring.Text = "Spring"
        Me.Btn_Seson_Spring.UseVisualStyleBackColor = True
        '
        'Btn_Seson_Summer
        '
        Me.Btn_Seson_Summer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Seson_Summer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Seson_Summer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Seson_Summer.Location = New System.Drawing.Point(185, 261)
        Me.Btn_Seson_Summer.Name = "Btn_Seson_Summer"
        Me.Btn_Seson_Summer.Size = New System.Drawing.Size(79, 43)
        Me.Btn_Seson_Summer.TabIndex = 0
        Me.Btn_Seson_Summer.Text = "Summer"
        Me.Btn_Seson_Summer.UseVisualStyleBackColor = True
        '
        'Btn_Seson_Fall
        '
        Me.Btn_Seson_Fall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Seson_Fall.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Seson_Fall.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Seson_Fall.Location = New System.Drawing.Point(270, 261)
        Me.Btn_Seson_Fall.Name = "Btn_Seson_Fall"
        Me.Btn_Seson_Fall.Size = New System.Drawing.Size(79, 43)
        Me.Btn_Seson_Fall.TabIndex = 0
        Me.Btn_Seson_Fall.Text = "Fall"
        Me.Btn_Seson_Fall.UseVisualStyleBackColor = True
        '
        'Btn_Day_Dawn
        '
        Me.Btn_Day_Dawn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Day_Dawn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Day_Dawn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Day_Dawn.Location = New System.Drawing.Point(15, 342)
        Me.Btn_Day_Dawn.Name = "Btn_Day_Dawn"
        Me.Btn_Day_Dawn.Size = New System.Drawing.Size(79, 43)
        Me.Btn_Day_Dawn.TabIndex = 0
        Me.Btn_Day_Dawn.Text = "Dawn"
        Me.Btn_Day_Dawn.UseVisualStyleBackColor = True
        '
        'Btn_Day_Day
        '
        Me.Btn_Day_Day.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Day_Day.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Day_Day.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Day_Day.Location = New System.Drawing.Point(100, 342)
        Me.Btn_Day_Day.Name = "Btn_Day_Day"
        Me.Btn_Day_Day.Size = New System.Drawing.Size(79, 43)
        Me.Btn_Day_Day.TabIndex = 0
        Me.Btn_Day_Day.Text = "Day"
        Me.Btn_Day_Day.UseVisualStyleBackColor = True
        '
        'Btn_Day_Dusk
        '
        Me.Btn_Day_Dusk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Day_Dusk.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Day_Dusk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Day_Dusk.Location = New System.Drawing.Point(185, 342)
        Me.Btn_Day_Dusk.Name = "Btn_Day_Dusk"
        Me.Btn_Day_Dusk.Size = New System.Drawing.Size(79, 43)
        Me.Btn_Day_Dusk.TabIndex = 0
        Me.Btn_Day_Dusk.Text = "Dusk"
        Me.Btn_Day_Dusk.UseVisualStyleBackColor = True
        '
        'Btn_Day_Night
        '
        Me.Btn_Day_Night.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Day_Night.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Day_Night.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Day_Night.Location = New System.Drawing.Point(270, 342)
        Me.Btn_Day_Night.Name = "Btn_Day_Night"
        Me.Btn_Day_Night.Size = New System.Drawing.Size(79, 43)
        Me.Btn_Day_Night.TabIndex = 0
        Me.Btn_Day_Night.Text = "Night"
        Me.Btn_Day_Night.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 238)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Season"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 313)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Time of Day"
        '
        'Btn_Shutdown
        '
        Me.Btn_Shutdown.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Btn_Shutdown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Shutdown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Shutdown.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Shutdown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Btn_Shutdown.Location = New System.Drawing.Point(14, 457)
        Me.Btn_Shutdown.Name = "Btn_Shutdown"
        Me.Btn_Shutdown.Size = New System.Drawing.Size(423, 68)
        Me.Btn_Shutdown.TabIndex = 0
        Me.Btn_Shutdown.Text = "Shutdown "
        Me.Btn_Shutdown.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(582, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Weather Option"
        '
        'Btn_Weather_ClrSkin
        '
        Me.Btn_Weather_ClrSkin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_ClrSkin.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_ClrSkin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_ClrSkin.Location = New System.Drawing.Point(580, 44)
        Me.Btn_Weather_ClrSkin.Name = "Btn_Weather_ClrSkin"
        Me.Btn_Weather_ClrSkin.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_ClrSkin.TabIndex = 0
        Me.Btn_Weather_ClrSkin.Text = "Clear Sking"
        Me.Btn_Weather_ClrSkin.UseVisualStyleBackColor = True
        '
        'Btn_Weather_BuildingStorm
        '
        Me.Btn_Weather_BuildingStorm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_BuildingStorm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_BuildingStorm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_BuildingStorm.Location = New System.Drawing.Point(669, 44)
        Me.Btn_Weather_BuildingStorm.Name = "Btn_Weather_BuildingStorm"
        Me.Btn_Weather_BuildingStorm.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_BuildingStorm.TabIndex = 0
        Me.Btn_Weather_BuildingStorm.Text = "Building Storm"
        Me.Btn_Weather_BuildingStorm.UseVisualStyleBackColor = True
        '
        'Btn_Weather_CloudFromt
        '
        Me.Btn_Weather_CloudFromt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_CloudFromt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_CloudFromt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_CloudFromt.Location = New System.Drawing.Point(758, 44)
        Me.Btn_Weather_CloudFromt.Name = "Btn_Weather_CloudFromt"
        Me.Btn_Weather_CloudFromt.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_CloudFromt.TabIndex = 0
        Me.Btn_Weather_CloudFromt.Text = "Cold Fronts"
        Me.Btn_Weather_CloudFromt.UseVisualStyleBackColor = True
        '
        'Btn_Weather_FairWeather
        '
        Me.Btn_Weather_FairWeather.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_FairWeather.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_FairWeather.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_FairWeather.Location = New System.Drawing.Point(847, 44)
        Me.Btn_Weather_FairWeather.Name = "Btn_Weather_FairWeather"
        Me.Btn_Weather_FairWeather.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_FairWeather.TabIndex = 0
        Me.Btn_Weather_FairWeather.Text = "Fair Weather"
        Me.Btn_Weather_FairWeather.UseVisualStyleBackColor = True
        '
        'Btn_Weather_FogedIn
        '
        Me.Btn_Weather_FogedIn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_FogedIn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_FogedIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_FogedIn.Location = New System.Drawing.Point(936, 44)
        Me.Btn_Weather_FogedIn.Name = "Btn_Weather_FogedIn"
        Me.Btn_Weather_FogedIn.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_FogedIn.TabIndex = 0
        Me.Btn_Weather_FogedIn.Text = "Fogged In"
        Me.Btn_Weather_FogedIn.UseVisualStyleBackColor = True
        '
        'Btn_Weather_GrayRany
        '
        Me.Btn_Weather_GrayRany.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_GrayRany.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_GrayRany.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_GrayRany.Location = New System.Drawing.Point(580, 95)
        Me.Btn_Weather_GrayRany.Name = "Btn_Weather_GrayRany"
        Me.Btn_Weather_GrayRany.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_GrayRany.TabIndex = 0
        Me.Btn_Weather_GrayRany.Text = "Gray and Rainy"
        Me.Btn_Weather_GrayRany.UseVisualStyleBackColor = True
        '
        'Btn_Weather_StormWeather
        '
        Me.Btn_Weather_StormWeather.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_StormWeather.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_StormWeather.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_StormWeather.Location = New System.Drawing.Point(847, 95)
        Me.Btn_Weather_StormWeather.Name = "Btn_Weather_StormWeather"
        Me.Btn_Weather_StormWeather.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_StormWeather.TabIndex = 0
        Me.Btn_Weather_StormWeather.Text = "Stormy Weather"
        Me.Btn_Weather_StormWeather.UseVisualStyleBackColor = True
        '
        'Btn_Weather_HavySnow
        '
        Me.Btn_Weather_HavySnow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_HavySnow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_HavySnow.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_HavySnow.Location = New System.Drawing.Point(669, 95)
        Me.Btn_Weather_HavySnow.Name = "Btn_Weather_HavySnow"
        Me.Btn_Weather_HavySnow.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_HavySnow.TabIndex = 0
        Me.Btn_Weather_HavySnow.Text = "Havey Snows"
        Me.Btn_Weather_HavySnow.UseVisualStyleBackColor = True
        '
        'Btn_Weather_WinterWanderLand
        '
        Me.Btn_Weather_WinterWanderLand.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_WinterWanderLand.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_WinterWanderLand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_WinterWanderLand.Location = New System.Drawing.Point(936, 95)
        Me.Btn_Weather_WinterWanderLand.Name = "Btn_Weather_WinterWanderLand"
        Me.Btn_Weather_WinterWanderLand.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_WinterWanderLand.TabIndex = 0
        Me.Btn_Weather_WinterWanderLand.Text = "Winter Wonderland"
        Me.Btn_Weather_WinterWanderLand.UseVisualStyleBackColor = True
        '
        'Btn_Weather_MajorStorme
        '
        Me.Btn_Weather_MajorStorme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Weather_MajorStorme.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Weather_MajorStorme.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Weather_MajorStorme.Location = New System.Drawing.Point(758, 95)
        Me.Btn_Weather_MajorStorme.Name = "Btn_Weather_MajorStorme"
        Me.Btn_Weather_MajorStorme.Size = New System.Drawing.Size(84, 45)
        Me.Btn_Weather_MajorStorme.TabIndex = 0
        Me.Btn_Weather_MajorStorme.Text = "Major Thunderstorm"
        Me.Btn_Weather_MajorStorme.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(583, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 20)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Weather "
        '
        'Button24
        '
        Me.Button24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(580, 193)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(84, 43)
        Me.Button24.TabIndex = 0
        Me.Button24.Text = "Clear Sking"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(580, 244)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(84, 43)
        Me.Button25.TabIndex = 0
        Me.Button25.Text = "Gray and Rainy"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(847, 193)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(84, 43)
        Me.Button26.TabIndex = 0
        Me.Button26.Text = "Fair Weather"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(847, 244)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(84, 43)
        Me.Button27.TabIndex = 0
        Me.Button27.Text = "Stormy Weather"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(669, 193)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(84, 43)
        Me.Button28.TabIndex = 0
        Me.Button28.Text = "Building Storm"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(669, 244)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(84, 43)
        Me.Button29.TabIndex = 0
        Me.Button29.Text = "Havey Snows"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(936, 193)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(84, 43)
        Me.Button30.TabIndex = 0
        Me.Button30.Text = "Fogged In"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(936, 244)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(84, 43)
        Me.Button31.TabIndex = 0
        Me.Button31.Text = "Winter Wonderland"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(758, 193)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(84, 43)
        Me.Button32.TabIndex = 0
        Me.Button32.Text = "Cold Fronts"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button33.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(758, 244)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(84, 43)
        Me.Button33.TabIndex = 0
        Me.Button33.Text = "Major Thunderstorm"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button34.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(580, 295)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(84, 43)
        Me.Button34.TabIndex = 0
        Me.Button34.Text = "Clear Sking"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button36.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(847, 295)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(84, 43)
        Me.Button36.TabIndex = 0
        Me.Button36.Text = "Fair Weather"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button38.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(669, 295)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(84, 43)
        Me.Button38.TabIndex = 0
        Me.Button38.Text = "Building Storm"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(936, 295)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(84, 43)
        Me.Button40.TabIndex = 0
        Me.Button40.Text = "Fogged In"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button42.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(758, 295)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(84, 43)
        Me.Button42.TabIndex = 0
        Me.Button42.Text = "Cold Fronts"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox2.Location = New System.Drawing.Point(918, 546)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox2.TabIndex = 2
        Me.CheckBox2.Text = "Show on Startup"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Btn_Pause
        '
        Me.Btn_Pause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Pause.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Pause.Location = New System.Drawing.Point(14, 395)
        Me.Btn_Pause.Name = "Btn_Pause"
        Me.Btn_Pause.Size = New System.Drawing.Size(149, 43)
        Me.Btn_Pause.TabIndex = 0
        Me.Btn_Pause.Text = "Pause"
        Me.Btn_Pause.UseVisualStyleBackColor = True
        '
        'Btn_Disconnect
        '
        Me.Btn_Disconnect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_Disconnect.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Btn_Disconnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Disconnect.Location = New System.Drawing.Point(337, 106)
        Me.Btn_Disconnect.Name = "Btn_Disconnect"
        Me.Btn_Disconnect.Size = New System.Drawing.Size(100, 50)
        Me.Btn_Disconnect.TabIndex = 0
        Me.Btn_Disconnect.Text = "Disconnect"
        Me.Btn_Disconnect.UseVisualStyleBackColor = True
        '
        'Btn_LoadFlight
        '
        Me.Btn_LoadFlight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn_LoadFlight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_LoadFlight.Location = New System.Drawing.Point(19, 169)
        Me.Btn_LoadFlight.Name = "Btn_LoadFlight"
        Me.Btn_LoadFlight.Size = New System.Drawing.Size(206, 55)
        Me.Btn_LoadFlight.TabIndex = 3
        Me.Btn_LoadFlight.Text = "Load Flight"
        Me.Btn_LoadFlight.UseVisualStyleBackColor = True
        '
        'CheckBox_Startup
        '
        Me.CheckBox_Startup.AutoSize = True
        Me.CheckBox_Startup.Location = New System.Drawing.Point(918, 510)
        Me.CheckBox_Startup.Name = "CheckBox_Startup"
        Me.CheckBox_Startup.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox_Startup.TabIndex = 4
        Me.CheckBox_Startup.Text = "Show at Startup"
        Me.CheckBox_Startup.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 541)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1035, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabelStatus
        '
        Me.ToolStripStatusLabelStatus.Name = "ToolStripStatusLabelStatus"
        Me.ToolStripStatusLabelStatus.Size = New System.Drawing.Size(0, 17)
        '
        'TimerConnect
        '
        Me.TimerConnect.Interval = 1000
        '
        'QuickLoad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1035, 563)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.CheckBox_Startup)
        Me.Controls.Add(Me.Btn_LoadFlight)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_Day_Night)
        Me.Controls.Add(Me.Btn_Seson_Fall)
        Me.Controls.Add(Me.Btn_Day_Dusk)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Btn_Weather_MajorStorme)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Btn_Weather_CloudFromt)
        Me.Controls.Add(Me.Btn_Seson_Summer)
        Me.Controls.Add(Me.Btn_Day_Day)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Btn_Weather_WinterWanderLand)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Btn_Weather_FogedIn)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Btn_Weather_HavySnow)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Btn_Weather_BuildingStorm)
        Me.Controls.Add(Me.Btn_Connect)
        Me.Controls.Add(Me.Btn_Seson_Spring)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Btn_Weather_StormWeather)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Btn_Weather_FairWeather)
        Me.Controls.Add(Me.Btn_Pause)
        Me.Controls.Add(Me.Btn_Day_Dawn)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Btn_Weather_GrayRany)
        Me.Controls.Add(Me.Btn_Weather_ClrSkin)
        Me.Controls.Add(Me.Btn_Disconnect)
        Me.Controls.Add(Me.Btn_init_Coptx)
        Me.Controls.Add(Me.Btn_Seson_Winter)
        Me.Controls.Add(Me.Btn_Shutdown)
        Me.Controls.Add(Me.BtnStart)
        Me.Controls.Add(Me.Btn_Start_Fsx)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "QuickLoad"
        Me.Text = "Cockpit-X Station"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_Start_Fsx As System.Windows.Forms.Button
    Friend WithEvents Btn_init_Coptx As System.Windows.Forms.Button
    Friend WithEvents Btn_Connect As System.Windows.Forms.Button
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents Btn_Seson_Winter As System.Windows.Forms.Button
    Friend WithEvents Btn_Seson_Spring As System.Windows.Forms.Button
    Friend WithEvents Btn_Seson_Summer As System.Windows.Forms.Button
    Friend WithEvents Btn_Seson_Fall As System.Windows.Forms.Button
    Friend WithEvents Btn_Day_Dawn As System.Windows.Forms.Button
    Friend WithEvents Btn_Day_Day As System.Windows.Forms.Button
    Friend WithEvents Btn_Day_Dusk As System.Windows.Forms.Button
    Friend WithEvents Btn_Day_Night As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Shutdown As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Btn_Weather_ClrSkin As System.Windows.Forms.Button
    Friend WithEvents Btn_Weather_BuildingStorm As System.Windows.Forms.Button
    Friend WithEvents Btn_Weather_CloudFromt As System.Windows.Forms.Button
    Friend WithEvents Btn_Weather_FairWeather As System.Windows.Forms.Button
    Friend WithEvents Btn_Weather_FogedIn As System.Windows.Forms.Button
    Friend WithEvents Btn_Weather_GrayRany As System.Windows.Forms.Button
    Friend WithEvents Btn_Weather_StormWeather As System.Windows.Forms.Button
    Friend WithEvents Btn_Weather_HavySnow As System.Windows.Forms.Button
    Friend WithEvents Btn_Weather_WinterWanderLand As System.Windows.Forms.Button
    Friend WithEvents Btn_Weather_MajorStorme As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Btn_Pause As System.Windows.Forms.Button
    Friend WithEvents StationTimer As System.Windows.Forms.Timer
    Friend WithEvents Btn_Disconnect As System.Windows.Forms.Button
    Friend WithEvents Btn_LoadFlight As System.Windows.Forms.Button
    Friend WithEvents CheckBox_Startup As System.Windows.Forms.CheckBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabelStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimerConnect As System.Windows.Forms.Timer
End Class
End Namespace
