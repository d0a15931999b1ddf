' Hosts a monitor window that shows a start line when it loads. textWrite then writes text into a
' separate TextBox.
#Region "Imports"
Imports System.Xml.XPath
Imports System.Threading
Imports System.Windows.Forms.VisualStyles
#End Region

Namespace CockpitX
Public Class Monitor 

Sub New()

        ' This call is required by the designer.
        InitializeComponent()


    End Sub

    Dim monitorRady As Boolean = False

    Dim monitorColor() As Color = {Color.Orange, Color.LightGreen, Color.LightBlue, Color.Red, Color.Yellow, Color.Green}
    Dim monitorColorClas() As Color = {Color.Orange, Color.LightGreen, Color.Blue, Color.Orange, Color.Yellow, Color.Green}
    Public Sub textWrite(ByVal port As String, ByRef tctStr As String, ByVal objColor As Byte, ByVal classId As Byte)
        ' The text is replaced, not appended, so only the most recent string stays visible.
        Me.TextBox1.Text = tctStr

    End Sub
    Private Sub Monitor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Monitor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The trailing CRLF makes any later appended text start on a new line.
        Me.RichTextBox1.Text = "COCKPIT-X MONITOR IS STARTED..." + vbCrLf
    End Sub
End Class
End Namespace
