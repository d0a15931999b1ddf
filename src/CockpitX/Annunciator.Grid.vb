' Writes looked-up status text into the fourth cell of a given row of the main annunciator grid,
' using a numeric code passed as a string.
Imports CPTX_C_O

Namespace CockpitX
Partial Public Class Annunciator
    Private Sub gridUpdateAnnunCiator(ByVal RowNo As Integer, ByVal cellValue As String, ByRef Mycolor As Color)
        ' CInt throws on non-numeric text; the number indexes annunStat directly.
        MainClass.DataGridViewMain_Annun.Rows(RowNo).Cells(3).Value = annunStat(CInt(cellValue))
        MainClass.DataGridViewMain_Annun.Rows(RowNo).Cells(3).Style.BackColor = Mycolor
    End Sub
    Private Sub gridUpdateSolnoid(ByVal RowNo As Integer, ByVal cellValue As String)
        ' Unlike the annunciator update, this leaves the cell's back colour unchanged.
        MainClass.DataGridViewMain_Annun.Rows(RowNo).Cells(3).Value = solnoid(CInt(cellValue))
    End Sub
End Class
End Namespace
