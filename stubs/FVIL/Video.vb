' Stand-in for the FVC05 board, a device that is not rebuilt: it holds the settings written to it and
' computes test pictures from them (CH0 a ramp along x, CH1 a ramp along y, both moving each frame).
Imports FVIL.Data

Namespace FVIL.Video
    Public Class CFviVideoBinarize
        ' 0 grey, 1 binary.
        Public Property Mode As Integer
        Public Property Threshold As Integer
    End Class

    Public Class CFviVideoFVC05
        Private m_isOpen As Boolean
        Private m_errorCode As Integer
        Private m_frame As Integer
        ' The board's settings with their defaults; LoadIniFile reads them under the same names.
        Private ReadOnly m_settings As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase) From {
            {"Width", 640}, {"Height", 480}, {"Trigger", 0}, {"ExposureTime", 1000}, {"InputChannel", 0},
            {"VideoOffsetCH0", 0}, {"VideoOffsetCH1", 0}, {"SimGrab", 1},
            {"BinarizeModeCH0", 0}, {"BinarizeModeCH1", 0}, {"ThresholdCH0", 128}, {"ThresholdCH1", 128}}

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return m_isOpen
            End Get
        End Property

        Public ReadOnly Property ErrorCode As Integer
            Get
                Return m_errorCode
            End Get
        End Property

        ''' <summary>
        ''' Board and channel are ignored and no device is sought, so opening here never fails,
        ''' whereas the library's board class opens the numbered board's hardware.
        ''' </summary>
        Public Sub Open(board As Integer, channel As Integer)
            m_isOpen = True
        End Sub

        Public Sub Close()
            m_isOpen = False
        End Sub

        Private Function Failure(code As Integer, func As String) As CFviException
            m_errorCode = code
            Return New CFviException(code, func)
        End Function

        Private Sub CheckOpen(func As String)
            If Not m_isOpen Then Throw Failure(ErrorCodes.NotOpen, func)
        End Sub

        Private Property Setting(name As String) As Integer
            Get
                CheckOpen(name)
                Return m_settings(name)
            End Get
            Set(value As Integer)
                CheckOpen(name)
                m_settings(name) = value
            End Set
        End Property

        ' Lines "Name=Value"; lines without one "=" and lines starting with ";" are passed over.
        ' BinarizeMode sets both channels' mode.
        Public Sub LoadIniFile(path As String)
            CheckOpen("LoadIniFile")
            If Not IO.File.Exists(path) Then Throw Failure(ErrorCodes.FileNotFound, "LoadIniFile")
            For Each line In IO.File.ReadAllLines(path)
                Dim pair = line.Split("="c)
                If pair.Length <> 2 OrElse line.TrimStart().StartsWith(";") Then Continue For
                Dim name = pair(0).Trim()
                Dim value As Integer
                If Not Integer.TryParse(pair(1).Trim(), value) Then Throw Failure(ErrorCodes.BadIniValue, "LoadIniFile")
                If name.Equals("BinarizeMode", StringComparison.OrdinalIgnoreCase) Then
                    m_settings("BinarizeModeCH0") = value
                    m_settings("BinarizeModeCH1") = value
                ElseIf m_settings.ContainsKey(name) Then
                    m_settings(name) = value
                End If
            Next
        End Sub

        Public Sub ChangeImageSize(image As CFviImage)
            CheckOpen("ChangeImageSize")
            image.Resize(m_settings("Width"), m_settings("Height"))
        End Sub

        Public Property Trigger As Integer
            Get
                Return Setting("Trigger")
            End Get
            Set(value As Integer)
                Setting("Trigger") = value
            End Set
        End Property

        Public Property ExposureTime As Integer
            Get
                Return Setting("ExposureTime")
            End Get
            Set(value As Integer)
                Setting("ExposureTime") = value
            End Set
        End Property

        Public Property InputChannel As Integer
            Get
                Return Setting("InputChannel")
            End Get
            Set(value As Integer)
                Setting("InputChannel") = value
            End Set
        End Property

        Public Property VideoOffsetCH0 As Integer
            Get
                Return Setting("VideoOffsetCH0")
            End Get
            Set(value As Integer)
                Setting("VideoOffsetCH0") = value
            End Set
        End Property

        Public Property VideoOffsetCH1 As Integer
            Get
                Return Setting("VideoOffsetCH1")
            End Get
            Set(value As Integer)
                Setting("VideoOffsetCH1") = value
            End Set
        End Property

        ' How many frames one grab takes; the last one is copied.
        Public Property SimGrab As Integer
            Get
                Return Setting("SimGrab")
            End Get
            Set(value As Integer)
                Setting("SimGrab") = value
            End Set
        End Property

        ' A copy of CH0's current settings.
        Public ReadOnly Property Binarize As CFviVideoBinarize
            Get
                Return GetBinarize(0)
            End Get
        End Property

        Public Property BinarizeCH0 As CFviVideoBinarize
            Get
                Return GetBinarize(0)
            End Get
            Set(value As CFviVideoBinarize)
                SetBinarize(0, value)
            End Set
        End Property

        Public Property BinarizeCH1 As CFviVideoBinarize
            Get
                Return GetBinarize(1)
            End Get
            Set(value As CFviVideoBinarize)
                SetBinarize(1, value)
            End Set
        End Property

        Private Function GetBinarize(channel As Integer) As CFviVideoBinarize
            CheckOpen("BinarizeCH" & channel)
            Return New CFviVideoBinarize With {.Mode = m_settings("BinarizeModeCH" & channel), .Threshold = m_settings("ThresholdCH" & channel)}
        End Function

        Private Sub SetBinarize(channel As Integer, value As CFviVideoBinarize)
            CheckOpen("BinarizeCH" & channel)
            m_settings("BinarizeModeCH" & channel) = value.Mode
            m_settings("ThresholdCH" & channel) = value.Threshold
        End Sub

        ' Each channel gets what its binarize mode gives.
        Public Sub GrabImageSync(ch0 As CFviImage, ch1 As CFviImage)
            Grab({ch0, ch1}, {m_settings("BinarizeModeCH0") <> 0, m_settings("BinarizeModeCH1") <> 0})
        End Sub

        ' Grey into the first two, binary into the last two.
        Public Sub GrabImageSync(ch0 As CFviImage, ch1 As CFviImage, ch0bin As CFviImage, ch1bin As CFviImage)
            Grab({ch0, ch1, ch0bin, ch1bin}, {False, False, True, True})
        End Sub

        Private Sub Grab(images As CFviImage(), binary As Boolean())
            CheckOpen("GrabImageSync")
            For Each image In images
                If image.Width <> m_settings("Width") OrElse image.Height <> m_settings("Height") Then
                    Throw Failure(ErrorCodes.ImageSizeMismatch, "GrabImageSync")
                End If
            Next
            m_frame += Math.Max(1, m_settings("SimGrab"))
            For i = 0 To images.Length - 1
                Fill(images(i), i Mod 2, binary(i))
            Next
        End Sub

        Private Sub Fill(image As CFviImage, channel As Integer, binary As Boolean)
            Dim offset = m_settings("VideoOffsetCH" & channel)
            Dim threshold = m_settings("ThresholdCH" & channel)
            For y = 0 To image.Height - 1
                For x = 0 To image.Width - 1
                    Dim grey = Math.Max(0, Math.Min(255, (If(channel = 0, x, y) + m_frame) Mod 256 + offset))
                    image.Pixels(y * image.Width + x) = If(binary, If(grey >= threshold, 255, 0), grey)
                Next
            Next
        End Sub
    End Class
End Namespace
