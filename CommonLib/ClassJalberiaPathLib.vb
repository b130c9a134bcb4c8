Imports System.Configuration
Imports System.IO

''' <summary>
''' パス・設定関連
''' </summary>
Public Class ClassJalberiaPathLib

    ''' <summary>
    ''' App.config の appSettings を取得
    ''' </summary>
    Public Function getAppSetting(key As String) As String
        ' ConfigurationManager returns Nothing for a key that is not in appSettings.
        Return ConfigurationManager.AppSettings(key)
    End Function

    ''' <summary>
    ''' プログラムのあるフォルダ
    ''' </summary>
    Public ReadOnly Property getAppPath As String
        Get
            ' Removes a trailing separator, so "C:\App\" becomes "C:\App" and callers add their
            ' own separator or use Path.Combine.
            Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
        End Get
    End Property

    ''' <summary>
    ''' パスのフォルダの存在チェック（blnCreate が True なら作成）
    ''' </summary>
    Public Function IsPathCheck(strPath As String, blnCreate As Boolean) As Integer
        Try
            ' strPath is taken as a file path, and its parent folder is what gets checked; for
            ' example, "Data\DataBase\x.db3" checks "Data\DataBase". Backslashes are converted as
            ' in DBOpen.
            Dim strFolder As String = Path.GetDirectoryName(strPath.Replace("\"c, Path.DirectorySeparatorChar))
            If Directory.Exists(strFolder) = False Then
                If blnCreate = False Then
                    Return -1
                End If
                ' Creates every missing folder on the way, not only the last one.
                Directory.CreateDirectory(strFolder)
            End If
            Return 0
        Catch ex As Exception
            ' A failed creation or an invalid path returns -1, the same result as a missing folder
            ' with blnCreate False.
            Return -1
        End Try
    End Function

End Class
