' Stand-in for SQL Server Compact's System.Data.SqlServerCe provider, a Windows DLL that can't be
' had here. It holds only the members that ZalneVan calls and hands the work on to SQLite through
' Mono.Data.Sqlite. SQL CE's TOP(n), which SQLite lacks, becomes LIMIT n; everything else passes
' through as it is.

Public Class SqlCeConnection
    Friend ReadOnly Inner As Mono.Data.Sqlite.SqliteConnection
    Friend ReadOnly Commands As New List(Of Mono.Data.Sqlite.SqliteCommand)

    Public Sub New(ByVal connectionString As String)
        Inner = New Mono.Data.Sqlite.SqliteConnection(connectionString)
    End Sub

    Public Sub Open()
        Inner.Open()
    End Sub

    ' SQLite keeps the file open while a command on it holds a prepared statement. Setting a
    ' command's connection again lets go of its statement, so closing closes the file.
    Public Sub Close()
        For Each Command As Mono.Data.Sqlite.SqliteCommand In Commands
            Command.Connection = Inner
        Next
        Inner.Close()
    End Sub
End Class

Public Class SqlCeCommand
    Private ReadOnly Inner As Mono.Data.Sqlite.SqliteCommand
    Private ReadOnly ParameterList As SqlCeParameterCollection

    Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
        Dim Top As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(commandText, "\bTOP\s*\(\s*(\d+)\s*\)\s*", Text.RegularExpressions.RegexOptions.IgnoreCase)
        If Top.Success Then commandText = commandText.Remove(Top.Index, Top.Length) & " LIMIT " & Top.Groups(1).Value
        Inner = New Mono.Data.Sqlite.SqliteCommand(commandText, connection.Inner)
        connection.Commands.Add(Inner)
        ParameterList = New SqlCeParameterCollection(Inner.Parameters)
    End Sub

    Public ReadOnly Property Parameters() As SqlCeParameterCollection
        Get
            Return ParameterList
        End Get
    End Property

    Public Function ExecuteScalar() As Object
        Return Inner.ExecuteScalar()
    End Function

    Public Function ExecuteReader() As SqlCeDataReader
        Return New SqlCeDataReader(Inner.ExecuteReader())
    End Function
End Class

Public Class SqlCeParameterCollection
    Private ReadOnly Inner As Mono.Data.Sqlite.SqliteParameterCollection

    Friend Sub New(ByVal parameters As Mono.Data.Sqlite.SqliteParameterCollection)
        Inner = parameters
    End Sub

    Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
        Inner.AddWithValue(parameterName, value)
    End Sub
End Class

Public Class SqlCeDataReader
    Private ReadOnly Inner As Mono.Data.Sqlite.SqliteDataReader

    Friend Sub New(ByVal reader As Mono.Data.Sqlite.SqliteDataReader)
        Inner = reader
    End Sub

    Public Function Read() As Boolean
        Return Inner.Read()
    End Function

    Public Sub Close()
        Inner.Close()
    End Sub

    Default Public ReadOnly Property Item(ByVal index As Integer) As Object
        Get
            Return Inner(index)
        End Get
    End Property
End Class
