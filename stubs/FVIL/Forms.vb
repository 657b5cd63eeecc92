' Stand-in for the FVIL image view control, not a renderer rebuilt: it paints the picture scaled by
' Display.Magnification, nearest neighbour, and the A-scope of its middle row when that is on.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
Imports FVIL.Data
Imports FVIL.GDI

Namespace FVIL.Forms
    Public Enum FocusMode
        None
    End Enum

    Public Class CFviImageView
        Inherits ScrollableControl

        Public Property Display As CFviDisplay
        Public Property EnableMouseGrip As Boolean
        Public Property EnableScrollBar As Boolean
        Public Property FocusMode As FocusMode
        Public Property Image As CFviImage

        Public Sub FitImageSize()
            If Image Is Nothing OrElse Image.Width = 0 Then Return
            Display.Magnification = Math.Min(ClientSize.Width / Image.Width, ClientSize.Height / Image.Height)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Image Is Nothing OrElse Image.Width = 0 Then Return
            Dim mag = Display.Magnification
            Dim scaled As New Size(CInt(Image.Width * mag), CInt(Image.Height * mag))
            AutoScroll = EnableScrollBar
            If EnableScrollBar AndAlso AutoScrollMinSize <> scaled Then AutoScrollMinSize = scaled
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            e.Graphics.InterpolationMode = InterpolationMode.NearestNeighbor
            e.Graphics.PixelOffsetMode = PixelOffsetMode.Half
            Using bmp = Image.ToBitmap()
                e.Graphics.DrawImage(bmp, New RectangleF(0, 0, CSng(Image.Width * mag), CSng(Image.Height * mag)))
            End Using
            If Display.OverlayAscope.Enable AndAlso Display.OverlayAscope.Active AndAlso Image.Width > 1 Then
                ' The grey-level profile of the middle row: x along the row, 255 at the top.
                Dim row = Image.Height \ 2
                Dim points(Image.Width - 1) As PointF
                For x = 0 To Image.Width - 1
                    Dim level = Image.Pixels(row * Image.Width + x)
                    points(x) = New PointF(CSng((x + 0.5) * mag), CSng((255 - level) / 255 * (Image.Height * mag - 1)))
                Next
                e.Graphics.DrawLines(Pens.Red, points)
            End If
        End Sub
    End Class
End Namespace
