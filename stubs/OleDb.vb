' Stand-in for the Jet OLE DB provider, which Mono does not implement: these classes take the
' place of System.Data.OleDb's in this program and hand the work to SQLite (Mono.Data.Sqlite).
' The database file that a connection string's Data Source names is a SQLite database; the
' adapters' Jet SQL, with its ? parameters and [bracketed names], runs on SQLite as written.
' Only the members that the program calls are here.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New SqliteConnection

        ''' <summary>
        ''' Only the Data Source is kept. It stays relative, so it is found from the current
        ''' directory when the connection opens, and a missing file fails as it does with Jet.
        ''' </summary>
        Public WriteOnly Property ConnectionString() As String
            Set(ByVal value As String)
                Dim given As New DbConnectionStringBuilder
                given.ConnectionString = value
                Sqlite.ConnectionString = "Data Source=" & CStr(given("Data Source")) & ";FailIfMissing=True"
            End Set
        End Property
    End Class

    Public Class OleDbParameter
        Public SourceColumn As String
        Public SourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            Me.SourceColumn = sourceColumn
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, _
                ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, _
                ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
        End Sub
    End Class

    Public Class OleDbCommand
        Public CommandText As String
        Public Connection As OleDbConnection
        Public ReadOnly Parameters As New Collections.Generic.List(Of OleDbParameter)

        ''' <summary>
        ''' The same command for SQLite. Its parameters have no names, so they fill the ?s in order.
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each parameter As OleDbParameter In Parameters
                Dim sqliteParameter As New SqliteParameter
                sqliteParameter.SourceColumn = parameter.SourceColumn
                sqliteParameter.SourceVersion = parameter.SourceVersion
                command.Parameters.Add(sqliteParameter)
            Next
            Return command
        End Function
    End Class

    ''' <summary>
    ''' Fill and Update run through a SQLite adapter with the same commands and table mappings, so
    ''' they map tables and columns, and send the INSERT, UPDATE and DELETE of added, changed and
    ''' deleted rows, as a data adapter does.
    ''' </summary>
    Public Class OleDbDataAdapter
        Public SelectCommand As OleDbCommand
        Public InsertCommand As OleDbCommand
        Public UpdateCommand As OleDbCommand
        Public DeleteCommand As OleDbCommand
        Public ReadOnly TableMappings As New DataTableMappingCollection

        Private Function Sqlite() As SqliteDataAdapter
            Dim adapter As New SqliteDataAdapter
            adapter.SelectCommand = SelectCommand.ToSqlite()
            adapter.InsertCommand = InsertCommand.ToSqlite()
            adapter.UpdateCommand = UpdateCommand.ToSqlite()
            adapter.DeleteCommand = DeleteCommand.ToSqlite()
            For Each mapping As DataTableMapping In TableMappings
                adapter.TableMappings.Add(CType(mapping, ICloneable).Clone())
            Next
            Return adapter
        End Function

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Sqlite().Fill(dataSet)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Sqlite().Fill(dataTable)
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite().Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Sqlite().Update(dataTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite().Update(dataSet, srcTable)
        End Function
    End Class

End Namespace
