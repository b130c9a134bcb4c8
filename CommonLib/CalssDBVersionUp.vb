Imports System.IO

''' <summary>
''' データベースのバージョンアップ
''' </summary>
Public Class CalssDBVersionUp

    ''' <summary>
    ''' スクリプトの [intStep] の文を実行し、バージョンを intStep + 1 にする（0：正常、-1：異常）
    ''' </summary>
    Public Function DBVersionUp(intStep As Integer, strScriptFile As String) As Integer
        ' The script name is resolved against the program folder, and a missing file returns -1
        ' before the shared SQL buffer is touched.
        Dim strFile As String = Path.Combine(gdllJalberia.jalberiaPathLib.getAppPath, strScriptFile)
        If File.Exists(strFile) = False Then
            Return -1
        End If
        Dim blnFound As Boolean = False
        Dim blnInSection As Boolean = False
        ' Clears the shared buffer; each nonblank line of the matching section is then appended as
        ' its own line.
        gdllLite.Sql = ""
        For Each strLine As String In File.ReadAllLines(strFile)
            Dim strTrim As String = strLine.Trim
            If strTrim.StartsWith("[") Then
                ' A bracket line starts a section, and only an exact "[n]" for intStep turns
                ' collecting on. For example, step 0 collects the lines under "[0]" and stops at
                ' "[1]".
                blnInSection = (strTrim = "[" & intStep.ToString & "]")
                blnFound = blnFound OrElse blnInSection
            ElseIf blnInSection AndAlso strTrim <> "" Then
                gdllLite.Sql = strLine
            End If
        Next
        ' If no section matched or the statement fails, the version is left unchanged, so the same
        ' step can be retried.
        If blnFound = False OrElse gdllLite.Execute() <> 0 Then
            Return -1
        End If
        gdllLite.DBVersion = intStep + 1
        Return 0
    End Function

End Class
