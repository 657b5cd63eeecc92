' Runs a two-channel grabber through the FVIL video object. After a licence dialog it asks for an
' INI file, opens the video, loads the file and sizes four images that four image views display.
' Grabs fill the grey pair, the binarized pair or all four, depending on the binarize combo,
' either once per click or repeatedly from a timer, and the elapsed time is shown in TextBoxTime.
' Trigger, exposure, offset and threshold controls write straight to the video, but only while
' m_flgVideoOpened is True, so events raised while the form fills its controls never reach it. The
' images can be saved with channel suffixes, and zoom and A-scope overlay settings are applied to
' all four views together.
Imports System.Windows.Forms

Public Class Form_FVC05_2CHSAMPLE
    ''' <summary>
    ''' Grey images for channels 0 and 1 and their binarized counterparts; Shown attaches each to
    ''' its own view, ChangeImageSize sizes them, and grabs and saves use these same objects.
    ''' </summary>
    Private m_image_CH0 As New FVIL.Data.CFviImage
    Private m_image_CH1 As New FVIL.Data.CFviImage
    Private m_image_CH0BIN As New FVIL.Data.CFviImage
    Private m_image_CH1BIN As New FVIL.Data.CFviImage
    ''' <summary>
    ''' The single video object; on an INI reload it is closed and opened again in place rather than
    ''' replaced.
    ''' </summary>
    Private m_video As New FVIL.Video.CFviVideoFVC05
    ''' <summary>
    ''' Times each grab; the value returned by Stop is written to TextBoxTime with three decimals.
    ''' </summary>
    Private m_timer As New FVIL.CFviTimeCounter
    ''' <summary>
    ''' Holds the video's ErrorCode read inside a Catch block; it is only read by the message box
    ''' that follows.
    ''' </summary>
    Private intErr As Integer
    ''' <summary>
    ''' Set by fnSetIniFile; it is empty after a cancelled browse dialog, which is how that method
    ''' tells a cancel from a choice.
    ''' </summary>
    Public m_strIniFilePath As String
    ''' <summary>
    ''' True once Open succeeds; cleared on form closing and just before a reload reopens the video;
    ''' every setting handler checks it, and so does the timer tick before grabbing.
    ''' </summary>
    Private m_flgVideoOpened As Boolean
    ''' <summary>
    ''' True while continuous grabbing runs; the Grab Continue button and the INI reload read it to
    ''' decide whether Timer1 must be stopped.
    ''' </summary>
    Private m_flgFreerun As Boolean
#Region "初期化・終了"
    ''' <summary>
    ''' Load runs before Shown, so the video is not open yet and the SelectedIndex assignments below
    ''' raise change events whose handlers do nothing because m_flgVideoOpened is False.
    ''' </summary>
    Private Sub FormMainLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        FVIL._SetUp.InitVisionLibrary()
        m_flgVideoOpened = False
        m_flgFreerun = False
        Me.TextBoxTime.Text = "0"
        '
        '入力チャンネル
        Me.ComboBoxChannel.Items.Clear()
        ' Only one channel entry exists, so index 0 is the only value this combo can pass to
        ' InputChannel.
        Me.ComboBoxChannel.Items.Add("CH0 - CH1")
        Me.ComboBoxChannel.SelectedIndex = 0
        '
        'トリガー
        Me.ComboBoxTrigger.Items.Clear()
        ' The trigger index is written to the video's Trigger as is, and fnSetIniFile sets this
        ' index back from Trigger, so the item order has to match the values Trigger takes.
        Me.ComboBoxTrigger.Items.Add("ノーマル")
        Me.ComboBoxTrigger.Items.Add("内部トリガ")
        Me.ComboBoxTrigger.Items.Add("外部トリガ")
        Me.ComboBoxTrigger.SelectedIndex = 0
        '
        '二値化
        Me.ComboBoxBinarize.Items.Clear()
        ' Indexes 0 and 1 become binarize modes 0 and 1; index 2 affects only which images are
        ' grabbed and saved, and the binarize handler maps it to mode 1.
        Me.ComboBoxBinarize.Items.Add("グレイ")
        Me.ComboBoxBinarize.Items.Add("二値")
        Me.ComboBoxBinarize.Items.Add("グレイ / 二値")
        Me.ComboBoxBinarize.SelectedIndex = 0
    End Sub

    Private Sub formMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        '
        'ライセンス確認
        Dim frmDlg As New dialogLicence
        ' Any result other than OK closes the form before the INI dialog or any video setup runs.
        If frmDlg.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
            Me.Close()
            Return
        End If
        '
        'イメージの設定
        fnSetIniFile()
        ' The views are attached after fnSetIniFile, so when the video opened they first show
        ' images already sized by ChangeImageSize.
        CFviImageViewCH0.Image = m_image_CH0
        CFviImageViewCH1.Image = m_image_CH1
        CFviImageViewCH0BIN.Image = m_image_CH0BIN
        CFviImageViewCH1BIN.Image = m_image_CH1BIN
    End Sub

    Private Sub FormMainFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The video is closed only when the flag says it was opened, and the flag is cleared with
        ' it.
        If m_flgVideoOpened = True Then
            '
            ' ビデオを閉じる
            m_video.Close()
            m_flgVideoOpened = False
        End If
    End Sub
#End Region
#Region "カメラ"
    Private Sub fnSetIniFile()
        ' Cleared first so a cancelled dialog leaves an empty path, which sends control to the
        ' ElseIf branch below.
        m_strIniFilePath = ""
        If Form_BROWSEINI.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            m_strIniFilePath = Form_BROWSEINI.strIniFilePath
        End If
        '
        If m_strIniFilePath.Length > 0 Then
            Try
                ' On a reload the open video is closed before Open is called again on the same
                ' object, and the flag is cleared until Open succeeds.
                If m_video.IsOpen = True Then
                    m_video.Close()
                    m_flgVideoOpened = False
                End If
                '
                ' ビデオ入力用クラスを生成
                m_video.Open(-1, 0)
                ' Set right after Open so the control updates below reach the video; if a later
                ' step throws, the flag stays True while the remaining steps are skipped.
                m_flgVideoOpened = True
                '
                ' カメラを使用できるようになるまで待ち
                System.Threading.Thread.Sleep(350)
                '
                ' 画像取り込みの枚数設定
                ' 複数の画像が取り込める場合(シミュレートなど)は
                ' 指定枚数の画像が取り込まれるまでGrabImage関数は復帰しない
                ' 通常のビデオ入力では、1を設定
                ' 複数枚取り込まれたうち最後の1枚だけイメージにコピーされる
                m_video.SimGrab = 2
                '
                ' INIファイル読み込み
                If m_strIniFilePath.Length > 0 Then
                    m_video.LoadIniFile(m_strIniFilePath)
                End If
                '
                ' 画像の大きさを合わせる
                m_video.ChangeImageSize(m_image_CH0)
                m_video.ChangeImageSize(m_image_CH1)
                m_video.ChangeImageSize(m_image_CH0BIN)
                m_video.ChangeImageSize(m_image_CH1BIN)
                '
                'トリガーモード設定
                Me.ComboBoxTrigger.SelectedIndex = m_video.Trigger
                Me.NumericUpDownExposure.Value = m_video.ExposureTime
                'オフセット
                Me.NumericUpDownOffsetCH0.Value = m_video.VideoOffsetCH0
                Me.NumericUpDownThresholdCH0.Value = m_video.BinarizeCH0.Threshold
                Me.NumericUpDownOffsetCH1.Value = m_video.VideoOffsetCH1
                ' Next, ComboBoxBinarize takes BinarizeCH0.Mode as its index: mode 1 selects index
                ' 1, so a combined grey/binary choice (index 2) made before a reload is not
                ' restored.
                Me.NumericUpDownThresholdCH1.Value = m_video.BinarizeCH1.Threshold

                '二値化関連設定
                ComboBoxBinarize.SelectedIndex = m_video.BinarizeCH0.Mode
            Catch ex As Exception
                ' The code shown comes from the video object, not from the exception; an Open
                ' failure leaves m_flgVideoOpened False, so every setting handler then skips the
                ' video.
                intErr = m_video.ErrorCode
                MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        ElseIf m_flgVideoOpened = False Then
            ' Cancelling the ini dialog at startup closes the whole form; on "ReLoad Ini File" the
            ' open video is kept.
            Me.Close()
        End If
    End Sub
#End Region
#Region "Grabボタン"
    Private Sub ButtonGrabOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGrabOne.Click
        Try
            ' The measured time covers only the grab call, not the view refreshes that follow.
            m_timer.Start()
            '
            ' カメラ画像をイメージにコピーする
            Select Case Me.ComboBoxBinarize.SelectedIndex
                ' Index 0 grabs only the grey pair, 1 only the binarized pair, 2 both pairs in one
                ' synchronized call; with no selection (-1) no case matches, yet the timing and
                ' refresh still run.
                Case 0
                    m_video.GrabImageSync(m_image_CH0, m_image_CH1)
                Case 1
                    m_video.GrabImageSync(m_image_CH0BIN, m_image_CH1BIN)
                Case 2
                    m_video.GrabImageSync(m_image_CH0, m_image_CH1, m_image_CH0BIN, m_image_CH1BIN)
            End Select
            '
            Dim Interval As Double
            Interval = m_timer.Stop
            TextBoxTime.Text = Interval.ToString("0.000")
            '
            '取り込んだ画像を表示
            CFviImageViewCH0.Refresh()
            ' All four views are refreshed whichever pair was grabbed; views whose images were not
            ' grabbed keep their previous content.
            CFviImageViewCH1.Refresh()
            CFviImageViewCH0BIN.Refresh()
            CFviImageViewCH1BIN.Refresh()
            '
        Catch ex As Exception
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonGrabContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGrabContinue.Click
        ' Toggles free run. The caption, Grab One's Enabled state and Timer1 all follow
        ' m_flgFreerun, and the same stop sequence is repeated in ButtonReLoadIni_Click and in the
        ' tick's error path.
        If m_flgFreerun = True Then
            Me.ButtonGrabContinue.Text = "Grab Continue"
            ButtonGrabOne.Enabled = True
            m_flgFreerun = False
            Timer1.Enabled = False
        Else
            Me.ButtonGrabContinue.Text = "Stop"
            ButtonGrabOne.Enabled = False
            m_flgFreerun = True
            ' Because each tick stops the timer and re-enables it after grabbing, 100 ms is the
            ' gap between the end of one grab and the next tick, so frames come at grab time plus
            ' about 100 ms.
            Timer1.Interval = 100
            Timer1.Start()
        End If
        ' Processes pending messages so the new caption and Enabled state are painted at once.
        Application.DoEvents()
    End Sub
    '
    Private Sub Timer1Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopped first so no further tick can start while this grab runs or an error box is open.
        Timer1.Stop()
        Try
            ' When the video is not open nothing is grabbed, but the timer is still re-enabled, so
            ' free run keeps ticking idle until stopped.
            If m_flgVideoOpened = True Then
                m_timer.Start()
                '
                'カメラ画像をイメージにコピーする
                Select Case Me.ComboBoxBinarize.SelectedIndex
                    Case 0
                        m_video.GrabImageSync(m_image_CH0, m_image_CH1)
                    Case 1
                        m_video.GrabImageSync(m_image_CH0BIN, m_image_CH1BIN)
                    Case 2
                        m_video.GrabImageSync(m_image_CH0, m_image_CH1, m_image_CH0BIN, m_image_CH1BIN)
                End Select
                '
                Dim Interval As Double
                Interval = m_timer.Stop
                TextBoxTime.Text = Interval.ToString("0.000")
                '
                '取り込んだ画像を表示
                CFviImageViewCH0.Refresh()
                CFviImageViewCH1.Refresh()
                CFviImageViewCH0BIN.Refresh()
                CFviImageViewCH1BIN.Refresh()
            End If
            Timer1.Enabled = True
        Catch ex As Exception
            '
            'エラー処理
            Me.ButtonGrabContinue.Text = "Grab Continue"
            ButtonGrabOne.Enabled = True
            m_flgFreerun = False
            Timer1.Enabled = False
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "入力チャンネル"
    Private Sub ComboBoxChannel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxChannel.SelectedIndexChanged
        Try
            If m_flgVideoOpened = True Then
                ' The combo index is passed through unchanged as the input channel.
                m_video.InputChannel = ComboBoxChannel.SelectedIndex
            End If
        Catch ex As Exception
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ComboBoxTrigger_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxTrigger.SelectedIndexChanged
        Try
            If m_flgVideoOpened = True Then
                ' The 350 ms sleep matches the wait after Open and blocks the UI thread for that
                ' time.
                m_video.Trigger = Me.ComboBoxTrigger.SelectedIndex
                System.Threading.Thread.Sleep(350)
            End If
        Catch ex As Exception
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ExposureValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownExposure.ValueChanged
        Try
            If m_flgVideoOpened = True Then
                ' Written on every value change, so each spin-button step sends a new exposure to
                ' the video.
                m_video.ExposureTime = NumericUpDownExposure.Value
            End If
        Catch ex As Exception
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "カメラ映像オフセット"
    Private Sub NumericUpDownOffsetCH0_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownOffsetCH0.ValueChanged
        Try
            If m_flgVideoOpened = True Then
                ' Offsets are written per channel; nothing keeps CH0 and CH1 equal.
                m_video.VideoOffsetCH0 = NumericUpDownOffsetCH0.Value
            End If
        Catch ex As Exception
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NumericUpDownOffsetCH1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownOffsetCH1.ValueChanged
        Try
            If m_flgVideoOpened = True Then
                m_video.VideoOffsetCH1 = NumericUpDownOffsetCH1.Value
            End If
        Catch ex As Exception
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "映像二値化"
    Private Sub ComboBoxBinarize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxBinarize.SelectedIndexChanged
        Try
            If m_flgVideoOpened = True Then
                ' The current settings from m_video.Binarize are the starting point; only Mode is
                ' changed here.
                Dim video_binarize As FVIL.Video.CFviVideoBinarize = m_video.Binarize
                ' Index 0 gives mode 0; indexes 1 and 2 give mode 1, since the combined view still
                ' needs binarized images. An index of -1 also passes this test and is written as
                ' mode -1.
                If ComboBoxBinarize.SelectedIndex < 2 Then
                    video_binarize.Mode = ComboBoxBinarize.SelectedIndex
                Else
                    video_binarize.Mode = 1
                End If
                ' The mode is written to both channels; each keeps its own threshold.
                m_video.BinarizeCH0 = video_binarize
                video_binarize.Threshold = m_video.BinarizeCH1.Threshold
                m_video.BinarizeCH1 = video_binarize
                '
                If video_binarize.Mode <> 0 Then
                    m_video.ChangeImageSize(m_image_CH0BIN)
                    m_video.ChangeImageSize(m_image_CH1BIN)
                End If
            End If
        Catch ex As Exception
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NumericUpDownThresholdCH0_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownThresholdCH0.ValueChanged
        Try
            If m_flgVideoOpened = True Then
                ' Starts from m_video.Binarize, sets only the threshold and writes it to CH0
                ' alone, so CH1 is not touched.
                Dim video_binarize As FVIL.Video.CFviVideoBinarize = m_video.Binarize
                video_binarize.Threshold = NumericUpDownThresholdCH0.Value
                m_video.BinarizeCH0 = video_binarize
            End If
        Catch ex As Exception
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NumericUpDownThresholdCH1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownThresholdCH1.ValueChanged
        Try
            If m_flgVideoOpened = True Then
                Dim video_binarize As FVIL.Video.CFviVideoBinarize = m_video.Binarize
                ' Mirrors the CH0 handler for channel 1; the CH0 threshold is left as it is.
                video_binarize.Threshold = NumericUpDownThresholdCH1.Value
                m_video.BinarizeCH1 = video_binarize
            End If
        Catch ex As Exception
            intErr = m_video.ErrorCode
            MessageBox.Show("ErrorCode= " + intErr.ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "ボタン"
    Private Sub ButtonReLoadIni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReLoadIni.Click
        ' Free run is stopped first so no tick grabs while fnSetIniFile closes and reopens the
        ' video; DoEvents lets the button repaint before the file dialog opens.
        If m_flgFreerun = True Then
            Me.ButtonGrabContinue.Text = "Grab Continue"
            ButtonGrabOne.Enabled = True
            m_flgFreerun = False
            Timer1.Enabled = False
            Application.DoEvents()
        End If
        fnSetIniFile()
    End Sub

    Private Sub ButtonSaveImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveImage.Click
        Dim frmDlg As New SaveFileDialog
        ' Filter entries are description|pattern pairs, so each appended part starts with a bar;
        ' the first entry combines all image types, including *.pat, and the last allows any file.
        frmDlg.Filter = "画像ファイル(*.bmp;*.dib;*.png;*.jpg;*.jpeg;*.tif;*.tiff;*.raw;*.pat)" & _
                            "|*.bmp;*.dib;*.png;*.jpg;*.jpeg;*.tif;*.tiff;*.raw;*.pat"
        frmDlg.Filter &= "|Bitmap ファイル (*.bmp;*.dib)|*.bmp;*.dib"
        frmDlg.Filter &= "|Png ファイル (*.png)|*.png"
        frmDlg.Filter &= "|Jpeg ファイル (*.jpg;*.jpeg)|*.jpg;*.jpeg"
        frmDlg.Filter &= "|Tiff ファイル (*.tif;*.tiff)|*.tif;*.tiff"
        frmDlg.Filter &= "|Raw ファイル (*.raw)|*.raw"
        frmDlg.Filter &= "|すべてのファイル (*.*)|*.*"
        frmDlg.OverwritePrompt = True
        Try
            If frmDlg.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                Return
            End If
            Dim intPos As Integer
            ' The index of the last dot, so each suffix goes just before the extension: "C:\a\img.bmp"
            ' gives "C:\a\img_0Ch.bmp". With no dot, LastIndexOfAny returns -1 and Insert throws,
            ' which the general handler below reports.
            intPos = frmDlg.FileName.LastIndexOfAny(".")
            ' The files written follow the binarize combo: with index 2 and "img.png", four files
            ' are saved: img_0Ch.png, img_1Ch.png, img_0ChBin.png and img_1ChBin.png. With index
            ' -1 nothing is saved and no message appears.
            If Me.ComboBoxBinarize.SelectedIndex = 0 Or Me.ComboBoxBinarize.SelectedIndex = 2 Then
                ' The views' Image properties are the images attached in Shown, so the saved data
                ' is whatever the last grab left in them.
                FVIL.File.Function.SaveImageFile(frmDlg.FileName.Insert(intPos, "_0Ch"), CFviImageViewCH0.Image)
                FVIL.File.Function.SaveImageFile(frmDlg.FileName.Insert(intPos, "_1Ch"), CFviImageViewCH1.Image)
            End If
            If Me.ComboBoxBinarize.SelectedIndex = 1 Or Me.ComboBoxBinarize.SelectedIndex = 2 Then
                FVIL.File.Function.SaveImageFile(frmDlg.FileName.Insert(intPos, "_0ChBin"), CFviImageViewCH0BIN.Image)
                FVIL.File.Function.SaveImageFile(frmDlg.FileName.Insert(intPos, "_1ChBin"), CFviImageViewCH1BIN.Image)
            End If
        Catch ex As FVIL.CFviException
            Dim strMsg As String
            strMsg = String.Format("ライブラリが例外を発行しました。code={0} func={1}", ex.ErrorCode, ex.Function)
            Select Case ex.ErrorCode
                ' For codes 12 and 21 the message adds that the image object is unsupported and
                ' should be saved in Raw format.
                Case 12, 21
                    strMsg += vbCrLf + "サポートされていない画像オブジェクトです。"
                    strMsg += vbCrLf + "Raw 形式で保存してください。"
            End Select
            MessageBox.Show(strMsg, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonMag1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMag1.Click
        ' Resets all four views to magnification 1, then refreshes each so it redraws at that
        ' scale.
        CFviImageViewCH0.Display.Magnification = 1
        CFviImageViewCH1.Display.Magnification = 1
        CFviImageViewCH0BIN.Display.Magnification = 1
        CFviImageViewCH1BIN.Display.Magnification = 1
        CFviImageViewCH0.Refresh()
        CFviImageViewCH1.Refresh()
        CFviImageViewCH0BIN.Refresh()
        CFviImageViewCH1BIN.Refresh()
    End Sub

    Private Sub ButtonFit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFit.Click
        ' Each view fits its own image, so the four magnifications may differ afterwards; the next
        ' Plus or Minus press applies CH0's value to all four.
        CFviImageViewCH0.FitImageSize()
        CFviImageViewCH1.FitImageSize()
        CFviImageViewCH0BIN.FitImageSize()
        CFviImageViewCH1BIN.FitImageSize()
        CFviImageViewCH0.Refresh()
        CFviImageViewCH1.Refresh()
        CFviImageViewCH0BIN.Refresh()
        CFviImageViewCH1BIN.Refresh()
    End Sub

    Private Sub ButtonPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlus.Click
        Dim dblMag As Double
        ' CH0's magnification is the reference, so all four views end up equal: from 1.0 they all
        ' go to 1.5.
        dblMag = CFviImageViewCH0.Display.Magnification
        dblMag += 0.5
        '
        CFviImageViewCH0.Display.Magnification = dblMag
        CFviImageViewCH1.Display.Magnification = dblMag
        CFviImageViewCH0BIN.Display.Magnification = dblMag
        CFviImageViewCH1BIN.Display.Magnification = dblMag
        CFviImageViewCH0.Refresh()
        CFviImageViewCH1.Refresh()
        CFviImageViewCH0BIN.Refresh()
        CFviImageViewCH1BIN.Refresh()
    End Sub

    Private Sub ButtonMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMinus.Click
        Dim dblMag As Double
        dblMag = CFviImageViewCH0.Display.Magnification
        dblMag -= 0.5
        ' Kept positive: 1.0 gives 0.5, 0.5 gives 0, which becomes 0.1, and another press gives
        ' 0.1 again; Plus from 0.1 then gives 0.6, off the half-step grid.
        If dblMag <= 0 Then dblMag = 0.1
        '
        CFviImageViewCH0.Display.Magnification = dblMag
        CFviImageViewCH1.Display.Magnification = dblMag
        CFviImageViewCH0BIN.Display.Magnification = dblMag
        CFviImageViewCH1BIN.Display.Magnification = dblMag
        CFviImageViewCH0.Refresh()
        CFviImageViewCH1.Refresh()
        CFviImageViewCH0BIN.Refresh()
        CFviImageViewCH1BIN.Refresh()
    End Sub
#End Region

#Region "オーバーレイ（Ascope）"
    Private Sub CheckBoxAScope_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAscope.CheckedChanged
        ' An Indeterminate state would also count as on.
        ' Enable and Active are both set on all four views so the overlay shows the same way
        ' everywhere.
        If Me.CheckBoxAscope.CheckState <> CheckState.Unchecked Then
            CFviImageViewCH0.Display.OverlayAscope.Enable = True
            CFviImageViewCH0.Display.OverlayAscope.Active = True
            CFviImageViewCH1.Display.OverlayAscope.Enable = True
            CFviImageViewCH1.Display.OverlayAscope.Active = True
            CFviImageViewCH0BIN.Display.OverlayAscope.Enable = True
            CFviImageViewCH0BIN.Display.OverlayAscope.Active = True
            CFviImageViewCH1BIN.Display.OverlayAscope.Enable = True
            CFviImageViewCH1BIN.Display.OverlayAscope.Active = True
        Else
            CFviImageViewCH0.Display.OverlayAscope.Enable = False
            CFviImageViewCH0.Display.OverlayAscope.Active = False
            CFviImageViewCH1.Display.OverlayAscope.Enable = False
            CFviImageViewCH1.Display.OverlayAscope.Active = False
            CFviImageViewCH0BIN.Display.OverlayAscope.Enable = False
            CFviImageViewCH0BIN.Display.OverlayAscope.Active = False
            CFviImageViewCH1BIN.Display.OverlayAscope.Enable = False
            CFviImageViewCH1BIN.Display.OverlayAscope.Active = False
        End If
        ' Redraws at once so the overlay change shows without waiting for the next grab.
        CFviImageViewCH0.Refresh()
        CFviImageViewCH1.Refresh()
        CFviImageViewCH0BIN.Refresh()
        CFviImageViewCH1BIN.Refresh()
    End Sub
#End Region
End Class
