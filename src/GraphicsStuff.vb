''' <summary>
''' Builds a rounded rectangle from four corner arcs of a width-by-height ellipse, clockwise from
''' the top left. AddArc joins consecutive arcs with straight lines, and CloseFigure adds the left
''' edge.
''' </summary>
Public Class GraphicsStuff
    '圆角矩形路径，width、height 为圆角的宽和高
    Public Shared Function RoundedRectanglePath(ByVal rect As Rectangle, ByVal width As Integer, ByVal height As Integer) As Drawing2D.GraphicsPath
        Dim path As New Drawing2D.GraphicsPath
        path.AddArc(rect.Left, rect.Top, width, height, 180, 90)
        path.AddArc(rect.Right - width, rect.Top, width, height, 270, 90)
        path.AddArc(rect.Right - width, rect.Bottom - height, width, height, 0, 90)
        path.AddArc(rect.Left, rect.Bottom - height, width, height, 90, 90)
        path.CloseFigure()
        Return path
    End Function
End Class
