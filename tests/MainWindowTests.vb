<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Job 1: the main window as the program starts it.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub LoadFillsGridsFromSettingFiles()
        Dim window As MainClass = Program.StartMainWindow()
        Assert.Equal(269, window.DataGridViewMain_Annun.Rows.Count)
        Assert.Equal("Irs GPS Annunciator", window.DataGridViewMain_Annun.Rows(3).Cells(2).Value)
        Assert.Equal(448, window.DataGridViewSwitches.Rows.Count)
        Assert.Equal(True, window.DataGridViewMain_Annun.Rows(3).Cells(1).Value)
        Assert.Equal(2, window.DataGridViewMain_Annun.Rows(3).Cells(5).Value)
        Assert.Equal(False, window.DataGridViewMain_Annun.Rows(4).Cells(1).Value)
    End Sub
End Class
