Imports WeifenLuo.WinFormsUI.Docking

Public Class AutoListingTests

    <Fact>
    Public Sub OpensConsoleAndBrowserOnTheLoginPage()
        Using frm As frmMain = StartMain()
            ' The button opens a frame pane in the main window's dock panel. The console and
            ' browser are panes in the frame's own dock panel.
            ClickButton(frm, "BUYMA自動出品")

            Dim objFrame As frmAutoBuymaFream = DockedPane(Of frmAutoBuymaFream)(frm)
            Assert.Equal(DockState.Document, objFrame.DockState)
            ' The console starts hidden as a bottom auto-hide strip.
            Assert.Equal(DockState.DockBottomAutoHide, DockedPane(Of frmConsole)(objFrame).DockState)
            Dim objBrowser As frmAutoBuyma = DockedPane(Of frmAutoBuyma)(objFrame)
            Assert.Equal(DockState.Document, objBrowser.DockState)
            ' Compares the requested address, not a loaded page.
            Assert.Equal("https://www.buyma.com/login/", objBrowser.Uri)
        End Using
    End Sub

End Class
