''' <summary>
''' A record-entry form for the single table named by _bang. On load it builds a select of dv, d1 to
''' dN and id (N being _sltruong), fills ds from it, and shows one row in textbox1 to textboxN.
''' CurrentRow is the row being shown, and the navigation buttons move it. The save, delete and grid
''' buttons write through OleDb with positional ? parameters and then refill ds from the same msql.
''' An empty tid box means the shown record is not yet in the table, so saving inserts it rather
''' than updating by id. Load must run first, because it builds msql and the ds table that every
''' other handler reads.
''' </summary>
Public Class nhap
    ''' <summary>
    ''' Holds one table, named by _bang. Every displayed value comes from here, and after each write
    ''' it is cleared and refilled from msql.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Index into the ds table's rows. Nothing here keeps it within the row count; ShowData either
    ''' catches a bad index or takes its empty-table branch.
    ''' </summary>
    Dim CurrentRow As Integer
    ''' <summary>
    ''' The select built in nhap_Load. Button2 and Button3 declare a local msql that shadows this
    ''' one, so they refill through Me.msql.
    ''' </summary>
    Dim msql As String
    Dim bgmoi As Boolean = False
    ''' <summary>
    ''' Shared connection, opened and closed around each operation. Button2 and Button3 replace it
    ''' with a new connection built from _fdata.
    ''' </summary>
    Dim con As New OleDb.OleDbConnection
    
    Private Sub nhap_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter
        ' The first two characters of _bang choose the title; any other prefix leaves the designed
        ' title.
        If Mid(_bang, 1, 2) = "hd" Then Me.Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Me.Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then Me.Text = "Thống kê cấp tỉnh + huyện"
        dv.Text = ""
        Dim i As Integer
        ' Controls label1..labelN and textbox1..textboxN must exist for N = _sltruong, because a
        ' missing name returns Nothing and the .Text call then throws.
        For i = 1 To _sltruong
            Me.Controls("label" & i.ToString).Text = "D" & i
            Me.Controls("textbox" & i.ToString).Text = ""
        Next
        Dim ctrl As Control
        ' Only text boxes whose name starts with "TextBox" get the digit filter, so the field
        ' boxes are filtered and the other boxes are not.
        For Each ctrl In Me.Controls
            If TypeOf (ctrl) Is TextBox Then
                If Mid(ctrl.Name, 1, 7) = "TextBox" Then
                    AddHandler ctrl.KeyPress, AddressOf txt_KeyPress

                End If
            End If
        Next

        con.ConnectionString = _fdata
        CurrentRow = 0

        con.Open()

        ' With _sltruong = 2 and _bang = "hd1" this builds "select dv,d1 as d1,d2 as d2,id from
        ' hd1". The columns are therefore dv, d1..dN, id, so id is column _sltruong+1, which the
        ' grid handlers read.
        msql = "select dv"
        For i = 1 To _sltruong
            msql &= ",d" & i.ToString & " as d" & i.ToString
        Next
        msql &= ",id from " & _bang
        da = New OleDb.OleDbDataAdapter(msql, con)
        da.Fill(ds, _bang)
        da.Dispose()

        ' Shows row 0, or clears the boxes when the table came back empty.
        ShowData(CurrentRow)

        con.Close()

        End Sub
    ''' <summary>
    ''' Copies row vitri into the boxes. An index out of range or a missing column is swallowed by
    ''' the empty Catch, which leaves the boxes as they were, possibly only partly updated.
    ''' </summary>
    Private Sub ShowData(ByVal vitri As Integer)
        If ds.Tables(_bang).Rows.Count > 0 Then
            Try
                dv.Text = ds.Tables(_bang).Rows(vitri).Item("dv").ToString
                tid.Text = ds.Tables(_bang).Rows(vitri).Item("id").ToString
                For i = 1 To _sltruong
                    Me.Controls("textbox" & i.ToString).Text = ds.Tables(_bang).Rows(vitri).Item("d" & i.ToString).ToString
                Next
            Catch ex As Exception

            End Try
            Else
            ' Setting Text to Nothing leaves it "". In VB, "" = Nothing is True, which is how the
            ' other handlers test tid for a new record.
            dv.Text = Nothing
            tid.Text = Nothing
            For i = 1 To _sltruong
                Me.Controls("textbox" & i.ToString).Text = Nothing
            Next
        End If
    End Sub
    
    Private Sub ExitNow_Click(sender As Object, e As EventArgs) Handles ExitNow.Click
        ' A new, unsaved record is written before closing. Bghi_Click itself returns without
        ' writing when dv is empty.
        If tid.Text = Nothing Then Bghi_Click(sender, e)
        ds.Dispose()
        ds.Clear()
        con.Close()
        Me.Close()
    End Sub

    Private Sub First_Click(sender As Object, e As EventArgs) Handles First.Click
        CurrentRow = 0
        ShowData(CurrentRow)
    End Sub

    Private Sub Previous_Click(sender As Object, e As EventArgs) Handles Previous.Click
        If CurrentRow <> 0 Then
            CurrentRow -= 1
            ShowData(CurrentRow)
        Else
            MsgBox("Bản ghi đầu!")
        End If
    End Sub

    Private Sub Forward_Click(sender As Object, e As EventArgs) Handles Forward.Click
        ' On the last row this only shows a message; otherwise it steps forward one row.
        If CurrentRow = ds.Tables(_bang).Rows.Count - 1 Then
            MsgBox("Bản ghi cuối!")
        Else
            CurrentRow += 1
            ShowData(CurrentRow)
        End If
        
    End Sub

    Private Sub Last_Click(sender As Object, e As EventArgs) Handles Last.Click
        ' On an empty table this gives -1, and ShowData then takes its empty branch.
        CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    
    Private Sub nhap_down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Enter and Down move focus forward through the tab order, and Up moves it backward,
        ' wrapping at the ends. SuppressKeyPress keeps the key from also reaching the focused
        ' control.
        If (e.KeyData = Keys.Enter) Or (e.KeyData = Keys.Down) Or (e.KeyData = Keys.Up) Then
            e.SuppressKeyPress = True
            If (e.KeyData = Keys.Up) Then
                Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
            Else
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End If
        End If
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Backspace is let through. Any other non-digit is dropped, so no sign or decimal
        ' point can be typed.
        If e.KeyChar = ControlChars.Back Then
        ElseIf Char.IsNumber(e.KeyChar) = False Then
            ' Char.IsNumber accepts any Unicode numeric character, not only 0 to 9.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Inserts when tid is empty and otherwise updates the row whose id is in tid. Any blank field
    ''' box is set to "0" first, in the box as well as in the parameter. OleDb binds the ?
    ''' placeholders by position, so the AddWithValue order must match the column order in the SQL
    ''' text.
    ''' </summary>
    Private Sub Bghi_Click(sender As Object, e As EventArgs) Handles Bghi.Click
        'Event này khai báo ở hai thao tác: Thêm và sửa pặc dù dữ liệu được thêm chèn vào cuối bảng và trường nhập là key. Để thao tác đúng đắn cần phân biệt sửa và thêm với key khi thao tác GHI.
        Dim sq1 As String
        Dim cmd As New OleDb.OleDbCommand
        Dim da As New OleDb.OleDbDataAdapter
        Dim i As Integer
        
        ' With no dv, nothing is written and no message is shown.
        If dv.Text = Nothing Then Exit Sub
        
        
        If tid.Text = Nothing Then ' thực hiện insert
                ' With _sltruong = 2 this becomes "insert into T (dv,d1,d2) values(?,?,?)".
                sq1 = "insert into " & _bang & " (dv"
                For i = 1 To _sltruong
                    sq1 = sq1 & ",d" & i.ToString
                Next
            sq1 = sq1 & ") values(?"
            For i = 1 To _sltruong
                    If String.IsNullOrEmpty(Me.Controls("textbox" & i.ToString).Text) Then Me.Controls("textbox" & i.ToString).Text = "0"
                    sq1 &= ",?"
            Next
           
            sq1 &= ")"
            con.Open()
            Try
                cmd = New OleDb.OleDbCommand(sq1, con)
                cmd.Parameters.AddWithValue("?", dv.Text)
                For i = 1 To _sltruong
                    cmd.Parameters.AddWithValue("?", Me.Controls("textbox" & i.ToString).Text)
                Next
                ' After the insert, ds is refilled so the new row and its generated id appear.
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                ds.Dispose()
                da.Dispose()
                ds.Clear()
                da = New OleDb.OleDbDataAdapter(msql, con)
                da.Fill(ds, _bang)
                da.Dispose()
            Finally
                con.Close()
            End Try
            ' The last row of the refill is shown. The select has no order by, so this is
            ' whichever row the provider returns last.
            CurrentRow = ds.Tables(_bang).Rows.Count - 1
            ShowData(CurrentRow)
    Else ' thực hiện update
            ' With _sltruong = 2 this becomes "update T set dv=?,d1=?,d2=? where id=?", and the id
            ' parameter is added last.
            sq1 = "update " & _bang & " set dv=?"
            For i = 1 To _sltruong
                If String.IsNullOrEmpty(Me.Controls("textbox" & i.ToString).Text) Then Me.Controls("textbox" & i.ToString).Text = "0"
                sq1 &= ",d" & i.ToString & "=?"
            Next
            sq1 &= " where id=?"
            con.Open()
            Try
                cmd = New OleDb.OleDbCommand(sq1, con)
                cmd.Parameters.AddWithValue("?", dv.Text)
                For i = 1 To _sltruong
                    cmd.Parameters.AddWithValue("?", Me.Controls("textbox" & i.ToString).Text)
                Next
                cmd.Parameters.AddWithValue("?", tid.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                ds.Dispose()
                da.Dispose()
                ds.Clear()
                da = New OleDb.OleDbDataAdapter(msql, con)
                da.Fill(ds, _bang)
                da.Dispose()
            Finally
                con.Close()
            End Try
            ' CurrentRow is kept, so the row at the same index after the refill is shown.
            ShowData(CurrentRow)
    End If
    End Sub

    Private Sub dv_TextChanged(sender As Object, e As EventArgs) Handles dv.TextChanged
        ' Runs on every change, including ShowData filling the box, and puts the trimmed htracuu
        ' result in Ltendv.
        Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "1=1").Trim()
    End Sub

    Private Sub dv_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles dv.Validating
        Dim sosanh_truong As String
        Dim so_ban_ghi, i As Integer
        
        ' A blank or whitespace-only value opens tracuu modally. Whatever _xgiatri holds after it
        ' closes becomes dv, which is "" when nothing was chosen.
        If dv.Text.Trim = Nothing Then
            'Giải quyết bằng Nhập Form Tìm kiếm khi bỏ trống dữ liệu và Tab Enter
            _xgiatri = ""
            tracuu.ShowDialog()
            dv.Text = _xgiatri
        Else
            Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "1=1").Trim()

            ' An empty lookup result shows a message, and e.Cancel keeps focus in dv.
            If Ltendv.Text = Nothing Then
                    MsgBox("Nhập không đúng đơn vị!")
                    e.Cancel = True
            End If
            ' Duplicate check: compares each stored dv, right-trimmed, with dv.Text, skipping the
            ' shown record by its id. It only warns, once per matching row, and does not cancel.
            so_ban_ghi = ds.Tables(_bang).Rows.Count
            For i = 0 To so_ban_ghi - 1
                    sosanh_truong = RTrim(ds.Tables(_bang).Rows(i).Item("dv").ToString)
                    If sosanh_truong = dv.Text And ds.Tables(_bang).Rows(i).Item("id").ToString <> tid.Text Then MsgBox("Đơn vị này đã nhập rồi!")
            Next
        End If
    End Sub

    Private Sub Bshowdata_Click(sender As Object, e As EventArgs) Handles Bshowdata.Click
            ' The grid opens only when rows exist and a saved record is shown.
            If ds.Tables(_bang).Rows.Count > 0 And Not tid.Text = Nothing Then
                ' The grid is bound to the ds table itself, so edits in the grid change those
                ' rows. Column 0 (dv) stays frozen while scrolling.
                dluoi.DataSource = ds.Tables(_bang)
                dluoi.Columns(0).Frozen = True
                dluoi.Columns(0).DefaultCellStyle.BackColor = Color.AntiqueWhite
                dluoi.ColumnHeadersDefaultCellStyle.BackColor = Color.AntiqueWhite
                thung.Visible = True
                dluoi.Focus()
            Else
                MsgBox("Không có dữ liệu hoặc chưa ghi lại thông tin")
            End If
    End Sub

    Private Sub bthungt_Click(sender As Object, e As EventArgs)
        ' The grid's row index is used directly as the ds row index.
        CurrentRow = dluoi.CurrentRow.Index
        ShowData(CurrentRow)
        thung.Visible = False
    End Sub

    Private Sub Bthem_Click(sender As Object, e As EventArgs) Handles Bthem.Click
        ' As on exit, a pending new record is saved first. Clearing tid then marks the next save
        ' as an insert.
        If tid.Text = Nothing Then Bghi_Click(sender, e)
        dv.Clear()
        tid.Clear()
        For i = 1 To _sltruong
            Me.Controls("textbox" & i.ToString).Text = ""
        Next
        ' Leaving dv blank from here triggers the lookup dialog in dv_Validating.
        dv.Select()
        tid.Text = Nothing
    End Sub

    ''' <summary>
    ''' Deletes the shown record by its id, refills ds and returns to the first row. Nothing happens
    ''' when tid is empty.
    ''' </summary>
    Private Sub Bxoa_Click(sender As Object, e As EventArgs) Handles Bxoa.Click
        Dim sql As String
        Dim cmd As New OleDb.OleDbCommand
        Dim da As New OleDb.OleDbDataAdapter
        If tid.Text <> Nothing Then
            sql = "delete from " & _bang & " where id=?"
            con.Open()
            cmd = New OleDb.OleDbCommand(sql, con)
            cmd.Parameters.AddWithValue("?", tid.Text)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            ds.Dispose()
            da.Dispose()
            ds.Clear()
            MsgBox("Một bản ghi đã bị xoá!")
            da = New OleDb.OleDbDataAdapter(msql, con)
            da.Fill(ds, _bang)
            da.Dispose()
            con.Close()
            CurrentRow = 0
            ShowData(CurrentRow)

        End If

    End Sub

    Private Sub bthungt_Click_1(sender As Object, e As EventArgs) Handles bthungt.Click
        ' Under Mono the list has no current row when only its empty new row is left; that row
        ' is taken then.
        Dim dgvr As DataGridViewRow = If(dluoi.CurrentRow, dluoi.Rows(dluoi.NewRowIndex))

        Dim i As Integer
        ' The id is read from the cell after the last data field. That row is then found again in
        ' the dataset so the form shows the same record; the empty new row has no id, and the form
        ' then shows the first record.
        Dim id As String = Convert.ToString(dgvr.Cells(_sltruong + 1).Value)
        CurrentRow = 0
        For i = 0 To ds.Tables(_bang).Rows.Count - 1
            If ds.Tables(_bang).Rows(i).Item("id").ToString = id Then CurrentRow = i
        Next
        ShowData(CurrentRow)
        thung.Visible = False
        ' The grid is unbound when its panel closes; Bshowdata_Click binds it again.
        dluoi.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Writes the grid's current row back to the table. A non-empty id in cell _sltruong+1 means
    ''' update, and an empty one means insert. ds is then refilled and rebound, so a new row gets
    ''' its id.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim da As New OleDb.OleDbDataAdapter
        Dim cmd As New OleDb.OleDbCommand
        Dim dgvr As DataGridViewRow = If(dluoi.CurrentRow, dluoi.Rows(dluoi.NewRowIndex))
        ' A row with nothing typed holds nothing to write: the empty new row, or under Mono the
        ' blank row that the list adds when its new row is left.
        If dgvr.Cells.Cast(Of DataGridViewCell).All(Function(o) Convert.ToString(o.Value) = "") Then Exit Sub
        con = New OleDb.OleDbConnection(_fdata)
        con.Open()
        Dim msql As String
        ' A DBNull cell gives "" here, which the next test treats as no id.
        Dim p As String = dgvr.Cells(_sltruong + 1).Value.ToString
        Dim i As Integer
        If Not p = Nothing Then
            msql = "update " & _bang & " set dv=?"
            ' The update branch sends blank cells as "", while the insert branch below turns them
            ' into "0".
            cmd.Parameters.AddWithValue("?", dgvr.Cells(0).Value.ToString)
            For i = 1 To _sltruong
                msql = msql & ",D" & i.ToString & "=?"
                cmd.Parameters.AddWithValue("?", dgvr.Cells(i).Value.ToString)
            Next
            msql = msql & " where id = ?"
            cmd.Parameters.AddWithValue("?", p)
        Else
            msql = "insert into " & _bang & "(dv"
            For i = 1 To _sltruong
                msql = msql & ",D" & i.ToString
            Next
            msql = msql & ") values (?"
            cmd.Parameters.AddWithValue("?", dgvr.Cells(0).Value.ToString)
            For i = 1 To _sltruong
                ' Same as Bghi_Click: a blank field is inserted as "0".
                If dgvr.Cells(i).Value.ToString = Nothing Then
                    p = "0"
                Else
                    p = dgvr.Cells(i).Value.ToString
                End If
                msql = msql & ",?"
                cmd.Parameters.AddWithValue("?", p)
            Next
            msql = msql & ")"

        End If

        ' A failed write only shows a message, and the refill below still runs.
        Try
            cmd.CommandText = msql
            cmd.Connection = con
            cmd.ExecuteNonQuery()
            MsgBox("Một bản ghi đã được cập nhật!")
        Catch ex As Exception
            MsgBox("Dữ liệu chưa hợp lệ!")
        End Try
        ' The grid is unbound, and ds is cleared, refilled through the form-level select and bound
        ' again.
        dluoi.DataSource = Nothing
        ds.Clear()
        da = New OleDb.OleDbDataAdapter(Me.msql, con)
        da.Fill(ds, _bang)
        dluoi.DataSource = ds.Tables(_bang)
        con.Close()
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' Deletes the grid's current row by its id. A row with no id, such as the empty new row, does
    ''' nothing.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim dgvr As DataGridViewRow = If(dluoi.CurrentRow, dluoi.Rows(dluoi.NewRowIndex))
        Dim p As String = Convert.ToString(dgvr.Cells(_sltruong + 1).Value)
        Dim msql As String
        If Not p = Nothing Then
            Dim da As New OleDb.OleDbDataAdapter
            Dim cmd As New OleDb.OleDbCommand
            con = New OleDb.OleDbConnection(_fdata)
            con.Open()
            msql = "delete from " & _bang & " where id=?"
            Try
                cmd = New OleDb.OleDbCommand(msql, con)
                cmd.Parameters.AddWithValue("?", p)
                cmd.ExecuteNonQuery()
                MsgBox("Một bản ghi đã xóa!")
            Catch ex As Exception
                MsgBox("Dữ liệu chưa hợp lệ!")
            End Try
            dluoi.DataSource = Nothing
            ds.Clear()
            da = New OleDb.OleDbDataAdapter(Me.msql, con)
            da.Fill(ds, _bang)
            dluoi.DataSource = ds.Tables(_bang)
            da.Dispose()
            con.Close()
            cmd.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Filters the grid's view of the table. A blank ldv uses " true ", which shows every row.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim so_sanh As String = " true "
        If Not ldv.Text = Nothing Then
            ' Exact match on dv, with single quotes doubled, so O'Ha becomes dv='O''Ha'.
            so_sanh = " dv='" & ldv.Text.Replace("'", "''") & "'"
        End If
        ' The grid is bound to the table and shows its DefaultView, so the filter takes effect
        ' there.
        ds.Tables(_bang).DefaultView.RowFilter = so_sanh
        dluoi.Refresh()
    End Sub
End Class
