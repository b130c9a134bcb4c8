''' <summary>
''' Checks the product master screen on a fresh database, with rows inserted straight by SQL before
''' the toolbar button opens the pane. The first test checks row count, hidden columns, sort order
''' and the count in the status bar; the second uses a table with only one image column and expects
''' the row to show without a count.
''' </summary>
Public Class ProductMasterTests

    <Fact>
    Public Sub ListsProductsInCategoryOrderWithHiddenColumnsAndCount()
        Using frm As frmMain = StartMain(True)
            ' Generates i from 1 to 1234. The large category alternates 1 and 2, the middle one
            ' cycles 0 to 2, and brand counts down from 1233, so insertion order differs from the
            ' expected order.
            DbScalar("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 1234) " &
                     "INSERT INTO MSTPRODUCT (商品名, カテゴリ大ID, カテゴリ中ID, カテゴリ小ID, ブランドID) " &
                     "SELECT 'P' || i, 2 - i % 2, i % 3, 1, 1234 - i FROM n")
            ClickButton(frm, "商品マスタ")

            Dim grd As DataGridView = FindControl(Of DataGridView)(DockedPane(Of frmProduct)(frm))
            Assert.True(grd.Visible)
            Assert.Equal(1234, grd.RowCount)
            Assert.False(grd.Columns("PRODUCTID").Visible)
            For i As Integer = 1 To 5
                Assert.False(grd.Columns("画像" & i).Visible)
            Next
            Assert.True(grd.Columns("商品名").Visible)
            ' Packs large category, middle category and brand into one number; brand stays below
            ' 10000, so one ascending check covers all three keys.
            Dim lstKeys = grd.Rows.Cast(Of DataGridViewRow).Select(
                Function(r) CLng(r.Cells("カテゴリ大ID").Value) * 10000000 + CLng(r.Cells("カテゴリ中ID").Value) * 10000 + CLng(r.Cells("ブランドID").Value)).ToList()
            Assert.Equal(lstKeys.OrderBy(Function(k) k), lstKeys)
            ' The count is shown with a thousands separator.
            Assert.Equal("マスタ件数：1,234件", frm.statusMessage)
        End Using
    End Sub

    <Fact>
    Public Sub ProductTableWithoutAnImageColumnStillShowsTheGridWithoutCount()
        Using frm As frmMain = StartMain(True)
            DbScalar("DROP TABLE MSTPRODUCT")
            DbScalar("CREATE TABLE MSTPRODUCT (PRODUCTID INTEGER PRIMARY KEY, 商品名, カテゴリ大ID, カテゴリ中ID, カテゴリ小ID, ブランドID, 画像1)")
            DbScalar("INSERT INTO MSTPRODUCT (商品名) VALUES ('靴')")
            ClickButton(frm, "商品マスタ")

            Dim grd As DataGridView = FindControl(Of DataGridView)(DockedPane(Of frmProduct)(frm))
            Assert.True(grd.Visible)
            Assert.Equal(1, grd.RowCount)
            Assert.Equal("マスタを読み込めませんでした。", frm.statusMessage)
        End Using
    End Sub

End Class
