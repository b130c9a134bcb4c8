''' <summary>
''' Hosts a docking panel whose colors are set from the owner window on load; when first shown, it
''' docks a console window auto-hidden at the bottom and a document window, then assigns that window
''' a login address.
''' </summary>
Public Class frmAutoBuymaFream

    Private Sub frmAutoBuymaFream_Load(sender As Object, e As EventArgs) Handles Me.Load
        dockMain.InitializeColor(Me.OwnerFormWindow)
    End Sub

    Private Sub frmAutoBuymaFream_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
    End Sub

    Private Sub frmAutoBuymaFream_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim objFrmConsole As New frmConsole
        objFrmConsole.Show(Me.OwnerFormWindow, Me.dockMain, WeifenLuo.WinFormsUI.Docking.DockState.DockBottomAutoHide)

        Dim objFrmAutoBuyma As New frmAutoBuyma
        objFrmAutoBuyma.Show(Me.OwnerFormWindow, Me.dockMain, WeifenLuo.WinFormsUI.Docking.DockState.Document)
        objFrmAutoBuyma.Uri = "https://www.buyma.com/login/"

    End Sub

End Class
