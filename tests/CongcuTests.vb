Public Class CongcuTests
    ' Opens nhandulieu from its menu item and receives the given file.
    Private Sub Nhan(tep As String)
        Dim f = Global.b22.My.MyProject.Forms
        Khi(Function()
                If Not f.nhandulieu.Visible Then Return False
                f.nhandulieu.ttep.Text = tep
                f.nhandulieu.bnhan.PerformClick()
                f.nhandulieu.bthoat.PerformClick()
                Return True
            End Function)
        f.Chinh.NhậnDữLiệuToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Sub Backup_received_back_doubles_the_rows_of_both_levels()
        Chuanbi()
        Doc("b05/data.mdb", "insert into tdata(dv,d1,d8) values('T01',1,8); insert into hdata(dv,d1) values('H01',2),('H02',3)")
        Dim thumuc = Path.Combine(_thumuc, "saoluu")
        Directory.CreateDirectory(thumuc)
        Dim banSao = Path.Combine(thumuc, "b05_" & Date.Now.ToString("yyyyMMdd") & ".mdb")
        Chay(Sub()
                 Dim f = Global.b22.My.MyProject.Forms
                 Khi(Function()
                         If Not f.saoluu.Visible Then Return False
                         f.saoluu.tthumuc.Text = thumuc
                         f.saoluu.bsaoluu.PerformClick()
                         f.saoluu.bthoat.PerformClick()
                         Return True
                     End Function)
                 f.Chinh.SaoLưuDữLiệuToolStripMenuItem.PerformClick()
                 Assert.True(File.Exists(banSao))
                 Nhan(banSao)
             End Sub)
        Assert.Equal("Đã nhận 3 bản ghi!", Thongbao.Last())
        Assert.Equal({"T01 1 8", "T01 1 8"}, Doc("b05/data.mdb", "select dv, d1, d8 from tdata").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        Assert.Equal({"H01 2", "H02 3", "H01 2", "H02 3"}, Doc("b05/data.mdb", "select dv, d1 from hdata order by id").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Sub

    <Fact>
    Sub Receiving_a_file_that_is_not_a_data_file_changes_nothing()
        Chuanbi()
        Doc("b05/data.mdb", "insert into tdata(dv,d1) values('T01',1)")
        Chay(Sub()
                 Nhan(Path.Combine(_thumuc, "chung.mdb"))
                 Nhan(Path.Combine(_thumuc, "b01", "data.mdb"))
             End Sub)
        Assert.Equal({"Tệp này không phải tệp dữ liệu của biểu 05!", "Tệp này không phải tệp dữ liệu của biểu 05!"}, Thongbao)
        Assert.Equal(1, Doc("b05/data.mdb", "select * from tdata").Rows.Count)
    End Sub
End Class
