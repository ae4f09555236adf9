' STAND-IN for the Jet OLE DB 4.0 provider and its Access database engine, which Mono lacks (its own
' System.Data.OleDb throws NotImplementedException). Only what formTest and its designer use.
' OleDbDataAdapter.Fill hands the select command's SQL to SQLite (Mono.Data.Sqlite) on the file
' that the connection string's Data Source names; radioTest.mdb is a SQLite database.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Public Property ConnectionString As String
    End Class

    ''' <summary>A parameter of the insert, update and delete commands, which the program never runs.</summary>
    Public Class OleDbParameter
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.New(name, dataType, size, sourceColumn)
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(name, dataType, size, sourceColumn)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New List(Of OleDbParameter)
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
        Public Shadows Property InsertCommand As OleDbCommand
        Public Shadows Property UpdateCommand As OleDbCommand
        Public Shadows Property DeleteCommand As OleDbCommand

        ''' <summary>
        ''' Fills dataSet through the table mappings with the rows of the select command. The Jet
        ''' path is joined with a backslash; a missing file throws, as Jet does.
        ''' </summary>
        Public Overrides Function Fill(ByVal dataSet As DataSet) As Integer
            Dim jet As New DbConnectionStringBuilder With {.ConnectionString = SelectCommand.Connection.ConnectionString}
            Dim sqlite As New SqliteConnectionStringBuilder With {
                .DataSource = CStr(jet("Data Source")).Replace("\"c, IO.Path.DirectorySeparatorChar),
                .FailIfMissing = True}
            Using connessione As New SqliteConnection(sqlite.ConnectionString)
                MyBase.SelectCommand = New SqliteCommand(SelectCommand.CommandText, connessione)
                Return MyBase.Fill(dataSet)
            End Using
        End Function
    End Class
End Namespace
