''' <summary>
''' メインウィンドウの基底フォーム（下部にステータスバー）
''' </summary>
Public Class frmOwner
    Inherits Form

    Private ReadOnly mobjStatusStrip As New StatusStrip
    Private ReadOnly mobjStatusLabel As New ToolStripStatusLabel

    Public Sub New()
        mobjStatusStrip.Items.Add(mobjStatusLabel)
        ' Keeps its height while the message is empty.
        mobjStatusStrip.MinimumSize = New Size(0, 22)
        Me.Controls.Add(mobjStatusStrip)
    End Sub

    ''' <summary>
    ''' ステータスバーに表示するメッセージ
    ''' </summary>
    Public Property statusMessage As String
        Get
            Return mobjStatusLabel.Text
        End Get
        Set(value As String)
            mobjStatusLabel.Text = value
        End Set
    End Property

End Class
