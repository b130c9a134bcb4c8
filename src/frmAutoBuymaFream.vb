Public Class frmAutoBuymaFream

    Private Sub frmAutoBuymaFream_Load(sender As Object, e As EventArgs) Handles Me.Load
        dockMain.InitializeColor(Me.OwnerFormWindow)
    End Sub

    Private Sub frmAutoBuymaFream_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
    End Sub

    ''' <summary>
    ''' Runs after Load, so InitializeColor has already run on dockMain before either panel is
    ''' docked into it.
    ''' </summary>
    Private Sub frmAutoBuymaFream_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim ShowDialog As New frmConsole
        ' Auto-hide keeps the console collapsed at the bottom edge.
        ShowDialog.Show(Me.OwnerFormWindow, Me.dockMain, WeifenLuo.WinFormsUI.Docking.DockState.DockBottomAutoHide)

        Dim ShowDialog1 As New frmAutoBuyma
        ShowDialog1.Show(Me.OwnerFormWindow, Me.dockMain, WeifenLuo.WinFormsUI.Docking.DockState.Document)
        ShowDialog1.Uri = "https://www.buyma.com/login/"

    End Sub

End Class
