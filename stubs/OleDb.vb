' Stand-in for the OLE DB provider (Jet/Access), which Mono does not have. The program's OleDb
' calls are handed on to Mono.Data.Sqlite: the "Data Source=" file of the Jet connection string is
' opened as a SQLite database, ? parameters bind by position as in OLE DB, and Jet's val() is
' registered as a SQLite function. Only the members that the program calls are here.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetVal))
        End Sub

        Public Sub Open()
            ' As in OLE DB, a connection that is already open cannot be opened again.
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed.")
            Dim tep As String = ""
            For Each phan As String In ConnectionString.Split(";"c)
                If phan.Trim.StartsWith("Data Source=", StringComparison.OrdinalIgnoreCase) Then tep = phan.Trim.Substring(12)
            Next
            ' SQLite opens the file itself, so the backslashes of the Jet path are turned to "/".
            Sqlite = New SqliteConnection("Data Source=" & tep.Replace("\", "/") & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend GiaTri As New List(Of Object)

        ' OLE DB binds by position, so the name is not used.
        Public Sub AddWithValue(ByVal ten As String, ByVal value As Object)
            GiaTri.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal sql As String, ByVal con As OleDbConnection)
            CommandText = sql
            Connection = con
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Using lenh As SqliteCommand = TaoLenh()
                Return lenh.ExecuteNonQuery()
            End Using
        End Function

        Friend Function TaoLenh() As SqliteCommand
            Dim lenh As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each gt As Object In Parameters.GiaTri
                lenh.Parameters.Add(New SqliteParameter() With {.Value = gt})
            Next
            Return lenh
        End Function

        Public Sub Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal sql As String, ByVal con As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, con)
        End Sub

        Public Function Fill(ByVal ds As DataSet, ByVal bang As String) As Integer
            Return Doc(Function(da) da.Fill(ds, bang))
        End Function

        Public Function Fill(ByVal dt As DataTable) As Integer
            Return Doc(Function(da) da.Fill(dt))
        End Function

        ' A closed connection is opened for the read and closed again, as a real adapter does.
        Private Function Doc(ByVal lam As Func(Of SqliteDataAdapter, Integer)) As Integer
            Dim con As OleDbConnection = SelectCommand.Connection
            Dim mo As Boolean = con.Sqlite Is Nothing
            If mo Then con.Open()
            Try
                Using da As New SqliteDataAdapter(SelectCommand.TaoLenh())
                    Return lam(da)
                End Using
            Finally
                If mo Then con.Close()
            End Try
        End Function

        Public Sub Dispose()
        End Sub
    End Class

    ' Jet's Val(): the number at the start of a text, 0 when there is none.
    <SqliteFunction(Name:="val", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetVal
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return Val(Convert.ToString(args(0)))
        End Function
    End Class
End Namespace
