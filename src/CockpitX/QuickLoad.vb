' Lets the user start the flight simulator, connect to it through MainClass and load a flight. On
' load it disables the time-of-day, season, weather, pause and shutdown buttons and restores the
' startup checkbox from settings. Connecting is polled: TryConnectFSX starts TimerConnect, and
' each tick runs ConnectThread, which retries MainClass.CoptcOpenFSUIPC until
' MainClass.SimConnnectState is True and then stops the timer. The LoadFlightOnConnect flag
' carries a pending flight load from a Start click to that successful tick. Closing the window
' shows MainClass again.
Namespace CockpitX
Public Class QuickLoad

    Dim windowName As String = "Station"
    Dim State_FSUIPCConnection As Boolean = False
    Dim fsuipcObj As New fsuipcConnnect
    Dim fsxPath As String = ""
    Dim LoadSave As New FSUIPC.Offset(Of Long)("Load", 12560)
    ''' <summary>
    ''' Only BtnStart_Click sets this, and ConnectThread clears it just before loading, so a
    ''' connection begun from the Connect button alone never loads a flight.
    ''' </summary>
    Dim LoadFlightOnConnect As Boolean = False

    Private Sub initStation()

        Btn_Day_Dawn.Enabled = False
        Btn_Day_Day.Enabled = False
        Btn_Day_Dusk.Enabled = False
        Btn_Day_Night.Enabled = False


        Btn_Seson_Fall.Enabled = False
        Btn_Seson_Summer.Enabled = False
        Btn_Seson_Winter.Enabled = False
        Btn_Seson_Spring.Enabled = False

        Btn_Weather_BuildingStorm.Enabled = False
        Btn_Weather_CloudFromt.Enabled = False
        Btn_Weather_ClrSkin.Enabled = False

        Btn_Weather_FairWeather.Enabled = False
        Btn_Weather_FogedIn.Enabled = False
        Btn_Weather_GrayRany.Enabled = False
        Btn_Weather_HavySnow.Enabled = False
        Btn_Weather_MajorStorme.Enabled = False

        Btn_Weather_StormWeather.Enabled = False
        Btn_Weather_WinterWanderLand.Enabled = False


        Btn_Pause.Enabled = False
        Btn_Shutdown.Enabled = False

        ToolStripStatusLabelStatus.Text = "Not Connected"

    End Sub

    Public Function FSXRuning() As Boolean

        ' GetProcessesByName matches the name without the .exe extension, so any running process
        ' named fsx counts, wherever it was started from.
        Dim pProcess() As Process = System.Diagnostics.Process.GetProcessesByName("fsx")
        If pProcess.Count > 0 Then
            Return True
        Else
            Return False
        End If


    End Function

    ''' <summary>
    ''' Starts the simulator from the saved path only if it is set and no "fsx" process is running.
    ''' Any exception from Process.Start is caught and shown in a message box.
    ''' </summary>
    Private Sub OpenFSX()

        Try


            If My.Settings.CoptX_Path = "" Then

                MsgBox("Could Not Find fsx.exe Location. Please Select location in Option", vbExclamation)

            Else


                'ensure user FSX is not already running, 
                If FSXRuning() = True Then

                    MsgBox("Flight Sim Alrady Running in the System", vbExclamation)

                Else

                    Process.Start(My.Settings.CoptX_Path)

                End If

            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try




    End Sub

    ''' <summary>
    ''' Called once per TimerConnect tick (every 1000 ms). It keeps asking MainClass to open FSUIPC
    ''' until SimConnnectState is True, then stops the timer and, after Start, loads the flight.
    ''' </summary>
    Private Sub ConnectThread()
        Dim ConnectString As String = "Connecting"
        Dim count As Integer
        ' While not connected, each tick makes one open attempt and resets the status label to the
        ' connecting text with a dot appended.
        If MainClass.SimConnnectState = False Then
            MainClass.CoptcOpenFSUIPC()
            ToolStripStatusLabelStatus.Text = ConnectString

            If count > 3 Then
                ToolStripStatusLabelStatus.Text = ConnectString
            Else
                ToolStripStatusLabelStatus.Text = ToolStripStatusLabelStatus.Text & " . "
                count += 1
            End If

        Else

            TimerConnect.Stop()
            ToolStripStatusLabelStatus.Text = "Connected to FSX."
            If LoadFlightOnConnect Then
                ' The flag is cleared before loading, so a later Connect click, which restarts the
                ' timer, does not load the flight a second time.
                LoadFlightOnConnect = False
                LoadFlight()
            End If
        End If
    End Sub

    Private Sub TryConnectFSX()
        ' This only starts polling: the first connection attempt happens on the first tick, not
        ' here.
        TimerConnect.Start()
    End Sub

    Private Sub LoadFlight()
        MainClass.LunchFlight()
    End Sub

    Private Sub QuickLoad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        initStation()
        ' Assigning the saved state can raise CheckedChanged, which writes the same value back to
        ' settings.
        CheckBox_Startup.CheckState = My.Settings.FORM_STATION_STARTUP
    End Sub

    Private Sub BtnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStart.Click
        OpenFSX()
        ' Polling and the pending load are started even if OpenFSX found no saved path or an
        ' already running simulator, so a simulator started some other way is still connected to
        ' and loaded.
        TryConnectFSX()

        ' The flight is loaded on the tick that finds the connection made.
        LoadFlightOnConnect = True

    End Sub

    Private Sub Btn_Start_Fsx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Start_Fsx.Click
        OpenFSX()
    End Sub

    ''' <summary>
    ''' Both the init and Disconnect buttons close through this form's own fsuipcConnnect instance,
    ''' while connecting goes through MainClass. TimerConnect and LoadFlightOnConnect are left
    ''' unchanged here.
    ''' </summary>
    Private Sub Btn_init_Coptx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_init_Coptx.Click, Btn_Disconnect.Click
        fsuipcObj.CloseFSUIPCConnection()

    End Sub

    Private Sub Btn_Connect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Connect.Click
        TryConnectFSX()
    End Sub

    Private Sub Btn_LoadFlight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_LoadFlight.Click
        ' This calls straight through to MainClass without checking SimConnnectState.
        LoadFlight()
    End Sub

    Private Sub QuickLoad_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        MainClass.Show()
    End Sub

    Private Sub CheckBox_Startup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_Startup.CheckedChanged
        My.Settings.FORM_STATION_STARTUP = CheckBox_Startup.CheckState
    End Sub

    Private Sub TimerConnect_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerConnect.Tick
        ConnectThread()
    End Sub
End Class
End Namespace
