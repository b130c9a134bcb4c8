' On load, the main form writes a per-user browser-emulation registry value for this executable.
' It then creates the shared SQLite wrapper and prepares the database file: it copies a template
' if the file is missing, opens it and applies version upgrades. Database failure only shows a
' status message. Toolbar buttons open new docked document windows.
Imports CommonLib
Imports CommonLib.mdlValbeZo
Imports WeifenLuo.WinFormsUI.Docking
Imports Microsoft.Win32

''' <summary>
''' メインフォーム
''' </summary>
Public Class frmMain
    Inherits frmOwner

    Const mcon_DataBase As String = "DataBase\autobuyma.db3"

    ''' <summary>
    ''' データベース初期化
    ''' </summary>
    Private Function pfInitiailizeDataBase() As Integer
        Try
            Dim strWorkPath As String = ""
            'DBファイルの存在チェック
            strWorkPath = gdllJalberia.jalberiaPathLib.getAppSetting("DefaultDir")
            ' A relative DefaultDir is rooted at the application folder. Because the database path
            ' is appended directly, DefaultDir must end with a separator. An empty setting makes
            ' Substring throw, which the Catch turns into -1.
            If strWorkPath.Substring(0, 1) = "." Then
                strWorkPath = gdllJalberia.jalberiaPathLib.getAppPath & "\" & strWorkPath
            End If
            If System.IO.File.Exists(strWorkPath & mcon_DataBase) = False Then
                If gdllJalberia.jalberiaPathLib.IsPathCheck(strWorkPath & mcon_DataBase, True) <> 0 Then
                    Return -1
                End If
                'データベースがない場合作成
                FileCopy(gdllJalberia.jalberiaPathLib.getAppPath & "\" & mcon_DataBase, strWorkPath & mcon_DataBase)
                '作成したデータベースを開く
                gdllLite.DataBaseName = strWorkPath & mcon_DataBase
                ' The copied database is opened once and closed to check that it is usable before
                ' the normal open below.
                If gdllLite.DBOpen <> 0 Then
                    Return -1
                End If
                gdllLite.DBClose()
            End If
            gdllLite.DataBaseName = strWorkPath & mcon_DataBase
            If gdllLite.DBOpen <> 0 Then
                Return -1
            End If

            ' Upgrades run one step at a time from the stored version up to one below the
            ' configured version. For example, stored 2 and setting 4 run steps 2 and 3. If the
            ' stored version is already at or above the target, nothing runs. The first failed
            ' step stops the loop.
            For lngCnt As Integer = gdllLite.DBVersion To Integer.Parse(gdllJalberia.jalberiaPathLib.getAppSetting("DBVersion")) - 1
                gdllJalberia.JalberiaWaite.Message = "データベースのバージョンアップを行っております。"
                Dim objDBVUp As New CalssDBVersionUp
                If objDBVUp.DBVersionUp(lngCnt, "JalberiaWordDelivery.solasto") <> 0 Then
                    Return -1
                End If
            Next lngCnt
            Return 0
        Catch ex As Exception
            gdllJalberia.ShowMessage("データベース初期化中", ex)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' レジストリ設定
    ''' </summary>
    Private Function pfInitializeRegist() As Integer
        Try

            Dim keyStr As String = "Software\Microsoft\Internet Explorer\Main\FeatureControl\FEATURE_BROWSER_EMULATION"
            Dim appName As String = System.Windows.Forms.Application.ProductName + ".exe"
            'キーを開く
            Dim rkB As RegistryKey = Registry.CurrentUser.OpenSubKey(keyStr, False)
            If rkB Is Nothing = True Then
                rkB = Registry.CurrentUser.CreateSubKey(keyStr)
            End If
            ' A missing value comes back as Nothing, which CInt turns into 0. So only a nonzero
            ' value skips the write.
            Dim i As Integer = CInt(rkB.GetValue(appName))
            rkB.Close()
            If i <> 0 Then
                Return 0
            End If

            ' The key is reopened writable; it exists here because it was created above if absent.
            Dim rk As RegistryKey = Registry.CurrentUser.OpenSubKey(keyStr, Microsoft.Win32.RegistryKeyPermissionCheck.ReadWriteSubTree, System.Security.AccessControl.RegistryRights.FullControl)

            rk.SetValue(appName, 11000)
            rk.Close()
            Return 0

        Catch ex As Exception
            gdllJalberia.ShowMessage("IE設定中", ex)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' gdllLite must be created before pfInitiailizeDataBase, which uses it. The registry
    ''' function's result is ignored.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'レジストリ設定
        pfInitializeRegist()
        'データベース設定
        gdllLite = New ClassDBSQLite
        If pfInitiailizeDataBase() <> 0 Then
            Me.statusMessage = "データベースを初期化できませんでした。"
        End If
        '色設定
        Call dockMain.InitializeColor(Me)
    End Sub

    Private Sub tsbAutoBuyma_Click(sender As Object, e As EventArgs) Handles tsbAutoBuyma.Click
        ' Every click creates a new instance, so repeated clicks open several document tabs.
        Dim objFrmFream As New frmAutoBuymaFream
        objFrmFream.Show(Me, dockMain, DockState.Document)
    End Sub


    Private Sub tsbProdcut_Click(sender As Object, e As EventArgs) Handles tsbProdcut.Click
        Dim objFrmProduct As New frmProduct
        objFrmProduct.Show(Me, dockMain, DockState.Document)
    End Sub

End Class
