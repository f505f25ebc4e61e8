Imports System.Drawing.Drawing2D
Public Class CircularProgressbar
    ''' <summary>
    ''' Current progress in percent, read by the Paint handler on each redraw.
    ''' </summary>
    Dim percentage As Integer
    Private Sub CircularProgressbar_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Invoke percentage Bar Painting
        DrawProgress(e.Graphics, New Rectangle(5, 5, 45, 45), percentage)
    End Sub
    Private Sub DrawProgress(g As Graphics, rect As Rectangle, percentage As Single)
        ' Calculate angles
        Dim sweepAngle As Single = CSng(3.6 * percentage)
        Dim startAngle As Single = 360 - sweepAngle

        ' Draw progress using new pens
        Using blue As New Pen(Color.DodgerBlue, 5), _
            lightGray As New Pen(Color.LightGray, 5)
            ' Improve 2D smoothing
            g.SmoothingMode = SmoothingMode.AntiAlias

            ' Draw foreground and background arc
            g.DrawArc(blue, rect, -90, sweepAngle)
            ' The gray arc starts where the blue one ends (-90 is twelve o'clock, so it starts at
            ' sweep - 90) and covers the rest, so the two always total 360 degrees.
            g.DrawArc(lightGray, rect, sweepAngle - 90, startAngle)
        End Using

        ' Draw percentage text
        Using f As New Font(Me.Font.FontFamily, 10)
            Dim str As String = percentage.ToString() & "%"
            Dim strSize As SizeF = g.MeasureString(str, f)
            ' The text's top-left is offset by half its measured size from the rectangle center,
            ' which centers the label inside the ring.
            Dim pointCenter As New Point(CInt(rect.Left + rect.Width / 2 - strSize.Width / 2), CInt(rect.Top + rect.Height / 2 - strSize.Height / 2))

            ' Draw text
            g.DrawString(str, f, Brushes.Black, pointCenter)
        End Using
    End Sub
    ''' <summary>
    ''' Stores the value, then invalidates so Paint redraws the arc with it.
    ''' </summary>
    Sub updateProgress(ByVal Progress As Integer)
        percentage = Progress
        Invalidate()
        InitializeComponent()
    End Sub
End Class
