' Loads the product master table into the form's grid during control initialization and reports
' the row count, or a load failure, through the owning window's status message. The grid stays
' hidden while it is rebuilt.
Imports CommonLib

Public Class frmProduct
    Inherits CommonLib.frmDockContents

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    Public Overrides Function InitializeControls() As Integer
        ' A nonzero result only replaces the status message; base initialization still runs
        ' afterwards.
        If pfInitiaizeGrid() <> 0 Then
            Me.OwnerFormWindow.statusMessage = "マスタを読み込めませんでした。"
        End If
        Return MyBase.InitializeControls()
    End Function

    ''' <summary>
    ''' 画面立ち上がり時のアクション
    ''' </summary>
    Public Overrides Function InitializeForm() As Integer
        Return MyBase.InitializeForm()
    End Function
    ''' <summary>
    ''' 画面立ち上がり終了後のアクション
    ''' </summary>
    Public Overrides Function InitializeOutside() As Object
        Return MyBase.InitializeOutside()
    End Function

    ''' <summary>
    ''' グリッド初期化処理
    ''' </summary>
    Private Function pfInitiaizeGrid() As Integer
        Try

            grdData.Columns.Clear()
            ' The Finally block makes the grid visible again, even when loading fails.
            grdData.Visible = False

            Dim cRecs As New ClassDBRecordset

            With mdlValbeZo.gdllLite
            .Sql() = ""
            .Sql() = "SELECT *"
            .Sql() = "  FROM MSTPRODUCT"
            ' While isLoad is set, only rows with a negative PRODUCTID are selected.
            If Me.isLoad Then
                .Sql() = " WHERE PRODUCTID < 0"
            End If
            .Sql() = "ORDER BY カテゴリ大ID,カテゴリ中ID,カテゴリ小ID,ブランドID"
            If .OpenResultSet(cRecs) <> 0 Then
                Return -1
            End If
            End With

            grdData.DataSource = cRecs.RecordSet

            ' A missing column here throws, and the Catch turns that into -1.
            grdData.Columns("PRODUCTID").Visible = False

            For i As Integer = 1 To 5
                grdData.Columns("画像" & i.ToString).Visible = False
            Next

            ' For example, 1234 rows give "マスタ件数：1,234件".
            Me.OwnerFormWindow.statusMessage = "マスタ件数：" & grdData.RowCount.ToString("#,##0") & "件"

            Return 0

        Catch ex As Exception
            Return -1
        Finally
            grdData.Visible = True
        End Try
    End Function
End Class
