''' <summary>
''' The database the data layer opens, made fresh for a test: Documents\VeldeBex.accdb ($HOME under
''' Mono, a temporary folder when tests/run.sh runs the tests) from the schema that ships with the data
''' layer (VeldeBex.sql, copied beside the tests, with the program's "Sin foto.png").
''' </summary>
Public Module TestDatabase
    Public ReadOnly DatabaseFile As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "/VeldeBex.accdb"

    Public Sub Reset()
        File.Delete(DatabaseFile)
        Dim schema As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(TestDatabase).Assembly.CodeBase).LocalPath), "VeldeBex.sql")
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DatabaseFile)
            cn.Open()
            Using cmd As Mono.Data.Sqlite.SqliteCommand = cn.CreateCommand()
                cmd.CommandText = File.ReadAllText(schema)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' The picture of a product without a photo, which the program also has beside it.
        File.Copy(Path.Combine(Path.GetDirectoryName(schema), "Sin foto.png"), Application.StartupPath & "/Sin foto.png", True)
    End Sub
End Module
