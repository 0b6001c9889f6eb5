Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Databases made from the schema files, and the report file, in a new temp folder, with the globals pointed at them.
Public Class CSDL
    ''' <summary>
    ''' Each call makes a new, uniquely named temp folder, so every test class starts from empty
    ''' databases. The files are SQLite but keep the .mdb names.
    ''' </summary>
    Public Shared Sub Tao()
        _thumuc = Path.Combine(Path.GetTempPath(), "b7test" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(_thumuc & "/b07")
        ' Opening a path that does not exist makes SQLite create the file, so running the schema
        ' script here creates the database.
        Chay(_thumuc & "/chung.mdb", File.ReadAllText(Goc() & "/src/chung.sql"))
        Chay(_thumuc & "/b07/data.mdb", File.ReadAllText(Goc() & "/src/b07/data.sql"))
        File.Copy(Goc() & "/src/b07/bcchuan.rdlc", _thumuc & "/b07/bcchuan.rdlc")
        _fchung = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _thumuc & "\chung.mdb"
        _fdata = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _thumuc & "\b" & _bieu & "\data.mdb"
    End Sub

    ''' <summary>
    ''' Walks up from the test's base directory one folder at a time until it reaches the folder
    ''' that holds src/chung.sql.
    ''' </summary>
    Private Shared Function Goc() As String
        Dim d As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(d & "/src/chung.sql")
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        Loop
        Return d
    End Function

    Public Shared Sub Chay(ByVal tep As String, ByVal sql As String)
        Using con As New SqliteConnection("Data Source=" & tep)
            con.Open()
            Using cm As New SqliteCommand(sql, con)
                cm.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public Shared Function Doc(ByVal tep As String, ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using da As New SqliteDataAdapter(sql, "Data Source=" & tep)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Chung and Data return plain file paths for direct SQLite access, unlike the Jet connection
    ''' strings in _fchung and _fdata.
    ''' </summary>
    Public Shared Function Chung() As String
        Return _thumuc & "/chung.mdb"
    End Function

    Public Shared Function Data() As String
        Return _thumuc & "/b07/data.mdb"
    End Function
End Class
