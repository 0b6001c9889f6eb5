' Runs an action that shows a message box, and closes the box when it appears. Given chu, the box
' is an input box, answered with chu.
Public Class HopThoai
    Public Shared Sub Dong(ByVal lam As Action, Optional ByVal chu As String = Nothing)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal And chu Is Nothing Then f.Close() : Return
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
