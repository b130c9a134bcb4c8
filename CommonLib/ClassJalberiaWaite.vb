''' <summary>
''' 処理待ちメッセージ画面（プログラムが待機状態に戻ると閉じる）
''' </summary>
Public Class ClassJalberiaWaite

    Private mfrmWait As Form
    Private mlblMessage As Label

    Public WriteOnly Property Message As String
        Set(value As String)
            ' The window is built lazily on the first message and reused after that.
            If mfrmWait Is Nothing Then
                mlblMessage = New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
                mfrmWait = New Form With {.FormBorderStyle = FormBorderStyle.FixedToolWindow, .StartPosition = FormStartPosition.CenterScreen,
                                          .ClientSize = New Size(360, 80), .ShowInTaskbar = False, .TopMost = True, .ControlBox = False}
                mfrmWait.Controls.Add(mlblMessage)
            End If
            mlblMessage.Text = value
            ' Shows the window, and adds the Idle handler, only while it is hidden. Repeated
            ' messages during one task therefore change only the text.
            If mfrmWait.Visible = False Then
                mfrmWait.Show()
                ' Application.Idle fires once the message queue empties, so the window hides when
                ' the current work returns to the loop.
                AddHandler Application.Idle, AddressOf pfHide
            End If
            ' Paints at once, because the busy UI thread would not handle paint messages until the
            ' work ends.
            mfrmWait.Refresh()
        End Set
    End Property

    Private Sub pfHide(sender As Object, e As EventArgs)
        ' Detached first, so it runs once per showing.
        RemoveHandler Application.Idle, AddressOf pfHide
        mfrmWait.Hide()
    End Sub

End Class
