''' <summary>
''' Checks the summary of sums per unit in two ways: through the main menu over both levels, and by
''' calling tbaocao directly on tdata. Each test then reads nen05 in chung.mdb to see the rows that
''' were written.
''' </summary>
Public Class BaocaoTests
    <Fact>
    Sub Two_level_report_shows_the_sums_of_both_levels()
        Chuanbi()
        ' Rows for both levels: H01 appears twice in hdata, so its sums combine two rows.
        Doc("b05/data.mdb", "insert into tdata(dv,d1,d8) values('T01',1,2); insert into hdata(dv,d1,d8) values('H01',3,0),('H01',4,5)")
        Chay(Sub() Mo(Of Global.b22.baocao)(
                 Function(c) c.InBáoCáoTổngHợpToolStripMenuItem,
                 Sub(b)
                     Assert.Equal("Thống kê cấp tỉnh + huyện", b.Text)
                     b.tngaybc.Text = "Thành phố Mẫu, ngày 31/12/2019"
                     b.Button1.PerformClick()
                     Dim hien = CType(b.ReportViewer1.Luoi.DataSource, DataTable)
                     Assert.Equal({"H01", "T01"}, hien.Rows.Cast(Of DataRow).Select(Function(r) r("dv").ToString()))
                     ' H01's d1 is the sum of its two hdata rows, 3 + 4 = 7, and it sorts before
                     ' T01.
                     Assert.Equal("7", hien.Rows(0)("d1").ToString())
                     Dim thamso = b.ReportViewer1.Thamso.Text.Split({vbCrLf}, StringSplitOptions.None)
                     Assert.Equal(10, thamso.Length)
                     Assert.Contains("capbaocao: Thống kê cấp tỉnh + huyện", thamso)
                     Assert.Contains("bieuso: Biểu số 05/2019", thamso)
                     Assert.Contains("ngayky: Thành phố Mẫu, ngày 31/12/2019", thamso)
                     b.bthoat.PerformClick()
                 End Sub))
        Dim rows = Doc("chung.mdb", "select dv, tendv, d1, d8 from nen05 order by dv").Rows
        ' H01's d8 is 0 + 5 = 5, and its name comes from chung.mdb's dv table.
        Assert.Equal({"H01", "Huyện An Phú", "7", "5"}, rows(0).ItemArray.Select(Function(x) x.ToString()))
        Assert.Equal({"T01", "Văn phòng tỉnh", "1", "2"}, rows(1).ItemArray.Select(Function(x) x.ToString()))
    End Sub

    <Fact>
    Sub Summary_adds_up_a_unit_entered_twice_and_replaces_the_old_rows()
        Chuanbi()
        Doc("b05/data.mdb", "insert into tdata(dv,d1,d8) values('T02',1,2),('T02',10,20); insert into hdata(dv,d1) values('H01',3)")
        ' This leftover row X must vanish, because tbaocao deletes every row of nen05 before
        ' inserting.
        Doc("chung.mdb", "insert into nen05(dv,d1) values('X',99)")
        _bang = "tdata"
        tbaocao()
        Dim rows = Doc("chung.mdb", "select dv, tendv, d1, d2, d8 from nen05").Rows
        Assert.Equal(1, rows.Count)
        ' T02's two rows give 1 + 10 = 11 and 2 + 20 = 22. d2 was never set, so its sum is null
        ' and reads as empty. H01 is absent because _bang is tdata.
        Assert.Equal({"T02", "Phòng nghiệp vụ 1 tỉnh", "11", "", "22"}, rows(0).ItemArray.Select(Function(x) x.ToString()))
    End Sub
End Class
