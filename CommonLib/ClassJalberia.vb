''' <summary>
''' 共通ライブラリ
''' </summary>
Public Class ClassJalberia

    ''' <summary>
    ''' Path and setting helpers, created once with this object.
    ''' </summary>
    Public ReadOnly Property jalberiaPathLib As New ClassJalberiaPathLib

    ''' <summary>
    ''' One waiting-message window reused for every message.
    ''' </summary>
    Public ReadOnly Property JalberiaWaite As New ClassJalberiaWaite

    ''' <summary>
    ''' 例外メッセージ表示
    ''' </summary>
    Public Sub ShowMessage(title As String, ex As Exception)
        ' Shows only the exception message in an error box, with the given title.
        MessageBox.Show(ex.Message, title, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

End Class
