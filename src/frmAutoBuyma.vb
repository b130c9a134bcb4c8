''' <summary>
''' BUYMA のページを表示するブラウザ画面
''' </summary>
Public Class frmAutoBuyma

    ''' <summary>
    ''' Holds the address as it was set, not the page actually reached after any redirects.
    ''' </summary>
    Private mstrUri As String

    ''' <summary>
    ''' 表示するアドレス（設定するとそのアドレスへ移動）
    ''' </summary>
    Public Property Uri As String
        Get
            Return mstrUri
        End Get
        Set(value As String)
            mstrUri = value
            ' Navigation runs asynchronously, so the getter returns the requested address even
            ' before the page loads.
            WebBrowser1.Navigate(value)
        End Set
    End Property

End Class
