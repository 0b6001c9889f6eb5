Imports System.Data.OleDb

''' <summary>
''' Merges rows from a chosen .mdb file into the local data.mdb. Five tables are handled in turn:
''' the local rows of every received unit are deleted, then each received row is inserted under the
''' source table's columns without id. The label shows how many rows were inserted.
''' </summary>
Public Class nhandulieu

    Private Sub bchon_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bchon.Click
        Using dlg As New OpenFileDialog
            dlg.Filter = "Dữ liệu (*.mdb)|*.mdb|Tất cả (*.*)|*.*"
            If dlg.ShowDialog() = DialogResult.OK Then Ttep.Text = dlg.FileName
        End Using
    End Sub

    Private Sub bnhan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bnhan.Click
        Dim nguon As New OleDbConnection
        Dim con As New OleDbConnection
        Dim cm As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim sqll, cot As String
        Dim slg As Integer = 0
        If Ttep.Text.Trim = "" Then
            MsgBox("Chưa chọn tệp dữ liệu!")
            Exit Sub
        End If
        nguon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Ttep.Text.Trim
        con.ConnectionString = _fdata
        con.Open()
        For Each bang As String In New String() {"tdata1", "tdata2", "hdata1", "hdata2", "traigiam"}
            Dim dt As New DataTable
            ' Each of the five tables must exist in the chosen file, and its columns must also
            ' exist locally, because the same names are used on both sides.
            da = New OleDbDataAdapter("select * from " & bang, nguon)
            da.Fill(dt)
            da.Dispose()
            ' The received rows replace the local rows of the same units.
            For Each r As DataRow In dt.Rows
                ' All deletions run before any insert, so a unit that arrives in several rows
                ' keeps all of them rather than only the last.
                cm = New OleDbCommand("delete from " & bang & " where dv=?", con)
                cm.Parameters.AddWithValue("@dv", r("dv"))
                cm.ExecuteNonQuery()
            Next
            ' id is left out so that the local table gives its own ids; dv comes first and each
            ' column gets one ?.
            cot = "dv"
            sqll = "?"
            For Each c As DataColumn In dt.Columns
                If c.ColumnName <> "id" And c.ColumnName <> "dv" Then
                    cot = cot & "," & c.ColumnName
                    sqll = sqll & ",?"
                End If
            Next
            For Each r As DataRow In dt.Rows
                cm = New OleDbCommand("insert into " & bang & " (" & cot & ") values(" & sqll & ")", con)
                ' The parameters follow the order of cot, matching the ? positions, because OleDb
                ' binds by position.
                For Each c As String In cot.Split(","c)
                    cm.Parameters.AddWithValue("@" & c, r(c))
                Next
                cm.ExecuteNonQuery()
                ' The count covers rows from all five tables, not units.
                slg = slg + 1
            Next
        Next
        con.Close()
        Lketqua.Text = "Đã nhận " & slg & " bản ghi."
    End Sub

    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
