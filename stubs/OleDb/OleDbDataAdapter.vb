' Stands in for System.Data.OleDb.OleDbDataAdapter off Windows: Fill and Update are done by a
' Mono.Data.Sqlite SqliteDataAdapter over the select command.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter

        Friend ReadOnly SqliteDataAdapter As SqliteDataAdapter
        Private ReadOnly m_selectCommand As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            m_selectCommand = selectCommand
            SqliteDataAdapter = New SqliteDataAdapter(selectCommand.SqliteCommand)
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, selectConnection))
        End Sub

        ' The adapter has a connection of its own, left closed: Fill and Update open it and close it
        ' again each time, so it holds no lock on the file in between.
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.New(selectCommandText, New OleDbConnection With {.ConnectionString = selectConnectionString})
        End Sub

        Public ReadOnly Property SelectCommand() As OleDbCommand
            Get
                Return m_selectCommand
            End Get
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return SqliteDataAdapter.Fill(dataSet, srcTable)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return SqliteDataAdapter.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return SqliteDataAdapter.Update(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return SqliteDataAdapter.Update(dataTable)
        End Function

    End Class

End Namespace
