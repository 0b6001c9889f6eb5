' Builds a printable report from the nen07trai table after tbctrai has run for a code picked in a
' dialog. Button1 opens the tratrai dialog, which returns a code and a name through the shared
' _xgiatri and _xten values, shown in Ttrai and ctrai. btonghop passes that code to tbctrai, reads
' all rows of nen07trai through the _fchung connection and renders them in ReportViewer1 with
' header and signature parameters from shared settings and the form. Loading and closing the form
' both reset the viewer, so no earlier report stays shown.
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb

Public Class bctrai

    Private Sub bctrai_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Uses the day-first dd/MM/yyyy pattern; this text is later sent unchanged as the ngayky
        ' parameter.
        tngaybc.Text = _xdiadanh & ", ngày " & Date.Now.ToString("dd/MM/yyyy")
        ctrai.Text = ""
        Ttrai.Text = ""
        ReportViewer1.Reset()

    End Sub
    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        ReportViewer1.Reset()
        Me.Close()
    End Sub

    Private Sub btonghop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btonghop.Click
        _bang = "traigiam"
        ' tbctrai runs twice with the same table and code, first with _trai1/_trai2 and then with
        ' _trai3/_trai4; nen07trai is read only after both calls.
        tbctrai("traigiam", _trai1, _trai2, Ttrai.Text)
        tbctrai("traigiam", _trai3, _trai4, Ttrai.Text)
        Chinh.Lthongbao.Text = ""

        Dim cnn As New OleDbConnection
        cnn.ConnectionString = _fchung
        cnn.Open()
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable

        da = New OleDbDataAdapter("select * from nen07trai", cnn)
        Try
            da.Fill(dt)
            ReportViewer1.Reset()
            ReportViewer1.ProcessingMode = Global.Microsoft.Reporting.WinForms.ProcessingMode.Local
            ReportViewer1.LocalReport.DataSources.Clear()
            Dim rdatasource As New Microsoft.Reporting.WinForms.ReportDataSource
            ' The name "DataSet1" must match the dataset name inside the .rdlc file, or the report
            ' cannot bind its data.
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("DataSet1", dt))
            ReportViewer1.LocalReport.DataSources.Add(rdatasource)
            ' For _bieu "07" the path ends in "\b07\bcchuan.rdlc", so each value of _bieu needs
            ' its own folder under _thumuc.
            ReportViewer1.LocalReport.ReportPath = _thumuc & "\b" & _bieu & "\bcchuan.rdlc"
            Dim listInfor As New List(Of ReportParameter)
            Dim para1 As ReportParameter = Nothing
            para1 = New ReportParameter("tieude", "THỐNG KÊ VIỆC THI HÀNH ÁN TẠI TRẠI GIAM")
            listInfor.Add(para1)
            para1 = New ReportParameter("coquan", _xcoquan & " " & _xtendonvi)
            listInfor.Add(para1)
            para1 = New ReportParameter("thoigian", _tgthongke)
            listInfor.Add(para1)
            para1 = New ReportParameter("bieuso", "Biểu số " & _bieu & "/2019")
            listInfor.Add(para1)
            para1 = New ReportParameter("nguoilap", _lapbieu2)
            listInfor.Add(para1)
            para1 = New ReportParameter("lanhdao", _lanhdao2)
            listInfor.Add(para1)
            para1 = New ReportParameter("tnguoilap", _tlapbieu2)
            listInfor.Add(para1)
            para1 = New ReportParameter("tlanhdao", _tlanhdao2)
            listInfor.Add(para1)
            para1 = New ReportParameter("ngayky", tngaybc.Text)
            listInfor.Add(para1)
            para1 = New ReportParameter("capbaocao", ctrai.Text)
            listInfor.Add(para1)
            ' This is called after ReportPath is set, because parameter names are checked against
            ' the loaded report definition.
            ReportViewer1.LocalReport.SetParameters(listInfor)
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        Finally
            ' Runs whether filling or rendering throws, so the connection opened above is closed
            ' either way.
            da.Dispose()
            dt.Dispose()
            cnn.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If the dialog sets neither value, clearing them first leaves both boxes empty instead of
        ' showing an earlier choice.
        _xgiatri = ""
        _xten = ""
        tratrai.ShowDialog()
        Ttrai.Text = _xgiatri
        ctrai.Text = _xten
    End Sub
End Class
