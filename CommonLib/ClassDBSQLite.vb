Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

''' <summary>
''' SQLiteデータベース
''' </summary>
Public Class ClassDBSQLite

    ''' <summary>
    ''' The connection shared by every command; it is Nothing before the first open, after a close
    ''' and after a failed open.
    ''' </summary>
    Private mobjConnection As SqliteConnection
    ''' <summary>
    ''' Backing store for Sql; lines accumulate across sets until a set with "" clears them.
    ''' </summary>
    Private ReadOnly mobjSql As New StringBuilder

    ''' <summary>データベースファイル</summary>
    Public Property DataBaseName As String

    ''' <summary>
    ''' 接続（0：正常、-1：異常）
    ''' </summary>
    Public Function DBOpen() As Integer
        Try
            ' Closes any earlier connection first, so reopening never leaves the old one open.
            DBClose()
            Dim objBuilder As New SqliteConnectionStringBuilder
            ' Backslashes in the stored path become the platform separator, so Windows-style paths
            ' also open on other systems.
            objBuilder.DataSource = DataBaseName.Replace("\"c, Path.DirectorySeparatorChar)
            ' Opening a nonexistent file throws here instead of silently creating a new database,
            ' so the caller gets -1.
            objBuilder.FailIfMissing = True
            mobjConnection = New SqliteConnection(objBuilder.ToString)
            mobjConnection.Open()
            Return 0
        Catch ex As Exception
            ' Nothing after a failure, so DBClose and a later DBOpen do not touch a half-opened
            ' connection.
            mobjConnection = Nothing
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' 切断
    ''' </summary>
    Public Sub DBClose()
        If mobjConnection IsNot Nothing Then
            mobjConnection.Close()
            mobjConnection = Nothing
        End If
    End Sub

    ''' <summary>
    ''' データベースのバージョン（PRAGMA user_version）
    ''' </summary>
    Public Property DBVersion As Integer
        Get
            Using objCommand As New SqliteCommand("PRAGMA user_version", mobjConnection)
                ' A new database reports 0; SQLite returns the value as a 64-bit integer, which
                ' CInt narrows.
                Return CInt(objCommand.ExecuteScalar())
            End Using
        End Get
        Set(value As Integer)
            ' PRAGMA takes no parameters; the value is an Integer.
            Using objCommand As New SqliteCommand("PRAGMA user_version = " & value.ToString, mobjConnection)
                objCommand.ExecuteNonQuery()
            End Using
        End Set
    End Property

    ''' <summary>
    ''' SQL文（"" で消去、それ以外は1行追加）
    ''' </summary>
    Public Property Sql As String
        Get
            ' The whole buffer, with each appended line ended by a newline.
            Return mobjSql.ToString
        End Get
        Set(value As String)
            ' Only "" (or Nothing, which VB compares equal to "") clears, so callers must clear
            ' before building a new statement.
            If value = "" Then
                mobjSql.Clear()
            Else
                mobjSql.AppendLine(value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' SQL文を実行して結果を取得（0：正常、-1：異常）
    ''' </summary>
    Public Function OpenResultSet(rs As ClassDBRecordset) As Integer
        Try
            ' Runs the whole buffer and leaves it in place afterwards.
            Using objAdapter As New SqliteDataAdapter(Me.Sql, mobjConnection)
                ' A fresh table on each call, so results never merge with an earlier query.
                rs.RecordSet = New DataTable
                objAdapter.Fill(rs.RecordSet)
            End Using
            Return 0
        Catch ex As Exception
            ' Any exception, including a bad statement, becomes -1 and its message is dropped.
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' 結果を返さないSQL文を実行（0：正常、-1：異常）
    ''' </summary>
    Public Function Execute() As Integer
        Try
            Using objCommand As New SqliteCommand(Me.Sql, mobjConnection)
                objCommand.ExecuteNonQuery()
            End Using
            Return 0
        Catch ex As Exception
            ' As in OpenResultSet, every failure becomes -1 and the buffer is kept.
            Return -1
        End Try
    End Function

End Class
