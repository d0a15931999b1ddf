Imports System.IO

''' <summary>
''' Starts the program's main window the way My.Application does: a fresh default instance of
''' MainClass, shown, so that its Load runs. The setting files beside the program are the test's own.
''' </summary>
Public Module Program
    Public ReadOnly Directory As String = My.MyProject.Application.Info.DirectoryPath

    Public Function StartMainWindow(Optional ByVal annunOption As String = "[Row3]" & vbLf & "Enable=1" & vbLf & "Port=2") As MainClass
        File.WriteAllText(Path.Combine(Directory, "AnnunOption.ini"), annunOption)
        File.WriteAllText(Path.Combine(Directory, "Grid_Data_Segment.ini"), "")
        File.WriteAllText(Path.Combine(Directory, "Grid_Data_Gauges.ini"), "")
        My.MyProject.Forms.MainClass = Nothing
        Dim window As MainClass = My.MyProject.Forms.MainClass
        window.Show()
        Return window
    End Function
End Module
