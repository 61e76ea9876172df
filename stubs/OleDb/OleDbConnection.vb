' Stands in for System.Data.OleDb.OleDbConnection off Windows (Mono's OleDb is not implemented):
' the data source of the Jet connection string is opened as a SQLite database by Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Friend ReadOnly SqliteConnection As New SqliteConnection
        Private m_connectionString As String

        Public Property ConnectionString() As String
            Get
                Return m_connectionString
            End Get
            Set(ByVal value As String)
                m_connectionString = value
                SqliteConnection.ConnectionString = ToSqlite(value)
            End Set
        End Property

        Public Sub Open()
            SqliteConnection.Open()
        End Sub

        Public Sub Close()
            SqliteConnection.Close()
        End Sub

        ' Only "data source" is taken from the Jet string; the provider and the password are not used.
        ' As with Jet, a missing file is an error rather than a new empty database.
        Private Shared Function ToSqlite(ByVal jetString As String) As String
            Dim builder As New SqliteConnectionStringBuilder
            Dim pos As Integer
            For Each part As String In jetString.Split(";"c)
                pos = part.IndexOf("="c)
                If pos > 0 AndAlso String.Equals(part.Substring(0, pos).Trim(), "data source", StringComparison.OrdinalIgnoreCase) Then
                    builder.DataSource = part.Substring(pos + 1).Trim()
                End If
            Next
            builder.FailIfMissing = True
            Return builder.ConnectionString
        End Function

    End Class

End Namespace
