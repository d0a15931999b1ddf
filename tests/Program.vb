Imports System.IO
Imports System.IO.Ports

''' <summary>
''' Starts the program's main window the way My.Application does (a fresh default instance of
''' MainClass, shown, so that its Load runs), with the test's own setting files beside it, and
''' gives each test a simulator memory file and card stand-ins of its own.
''' </summary>
Public Module Program
    Public ReadOnly Directory As String = My.MyProject.Application.Info.DirectoryPath

    Public Function StartMainWindow(Optional ByVal annunOption As String = "[Row3]" & vbLf & "Enable=1" & vbLf & "Port=2") As MainClass
        File.WriteAllText(Path.Combine(Directory, "AnnunOption.ini"), annunOption)
        File.WriteAllText(Path.Combine(Directory, "Grid_Data_Segment.ini"), "")
        File.WriteAllText(Path.Combine(Directory, "Grid_Data_Gauges.ini"), "")
        Environment.SetEnvironmentVariable("FSUIPC_SIM", Nothing)
        FSUIPC.FSUIPCConnection.Close()
        Dim previous As MainClass = My.MyProject.Forms.m_MainClass
        If previous IsNot Nothing Then
            ' MainClass does not dispose its timers, so the last test's window would go on polling.
            For Each timer As Timer In {previous.TimerAnnun, previous.TimerSegOne, previous.TimerGauges, previous.Timer_PrimaryContrall, previous.Timerinit, previous.TimerinitSwitchGaurd}
                timer.Stop()
            Next
        End If
        My.MyProject.Forms.MainClass = Nothing
        Dim window As MainClass = My.MyProject.Forms.MainClass
        window.Show()
        Return window
    End Function

    ''' <summary>
    ''' A new simulator memory file of 65,536 zero bytes, named by FSUIPC_SIM.
    ''' </summary>
    Public Function StartSimulator() As String
        Dim memory As String = Path.GetTempFileName()
        File.WriteAllBytes(memory, New Byte(65535) {})
        Environment.SetEnvironmentVariable("FSUIPC_SIM", memory)
        Return memory
    End Function

    Public Sub Poke(ByVal memory As String, ByVal address As Integer, ByVal ParamArray bytes() As Byte)
        Using stream As New FileStream(memory, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
            stream.Position = address
            stream.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    Public Function Peek(ByVal memory As String, ByVal address As Integer) As Long
        Return BitConverter.ToInt64(File.ReadAllBytes(memory), address)
    End Function

    ''' <summary>
    ''' Pumps the window's messages (timers, Invoke) until the condition holds or 5 s pass.
    ''' </summary>
    Public Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim limit As Date = Now.AddSeconds(5)
        Do Until condition() OrElse Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' How many dialogs AnswerDialog has answered.
    ''' </summary>
    Public Answered As Integer

    ''' <summary>
    ''' Clicks the named button of the next modal dialogs (one unless told), as the user would.
    ''' </summary>
    Public Sub AnswerDialog(ByVal buttonText As String, Optional ByVal dialogs As Integer = 1)
        Dim answer As New Timer With {.Interval = 300}
        AddHandler answer.Tick, Sub()
                                    For Each dialog As Form In Application.OpenForms
                                        Dim found As Button = FindButton(dialog, buttonText)
                                        If found IsNot Nothing Then
                                            Answered += 1
                                            dialogs -= 1
                                            If dialogs = 0 Then answer.Stop()
                                            found.PerformClick()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        answer.Start()
    End Sub

    Private Function FindButton(ByVal parent As Control, ByVal buttonText As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = buttonText Then Return CType(child, Button)
            Dim found As Button = FindButton(child, buttonText)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private ReadOnly cards As New List(Of Process)

    ''' <summary>
    ''' A card stand-in: socat joins two pseudo-terminals; the program opens the returned name and
    ''' the test holds the card's end, opened as a SerialPort.
    ''' </summary>
    Public Function StartCard(ByRef cardEnd As SerialPort) As String
        Dim port As String = Path.Combine(Path.GetTempPath(), "card" & Guid.NewGuid().ToString("N"))
        cards.Add(Process.Start("socat", "pty,raw,echo=0,link=" & port & " pty,raw,echo=0,link=" & port & ".card"))
        WaitFor(Function() File.Exists(port) AndAlso File.Exists(port & ".card"))
        cardEnd = New SerialPort(port & ".card", 9600)
        cardEnd.ReadTimeout = 5000
        cardEnd.Open()
        Return port
    End Function

    Public Sub StopCards()
        For Each card As Process In cards
            card.Kill()
        Next
        cards.Clear()
    End Sub
End Module
