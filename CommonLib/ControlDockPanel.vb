Imports WeifenLuo.WinFormsUI.Docking

''' <summary>
''' ドッキングパネル
''' </summary>
Public Class ControlDockPanel
    Inherits DockPanel

    Public Sub New()
        ' Panes show only after a theme is set.
        Me.Theme = New VS2005Theme
    End Sub

    ''' <summary>
    ''' スキン（設定値はテーマのスキンに反映）
    ''' </summary>
    Public Shadows Property Skin As DockPanelSkin
        Get
            Return Me.Theme.Skin
        End Get
        Set(value As DockPanelSkin)
            ' Only the two strip skins are copied into the theme's existing skin object; its other
            ' parts keep the theme's values.
            Me.Theme.Skin.AutoHideStripSkin = value.AutoHideStripSkin
            Me.Theme.Skin.DockPaneStripSkin = value.DockPaneStripSkin
        End Set
    End Property

    ''' <summary>
    ''' 色設定
    ''' </summary>
    Public Sub InitializeColor(frm As Form)
        ' Gives the form the dock panel's background colour, so gaps around panes match.
        frm.BackColor = Me.DockBackColor
    End Sub

End Class
