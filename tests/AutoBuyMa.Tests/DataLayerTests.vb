Imports System.IO
Imports CommonLib

Public Class DataLayerTests

    Private Function OpenEmptyDatabase() As ClassDBSQLite
        ' GetTempFileName creates a zero-length file, which passes the open's existence check and
        ' acts as an empty database at version 0.
        Dim strFile As String = Path.GetTempFileName()
        ' Set on the module variable because CalssDBVersionUp works only through gdllLite.
        mdlValbeZo.gdllLite = New ClassDBSQLite With {.DataBaseName = strFile}
        Assert.Equal(0, mdlValbeZo.gdllLite.DBOpen())
        Return mdlValbeZo.gdllLite
    End Function

    <Fact>
    Public Sub VersionUpFailsAndKeepsTheVersionWhenFileSectionOrStatementIsBad()
        Dim objDB As ClassDBSQLite = OpenEmptyDatabase()
        Dim strScript As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "test.solasto")
        ' Section [0] is valid; section [1] has a syntax error.
        File.WriteAllText(strScript, "[0]" & vbLf & "CREATE TABLE A (X);" & vbLf & "[1]" & vbLf & "CREATE TABLE (;" & vbLf)

        Assert.Equal(-1, New CalssDBVersionUp().DBVersionUp(0, "missing.solasto"))
        ' The script has no [2] section, so the call fails and the version stays 0.
        Assert.Equal(-1, New CalssDBVersionUp().DBVersionUp(2, "test.solasto"))
        Assert.Equal(0, objDB.DBVersion)
        ' Running section [0] succeeds and moves the version to 1.
        Assert.Equal(0, New CalssDBVersionUp().DBVersionUp(0, "test.solasto"))
        Assert.Equal(1, objDB.DBVersion)
        ' The bad statement fails and leaves the version at 1.
        Assert.Equal(-1, New CalssDBVersionUp().DBVersionUp(1, "test.solasto"))
        Assert.Equal(1, objDB.DBVersion)
    End Sub

    <Fact>
    Public Sub OpenResultSetFailsOnABadSelect()
        Dim objDB As ClassDBSQLite = OpenEmptyDatabase()
        ' Clears first; the next two sets append lines that form one statement.
        objDB.Sql = ""
        objDB.Sql = "SELECT *"
        objDB.Sql = "FROM NOSUCHTABLE"
        ' The missing table makes Fill throw, which returns -1.
        Assert.Equal(-1, objDB.OpenResultSet(New ClassDBRecordset))
    End Sub

End Class
