Imports FVIL.Forms

' The image views: zoom, A-scope and saving, after a grab from the program's start.
Public Class ViewTests
    ''' <summary>
    ''' The order CH0, CH1, CH0BIN, CH1BIN matters: the fit test matches each view to its saved size
    ''' by index.
    ''' </summary>
    Private Shared Function Views(h As Harness) As CFviImageView()
        Return {h.Form.CFviImageViewCH0, h.Form.CFviImageViewCH1, h.Form.CFviImageViewCH0BIN, h.Form.CFviImageViewCH1BIN}
    End Function

    ''' <summary>
    ''' The caller owns the returned Harness and must dispose it. The choice indexes the binarize
    ''' list: 0 grey, 1 binary, 2 both.
    ''' </summary>
    Private Shared Function Grabbed(choice As Integer) As Harness
        Dim h As New Harness(BoardTests.SampleIni)
        h.Form.ComboBoxBinarize.SelectedIndex = choice
        h.Form.ButtonGrabOne.PerformClick()
        Return h
    End Function

    <Fact>
    Public Sub DisplaySizeButtonsSetEveryView()
        Using h = Grabbed(2)
            ' Each press is paired with the magnification it must give. The second 0.1 press
            ' checks that the size stays at 0.1 once reached.
            For Each press In {(h.Form.ButtonPlus, 1.5), (h.Form.ButtonMag1, 1.0), (h.Form.ButtonMinus, 0.5), (h.Form.ButtonMinus, 0.1), (h.Form.ButtonMinus, 0.1)}
                press.Item1.PerformClick()
                Assert.All(Views(h), Sub(v) Assert.Equal(press.Item2, v.Display.Magnification, 6))
            Next
            ' Sizes are read before Fit. For a 320x480 client area, fit expects Min(320/640,
            ' 480/480) = 0.5.
            Dim sizes = Views(h).Select(Function(v) v.ClientSize).ToArray()
            h.Form.ButtonFit.PerformClick()
            For i = 0 To 3
                Assert.Equal(Math.Min(sizes(i).Width / 640, sizes(i).Height / 480), Views(h)(i).Display.Magnification, 6)
            Next
        End Using
    End Sub

    Private Shared Function ShowsOverlay(view As CFviImageView) As Boolean
        Using bmp As New Drawing.Bitmap(view.Width, view.Height)
            view.DrawToBitmap(bmp, New Drawing.Rectangle(0, 0, view.Width, view.Height))
            ' Within the picture only, which is grey.
            Dim mag = view.Display.Magnification
            ' The scan stops two pixels short of the scaled picture's edge. A grey pixel has R =
            ' G, so any pixel with R <> G counts as overlay.
            For y = 0 To CInt(view.Image.Height * mag) - 2
                For x = 0 To CInt(view.Image.Width * mag) - 2
                    Dim c = bmp.GetPixel(x, y)
                    If c.R <> c.G Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    <Fact>
    Public Sub AscopeShowsTheProfileOnEveryView()
        Using h = Grabbed(2)
            h.Form.ButtonFit.PerformClick()
            h.Form.CheckBoxAscope.Checked = True
            Assert.All(Views(h), Sub(v) Assert.True(ShowsOverlay(v)))
            h.Form.CheckBoxAscope.Checked = False
            Assert.All(Views(h), Sub(v) Assert.False(ShowsOverlay(v)))
        End Using
    End Sub

    ''' <summary>
    ''' SavePath must be set before the click, because the save button writes to it. The folder is
    ''' returned for listing.
    ''' </summary>
    Private Shared Function Save(h As Harness, name As String) As String
        Dim folder = Harness.TempFolder()
        h.SavePath = IO.Path.Combine(folder, name)
        h.Form.ButtonSaveImage.PerformClick()
        Return folder
    End Function

    Private Shared Function Files(folder As String) As String()
        Return IO.Directory.GetFiles(folder).Select(Function(f) IO.Path.GetFileName(f)).OrderBy(Function(f) f).ToArray()
    End Function

    <Fact>
    Public Sub SaveImageWritesTheShownPicturesOfTheChoice()
        Using h = Grabbed(0)
            Dim folder = Save(h, "a.bmp")
            ' Grey only: one file per channel, named by inserting _0Ch or _1Ch before the
            ' extension.
            Assert.Equal({"a_0Ch.bmp", "a_1Ch.bmp"}, Files(folder))
            Using bmp As New Drawing.Bitmap(IO.Path.Combine(folder, "a_1Ch.bmp"))
                Dim pixels = h.Form.CFviImageViewCH1.Image.Pixels
                ' Every seventh row of column 5 is compared with the 640-wide pixel buffer at
                ' y*640+5.
                For y = 0 To 479 Step 7
                    Assert.Equal(pixels(y * 640 + 5), bmp.GetPixel(5, y).R)
                Next
            End Using
        End Using
        Using h = Grabbed(1)
            ' Binary only: the files get the ChBin suffix.
            Assert.Equal({"b_0ChBin.png", "b_1ChBin.png"}, Files(Save(h, "b.png")))
        End Using
        Using h = Grabbed(2)
            Dim folder = Save(h, "c.raw")
            Assert.Equal({"c_0Ch.raw", "c_0ChBin.raw", "c_1Ch.raw", "c_1ChBin.raw"}, Files(folder))
            ' The raw file holds exactly the pixel bytes, with nothing before or after them.
            Assert.Equal(h.Form.CFviImageViewCH0BIN.Image.Pixels, IO.File.ReadAllBytes(IO.Path.Combine(folder, "c_0ChBin.raw")))
            Assert.Empty(h.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SavingAsPatShowsTheLibraryErrorWithTheRawHint()
        Using h = Grabbed(0)
            ' The .pat extension writes nothing and produces a single message that carries the
            ' library's code and function.
            Assert.Empty(Files(Save(h, "d.pat")))
            Assert.Equal({"ライブラリが例外を発行しました。code=21 func=SaveImageFile" & vbCrLf &
                          "サポートされていない画像オブジェクトです。" & vbCrLf & "Raw 形式で保存してください。"}, h.Messages)
        End Using
    End Sub
End Class
