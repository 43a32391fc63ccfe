''' <summary>
''' Lookup dialog listing every unit of chung.mdb's dv table. The button, a double-click or Enter
''' all pass the current row's code back to the caller and close.
''' </summary>
Public Class tracuu
    Private Sub tracuu_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim con As New OleDb.OleDbConnection(_fchung)
        Dim dt As New DataTable
        con.Open()
        Dim da As New OleDb.OleDbDataAdapter("select dv, tendv from dv order by dv", con)
        da.Fill(dt)
        da.Dispose()
        con.Close()
        dluoi.DataSource = dt
    End Sub

    ' The chosen unit's code goes back to the caller through _xgiatri.
    Private Sub Chon(sender As Object, e As EventArgs) Handles bchon.Click, dluoi.CellDoubleClick
        If dluoi.CurrentRow Is Nothing Then Exit Sub
        ' Cell 0 holds dv, the first column of the select.
        _xgiatri = dluoi.CurrentRow.Cells(0).Value.ToString
        Me.Close()
    End Sub

    Private Sub dluoi_KeyDown(sender As Object, e As KeyEventArgs) Handles dluoi.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Marking Enter as handled stops the grid from processing the key itself before the
            ' row is read.
            e.Handled = True
            Chon(sender, e)
        End If
    End Sub
End Class
