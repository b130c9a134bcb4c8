Imports System.ComponentModel

''' <summary>
''' グリッド
''' </summary>
Public Class ControlGridView
    Inherits DataGridView

    ''' <summary>
    ''' Registers with the designer's container for disposal with the form.
    ''' </summary>
    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    ''' <summary>
    ''' Stored settings only; this class does not read them.
    ''' </summary>
    Public Property solaAutoRowSize As Boolean
    Public Property solaBackSpace As Boolean
    Public Property solaJoinColumnHeadText As Boolean
    Public Property solaMoveEnter As Boolean
    Public Property solaRowJoin As String

End Class
