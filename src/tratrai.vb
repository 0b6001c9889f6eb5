Imports System.Data.OleDb

''' <summary>
''' Lists every prison in dstrai, by code and with no filter, and returns the chosen one's code and
''' name in _xgiatri and _xten.
''' </summary>
Public Class tratrai

    Private Sub tratrai_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim con As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        con.ConnectionString = _fchung
        da = New OleDbDataAdapter("select ma, ten from dstrai order by ma", con)
        da.Fill(dt)
        da.Dispose()
        dluoi.DataSource = dt
    End Sub

    ''' <summary>
    ''' This is the same hand-off as in tracuu. The current row's ma and ten are written only when a
    ''' row is current, and the form closes either way.
    ''' </summary>
    Private Sub bchon_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bchon.Click, dluoi.CellDoubleClick
        If dluoi.CurrentRow IsNot Nothing Then
            _xgiatri = dluoi.CurrentRow.Cells("ma").Value.ToString
            _xten = dluoi.CurrentRow.Cells("ten").Value.ToString
        End If
        Me.Close()
    End Sub

    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
