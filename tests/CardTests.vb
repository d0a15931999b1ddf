Imports System.IO.Ports

''' <summary>
''' The card jobs, on card stand-ins: pseudo-terminal pairs whose far end the test holds.
''' </summary>
Public Class CardTests
    Implements IDisposable

    ''' <summary>
    ''' The test's end of card 1's pseudo-terminal pair, filled by StartCard through ByRef. Dispose
    ''' closes only this one, so a test that opens a second end must close it itself.
    ''' </summary>
    Private card As SerialPort

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so every socat process
    ''' a test started is killed before the next test runs.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If card IsNot Nothing Then card.Close()
        Program.StopCards()
    End Sub

    ''' <summary>
    ''' Builds the three setting keys from the number; for example, 2 gives SrlPort_2, SrlBud_2 and
    ''' SrlPortName_2, with a fixed baud of 9600 and the name Card 2. It returns the port so that a
    ''' StartCard call can be wrapped in it.
    ''' </summary>
    Private Shared Function SetCard(ByVal number As Integer, ByVal port As String) As String
        My.MySettings.Default("SrlPort_" & number) = port
        My.MySettings.Default("SrlBud_" & number) = "9600"
        My.MySettings.Default("SrlPortName_" & number) = "Card " & number
        Return port
    End Function

    Private Shared Function StartHardwareTab(Optional ByVal rows As String = "[Row3]") As MainClass
        ' Blanking all ten ports first leaves only the cards this test sets, so connect-all has
        ' blank ports to report.
        For number As Integer = 1 To 10
            SetCard(number, "")
        Next
        ' Every section gets its own enable and port lines: "[Row3][Row43]" becomes [Row3],
        ' Enable=1, Port=1, [Row43], Enable=1, Port=1, one per line, so every listed row sends to
        ' card 1.
        Dim window As MainClass = Program.StartMainWindow(rows.Replace("]", "]" & vbLf & "Enable=1" & vbLf & "Port=1" & vbLf))
        window.TabControlMain.SelectTab(window.TabPage8)
        Return window
    End Function

    <Fact>
    Public Sub CardOpensFromTheHardwareTabAndCloses()
        Dim window As MainClass = StartHardwareTab()
        Dim port As String = SetCard(1, Program.StartCard(card))
        window.ButtonSrlConect_1.PerformClick()
        Assert.True(window.SerialPort1.IsOpen)
        Dim row As ListViewItem = Assert.Single(window.ListViewMain.Items.Cast(Of ListViewItem))
        ' The row's four cells are the port label, the path StartCard returned, and the baud and
        ' name that SetCard stored.
        Assert.Equal({"PORT 1", port, "9600", "Card 1"}, row.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(item) item.Text))
        Assert.False(window.ButtonSrlConect_1.Enabled)
        Assert.True(window.ButtonSrlDisConect_1.Enabled)

        window.ButtonSrlDisConect_1.PerformClick()
        Assert.False(window.SerialPort1.IsOpen)
        Assert.Empty(window.ListViewMain.Items)
        Assert.True(window.ButtonSrlConect_1.Enabled)
    End Sub

    <Fact>
    Public Sub MissingPortGoesToTheErrorBox()
        Dim window As MainClass = StartHardwareTab()
        ' A path with no device behind it makes the open fail. The error line starts with the port
        ' in brackets, and both buttons stay as they were before connecting.
        SetCard(1, "/dev/no-such-card")
        window.ButtonSrlConect_1.PerformClick()
        Assert.StartsWith("[PORT 1]", window.TextBoxportError.Text)
        Assert.True(window.ButtonSrlConect_1.Enabled)
        Assert.False(window.ButtonSrlDisConect_1.Enabled)
        Assert.Empty(window.ListViewMain.Items)
    End Sub

    <Fact>
    Public Sub ConnectAllOpensEveryCardAndReportsTheOthers()
        Dim window As MainClass = StartHardwareTab()
        Dim second As SerialPort = Nothing
        ' Only cards 2 and 7 get ports. Cards 1 and 10 stay blank from StartHardwareTab and must
        ' show in the error box, and card 7 must not.
        SetCard(2, Program.StartCard(card))
        SetCard(7, Program.StartCard(second))
        window.Button4.PerformClick()
        Assert.True(window.SerialPort2.IsOpen AndAlso window.SerialPort7.IsOpen)
        Assert.Equal(2, window.ListViewMain.Items.Count)
        Assert.Contains("[PORT 1]", window.TextBoxportError.Text)
        Assert.Contains("[PORT 10]", window.TextBoxportError.Text)
        Assert.DoesNotContain("[PORT 7]", window.TextBoxportError.Text)

        window.Button5.PerformClick()
        Assert.False(window.SerialPort2.IsOpen OrElse window.SerialPort7.IsOpen)
        Assert.Empty(window.ListViewMain.Items)
        ' Dispose closes only card, so the second end is closed here.
        second.Close()
    End Sub

    ''' <summary>
    ''' Each light sends its own code: rows 43 (BV) and 120 (EQ, the cowl valve) as row 3 (AC).
    ''' </summary>
    <Fact>
    Public Sub ChangedLightReachesTheCard()
        ' All three rows go to card 1. Each poke sets one byte that the window polls, and the
        ' card's end collects whatever arrives until all three codes with value 1 have been seen.
        Dim window As MainClass = StartHardwareTab("[Row3][Row43][Row120]")
        SetCard(1, Program.StartCard(card))
        window.ButtonSrlConect_1.PerformClick()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        Program.Poke(memory, &H6422, 1)
        Program.Poke(memory, &H644B, 1)
        Program.Poke(memory, &H64BC, 1)
        Dim received As String = ""
        Assert.True(Program.WaitFor(Function()
                                        ' The codes may arrive in separate reads, so the text is
                                        ' gathered across calls rather than taken from one read.
                                        If card.BytesToRead > 0 Then received &= card.ReadExisting()
                                        Return received.Contains("AC1") AndAlso received.Contains("BV1") AndAlso received.Contains("EQ1")
                                    End Function))
        ' The outputs reach the card yet leave no Visualizing Outputs line in the window's
        ' monitor.
        Assert.DoesNotContain("Visualizing Outputs", window.TextBoxMonitor.Text)
    End Sub

    ''' <summary>
    ''' A line written at card 1's end sets its Switches row and its control value at &amp;H3110;
    ''' a line too long for a code before it is dropped.
    ''' </summary>
    <Fact>
    Public Sub LineFromTheCardReachesGridAndSimulator()
        Dim window As MainClass = StartHardwareTab()
        SetCard(1, Program.StartCard(card))
        window.ButtonSrlConect_1.PerformClick()
        Dim memory As String = Program.StartSimulator()
        window.ConnectToolStripMenuItem.PerformClick()
        ' GL000001 is the line that is too long for a code; GM3 follows it on its own line.
        card.Write("GL000001" & vbLf & "GM3" & vbLf)
        ' Peek reads eight bytes as one little-endian Long, and 12884971749 is 3 × 2^32 + 69861.
        ' So the four bytes at &H3114 hold 3, the value after GM, and the four at &H3110 hold
        ' 69861.
        Assert.True(Program.WaitFor(Function() Program.Peek(memory, &H3110) = 12884971749))
        Assert.Equal("[ WIND ]", window.DataGridViewSwitches.Rows(3).Cells(3).Value)
        ' Row 2 is the row that GL sets in ControlCodeSenderReachesGridAndSimulator; it staying
        ' empty shows that the long line was dropped.
        Assert.Null(window.DataGridViewSwitches.Rows(2).Cells(3).Value)
    End Sub

    <Fact>
    Public Sub PortDialogApplyAndOkStoreTheRowCancelDoesNot()
        Program.StartMainWindow()
        Dim dialog As New SerialSettings
        dialog.Show()
        dialog.cbCard1.Text = "/tmp/typed-card"
        dialog.cbBaud1.Text = "19200"
        dialog.TextBox1.Text = "Overhead"
        ' The first row's button stores that row's port and baud at once, before any OK.
        dialog.Port_Init_Button1.PerformClick()
        Assert.Equal("/tmp/typed-card", My.MySettings.Default.SrlPort_1)
        Assert.Equal("19200", My.MySettings.Default.SrlBud_1)

        dialog.cbCard2.Text = "/tmp/second"
        dialog.Cancel_Button.PerformClick()
        ' Cancel keeps the port typed for row 2 out of the settings.
        Assert.Equal("", My.MySettings.Default.SrlPort_2)

        dialog = New SerialSettings
        dialog.Show()
        ' A new dialog reads back the port that was stored.
        Assert.Equal("/tmp/typed-card", dialog.cbCard1.Text)
        dialog.TextBox2.Text = "Pedestal"
        dialog.OK_Button.PerformClick()
        Assert.Equal("/tmp/typed-card", My.MySettings.Default.SrlPort_1)
        ' OK stores the other rows too, while row 1 keeps what its button stored.
        Assert.Equal("Pedestal", My.MySettings.Default.SrlPortName_2)
    End Sub
End Class
