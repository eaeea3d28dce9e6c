' Stand-in for SQL Server Compact 4.0 (System.Data.SqlServerCe), which runs only on Windows:
' the classes that MessorteTableAdapter calls, handing its SQL on to SQLite (Microsoft.Data.Sqlite).
' SQLite here has no encryption: the Password of the connection string is not used.

Public Class SqlCeConnection
    Inherits SqliteConnection

    Private _connectionString As String = ""

    ' Keeps SQL Server Compact's connection string; it is turned into SQLite's on Open.
    Public Overrides Property ConnectionString As String
        Get
            Return _connectionString
        End Get
        Set(value As String)
            _connectionString = If(value, "")
        End Set
    End Property

    ' |DataDirectory| is the AppDomain's DataDirectory, else the application's folder; a missing file is an error.
    Public Overrides Sub Open()
        Dim given As New DbConnectionStringBuilder() With {.ConnectionString = _connectionString}
        Dim dataSource As String = CStr(given("Data Source")).Trim()
        Const Macro As String = "|DataDirectory|"
        If dataSource.StartsWith(Macro, StringComparison.OrdinalIgnoreCase) Then
            Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(folder) Then folder = AppContext.BaseDirectory
            dataSource = Path.Combine(folder, dataSource.Substring(Macro.Length).TrimStart("\"c, "/"c))
        End If
        dataSource = dataSource.Replace("\"c, Path.DirectorySeparatorChar)
        MyBase.ConnectionString = New SqliteConnectionStringBuilder() With {
            .DataSource = dataSource, .Mode = SqliteOpenMode.ReadWrite}.ToString()
        MyBase.Open()
    End Sub
End Class

Public Class SqlCeTransaction
End Class

Public Class SqlCeCommand
    Inherits SqliteCommand

    Public Shadows Property Connection As SqlCeConnection
        Get
            Return CType(MyBase.Connection, SqlCeConnection)
        End Get
        Set(value As SqlCeConnection)
            MyBase.Connection = value
        End Set
    End Property

    Public Shadows Property Transaction As SqlCeTransaction
End Class

Public Class SqlCeParameter
    Inherits SqliteParameter

    ' The SQLite type follows the value. A size of 0 means no limit, as in SQL Server Compact.
    Public Sub New(parameterName As String, dbType As SqlDbType, size As Integer, direction As ParameterDirection,
                   isNullable As Boolean, precision As Byte, scale As Byte, sourceColumn As String,
                   sourceVersion As DataRowVersion, value As Object)
        MyBase.New(parameterName, value)
        If size > 0 Then Me.Size = size
        Me.Direction = direction
        Me.IsNullable = isNullable
        Me.SourceColumn = sourceColumn
        Me.SourceVersion = sourceVersion
    End Sub
End Class

Public Class SqlCeDataAdapter
    Inherits DbDataAdapter

    Public Shadows Property SelectCommand As SqlCeCommand
        Get
            Return CType(MyBase.SelectCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            MyBase.SelectCommand = value
        End Set
    End Property

    Public Shadows Property InsertCommand As SqlCeCommand
        Get
            Return CType(MyBase.InsertCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            MyBase.InsertCommand = value
        End Set
    End Property

    Public Shadows Property UpdateCommand As SqlCeCommand
        Get
            Return CType(MyBase.UpdateCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            MyBase.UpdateCommand = value
        End Set
    End Property

    Public Shadows Property DeleteCommand As SqlCeCommand
        Get
            Return CType(MyBase.DeleteCommand, SqlCeCommand)
        End Get
        Set(value As SqlCeCommand)
            MyBase.DeleteCommand = value
        End Set
    End Property
End Class
