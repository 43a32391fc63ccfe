''' <summary>
''' Drives the entry form nhap through its buttons from two menu items: the first saves into tdata
''' and the second into hdata. Nhap opens the form, runs a test's steps on it and leaves by ExitNow,
''' so each Nhap call works on a freshly opened form. Whatever the form saved is read back
''' afterwards with Doc. The tests cover saving, the code lookup, code checks, the grid editor and
''' browsing.
''' </summary>
Public Class NhapTests
    ' Opens nhap from the given menu item, runs buoc on it and leaves it by Thoát.
    Private Sub Nhap(item As Func(Of Global.b22.Chinh, ToolStripMenuItem), buoc As Action(Of Global.b22.nhap))
        Chay(Sub() Mo(Of Global.b22.nhap)(item, Sub(n)
                                                   buoc(n)
                                                   n.ExitNow.PerformClick()
                                               End Sub))
    End Sub

    <Fact>
    Sub Entry_adds_saves_and_changes_units()
        Chuanbi()
        Nhap(Function(c) c.CậpNhậtDữLiệuToolStripMenuItem,
             Sub(n)
                 Assert.Equal("Thống kê cấp tỉnh", n.Text)
                 n.dv.Text = "T01"
                 n.TextBox1.Text = "5"
                 n.TextBox8.Text = "7"
                 ' A refused insert closes the connection again, so the next Ghi saves.
                 Doc("b05/data.mdb", "create trigger chan before insert on tdata begin select raise(abort, 'chặn'); end")
                 ' The trigger aborts the insert, and the exception comes back out through
                 ' PerformClick for the assertion to catch.
                 Assert.ThrowsAny(Of Exception)(Sub() n.Bghi.PerformClick())
                 Doc("b05/data.mdb", "drop trigger chan")
                 ' With the trigger dropped, the same pending T01 entry (d1 5, d8 7) is saved.
                 n.Bghi.PerformClick()
                 n.Bthem.PerformClick()
                 n.dv.Text = "T02"
                 n.TextBox1.Text = "3"
                 n.Bghi.PerformClick()
                 ' TextBox2 was never filled, yet it reads 0 after saving, so empty fields are
                 ' stored as zero.
                 Assert.Equal("0", n.TextBox2.Text)
                 ' A second Ghi on the same record must not add a row, since tdata ends with
                 ' exactly two.
                 n.Bghi.PerformClick()
                 Assert.Equal("T02", n.dv.Text)
                 n.First.PerformClick()
                 Assert.Equal("T01", n.dv.Text)
                 Assert.Equal("Văn phòng tỉnh", n.Ltendv.Text)
                 n.TextBox1.Text = "9"
                 ' This updates the first row in place: rows(0) reads T01 9 0 7, with the earlier
                 ' 7 kept.
                 n.Bghi.PerformClick()
             End Sub)
        Dim rows = Doc("b05/data.mdb", "select dv, d1, d2, d8 from tdata order by id").Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal({"T01", "9", "0", "7"}, rows(0).ItemArray.Select(Function(x) x.ToString()))
        Assert.Equal({"T02", "3", "0", "0"}, rows(1).ItemArray.Select(Function(x) x.ToString()))
        ' Entry through this menu item wrote nothing into hdata.
        Assert.Equal(0, Doc("b05/data.mdb", "select * from hdata").Rows.Count)
    End Sub

    <Fact>
    Sub Empty_code_opens_the_lookup_and_takes_the_chosen_unit()
        Chuanbi()
        Nhap(Function(c) c.CậpNhậtDữLiệuToolStripMenuItem1,
             Sub(n)
                 ' The function returns False until tracuu is visible and has rows. It then makes
                 ' the last grid row current and presses bchon.
                 Khi(Function()
                         Dim t = Global.b22.My.MyProject.Forms.tracuu
                         If Not t.Visible OrElse t.dluoi.Rows.Count = 0 Then Return False
                         t.dluoi.CurrentCell = t.dluoi.Rows(t.dluoi.Rows.Count - 1).Cells(0)
                         t.bchon.PerformClick()
                         Return True
                     End Function)
                 ' Entering dv and leaving it while it is empty brings up the lookup. The last row
                 ' then yields T03 and its name.
                 n.dv.Select()
                 n.TextBox1.Select()
                 Assert.Equal("T03", n.dv.Text)
                 Assert.Equal("Phòng nghiệp vụ 2 tỉnh", n.Ltendv.Text)
             End Sub)
    End Sub

    <Fact>
    Sub Unknown_code_keeps_focus_and_repeated_code_only_warns()
        Chuanbi()
        Nhap(Function(c) c.CậpNhậtDữLiệuToolStripMenuItem1,
             Sub(n)
                 n.dv.Text = "H01"
                 n.Bghi.PerformClick()
                 n.Bthem.PerformClick()
                 n.dv.Select()
                 n.dv.Text = "X99"
                 ' Leaving dv with an unknown code keeps the focus on dv and records exactly one
                 ' message.
                 n.TextBox1.Select()
                 Assert.Same(n.dv, n.ActiveControl)
                 Assert.Equal({"Nhập không đúng đơn vị!"}, Thongbao)
                 ' H01 was saved above, so repeating it only warns, and the focus moves on to
                 ' TextBox1.
                 n.dv.Text = "H01"
                 n.TextBox1.Select()
                 Assert.Same(n.TextBox1, n.ActiveControl)
                 Assert.Equal("Đơn vị này đã nhập rồi!", Thongbao.Last())
             End Sub)
    End Sub

    <Fact>
    Sub Grid_inserts_a_row_without_id_and_updates_one_with_id()
        Chuanbi()
        Nhap(Function(c) c.CậpNhậtDữLiệuToolStripMenuItem1,
             Sub(n)
                 n.dv.Text = "H01"
                 n.Bghi.PerformClick()
                 n.Bshowdata.PerformClick()
                 Assert.True(n.thung.Visible)
                 ' The added row has no id. Pressing Button2 with that row current inserts it as
                 ' H02, with d1 to d8 set to 1 through 8.
                 CType(n.dluoi.DataSource, DataTable).Rows.Add("H02", 1, 2, 3, 4, 5, 6, 7, 8)
                 n.dluoi.CurrentCell = n.dluoi.Rows(1).Cells(0)
                 n.Button2.PerformClick()
             End Sub)
        Nhap(Function(c) c.CậpNhậtDữLiệuToolStripMenuItem1,
             Sub(n)
                 n.Bshowdata.PerformClick()
                 ' H01 already has an id, so setting its third cell (d2) to 4 and pressing Button2
                 ' updates that row.
                 n.dluoi.Rows(0).Cells(2).Value = 4
                 n.dluoi.CurrentCell = n.dluoi.Rows(0).Cells(0)
                 n.Button2.PerformClick()
                 ' Each grid row except the blank new row is listed as its first three cells:
                 ' code, d1 and d2.
                 Dim luoi = Function() n.dluoi.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(0).Value & " " & r.Cells(1).Value & " " & r.Cells(2).Value)
                 Assert.Equal({"H01 0 4", "H02 1 2"}, luoi())
                 n.dluoi.CurrentCell = n.dluoi.Rows(1).Cells(0)
                 ' With the H02 row current, bthungt loads that unit into the form fields.
                 n.bthungt.PerformClick()
                 Assert.Equal("H02", n.dv.Text)
                 n.TextBox1.Text = "6"
                 n.Bghi.PerformClick()
                 n.Bshowdata.PerformClick()
                 ' A save made from the form shows up when the grid is reopened: d1 is now 6 and
                 ' d2 is still 2.
                 Assert.Equal({"H01 0 4", "H02 6 2"}, luoi())
             End Sub)
        Nhap(Function(c) c.CậpNhậtDữLiệuToolStripMenuItem1,
             Sub(n)
                 ' A filter that leaves only the empty new row: Quay lại still shows a saved unit.
                 n.Bshowdata.PerformClick()
                 n.ldv.Focus()
                 n.ldv.Text = "X99"
                 ' ldv takes X99 and Button1 applies it as the filter.
                 n.Button1.PerformClick()
                 n.bthungt.PerformClick()
                 Assert.False(n.thung.Visible)
                 Assert.Equal("H01", n.dv.Text)
             End Sub)
        ' H02 keeps d8 = 8 from the grid insert even after the form saved d1 = 6.
        Dim rows = Doc("b05/data.mdb", "select dv, d2, d8 from hdata order by id").Rows
        Assert.Equal(2, rows.Count)
        Assert.Equal({"H01", "4", "0"}, rows(0).ItemArray.Select(Function(x) x.ToString()))
        Assert.Equal({"H02", "2", "8"}, rows(1).ItemArray.Select(Function(x) x.ToString()))
    End Sub
    <Fact>
    Sub Browsing_stops_at_the_ends_delete_removes_the_record_and_exit_saves_a_new_one()
        Chuanbi()
        Doc("b05/data.mdb", "insert into hdata(dv,d1) values('H01',1),('H02',2)")
        Nhap(Function(c) c.CậpNhậtDữLiệuToolStripMenuItem1,
             Sub(n)
                 ' Previous on the first record and Forward on the last each add one message, so
                 ' Thongbao holds exactly two.
                 n.Previous.PerformClick()
                 n.Last.PerformClick()
                 n.Forward.PerformClick()
                 Assert.Equal({"Bản ghi đầu!", "Bản ghi cuối!"}, Thongbao)
                 Assert.Equal("H02", n.dv.Text)
                 ' Deleting H02 moves the form to H01, which is now the last record.
                 n.Bxoa.PerformClick()
                 Assert.Equal("H01", n.dv.Text)
                 n.Forward.PerformClick()
                 Assert.Equal("Bản ghi cuối!", Thongbao.Last())
                 n.Bthem.PerformClick()
                 ' H03 is never saved with Bghi. Leaving by ExitNow stores it with d1 0, as the
                 ' final query shows.
                 n.dv.Text = "H03"
             End Sub)
        Assert.Equal({"H01 1", "H03 0"}, Doc("b05/data.mdb", "select dv, d1 from hdata order by id").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Sub
End Class
