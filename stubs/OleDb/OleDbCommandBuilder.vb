' Stands in for System.Data.OleDb.OleDbCommandBuilder off Windows: a Mono.Data.Sqlite
' SqliteCommandBuilder makes the adapter's insert, update and delete commands from its select.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommandBuilder

        Private ReadOnly m_builder As SqliteCommandBuilder

        ' Rows are found by primary key alone. Comparing every original value, as OleDb does by
        ' default, fails in SQLite when a Single read back from a REAL (double) column or a Yes/No
        ' stored as -1 is compared with what is in the file.
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            m_builder = New SqliteCommandBuilder(adapter.SqliteDataAdapter)
            m_builder.ConflictOption = ConflictOption.OverwriteChanges
        End Sub

    End Class

End Namespace
