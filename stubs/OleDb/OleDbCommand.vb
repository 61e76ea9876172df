' Stands in for System.Data.OleDb.OleDbCommand and OleDbParameterCollection off Windows: the command
' is a Mono.Data.Sqlite SqliteCommand. Its ? markers stay as they are, since SQLite binds unnamed
' parameters by position, as OleDb does.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand

        Friend ReadOnly SqliteCommand As SqliteCommand
        Private ReadOnly m_parameters As OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            SqliteCommand = New SqliteCommand(cmdText, connection.SqliteConnection)
            m_parameters = New OleDbParameterCollection(SqliteCommand.Parameters)
        End Sub

        Public Property CommandText() As String
            Get
                Return SqliteCommand.CommandText
            End Get
            Set(ByVal value As String)
                SqliteCommand.CommandText = value
            End Set
        End Property

        Public ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return m_parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return SqliteCommand.ExecuteNonQuery()
        End Function

    End Class

    Public Class OleDbParameterCollection

        Private ReadOnly m_parameters As SqliteParameterCollection

        Friend Sub New(ByVal parameters As SqliteParameterCollection)
            m_parameters = parameters
        End Sub

        ' The name is dropped: OleDb ignores it and matches the n-th value to the n-th ? marker.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Dim parameter As New SqliteParameter
            parameter.Value = value
            m_parameters.Add(parameter)
        End Sub

    End Class

End Namespace
