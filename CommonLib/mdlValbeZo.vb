''' <summary>
''' 共通変数
''' </summary>
Public Module mdlValbeZo

    ''' <summary>SQLiteデータベース</summary>
    Public gdllLite As ClassDBSQLite

    ''' <summary>共通ライブラリ</summary>
    Public gdllJalberia As New ClassJalberia

End Module
