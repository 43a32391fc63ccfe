''' <summary>
''' Checks backup and receiving together. A backup received back must double the rows of both
''' tables, and a file that is not a data file of form 05 must add nothing.
''' </summary>
Public Class CongcuTests
    ' Opens nhandulieu from its menu item and receives the given file.
    Private Sub Nhan(tep As String)
        Mo(Of Global.b22.nhandulieu)(Function(c) c.NhậnDữLiệuToolStripMenuItem,
                                     Sub(n)
                                         n.ttep.Text = tep
                                         n.bnhan.PerformClick()
                                         n.bthoat.PerformClick()
                                     End Sub)
    End Sub

    <Fact>
    Sub Backup_received_back_doubles_the_rows_of_both_levels()
        Chuanbi()
        Doc("b05/data.mdb", "insert into tdata(dv,d1,d8) values('T01',1,8); insert into hdata(dv,d1) values('H01',2),('H02',3)")
        Dim thumuc = Path.Combine(_thumuc, "saoluu")
        Directory.CreateDirectory(thumuc)
        ' The expected name is built exactly as saoluu builds it, from today's date.
        Dim banSao = Path.Combine(thumuc, "b05_" & Date.Now.ToString("yyyyMMdd") & ".mdb")
        Chay(Sub()
                 Mo(Of Global.b22.saoluu)(Function(c) c.SaoLưuDữLiệuToolStripMenuItem,
                                          Sub(s)
                                              s.tthumuc.Text = thumuc
                                              s.bsaoluu.PerformClick()
                                              s.bthoat.PerformClick()
                                          End Sub)
                 Assert.True(File.Exists(banSao))
                 Nhan(banSao)
             End Sub)
        ' 3 records: the copy holds one tdata row and two hdata rows.
        Assert.Equal("Đã nhận 3 bản ghi!", Thongbao.Last())
        Assert.Equal({"T01 1 8", "T01 1 8"}, Doc("b05/data.mdb", "select dv, d1, d8 from tdata").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
        ' Ordering by id shows the received rows after the originals, in their original order.
        Assert.Equal({"H01 2", "H02 3", "H01 2", "H02 3"}, Doc("b05/data.mdb", "select dv, d1 from hdata order by id").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Sub

    <Fact>
    Sub Receiving_a_file_that_is_not_a_data_file_changes_nothing()
        Chuanbi()
        Doc("b05/data.mdb", "insert into tdata(dv,d1) values('T01',1)")
        Chay(Sub()
                 ' Neither file passes the select on form 05's tables, so each gives the error
                 ' message and inserts nothing.
                 Nhan(Path.Combine(_thumuc, "chung.mdb"))
                 Nhan(Path.Combine(_thumuc, "b01", "data.mdb"))
             End Sub)
        Assert.Equal({"Tệp này không phải tệp dữ liệu của biểu 05!", "Tệp này không phải tệp dữ liệu của biểu 05!"}, Thongbao)
        ' tdata still holds only the row inserted before the two attempts.
        Assert.Equal(1, Doc("b05/data.mdb", "select * from tdata").Rows.Count)
    End Sub
End Class
