Imports System.ComponentModel

''' <summary>
''' コンボボックス
''' </summary>
Public Class ControlCombobox
    Inherits ComboBox

    ''' <summary>
    ''' Registers with the designer's container, so the control is disposed with the form's
    ''' components.
    ''' </summary>
    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    ''' <summary>
    ''' These settings are only stored; nothing in this class reads them.
    ''' </summary>
    Public Property solaClipCodeMst As Boolean
    Public Property solaClipCodeMstSortASC As Boolean
    Public Property solaSelectedDelete As Boolean
    Public Property solaClipCodeMstKeyName As String

End Class
