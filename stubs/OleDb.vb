' Stand-in for System.Data.OleDb with the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which exists
' only on Windows and which Mono does not implement. It is compiled into the program off Windows and
' holds only the classes and members that the program calls; each call is handed on to SQLite through
' Mono.Data.Sqlite. The database is the file named by Data Source, opened in the folder named by
' WARIATE_HOME, else in the program's own folder; a missing file is created from the schema file of
' the same base name (.sql) beside the program.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As Global.Mono.Data.Sqlite.SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim builder As New Global.System.Data.Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            Dim fileName As String = CStr(builder("Data Source")).Split("\"c, "/"c).Last()
            Dim folder As String = Environment.GetEnvironmentVariable("WARIATE_HOME")
            If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
            Dim path As String = Global.System.IO.Path.Combine(folder, fileName)
            Dim create As Boolean = Not Global.System.IO.File.Exists(path)
            Me.Connection = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & path)
            If create Then
                Dim schema As String = Global.System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Global.System.IO.Path.ChangeExtension(fileName, ".sql"))
                Me.Connection.Open()
                Try
                    Using command As New Global.Mono.Data.Sqlite.SqliteCommand(Global.System.IO.File.ReadAllText(schema), Me.Connection)
                        command.ExecuteNonQuery()
                    End Using
                Finally
                    Me.Connection.Close()
                End Try
            End If
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Command As New Global.Mono.Data.Sqlite.SqliteCommand()

        Public WriteOnly Property Connection() As OleDbConnection
            Set(ByVal value As OleDbConnection)
                Me.Command.Connection = value.Connection
            End Set
        End Property

        Public WriteOnly Property CommandText() As String
            Set(ByVal value As String)
                Me.Command.CommandText = value
            End Set
        End Property

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return New OleDbParameterCollection(Me.Command.Parameters)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Parameters bind by position, as "?" placeholders do under Jet: SQLite maps a parameter whose
    ''' name is not in the statement to the placeholder at its index.
    ''' </summary>
    Public Class OleDbParameterCollection
        Private ReadOnly parameters As Global.Mono.Data.Sqlite.SqliteParameterCollection

        Friend Sub New(ByVal parameters As Global.Mono.Data.Sqlite.SqliteParameterCollection)
            Me.parameters = parameters
        End Sub

        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Me.parameters.AddWithValue(parameterName, value)
        End Sub

        Public Sub Add(ByVal value As OleDbParameter)
            Me.parameters.Add(value.Parameter)
        End Sub
    End Class

    ''' <summary>
    ''' SQLite stores each value with the type it is given, so the OLE DB type, size, precision and
    ''' scale have nothing to choose: the value is bound as what it is.
    ''' </summary>
    Public Class OleDbParameter
        Friend ReadOnly Parameter As New Global.Mono.Data.Sqlite.SqliteParameter()

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.Parameter.ParameterName = name
            Me.Parameter.Direction = direction
            Me.Parameter.SourceColumn = sourceColumn
            Me.Parameter.SourceVersion = sourceVersion
            Me.Parameter.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Parameter.Value = value
        End Sub
    End Class

    Public Enum OleDbType
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        [Integer] = 3
        [Single] = 4
        VarWChar = 202
    End Enum

    Public Class OleDbDataAdapter
        Private ReadOnly adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter()

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.SelectCommand = New OleDbCommand()
            Me.SelectCommand.Connection = selectConnection
            Me.SelectCommand.CommandText = selectCommandText
        End Sub

        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        ''' <summary>
        ''' As Jet does, a result column whose name occurs twice in a fresh table is named
        ''' Table.Column; SQLite names both by the column alone.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim command As Global.Mono.Data.Sqlite.SqliteCommand = Me.SelectCommand.Command
            Dim fresh As Boolean = (dataTable.Columns.Count = 0)
            Me.adapter.SelectCommand = command
            Dim count As Integer = Me.adapter.Fill(dataTable)
            If fresh Then
                command.Connection.Open()
                Try
                    Using reader As Global.Mono.Data.Sqlite.SqliteDataReader = command.ExecuteReader(CommandBehavior.SchemaOnly)
                        Dim schema As DataTable = reader.GetSchemaTable()
                        For i As Integer = 0 To reader.FieldCount - 1
                            If schema.Select("ColumnName = '" & reader.GetName(i) & "'").Length > 1 Then
                                dataTable.Columns(i).ColumnName = schema.Rows(i)("BaseTableName") & "." & reader.GetName(i)
                            End If
                        Next
                    End Using
                Finally
                    command.Connection.Close()
                End Try
            End If
            Return count
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Me.HandOnCommands()
            Return Me.adapter.Update(dataTable)
        End Function

        Public Function Update(ByVal dataRows() As DataRow) As Integer
            Me.HandOnCommands()
            Return Me.adapter.Update(dataRows)
        End Function

        Private Sub HandOnCommands()
            If Me.InsertCommand IsNot Nothing Then Me.adapter.InsertCommand = Me.InsertCommand.Command
            If Me.UpdateCommand IsNot Nothing Then Me.adapter.UpdateCommand = Me.UpdateCommand.Command
            If Me.DeleteCommand IsNot Nothing Then Me.adapter.DeleteCommand = Me.DeleteCommand.Command
        End Sub
    End Class

End Namespace
