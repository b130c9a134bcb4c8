Imports Microsoft.Win32

Public Class StartupDatabaseTests

    <Fact>
    Public Sub FirstStartCreatesAndUpgradesTheDatabase_SecondStartKeepsIt()
        ' A fresh start creates the database and upgrades it to version 1; the window closes at
        ' once.
        Using frm As frmMain = StartMain(True)
        End Using
        Assert.True(IO.File.Exists(DataBaseFile))
        Assert.Equal(1L, DbScalar("PRAGMA user_version"))
        DbScalar("INSERT INTO MSTPRODUCT (商品名) VALUES ('靴')")

        ' A second start must neither recreate nor re-upgrade the database, so the inserted row
        ' and version 1 survive.
        Using frm As frmMain = StartMain()
        End Using
        Assert.Equal(1L, DbScalar("PRAGMA user_version"))
        Assert.Equal(1L, DbScalar("SELECT COUNT(*) FROM MSTPRODUCT"))
    End Sub

    <Fact>
    Public Sub StartWithAnUnreadableDatabaseSaysSoInTheStatusBar()
        Using frm As frmMain = StartMain(True)
        End Using
        ' Overwrites the file with text, so it exists but cannot be opened as a database.
        IO.File.WriteAllText(DataBaseFile, "not a database")

        Using frm As frmMain = StartMain()
            Assert.Equal("データベースを初期化できませんでした。", frm.statusMessage)
        End Using
    End Sub

    <Fact>
    Public Sub StartOnAProfileWithoutTheBrowserEmulationKeySetsTheEngineVersion()
        Const strKey As String = "Software\Microsoft\Internet Explorer\Main\FeatureControl\FEATURE_BROWSER_EMULATION"
        Const strApp As String = "AutoBuyMa.exe"
        Dim blnEmpty As Boolean = False
        ' Removes this program's value, and the key too when nothing else is in it.
        Using rk As RegistryKey = Registry.CurrentUser.OpenSubKey(strKey, True)
            If rk IsNot Nothing Then
                rk.DeleteValue(strApp, False)
                blnEmpty = rk.ValueCount = 0 AndAlso rk.SubKeyCount = 0
            End If
        End Using
        If blnEmpty Then
            Registry.CurrentUser.DeleteSubKey(strKey)
        End If

        Using frm As frmMain = StartMain()
        End Using
        Using rk As RegistryKey = Registry.CurrentUser.OpenSubKey(strKey)
            ' After a start, the program's value must exist with 11000 and read back as an
            ' Integer.
            Assert.Equal(11000, rk.GetValue(strApp))
        End Using
    End Sub

End Class
