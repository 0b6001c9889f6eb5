Imports System.IO

''' <summary>
''' Backs up the current form's data.mdb and the shared chung.mdb into a chosen folder, adding
''' today's date as yyyyMMdd to each copy's name.
''' </summary>
Public Class saoluu

    Private Sub bchon_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bchon.Click
        Using dlg As New FolderBrowserDialog
            If dlg.ShowDialog() = DialogResult.OK Then Tthumuc.Text = dlg.SelectedPath
        End Using
    End Sub

    Private Sub bsaoluu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bsaoluu.Click
        Dim ngay As String = Date.Now.ToString("yyyyMMdd")
        If Tthumuc.Text.Trim = "" Then
            MsgBox("Chưa chọn thư mục sao lưu!")
            Exit Sub
        End If
        ' The folder is created if it is missing; an existing folder is left as it is.
        Directory.CreateDirectory(Tthumuc.Text.Trim)
        ' True lets a second backup on the same day overwrite the first, since the name holds only
        ' the date.
        File.Copy(_thumuc & "\b" & _bieu & "\data.mdb", Tthumuc.Text.Trim & "\data" & ngay & ".mdb", True)
        File.Copy(_thumuc & "\chung.mdb", Tthumuc.Text.Trim & "\chung" & ngay & ".mdb", True)
        Lketqua.Text = "Đã sao lưu vào " & Tthumuc.Text.Trim
    End Sub

    Private Sub bthoat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bthoat.Click
        Me.Close()
    End Sub
End Class
