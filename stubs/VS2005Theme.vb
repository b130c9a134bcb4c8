' Stand-in for the VS2005 theme of the DockPanelSuite.ThemeVS2005 package, which is not served.
' DockPanelSuite 3.1.1 shows no pane until a theme is set: this plain theme hands on the core
' library's own default factories (those of a new DockPanel's Theme.Extender), so panes dock and
' show. It draws no tabs.
Namespace Global.WeifenLuo.WinFormsUI.Docking

    Public Class VS2005Theme
        Inherits ThemeBase

        Public Sub New()
            Skin = New DockPanelSkin()
            Using objPanel As New DockPanel
                Dim objDefault As DockPanelExtender = objPanel.Theme.Extender
                With Extender
                    .AutoHideStripFactory = objDefault.AutoHideStripFactory
                    .AutoHideWindowFactory = objDefault.AutoHideWindowFactory
                    .DockIndicatorFactory = objDefault.DockIndicatorFactory
                    .DockOutlineFactory = objDefault.DockOutlineFactory
                    .DockPaneCaptionFactory = objDefault.DockPaneCaptionFactory
                    .DockPaneFactory = objDefault.DockPaneFactory
                    .DockPaneSplitterControlFactory = objDefault.DockPaneSplitterControlFactory
                    .DockPaneStripFactory = objDefault.DockPaneStripFactory
                    .DockWindowFactory = objDefault.DockWindowFactory
                    .FloatWindowFactory = objDefault.FloatWindowFactory
                    .PaneIndicatorFactory = objDefault.PaneIndicatorFactory
                    .PanelIndicatorFactory = objDefault.PanelIndicatorFactory
                    .WindowSplitterControlFactory = objDefault.WindowSplitterControlFactory
                End With
            End Using
        End Sub

    End Class

End Namespace
