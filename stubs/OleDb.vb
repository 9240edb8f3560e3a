' Stand-in for the Jet OLE DB provider, which Mono does not implement: the program's
' System.Data.OleDb calls go to the SQLite file named as the connection's Data Source, through
' Mono.Data.Sqlite, whose own data adapter and command builder do the work.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend Sqlite As SqliteConnection
        Public Property ConnectionString As String

        Public Sub Open()
            ' Jet joins the folder and Data.mdb with a backslash. A missing file fails to open and
            ' is not created. The Jet password is not SQLite's to check.
            Dim file As String = Regex.Match(ConnectionString, "Data Source\s*=\s*([^;]*)").Groups(1).Value.Trim().Replace("\", IO.Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As SqliteCommand

        Friend Sub New(ByVal command As SqliteCommand)
            Sqlite = command
        End Sub

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As SqliteDataAdapter
        Public ReadOnly Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            ' Jet's "delete * from T" is SQLite's "delete from T"; [brackets] let a table name
            ' begin with a digit.
            Dim sql As String = Regex.Replace(selectCommandText, "^delete \* from ", "delete from ", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "(?<= from )([^\s\[]+)", "[$1]", RegexOptions.IgnoreCase)
            Sqlite = New SqliteDataAdapter(sql, selectConnection.Sqlite)
            SelectCommand = New OleDbCommand(Sqlite.SelectCommand)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            ' Jet binds "?" by position, whatever name AddWithValue gave.
            For Each parameter As SqliteParameter In Sqlite.SelectCommand.Parameters
                parameter.ParameterName = Nothing
            Next
            Return Sqlite.Fill(dataTable)
        End Function

        Public Function Update(ByVal dataTable As DataTable) As Integer
            Return Sqlite.Update(dataTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Private ReadOnly Sqlite As SqliteCommandBuilder

        ' Gives the adapter its INSERT and UPDATE, made from its select.
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Sqlite = New SqliteCommandBuilder(adapter.Sqlite)
        End Sub
    End Class
End Namespace
