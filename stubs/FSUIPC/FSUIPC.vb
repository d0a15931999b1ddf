' Stand-in for the FSUIPC client library, which no reachable registry serves and whose simulator
' cannot run here. The simulator's offset memory is a file of 65,536 bytes named by the
' environment variable FSUIPC_SIM; Process exchanges the offsets of a group with that file.
Imports System.IO

Namespace FSUIPC

Public Enum FSUIPCError
    FSUIPC_ERR_OPEN = 1
    FSUIPC_ERR_NOTOPEN = 2
    FSUIPC_ERR_SENDMSG = 12
End Enum

Public Class FSUIPCException
    Inherits Exception

    Private errorCode As FSUIPCError

    Public Sub New(ByVal code As FSUIPCError, ByVal message As String)
        MyBase.New(message)
        errorCode = code
    End Sub

    Public ReadOnly Property FSUIPCErrorCode() As FSUIPCError
        Get
            Return errorCode
        End Get
    End Property
End Class

''' <summary>
''' What FSUIPCConnection needs of an offset, whatever its type.
''' </summary>
Public MustInherit Class OffsetBase
    Friend group As String
    Friend address As Integer
    Friend length As Integer
    Friend isWriteOnly As Boolean
    Friend changed As Boolean

    Friend MustOverride Sub ReadFrom(ByVal memory() As Byte)
    Friend MustOverride Sub WriteTo(ByVal memory() As Byte)
End Class

Public Class Offset(Of T)
    Inherits OffsetBase

    Private data As T

    Public Sub New(ByVal address As Integer)
        Me.New("", address, 0, False)
    End Sub

    Public Sub New(ByVal group As String, ByVal address As Integer)
        Me.New(group, address, 0, False)
    End Sub

    Public Sub New(ByVal group As String, ByVal address As Integer, ByVal isWriteOnly As Boolean)
        Me.New(group, address, 0, isWriteOnly)
    End Sub

    Public Sub New(ByVal group As String, ByVal address As Integer, ByVal length As Integer)
        Me.New(group, address, length, False)
    End Sub

    Private Sub New(ByVal group As String, ByVal address As Integer, ByVal length As Integer, ByVal isWriteOnly As Boolean)
        Me.group = group
        Me.address = address
        Me.isWriteOnly = isWriteOnly
        If GetType(T) Is GetType(String) Then
            Me.length = length
            data = CType(CObj(""), T)
        Else
            Me.length = Runtime.InteropServices.Marshal.SizeOf(GetType(T))
        End If
        FSUIPCConnection.Register(Me)
    End Sub

    Public Property Value() As T
        Get
            Return data
        End Get
        Set(ByVal newValue As T)
            data = newValue
            changed = True
        End Set
    End Property

    Friend Overrides Sub ReadFrom(ByVal memory() As Byte)
        Dim bytes(length - 1) As Byte
        Array.Copy(memory, address, bytes, 0, length)
        Dim result As Object
        Select Case GetType(T)
            Case GetType(Byte) : result = bytes(0)
            Case GetType(Short) : result = BitConverter.ToInt16(bytes, 0)
            Case GetType(UShort) : result = BitConverter.ToUInt16(bytes, 0)
            Case GetType(Integer) : result = BitConverter.ToInt32(bytes, 0)
            Case GetType(Long) : result = BitConverter.ToInt64(bytes, 0)
            Case GetType(Single) : result = BitConverter.ToSingle(bytes, 0)
            ' Any other T lands here and is read as ASCII text, so a Double, UInteger or ULong
            ' offset, which the FSUIPC .NET client reads as a number, has no numeric path in this
            ' stub; WriteTo's Case Else likewise writes such values as text.
            Case Else
                Dim text As String = System.Text.Encoding.ASCII.GetString(bytes)
                Dim ends As Integer = text.IndexOf(Chr(0))
                result = If(ends < 0, text, text.Substring(0, ends))
        End Select
        data = CType(result, T)
    End Sub

    Friend Overrides Sub WriteTo(ByVal memory() As Byte)
        Dim boxed As Object = data
        Dim bytes() As Byte
        Select Case GetType(T)
            Case GetType(Byte) : bytes = New Byte() {CByte(boxed)}
            Case GetType(Short) : bytes = BitConverter.GetBytes(CShort(boxed))
            Case GetType(UShort) : bytes = BitConverter.GetBytes(CUShort(boxed))
            Case GetType(Integer) : bytes = BitConverter.GetBytes(CInt(boxed))
            Case GetType(Long) : bytes = BitConverter.GetBytes(CLng(boxed))
            Case GetType(Single) : bytes = BitConverter.GetBytes(CSng(boxed))
            Case Else
                ReDim bytes(length - 1)
                Dim text() As Byte = System.Text.Encoding.ASCII.GetBytes(CStr(boxed))
                Array.Copy(text, bytes, Math.Min(text.Length, length))
        End Select
        Array.Copy(bytes, 0, memory, address, length)
    End Sub
End Class

Public Class FSUIPCConnection

    Private Shared offsets As New List(Of OffsetBase)
    Private Shared simPath As String = Nothing

    Friend Shared Sub Register(ByVal item As OffsetBase)
        SyncLock offsets
            offsets.Add(item)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Links to the simulator whose memory file FSUIPC_SIM names; no variable or no file means no
    ''' simulator is running.
    ''' </summary>
    Public Shared Sub Open()
        Dim path As String = Environment.GetEnvironmentVariable("FSUIPC_SIM")
        If String.IsNullOrEmpty(path) OrElse Not File.Exists(path) Then
            Throw New FSUIPCException(FSUIPCError.FSUIPC_ERR_OPEN, "No flight simulator is running")
        End If
        simPath = path
    End Sub

    Public Shared Sub Close()
        simPath = Nothing
    End Sub

    Public Shared Sub Process()
        Exchange(Nothing)
    End Sub

    Public Shared Sub Process(ByVal groupName As String)
        Exchange(groupName)
    End Sub

    ''' <summary>
    ''' Writes each changed offset of the group into the memory file, then reads every other one
    ''' from it. Nothing (no name) takes the offsets made without a group.
    ''' </summary>
    Private Shared Sub Exchange(ByVal groupName As String)
        If simPath Is Nothing Then
            Throw New FSUIPCException(FSUIPCError.FSUIPC_ERR_NOTOPEN, "The link to the simulator is not open")
        End If
        SyncLock offsets
            Try
                Using stream As New FileStream(simPath, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
                    Dim memory(65535) As Byte
                    stream.Read(memory, 0, memory.Length)
                    Dim group As List(Of OffsetBase) = offsets.FindAll(Function(item) item.group = groupName)
                    Dim toWrite As List(Of OffsetBase) = group.FindAll(Function(item) item.changed)
                    For Each item As OffsetBase In toWrite
                        item.WriteTo(memory)
                        item.changed = False
                    Next
                    For Each item As OffsetBase In group
                        If Not item.isWriteOnly AndAlso Not toWrite.Contains(item) Then item.ReadFrom(memory)
                    Next
                    If toWrite.Count > 0 Then
                        stream.Position = 0
                        stream.Write(memory, 0, memory.Length)
                    End If
                End Using
            Catch ex As IOException
                Throw New FSUIPCException(FSUIPCError.FSUIPC_ERR_SENDMSG, "The simulator cannot be reached: " & ex.Message)
            End Try
        End SyncLock
    End Sub
End Class

End Namespace
