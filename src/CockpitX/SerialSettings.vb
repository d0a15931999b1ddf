' Edits ten serial port slots, each made of a port combo box, a baud combo box and a free-text
' name box, all backed by numbered My.Settings entries. On load, the port lists are cleared and
' refilled from a live scan before the saved values are put into the controls. OK copies every
' slot back to My.Settings and closes the form; Cancel only closes it. Each per-slot button writes
' its own slot at once, so Cancel does not undo what those buttons stored.
Imports System.IO.Ports
Imports FSUIPC
Namespace CockpitX
Public Class SerialSettings
    Dim mainObj As MainClass = My.Forms.MainClass
    ''' <summary>
    ''' Holds the port names from the most recent scan; it starts as an empty array, so it never
    ''' reads as Nothing before the first scan.
    ''' </summary>
    Dim sPort() As String = New String() {}
    ''' <summary>
    ''' Must run before getPortNames, because AddRange appends; a second scan without clearing would
    ''' list every port twice in each box.
    ''' </summary>
    Private Sub clearPortFields()
        cbCard1.Items.Clear()
        cbCard2.Items.Clear()
        cbCard3.Items.Clear()
        cbCard4.Items.Clear()
        cbCard5.Items.Clear()
        cbCard6.Items.Clear()
        cbCard7.Items.Clear()
        cbCard8.Items.Clear()
        cbCard9.Items.Clear()
        cbCard10.Items.Clear()

        ListBox1.Items.Clear()


    End Sub
    ''' <summary>
    ''' Has no declared return type, so it returns the scan array as Object. The same array goes
    ''' into all ten port boxes and ListBox1, which keeps every slot's choices identical. When no
    ''' ports exist, the array is empty and all lists stay empty.
    ''' </summary>
    Private Function getPortNames()
        sPort = SerialPort.GetPortNames()
        cbCard1.Items.AddRange(sPort)
        cbCard2.Items.AddRange(sPort)
        cbCard3.Items.AddRange(sPort)
        cbCard4.Items.AddRange(sPort)
        cbCard5.Items.AddRange(sPort)
        cbCard6.Items.AddRange(sPort)
        cbCard7.Items.AddRange(sPort)
        cbCard8.Items.AddRange(sPort)
        cbCard9.Items.AddRange(sPort)
        cbCard10.Items.AddRange(sPort)

        ListBox1.Items.AddRange(sPort)

        Return sPort
    End Function


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        saveAll()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ports must be cleared and relisted before the saved values are applied. A saved port is
    ''' shown as it was typed, even when this scan does not list it, so that OK keeps it; a saved
    ''' baud must match one of the fixed strings exactly.
    ''' </summary>
    Private Sub SerialSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Clearing and rescanning here means each time the dialog opens, it shows the ports
            ' present now rather than a list left over from an earlier opening.
            clearPortFields()
            getPortNames()


            ' Any exception jumps to the empty Catch and skips every later assignment. For
            ' example, a failure while reading slot 4 leaves slots 4 to 10 with their designer
            ' defaults, and pressing OK would then save those defaults over the stored values.
            cbCard1.Text = My.Settings.SrlPort_1
            cbBaud1.SelectedItem = My.Settings.SrlBud_1
            TextBox1.Text = My.Settings.SrlPortName_1
            cbCard2.Text = My.Settings.SrlPort_2
            cbBaud2.SelectedItem = My.Settings.SrlBud_2
            TextBox2.Text = My.Settings.SrlPortName_2
            cbCard3.Text = My.Settings.SrlPort_3
            cbBaud3.SelectedItem = My.Settings.SrlBud_3
            TextBox3.Text = My.Settings.SrlPortName_3
            cbCard4.Text = My.Settings.SrlPort_4
            cbBaud4.SelectedItem = My.Settings.SrlBud_4
            TextBox4.Text = My.Settings.SrlPortName_4
            cbCard5.Text = My.Settings.SrlPort_5
            cbBaud5.SelectedItem = My.Settings.SrlBud_5
            TextBox5.Text = My.Settings.SrlPortName_5
            cbCard6.Text = My.Settings.SrlPort_6
            cbBaud6.SelectedItem = My.Settings.SrlBud_6
            TextBox6.Text = My.Settings.SrlPortName_6
            cbCard7.Text = My.Settings.SrlPort_7
            cbBaud7.SelectedItem = My.Settings.SrlBud_7
            TextBox7.Text = My.Settings.SrlPortName_7
            cbCard8.Text = My.Settings.SrlPort_8
            cbBaud8.SelectedItem = My.Settings.SrlBud_8
            TextBox8.Text = My.Settings.SrlPortName_8
            cbCard9.Text = My.Settings.SrlPort_9
            cbBaud9.SelectedItem = My.Settings.SrlBud_9
            TextBox9.Text = My.Settings.SrlPortName_9
            cbCard10.Text = My.Settings.SrlPort_10
            cbBaud10.SelectedItem = My.Settings.SrlBud_10
            TextBox10.Text = My.Settings.SrlPortName_10

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reads .Text from every control, so what gets saved is whatever is shown, typed values
    ''' included. An empty box saves an empty string rather than keeping the old setting.
    ''' </summary>
    Private Sub saveAll()
        My.Settings.SrlPort_1 = cbCard1.Text
        ' The baud rate is saved as the displayed text, which must match an item string exactly
        ' when the form loads again.
        My.Settings.SrlBud_1 = cbBaud1.Text
        My.Settings.SrlPortName_1 = TextBox1.Text
        My.Settings.SrlPort_2 = cbCard2.Text
        My.Settings.SrlBud_2 = cbBaud2.Text
        My.Settings.SrlPortName_2 = TextBox2.Text
        My.Settings.SrlPort_3 = cbCard3.Text
        My.Settings.SrlBud_3 = cbBaud3.Text
        My.Settings.SrlPortName_3 = TextBox3.Text
        My.Settings.SrlPort_4 = cbCard4.Text
        My.Settings.SrlBud_4 = cbBaud4.Text
        My.Settings.SrlPortName_4 = TextBox4.Text
        My.Settings.SrlPort_5 = cbCard5.Text
        My.Settings.SrlBud_5 = cbBaud5.Text
        My.Settings.SrlPortName_5 = TextBox5.Text
        My.Settings.SrlPort_6 = cbCard6.Text
        My.Settings.SrlBud_6 = cbBaud6.Text
        My.Settings.SrlPortName_6 = TextBox6.Text
        My.Settings.SrlPort_7 = cbCard7.Text
        My.Settings.SrlBud_7 = cbBaud7.Text
        My.Settings.SrlPortName_7 = TextBox7.Text
        My.Settings.SrlPort_8 = cbCard8.Text
        My.Settings.SrlBud_8 = cbBaud8.Text
        My.Settings.SrlPortName_8 = TextBox8.Text
        My.Settings.SrlPort_9 = cbCard9.Text
        My.Settings.SrlBud_9 = cbBaud9.Text
        My.Settings.SrlPortName_9 = TextBox9.Text
        My.Settings.SrlPort_10 = cbCard10.Text
        My.Settings.SrlBud_10 = cbBaud10.Text
        My.Settings.SrlPortName_10 = TextBox10.Text
    End Sub

    ''' <summary>
    ''' Stores slot 1 alone, without waiting for OK. After pressing this button, Cancel leaves the
    ''' new slot 1 values in My.Settings, while OK writes them again along with all the other slots.
    ''' </summary>
    Private Sub Port_Init_Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button1.Click
        My.Settings.SrlPort_1 = cbCard1.Text
        My.Settings.SrlBud_1 = cbBaud1.Text
        My.Settings.SrlPortName_1 = TextBox1.Text

    End Sub
    ''' <summary>
    ''' Same single-slot write as button 1, for slot 2.
    ''' </summary>
    Private Sub Port_Init_Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button2.Click
        My.Settings.SrlPort_2 = cbCard2.Text
        My.Settings.SrlBud_2 = cbBaud2.Text
        My.Settings.SrlPortName_2 = TextBox2.Text

    End Sub
    ''' <summary>
    ''' Same single-slot write, for slot 3.
    ''' </summary>
    Private Sub Port_Init_Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button3.Click
        My.Settings.SrlPort_3 = cbCard3.Text
        My.Settings.SrlBud_3 = cbBaud3.Text
        My.Settings.SrlPortName_3 = TextBox3.Text

    End Sub
    ''' <summary>
    ''' Same single-slot write, for slot 4.
    ''' </summary>
    Private Sub Port_Init_Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button4.Click
        My.Settings.SrlPort_4 = cbCard4.Text
        My.Settings.SrlBud_4 = cbBaud4.Text
        My.Settings.SrlPortName_4 = TextBox4.Text

    End Sub
    ''' <summary>
    ''' Same single-slot write, for slot 5.
    ''' </summary>
    Private Sub Port_Init_Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button5.Click
        My.Settings.SrlPort_5 = cbCard5.Text
        My.Settings.SrlBud_5 = cbBaud5.Text
        My.Settings.SrlPortName_5 = TextBox5.Text

    End Sub
    ''' <summary>
    ''' Same single-slot write, for slot 6.
    ''' </summary>
    Private Sub Port_Init_Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button6.Click
        My.Settings.SrlPort_6 = cbCard6.Text
        My.Settings.SrlBud_6 = cbBaud6.Text
        My.Settings.SrlPortName_6 = TextBox6.Text

    End Sub
    ''' <summary>
    ''' Same single-slot write, for slot 7.
    ''' </summary>
    Private Sub Port_Init_Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button7.Click
        My.Settings.SrlPort_7 = cbCard7.Text
        My.Settings.SrlBud_7 = cbBaud7.Text
        My.Settings.SrlPortName_7 = TextBox7.Text

    End Sub
    ''' <summary>
    ''' Same single-slot write, for slot 8.
    ''' </summary>
    Private Sub Port_Init_Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button8.Click
        My.Settings.SrlPort_8 = cbCard8.Text
        My.Settings.SrlBud_8 = cbBaud8.Text
        My.Settings.SrlPortName_8 = TextBox8.Text

    End Sub
    ''' <summary>
    ''' Same single-slot write, for slot 9.
    ''' </summary>
    Private Sub Port_Init_Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button9.Click
        My.Settings.SrlPort_9 = cbCard9.Text
        My.Settings.SrlBud_9 = cbBaud9.Text
        My.Settings.SrlPortName_9 = TextBox9.Text

    End Sub
    ''' <summary>
    ''' Same single-slot write, for slot 10.
    ''' </summary>
    Private Sub Port_Init_Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Port_Init_Button10.Click
        My.Settings.SrlPort_10 = cbCard10.Text
        My.Settings.SrlBud_10 = cbBaud10.Text
        My.Settings.SrlPortName_10 = TextBox10.Text

    End Sub

    ''' <summary>
    ''' Rebuilds the port lists after a device is plugged in or removed. It does not reload
    ''' settings, and it leaves the baud and name boxes alone.
    ''' </summary>
    Private Sub Button_Port_Scan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Port_Scan.Click
        ' The lists are cleared first so the rescan replaces their entries instead of adding to
        ' them.
        clearPortFields()
        getPortNames()
    End Sub


End Class
End Namespace
