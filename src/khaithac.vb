''' <summary>
''' Shows every row of _bang with its dv and d columns, and narrows them with a filter on the
''' table's DefaultView, counting the rows still shown.
''' </summary>
Public Class khaithac
    Dim dt As New DataTable

    Private Sub khaithac_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim con As New OleDb.OleDbConnection(_fdata)
        Dim msql As String = "select dv"
        For i = 1 To _sltruong
            msql &= ",d" & i.ToString
        Next
        ' A fresh table on each load drops any filter left on the old view.
        dt = New DataTable
        con.Open()
        Dim da As New OleDb.OleDbDataAdapter(msql & " from " & _bang, con)
        da.Fill(dt)
        da.Dispose()
        con.Close()
        dluoi.DataSource = dt
        ' Clearing the box matches the unfiltered view, since an empty condition shows all rows.
        tdieukien.Text = ""
        lsodong.Text = "Số dòng: " & dt.DefaultView.Count.ToString
    End Sub

    ' The condition is in the grid's filter syntax, for example d1 > 5; an empty one shows all rows.
    Private Sub bloc_Click(sender As Object, e As EventArgs) Handles bloc.Click
        Try
            dt.DefaultView.RowFilter = tdieukien.Text
        Catch ex As Exception
            ' A condition that does not parse throws before the filter changes, so the previous
            ' filter stays and the count below still reflects it.
            MsgBox("Dữ liệu chưa hợp lệ!")
        End Try
        lsodong.Text = "Số dòng: " & dt.DefaultView.Count.ToString
    End Sub

    Private Sub bthoat_Click(sender As Object, e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
