' Stand-in for the FVIL vision library: its set-up, time counter and exception, which can't be had here.
Namespace FVIL
    Public Class _SetUp
        ' The stand-in needs no initialisation.
        Public Shared Sub InitVisionLibrary()
        End Sub
    End Class

    Public Class CFviTimeCounter
        Private ReadOnly m_watch As New Diagnostics.Stopwatch

        Public Sub Start()
            m_watch.Restart()
        End Sub

        ' Milliseconds since Start.
        Public Function [Stop]() As Double
            m_watch.Stop()
            Return m_watch.Elapsed.TotalMilliseconds
        End Function
    End Class

    Public Class CFviException
        Inherits Exception

        Public ReadOnly Property ErrorCode As Integer
        Public ReadOnly Property [Function] As String

        Friend Sub New(errorCode As Integer, func As String)
            MyBase.New(String.Format("code={0} func={1}", errorCode, func))
            Me.ErrorCode = errorCode
            Me.Function = func
        End Sub
    End Class

    Public Enum PixelMode
        PixelCopy
    End Enum

    ' The stand-in's own error codes, one per kind of failure.
    Friend Module ErrorCodes
        Friend Const NotOpen As Integer = 1
        Friend Const FileNotFound As Integer = 2
        Friend Const BadIniValue As Integer = 3
        Friend Const ImageSizeMismatch As Integer = 4
        Friend Const UnsupportedImage As Integer = 21
    End Module
End Namespace
