Imports FVIL

' The camera settings and grabs, from the program's start through the board stand-in.
Public Class BoardTests
    ''' <summary>
    ''' Path of FVC05.ini beside the test assembly, for tests that need only a working board;
    ''' OtherIni supplies known values to compare against.
    ''' </summary>
    Friend Shared ReadOnly SampleIni As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FVC05.ini")

    ''' <summary>
    ''' A fresh settings file whose values all differ from the board's defaults; its "[FVC05]" line
    ''' has no "=", so LoadIniFile passes over it, and BinarizeMode=1 sets both channels' mode.
    ''' </summary>
    Private Shared Function OtherIni() As String
        Return Harness.IniFile("[FVC05]", "Width=320", "Height=240", "Trigger=2", "ExposureTime=5000", "VideoOffsetCH0=10",
                               "VideoOffsetCH1=-20", "ThresholdCH0=100", "ThresholdCH1=150", "BinarizeMode=1")
    End Function

    ''' <summary>
    ''' Checks that the board is open, that all four views were resized to the file's 320 by 240,
    ''' and that each control and the board's thresholds show OtherIni's values.
    ''' </summary>
    Private Shared Sub AssertShowsOtherIni(h As Harness)
        Assert.True(h.Board.IsOpen)
        For Each view In {h.Form.CFviImageViewCH0, h.Form.CFviImageViewCH1, h.Form.CFviImageViewCH0BIN, h.Form.CFviImageViewCH1BIN}
            Assert.Equal({320, 240}, {view.Image.Width, view.Image.Height})
        Next
        Assert.Equal(2, h.Form.ComboBoxTrigger.SelectedIndex)
        Assert.Equal(5000D, h.Form.NumericUpDownExposure.Value)
        Assert.Equal(10D, h.Form.NumericUpDownOffsetCH0.Value)
        Assert.Equal(-20D, h.Form.NumericUpDownOffsetCH1.Value)
        Assert.Equal(100D, h.Form.NumericUpDownThresholdCH0.Value)
        Assert.Equal(150D, h.Form.NumericUpDownThresholdCH1.Value)
        Assert.Equal({100, 150}, {h.Board.BinarizeCH0.Threshold, h.Board.BinarizeCH1.Threshold})
        Assert.Equal(1, h.Form.ComboBoxBinarize.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Free run counts as stopped when the button reads Grab Continue again, Grab One is usable and
    ''' Timer1 no longer ticks.
    ''' </summary>
    Private Shared Sub AssertFreeRunStopped(h As Harness)
        Assert.Equal("Grab Continue", h.Form.ButtonGrabContinue.Text)
        Assert.True(h.Form.ButtonGrabOne.Enabled)
        Assert.False(h.Form.Timer1.Enabled)
    End Sub

    ''' <summary>
    ''' The distinct grey values of a view, sorted: a ramp gives many, a binary picture at most 0
    ''' and 255, and a picture clamped to one level a single value.
    ''' </summary>
    Private Shared Function Levels(view As FVIL.Forms.CFviImageView) As Byte()
        Return view.Image.Pixels.Distinct().OrderBy(Function(b) b).ToArray()
    End Function

    <Fact>
    Public Sub LoadingTheSettingsFileOpensTheBoardAndShowsItsValues()
        Using h As New Harness(OtherIni())
            AssertShowsOtherIni(h)
            Assert.Empty(h.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub MissingFileShowsTheErrorCodeAndGrabOneThenFails()
        ' A missing file makes LoadIniFile throw FileNotFound, the only message; the later grab
        ' fails on the size check, which comes after the open check, so the board is open but the
        ' views' images don't match its size.
        Using h As New Harness("/nonexistent/camera.ini")
            Assert.Equal({"ErrorCode= " & ErrorCodes.FileNotFound}, h.Messages)
            h.Form.ButtonGrabOne.PerformClick()
            Assert.Equal("ErrorCode= " & ErrorCodes.ImageSizeMismatch, h.Messages(1))
        End Using
    End Sub

    <Fact>
    Public Sub GrabOneFillsTheViewsOfEachBinarizeChoice()
        Using h As New Harness(SampleIni)
            For choice = 0 To 2
                h.Form.ComboBoxBinarize.SelectedIndex = choice
                ' Clearing the box first means the match proves this click wrote a time with three
                ' decimals, such as 12.345.
                h.Form.TextBoxTime.Text = ""
                h.Form.ButtonGrabOne.PerformClick()
                Assert.Matches("^\d+\.\d{3}$", h.Form.TextBoxTime.Text)
                If choice <> 1 Then
                    Assert.True(Levels(h.Form.CFviImageViewCH0).Length > 2)
                    Assert.True(Levels(h.Form.CFviImageViewCH1).Length > 2)
                    ' CH0 ramps along x and CH1 along y, so the two grey pictures differ.
                    Assert.NotEqual(h.Form.CFviImageViewCH0.Image.Pixels, h.Form.CFviImageViewCH1.Image.Pixels)
                End If
                If choice <> 0 Then
                    Assert.Equal({0, 255}, Levels(h.Form.CFviImageViewCH0BIN).Select(Function(b) CInt(b)))
                    Assert.Equal({0, 255}, Levels(h.Form.CFviImageViewCH1BIN).Select(Function(b) CInt(b)))
                    Assert.NotEqual(h.Form.CFviImageViewCH0BIN.Image.Pixels, h.Form.CFviImageViewCH1BIN.Image.Pixels)
                End If
            Next
            Assert.Empty(h.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub GrabContinueKeepsGrabbingUntilStop()
        Using h As New Harness(SampleIni)
            h.Form.ButtonGrabContinue.PerformClick()
            Assert.Equal("Stop", h.Form.ButtonGrabContinue.Text)
            Assert.False(h.Form.ButtonGrabOne.Enabled)
            ' Wait keeps dispatching messages, so Timer1 grabs meanwhile and each grab advances
            ' the frame counter, shifting the ramp.
            h.Wait(0.3)
            ' A copy is needed because a grab writes into the image's Pixels array in place, so a
            ' kept reference would show the newer picture too.
            Dim first = h.Form.CFviImageViewCH0.Image.Pixels.ToArray()
            h.Wait(0.3)
            Assert.NotEqual(first, h.Form.CFviImageViewCH0.Image.Pixels)
            h.Form.ButtonGrabContinue.PerformClick()
            AssertFreeRunStopped(h)
        End Using
    End Sub

    <Fact>
    Public Sub FailingGrabEndsFreeRun()
        Using h As New Harness(SampleIni)
            h.Form.ButtonGrabContinue.PerformClick()
            ' With the board closed under the running timer, the next grab throws NotOpen; Pump
            ' waits up to 10 seconds for that message, and free run must then end.
            h.Board.Close()
            Harness.Pump(Function() h.Messages.Count > 0)
            Assert.Equal({"ErrorCode= " & ErrorCodes.NotOpen}, h.Messages)
            AssertFreeRunStopped(h)
        End Using
    End Sub

    <Fact>
    Public Sub TriggerAndExposureReachTheBoard()
        Using h As New Harness(SampleIni)
            Dim watch = Diagnostics.Stopwatch.StartNew()
            h.Form.ComboBoxTrigger.SelectedIndex = 2
            ' One write, then one 350 ms wait for the camera to settle.
            Assert.InRange(watch.ElapsedMilliseconds, 350, 699)
            h.Form.NumericUpDownExposure.Value = 2500
            ' Both values are read back from the board, so the controls must write them through,
            ' not only show them.
            Assert.Equal(2, h.Board.Trigger)
            Assert.Equal(2500, h.Board.ExposureTime)
        End Using
    End Sub

    <Fact>
    Public Sub VideoOffsetChangesTheNextGreyGrabOfThatChannelOnly()
        Using h As New Harness(SampleIni)
            ' With offset 511 every CH0 grey value is (x + frame) mod 256 + 511, at least 511,
            ' which clamps to 255; CH1 uses only its own offset and still shows a ramp.
            h.Form.NumericUpDownOffsetCH0.Value = 511
            h.Form.ButtonGrabOne.PerformClick()
            Assert.Equal(511, h.Board.VideoOffsetCH0)
            Assert.Equal({CByte(255)}, Levels(h.Form.CFviImageViewCH0))
            Assert.True(Levels(h.Form.CFviImageViewCH1).Length > 2)
            ' With -512 each CH1 value is at most 255 - 512 = -257, clamped to 0, while CH0 keeps
            ' its single level 255.
            h.Form.NumericUpDownOffsetCH1.Value = -512
            h.Form.ButtonGrabOne.PerformClick()
            Assert.Equal({CByte(255)}, Levels(h.Form.CFviImageViewCH0))
            Assert.Equal({CByte(0)}, Levels(h.Form.CFviImageViewCH1))
        End Using
    End Sub

    <Fact>
    Public Sub BinarizeModeAndThresholdsChangeTheNextBinaryGrab()
        Using h As New Harness(SampleIni)
            h.Form.ComboBoxBinarize.SelectedIndex = 1
            ' Threshold 0 lets every grey value count as at or above it, so CH0's binary picture
            ' is all 255.
            h.Form.NumericUpDownThresholdCH0.Value = 0
            h.Form.NumericUpDownThresholdCH1.Value = 255
            Assert.Equal({1, 0}, {h.Board.BinarizeCH0.Mode, h.Board.BinarizeCH0.Threshold})
            Assert.Equal({1, 255}, {h.Board.BinarizeCH1.Mode, h.Board.BinarizeCH1.Threshold})
            h.Form.ButtonGrabOne.PerformClick()
            Assert.Equal({CByte(255)}, Levels(h.Form.CFviImageViewCH0BIN))
            ' Changing the mode writes it to both channels; each keeps its own threshold.
            h.Form.ComboBoxBinarize.SelectedIndex = 2
            Assert.Equal({0, 255}, {h.Board.BinarizeCH0.Threshold, h.Board.BinarizeCH1.Threshold})
            h.Form.ButtonGrabOne.PerformClick()
            Assert.Equal({CByte(255)}, Levels(h.Form.CFviImageViewCH0BIN))
            h.Form.ComboBoxBinarize.SelectedIndex = 0
            Assert.Equal({0, 0}, {h.Board.BinarizeCH0.Mode, h.Board.BinarizeCH1.Mode})
        End Using
    End Sub

    <Fact>
    Public Sub ReloadStopsFreeRunAndShowsTheOtherFile()
        Using h As New Harness(SampleIni)
            h.Form.ButtonGrabContinue.PerformClick()
            ' Set before the click so the timer answers the reload's chooser with OtherIni.
            h.IniPath = OtherIni()
            h.Form.ButtonReLoadIni.PerformClick()
            AssertFreeRunStopped(h)
            AssertShowsOtherIni(h)
        End Using
    End Sub

    <Fact>
    Public Sub CancellingReloadKeepsTheWindowAndTheBoard()
        Using h As New Harness(SampleIni)
            h.IniPath = Nothing
            h.Form.ButtonReLoadIni.PerformClick()
            Assert.False(h.Form.IsDisposed)
            Assert.True(h.Board.IsOpen)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheWindowClosesTheBoard()
        Using h As New Harness(SampleIni)
            Assert.True(h.Board.IsOpen)
            h.Form.Close()
            Assert.False(h.Board.IsOpen)
        End Using
    End Sub
End Class
