Imports System.Data.OleDb
Partial Public Class fnhap2
    Inherits System.Windows.Forms.Form

    ' Part II: TextBox i and Label i show column "d" & (i + _struongp1), for i from 1 to
    ' _struongp2 - _struongp1.
    Private ds As New DataSet
    ''' <summary>
    ''' Index into ds.Tables(_bang).Rows of the record on screen; navigation, find, save, delete and
    ''' grid selection all set it, and ShowData reads it.
    ''' </summary>
    Private CurrentRow As Integer
    ''' <summary>
    ''' Shared connection, opened only around each load, save or delete and closed again afterwards.
    ''' </summary>
    Private con As New OleDbConnection

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the title from the first two letters of _bang, clears the Part II boxes and makes them
    ''' digit-only, then loads the whole table into ds and shows row 0.
    ''' </summary>
    Private Sub nhap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim da As New OleDbDataAdapter
        If Mid(_bang, 1, 2) = "hd" Then Me.Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Me.Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then Me.Text = "Thống kê cấp tỉnh + huyện"
        Me.dv.Text = ""
        Dim i As Integer
        ' For example, with _struongp1 = 2 and _struongp2 = 5 this runs three times, labelling
        ' boxes 1 to 3 as D3, D4 and D5.
        For i = 1 To _struongp2 - _struongp1
            Me.Controls("label" & i.ToString).Text = "D" & (i + _struongp1)
            Me.Controls("textbox" & i.ToString).Text = ""
        Next
        Dim c As Control
        For Each c In Me.Controls
            If TypeOf c Is TextBox Then
                ' Mid here compares case by case under the default text comparison, so only boxes
                ' whose names start with exactly "TextBox" get the digit filter.
                If Mid(c.Name, 1, 7) = "TextBox" Then
                    AddHandler c.KeyPress, New KeyPressEventHandler(AddressOf txt_KeyPress)
                End If
            End If
        Next
        con.ConnectionString = _fdata
        CurrentRow = 0
        con.Open()
        da = New OleDbDataAdapter("SELECT * FROM " & _bang, con)
        da.Fill(ds, _bang)
        da.Dispose()
        ShowData(CurrentRow)
        con.Close()
    End Sub

    ''' <summary>
    ''' Copies row vitri into dv, Tid and the numbered boxes; box i takes column "d" &amp; (i +
    ''' _struongp1). An empty table blanks every field instead.
    ''' </summary>
    Private Sub ShowData(ByVal vitri As Integer)
        Dim i As Integer
        If ds.Tables(_bang).Rows.Count > 0 Then
            Try
                dv.Text = ds.Tables(_bang).Rows(vitri).Item("dv").ToString
                Tid.Text = ds.Tables(_bang).Rows(vitri).Item("id").ToString
                For i = 1 To _struongp2 - _struongp1
                    Me.Controls("textbox" & i.ToString).Text = ds.Tables(_bang).Rows(vitri).Item("d" & (i + _struongp1).ToString).ToString
                Next
            Catch ex As Exception
                ' A bad index or a missing column is reported in a message box, and the boxes
                ' filled so far keep their new text.
                MsgBox(ex.Message)
            End Try
        Else
            dv.Text = Nothing
            Tid.Text = Nothing
            For i = 1 To _struongp2 - _struongp1
                Me.Controls("textbox" & i.ToString).Text = Nothing
            Next
        End If
    End Sub

    Private Sub ExitNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitnow.Click
        ' A record that was never saved (empty Tid) is written before closing; Bghi_Click itself
        ' skips the write if dv is empty.
        If Tid.Text = Nothing Then Call Bghi_Click(sender, e)
        ds.Dispose()
        ds.Clear()
        con.Close()
        Me.Close()
    End Sub

    Private Sub First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles First.Click
        CurrentRow = 0
        ShowData(CurrentRow)
    End Sub

    Private Sub Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Previous.Click
        ' At row 0 the position stays put and only a notice is shown.
        If CurrentRow <> 0 Then
            CurrentRow -= 1
            ShowData(CurrentRow)
        Else
            MsgBox("Bản ghi đầu!")
        End If
    End Sub

    Private Sub Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Forward.Click
        If CurrentRow = ds.Tables(_bang).Rows.Count - 1 Then
            MsgBox("Bản ghi cuối!")
        Else
            CurrentRow += 1
            ShowData(CurrentRow)
        End If
    End Sub

    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last.Click
        ' On an empty table this gives -1, but ShowData then just clears the fields because it
        ' checks the row count first.
        CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub nhap_down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter and Down move to the next control and Up to the previous one; suppressing the key
        ' keeps it from also reaching the focused control.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Or e.KeyData = Keys.Up Then
            e.SuppressKeyPress = True
            If e.KeyData = Keys.Up Then
                SendKeys.Send("+{TAB}")
            Else
                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Backspace and any character Char.IsNumber accepts pass through; everything else is
        ' dropped, including a decimal point or minus sign.
        If e.KeyChar <> ControlChars.Back Then
            If Char.IsNumber(e.KeyChar) Then
            Else
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the form to the table and then reloads ds. Example with _bang = "hd1", _struongp1 =
    ''' 2, _struongp2 = 4: "insert into hd1 (dv,d3,d4) values(?,?,?)" or "update hd1 set
    ''' dv=?,d3=?,d4=? where id=?".
    ''' </summary>
    Private Sub Bghi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bghi.Click
        Dim com As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim sqll As String
        Dim i As Integer
        ' Nothing is saved while the unit code is empty.
        If dv.Text <> Nothing Then
            ' Empty boxes are saved as 0. An empty Tid inserts a new row, otherwise the row with that
            ' id is updated; dv comes first and id last, as the ? marks are bound by position.
            For i = 1 To _struongp2 - _struongp1
                If String.IsNullOrEmpty(Me.Controls("textbox" & i.ToString).Text) Then Me.Controls("textbox" & i.ToString).Text = "0"
            Next
            If Tid.Text = Nothing Then
                sqll = "insert into " & _bang & " (dv"
                For i = _struongp1 + 1 To _struongp2
                    sqll = sqll & ",d" & i.ToString
                Next
                sqll = sqll & ") values(?"
                For i = _struongp1 + 1 To _struongp2
                    sqll = sqll & ",?"
                Next
                sqll = sqll & ")"
            Else
                sqll = "update " & _bang & " set dv=?"
                For i = _struongp1 + 1 To _struongp2
                    sqll = sqll & ",d" & i.ToString & "=?"
                Next
                sqll = sqll & " where id=?"
            End If
            con.Open()
            Try
                com = New OleDbCommand(sqll, con)
                com.Parameters.AddWithValue("@dv", dv.Text)
                For i = 1 To _struongp2 - _struongp1
                    com.Parameters.AddWithValue("@d" & (i + _struongp1).ToString, Me.Controls("textbox" & i.ToString).Text)
                Next
                ' The id parameter is added only for an update, matching the extra ? in the where
                ' clause.
                If Tid.Text <> Nothing Then com.Parameters.AddWithValue("@id", Tid.Text)
                com.ExecuteNonQuery()
                com.Dispose()
                ds.Dispose()
                da.Dispose()
                ' ds is emptied before the refill, so the reloaded rows do not land on top of the
                ' old ones.
                ds.Clear()
                da = New OleDbDataAdapter("SELECT * FROM " & _bang, con)
                da.Fill(ds, _bang)
                da.Dispose()
            Finally
                ' The connection is closed even when the command throws; the exception still
                ' propagates, and the fields are then not redisplayed.
                con.Close()
            End Try
            ' A new row is shown, and becomes the current row, as the last row of the reloaded table.
            If Tid.Text = Nothing Then CurrentRow = ds.Tables(_bang).Rows.Count - 1
            ' After an update CurrentRow is unchanged, so the row at the same index of the
            ' reloaded table is shown.
            ShowData(CurrentRow)
        End If
    End Sub

    Private Sub dv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dv.TextChanged
        ' Tables whose name starts with "t" look up unit names under the condition val(dv.ma)>=50;
        ' all others use val(dv.ma)<50.
        If Mid(_bang, 1, 1) = "t" Then
            Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "val(dv.ma)>=50").Trim
        Else
            Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "val(dv.ma)<50").Trim
        End If
    End Sub

    Private Sub dv_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dv.Validating
        Dim slg, i As Integer
        ' A blank code opens the tracuu dialog, which hands its choice back through _xgiatri.
        If dv.Text.Trim = Nothing Then
            _xgiatri = ""
            tracuu.ShowDialog()
            dv.Text = _xgiatri
        Else
            If Mid(_bang, 1, 1) = "t" Then
                Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "val(dv.ma)>=50").Trim
            Else
                Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "val(dv.ma)<50").Trim
            End If
            If Ltendv.Text = Nothing Then
                MsgBox("Nhập không đúng đơn vị!")
                ' An unknown code cancels validation, so focus stays in dv until it is corrected.
                e.Cancel = True
            End If
            ' The duplicate check only warns and does not cancel. It compares each right-trimmed
            ' stored code with dv.Text and ignores the row whose id matches Tid.
            slg = ds.Tables(_bang).Rows.Count
            For i = 0 To slg - 1
                If RTrim(ds.Tables(_bang).Rows(i).Item("dv").ToString) = dv.Text And ds.Tables(_bang).Rows(i).Item("id").ToString <> Tid.Text Then
                    MsgBox("Đơn vị này đã nhập rồi!")
                End If
            Next
        End If
    End Sub

    Private Sub Bshowdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bshowdata.Click
        ' The grid opens only if the table has rows and the current record has been saved, meaning
        ' Tid is set.
        If ds.Tables(_bang).Rows.Count > 0 And Tid.Text <> Nothing Then
            dluoi.DataSource = ds.Tables(_bang)
            thung.Visible = True
            dluoi.Focus()
        Else
            MsgBox("Không có dữ liệu hoặc chưa ghi lại thông tin")
        End If
    End Sub

    Private Sub bthungt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bthungt.Click
        ' The grid's selection is mapped back to its position in the table through the underlying
        ' DataRow, so the index stays correct even if the grid is sorted.
        CurrentRow = ds.Tables(_bang).Rows.IndexOf(CType(dluoi.CurrentRow.DataBoundItem, DataRowView).Row)
        ShowData(CurrentRow)
        thung.Visible = False
    End Sub

    Private Sub Bthem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bthem.Click
        ' A pending new record is saved first, then the fields are cleared; an empty Tid marks the
        ' next save as an insert.
        If Tid.Text = Nothing Then Call Bghi_Click(sender, e)
        dv.Clear()
        Tid.Clear()
        Dim i As Integer
        For i = 1 To _struongp2 - _struongp1
            Me.Controls("textbox" & i.ToString).Text = ""
        Next
        dv.Select()
        Tid.Text = Nothing
    End Sub

    Private Sub Bxoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bxoa.Click
        Dim com As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim sqll As String
        ' Only a saved record (Tid set) can be deleted. The table is then reloaded and the view
        ' returns to row 0.
        If Tid.Text <> Nothing Then
            sqll = "delete from " & _bang & " where id=?"
            con.Open()
            com = New OleDbCommand(sqll, con)
            com.Parameters.AddWithValue("@id", Tid.Text)
            com.ExecuteNonQuery()
            com.Dispose()
            ds.Dispose()
            da.Dispose()
            ds.Clear()
            MsgBox("Một bản ghi đã bị xoá!")
            da = New OleDbDataAdapter("SELECT * FROM " & _bang, con)
            da.Fill(ds, _bang)
            da.Dispose()
            con.Close()
            CurrentRow = 0
            ShowData(CurrentRow)
        End If
    End Sub

    Private Sub Btim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btim.Click
        Dim str As String
        Dim i, slg As Integer
        str = InputBox("Nhập mã đơn vị", "Tìm đơn vị")
        slg = ds.Tables(_bang).Rows.Count
        Dim tim As Boolean = False
        ' Linear scan over right-trimmed codes; the first match becomes the current row.
        For i = 0 To slg - 1
            If RTrim(ds.Tables(_bang).Rows(i).Item("dv").ToString) = str Then
                CurrentRow = i
                ShowData(CurrentRow)
                tim = True
                Exit For
            End If
        Next
        If Not tim Then MsgBox("Không thấy đơn vị có mã này!")
    End Sub
End Class
