''' <summary>
''' Drives the main form's combined-report menu item and the bctrai form, then checks the parameters
''' and summed rows in the viewer's text lines.
''' </summary>
Public Class ChinhTest
    Public Sub New()
        CSDL.Tao()
    End Sub

    <Fact>
    Public Sub TwoLevelReportCombinesBothLevelsAndPrisons()
        CSDL.Chay(CSDL.Data, "insert into tdata1 (dv, d1) values ('50', 3); insert into hdata1 (dv, d1) values ('01', 4);" &
                  "insert into traigiam (dv, d300) values ('T1', 6)")
        Dim forms = Global.b7.My.MyProject.Forms
        ' HopThoai closes the message box that the menu action shows. The report lands in the
        ' program's default baocao instance, read just below.
        HopThoai.Dong(Sub() forms.Chinh.InBáoCáoTổngHợpToolStripMenuItem.PerformClick())
        Dim dong As String() = forms.baocao.ReportViewer1.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Assert.Contains("capbaocao: hai cấp", dong)
        Assert.Contains("1" & vbTab & "7", dong)
        ' Prison T1's d300 value of 6 appears as row 300, so the combined report takes in traigiam
        ' as well as both unit levels.
        Assert.Contains("300" & vbTab & "6", dong)
    End Sub

    <Fact>
    Public Sub BctraiReportsOnePrison()
        CSDL.Chay(CSDL.Data, "insert into traigiam (dv, d289, d371) values ('T1', 2, 1), ('T2', 3, 5)")
        Dim f As New bctrai
        f.Show()
        ' Only prison T2 is reported, so its 3 and 5 appear and T1's 2 and 1 do not.
        f.Ttrai.Text = "T2"
        f.btonghop.PerformClick()
        Dim dong As String() = f.ReportViewer1.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Assert.Contains("289" & vbTab & "3", dong)
        Assert.Contains("371" & vbTab & "5", dong)
        f.Dispose()
    End Sub
End Class
