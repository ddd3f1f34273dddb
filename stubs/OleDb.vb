' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which is Windows only and can't
' be had here. It holds only the members that frmMain calls and hands the work on to SQLite through
' Mono.Data.Sqlite: the Data Source names an SQLite file built from stubs/Driver_License_Exam.sql.
' A Jet database password has no counterpart in an SQLite file, so the connection string's
' "Jet OLEDB:Database Password" is not used.
' Declared as Namespace OleDb under the root namespace, it binds before System.Data.OleDb.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim settings As New DbConnectionStringBuilder()
            settings.ConnectionString = connectionString
            ' |DataDirectory| is the AppDomain's "DataDirectory" entry where set, else the program's folder.
            Dim dataDirectory As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            If dataDirectory = "" Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            Dim sqlite As New SqliteConnectionStringBuilder()
            sqlite.DataSource = CStr(settings("Data Source")).Replace("|DataDirectory|", dataDirectory).Replace("\"c, Path.DirectorySeparatorChar)
            ' Jet opens an existing database only.
            sqlite.FailIfMissing = True
            Connection = New SqliteConnection(sqlite.ConnectionString)
        End Sub

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly Command As SqliteCommand
        Public ReadOnly Parameters As OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            ' Jet's "delete * from" is SQLite's "delete from".
            Command = New SqliteCommand(Regex.Replace(cmdText, "^(\s*delete)\s+\*", "$1", RegexOptions.IgnoreCase), connection.Connection)
            Parameters = New OleDbParameterCollection(Command)
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Command.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly Command As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            Me.Command = command
        End Sub

        ' Binds by position, as OLE DB does: each ? takes the next value, whatever its name.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Dim parameter As New SqliteParameter()
            parameter.Value = value
            Command.Parameters.Add(parameter)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly Adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Adapter = New SqliteDataAdapter(selectCommandText, selectConnection.Connection)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Adapter.Fill(dataSet, srcTable)
        End Function
    End Class

End Namespace
