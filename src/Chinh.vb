''' <summary>
''' Main window whose menu opens other forms modally. The data handlers first assign the shared
''' _bang to "tdata", "hdata" or "vhaicap", then call ShowDialog on nhap, kiemtra or baocao, so the
''' same three forms serve several data sets and _bang holds the chosen value while the dialog is
''' open. Other items open their form without touching _bang. The title is set on load, then batdau
''' is shown modally.
''' </summary>
Public Class Chinh

    Private Sub Chinh_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Hệ thống phần mềm thống kê 2019"
        ' ShowDialog blocks inside Load, so the main window appears only after batdau is closed.
        batdau.ShowDialog()
    End Sub

    Private Sub ThoátToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ThoátToolStripMenuItem.Click
        ' Application.Exit closes every open form and ends the message loop, not just this window.
        Application.Exit()
    End Sub

    Private Sub CậpNhậtDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CậpNhậtDữLiệuToolStripMenuItem.Click
        _bang = "tdata"
        nhap.ShowDialog()
    End Sub

    Private Sub KiểmTraDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KiểmTraDữLiệuToolStripMenuItem.Click
        _bang = "tdata"
        kiemtra.ShowDialog()
    End Sub

    Private Sub tieudebieu_Click(sender As Object, e As EventArgs) Handles tieudebieu.Click

    End Sub

    Private Sub TổngHợpBáoCáoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TổngHợpBáoCáoToolStripMenuItem.Click
        _bang = "tdata"
        baocao.ShowDialog()
    End Sub

    Private Sub CậpNhậtDữLiệuToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CậpNhậtDữLiệuToolStripMenuItem1.Click
        ' Same form as the "tdata" item above; only the _bang value differs.
        _bang = "hdata"
        nhap.ShowDialog()
    End Sub

    Private Sub KiểmTraDữLiệuToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KiểmTraDữLiệuToolStripMenuItem1.Click
        _bang = "hdata"
        kiemtra.ShowDialog()
    End Sub

    Private Sub TổngHợpBáoCáoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TổngHợpBáoCáoToolStripMenuItem1.Click
        _bang = "hdata"
        baocao.ShowDialog()

    End Sub

    Private Sub InBáoCáoTổngHợpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InBáoCáoTổngHợpToolStripMenuItem.Click
        ' baocao is also opened with "vhaicap", a third value beside "tdata" and "hdata".
        _bang = "vhaicap"
        baocao.ShowDialog()

    End Sub

    Private Sub InDanhSáchĐơnVịCóBáoCáoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InDanhSáchĐơnVịCóBáoCáoToolStripMenuItem.Click

        ' This handler and the ones below leave _bang unchanged, so it keeps the value set by the
        ' last data item used.
        donvibc.ShowDialog()
    End Sub

    Private Sub NhậnDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NhậnDữLiệuToolStripMenuItem.Click
        nhandulieu.ShowDialog()

    End Sub


    Private Sub KhaiThácDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KhaiThácDữLiệuToolStripMenuItem.Click
        khaithac.ShowDialog()

    End Sub

    Private Sub SaoLưuDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaoLưuDữLiệuToolStripMenuItem.Click
        saoluu.ShowDialog()

    End Sub
End Class
