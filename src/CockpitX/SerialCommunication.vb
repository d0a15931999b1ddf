' Forwards a value to the main class only while MainClass.SimConnnectState is True: it first
' writes the text through MainClass.textWrite, then sends it with MainClass.dataSending, and any
' exception is silently discarded.
Imports System.IO.Ports

Namespace CockpitX
Public Class SerialCommunication

    Private MyMainClassObj As MainClass
    Private mObj As Monitor = Monitor
    Public monitorSowState As Boolean = False
    Private str As String = ""

    Public Sub setSrial(ByVal com As Byte, ByVal val As String, ByVal col As Byte, ByVal cls As Byte)
        Try
            If MainClass.SimConnnectState = True Then

                Call MainClass.textWrite(com, val, col, cls)
                MainClass.dataSending(com, val)
            Else
            End If

        Catch ex As Exception

        End Try

    End Sub


End Class
End Namespace
