''' <summary>
''' Checks the unit codes in _bang: each code must exist in chung.mdb's dv table and appear only
''' once. Every fault is listed, and "Dữ liệu hợp lệ!" appears only when none is found.
''' </summary>
Public Class kiemtra
    Private Sub kiemtra_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only the first two letters of _bang choose the title; for vhaicap neither test matches,
        ' so the title stays unchanged.
        If Mid(_bang, 1, 2) = "hd" Then Me.Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Me.Text = "Thống kê cấp tỉnh"
        Dim con As New OleDb.OleDbConnection(_fdata)
        Dim dt As New DataTable
        con.Open()
        ' Grouping by code counts the rows per code, so solan is 2 for a unit entered twice.
        Dim da As New OleDb.OleDbDataAdapter("select dv, count(*) as solan from " & _bang & " group by dv order by dv", con)
        da.Fill(dt)
        da.Dispose()
        con.Close()
        ' Each code is listed once for each fault it has, with the messages nhap shows.
        lketqua.Items.Clear()
        For Each r As DataRow In dt.Rows
            If htracuu(r("dv").ToString, _fchung, "dv", "1=1") = "" Then lketqua.Items.Add(r("dv").ToString & ": Nhập không đúng đơn vị!")
            If r("solan") > 1 Then lketqua.Items.Add(r("dv").ToString & ": Đơn vị này đã nhập rồi!")
        Next
        If lketqua.Items.Count = 0 Then lketqua.Items.Add("Dữ liệu hợp lệ!")
    End Sub

    Private Sub bthoat_Click(sender As Object, e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
