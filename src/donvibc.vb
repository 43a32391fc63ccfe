''' <summary>
''' Lists each unit code found in _bang once, with its name looked up in the dv table of chung.mdb,
''' and shows how many codes there are.
''' </summary>
Public Class donvibc
    Private Sub donvibc_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim con As New OleDb.OleDbConnection(_fdata)
        Dim dt As New DataTable
        con.Open()
        Dim da As New OleDb.OleDbDataAdapter("select distinct dv from " & _bang & " order by dv", con)
        da.Fill(dt)
        da.Dispose()
        con.Close()
        ' A code with no match in dv gets an empty name rather than an error, because htracuu
        ' returns "" for a missing row.
        dt.Columns.Add("tendv", GetType(String))
        For Each r As DataRow In dt.Rows
            r("tendv") = htracuu(r("dv").ToString, _fchung, "dv", "1=1")
        Next
        dluoi.DataSource = dt
        lsodv.Text = "Số đơn vị có báo cáo: " & dt.Rows.Count.ToString
    End Sub

    Private Sub bthoat_Click(sender As Object, e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
