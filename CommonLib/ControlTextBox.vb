''' <summary>
''' テキストボックス
''' </summary>
Public Class ControlTextBox
    Inherits TextBox

End Class
