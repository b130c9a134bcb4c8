Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window as My.Application does and reaches its parts.
''' </summary>
Friend Module TestHelper

    Friend ReadOnly DataFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data")
    Friend ReadOnly DataBaseFile As String = Path.Combine(DataFolder, "DataBase", "autobuyma.db3")

    ''' <summary>Shows a new main window (its Load sets up the database), optionally on a fresh Data folder.</summary>
    Friend Function StartMain(Optional blnFresh As Boolean = False) As frmMain
        If blnFresh AndAlso Directory.Exists(DataFolder) Then
            Directory.Delete(DataFolder, True)
        End If
        Dim frm As New frmMain
        frm.Show()
        Pump()
        Return frm
    End Function

    Friend Sub Pump()
        For i As Integer = 1 To 20
            Application.DoEvents()
        Next
    End Sub

    Friend Sub ClickButton(frm As Form, strText As String)
        FindControl(Of ToolStrip)(frm).Items.Cast(Of ToolStripItem).Single(Function(b) b.Text = strText).PerformClick()
        Pump()
    End Sub

    Friend Function FindControl(Of T As Control)(parent As Control) As T
        For Each objChild As Control In parent.Controls
            If TypeOf objChild Is T Then
                Return DirectCast(objChild, T)
            End If
            Dim objFound As T = FindControl(Of T)(objChild)
            If objFound IsNot Nothing Then
                Return objFound
            End If
        Next
        Return Nothing
    End Function

    Friend Function DockedPane(Of T)(frm As Control) As T
        Return FindControl(Of CommonLib.ControlDockPanel)(frm).Contents.OfType(Of T).Single()
    End Function

    ''' <summary>Runs SQL on the working database and returns the first value.</summary>
    Friend Function DbScalar(strSql As String) As Object
        Using objConnection As New SqliteConnection("Data Source=" & DataBaseFile)
            objConnection.Open()
            Using objCommand As New SqliteCommand(strSql, objConnection)
                Return objCommand.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
