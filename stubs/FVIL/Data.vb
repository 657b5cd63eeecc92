' Stand-in for the FVIL image: an 8-bit grey picture held as bytes, row by row.
Imports System.Drawing
Imports System.Drawing.Imaging

Namespace FVIL.Data
    Public Class CFviImage
        Friend Width As Integer
        Friend Height As Integer
        Friend Pixels As Byte() = {}

        Friend Sub Resize(newWidth As Integer, newHeight As Integer)
            Width = newWidth
            Height = newHeight
            Pixels = New Byte(newWidth * newHeight - 1) {}
        End Sub

        ' The picture as a 24-bit bitmap with equal red, green and blue.
        Friend Function ToBitmap() As Bitmap
            Dim bmp As New Bitmap(Width, Height, PixelFormat.Format24bppRgb)
            Dim bits = bmp.LockBits(New Rectangle(0, 0, Width, Height), ImageLockMode.WriteOnly, bmp.PixelFormat)
            Dim row(bits.Stride - 1) As Byte
            For y = 0 To Height - 1
                For x = 0 To Width - 1
                    Dim grey = Pixels(y * Width + x)
                    row(x * 3) = grey
                    row(x * 3 + 1) = grey
                    row(x * 3 + 2) = grey
                Next
                Runtime.InteropServices.Marshal.Copy(row, 0, bits.Scan0 + y * bits.Stride, bits.Stride)
            Next
            bmp.UnlockBits(bits)
            Return bmp
        End Function
    End Class
End Namespace

Namespace FVIL.Data.Pattern
    Public Enum MaskBit
        Bit1
    End Enum
End Namespace
