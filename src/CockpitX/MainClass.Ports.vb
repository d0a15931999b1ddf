' Opens and closes the form's serial ports and keeps the button states, the port list and the
' error output in step with each port. portOpenner toggles any one of ten ports by number, using a
' port name and baud rate passed in, and reports problems in a message box. The portOpen_N and
' portCloase_N pairs handle ports 1 to 4 from values saved in My.Settings and log problems to
' TextBoxportError instead. On a successful open they add a row through ListViewContrall, and on a
' successful close they remove it. The state field is shared by every branch of portOpenner and
' holds the result of the last change on any port.
Imports CPTX_C_O
Imports System.IO.Ports
Namespace CockpitX
Partial Public Class MainClass
#Region " Serial Port OPEN Functins "
    '**************************************************************************
    '*************************************************************************
    Function portOpenner(ByVal port As Byte, ByVal portName As String, ByVal baud As String)


        ' A call opens the given port when it is closed and closes it when it is open. state
        ' records the last successful change on any port and is returned. Port numbers outside 1
        ' to 10 match no case and only return state.
        Select Case port
            ' port is a Byte, and each label is compared with it as a number, so a port value of
            ' 10 reaches Case "10" and not Case "1".
            Case "1"
                If Not SerialPort1.IsOpen Then
                    Try
                        ' PortName and BaudRate are set only in the closed branch, because
                        ' SerialPort rejects a new PortName while the port is open.
                        SerialPort1.PortName = portName
                        ' baud arrives as text and is converted to the Integer BaudRate here. A
                        ' value that is not a number, or is not accepted as a baud rate, throws
                        ' before Open, and the Catch shows the message with the port still closed.
                        SerialPort1.BaudRate = baud
                        SerialPort1.Open()

                        ' state changes only when the port really opened; after a failed Open the
                        ' port is still closed, so the next call tries to open again.
                        If SerialPort1.IsOpen = True Then
                            ' False here marks an open port and True marks a closed one, the
                            ' reverse of IsOpen. Callers reading the return value must keep this
                            ' in mind.
                            state = False
                        End If
                    Catch ex As Exception
                        ' Err.Description holds the message of the caught exception. The message
                        ' box is modal, so the call does not return until the user dismisses it.
                        MsgBox(Err.Description)
                    End Try


                Else

                    Try
                        ' Close runs only in the open branch, so the same call never reopens a
                        ' port it has just closed.
                        SerialPort1.Close()

                        ' A failed Close leaves the port open, so the next call tries to close
                        ' again.
                        If SerialPort1.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

            ' Cases 2 to 10 repeat case 1, each with its own SerialPort control. All of them write
            ' the same state field, so after calls on several ports the value describes only the
            ' port changed last.
            Case "2"
                If Not SerialPort2.IsOpen Then
                    Try
                        SerialPort2.PortName = portName
                        SerialPort2.BaudRate = baud
                        SerialPort2.Open()

                        If SerialPort2.IsOpen = True Then
                            state = False
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                Else

                    Try
                        SerialPort2.Close()

                        If SerialPort2.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

            Case "3"
                If Not SerialPort3.IsOpen Then
                    Try
                        SerialPort3.PortName = portName
                        SerialPort3.BaudRate = baud
                        SerialPort3.Open()

                        If SerialPort3.IsOpen = True Then
                            state = False
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                Else

                    Try
                        SerialPort3.Close()

                        If SerialPort3.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

            Case "4"
                If Not SerialPort4.IsOpen Then
                    Try
                        SerialPort4.PortName = portName
                        SerialPort4.BaudRate = baud
                        SerialPort4.Open()

                        If SerialPort4.IsOpen = True Then
                            state = False
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                Else

                    Try
                        SerialPort4.Close()

                        If SerialPort4.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

            Case "5"
                If Not SerialPort5.IsOpen Then
                    Try
                        SerialPort5.PortName = portName
                        SerialPort5.BaudRate = baud
                        SerialPort5.Open()

                        If SerialPort5.IsOpen = True Then
                            state = False
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                Else

                    Try
                        SerialPort5.Close()

                        If SerialPort5.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

            Case "6"
                If Not SerialPort6.IsOpen Then
                    Try
                        SerialPort6.PortName = portName
                        SerialPort6.BaudRate = baud
                        SerialPort6.Open()

                        If SerialPort6.IsOpen = True Then
                            state = False
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                Else

                    Try
                        SerialPort6.Close()

                        If SerialPort6.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

            Case "7"
                If Not SerialPort7.IsOpen Then
                    Try
                        SerialPort7.PortName = portName
                        SerialPort7.BaudRate = baud
                        SerialPort7.Open()

                        If SerialPort7.IsOpen = True Then
                            state = False
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                Else

                    Try
                        SerialPort7.Close()

                        If SerialPort7.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

            Case "8"
                If Not SerialPort8.IsOpen Then
                    Try
                        SerialPort8.PortName = portName
                        SerialPort8.BaudRate = baud
                        SerialPort8.Open()

                        If SerialPort8.IsOpen = True Then
                            state = False
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                Else

                    Try
                        SerialPort8.Close()

                        If SerialPort8.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

            Case "9"
                If Not SerialPort9.IsOpen Then
                    Try
                        SerialPort9.PortName = portName
                        SerialPort9.BaudRate = baud
                        SerialPort9.Open()

                        If SerialPort9.IsOpen = True Then
                            state = False
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                Else

                    Try
                        SerialPort9.Close()

                        If SerialPort9.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

            ' Port 10 is the highest number handled. A Byte from 11 to 255, or 0, falls through
            ' the Select without touching any port.
            Case "10"
                If Not SerialPort10.IsOpen Then
                    Try
                        SerialPort10.PortName = portName
                        SerialPort10.BaudRate = baud
                        SerialPort10.Open()

                        If SerialPort10.IsOpen = True Then
                            state = False
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                Else

                    Try
                        SerialPort10.Close()

                        If SerialPort10.IsOpen = False Then
                            state = True
                        End If
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If

        End Select

        ' state is returned even when nothing changed, for example after a failed Open or an
        ' unknown port number. In that case the caller gets the value left by an earlier call, and
        ' a failure cannot be told apart from the previous result.
        Return state
    End Function

    '***********************************************************************
    '*********************************************************************
