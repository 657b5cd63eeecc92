' Stand-in for the FVIL display settings: plain holders of what the form's Designer file sets.
Imports System.Drawing

Namespace FVIL.GDI
    Public Enum BackBufferMode
        None
    End Enum

    Public Enum BkMode
        Opaque
        Perfuse
    End Enum

    Public Enum BrushStyle
        Solid
    End Enum

    Public Enum HatchStyle
        NoFill
    End Enum

    Public Enum PenStyle
        Solid
    End Enum

    Public Enum ScalingMode
        None
        Adjust
    End Enum

    Public Enum FigureStyle
        Cross
    End Enum

    Public Enum MaskCursorMode
        Circle
    End Enum

    Public Class CFviDisplay
        Public Property AllocateOption As Byte
        Public Property BackBufferMode As BackBufferMode
        Public Property BackBufferSize As Size
        Public Property Background As CFviGdiBrush
        Public Property BkColor As Color
        Public Property BkMode As BkMode
        Public Property DenyDisposeBody As Boolean
        Public Property DisplayChannel As UInteger
        Public Property DisplayRect As Rectangle
        Public Property ErrorCode As Integer
        Public Property EssentialMaskColor As Color
        Public Property EssentialMaskEnable As Boolean
        Public Property HalftoneMode As Boolean
        Public Property ImageSize As Size
        Public Property Magnification As Double
        Public Property MaskAlpha As Byte
        Public Property MaskColor As Color
        Public Property MaskEnable As Boolean
        Public Property OverlayAscope As CFviDrawAscope
        Public Property OverlayGrid As CFviDrawGrid
        Public Property OverlayPatternModify As CFviDrawPatternModify
        Public Property OverlayPatternRegist As CFviDrawPatternRegist
        Public Property OverlayProcarea As CFviDrawProcarea
        Public Property PixelMode As PixelMode
    End Class

    Public Class CFviGdiBrush
        Public Property AllocateOption As Byte
        Public Property Color As Color
        Public Property DenyDisposeBody As Boolean
        Public Property ErrorCode As Integer
        Public Property Hatch As HatchStyle
        Public Property Style As BrushStyle
    End Class

    Public Class CFviGdiPen
        Public Property AllocateOption As Byte
        Public Property Color As Color
        Public Property DenyDisposeBody As Boolean
        Public Property ErrorCode As Integer
        Public Property Style As PenStyle
        Public Property Width As UInteger
    End Class

    Public Class CFviGdiPoint
        Public Property AllocateOption As Byte
        Public Property BkColor As Color
        Public Property BkMode As BkMode
        Public Property Brush As CFviGdiBrush
        Public Property DenyDisposeBody As Boolean
        Public Property Enable As Boolean
        Public Property ErrorCode As Integer
        Public Property Pen As CFviGdiPen
        Public Property [Select] As Boolean
        Public Property Size As Size
        Public Property Style As FigureStyle
        Public Property X As Double
        Public Property Y As Double
    End Class

    Public Class CFviGdiRectangle
        Public Property AllocateOption As Byte
        Public Property BkColor As Color
        Public Property BkMode As BkMode
        Public Property Bottom As Double
        Public Property Brush As CFviGdiBrush
        Public Property DenyDisposeBody As Boolean
        Public Property Enable As Boolean
        Public Property ErrorCode As Integer
        Public Property FillAlpha As Byte
        Public Property FillColor As Color
        Public Property FillEnable As Boolean
        Public Property Left As Double
        Public Property Pen As CFviGdiPen
        Public Property Right As Double
        Public Property RoundSize As Size
        Public Property [Select] As Boolean
        Public Property Top As Double
    End Class

    ' What every overlay holds; the image view draws the A-scope when Enable and Active are both set.
    Public Class CFviDrawOverlay
        Public Property Active As Boolean
        Public Property AllocateOption As Byte
        Public Property DenyDisposeBody As Boolean
        Public Property Enable As Boolean
        Public Property ErrorCode As Integer
        Public Property Scaling As Boolean
        Public Property ScalingMode As ScalingMode
    End Class

    Public Class CFviDrawAscope
        Inherits CFviDrawOverlay
    End Class

    Public Class CFviDrawGrid
        Inherits CFviDrawOverlay
    End Class

    Public Class CFviDrawProcarea
        Inherits CFviDrawOverlay
    End Class

    Public Class CFviDrawPatternModify
        Inherits CFviDrawOverlay
        Public Property ColorEssential As Color
        Public Property ColorMask As Color
        Public Property MaskBit As Data.Pattern.MaskBit
        Public Property MaskCursorMode As MaskCursorMode
        Public Property MaskCursorSize As Size
    End Class

    Public Class CFviDrawPatternRegist
        Inherits CFviDrawOverlay
        Public Property CenterMark As CFviGdiPoint
        Public Property RegistRect As CFviGdiRectangle
    End Class
End Namespace
