Module Module1
    ' _bang names the table the shared dialogs work on: "tdata" (tỉnh), "hdata" (huyện) or the
    ' view "vhaicap" (both levels).
    Public _bang As String = "vhaicap"
    Public _thumuc As String = Application.StartupPath
    Public _fchung As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _thumuc & "\chung.mdb"
    Public _fdata As String
    Public _sltruong As Integer
    Public _bieu, _tenbieu, _xcoquan, _xtendonvi, _tgthongke, _lapbieu, _lanhdao, _tlapbieu, _tlanhdao, _xdiadanh, _xgiatri As String

    ' Returns the name of the row of table bang whose key is giatri (key column bang, name column
    ' "ten" & bang, for example dv and tendv), read through the connection string chuoi; "" when
    ' there is none.
    Public Function htracuu(giatri As String, chuoi As String, bang As String, dieukien As String) As String
        Dim con As New OleDb.OleDbConnection(chuoi)
        Dim cmd As New OleDb.OleDbCommand("select ten" & bang & " from " & bang & " where " & bang & "=? and " & dieukien, con)
        cmd.Parameters.AddWithValue("?", giatri)
        con.Open()
        Dim ten As Object = cmd.ExecuteScalar()
        con.Close()
        Return If(ten, "").ToString
    End Function

    ' Puts, in place of all rows of nen<_bieu> in _fchung, the sums of d1.._sltruong of _bang per
    ' unit, ordered by unit, each with the unit's name.
    Public Sub tbaocao()
        Dim con As New OleDb.OleDbConnection(_fdata)
        Dim dt As New DataTable
        Dim msql As String = "select dv"
        Dim sq1 As String = "insert into nen" & _bieu & " (dv,tendv"
        Dim sq2 As String = ") values(?,?"
        Dim i As Integer
        For i = 1 To _sltruong
            msql &= ",sum(d" & i.ToString & ") as d" & i.ToString
            sq1 &= ",d" & i.ToString
            sq2 &= ",?"
        Next
        msql &= " from " & _bang & " group by dv order by dv"
        con.Open()
        Dim da As New OleDb.OleDbDataAdapter(msql, con)
        da.Fill(dt)
        da.Dispose()
        con.Close()
        con = New OleDb.OleDbConnection(_fchung)
        con.Open()
        Dim cmd As New OleDb.OleDbCommand("delete from nen" & _bieu, con)
        cmd.ExecuteNonQuery()
        For Each r As DataRow In dt.Rows
            cmd = New OleDb.OleDbCommand(sq1 & sq2 & ")", con)
            cmd.Parameters.AddWithValue("?", r("dv"))
            cmd.Parameters.AddWithValue("?", htracuu(r("dv").ToString, _fchung, "dv", "1=1"))
            For i = 1 To _sltruong
                cmd.Parameters.AddWithValue("?", r("d" & i.ToString))
            Next
            cmd.ExecuteNonQuery()
        Next
        con.Close()
    End Sub
End Module
