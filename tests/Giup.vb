<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What every test shares: a copy of the shipped data files, and a UI thread of the test's own.
Friend Module Giup
    Friend ReadOnly Thongbao As New List(Of String)
    Private loi As Exception

    ' Copies chung.mdb and the report forms' folders to a new temporary folder and points the
    ' program there, as at a new start after batdau chose the given report form.
    Sub Chuanbi(Optional bieu As String = "05", Optional sltruong As Integer = 8)
        Dim goc = AppDomain.CurrentDomain.BaseDirectory
        Dim tm = Path.Combine(Path.GetTempPath(), "b22-" & Guid.NewGuid().ToString("N"))
        For Each tep In Directory.GetFiles(goc, "*.*", SearchOption.AllDirectories).Where(Function(t) t.EndsWith(".mdb") OrElse t.EndsWith(".rdlc"))
            Dim dich = Path.Combine(tm, tep.Substring(goc.Length).TrimStart("/"c))
            Directory.CreateDirectory(Path.GetDirectoryName(dich))
            File.Copy(tep, dich)
        Next
        _bang = "vhaicap"
        _thumuc = tm
        _fchung = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & tm & "\chung.mdb"
        _bieu = bieu
        _sltruong = sltruong
        _fdata = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & tm & "\b" & bieu & "\data.mdb"
    End Sub

    ' Runs a SQL statement on one of the copied files and returns its rows.
    Function Doc(tep As String, sql As String) As DataTable
        Dim bang As New DataTable
        Using ketnoi As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(_thumuc, tep))
            Using nap As New Mono.Data.Sqlite.SqliteDataAdapter(sql, ketnoi)
                nap.Fill(bang)
            End Using
        End Using
        Return bang
    End Function

    ' Runs viec on an STA thread of its own, with its own default form instances. A timer there
    ' closes each message box, and its text goes to Thongbao.
    Sub Chay(viec As Action)
        Thongbao.Clear()
        loi = Nothing
        Dim luong As New Threading.Thread(
            Sub()
                Dim dongho As New Timer With {.Interval = 50}
                AddHandler dongho.Tick, AddressOf Tick
                dongho.Start()
                Try
                    viec()
                Catch ex As Exception
                    If loi Is Nothing Then loi = ex
                End Try
                dongho.Dispose()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    f.Dispose()
                Next
            End Sub)
        luong.SetApartmentState(Threading.ApartmentState.STA)
        luong.Start()
        luong.Join()
        If loi IsNot Nothing Then Throw New Exception("On the UI thread: " & loi.ToString())
    End Sub

    ' Tries buoc on a timer of its own until it returns True, so that a modal dialog, even one
    ' opened by another step, can be answered. A step that fails closes every form, so that the
    ' test ends with its failure.
    Sub Khi(buoc As Func(Of Boolean))
        Dim dongho As New Timer With {.Interval = 50}
        AddHandler dongho.Tick, Sub()
                                    dongho.Stop()
                                    Try
                                        If buoc() Then dongho.Dispose() Else dongho.Start()
                                    Catch ex As Exception
                                        loi = ex
                                        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                            f.Close()
                                        Next
                                    End Try
                                End Sub
        dongho.Start()
    End Sub

    ' Clicks the main window's menu item, as a user does, and runs buoc on the dialog it opens,
    ' which buoc also closes.
    Sub Mo(Of T As Form)(item As Func(Of Global.b22.Chinh, ToolStripMenuItem), buoc As Action(Of T))
        Khi(Function()
                Dim hop = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                If hop Is Nothing Then Return False
                buoc(hop)
                Return True
            End Function)
        item(Global.b22.My.MyProject.Forms.Chinh).PerformClick()
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Thongbao.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.Close()
            End If
        Next
    End Sub
End Module
