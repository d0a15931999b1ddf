' Polls the FSUIPC offsets registered in the "msc" group and reflects each change in the yaw
' damper, both engine starters and the autothrottle arm. Each offset is paired with a cached byte.
' After one Process call, mscState compares each cached byte with the fresh value. Only on a
' difference does it update the cache, send the value over serial if that switch's checkbox is
' ticked, and set its label. The method has to be called repeatedly, and any exception ends that
' poll silently.
Imports FSUIPC

Namespace CockpitX.CockpitX_V1._4

Public Class msc

    Private srlObject As New SerialCommunication
    Dim MyMainClassObj As MainClass

    ''' <summary>
    ''' Offsets registered under "msc" are refreshed only when that group is processed, not by other
    ''' FSUIPC calls.
    ''' </summary>
    Dim MSC_YAW_Damper As New Offset(Of Byte)("msc", &H6444)
    ''' <summary>
    ''' Starting at 22 keeps this cache apart from 0 and 1, so the first poll always sends the
    ''' damper state and sets its label.
    ''' </summary>
    Dim _MSC_YAW_Damper As Byte = 22



    '25852	1 	25853     Starters 1
    '25853	N/A	25854   Starters 2 i


    Dim MSC_Engine_Starter_1 As New Offset(Of Byte)("msc", &H64FC)
    ''' <summary>
    ''' 45 lies outside the 0 to 3 cases matched below, so the first reading of a value in that
    ''' range counts as a change and gets sent.
    ''' </summary>
    Dim _MSC_Engine_Starter_1 As Byte = 45

    Dim MSC_Engine_Starter_2 As New Offset(Of Byte)("msc", &H64FD)
    Dim _MSC_Engine_Starter_2 As Byte = 45
 

    ''44	0	'GRD'
    ''45	1	'OFF'
    ''46	2	'CONT'
    ''47	3	'FLT'



    Dim MSC_Autothrottle_Armed As New Offset(Of Byte)("msc", &H6535)
    ''' <summary>
    ''' As with the yaw damper, 22 differs from both 0 and 1, which forces the first poll to send
    ''' and label the state.
    ''' </summary>
    Dim _MSC_Autothrottle_Armed As Byte = 22
    '22	0	'OFF'
    ' 1	1	'ON'

    Public Sub mscState()
        Try
            ' This has to run before the Value reads below, or they compare stale data; if it
            ' throws, the Catch skips the whole poll.
            FSUIPCConnection.Process("msc")
            ' on change process anamation
            If _MSC_YAW_Damper <> MSC_YAW_Damper.Value Then
                ' The cache is updated before the send, so if the serial call throws, that value
                ' is not resent on later polls unless it changes again.
                _MSC_YAW_Damper = MSC_YAW_Damper.Value
                If MainClass.LabelYAW_DamperLB.Checked Then
                    ' The two-letter prefix marks which switch changed, e.g. value 1 is sent as
                    ' "Za1".
                    srlObject.setSrial(MainClass.TB_MSC_Port_YawDamper.Text, "Za" + MSC_YAW_Damper.Value.ToString, 1, 1)
                End If

                ' Any value other than 1, including unexpected ones such as 5, shows OFF.
                If MSC_YAW_Damper.Value <> 1 Then
                    MainClass.LabelYAW_Damper.Text = "OFF"
                Else
                    MainClass.LabelYAW_Damper.Text = "ON"
                End If
            End If

            '25852	1 	25853     Starters 1
            '25853	N/A	25854   Starters 2 


            If _MSC_Engine_Starter_1 <> MSC_Engine_Starter_1.Value Then
                _MSC_Engine_Starter_1 = MSC_Engine_Starter_1.Value
                If MainClass.CheckBox_Engine_Starter1.Checked Then
                    srlObject.setSrial(MainClass.TB_MSC_Port_Engine_Starter_1.Text, "Zb" + MSC_Engine_Starter_1.Value.ToString, 1, 1)
                End If

                ' A value outside 0 to 3 still goes out over serial, e.g. 4 as "Zb4", but leaves
                ' the label unchanged.
                Select Case MSC_Engine_Starter_1.Value
                            '44	0	'GRD'
                            '45	1	'OFF'
                            '46	2	'CONT'
                            '47	3	'FLT'
                    Case 0
                        MainClass.LabeEngineStarter_1.Text = "GRD"
                    Case 1
                        MainClass.LabeEngineStarter_1.Text = "OFF"
                    Case 2
                        MainClass.LabeEngineStarter_1.Text = "CONT"
                    Case 3
                        MainClass.LabeEngineStarter_1.Text = "FLT"
                End Select
                

            End If

            If _MSC_Engine_Starter_2 <> MSC_Engine_Starter_2.Value Then
                _MSC_Engine_Starter_2 = MSC_Engine_Starter_2.Value
                If MainClass.CheckBox_Engine_Starte2.Checked Then
                    srlObject.setSrial(MainClass.TB_MSC_Port_Engine_Starter_2.Text, "Zc" + MSC_Engine_Starter_2.Value.ToString, 1, 1)
                End If
                Select Case MSC_Engine_Starter_2.Value
                    '44	0	'GRD'
                    '45	1	'OFF'
                    '46	2	'CONT'
                    '47	3	'FLT'
                    Case 0
                        MainClass.LabeEngineStarter_2.Text = "GRD"
                    Case 1
                        MainClass.LabeEngineStarter_2.Text = "OFF"
                    Case 2
                        MainClass.LabeEngineStarter_2.Text = "CONT"
                    Case 3
                        MainClass.LabeEngineStarter_2.Text = "FLT"
                End Select
            End If

            If _MSC_Autothrottle_Armed <> MSC_Autothrottle_Armed.Value Then
                _MSC_Autothrottle_Armed = MSC_Autothrottle_Armed.Value
                If MainClass.CheckBox_Auto_Throttle_Arm.Checked Then
                    ' Sent as "TO" plus the value, e.g. "TO1" when armed.
                    srlObject.setSrial(MainClass.TB_MSC_Port_Auto_Throttle_Btn.Text, "TO" + MSC_Autothrottle_Armed.Value.ToString, 1, 1)
                End If
                If MSC_Autothrottle_Armed.Value <> 1 Then
                    MainClass.LabelYAW_DamperAT.Text = "OFF"
                Else
                    MainClass.LabelYAW_DamperAT.Text = "ON"
                End If
            End If

        Catch ex As Exception


        End Try

    End Sub






End Class
End Namespace
