''' <summary>
''' Checks what the form shows right after start-up, using a Harness built from the shared sample
''' INI text of BoardTests. Each test disposes its Harness, and the last two check that the form
''' ends up disposed and the board is never opened when start-up is cancelled.
''' </summary>
Public Class StartTests
    Private Shared ReadOnly SampleIni As String = BoardTests.SampleIni

    <Fact>
    Public Sub StartFillsTheChoicesAndSelectsTheFirst()
        Using h As New Harness(SampleIni)
            ' The sample INI gives one channel pair, so exactly one channel choice is expected.
            Assert.Equal({"CH0 - CH1"}, h.Form.ComboBoxChannel.Items.Cast(Of String)())
            Assert.Equal({"ノーマル", "内部トリガ", "外部トリガ"}, h.Form.ComboBoxTrigger.Items.Cast(Of String)())
            Assert.Equal({"グレイ", "二値", "グレイ / 二値"}, h.Form.ComboBoxBinarize.Items.Cast(Of String)())
            Assert.Equal(0, h.Form.ComboBoxChannel.SelectedIndex)
            Assert.Equal(0, h.Form.ComboBoxTrigger.SelectedIndex)
            Assert.Equal(0, h.Form.ComboBoxBinarize.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub CancellingTheLicenceClosesWithoutOpeningTheBoard()
        ' With the licence refused, the form must already be disposed by the time the constructor
        ' returns.
        Using h As New Harness(SampleIni, acceptLicence:=False)
            Assert.True(h.Form.IsDisposed)
            Assert.False(h.Board.IsOpen)
        End Using
    End Sub

    <Fact>
    Public Sub CancellingTheIniChooserCloses()
        ' A Nothing INI is treated as a cancelled chooser, and it must end start-up the same way
        ' as a refused licence.
        Using h As New Harness(Nothing)
            Assert.True(h.Form.IsDisposed)
            Assert.False(h.Board.IsOpen)
        End Using
    End Sub
End Class
