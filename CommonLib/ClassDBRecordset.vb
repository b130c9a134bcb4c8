''' <summary>
''' 検索結果
''' </summary>
Public Class ClassDBRecordset

    Public Property RecordSet As New DataTable

End Class
