' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which can't be had here.
' It holds only the members that the forms call, takes the file named by Data Source out of the
' connection string and hands the SQL, as written, on to SQLite through Mono.Data.Sqlite.
' As with Jet, the "?" marks are bound by position, whatever a parameter's name.
Imports System.Collections.Generic
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection

        Public Property ConnectionString As String
        Friend 接続 As SqliteConnection

        Public Sub Open()
            Dim 接続文字列 As New Common.DbConnectionStringBuilder()
            接続文字列.ConnectionString = ConnectionString
            Dim ファイル As String = CStr(接続文字列("Data Source")).Replace("\", "/")
            ' Jet opens only an existing file; SQLite would make a new empty one.
            If Not IO.File.Exists(ファイル) Then
                Throw New IO.FileNotFoundException("Could not find file '" & ファイル & "'.")
            End If
            接続 = New SqliteConnection("Data Source=" & ファイル)
            接続.Open()
        End Sub

        Public Sub Close()
            If 接続 IsNot Nothing Then 接続.Close()
        End Sub

        Public Sub Dispose()
            If 接続 IsNot Nothing Then 接続.Dispose()
            接続 = Nothing
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand(Me)
        End Function
    End Class

    Public Class OleDbCommand

        Private ReadOnly 接続 As OleDbConnection
        Private 命令 As SqliteCommand
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Friend Sub New(接続 As OleDbConnection)
            Me.接続 = 接続
        End Sub

        Public Function CreateParameter() As OleDbParameter
            Return New OleDbParameter
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            命令 = 接続.接続.CreateCommand()
            命令.CommandText = CommandText
            For Each パラメータ As OleDbParameter In Parameters.一覧
                命令.Parameters.Add(New SqliteParameter With {.Value = パラメータ.Value})
            Next
            Return New OleDbDataReader(命令.ExecuteReader())
        End Function

        Public Sub Dispose()
            If 命令 IsNot Nothing Then 命令.Dispose()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly 一覧 As New List(Of OleDbParameter)

        Public Function Add(パラメータ As OleDbParameter) As OleDbParameter
            一覧.Add(パラメータ)
            Return パラメータ
        End Function

        Public Function AddWithValue(名前 As String, 値 As Object) As OleDbParameter
            Return Add(New OleDbParameter With {.Value = 値})
        End Function
    End Class

    Public Class OleDbDataReader
        Private ReadOnly 読込み As SqliteDataReader

        Friend Sub New(読込み As SqliteDataReader)
            Me.読込み = 読込み
        End Sub

        Public Function Read() As Boolean
            Return 読込み.Read()
        End Function

        Default Public ReadOnly Property Item(列名 As String) As Object
            Get
                Return 読込み(列名)
            End Get
        End Property
    End Class

End Namespace
