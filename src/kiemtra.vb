Imports System.Data.OleDb

Public Class kiemtra

    Private Sub kiemtra_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim con As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim qt As New DataTable
        Dim kq As New DataTable
        kq.Columns.Add("dv")
        kq.Columns.Add("ten")
        kq.Columns.Add("stt")
        kq.Columns.Add("thongbao")
        con.ConnectionString = _fchung
        ' Rules are read in stt order, so the result grid lists failures grouped rule by rule in
        ' that order.
        da = New OleDbDataAdapter("select stt, bieuthuc, thongbao from " & _bquitac & " order by stt", con)
        da.Fill(qt)
        da.Dispose()
        ' Each rule is a condition that every row of _bang must meet; the rows that do not are listed.
        For Each r As DataRow In qt.Rows
            ' The rule's bieuthuc text is placed inside not (...) in the where clause, so it must
            ' be a valid SQL condition over _bang's columns; a rule that every row meets adds
            ' nothing.
            For Each loi As DataRow In dsdonvi("select dv, '' as ten from " & _bang & " where not (" & r("bieuthuc").ToString & ") order by dv", "dv").Rows
                ' A row that breaks two rules gets two result lines, one per rule.
                kq.Rows.Add(loi("dv"), loi("ten"), r("stt"), r("thongbao"))
            Next
        Next
        dluoi.DataSource = kq
        If kq.Rows.Count = 0 Then
            Lketqua.Text = "Không có đơn vị nào sai quy tắc kiểm tra."
        Else
            ' This counts rule and row pairs, so it can exceed the number of distinct dv values.
            Lketqua.Text = "Có " & kq.Rows.Count & " lỗi."
        End If
    End Sub

    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
