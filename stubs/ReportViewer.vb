' Plain stand-in for the ReportViewer control (a report renderer, not rebuilt here). RefreshReport
' shows, as read-only text filling the control, the report file's name, each parameter as
' "name: value" and the rows of each data source's DataTable; a missing report file shows an error
' line instead. Only the members that the program calls are here.
Imports System.IO

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local
    End Enum

    Public Enum DisplayMode
        PrintLayout
    End Enum

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As String

        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Public Property ReportPath As String
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Friend Parameters As New List(Of ReportParameter)

        Public Sub SetParameters(ByVal ds As IEnumerable(Of ReportParameter))
            Parameters.AddRange(ds)
        End Sub
    End Class

    Public Class ReportViewer
        Inherits TextBox

        Public Property ProcessingMode As ProcessingMode
        Public Property LocalReport As New LocalReport

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = ScrollBars.Both
        End Sub

        Public Sub Reset()
            LocalReport = New LocalReport
            Text = ""
        End Sub

        Public Sub RefreshReport()
            If Not File.Exists(LocalReport.ReportPath) Then
                Text = "Không tìm thấy tệp báo cáo: " & LocalReport.ReportPath
                Return
            End If
            Dim sb As New Text.StringBuilder(Path.GetFileName(LocalReport.ReportPath.Replace("\", "/")) & vbCrLf)
            For Each p As ReportParameter In LocalReport.Parameters
                sb.AppendLine(p.Name & ": " & p.Value)
            Next
            For Each nguon As ReportDataSource In LocalReport.DataSources
                If TypeOf nguon.Value Is DataTable Then
                    For Each r As DataRow In CType(nguon.Value, DataTable).Rows
                        sb.AppendLine(String.Join(vbTab, r.ItemArray))
                    Next
                End If
            Next
            Text = sb.ToString
        End Sub

        Public Sub SetDisplayMode(ByVal mode As DisplayMode)
        End Sub
    End Class
End Namespace
