Imports System.Data.OleDb
Module Module1
    Public _bieu As String = "07"
    ' Part I is d1.._struongp1, part II is _struongp1+1.._struongp2.
    Public _struongp1 As Integer = 167
    Public _struongp2 As Integer = 408
    ' The prison fields of ftrai: d_trai1..d_trai2 and d_trai3..d_trai4, inside part II.
    Public _trai1 As Integer = 289
    Public _trai2 As Integer = 326
    Public _trai3 As Integer = 371
    Public _trai4 As Integer = 408
    ' Set by batdau when the program starts.
    Public _thumuc, _fchung, _fdata As String
    Public _xcoquan, _xtendonvi, _xdiadanh, _tgthongke, _lapbieu2, _lanhdao2, _tlapbieu2, _tlanhdao2 As String
    ' Set by the callers before a form opens.
    Public _bang, _bquitac As String
    ' Set by the lookups tracuu and tratrai: the chosen code and its name.
    Public _xgiatri, _xten As String

    ' The name (ten) of the row of bang whose code (ma) is ma and that meets dieukien; "" when none.
    Public Function htracuu(ByVal ma As String, ByVal ketnoi As String, ByVal bang As String, ByVal dieukien As String) As String
        Dim con As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        con.ConnectionString = ketnoi
        da = New OleDbDataAdapter("select ten from " & bang & " where ma=? and " & dieukien, con)
        da.SelectCommand.Parameters.AddWithValue("@ma", ma)
        da.Fill(dt)
        da.Dispose()
        If dt.Rows.Count = 0 Then Return ""
        Return dt.Rows(0).Item("ten").ToString
    End Function

    ' The rows that sql (with a column "ten") reads from data.mdb, with ten set to each unit's name
    ' in bangten of chung.mdb.
    Public Function dsdonvi(ByVal sql As String, ByVal bangten As String) As DataTable
        Dim con As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        con.ConnectionString = _fdata
        da = New OleDbDataAdapter(sql, con)
        da.Fill(dt)
        da.Dispose()
        For Each r As DataRow In dt.Rows
            r("ten") = htracuu(r("dv").ToString, _fchung, bangten, "1=1")
        Next
        Return dt
    End Function

    ' Sums of d{tu}..d{den} over all rows of bang into "nen" & _bieu.
    Public Sub tbaocao(ByVal bang As String, ByVal tu As Integer, ByVal den As Integer)
        tonghop(bang, tu, den, "nen" & _bieu, "")
    End Sub

    ' The same into "nen" & _bieu & "trai", over the rows of prison trai, or all rows when it is empty.
    Public Sub tbctrai(ByVal bang As String, ByVal tu As Integer, ByVal den As Integer, ByVal trai As String)
        tonghop(bang, tu, den, "nen" & _bieu & "trai", trai)
    End Sub

    ' The rows of dich with stt between tu and den are replaced by one row per column: stt is the
    ' column number and sl the sum.
    Private Sub tonghop(ByVal bang As String, ByVal tu As Integer, ByVal den As Integer, ByVal dich As String, ByVal trai As String)
        Dim con As New OleDbConnection
        Dim cm As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        Dim sqll As String = "select 0"
        Dim i As Integer
        For i = tu To den
            sqll = sqll & ",sum(d" & i.ToString & ")"
        Next
        sqll = sqll & " from " & bang
        con.ConnectionString = _fdata
        If trai = "" Then
            da = New OleDbDataAdapter(sqll, con)
        Else
            da = New OleDbDataAdapter(sqll & " where dv=?", con)
            da.SelectCommand.Parameters.AddWithValue("@dv", trai)
        End If
        da.Fill(dt)
        da.Dispose()
        con.ConnectionString = _fchung
        con.Open()
        cm = New OleDbCommand("delete from " & dich & " where stt between ? and ?", con)
        cm.Parameters.AddWithValue("@tu", tu)
        cm.Parameters.AddWithValue("@den", den)
        cm.ExecuteNonQuery()
        For i = tu To den
            cm = New OleDbCommand("insert into " & dich & " (stt, sl) values(?,?)", con)
            cm.Parameters.AddWithValue("@stt", i)
            ' The sum over no rows is empty, and is stored as 0.
            If IsDBNull(dt.Rows(0).Item(i - tu + 1)) Then cm.Parameters.AddWithValue("@sl", 0) Else cm.Parameters.AddWithValue("@sl", dt.Rows(0).Item(i - tu + 1))
            cm.ExecuteNonQuery()
        Next
        cm.Dispose()
        con.Close()
    End Sub

    ' Empties dich, then copies into it every row of bang1, bang2 and, unless empty, bang3 (all
    ' columns but id).
    Public Sub cong2cap(ByVal dich As String, ByVal bang1 As String, ByVal bang2 As String, ByVal bang3 As String)
        Dim con As New OleDbConnection
        Dim cm As OleDbCommand
        Dim da As OleDbDataAdapter
        Dim dt As New DataTable
        Dim cot As String = "dv"
        Dim bang As String
        con.ConnectionString = _fdata
        con.Open()
        da = New OleDbDataAdapter("select * from " & dich & " where 1=0", con)
        da.Fill(dt)
        da.Dispose()
        For Each c As DataColumn In dt.Columns
            If c.ColumnName <> "id" And c.ColumnName <> "dv" Then cot = cot & "," & c.ColumnName
        Next
        cm = New OleDbCommand("delete from " & dich, con)
        cm.ExecuteNonQuery()
        For Each bang In New String() {bang1, bang2, bang3}
            If bang <> "" Then
                cm = New OleDbCommand("insert into " & dich & " (" & cot & ") select " & cot & " from " & bang, con)
                cm.ExecuteNonQuery()
            End If
        Next
        cm.Dispose()
        con.Close()
    End Sub
End Module
