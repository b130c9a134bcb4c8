Imports System.ComponentModel
Imports System.Drawing.Drawing2D

''' <summary>
''' 角丸の枠を描けるパネル
''' </summary>
Public Class ControlPanel
    Inherits Panel

    ''' <summary>
    ''' 枠の種類
    ''' </summary>
    Public Enum solaBorderStyle
        ''' <summary>
        ''' Nothing is drawn beyond the base panel.
        ''' </summary>
        soBorderNone
        ''' <summary>
        ''' OnPaint draws a rounded rectangle inside the padding.
        ''' </summary>
        soBorderCircle
    End Enum

    Private menmBorderStyle As solaBorderStyle = solaBorderStyle.soBorderNone

    Public Sub New(container As IContainer)
        container.Add(Me)
        ' Repaints the whole panel on resize; otherwise a stretched border would leave stale
        ' edges.
        Me.ResizeRedraw = True
    End Sub

    Public Shadows Property BorderStyle As solaBorderStyle
        Get
            Return menmBorderStyle
        End Get
        Set(value As solaBorderStyle)
            menmBorderStyle = value
            ' Invalidates so a style change is redrawn at once.
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>角丸の半径</summary>
    Public Property solaCircleArc As Integer
    ''' <summary>枠の色</summary>
    Public Property solaCircleColor As Color
    ''' <summary>枠の太さ</summary>
    Public Property solaCircleWidth As Integer
    ''' <summary>枠の外側の余白</summary>
    Public Property solaPadding As Padding

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        If menmBorderStyle <> solaBorderStyle.soBorderCircle Then
            Return
        End If
        ' The pen is centred on the path, so the rectangle is inset by half the width to keep the
        ' stroke inside the padding. With padding 4, width 2 and a 100x50 client, the rectangle is
        ' (5,5,90,40) and the stroke spans 4 to 96.
        Dim intHalf As Integer = solaCircleWidth \ 2
        Dim rect As New Rectangle(solaPadding.Left + intHalf, solaPadding.Top + intHalf,
                                  Me.ClientSize.Width - solaPadding.Horizontal - solaCircleWidth,
                                  Me.ClientSize.Height - solaPadding.Vertical - solaCircleWidth)
        ' AddArc takes the bounding square of a whole ellipse, so radius r needs a 2r square.
        Dim intArc As Integer = solaCircleArc * 2
        Using objPath As New GraphicsPath, objPen As New Pen(solaCircleColor, solaCircleWidth)
            ' Corner arcs go clockwise from top-left (start angles 180, 270, 0, 90, each sweeping
            ' 90). The path joins consecutive arcs with straight edges, and CloseFigure adds the
            ' left edge.
            objPath.AddArc(rect.Left, rect.Top, intArc, intArc, 180, 90)
            objPath.AddArc(rect.Right - intArc, rect.Top, intArc, intArc, 270, 90)
            objPath.AddArc(rect.Right - intArc, rect.Bottom - intArc, intArc, intArc, 0, 90)
            objPath.AddArc(rect.Left, rect.Bottom - intArc, intArc, intArc, 90, 90)
            objPath.CloseFigure()
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            e.Graphics.DrawPath(objPen, objPath)
        End Using
    End Sub

End Class
