Public Class StartupDatabaseTests

    <Fact>
    Public Sub FirstStartCreatesAndUpgradesTheDatabase_SecondStartKeepsIt()
        Using frm As frmMain = StartMain(True)
        End Using
        Assert.True(IO.File.Exists(DataBaseFile))
        Assert.Equal(1L, DbScalar("PRAGMA user_version"))
        DbScalar("INSERT INTO MSTPRODUCT (商品名) VALUES ('靴')")

        Using frm As frmMain = StartMain()
        End Using
        Assert.Equal(1L, DbScalar("PRAGMA user_version"))
        Assert.Equal(1L, DbScalar("SELECT COUNT(*) FROM MSTPRODUCT"))
    End Sub

End Class
