' Stand-in for the FVIL image file functions: saves through System.Drawing, or as raw bytes.
Imports System.Drawing.Imaging
Imports FVIL.Data

Namespace FVIL.File
    Public Class [Function]
        ' The file type comes from the extension; any other fails with ErrorCodes.UnsupportedImage.
        Public Shared Sub SaveImageFile(fileName As String, image As CFviImage)
            Dim format As ImageFormat
            Select Case IO.Path.GetExtension(fileName).ToLowerInvariant()
                Case ".raw"
                    IO.File.WriteAllBytes(fileName, image.Pixels)
                    Return
                Case ".bmp", ".dib"
                    format = ImageFormat.Bmp
                Case ".png"
                    format = ImageFormat.Png
                Case ".jpg", ".jpeg"
                    format = ImageFormat.Jpeg
                Case ".tif", ".tiff"
                    format = ImageFormat.Tiff
                Case Else
                    Throw New CFviException(ErrorCodes.UnsupportedImage, "SaveImageFile")
            End Select
            Using bmp = image.ToBitmap()
                bmp.Save(fileName, format)
            End Using
        End Sub
    End Class
End Namespace
