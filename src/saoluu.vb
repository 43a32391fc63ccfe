''' <summary>
''' Copies the chosen form's data file to a folder the user picks, after bchon fills the folder box.
''' </summary>
Public Class saoluu
    Private Sub bchon_Click(sender As Object, e As EventArgs) Handles bchon.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then tthumuc.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ' The chosen report form's data file is copied as b<_bieu>_<yyyyMMdd>.mdb.
    Private Sub bsaoluu_Click(sender As Object, e As EventArgs) Handles bsaoluu.Click
        If tthumuc.Text.Trim = "" OrElse Not IO.Directory.Exists(tthumuc.Text) Then
            MsgBox("Chưa chọn thư mục sao lưu!")
            Exit Sub
        End If
        ' For form 05, the copy is named b05_ followed by today's date as yyyyMMdd, then .mdb. A
        ' second backup on the same day overwrites the first, because Copy is called with
        ' overwrite True.
        Dim dich As String = tthumuc.Text & "\b" & _bieu & "_" & Date.Now.ToString("yyyyMMdd") & ".mdb"
        ' The source path is built as _fdata's Data Source is, from the start folder and _bieu.
        IO.File.Copy(_thumuc & "\b" & _bieu & "\data.mdb", dich, True)
        MsgBox("Đã sao lưu dữ liệu vào " & dich)
    End Sub

    Private Sub bthoat_Click(sender As Object, e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
