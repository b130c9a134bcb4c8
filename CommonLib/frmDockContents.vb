Imports WeifenLuo.WinFormsUI.Docking

''' <summary>
''' ドッキング可能な画面の基底フォーム
''' </summary>
Public Class frmDockContents
    Inherits DockContent

    Public Property isLoad As Boolean

    ''' <summary>
    ''' 画面を所有するメインウィンドウ
    ''' </summary>
    Public Property OwnerFormWindow As frmOwner

    ''' <summary>
    ''' メインウィンドウを記憶してドッキング表示
    ''' </summary>
    Public Overloads Sub Show(owner As frmOwner, dockPanel As DockPanel, dockState As DockState)
        Me.OwnerFormWindow = owner
        ' A docked pane takes the size of its dock area (under Mono an AutoSize form lays out its
        ' docked controls at its preferred size instead).
        Me.AutoSize = False
        MyBase.Show(dockPanel, dockState)
    End Sub

    ''' <summary>
    ''' 初期処理
    ''' </summary>
    Public Overridable Function InitializeControls() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' 画面立ち上がり時のアクション
    ''' </summary>
    Public Overridable Function InitializeForm() As Integer
        Return 0
    End Function

    ''' <summary>
    ''' 画面立ち上がり終了後のアクション
    ''' </summary>
    Public Overridable Function InitializeOutside() As Object
        Return Nothing
    End Function

    Private Sub frmDockContents_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        InitializeControls()
        InitializeForm()
    End Sub

    Private Sub frmDockContents_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        InitializeOutside()
    End Sub

End Class
