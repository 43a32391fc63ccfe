''' <summary>
''' Checks the dialogs over both levels: the unit list over vhaicap, and the explore dialog with its
''' filter, both valid and invalid.
''' </summary>
Public Class HaicapTests
    <Fact>
    Sub Unit_list_shows_each_unit_with_data_of_both_levels_once()
        Chuanbi()
        ' T01 twice in tdata and X9 missing from the dv table test the distinct list and the empty
        ' name.
        Doc("b05/data.mdb", "insert into tdata(dv) values('T01'),('T01'); insert into hdata(dv) values('X9'),('H02')")
        Chay(Sub() Mo(Of Global.b22.donvibc)(
                 Function(c) c.InDanhSáchĐơnVịCóBáoCáoToolStripMenuItem,
                 Sub(d)
                     Dim dt = CType(d.dluoi.DataSource, DataTable)
                     ' T01 appears once, thanks to distinct, and X9 has an empty name.
                     Assert.Equal({"H02 Huyện Bình Minh", "T01 Văn phòng tỉnh", "X9 "}, dt.Rows.Cast(Of DataRow).Select(Function(r) r("dv") & " " & r("tendv")))
                     Assert.Equal("Số đơn vị có báo cáo: 3", d.lsodv.Text)
                     d.bthoat.PerformClick()
                 End Sub))
    End Sub

    <Fact>
    Sub Exploring_after_a_level_item_filters_the_rows_of_that_level()
        Chuanbi()
        Doc("b05/data.mdb", "insert into tdata(dv,d1) values('T01',9); insert into hdata(dv,d1) values('H01',3),('H02',7),('H03',6)")
        Chay(Sub()
                 ' The test expects the explore dialog opened after this item to show only hdata's
                 ' three rows.
                 Mo(Of Global.b22.kiemtra)(Function(c) c.KiểmTraDữLiệuToolStripMenuItem1, Sub(k) k.bthoat.PerformClick())
                 Mo(Of Global.b22.khaithac)(
                     Function(c) c.KhaiThácDữLiệuToolStripMenuItem,
                     Sub(k)
                         Assert.Equal("Số dòng: 3", k.lsodong.Text)
                         ' 9 columns: dv plus d1 to d8.
                         Assert.Equal(9, k.dluoi.Columns.Count)
                         k.tdieukien.Text = "d1 > 5"
                         k.bloc.PerformClick()
                         ' Only H02 with 7 and H03 with 6 pass d1 > 5.
                         Assert.Equal("Số dòng: 2", k.lsodong.Text)
                         Assert.Equal({"H02", "H03"}, k.dluoi.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString()))
                         k.bthoat.PerformClick()
                     End Sub)
             End Sub)
    End Sub

    <Fact>
    Sub Exploring_with_a_condition_that_is_not_valid_keeps_the_rows()
        Chuanbi()
        ' Of these two rows, only T02 with d1 = 1 meets d1 < 5.
        Doc("b05/data.mdb", "insert into tdata(dv,d1) values('T01',9),('T02',1)")
        Chay(Sub() Mo(Of Global.b22.khaithac)(
                 Function(c) c.KhaiThácDữLiệuToolStripMenuItem,
                 Sub(k)
                     k.tdieukien.Text = "d1 < 5"
                     k.bloc.PerformClick()
                     k.tdieukien.Text = "d1 >"
                     k.bloc.PerformClick()
                     ' Only the broken condition raises a message; the valid one before it does
                     ' not.
                     Assert.Equal({"Dữ liệu chưa hợp lệ!"}, Thongbao)
                     ' The d1 < 5 filter stays in force after the bad condition, so one row
                     ' remains.
                     Assert.Equal("Số dòng: 1", k.lsodong.Text)
                     k.bthoat.PerformClick()
                 End Sub))
    End Sub
End Class
