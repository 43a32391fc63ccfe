''' <summary>
''' Checks that the data-check form kiemtra, opened from a main-form menu item, lists only the
''' problems in its own level's table. Ketqua runs the form, copies every line of lketqua and closes
''' it with bthoat. Each test calls Chuanbi, seeds rows with Doc, then compares the listed lines.
''' </summary>
Public Class KiemtraTests
    ' Opens kiemtra from the given menu item and returns the lines it lists.
    Private Function Ketqua(item As Func(Of Global.b22.Chinh, ToolStripMenuItem)) As List(Of String)
        Dim dong As New List(Of String)
        Chay(Sub() Mo(Of Global.b22.kiemtra)(item, Sub(k)
                                                      dong.AddRange(k.lketqua.Items.Cast(Of String)())
                                                      k.bthoat.PerformClick()
                                                  End Sub))
        Return dong
    End Function

    <Fact>
    Sub Check_lists_unknown_and_repeated_codes_of_its_level_only()
        Chuanbi()
        Doc("b05/data.mdb", "insert into tdata(dv) values('T01'),('X9'),('T02'),('T01'); insert into hdata(dv) values('Y8'),('H01'),('H01')")
        ' The hdata rows Y8 and the doubled H01 are absent from the result, so this check reads
        ' tdata only.
        Assert.Equal({"T01: Đơn vị này đã nhập rồi!", "X9: Nhập không đúng đơn vị!"}, Ketqua(Function(c) c.KiểmTraDữLiệuToolStripMenuItem))
    End Sub

    <Fact>
    Sub Check_of_valid_data_says_so()
        Chuanbi()
        Doc("b05/data.mdb", "insert into tdata(dv) values('X9'); insert into hdata(dv) values('H01'),('H02')")
        Assert.Equal({"Dữ liệu hợp lệ!"}, Ketqua(Function(c) c.KiểmTraDữLiệuToolStripMenuItem1))
    End Sub
End Class
