' Runs a form for browsing and editing the rows of the table named by _bang, whose numbered
' columns dN are shown in textboxes selected by two index ranges, _trai1.._trai2 and
' _trai3.._trai4. On load the form fills ds from the connection string _fdata, and ShowData copies
' row CurrentRow into dv, Tid and the textboxes. Navigation, search and grid selection all move
' CurrentRow and then call ShowData. Bghi_Click inserts when Tid is empty and updates by id
' otherwise. Bghi_Click and Bxoa_Click re-read the whole table into ds after every write, so row
' positions always refer to the freshly loaded rows.
Imports System.Data.OleDb
Partial Public Class ftrai
    Inherits System.Windows.Forms.Form

    Private Sub nhap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim da As OleDbDataAdapter = New OleDbDataAdapter()
        Dim i As Integer
        Dim ci As Integer
        Dim cntrl As Control
        Dim cntrl1 As Control
        ' The caption is chosen from the first two characters of _bang; any other prefix keeps the
        ' designer caption.
        If Mid(_bang, 1, 2) = "hd" Then Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then Text = "Thống kê cấp tỉnh + huyện"
        dv.Text = ""
        ' Textbox numbers run on without a gap across both ranges. With _trai1=1, _trai2=5,
        ' _trai3=10 and _trai4=12, D1..D5 use label/textbox 1..5 and D10..D12 use 6..8. Lookup by
        ' name through Controls ignores case, so "textbox1" finds TextBox1.
        For i = _trai1 To _trai2
            Me.Controls("label" & (i - _trai1 + 1).ToString()).Text = "D" & i
            Me.Controls("textbox" & (i - _trai1 + 1).ToString()).Text = ""
        Next i
        For i = _trai3 To _trai4
            ' Offset by the size of the first range (_trai2 - _trai1 + 1) plus one; with the
            ' numbers above, i=10 gives 10-10+5-1+2 = 6.
            ci = i - _trai3 + _trai2 - _trai1 + 2
            Me.Controls("label" & ci.ToString()).Text = "D" & i
            Me.Controls("textbox" & ci.ToString()).Text = ""
        Next i

        ' Only textboxes whose names start with "TextBox" get the digit filter, so dv and Tid
        ' accept any text.
        For Each cntrl In Me.Controls
            If TypeOf cntrl Is TextBox Then
                If Mid(cntrl.Name, 1, 7) = "TextBox" Then
                    AddHandler cntrl.KeyPress, AddressOf txt_KeyPress
                End If
            End If
        Next cntrl

        For Each cntrl1 In Me.Controls
            If TypeOf cntrl1 Is TextBox Then
                If Mid(cntrl1.Name, 1, 7) = "TextBox" Then
                    AddHandler cntrl1.KeyPress, AddressOf txt_KeyPress
                End If
            End If
        Next cntrl1

        con.ConnectionString = _fdata
        CurrentRow = 0
        con.Open()
        ' The table is read into ds under the name _bang, and every later method reads
        ' ds.Tables(_bang).
        da = New OleDbDataAdapter("SELECT * FROM " + _bang, con)
        da.Fill(ds, _bang)
        da.Dispose()

        ShowData(CurrentRow)
        con.Close()
    End Sub

    ''' <summary>
    ''' Copies row vitri into the form, reading column "d" &amp; i for each textbox. Any failure,
    ''' such as an index past the last row or a missing column, is only shown in a message box. An
    ''' empty table clears every field instead.
    ''' </summary>
    Private Sub ShowData(ByVal vitri As Integer)
        Dim i, j As Integer
        If ds.Tables(_bang).Rows.Count > 0 Then
            Try
                dv.Text = ds.Tables(_bang).Rows(vitri)("dv").ToString
                Tid.Text = ds.Tables(_bang).Rows(vitri)("id").ToString
                For i = _trai1 To _trai2
                    Me.Controls("textbox" & (i - _trai1 + 1).ToString()).Text = ds.Tables(_bang).Rows(vitri)("d" & i.ToString()).ToString
                Next i
                For i = _trai3 To _trai4
                    j = i - _trai3 + _trai2 - _trai1 + 2
                    Me.Controls("textbox" & j.ToString()).Text = ds.Tables(_bang).Rows(vitri)("d" & i.ToString()).ToString
                Next i
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            dv.Text = Nothing
            Tid.Text = Nothing
            For i = _trai1 To _trai2
                Me.Controls("textbox" & (i - _trai1 + 1).ToString()).Text = Nothing
            Next i
            For i = _trai3 To _trai4
                j = i - _trai3 + _trai2 - _trai1 + 2
                Me.Controls("textbox" & j.ToString()).Text = Nothing
            Next i
        End If
    End Sub

    Private Sub ExitNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitnow.Click
        ' An empty Tid means an unsaved new entry, so it is saved before closing. Bghi_Click
        ' writes nothing when dv is empty.
        If Tid.Text = Nothing Then
            Bghi_Click(sender, e)
        End If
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
        If CurrentRow <> 0 Then
            CurrentRow = CurrentRow - 1
            ShowData(CurrentRow)
        Else
            MsgBox("Bản ghi đầu!")
        End If
    End Sub

    Private Sub Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Forward.Click
        ' The last valid index is Count - 1, so the position never moves past the final row.
        If CurrentRow = ds.Tables(_bang).Rows.Count - 1 Then
            MsgBox("Bản ghi cuối!")
        Else
            CurrentRow = CurrentRow + 1
            ShowData(CurrentRow)
        End If
    End Sub

    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last.Click
        CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub nhap_down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter and Down move focus forward, and Up moves it back with Shift+Tab. SuppressKeyPress
        ' stops the original key from also reaching the focused control.
        If e.KeyData = Keys.Return Or e.KeyData = Keys.Down Or e.KeyData = Keys.Up Then
            e.SuppressKeyPress = True
            If e.KeyData = Keys.Up Then
                SendKeys.Send("+{TAB}")
            Else
                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Backspace and characters for which Char.IsNumber is true pass through; any other key is
        ' marked Handled and dropped.
        If e.KeyChar <> ControlChars.Back Then
            If Char.IsNumber(e.KeyChar) Then
            Else
                e.Handled = True
            End If
        End If
    End Sub
    'Bghi
    Private Sub Bghi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bghi.Click
        Dim ssql As String
        Dim i As Integer
        Dim j As Integer
        Dim k1 As Integer
        Dim k2 As Integer
        Dim cm As OleDbCommand = New OleDbCommand()
        Dim da As OleDbDataAdapter = New OleDbDataAdapter()
        ' Nothing is written unless dv has a value. An empty Tid selects the insert branch,
        ' otherwise the row with that id is updated.
        If dv.Text <> Nothing Then
            If Tid.Text = Nothing Then 'Nhập mới
                cm.Parameters.AddWithValue("@dv", dv.Text)
                ' Builds the column list and the placeholders in the same order. For _trai1=1,
                ' _trai2=2, _trai3=5, _trai4=5 the result is "insert into T (dv,d1,d2,d5)
                ' values(?,?,?,?)". OleDb binds ? by position, so parameters must be added in
                ' exactly this order, and their names do not matter.
                ssql = "insert into " + _bang + " (dv"
                For k1 = _trai1 To _trai2
                    ssql = ssql + ",d" + k1.ToString
                Next k1
                For k1 = _trai3 To _trai4
                    ssql = ssql + ",d" + k1.ToString
                Next k1
                ssql = ssql + ") values(?"
                For k1 = _trai1 To _trai2
                    ' Empty fields are stored as "0", and the "0" is also written back into the
                    ' textbox so the form matches what is saved.
                    If String.IsNullOrEmpty(Me.Controls("textbox" & (k1 - _trai1 + 1).ToString()).Text) Then
                        Me.Controls("textbox" & (k1 - _trai1 + 1).ToString()).Text = "0"
                    End If
                    ssql = ssql + ",?"
                    cm.Parameters.AddWithValue("@d" + k1.ToString, Me.Controls("textbox" & (k1 - _trai1 + 1).ToString()).Text)
                Next k1
                For k1 = _trai3 To _trai4
                    k2 = k1 - _trai3 + _trai2 - _trai1 + 2
                    If String.IsNullOrEmpty(Me.Controls("textbox" & k2.ToString()).Text) Then
                        Me.Controls("textbox" & k2.ToString()).Text = "0"
                    End If
                    ssql = ssql + ",?"
                    cm.Parameters.AddWithValue("@d" + k1.ToString, Me.Controls("textbox" & k2.ToString()).Text)
                Next k1
                ssql = ssql + ")"
                con.Open()
                Try
                    cm.CommandText = ssql
                    cm.Connection = con
                    cm.ExecuteNonQuery()
                    cm.Dispose()
                    ds.Dispose()
                    da.Dispose()
                    ds.Clear()
                    ' The table is reloaded so the new row, with its id, is present in ds.
                    da = New OleDbDataAdapter("SELECT * FROM " + _bang, con)
                    da.Fill(ds, _bang)
                    da.Dispose()
                Finally
                    con.Close()
                End Try
                ' Shows the last row of the reloaded table, which becomes the current row.
                CurrentRow = ds.Tables(_bang).Rows.Count - 1
                ShowData(CurrentRow)
            Else 'Cap nhat
                cm.Parameters.AddWithValue("@dv", dv.Text)
                ' The update follows the same positional rule: dv first, the dN values in range
                ' order, and the id added last for the where clause. Comparing a string with
                ' Nothing in VB also matches "".
                ssql = "update " & _bang & " set dv=?"
                For i = _trai1 To _trai2
                    If Me.Controls("textbox" & (i - _trai1 + 1).ToString()).Text = Nothing Then
                        Me.Controls("textbox" & (i - _trai1 + 1).ToString()).Text = "0"
                    End If
                    ssql = ssql + ",d" + i.ToString + "=?"
                    cm.Parameters.AddWithValue("@d" + i.ToString, Me.Controls("textbox" & (i - _trai1 + 1).ToString()).Text)
                Next i
                For i = _trai3 To _trai4
                    j = i - _trai3 + _trai2 - _trai1 + 2
                    If Me.Controls("textbox" & j.ToString()).Text = Nothing Then
                        Me.Controls("textbox" & j.ToString()).Text = "0"
                    End If
                    ssql = ssql + ",d" + i.ToString + "=?"
                    cm.Parameters.AddWithValue("@d" + i.ToString, Me.Controls("textbox" & j.ToString()).Text)
                Next i
                ssql = ssql + " where id=?"
                cm.Parameters.AddWithValue("@id", Tid.Text)
                con.Open()
                Try
                    cm.CommandText = ssql
                    cm.Connection = con
                    cm.ExecuteNonQuery()
                    cm.Dispose()
                    ds.Dispose()
                    da.Dispose()
                    ds.Clear()
                    da = New OleDbDataAdapter("SELECT * FROM " + _bang, con)
                    da.Fill(ds, _bang)
                    da.Dispose()
                Finally
                    con.Close()
                End Try
                ' CurrentRow is kept, so the row at the same index of the reloaded table is shown.
                ShowData(CurrentRow)
            End If
        End If
    End Sub

    Private Sub dv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dv.TextChanged
        ' The trimmed result of htracuu for the current dv text is shown in Ltendv on every edit.
        Ltendv.Text = htracuu(dv.Text, _fchung, "dstrai", "1=1").Trim
    End Sub

    Private Sub dv_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dv.Validating
        Dim i As Integer
        Dim j As Integer
        ' A blank or whitespace-only dv opens tratrai modally, and dv then takes whatever _xgiatri
        ' holds after the dialog closes.
        If dv.Text.Trim = Nothing Then
            _xgiatri = ""
            tratrai.ShowDialog()
            dv.Text = _xgiatri
        Else
            Ltendv.Text = htracuu(dv.Text, _fchung, "dstrai", "1=1").Trim
            ' An empty lookup result cancels validation, which keeps focus in dv until a value
            ' gives a non-empty result.
            If Ltendv.Text = Nothing Then
                MsgBox("Nhập không đúng đơn vị!")
                e.Cancel = True
            End If
            j = ds.Tables(_bang).Rows.Count
            For i = 0 To j - 1
                ' Stored codes are right-trimmed before comparison, and the record's own row is
                ' skipped. A duplicate only triggers a warning and does not block the entry.
                If RTrim(ds.Tables(_bang).Rows(i)("dv").ToString()) = dv.Text And ds.Tables(_bang).Rows(i)("id").ToString() <> Tid.Text Then
                    MsgBox("Đơn vị này đã nhập rồi!")
                End If
            Next i
        End If
    End Sub

    Private Sub Bshowdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bshowdata.Click
        ' The grid is only offered when there are rows and the shown record has been saved, that
        ' is, when Tid is set.
        If (ds.Tables(_bang).Rows.Count > 0 And Tid.Text <> Nothing) Then
            dluoi.DataSource = ds.Tables(_bang)
            thung.Visible = True
            dluoi.Focus()
        Else
            MsgBox("Không có dữ liệu hoặc chưa ghi lại thông tin")
        End If
    End Sub

    Private Sub bthungt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bthungt.Click
        ' The selected grid row's DataRow, found in the table since the grid may be sorted,
        ' becomes the form's current row.
        CurrentRow = ds.Tables(_bang).Rows.IndexOf(CType(dluoi.CurrentRow.DataBoundItem, DataRowView).Row)
        ShowData(CurrentRow)
        thung.Visible = False
    End Sub

    Private Sub Bthem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bthem.Click
        Dim i As Integer
        Dim j As Integer
        ' Any unsaved entry is saved first. The fields are then cleared, and the empty Tid marks
        ' the next save as an insert.
        If Tid.Text = Nothing Then
            Bghi_Click(sender, e)
        End If
        dv.Clear()
        Tid.Clear()
        For i = _trai1 To _trai2
            Me.Controls("textbox" & (i - _trai1 + 1).ToString()).Text = Nothing
        Next i
        For i = _trai3 To _trai4
            j = i - _trai3 + _trai2 - _trai1 + 2
            Me.Controls("textbox" & j.ToString()).Text = Nothing
        Next i
        dv.Select()
        Tid.Text = Nothing
    End Sub

    Private Sub Bxoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bxoa.Click
        Dim ssql As String
        Dim cm As OleDbCommand = New OleDbCommand()
        Dim da As OleDbDataAdapter = New OleDbDataAdapter()
        ' Deletes by id and reloads the table, then shows row 0, or clears the form if no rows
        ' remain.
        If Tid.Text <> Nothing Then
            ssql = "delete from " & _bang & " where id=?"
            con.Open()
            cm = New OleDbCommand(ssql, con)
            cm.Parameters.AddWithValue("@id", Tid.Text)
            cm.ExecuteNonQuery()
            cm.Dispose()
            ds.Dispose()
            da.Dispose()
            ds.Clear()
            MsgBox("Một bản ghi đã bị xoá!")
            da = New OleDbDataAdapter("SELECT * FROM " + _bang, con)
            da.Fill(ds, _bang)
            da.Dispose()
            con.Close()
            CurrentRow = 0
            ShowData(CurrentRow)
        End If

    End Sub

    Private Sub Btim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btim.Click
        Dim dvs As String
        Dim slg, i As Integer
        Dim flag As Boolean
        ' InputBox returns an empty string on Cancel, and that value is searched for like any
        ' other code.
        dvs = InputBox("Nhập mã đơn vị", "Tìm đơn vị", "")
        slg = ds.Tables(_bang).Rows.Count
        flag = False
        ' Linear scan comparing each right-trimmed stored dv with the input exactly; the first
        ' match becomes the current row.
        For i = 0 To slg - 1
            If RTrim(ds.Tables(_bang).Rows(i)("dv").ToString()) = dvs Then
                CurrentRow = i
                ShowData(CurrentRow)
                flag = True
                Exit For
            End If
        Next i
        If flag = False Then
            MsgBox("Không thấy đơn vị có mã này!")
        End If
    End Sub
End Class
