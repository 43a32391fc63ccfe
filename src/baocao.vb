' A report form that reads every row of a table named "nen" plus the _bieu suffix and shows it
' through a local RDLC report found by the same suffix under _thumuc. Button1 runs the query,
' binds the rows as DataSet1 and passes header, signer and date text as report parameters. Load
' sets the window title from _bang and pre-fills the signing line, which Button1 later reads back.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class baocao
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        tbaocao()
        Dim cm As OleDbCommand
        Dim cn As New OleDbConnection
        cm = New OleDbCommand
        cn.ConnectionString = _fchung
        cn.Open()
        Dim da As OleDbDataAdapter
        Dim dt As New System.Data.DataTable
        ' The table name is built by joining strings, so _bieu = "05" gives "select * from nen05";
        ' _bieu must name an existing table.
        da = New OleDbDataAdapter("select * from nen" + _bieu, cn)
        Try
            ' Fill sits inside Try so the Finally block disposes the objects and closes the
            ' connection even if the query or report setup throws.
            da.Fill(dt)
            ReportViewer1.Reset()
            ReportViewer1.ProcessingMode = ProcessingMode.Local
            ReportViewer1.LocalReport.DataSources.Clear()
            Dim RPRT_Param_Collect As Microsoft.Reporting.WinForms.ReportParameter
            Dim Param_List As List(Of ReportParameter)
            Dim rpt_ds As New ReportDataSource
            ' The name "DataSet1" must match the dataset name declared inside the RDLC file, or
            ' the report finds no rows.
            ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dt))
            ReportViewer1.LocalReport.DataSources.Add(rpt_ds)
            ' With _bieu = "05" the path becomes _thumuc followed by "\b05\bcchuan.rdlc", one
            ' folder per _bieu value.
            ReportViewer1.LocalReport.ReportPath = _thumuc + "\b" + _bieu + "\bcchuan.rdlc"
            Param_List = New List(Of ReportParameter)()
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("tieude", _tenbieu)
            Param_List.Add(RPRT_Param_Collect)
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("coquan", _xcoquan + " " + _xtendonvi)
            Param_List.Add(RPRT_Param_Collect)
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("thoigian", _tgthongke)
            Param_List.Add(RPRT_Param_Collect)
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("bieuso", "Biểu số " + _bieu + "/2019")
            Param_List.Add(RPRT_Param_Collect)
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("nguoilap", _lapbieu)
            Param_List.Add(RPRT_Param_Collect)
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("lanhdao", _lanhdao)
            Param_List.Add(RPRT_Param_Collect)
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("tnguoilap", _tlapbieu)
            Param_List.Add(RPRT_Param_Collect)
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("tlanhdao", _tlanhdao)
            Param_List.Add(RPRT_Param_Collect)
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("ngayky", tngaybc.Text)
            Param_List.Add(RPRT_Param_Collect)
            ' If _bang matches none of the three values, capbaocao is passed as an empty string.
            Dim mcapbaocao As String = ""
            If _bang = "hdata" Then mcapbaocao = "Thống kê cấp huyện"
            If _bang = "tdata" Then mcapbaocao = "Thống kê cấp tỉnh"
            If _bang = "vhaicap" Then mcapbaocao = "Thống kê cấp tỉnh + huyện"
            RPRT_Param_Collect = New Microsoft.Reporting.WinForms.ReportParameter("capbaocao", mcapbaocao)
            Param_List.Add(RPRT_Param_Collect)
            ' SetParameters throws if any name here is not declared as a parameter in the loaded
            ' report.
            ReportViewer1.LocalReport.SetParameters(Param_List)
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Finally
            da.Dispose()
            dt.Dispose()
            cm.Dispose()
            cn.Close()
        End Try
    End Sub

    Private Sub Bthoat_Click(sender As Object, e As EventArgs) Handles bthoat.Click
        ReportViewer1.Reset()
        Me.Close()
    End Sub

    Private Sub baocao_Load(sender As Object, e As EventArgs) Handles Me.Load
        tngaybc.Text = _xdiadanh + ", ngày " + Date.Now.ToString("dd/MM/yyyy")
        ' Only the first two characters of _bang are checked here, while Button1 compares the
        ' whole value.
        If Mid(_bang, 1, 2) = "hd" Then Me.Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Me.Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "vh" Then Me.Text = "Thống kê cấp tỉnh + huyện"
        ReportViewer1.Reset()
    End Sub
End Class
