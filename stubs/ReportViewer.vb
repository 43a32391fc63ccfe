' Stand-in for Microsoft's ReportViewer control, which NuGet does not serve here. It renders no
' layout: SetParameters checks each name against the report definition at ReportPath and throws
' for one it does not declare, as the real control does; RefreshReport shows each parameter with
' its value and, in a grid, the rows of the data source named DataSet1; Reset clears all of it.
Namespace Global.Microsoft.Reporting.WinForms
    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportParameter
        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            Dim khaibao = XDocument.Load(ReportPath.Replace("\", "/")).Descendants().
                Where(Function(x) x.Name.LocalName = "ReportParameter").Select(Function(x) x.Attribute("Name").Value).ToList()
            For Each thamso In parameters
                If Not khaibao.Contains(thamso.Name) Then Throw New ArgumentException("The report parameter '" & thamso.Name & "' is not defined in " & ReportPath)
                Me.Parameters.Add(thamso)
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits Control
        Public Property ProcessingMode As ProcessingMode
        Public ReadOnly Property LocalReport As New LocalReport
        Friend ReadOnly Thamso As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
        Friend ReadOnly Luoi As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(Luoi)
            Controls.Add(Thamso)
        End Sub

        Public Sub Reset()
            LocalReport.ReportPath = Nothing
            LocalReport.DataSources.Clear()
            LocalReport.Parameters.Clear()
            Thamso.Text = ""
            Luoi.DataSource = Nothing
        End Sub

        Public Sub RefreshReport()
            Thamso.Text = String.Join(vbCrLf, LocalReport.Parameters.Select(Function(p) p.Name & ": " & p.Value))
            Luoi.DataSource = LocalReport.DataSources.FirstOrDefault(Function(d) d.Name = "DataSet1")?.Value
        End Sub

        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub
    End Class
End Namespace
