Public Class Form38

    ' Fits the columns to the rows Form36 has just put in the grid.
    Public Sub DgvBoyut()
        DataGridView1.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
    End Sub
End Class
