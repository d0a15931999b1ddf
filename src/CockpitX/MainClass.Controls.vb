Imports FSUIPC
Imports System.Reflection
Imports System.Collections.Generic
Imports CPTX_C_O

Namespace CockpitX
Partial Public Class MainClass
    Inherits System.Windows.Forms.Form

#Region " Reports "
#Region " Private Function Contrall Section "
    ''' <summary>
    ''' Copies the current control offsets into the on-screen indicators, then runs the "Pri" group
    ''' exchange. Nothing happens while SimConnnectState is False.
    ''' </summary>
    Private Sub PrimaryContrall()
        'Trottle Control 
        If SimConnnectState = True Then
            Try
                ' Scales the 0 to 16384 range to a percentage, rounded when assigned to Integer.
                ' 8192 gives 50 and 16384 gives 100.
                Dim RawThrottleL As Integer = ThrottleL.Value * 100 / 16384
                Dim RawThrottleR As Integer = ThrottleR.Value * 100 / 16384

                ' The trackbars are offset by 38, so 50 percent puts the bar at 88. A value
                ' outside the bar's Minimum to Maximum throws.
                LabelThrottleL.Text = RawThrottleL
                TrackBar1.Value = RawThrottleL + 38
                LabelThrottleR.Text = RawThrottleR
                TrackBar2.Value = RawThrottleR + 38


                ' The aileron and rudder lines use this same factor. 16384 times it is about 100,
                ' so full travel also ends near 100.
                Dim ElevatorPostion As Integer = ElevatorPostionContrall.Value * 0.0061038881767686
                TrackBarElevator.Value = ElevatorPostion
                TextBoxX.Text = ElevatorPostion


                'Aileron
                Dim aileronPosition As Integer = ElieronPostionContrall.Value * 0.0061038881767686
                TrackBarAlieronIndicator.Value = aileronPosition
                TextBoxY.Text = aileronPosition

                'Rudder
                Dim rudderPosition As Integer = RudderPostionContrall.Value * 0.0061038881767686
                TrackBarRudderPositionControl.Value = rudderPosition
                TextBoxZ.Text = rudderPosition

                ' An exception anywhere above jumps to the empty Catch and skips this call, so one
                ' out-of-range indicator stops the exchange for that pass.
                FSUIPCConnection.Process("Pri")

            Catch ex As Exception

            End Try
        End If
    End Sub

    '--------------------------------------------------
    Private Sub WritePrimaryContrall(ByRef keyCode As String, ByRef val As Short)

        ' Logs the key under ID 1, whichever port it came from, before the value is applied.
        textWrite(1, " " & keyCode, 0, 0)
        Try
            Select Case keyCode

                Case "<"

                    ' This is the inverse of the display scaling, and it takes its input from
                    ' ctrVal rather than val. 100 gives about 16383.
                    ElevatorPostionContrall.Value = ctrVal / 0.0061038881767686
            End Select
        Catch ex As Exception

        End Try

    End Sub

 
#End Region

#Region " Private Coptx module List View Oparetig "

    ''' <summary>
    ''' With addRemove False, the row matching poName is removed. With True, a row is added unless
    ''' one already matches, so each port name is listed at most once.
    ''' </summary>
    Private Sub ListViewContrall(ByVal poNameCoptx As String, ByVal poName As String, ByVal poBud As String, ByVal addRemove As Boolean, ByVal Description As String)

        If addRemove = False Then
            Dim itm As ListViewItem
            ' Only the first row whose text equals poName is removed, and nothing happens when
            ' none is found.
            itm = ListViewMain.FindItemWithText(poName, True, 0, False)
            If itm IsNot Nothing Then
                ListViewMain.Items.RemoveAt(itm.Index)
            Else
                ' the item was not found

            End If

        Else
            If addRemove = True Then
                If ListViewMain.Items.Count = 0 Then

                    ' Columns are label, port name, baud, description. The duplicate search relies
                    ' on the port name being one of the cells.
                    Dim lvi As New ListViewItem(poNameCoptx)
                    lvi.SubItems.Add(poName)
                    lvi.SubItems.Add(poBud)
                    lvi.SubItems.Add(Description)
                    ListViewMain.Items.Add(lvi)
                Else

                    With ListViewMain
                        ' This is a whole-text search over items and subitems, so an existing
                        ' "COM10" row does not block adding "COM1".
                        Dim itm As ListViewItem = .FindItemWithText(poName, True, 0, False)

                        If itm IsNot Nothing Then
                        Else
                            Dim lvi As New ListViewItem(poNameCoptx)
                            lvi.SubItems.Add(poName)
                            lvi.SubItems.Add(poBud)
                            lvi.SubItems.Add(Description)
                            ListViewMain.Items.Add(lvi)
                        End If
                    End With
                End If
            End If
        End If



    End Sub

#End Region


    ''' <summary>
    ''' Splits a received code into primKey, secKey and ctrVal. While SimConnnectState is False,
    ''' codes are only logged.
    ''' </summary>
    Private Sub ContrallSelector(ByVal RecData As PortData)
        Dim ipCode As String = RecData.Key
        If SimConnnectState = True Then
            'Primery Contrall
            If ipCode.Length > 1 And ipCode.Length < 8 Then

                primKey = ipCode(0)
                Select Case primKey
                    Case "<"

                        If ipCode.Length >= 2 Then
                            secKey = ipCode(1)
                            If ipCode.Length >= 3 AndAlso Short.TryParse(ipCode.Remove(0, 1), Nothing) Then
                                ' Remove(0, 1) keeps the second character in the value, so "<512"
                                ' gives secKey "5" and ctrVal 512. A value that is not a whole
                                ' number from -32768 to 32767 is dropped.
                                ctrVal = Convert.ToInt16(ipCode.Remove(0, 1))
                                WritePrimaryContrall(primKey, ctrVal)
                                textWrite(RecData.ID, " " & ipCode, 0, 0)
                            End If
                        End If

                    ' Codes starting with ">", "$", "%" or "=" are accepted and dropped without a
                    ' log line.
                    Case ">"


                    Case "$"


                    Case "%"


                    Case "="
                    Case Else

                        '   select case frome here ++++++++++++++++++++

                        If ipCode.Length >= 2 Then
                            secKey = ipCode(1)

                            ' At least one digit must follow the two key characters. "AB123" gives
                            ' "A", "B" and 123; a value that is not a whole Short is dropped.
                            If ipCode.Length > 2 AndAlso Short.TryParse(ipCode.Remove(0, 2), Nothing) Then
                                'getting the value (string to Int16)
                                ctrVal = Convert.ToInt16(ipCode.Remove(0, 2))
                                ' key entry
                                inCtrlObj.setKey(primKey, secKey, ctrVal)
                                textWrite(RecData.ID, " " & ipCode, 0, 0)
                            End If
                        End If


                End Select
            Else

            End If
        Else
            textWrite(RecData.ID, " " & ipCode & "       Visualizing inputs...", 0, 0)
        End If
    End Sub

#End Region
End Class
End Namespace
