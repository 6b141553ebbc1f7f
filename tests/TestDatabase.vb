''' <summary>
''' A fresh database for one test: WARIATE_HOME points at a new folder, where the database stand-in
''' finds the file that this helper creates from the program's schema and fills with the test's rows.
''' </summary>
Public Class TestDatabase
    Private ReadOnly path As String

    Public Sub New()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "wariate-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("WARIATE_HOME", folder)
        path = IO.Path.Combine(folder, "わりあてくん体験版H24FYDB.mdb")
        Execute(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "わりあてくん体験版H24FYDB.sql")))
    End Sub

    Public Sub Execute(ByVal sql As String)
        Using connection = Connect(), command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Every row of a table, a line each, its values joined by tabs and NULL shown as NULL.</summary>
    Public Function Rows(ByVal table As String) As String
        Dim text As New Text.StringBuilder()
        Using connection = Connect(), command As New Mono.Data.Sqlite.SqliteCommand("SELECT * FROM [" & table & "] ORDER BY rowid", connection), reader = command.ExecuteReader()
            Do While reader.Read()
                For i As Integer = 0 To reader.FieldCount - 1
                    text.Append(If(reader.IsDBNull(i), "NULL", reader.GetValue(i).ToString())).Append(vbTab)
                Next
                text.AppendLine()
            Loop
        End Using
        Return text.ToString()
    End Function

    Public Function Scalar(ByVal sql As String) As Object
        Using connection = Connect(), command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
            Return command.ExecuteScalar()
        End Using
    End Function

    Private Function Connect() As Mono.Data.Sqlite.SqliteConnection
        Dim connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & path)
        connection.Open()
        Return connection
    End Function
End Class
