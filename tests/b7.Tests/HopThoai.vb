' Runs an action that shows a message box, and closes the box when it appears.
Public Class HopThoai
    Public Shared Sub Dong(ByVal lam As Action)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then f.Close() : Return
                               Next
                           End Sub
        t.Start()
        lam()
        t.Dispose()
    End Sub

    ' Runs an action that asks for a text in an input box, and answers it with chu.
    Public Shared Sub Nhap(ByVal chu As String, ByVal lam As Action)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       f.Controls.OfType(Of TextBox)().First().Text = chu
                                       f.AcceptButton.PerformClick() : Return
                                   End If
                               Next
                           End Sub
        t.Start()
        lam()
        t.Dispose()
    End Sub
End Class
