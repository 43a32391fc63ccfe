''' <summary>
''' Appends the rows of another data file of the same form to _fdata. bchon picks the file, and
''' bnhan reads that file's tdata and hdata, copies every row into the table of the same name, then
''' reports how many rows it wrote.
''' </summary>
Public Class nhandulieu
    Private Sub bchon_Click(sender As Object, e As EventArgs) Handles bchon.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then ttep.Text = OpenFileDialog1.FileName
    End Sub

    ' Every row of the other file's tdata and hdata is read first, so that a file that is not a
    ' data file of this report form changes nothing; then the rows are appended to _fdata.
    Private Sub bnhan_Click(sender As Object, e As EventArgs) Handles bnhan.Click
        Dim ds As New DataSet
        Dim msql As String = "select dv"
        Dim sq1 As String = " (dv"
        Dim sq2 As String = ") values(?"
        ' so counts the inserted rows across both tables, for the final message.
        Dim i, so As Integer
        For i = 1 To _sltruong
            msql &= ",d" & i.ToString
            sq1 &= ",d" & i.ToString
            sq2 &= ",?"
        Next
        If ttep.Text.Trim = "" OrElse Not IO.File.Exists(ttep.Text) Then
            MsgBox("Chưa chọn tệp dữ liệu!")
            Exit Sub
        End If
        Dim con As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & ttep.Text)
        Try
            con.Open()
            ' A file that lacks either table, or lacks a d column up to _sltruong, fails this
            ' select; chung.mdb is one such file.
            For Each bang In {"tdata", "hdata"}
                Dim da As New OleDb.OleDbDataAdapter(msql & " from " & bang, con)
                ' Each table is filled under its source name, so the insert loop below writes
                ' tdata rows into tdata and hdata rows into hdata.
                da.Fill(ds, bang)
                da.Dispose()
            Next
        Catch ex As Exception
            MsgBox("Tệp này không phải tệp dữ liệu của biểu " & _bieu & "!")
            Exit Sub
        Finally
            con.Close()
        End Try
        con = New OleDb.OleDbConnection(_fdata)
        con.Open()
        For Each bang As DataTable In ds.Tables
            For Each r As DataRow In bang.Rows
                Dim cmd As New OleDb.OleDbCommand("insert into " & bang.TableName & sq1 & sq2 & ")", con)
                ' Index 0 is dv and 1 to _sltruong are d1 onward, the select's order, which
                ' matches sq1's column list; with 8 columns that makes 9 parameters.
                For i = 0 To _sltruong
                    cmd.Parameters.AddWithValue("?", r(i))
                Next
                cmd.ExecuteNonQuery()
                so += 1
            Next
        Next
        con.Close()
        MsgBox("Đã nhận " & so.ToString & " bản ghi!")
    End Sub

    Private Sub bthoat_Click(sender As Object, e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
