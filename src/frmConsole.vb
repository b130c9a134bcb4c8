''' <summary>
''' Defines the console window that the docking host auto-hides along its bottom edge.
''' </summary>
Public Class frmConsole

End Class