#Region " Serial Port Oprator "
    ''' <summary>
    ''' Opens port 1 with the name and baud rate saved in My.Settings, not values passed in. The
    ''' settings are read on each call, so a saved change takes effect at the next open.
    ''' </summary>
    Private Sub portOpen_1()

        Try

            SerialPort1.PortName = My.Settings.SrlPort_1
            ' If the saved baud rate is rejected, the exception skips Open and the button updates.
            ' The buttons keep their previous state and the message goes to TextBoxportError.
            SerialPort1.BaudRate = My.Settings.SrlBud_1
            SerialPort1.Open()
            If SerialPort1.IsOpen = True Then
                ' Connect is disabled and disconnect enabled, so the user can only close this port
                ' until portCloase_1 runs.
                ButtonSrlConect_1.Enabled = False
                ButtonSrlDisConect_1.Enabled = True
                ' The row shows the label "PORT 1", the port name, the baud rate and the saved
                ' description. ListViewContrall does not add it when a row already matches the
                ' port name, so opening twice does not duplicate it.
                Call ListViewContrall("PORT 1", SerialPort1.PortName, SerialPort1.BaudRate.ToString(), True, My.Settings.SrlPortName_1)
            Else
                ButtonSrlConect_1.Enabled = True
                ButtonSrlDisConect_1.Enabled = False
            End If
        Catch ex As Exception
            ' Errors are appended with a "[PORT 1]" prefix and no dialog, unlike portOpenner.
            ' Several failures therefore build up a log in the text box.
            TextBoxportError.AppendText("[PORT 1]" & Err.Description & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Closes port 1. The row is removed and the buttons are reset only when IsOpen reads False
    ''' afterwards. If the port still reports open, the buttons stay in the connected state.
    ''' </summary>
    Private Sub portCloase_1()
        Try
            SerialPort1.Close()
            If SerialPort1.IsOpen = True Then
                ButtonSrlConect_1.Enabled = False
                ButtonSrlDisConect_1.Enabled = True
            Else
                ' For removal, ListViewContrall uses only the port name. The label, baud rate and
                ' description passed here have no effect on which row is removed.
                Call ListViewContrall("PORT 1", SerialPort1.PortName, SerialPort1.BaudRate.ToString(), False, My.Settings.SrlPortName_1)
                ButtonSrlConect_1.Enabled = True
                ButtonSrlDisConect_1.Enabled = False
            End If
        Catch ex As Exception
            ' A failure during Close leaves the buttons and the row unchanged. Only the message is
            ' logged, under the port 1 prefix.
            TextBoxportError.AppendText("[PORT 1]" & Err.Description & vbCrLf)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as portOpen_1 for port 2, using the SrlPort_2, SrlBud_2 and SrlPortName_2
    ''' settings and the buttons numbered 2.
    ''' </summary>
    Private Sub portOpen_2()

        Try
            SerialPort2.PortName = My.Settings.SrlPort_2
            SerialPort2.BaudRate = My.Settings.SrlBud_2
            SerialPort2.Open()
            If SerialPort2.IsOpen = True Then
                ButtonSrlConect_2.Enabled = False
                ButtonSrlDisConect_2.Enabled = True
                ' The label "PORT 2" is only shown in the list. Duplicate checks and removal match
                ' on the port name instead, so two ports set to the same name share one row.
                Call ListViewContrall("PORT 2", SerialPort2.PortName, SerialPort2.BaudRate.ToString(), True, My.Settings.SrlPortName_2)
            Else
                ButtonSrlConect_2.Enabled = True
                ButtonSrlDisConect_2.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 2]" & Err.Description & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors portCloase_1 for port 2. The row is removed only after IsOpen confirms the close.
    ''' </summary>
    Private Sub portCloase_2()
        Try
            SerialPort2.Close()
            If SerialPort2.IsOpen = True Then
                ButtonSrlConect_2.Enabled = False
                ButtonSrlDisConect_2.Enabled = True
            Else
                Call ListViewContrall("PORT 2", SerialPort2.PortName, SerialPort2.BaudRate.ToString(), False, My.Settings.SrlPortName_2)
                ButtonSrlConect_2.Enabled = True
                ButtonSrlDisConect_2.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 2]" & Err.Description & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as portOpen_1 for port 3, with the settings and buttons numbered 3.
    ''' </summary>
    Private Sub portOpen_3()

        Try

            SerialPort3.PortName = My.Settings.SrlPort_3
            SerialPort3.BaudRate = My.Settings.SrlBud_3
            SerialPort3.Open()
            If SerialPort3.IsOpen = True Then
                ButtonSrlConect_3.Enabled = False
                ButtonSrlDisConect_3.Enabled = True
                Call ListViewContrall("PORT 3", SerialPort3.PortName, SerialPort3.BaudRate.ToString(), True, My.Settings.SrlPortName_3)
            Else
                ButtonSrlConect_3.Enabled = True
                ButtonSrlDisConect_3.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 3]" & Err.Description & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors portCloase_1 for port 3. Errors are logged with the "[PORT 3]" prefix.
    ''' </summary>
    Private Sub portCloase_3()
        Try
            SerialPort3.Close()
            If SerialPort3.IsOpen = True Then
                ButtonSrlConect_3.Enabled = False
                ButtonSrlDisConect_3.Enabled = True
            Else
                Call ListViewContrall("PORT 3", SerialPort3.PortName, SerialPort3.BaudRate.ToString(), False, My.Settings.SrlPortName_3)
                ButtonSrlConect_3.Enabled = True
                ButtonSrlDisConect_3.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 3]" & Err.Description & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as portOpen_1 for port 4, the last port that has a settings-driven open in this
    ''' class. Ports 5 to 10 are reached only through portOpenner.
    ''' </summary>
    Private Sub portOpen_4()

        Try

            SerialPort4.PortName = My.Settings.SrlPort_4
            SerialPort4.BaudRate = My.Settings.SrlBud_4
            SerialPort4.Open()
            If SerialPort4.IsOpen = True Then
                ButtonSrlConect_4.Enabled = False
                ButtonSrlDisConect_4.Enabled = True
                Call ListViewContrall("PORT 4", SerialPort4.PortName, SerialPort4.BaudRate.ToString(), True, My.Settings.SrlPortName_4)
            Else
                ButtonSrlConect_4.Enabled = True
                ButtonSrlDisConect_4.Enabled = False
            End If
        Catch ex As Exception
            TextBoxportError.AppendText("[PORT 4]" & Err.Description & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors portCloase_1 for port 4. The buttons and the row change only after a confirmed
    ''' close.
    ''' </summary>
    Private Sub portCloase_4()
        Try
            SerialPort4.Close()
            If SerialPort4.IsOpen = True Then
                ButtonSrlConect_4.Enabled = False
                ButtonSrlDisConect_4.Enabled = True
            Else
                Call ListViewContrall("PORT 4", SerialPort4.PortName, SerialPort4.BaudRate.ToString(), False, My.Settings.SrlPortName_4)
                ButtonSrlConect_4.Enabled = True
                ButtonSrlDisConect_4.Enabled = False
            End If
        Catch ex As Exception
            ' As in the other handlers, nothing is rethrown, so callers see a failure only through
            ' the error text box and the unchanged buttons.
            TextBoxportError.AppendText("[PORT 4]" & Err.Description & vbCrLf)
        End Try
    End Sub

#End Region
#End Region
End Class
End Namespace
