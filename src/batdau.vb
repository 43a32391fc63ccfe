''' <summary>
''' Start dialog of the program: on load it reads the list of report forms and the agency's details
''' from the shared file chung.mdb, and on confirmation it copies the chosen form and those details
''' into the module's globals and the main window's headings, then closes. Both tables stay in ds,
''' so bdongy reads the same thongtin row whose period filled tky at load. The other dialogs build
''' their SQL from _fdata and _sltruong, which this dialog sets.
''' </summary>
Public Class batdau
    Dim ds As New DataSet

    Private Sub batdau_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim con As New OleDb.OleDbConnection(_fchung)
        Dim da As OleDb.OleDbDataAdapter
        ds.Clear()
        con.Open()
        da = New OleDb.OleDbDataAdapter("select bieu, tenbieu, sltruong from bieu order by bieu", con)
        da.Fill(ds, "bieu")
        da = New OleDb.OleDbDataAdapter("select * from thongtin", con)
        da.Fill(ds, "thongtin")
        da.Dispose()
        con.Close()
        ' The computed column joins code and title, for example "05 - Thống kê kiểm sát điều tra".
        ' ds.Clear empties rows but keeps columns, so the Contains check stops a second load from
        ' adding the column twice.
        If Not ds.Tables("bieu").Columns.Contains("ten") Then ds.Tables("bieu").Columns.Add("ten", GetType(String), "bieu + ' - ' + tenbieu")
        cbbieu.DataSource = ds.Tables("bieu")
        cbbieu.DisplayMember = "ten"
        cbbieu.ValueMember = "bieu"
        ' Only the first row of thongtin is read, so an empty thongtin table throws here.
        tky.Text = ds.Tables("thongtin").Rows(0).Item("tgthongke").ToString
    End Sub

    Private Sub bdongy_Click(sender As Object, e As EventArgs) Handles bdongy.Click
        Dim bieu As DataRowView = cbbieu.SelectedItem
        Dim tt As DataRow = ds.Tables("thongtin").Rows(0)
        _bieu = bieu("bieu").ToString
        _tenbieu = bieu("tenbieu").ToString
        ' _sltruong is how many d columns the form's tables have, 8 for form 05; every SQL builder
        ' loops d1 to d_sltruong.
        _sltruong = bieu("sltruong")
        ' Each form has its own folder under the start folder, so form 05 reads b05\data.mdb.
        _fdata = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _thumuc & "\b" & _bieu & "\data.mdb"
        _tgthongke = tky.Text
        _xcoquan = tt("coquan").ToString
        _xtendonvi = tt("tendonvi").ToString
        _xdiadanh = tt("diadanh").ToString
        _lapbieu = tt("lapbieu").ToString
        _tlapbieu = tt("tlapbieu").ToString
        _lanhdao = tt("lanhdao").ToString
        _tlanhdao = tt("tlanhdao").ToString
        Chinh.tieudebieu.Text = "Biểu số " & _bieu & ": " & _tenbieu
        Chinh.Lcoquan.Text = _xcoquan & " " & _xtendonvi
        Chinh.Lky.Text = _tgthongke
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the whole program, not only this dialog.
    ''' </summary>
    Private Sub bthoat_Click(sender As Object, e As EventArgs) Handles bthoat.Click
        End
    End Sub
End Class
