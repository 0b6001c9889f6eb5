' Keeps records of one database table, whose name is in _bang, and lets the user page through them
' and edit them. On load the whole table is read into the DataSet ds. ShowData copies the row at
' index CurrentRow into dv, Tid and the numbered boxes TextBox1 to TextBox_struongp1, which map to
' columns d1 onward. The navigation buttons and the grid picker only move CurrentRow and call
' ShowData. Bghi_Click writes the boxes back, inserting when Tid is empty and updating by id
' otherwise. Every insert, update or delete opens con, runs its SQL, refills ds and closes con, so
' ds matches the table after each change.
Imports System.Data.OleDb
Partial Public Class fnhap1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These numbered labels and boxes are reached by name in the numbered loops once _struongp1 is
    ''' at least their number, and each box named TextBox gets the digit filter on load.
    ''' </summary>
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents Label160 As System.Windows.Forms.Label

    ''' <summary>
    ''' Holds one DataTable named by _bang, refilled after each write; CurrentRow is an index into
    ''' its Rows.
    ''' </summary>
    Private ds As New DataSet
    Private CurrentRow As Integer
    ''' <summary>
    ''' Stays closed between operations; each handler that touches the database opens it and closes
    ''' it again.
    ''' </summary>
    Private con As New OleDbConnection

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub nhap_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim da As New OleDbDataAdapter
        ' The title is chosen by the first two characters of _bang; any other prefix leaves the
        ' designer title.
        If Mid(_bang, 1, 2) = "hd" Then Me.Text = "Thống kê cấp huyện"
        If Mid(_bang, 1, 2) = "td" Then Me.Text = "Thống kê cấp tỉnh"
        If Mid(_bang, 1, 2) = "ha" Then Me.Text = "Thống kê cấp tỉnh + huyện"
        Me.dv.Text = ""
        Dim i As Integer
        ' Every numbered label and box from 1 to _struongp1 must sit directly on the form, because
        ' the Controls lookup by name does not search containers; it ignores case, so "label1"
        ' finds Label1.
        For i = 1 To _struongp1
            Me.Controls("label" & i.ToString).Text = "D" & i
            Me.Controls("textbox" & i.ToString).Text = ""
        Next
        Dim c As Control
        ' Only direct children of the form are visited, so every top-level box whose name starts
        ' with TextBox, the extra numbered ones included, accepts digits only.
        For Each c In Me.Controls
            If TypeOf c Is TextBox Then
                If Mid(c.Name, 1, 7) = "TextBox" Then
                    AddHandler c.KeyPress, New KeyPressEventHandler(AddressOf txt_KeyPress)
                End If
            End If
        Next
        con.ConnectionString = _fdata
        CurrentRow = 0
        con.Open()
        da = New OleDbDataAdapter("SELECT * FROM " & _bang, con)
        ' Fill creates the DataTable under the name _bang, which every later ds.Tables(_bang)
        ' lookup depends on.
        da.Fill(ds, _bang)
        da.Dispose()
        ShowData(CurrentRow)
        con.Close()
    End Sub
    Private Sub ShowData(ByVal vitri As Integer)
        ' An empty table blanks all fields; with rows present, a bad index throws inside the Try,
        ' shows only the exception text and leaves the boxes as they were.
        If ds.Tables(_bang).Rows.Count > 0 Then
            Try
                dv.Text = ds.Tables(_bang).Rows(vitri).Item("dv").ToString
                Tid.Text = ds.Tables(_bang).Rows(vitri).Item("id").ToString
                Dim i As Integer
                For i = 1 To _struongp1
                    ' Box i reads column "d" & i, so TextBox7 shows column d7.
                    Me.Controls("textbox" & i.ToString).Text = ds.Tables(_bang).Rows(vitri).Item("d" & i.ToString).ToString
                Next
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            dv.Text = Nothing
            Tid.Text = Nothing
            Dim i As Integer
            For i = 1 To _struongp1
                Me.Controls("textbox" & i.ToString).Text = Nothing
            Next
        End If
    End Sub

    Private Sub ExitNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitNow.Click
        ' A record with no id yet goes through Bghi_Click before closing, which inserts it only
        ' when dv is not empty.
        If Tid.Text = Nothing Then Call Bghi_Click(sender, e)
        ds.Dispose()
        ds.Clear()
        con.Close()
        Me.Close()
    End Sub

    Private Sub First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles first.Click
        CurrentRow = 0
        ShowData(CurrentRow)
    End Sub

    Private Sub Previous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Previous.Click
        If CurrentRow <> 0 Then
            CurrentRow -= 1
            ShowData(CurrentRow)
        Else
            MsgBox("Bản ghi đầu!")
        End If
    End Sub

    Private Sub Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Forward.Click
        ' Valid indexes run from 0 to Rows.Count - 1, so with 5 rows Forward stops at 4.
        If CurrentRow = ds.Tables(_bang).Rows.Count - 1 Then
            MsgBox("Bản ghi cuối!")
        Else
            CurrentRow += 1
            ShowData(CurrentRow)
        End If
    End Sub

    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last.Click
        ' On an empty table this sets -1, and ShowData still blanks the fields because it checks
        ' the row count first.
        CurrentRow = ds.Tables(_bang).Rows.Count - 1
        ShowData(CurrentRow)
    End Sub

    Private Sub nhap_down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter and Down move focus forward with Tab, Up moves it back with Shift+Tab;
        ' SuppressKeyPress keeps the key from reaching the focused control.
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Down Or e.KeyData = Keys.Up Then
            e.SuppressKeyPress = True
            If e.KeyData = Keys.Up Then
                SendKeys.Send("+{TAB}")
            Else
                SendKeys.Send("{TAB}")
            End If
        End If
    End Sub
    Private Sub txt_KeyPress(ByVal sender As Object, _
                  ByVal e As KeyPressEventArgs) 'Nhap so
        ' Backspace and any character Char.IsNumber accepts get through; signs and decimal
        ' separators are dropped, so only whole non-negative numbers can be typed.
        If e.KeyChar <> ControlChars.Back Then
            If Char.IsNumber(e.KeyChar) Then
            Else
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub Bghi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bghi.Click
        Dim com As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim sqll As String
        Dim i, j As Integer
        ' Nothing is written while dv is empty.
        If dv.Text <> Nothing Then
            If Tid.Text = Nothing Then
                ' OleDb binds each ? by position and ignores parameter names, so parameters must
                ' be added in column order; with _struongp1 = 3 the text is "insert into T
                ' (dv,d1,d2,d3) values(?,?,?,?)".
                sqll = "insert into " & _bang & " (dv"
                For i = 1 To _struongp1
                    sqll = sqll & ",d" & i.ToString
                Next
                sqll = sqll & ") values(?"
                For j = 1 To _struongp1
                    ' Empty boxes are stored as 0 and also show 0 afterwards.
                    If String.IsNullOrEmpty(Me.Controls("textbox" & j.ToString).Text) Then Me.Controls("textbox" & j.ToString).Text = "0"
                    sqll = sqll & ",?"
                Next
                sqll = sqll & ")"
                con.Open()
                Try
                    com = New OleDbCommand(sqll, con)
                    com.Parameters.AddWithValue("@dv", dv.Text)
                    For j = 1 To _struongp1
                        com.Parameters.AddWithValue("@d" & j.ToString, Me.Controls("textbox" & j.ToString).Text)
                    Next
                    com.ExecuteNonQuery()
                    com.Dispose()
                    ds.Dispose()
                    da.Dispose()
                    ds.Clear()
                    da = New OleDbDataAdapter("SELECT * FROM " & _bang, con)
                    da.Fill(ds, _bang)
                    da.Dispose()
                Finally
                    con.Close()
                End Try
                ' The table is reloaded after the insert and its last row becomes the current row.
                CurrentRow = ds.Tables(_bang).Rows.Count - 1
                ShowData(CurrentRow)
            Else
                ' The update is split in two: this statement sets dv and d1 to d120, always 120
                ' columns, with id as the last parameter, so TextBox1 to TextBox120 must exist.
                sqll = "update " & _bang & " set dv=?"
                For i = 1 To 120
                    ' Comparing a String to Nothing in VB is also true for an empty string, so
                    ' blank boxes become 0 as on insert.
                    If Me.Controls("textbox" & i.ToString).Text = Nothing Then Me.Controls("textbox" & i.ToString).Text = "0"
                    sqll = sqll & ",d" & i.ToString & "=?"
                Next
                sqll = sqll & " where id=?"
                con.Open()
                Try
                    com = New OleDbCommand(sqll, con)
                    com.Parameters.AddWithValue("@dv", dv.Text)
                    For i = 1 To 120
                        com.Parameters.AddWithValue("@d" & i.ToString, Me.Controls("textbox" & i.ToString).Text)
                    Next
                    com.Parameters.AddWithValue("@id", Tid.Text)
                    com.ExecuteNonQuery()
                    ' The second statement covers d121 up to _struongp1; with _struongp1 = 125 it
                    ' is "update T set d121=?,d122=?,d123=?,d124=?,d125=? where id=?" with 6
                    ' parameters, and below 122 only d121 is set.
                    sqll = "update " & _bang & " set d121=?"
                    For i = 122 To _struongp1
                        If Me.Controls("textbox" & i.ToString).Text = Nothing Then Me.Controls("textbox" & i.ToString).Text = "0"
                        sqll = sqll & ",d" & i.ToString & "=?"
                    Next
                    sqll = sqll & " where id=?"
                    com = New OleDbCommand(sqll, con)
                    If TextBox121.Text = Nothing Then com.Parameters.AddWithValue("@d121", "0") Else com.Parameters.AddWithValue("@d121", TextBox121.Text)
                    For i = 122 To _struongp1
                        com.Parameters.AddWithValue("@d" & i.ToString, Me.Controls("textbox" & i.ToString).Text)
                    Next
                    com.Parameters.AddWithValue("@id", Tid.Text)
                    com.ExecuteNonQuery()
                    com.Dispose()
                    ds.Dispose()
                    da.Dispose()
                    ds.Clear()
                    da = New OleDbDataAdapter("SELECT * FROM " & _bang, con)
                    da.Fill(ds, _bang)
                    da.Dispose()
                Finally
                    con.Close()
                End Try
                ' CurrentRow is kept, so the same position is shown again from the refilled table.
                ShowData(CurrentRow)
            End If
        End If
    End Sub

    Private Sub dv_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dv.TextChanged
        If Mid(_bang, 1, 1) = "t" Then
            ' The lookup filter depends on the first character of _bang: "t" uses val(dv.ma)>=50,
            ' anything else val(dv.ma)<50; the trimmed result goes into Ltendv.
            Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "val(dv.ma)>=50").Trim
        Else
            Ltendv.Text = htracuu(dv.Text, _fchung, "dv", "val(dv.ma)<50").Trim
        End If
    End Sub

    Private Sub dv_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dv.Validating
        Dim slg, i As Integer
        ' A blank entry opens tracuu modally after clearing _xgiatri, then copies _xgiatri back,
        ' which raises TextChanged and repeats the lookup.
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
            ' An empty lookup result means no match, and cancelling keeps focus in dv until a
            ' valid code is entered.
            If Ltendv.Text = Nothing Then
                MsgBox("Nhập không đúng đơn vị!")
                e.Cancel = True
            End If
            ' A duplicate code only gives a warning and does not cancel. The stored value is
            ' right-trimmed before the exact comparison, and the record's own row is skipped.
            slg = ds.Tables(_bang).Rows.Count
            For i = 0 To slg - 1
                If RTrim(ds.Tables(_bang).Rows(i).Item("dv").ToString) = dv.Text And ds.Tables(_bang).Rows(i).Item("id").ToString <> Tid.Text Then
                    MsgBox("Đơn vị này đã nhập rồi!")
                End If
            Next
        End If
    End Sub

    Private Sub Bshowdata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bshowdata.Click
        ' The grid is offered only when the table has rows and the current record has been saved.
        If ds.Tables(_bang).Rows.Count > 0 And Tid.Text <> Nothing Then
            dluoi.DataSource = ds.Tables(_bang)
            thung.Visible = True
            dluoi.Focus()
        Else
            MsgBox("Không có dữ liệu hoặc chưa ghi lại thông tin")
        End If
    End Sub

    Private Sub bthungt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bthungt.Click
        ' The grid is bound to the same DataTable but may be sorted, so the position is that of
        ' the chosen grid row's DataRow in the table.
        CurrentRow = ds.Tables(_bang).Rows.IndexOf(CType(dluoi.CurrentRow.DataBoundItem, DataRowView).Row)
        ShowData(CurrentRow)
        thung.Visible = False
    End Sub

    Private Sub Bthem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bthem.Click
        ' A pending new record is saved first; clearing Tid makes the next Bghi_Click insert
        ' rather than update.
        If Tid.Text = Nothing Then Call Bghi_Click(sender, e)
        dv.Clear()
        Tid.Clear()
        Dim i As Integer
        For i = 1 To _struongp1
            Me.Controls("textbox" & i.ToString).Text = ""
        Next
        dv.Select()
        Tid.Text = Nothing
    End Sub

    Private Sub Bxoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bxoa.Click
        Dim com As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim sqll As String
        If Tid.Text <> Nothing Then
            ' The row is deleted by id, and after the refill the view returns to the first row.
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
        For i = 0 To slg - 1
            ' The first row whose right-trimmed dv equals the input exactly wins, so case and
            ' leading spaces matter; if none matches, CurrentRow is left unchanged.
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
