''' <summary>
''' Drives the start dialog on the test's own UI thread and checks both the globals it sets and the
''' headings of the main window.
''' </summary>
Public Class BatdauTests
    <Fact>
    Sub Start_dialog_sets_the_values_and_the_main_window()
        Chuanbi()
        Chay(Sub()
                 Dim f = Global.b22.My.MyProject.Forms
                 ' The step runs on a timer and answers batdau once it is visible, which is why it
                 ' is queued before Chinh is shown.
                 Khi(Function()
                         If Not f.batdau.Visible Then Return False
                         f.batdau.cbbieu.SelectedValue = "05"
                         f.batdau.tky.Text = "Quý IV/2019"
                         f.batdau.bdongy.PerformClick()
                         Return True
                     End Function)
                 ' These globals, set by Chuanbi, are cleared so that the checks pass only if
                 ' bdongy sets them again.
                 _bieu = Nothing
                 _sltruong = 0
                 _fdata = Nothing
                 f.Chinh.Show()
                 Assert.False(f.batdau.Visible)
                 Assert.Equal("05", _bieu)
                 ' 8 comes from the sltruong column of form 05's row in bieu.
                 Assert.Equal(8, _sltruong)
                 Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _thumuc & "\b05\data.mdb", _fdata)
                 Assert.Equal("Thành phố Mẫu", _xdiadanh)
                 Assert.Equal("Trần Văn Bình", _tlanhdao)
                 Assert.Equal("Biểu số 05: Thống kê kiểm sát điều tra", f.Chinh.tieudebieu.Text)
                 ' Lcoquan is coquan and tendonvi joined by one space.
                 Assert.Equal("VKSND tỉnh Mẫu", f.Chinh.Lcoquan.Text)
                 Assert.Equal("Quý IV/2019", f.Chinh.Lky.Text)
             End Sub)
    End Sub

    <Fact>
    Sub Exit_closes_every_window()
        Chuanbi()
        Chay(Sub()
                 Dim f = Global.b22.My.MyProject.Forms
                 Khi(Function()
                         If Not f.batdau.Visible Then Return False
                         f.batdau.bdongy.PerformClick()
                         Return True
                     End Function)
                 f.Chinh.Show()
                 f.Chinh.ThoátToolStripMenuItem.PerformClick()
                 ' The menu's exit item must leave no form open.
                 Assert.Empty(Application.OpenForms)
             End Sub)
    End Sub
End Class
