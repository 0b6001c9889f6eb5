''' <summary>
''' Main menu window that routes each menu choice to a modal dialog. Before opening a dialog, most
''' handlers set the shared variables _bang and, for checks, _bquitac, so those values are in place
''' when the dialog runs. The summary handlers first run tbaocao, and sometimes cong2cap, on pairs
''' of tables, one for each part, and only then open the report or list dialog.
''' </summary>
Public Class Chinh

    Private Sub Chinh_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Hệ thống phần mềm thống kê 2019"
        ' Load runs before the window is first shown, so batdau appears modally before the main
        ' menu does.
        batdau.ShowDialog()
    End Sub

    Private Sub ThoátToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ThoátToolStripMenuItem.Click
        Me.Close()
        End
        Application.Exit()
    End Sub

    Private Sub CậpNhậtDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CậpNhậtDữLiệuToolStripMenuItem.Click
        _bang = "tdata1"
        fnhap1.ShowDialog()
    End Sub

    Private Sub KiểmTraDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KiểmTraDữLiệuToolStripMenuItem.Click

        _bang = "tdata1"
        ' The check name is built from _bieu and a part suffix. For example, if _bieu held 05,
        ' _bquitac would become quitac05p1. The part-2 handlers use the same pattern with p2.
        _bquitac = "quitac" + _bieu + "p1"
        kiemtra.ShowDialog()
    End Sub

    Private Sub tieudebieu_Click(sender As Object, e As EventArgs) Handles tieudebieu.Click

    End Sub

    Private Sub TổngHợpBáoCáoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TổngHợpBáoCáoToolStripMenuItem.Click
        Lthongbao.Text = "Đang tính toán...."
        ' Forces the label to repaint now, because the calculations below run on the UI thread and
        ' would otherwise block drawing until they finish.
        Refresh()
        _bang = "tdata1"
        ' The two calls split the range at _struongp1. If _struongp1 were 20, the calls would
        ' receive (1, 20) and then (21, _struongp2).
        tbaocao("tdata1", 1, _struongp1)
        tbaocao("tdata2", _struongp1 + 1, _struongp2)
        Lthongbao.Text = ""
        baocao.ShowDialog()
    End Sub

    Private Sub CậpNhậtDữLiệuToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles CậpNhậtDữLiệuToolStripMenuItem1.Click
        _bang = "hdata1"
        fnhap1.ShowDialog()
    End Sub

    Private Sub KiểmTraDữLiệuToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KiểmTraDữLiệuToolStripMenuItem1.Click

        _bang = "hdata1"
        _bquitac = "quitac" + _bieu + "p1"
        kiemtra.ShowDialog()
    End Sub

    Private Sub TổngHợpBáoCáoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TổngHợpBáoCáoToolStripMenuItem1.Click
        ' Unlike the other branch, _bang is set before the calculation, to a value without a part
        ' number.
        _bang = "hdata"
        Lthongbao.Text = "Đang tính toán...."
        Refresh()
        tbaocao("hdata1", 1, _struongp1)
        tbaocao("hdata2", _struongp1 + 1, _struongp2)
        baocao.ShowDialog()
        ' The label is cleared only after ShowDialog returns, so the message stays visible while
        ' the report is open.
        Lthongbao.Text = ""
    End Sub

    Private Sub InBáoCáoTổngHợpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InBáoCáoTổngHợpToolStripMenuItem.Click
        Lthongbao.Text = "Đang tính toán...."
        Refresh()
        cong2cap("haicap1", "tdata1", "hdata1", "")
        ' Only the second pair passes traigiam as the fourth argument. The unit-list handler below
        ' passes an empty string for both pairs.
        cong2cap("haicap2", "tdata2", "hdata2", "traigiam")
        tbaocao("haicap1", 1, _struongp1)
        tbaocao("haicap2", _struongp1 + 1, _struongp2)
        ' Set after the summaries are built, so tbaocao and cong2cap run with the previous _bang
        ' value.
        _bang = "haicap"
        Lthongbao.Text = ""
        baocao.ShowDialog()
    End Sub

    Private Sub InDanhSáchĐơnVịCóBáoCáoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InDanhSáchĐơnVịCóBáoCáoToolStripMenuItem.Click
        Lthongbao.Text = "Đang tính toán...."
        Refresh()
        cong2cap("haicap1", "tdata1", "hdata1", "")
        ' Rebuilds both combined tables before the unit list opens, so the list reflects the
        ' current tdata and hdata contents.
        cong2cap("haicap2", "tdata2", "hdata2", "")
        Lthongbao.Text = ""
        donvibc.ShowDialog()
    End Sub

    Private Sub NhậnDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NhậnDữLiệuToolStripMenuItem.Click
        nhandulieu.ShowDialog()
    End Sub

    Private Sub KhaiThácDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KhaiThácDữLiệuToolStripMenuItem.Click
        khaithac.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Part-2 entry uses fnhap2 rather than fnhap1. _bang selects the part-2 table of the same
        ' group.
        _bang = "tdata2"

        fnhap2.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click

        _bang = "tdata2"
        _bquitac = "quitac" + _bieu + "p2"
        kiemtra.ShowDialog()

    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        _bang = "hdata2"
        fnhap2.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        _bang = "hdata2"
        _bquitac = "quitac" + _bieu + "p2"
        kiemtra.ShowDialog()
    End Sub

    Private Sub SaoLưuDữLiệuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaoLưuDữLiệuToolStripMenuItem.Click
        saoluu.ShowDialog()
    End Sub

    Private Sub CậpNhậtDữLiệuToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles CậpNhậtDữLiệuToolStripMenuItem2.Click
        ' Entry for traigiam uses its own form, ftrai, instead of the part forms.
        _bang = "traigiam"
        ftrai.ShowDialog()
    End Sub

    Private Sub InBáoCáoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InBáoCáoToolStripMenuItem.Click
        bctrai.ShowDialog()
    End Sub

    Private Sub KhaiThácDữLiệuToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KhaiThácDữLiệuToolStripMenuItem1.Click
        kttrai.ShowDialog()
    End Sub
End Class
