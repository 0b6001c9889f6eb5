Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

''' <summary>
''' Shows the statistics report for the current form, built from the nen table for _bieu in
''' chung.mdb in stt order and laid out by bcchuan.rdlc from that form's folder. Load sets the
''' signing line and then runs the same handler as the summarise button, so the report appears
''' without a click. The handler binds the rows as DataSet1 and fills the header parameters from the
''' module's shared strings, which batdau sets when the user confirms. Closing resets the viewer
''' before the form closes.
''' </summary>
Public Class baocao

    Private Sub baocao_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The date is always today's, written day/month/year after the place name.
        tngaybc.Text = _xdiadanh & ", ngày " & Date.Now.ToString("dd/MM/yyyy")
        ' The caller has already summed the data into nen07, so the report is shown at once.
        btonghop_Click(sender, e)
    End Sub

    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        ReportViewer1.Reset()
        Me.Close()
    End Sub

    Private Sub btonghop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btonghop.Click
        Dim cnn As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        cnn.ConnectionString = _fchung
        da = New OleDbDataAdapter("select * from nen" & _bieu & " order by stt", cnn)
        da.Fill(dt)
        ' Resetting first drops the previous report, so pressing the button again rebuilds the
        ' report with fresh data and parameters.
        ReportViewer1.Reset()
        ReportViewer1.ProcessingMode = Global.Microsoft.Reporting.WinForms.ProcessingMode.Local
        ReportViewer1.LocalReport.DataSources.Clear()
        ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("DataSet1", dt))
        ' With _bieu "07" this is the b07 subfolder of the program folder.
        ReportViewer1.LocalReport.ReportPath = _thumuc & "\b" & _bieu & "\bcchuan.rdlc"
        Dim listInfor As New List(Of ReportParameter)
        listInfor.Add(New ReportParameter("tieude", "THỐNG KÊ VIỆC THI HÀNH ÁN"))
        listInfor.Add(New ReportParameter("coquan", _xcoquan & " " & _xtendonvi))
        listInfor.Add(New ReportParameter("thoigian", _tgthongke))
        listInfor.Add(New ReportParameter("bieuso", "Biểu số " & _bieu & "/2019"))
        listInfor.Add(New ReportParameter("nguoilap", _lapbieu2))
        listInfor.Add(New ReportParameter("lanhdao", _lanhdao2))
        listInfor.Add(New ReportParameter("tnguoilap", _tlapbieu2))
        listInfor.Add(New ReportParameter("tlanhdao", _tlanhdao2))
        ' This reads the label that Load has already filled.
        listInfor.Add(New ReportParameter("ngayky", tngaybc.Text))
        ' The level comes from the first two letters of _bang.
        Dim capbc As String = ""
        ' When _bang starts with none of these prefixes, capbaocao is passed as an empty string.
        If Mid(_bang, 1, 2) = "td" Then capbc = "cấp tỉnh"
        If Mid(_bang, 1, 2) = "hd" Then capbc = "cấp huyện"
        If Mid(_bang, 1, 2) = "ha" Then capbc = "hai cấp"
        listInfor.Add(New ReportParameter("capbaocao", capbc))
        ReportViewer1.LocalReport.SetParameters(listInfor)
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        da.Dispose()
        dt.Dispose()
    End Sub
End Class
