Imports Mono.Data.Sqlite

''' <summary>The host's database, made as the example makes it: a SQLite file from src/pms1.sql.</summary>
Public Module TestDatabase
    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>Makes pms1.mdb afresh beside the tests, runs the given SQL in it and opens it through ADODB by its file name, from its folder.</summary>
    Public Function Open(ParamArray statements() As String) As ADODB.Connection
        Dim file As String = Path.Combine(Folder, "pms1.mdb")
        If System.IO.File.Exists(file) Then System.IO.File.Delete(file)
        Using db As New SqliteConnection("Data Source=" & file)
            db.Open()
            For Each sql As String In {System.IO.File.ReadAllText(Path.Combine(Folder, "pms1.sql"))}.Concat(statements)
                Using cmd As New SqliteCommand(sql, db)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Directory.SetCurrentDirectory(Folder)
        Dim con As New ADODB.Connection
        con.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=pms1.mdb;Persist Security Info=False;Jet OLEDB:Database Password=AAA", "", "", -1)
        Return con
    End Function
End Module
