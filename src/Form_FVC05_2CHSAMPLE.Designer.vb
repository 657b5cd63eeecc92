<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_FVC05_2CHSAMPLE
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim CFviDisplay1 As FVIL.GDI.CFviDisplay = New FVIL.GDI.CFviDisplay()
        Dim CFviGdiBrush1 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviDrawAscope1 As FVIL.GDI.CFviDrawAscope = New FVIL.GDI.CFviDrawAscope()
        Dim CFviDrawGrid1 As FVIL.GDI.CFviDrawGrid = New FVIL.GDI.CFviDrawGrid()
        Dim CFviDrawPatternModify1 As FVIL.GDI.CFviDrawPatternModify = New FVIL.GDI.CFviDrawPatternModify()
        Dim CFviDrawPatternRegist1 As FVIL.GDI.CFviDrawPatternRegist = New FVIL.GDI.CFviDrawPatternRegist()
        Dim CFviGdiPoint1 As FVIL.GDI.CFviGdiPoint = New FVIL.GDI.CFviGdiPoint()
        Dim CFviGdiBrush2 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviGdiPen1 As FVIL.GDI.CFviGdiPen = New FVIL.GDI.CFviGdiPen()
        Dim CFviGdiRectangle1 As FVIL.GDI.CFviGdiRectangle = New FVIL.GDI.CFviGdiRectangle()
        Dim CFviGdiBrush3 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviGdiPen2 As FVIL.GDI.CFviGdiPen = New FVIL.GDI.CFviGdiPen()
        Dim CFviDrawProcarea1 As FVIL.GDI.CFviDrawProcarea = New FVIL.GDI.CFviDrawProcarea()
        Dim CFviDisplay2 As FVIL.GDI.CFviDisplay = New FVIL.GDI.CFviDisplay()
        Dim CFviGdiBrush4 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviDrawAscope2 As FVIL.GDI.CFviDrawAscope = New FVIL.GDI.CFviDrawAscope()
        Dim CFviDrawGrid2 As FVIL.GDI.CFviDrawGrid = New FVIL.GDI.CFviDrawGrid()
        Dim CFviDrawPatternModify2 As FVIL.GDI.CFviDrawPatternModify = New FVIL.GDI.CFviDrawPatternModify()
        Dim CFviDrawPatternRegist2 As FVIL.GDI.CFviDrawPatternRegist = New FVIL.GDI.CFviDrawPatternRegist()
        Dim CFviGdiPoint2 As FVIL.GDI.CFviGdiPoint = New FVIL.GDI.CFviGdiPoint()
        Dim CFviGdiBrush5 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviGdiPen3 As FVIL.GDI.CFviGdiPen = New FVIL.GDI.CFviGdiPen()
        Dim CFviGdiRectangle2 As FVIL.GDI.CFviGdiRectangle = New FVIL.GDI.CFviGdiRectangle()
        Dim CFviGdiBrush6 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviGdiPen4 As FVIL.GDI.CFviGdiPen = New FVIL.GDI.CFviGdiPen()
        Dim CFviDrawProcarea2 As FVIL.GDI.CFviDrawProcarea = New FVIL.GDI.CFviDrawProcarea()
        Dim CFviDisplay3 As FVIL.GDI.CFviDisplay = New FVIL.GDI.CFviDisplay()
        Dim CFviGdiBrush7 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviDrawAscope3 As FVIL.GDI.CFviDrawAscope = New FVIL.GDI.CFviDrawAscope()
        Dim CFviDrawGrid3 As FVIL.GDI.CFviDrawGrid = New FVIL.GDI.CFviDrawGrid()
        Dim CFviDrawPatternModify3 As FVIL.GDI.CFviDrawPatternModify = New FVIL.GDI.CFviDrawPatternModify()
        Dim CFviDrawPatternRegist3 As FVIL.GDI.CFviDrawPatternRegist = New FVIL.GDI.CFviDrawPatternRegist()
        Dim CFviGdiPoint3 As FVIL.GDI.CFviGdiPoint = New FVIL.GDI.CFviGdiPoint()
        Dim CFviGdiBrush8 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviGdiPen5 As FVIL.GDI.CFviGdiPen = New FVIL.GDI.CFviGdiPen()
        Dim CFviGdiRectangle3 As FVIL.GDI.CFviGdiRectangle = New FVIL.GDI.CFviGdiRectangle()
        Dim CFviGdiBrush9 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviGdiPen6 As FVIL.GDI.CFviGdiPen = New FVIL.GDI.CFviGdiPen()
        Dim CFviDrawProcarea3 As FVIL.GDI.CFviDrawProcarea = New FVIL.GDI.CFviDrawProcarea()
        Dim CFviDisplay4 As FVIL.GDI.CFviDisplay = New FVIL.GDI.CFviDisplay()
        Dim CFviGdiBrush10 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviDrawAscope4 As FVIL.GDI.CFviDrawAscope = New FVIL.GDI.CFviDrawAscope()
        Dim CFviDrawGrid4 As FVIL.GDI.CFviDrawGrid = New FVIL.GDI.CFviDrawGrid()
        Dim CFviDrawPatternModify4 As FVIL.GDI.CFviDrawPatternModify = New FVIL.GDI.CFviDrawPatternModify()
        Dim CFviDrawPatternRegist4 As FVIL.GDI.CFviDrawPatternRegist = New FVIL.GDI.CFviDrawPatternRegist()
        Dim CFviGdiPoint4 As FVIL.GDI.CFviGdiPoint = New FVIL.GDI.CFviGdiPoint()
        Dim CFviGdiBrush11 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviGdiPen7 As FVIL.GDI.CFviGdiPen = New FVIL.GDI.CFviGdiPen()
        Dim CFviGdiRectangle4 As FVIL.GDI.CFviGdiRectangle = New FVIL.GDI.CFviGdiRectangle()
        Dim CFviGdiBrush12 As FVIL.GDI.CFviGdiBrush = New FVIL.GDI.CFviGdiBrush()
        Dim CFviGdiPen8 As FVIL.GDI.CFviGdiPen = New FVIL.GDI.CFviGdiPen()
        Dim CFviDrawProcarea4 As FVIL.GDI.CFviDrawProcarea = New FVIL.GDI.CFviDrawProcarea()
        Me.CFviImageViewCH0 = New FVIL.Forms.CFviImageView()
        Me.TextBoxTime = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonGrabOne = New System.Windows.Forms.Button()
        Me.ButtonGrabContinue = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ButtonMinus = New System.Windows.Forms.Button()
        Me.ButtonPlus = New System.Windows.Forms.Button()
        Me.ButtonFit = New System.Windows.Forms.Button()
        Me.ButtonMag1 = New System.Windows.Forms.Button()
        Me.CheckBoxAscope = New System.Windows.Forms.CheckBox()
        Me.ButtonReLoadIni = New System.Windows.Forms.Button()
        Me.ButtonSaveImage = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownThresholdCH1 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDownThresholdCH0 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBoxBinarize = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownOffsetCH1 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDownOffsetCH0 = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBoxChannel = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDownExposure = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBoxTrigger = New System.Windows.Forms.ComboBox()
        Me.CFviImageViewCH1BIN = New FVIL.Forms.CFviImageView()
        Me.CFviImageViewCH0BIN = New FVIL.Forms.CFviImageView()
        Me.CFviImageViewCH1 = New FVIL.Forms.CFviImageView()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox3.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDownThresholdCH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownThresholdCH0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownOffsetCH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOffsetCH0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownExposure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.SuspendLayout()
        '
        'CFviImageViewCH0
        '
        Me.CFviImageViewCH0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        CFviDisplay1.AllocateOption = CType(0, Byte)
        CFviDisplay1.BackBufferMode = FVIL.GDI.BackBufferMode.None
        CFviDisplay1.BackBufferSize = New System.Drawing.Size(0, 0)
        CFviGdiBrush1.AllocateOption = CType(0, Byte)
        CFviGdiBrush1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush1.DenyDisposeBody = True
        CFviGdiBrush1.ErrorCode = 0
        CFviGdiBrush1.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush1.Style = FVIL.GDI.BrushStyle.Solid
        CFviDisplay1.Background = CFviGdiBrush1
        CFviDisplay1.BkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CFviDisplay1.BkMode = FVIL.GDI.BkMode.Perfuse
        CFviDisplay1.DenyDisposeBody = False
        CFviDisplay1.DisplayChannel = CType(0, UInteger)
        CFviDisplay1.DisplayRect = New System.Drawing.Rectangle(0, 0, 300, 300)
        CFviDisplay1.ErrorCode = 0
        CFviDisplay1.EssentialMaskColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDisplay1.EssentialMaskEnable = False
        CFviDisplay1.HalftoneMode = False
        CFviDisplay1.ImageSize = New System.Drawing.Size(640, 480)
        CFviDisplay1.Magnification = 1.0R
        CFviDisplay1.MaskAlpha = CType(127, Byte)
        CFviDisplay1.MaskColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDisplay1.MaskEnable = False
        CFviDrawAscope1.Active = False
        CFviDrawAscope1.AllocateOption = CType(0, Byte)
        CFviDrawAscope1.DenyDisposeBody = False
        CFviDrawAscope1.Enable = False
        CFviDrawAscope1.ErrorCode = 0
        CFviDrawAscope1.Scaling = False
        CFviDrawAscope1.ScalingMode = FVIL.GDI.ScalingMode.Adjust
        CFviDisplay1.OverlayAscope = CFviDrawAscope1
        CFviDrawGrid1.Active = False
        CFviDrawGrid1.AllocateOption = CType(0, Byte)
        CFviDrawGrid1.DenyDisposeBody = False
        CFviDrawGrid1.Enable = False
        CFviDrawGrid1.ErrorCode = 0
        CFviDrawGrid1.Scaling = False
        CFviDrawGrid1.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay1.OverlayGrid = CFviDrawGrid1
        CFviDrawPatternModify1.Active = False
        CFviDrawPatternModify1.AllocateOption = CType(0, Byte)
        CFviDrawPatternModify1.ColorEssential = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDrawPatternModify1.ColorMask = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDrawPatternModify1.DenyDisposeBody = False
        CFviDrawPatternModify1.Enable = False
        CFviDrawPatternModify1.ErrorCode = 0
        CFviDrawPatternModify1.MaskBit = FVIL.Data.Pattern.MaskBit.Bit1
        CFviDrawPatternModify1.MaskCursorMode = FVIL.GDI.MaskCursorMode.Circle
        CFviDrawPatternModify1.MaskCursorSize = New System.Drawing.Size(1, 1)
        CFviDrawPatternModify1.Scaling = True
        CFviDrawPatternModify1.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay1.OverlayPatternModify = CFviDrawPatternModify1
        CFviDrawPatternRegist1.Active = False
        CFviDrawPatternRegist1.AllocateOption = CType(0, Byte)
        CFviGdiPoint1.AllocateOption = CType(0, Byte)
        CFviGdiPoint1.BkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPoint1.BkMode = FVIL.GDI.BkMode.Opaque
        CFviGdiBrush2.AllocateOption = CType(0, Byte)
        CFviGdiBrush2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush2.DenyDisposeBody = True
        CFviGdiBrush2.ErrorCode = 0
        CFviGdiBrush2.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush2.Style = FVIL.GDI.BrushStyle.Solid
        CFviGdiPoint1.Brush = CFviGdiBrush2
        CFviGdiPoint1.DenyDisposeBody = False
        CFviGdiPoint1.Enable = True
        CFviGdiPoint1.ErrorCode = 0
        CFviGdiPen1.AllocateOption = CType(0, Byte)
        CFviGdiPen1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPen1.DenyDisposeBody = True
        CFviGdiPen1.ErrorCode = 0
        CFviGdiPen1.Style = FVIL.GDI.PenStyle.Solid
        CFviGdiPen1.Width = CType(1UI, UInteger)
        CFviGdiPoint1.Pen = CFviGdiPen1
        CFviGdiPoint1.Select = False
        CFviGdiPoint1.Size = New System.Drawing.Size(10, 10)
        CFviGdiPoint1.Style = FVIL.GDI.FigureStyle.Cross
        CFviGdiPoint1.X = 10.0R
        CFviGdiPoint1.Y = 10.0R
        CFviDrawPatternRegist1.CenterMark = CFviGdiPoint1
        CFviDrawPatternRegist1.DenyDisposeBody = False
        CFviDrawPatternRegist1.Enable = False
        CFviDrawPatternRegist1.ErrorCode = 0
        CFviGdiRectangle1.AllocateOption = CType(0, Byte)
        CFviGdiRectangle1.BkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiRectangle1.BkMode = FVIL.GDI.BkMode.Opaque
        CFviGdiRectangle1.Bottom = 100.0R
        CFviGdiBrush3.AllocateOption = CType(0, Byte)
        CFviGdiBrush3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush3.DenyDisposeBody = True
        CFviGdiBrush3.ErrorCode = 0
        CFviGdiBrush3.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush3.Style = FVIL.GDI.BrushStyle.Solid
        CFviGdiRectangle1.Brush = CFviGdiBrush3
        CFviGdiRectangle1.DenyDisposeBody = False
        CFviGdiRectangle1.Enable = True
        CFviGdiRectangle1.ErrorCode = 0
        CFviGdiRectangle1.FillAlpha = CType(63, Byte)
        CFviGdiRectangle1.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiRectangle1.FillEnable = True
        CFviGdiRectangle1.Left = 10.0R
        CFviGdiPen2.AllocateOption = CType(0, Byte)
        CFviGdiPen2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPen2.DenyDisposeBody = True
        CFviGdiPen2.ErrorCode = 0
        CFviGdiPen2.Style = FVIL.GDI.PenStyle.Solid
        CFviGdiPen2.Width = CType(1UI, UInteger)
        CFviGdiRectangle1.Pen = CFviGdiPen2
        CFviGdiRectangle1.Right = 100.0R
        CFviGdiRectangle1.RoundSize = New System.Drawing.Size(0, 0)
        CFviGdiRectangle1.Select = False
        CFviGdiRectangle1.Top = 10.0R
        CFviDrawPatternRegist1.RegistRect = CFviGdiRectangle1
        CFviDrawPatternRegist1.Scaling = True
        CFviDrawPatternRegist1.ScalingMode = FVIL.GDI.ScalingMode.Adjust
        CFviDisplay1.OverlayPatternRegist = CFviDrawPatternRegist1
        CFviDrawProcarea1.Active = False
        CFviDrawProcarea1.AllocateOption = CType(0, Byte)
        CFviDrawProcarea1.DenyDisposeBody = False
        CFviDrawProcarea1.Enable = False
        CFviDrawProcarea1.ErrorCode = 0
        CFviDrawProcarea1.Scaling = False
        CFviDrawProcarea1.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay1.OverlayProcarea = CFviDrawProcarea1
        CFviDisplay1.PixelMode = FVIL.PixelMode.PixelCopy
        Me.CFviImageViewCH0.Display = CFviDisplay1
        Me.CFviImageViewCH0.EnableMouseGrip = False
        Me.CFviImageViewCH0.EnableScrollBar = True
        Me.CFviImageViewCH0.FocusMode = FVIL.Forms.FocusMode.None
        Me.CFviImageViewCH0.Image = Nothing
        Me.CFviImageViewCH0.Location = New System.Drawing.Point(3, 3)
        Me.CFviImageViewCH0.Name = "CFviImageViewCH0"
        Me.CFviImageViewCH0.Size = New System.Drawing.Size(300, 300)
        Me.CFviImageViewCH0.TabIndex = 0
        '
        'TextBoxTime
        '
        Me.TextBoxTime.Location = New System.Drawing.Point(9, 18)
        Me.TextBoxTime.Name = "TextBoxTime"
        Me.TextBoxTime.ReadOnly = True
        Me.TextBoxTime.Size = New System.Drawing.Size(65, 19)
        Me.TextBoxTime.TabIndex = 8
        Me.TextBoxTime.TabStop = False
        Me.TextBoxTime.Text = "0"
        Me.TextBoxTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(74, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "ms"
        '
        'ButtonGrabOne
        '
        Me.ButtonGrabOne.Location = New System.Drawing.Point(96, 12)
        Me.ButtonGrabOne.Name = "ButtonGrabOne"
        Me.ButtonGrabOne.Size = New System.Drawing.Size(85, 31)
        Me.ButtonGrabOne.TabIndex = 0
        Me.ButtonGrabOne.Text = "Grab One"
        Me.ButtonGrabOne.UseVisualStyleBackColor = True
        '
        'ButtonGrabContinue
        '
        Me.ButtonGrabContinue.Location = New System.Drawing.Point(184, 12)
        Me.ButtonGrabContinue.Name = "ButtonGrabContinue"
        Me.ButtonGrabContinue.Size = New System.Drawing.Size(88, 31)
        Me.ButtonGrabContinue.TabIndex = 1
        Me.ButtonGrabContinue.Text = "Grab Continue"
        Me.ButtonGrabContinue.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ButtonMinus)
        Me.GroupBox3.Controls.Add(Me.ButtonPlus)
        Me.GroupBox3.Controls.Add(Me.ButtonFit)
        Me.GroupBox3.Controls.Add(Me.ButtonMag1)
        Me.GroupBox3.Location = New System.Drawing.Point(15, 485)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(246, 64)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Display Size"
        '
        'ButtonMinus
        '
        Me.ButtonMinus.Location = New System.Drawing.Point(179, 25)
        Me.ButtonMinus.Name = "ButtonMinus"
        Me.ButtonMinus.Size = New System.Drawing.Size(47, 31)
        Me.ButtonMinus.TabIndex = 3
        Me.ButtonMinus.Text = "－"
        Me.ButtonMinus.UseVisualStyleBackColor = True
        '
        'ButtonPlus
        '
        Me.ButtonPlus.Location = New System.Drawing.Point(124, 25)
        Me.ButtonPlus.Name = "ButtonPlus"
        Me.ButtonPlus.Size = New System.Drawing.Size(47, 31)
        Me.ButtonPlus.TabIndex = 2
        Me.ButtonPlus.Text = "＋"
        Me.ButtonPlus.UseVisualStyleBackColor = True
        '
        'ButtonFit
        '
        Me.ButtonFit.Location = New System.Drawing.Point(71, 25)
        Me.ButtonFit.Name = "ButtonFit"
        Me.ButtonFit.Size = New System.Drawing.Size(47, 31)
        Me.ButtonFit.TabIndex = 1
        Me.ButtonFit.Text = "Fit"
        Me.ButtonFit.UseVisualStyleBackColor = True
        '
        'ButtonMag1
        '
        Me.ButtonMag1.Location = New System.Drawing.Point(18, 25)
        Me.ButtonMag1.Name = "ButtonMag1"
        Me.ButtonMag1.Size = New System.Drawing.Size(47, 31)
        Me.ButtonMag1.TabIndex = 0
        Me.ButtonMag1.Text = "x１"
        Me.ButtonMag1.UseVisualStyleBackColor = True
        '
        'CheckBoxAscope
        '
        Me.CheckBoxAscope.AutoSize = True
        Me.CheckBoxAscope.Location = New System.Drawing.Point(181, 552)
        Me.CheckBoxAscope.Name = "CheckBoxAscope"
        Me.CheckBoxAscope.Size = New System.Drawing.Size(62, 16)
        Me.CheckBoxAscope.TabIndex = 7
        Me.CheckBoxAscope.Text = "Ascope"
        Me.CheckBoxAscope.UseVisualStyleBackColor = True
        '
        'ButtonReLoadIni
        '
        Me.ButtonReLoadIni.Location = New System.Drawing.Point(40, 573)
        Me.ButtonReLoadIni.Name = "ButtonReLoadIni"
        Me.ButtonReLoadIni.Size = New System.Drawing.Size(100, 33)
        Me.ButtonReLoadIni.TabIndex = 5
        Me.ButtonReLoadIni.Text = "ReLoad Ini File"
        Me.ButtonReLoadIni.UseVisualStyleBackColor = True
        '
        'ButtonSaveImage
        '
        Me.ButtonSaveImage.Location = New System.Drawing.Point(146, 573)
        Me.ButtonSaveImage.Name = "ButtonSaveImage"
        Me.ButtonSaveImage.Size = New System.Drawing.Size(100, 33)
        Me.ButtonSaveImage.TabIndex = 6
        Me.ButtonSaveImage.Text = "Save Image"
        Me.ButtonSaveImage.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonSaveImage)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxTime)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonReLoadIni)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CheckBoxAscope)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonGrabOne)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonGrabContinue)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer1.Size = New System.Drawing.Size(912, 626)
        Me.SplitContainer1.SplitterDistance = 279
        Me.SplitContainer1.TabIndex = 11
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.NumericUpDownThresholdCH1)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.NumericUpDownThresholdCH0)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.ComboBoxBinarize)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 210)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(250, 103)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Binarize"
        '
        'NumericUpDownThresholdCH1
        '
        Me.NumericUpDownThresholdCH1.Location = New System.Drawing.Point(105, 69)
        Me.NumericUpDownThresholdCH1.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownThresholdCH1.Name = "NumericUpDownThresholdCH1"
        Me.NumericUpDownThresholdCH1.Size = New System.Drawing.Size(120, 19)
        Me.NumericUpDownThresholdCH1.TabIndex = 12
        Me.NumericUpDownThresholdCH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 12)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Bin Thresh CH1："
        '
        'NumericUpDownThresholdCH0
        '
        Me.NumericUpDownThresholdCH0.Location = New System.Drawing.Point(105, 42)
        Me.NumericUpDownThresholdCH0.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownThresholdCH0.Name = "NumericUpDownThresholdCH0"
        Me.NumericUpDownThresholdCH0.Size = New System.Drawing.Size(121, 19)
        Me.NumericUpDownThresholdCH0.TabIndex = 1
        Me.NumericUpDownThresholdCH0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownThresholdCH0.ThousandsSeparator = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 44)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 12)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Bin Thresh CH0："
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(83, 12)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Binarize Mode："
        '
        'ComboBoxBinarize
        '
        Me.ComboBoxBinarize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBinarize.FormattingEnabled = True
        Me.ComboBoxBinarize.Location = New System.Drawing.Point(105, 14)
        Me.ComboBoxBinarize.Name = "ComboBoxBinarize"
        Me.ComboBoxBinarize.Size = New System.Drawing.Size(132, 20)
        Me.ComboBoxBinarize.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericUpDownOffsetCH1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownOffsetCH0)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ComboBoxChannel)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownExposure)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBoxTrigger)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 155)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Trigger"
        '
        'NumericUpDownOffsetCH1
        '
        Me.NumericUpDownOffsetCH1.Location = New System.Drawing.Point(105, 121)
        Me.NumericUpDownOffsetCH1.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.NumericUpDownOffsetCH1.Minimum = New Decimal(New Integer() {512, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCH1.Name = "NumericUpDownOffsetCH1"
        Me.NumericUpDownOffsetCH1.Size = New System.Drawing.Size(121, 19)
        Me.NumericUpDownOffsetCH1.TabIndex = 4
        Me.NumericUpDownOffsetCH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 123)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "CH1 Offset："
        '
        'NumericUpDownOffsetCH0
        '
        Me.NumericUpDownOffsetCH0.Location = New System.Drawing.Point(105, 94)
        Me.NumericUpDownOffsetCH0.Maximum = New Decimal(New Integer() {511, 0, 0, 0})
        Me.NumericUpDownOffsetCH0.Minimum = New Decimal(New Integer() {512, 0, 0, -2147483648})
        Me.NumericUpDownOffsetCH0.Name = "NumericUpDownOffsetCH0"
        Me.NumericUpDownOffsetCH0.Size = New System.Drawing.Size(121, 19)
        Me.NumericUpDownOffsetCH0.TabIndex = 3
        Me.NumericUpDownOffsetCH0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownOffsetCH0.ThousandsSeparator = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(22, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 12)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "CH0 Offset："
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Input Channel："
        '
        'ComboBoxChannel
        '
        Me.ComboBoxChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChannel.FormattingEnabled = True
        Me.ComboBoxChannel.Location = New System.Drawing.Point(105, 14)
        Me.ComboBoxChannel.Name = "ComboBoxChannel"
        Me.ComboBoxChannel.Size = New System.Drawing.Size(134, 20)
        Me.ComboBoxChannel.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(227, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 12)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "us"
        '
        'NumericUpDownExposure
        '
        Me.NumericUpDownExposure.Location = New System.Drawing.Point(105, 67)
        Me.NumericUpDownExposure.Maximum = New Decimal(New Integer() {3276750, 0, 0, 0})
        Me.NumericUpDownExposure.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownExposure.Name = "NumericUpDownExposure"
        Me.NumericUpDownExposure.Size = New System.Drawing.Size(121, 19)
        Me.NumericUpDownExposure.TabIndex = 2
        Me.NumericUpDownExposure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDownExposure.ThousandsSeparator = True
        Me.NumericUpDownExposure.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 12)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Video Exposure："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(78, 12)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Trigger Mode："
        '
        'ComboBoxTrigger
        '
        Me.ComboBoxTrigger.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTrigger.FormattingEnabled = True
        Me.ComboBoxTrigger.Location = New System.Drawing.Point(105, 41)
        Me.ComboBoxTrigger.Name = "ComboBoxTrigger"
        Me.ComboBoxTrigger.Size = New System.Drawing.Size(134, 20)
        Me.ComboBoxTrigger.TabIndex = 1
        '
        'CFviImageViewCH1BIN
        '
        Me.CFviImageViewCH1BIN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        CFviDisplay2.AllocateOption = CType(0, Byte)
        CFviDisplay2.BackBufferMode = FVIL.GDI.BackBufferMode.None
        CFviDisplay2.BackBufferSize = New System.Drawing.Size(0, 0)
        CFviGdiBrush4.AllocateOption = CType(0, Byte)
        CFviGdiBrush4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush4.DenyDisposeBody = True
        CFviGdiBrush4.ErrorCode = 0
        CFviGdiBrush4.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush4.Style = FVIL.GDI.BrushStyle.Solid
        CFviDisplay2.Background = CFviGdiBrush4
        CFviDisplay2.BkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CFviDisplay2.BkMode = FVIL.GDI.BkMode.Perfuse
        CFviDisplay2.DenyDisposeBody = False
        CFviDisplay2.DisplayChannel = CType(0, UInteger)
        CFviDisplay2.DisplayRect = New System.Drawing.Rectangle(0, 0, 300, 300)
        CFviDisplay2.ErrorCode = 0
        CFviDisplay2.EssentialMaskColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDisplay2.EssentialMaskEnable = False
        CFviDisplay2.HalftoneMode = False
        CFviDisplay2.ImageSize = New System.Drawing.Size(640, 480)
        CFviDisplay2.Magnification = 1.0R
        CFviDisplay2.MaskAlpha = CType(127, Byte)
        CFviDisplay2.MaskColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDisplay2.MaskEnable = False
        CFviDrawAscope2.Active = False
        CFviDrawAscope2.AllocateOption = CType(0, Byte)
        CFviDrawAscope2.DenyDisposeBody = False
        CFviDrawAscope2.Enable = False
        CFviDrawAscope2.ErrorCode = 0
        CFviDrawAscope2.Scaling = False
        CFviDrawAscope2.ScalingMode = FVIL.GDI.ScalingMode.Adjust
        CFviDisplay2.OverlayAscope = CFviDrawAscope2
        CFviDrawGrid2.Active = False
        CFviDrawGrid2.AllocateOption = CType(0, Byte)
        CFviDrawGrid2.DenyDisposeBody = False
        CFviDrawGrid2.Enable = False
        CFviDrawGrid2.ErrorCode = 0
        CFviDrawGrid2.Scaling = False
        CFviDrawGrid2.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay2.OverlayGrid = CFviDrawGrid2
        CFviDrawPatternModify2.Active = False
        CFviDrawPatternModify2.AllocateOption = CType(0, Byte)
        CFviDrawPatternModify2.ColorEssential = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDrawPatternModify2.ColorMask = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDrawPatternModify2.DenyDisposeBody = False
        CFviDrawPatternModify2.Enable = False
        CFviDrawPatternModify2.ErrorCode = 0
        CFviDrawPatternModify2.MaskBit = FVIL.Data.Pattern.MaskBit.Bit1
        CFviDrawPatternModify2.MaskCursorMode = FVIL.GDI.MaskCursorMode.Circle
        CFviDrawPatternModify2.MaskCursorSize = New System.Drawing.Size(1, 1)
        CFviDrawPatternModify2.Scaling = True
        CFviDrawPatternModify2.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay2.OverlayPatternModify = CFviDrawPatternModify2
        CFviDrawPatternRegist2.Active = False
        CFviDrawPatternRegist2.AllocateOption = CType(0, Byte)
        CFviGdiPoint2.AllocateOption = CType(0, Byte)
        CFviGdiPoint2.BkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPoint2.BkMode = FVIL.GDI.BkMode.Opaque
        CFviGdiBrush5.AllocateOption = CType(0, Byte)
        CFviGdiBrush5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush5.DenyDisposeBody = True
        CFviGdiBrush5.ErrorCode = 0
        CFviGdiBrush5.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush5.Style = FVIL.GDI.BrushStyle.Solid
        CFviGdiPoint2.Brush = CFviGdiBrush5
        CFviGdiPoint2.DenyDisposeBody = False
        CFviGdiPoint2.Enable = True
        CFviGdiPoint2.ErrorCode = 0
        CFviGdiPen3.AllocateOption = CType(0, Byte)
        CFviGdiPen3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPen3.DenyDisposeBody = True
        CFviGdiPen3.ErrorCode = 0
        CFviGdiPen3.Style = FVIL.GDI.PenStyle.Solid
        CFviGdiPen3.Width = CType(1UI, UInteger)
        CFviGdiPoint2.Pen = CFviGdiPen3
        CFviGdiPoint2.Select = False
        CFviGdiPoint2.Size = New System.Drawing.Size(10, 10)
        CFviGdiPoint2.Style = FVIL.GDI.FigureStyle.Cross
        CFviGdiPoint2.X = 10.0R
        CFviGdiPoint2.Y = 10.0R
        CFviDrawPatternRegist2.CenterMark = CFviGdiPoint2
        CFviDrawPatternRegist2.DenyDisposeBody = False
        CFviDrawPatternRegist2.Enable = False
        CFviDrawPatternRegist2.ErrorCode = 0
        CFviGdiRectangle2.AllocateOption = CType(0, Byte)
        CFviGdiRectangle2.BkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiRectangle2.BkMode = FVIL.GDI.BkMode.Opaque
        CFviGdiRectangle2.Bottom = 100.0R
        CFviGdiBrush6.AllocateOption = CType(0, Byte)
        CFviGdiBrush6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush6.DenyDisposeBody = True
        CFviGdiBrush6.ErrorCode = 0
        CFviGdiBrush6.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush6.Style = FVIL.GDI.BrushStyle.Solid
        CFviGdiRectangle2.Brush = CFviGdiBrush6
        CFviGdiRectangle2.DenyDisposeBody = False
        CFviGdiRectangle2.Enable = True
        CFviGdiRectangle2.ErrorCode = 0
        CFviGdiRectangle2.FillAlpha = CType(63, Byte)
        CFviGdiRectangle2.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiRectangle2.FillEnable = True
        CFviGdiRectangle2.Left = 10.0R
        CFviGdiPen4.AllocateOption = CType(0, Byte)
        CFviGdiPen4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPen4.DenyDisposeBody = True
        CFviGdiPen4.ErrorCode = 0
        CFviGdiPen4.Style = FVIL.GDI.PenStyle.Solid
        CFviGdiPen4.Width = CType(1UI, UInteger)
        CFviGdiRectangle2.Pen = CFviGdiPen4
        CFviGdiRectangle2.Right = 100.0R
        CFviGdiRectangle2.RoundSize = New System.Drawing.Size(0, 0)
        CFviGdiRectangle2.Select = False
        CFviGdiRectangle2.Top = 10.0R
        CFviDrawPatternRegist2.RegistRect = CFviGdiRectangle2
        CFviDrawPatternRegist2.Scaling = True
        CFviDrawPatternRegist2.ScalingMode = FVIL.GDI.ScalingMode.Adjust
        CFviDisplay2.OverlayPatternRegist = CFviDrawPatternRegist2
        CFviDrawProcarea2.Active = False
        CFviDrawProcarea2.AllocateOption = CType(0, Byte)
        CFviDrawProcarea2.DenyDisposeBody = False
        CFviDrawProcarea2.Enable = False
        CFviDrawProcarea2.ErrorCode = 0
        CFviDrawProcarea2.Scaling = False
        CFviDrawProcarea2.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay2.OverlayProcarea = CFviDrawProcarea2
        CFviDisplay2.PixelMode = FVIL.PixelMode.PixelCopy
        Me.CFviImageViewCH1BIN.Display = CFviDisplay2
        Me.CFviImageViewCH1BIN.EnableMouseGrip = False
        Me.CFviImageViewCH1BIN.EnableScrollBar = True
        Me.CFviImageViewCH1BIN.FocusMode = FVIL.Forms.FocusMode.None
        Me.CFviImageViewCH1BIN.Image = Nothing
        Me.CFviImageViewCH1BIN.Location = New System.Drawing.Point(3, 3)
        Me.CFviImageViewCH1BIN.Name = "CFviImageViewCH1BIN"
        Me.CFviImageViewCH1BIN.Size = New System.Drawing.Size(300, 300)
        Me.CFviImageViewCH1BIN.TabIndex = 3
        '
        'CFviImageViewCH0BIN
        '
        Me.CFviImageViewCH0BIN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        CFviDisplay3.AllocateOption = CType(0, Byte)
        CFviDisplay3.BackBufferMode = FVIL.GDI.BackBufferMode.None
        CFviDisplay3.BackBufferSize = New System.Drawing.Size(0, 0)
        CFviGdiBrush7.AllocateOption = CType(0, Byte)
        CFviGdiBrush7.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush7.DenyDisposeBody = True
        CFviGdiBrush7.ErrorCode = 0
        CFviGdiBrush7.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush7.Style = FVIL.GDI.BrushStyle.Solid
        CFviDisplay3.Background = CFviGdiBrush7
        CFviDisplay3.BkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CFviDisplay3.BkMode = FVIL.GDI.BkMode.Perfuse
        CFviDisplay3.DenyDisposeBody = False
        CFviDisplay3.DisplayChannel = CType(0, UInteger)
        CFviDisplay3.DisplayRect = New System.Drawing.Rectangle(0, 0, 300, 300)
        CFviDisplay3.ErrorCode = 0
        CFviDisplay3.EssentialMaskColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDisplay3.EssentialMaskEnable = False
        CFviDisplay3.HalftoneMode = False
        CFviDisplay3.ImageSize = New System.Drawing.Size(640, 480)
        CFviDisplay3.Magnification = 1.0R
        CFviDisplay3.MaskAlpha = CType(127, Byte)
        CFviDisplay3.MaskColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDisplay3.MaskEnable = False
        CFviDrawAscope3.Active = False
        CFviDrawAscope3.AllocateOption = CType(0, Byte)
        CFviDrawAscope3.DenyDisposeBody = False
        CFviDrawAscope3.Enable = False
        CFviDrawAscope3.ErrorCode = 0
        CFviDrawAscope3.Scaling = False
        CFviDrawAscope3.ScalingMode = FVIL.GDI.ScalingMode.Adjust
        CFviDisplay3.OverlayAscope = CFviDrawAscope3
        CFviDrawGrid3.Active = False
        CFviDrawGrid3.AllocateOption = CType(0, Byte)
        CFviDrawGrid3.DenyDisposeBody = False
        CFviDrawGrid3.Enable = False
        CFviDrawGrid3.ErrorCode = 0
        CFviDrawGrid3.Scaling = False
        CFviDrawGrid3.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay3.OverlayGrid = CFviDrawGrid3
        CFviDrawPatternModify3.Active = False
        CFviDrawPatternModify3.AllocateOption = CType(0, Byte)
        CFviDrawPatternModify3.ColorEssential = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDrawPatternModify3.ColorMask = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDrawPatternModify3.DenyDisposeBody = False
        CFviDrawPatternModify3.Enable = False
        CFviDrawPatternModify3.ErrorCode = 0
        CFviDrawPatternModify3.MaskBit = FVIL.Data.Pattern.MaskBit.Bit1
        CFviDrawPatternModify3.MaskCursorMode = FVIL.GDI.MaskCursorMode.Circle
        CFviDrawPatternModify3.MaskCursorSize = New System.Drawing.Size(1, 1)
        CFviDrawPatternModify3.Scaling = True
        CFviDrawPatternModify3.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay3.OverlayPatternModify = CFviDrawPatternModify3
        CFviDrawPatternRegist3.Active = False
        CFviDrawPatternRegist3.AllocateOption = CType(0, Byte)
        CFviGdiPoint3.AllocateOption = CType(0, Byte)
        CFviGdiPoint3.BkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPoint3.BkMode = FVIL.GDI.BkMode.Opaque
        CFviGdiBrush8.AllocateOption = CType(0, Byte)
        CFviGdiBrush8.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush8.DenyDisposeBody = True
        CFviGdiBrush8.ErrorCode = 0
        CFviGdiBrush8.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush8.Style = FVIL.GDI.BrushStyle.Solid
        CFviGdiPoint3.Brush = CFviGdiBrush8
        CFviGdiPoint3.DenyDisposeBody = False
        CFviGdiPoint3.Enable = True
        CFviGdiPoint3.ErrorCode = 0
        CFviGdiPen5.AllocateOption = CType(0, Byte)
        CFviGdiPen5.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPen5.DenyDisposeBody = True
        CFviGdiPen5.ErrorCode = 0
        CFviGdiPen5.Style = FVIL.GDI.PenStyle.Solid
        CFviGdiPen5.Width = CType(1UI, UInteger)
        CFviGdiPoint3.Pen = CFviGdiPen5
        CFviGdiPoint3.Select = False
        CFviGdiPoint3.Size = New System.Drawing.Size(10, 10)
        CFviGdiPoint3.Style = FVIL.GDI.FigureStyle.Cross
        CFviGdiPoint3.X = 10.0R
        CFviGdiPoint3.Y = 10.0R
        CFviDrawPatternRegist3.CenterMark = CFviGdiPoint3
        CFviDrawPatternRegist3.DenyDisposeBody = False
        CFviDrawPatternRegist3.Enable = False
        CFviDrawPatternRegist3.ErrorCode = 0
        CFviGdiRectangle3.AllocateOption = CType(0, Byte)
        CFviGdiRectangle3.BkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiRectangle3.BkMode = FVIL.GDI.BkMode.Opaque
        CFviGdiRectangle3.Bottom = 100.0R
        CFviGdiBrush9.AllocateOption = CType(0, Byte)
        CFviGdiBrush9.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush9.DenyDisposeBody = True
        CFviGdiBrush9.ErrorCode = 0
        CFviGdiBrush9.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush9.Style = FVIL.GDI.BrushStyle.Solid
        CFviGdiRectangle3.Brush = CFviGdiBrush9
        CFviGdiRectangle3.DenyDisposeBody = False
        CFviGdiRectangle3.Enable = True
        CFviGdiRectangle3.ErrorCode = 0
        CFviGdiRectangle3.FillAlpha = CType(63, Byte)
        CFviGdiRectangle3.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiRectangle3.FillEnable = True
        CFviGdiRectangle3.Left = 10.0R
        CFviGdiPen6.AllocateOption = CType(0, Byte)
        CFviGdiPen6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPen6.DenyDisposeBody = True
        CFviGdiPen6.ErrorCode = 0
        CFviGdiPen6.Style = FVIL.GDI.PenStyle.Solid
        CFviGdiPen6.Width = CType(1UI, UInteger)
        CFviGdiRectangle3.Pen = CFviGdiPen6
        CFviGdiRectangle3.Right = 100.0R
        CFviGdiRectangle3.RoundSize = New System.Drawing.Size(0, 0)
        CFviGdiRectangle3.Select = False
        CFviGdiRectangle3.Top = 10.0R
        CFviDrawPatternRegist3.RegistRect = CFviGdiRectangle3
        CFviDrawPatternRegist3.Scaling = True
        CFviDrawPatternRegist3.ScalingMode = FVIL.GDI.ScalingMode.Adjust
        CFviDisplay3.OverlayPatternRegist = CFviDrawPatternRegist3
        CFviDrawProcarea3.Active = False
        CFviDrawProcarea3.AllocateOption = CType(0, Byte)
        CFviDrawProcarea3.DenyDisposeBody = False
        CFviDrawProcarea3.Enable = False
        CFviDrawProcarea3.ErrorCode = 0
        CFviDrawProcarea3.Scaling = False
        CFviDrawProcarea3.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay3.OverlayProcarea = CFviDrawProcarea3
        CFviDisplay3.PixelMode = FVIL.PixelMode.PixelCopy
        Me.CFviImageViewCH0BIN.Display = CFviDisplay3
        Me.CFviImageViewCH0BIN.EnableMouseGrip = False
        Me.CFviImageViewCH0BIN.EnableScrollBar = True
        Me.CFviImageViewCH0BIN.FocusMode = FVIL.Forms.FocusMode.None
        Me.CFviImageViewCH0BIN.Image = Nothing
        Me.CFviImageViewCH0BIN.Location = New System.Drawing.Point(3, 3)
        Me.CFviImageViewCH0BIN.Name = "CFviImageViewCH0BIN"
        Me.CFviImageViewCH0BIN.Size = New System.Drawing.Size(300, 300)
        Me.CFviImageViewCH0BIN.TabIndex = 2
        '
        'CFviImageViewCH1
        '
        Me.CFviImageViewCH1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        CFviDisplay4.AllocateOption = CType(0, Byte)
        CFviDisplay4.BackBufferMode = FVIL.GDI.BackBufferMode.None
        CFviDisplay4.BackBufferSize = New System.Drawing.Size(0, 0)
        CFviGdiBrush10.AllocateOption = CType(0, Byte)
        CFviGdiBrush10.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush10.DenyDisposeBody = True
        CFviGdiBrush10.ErrorCode = 0
        CFviGdiBrush10.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush10.Style = FVIL.GDI.BrushStyle.Solid
        CFviDisplay4.Background = CFviGdiBrush10
        CFviDisplay4.BkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        CFviDisplay4.BkMode = FVIL.GDI.BkMode.Perfuse
        CFviDisplay4.DenyDisposeBody = False
        CFviDisplay4.DisplayChannel = CType(0, UInteger)
        CFviDisplay4.DisplayRect = New System.Drawing.Rectangle(0, 0, 300, 300)
        CFviDisplay4.ErrorCode = 0
        CFviDisplay4.EssentialMaskColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDisplay4.EssentialMaskEnable = False
        CFviDisplay4.HalftoneMode = False
        CFviDisplay4.ImageSize = New System.Drawing.Size(640, 480)
        CFviDisplay4.Magnification = 1.0R
        CFviDisplay4.MaskAlpha = CType(127, Byte)
        CFviDisplay4.MaskColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDisplay4.MaskEnable = False
        CFviDrawAscope4.Active = False
        CFviDrawAscope4.AllocateOption = CType(0, Byte)
        CFviDrawAscope4.DenyDisposeBody = False
        CFviDrawAscope4.Enable = False
        CFviDrawAscope4.ErrorCode = 0
        CFviDrawAscope4.Scaling = False
        CFviDrawAscope4.ScalingMode = FVIL.GDI.ScalingMode.Adjust
        CFviDisplay4.OverlayAscope = CFviDrawAscope4
        CFviDrawGrid4.Active = False
        CFviDrawGrid4.AllocateOption = CType(0, Byte)
        CFviDrawGrid4.DenyDisposeBody = False
        CFviDrawGrid4.Enable = False
        CFviDrawGrid4.ErrorCode = 0
        CFviDrawGrid4.Scaling = False
        CFviDrawGrid4.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay4.OverlayGrid = CFviDrawGrid4
        CFviDrawPatternModify4.Active = False
        CFviDrawPatternModify4.AllocateOption = CType(0, Byte)
        CFviDrawPatternModify4.ColorEssential = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDrawPatternModify4.ColorMask = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviDrawPatternModify4.DenyDisposeBody = False
        CFviDrawPatternModify4.Enable = False
        CFviDrawPatternModify4.ErrorCode = 0
        CFviDrawPatternModify4.MaskBit = FVIL.Data.Pattern.MaskBit.Bit1
        CFviDrawPatternModify4.MaskCursorMode = FVIL.GDI.MaskCursorMode.Circle
        CFviDrawPatternModify4.MaskCursorSize = New System.Drawing.Size(1, 1)
        CFviDrawPatternModify4.Scaling = True
        CFviDrawPatternModify4.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay4.OverlayPatternModify = CFviDrawPatternModify4
        CFviDrawPatternRegist4.Active = False
        CFviDrawPatternRegist4.AllocateOption = CType(0, Byte)
        CFviGdiPoint4.AllocateOption = CType(0, Byte)
        CFviGdiPoint4.BkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPoint4.BkMode = FVIL.GDI.BkMode.Opaque
        CFviGdiBrush11.AllocateOption = CType(0, Byte)
        CFviGdiBrush11.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush11.DenyDisposeBody = True
        CFviGdiBrush11.ErrorCode = 0
        CFviGdiBrush11.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush11.Style = FVIL.GDI.BrushStyle.Solid
        CFviGdiPoint4.Brush = CFviGdiBrush11
        CFviGdiPoint4.DenyDisposeBody = False
        CFviGdiPoint4.Enable = True
        CFviGdiPoint4.ErrorCode = 0
        CFviGdiPen7.AllocateOption = CType(0, Byte)
        CFviGdiPen7.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPen7.DenyDisposeBody = True
        CFviGdiPen7.ErrorCode = 0
        CFviGdiPen7.Style = FVIL.GDI.PenStyle.Solid
        CFviGdiPen7.Width = CType(1UI, UInteger)
        CFviGdiPoint4.Pen = CFviGdiPen7
        CFviGdiPoint4.Select = False
        CFviGdiPoint4.Size = New System.Drawing.Size(10, 10)
        CFviGdiPoint4.Style = FVIL.GDI.FigureStyle.Cross
        CFviGdiPoint4.X = 10.0R
        CFviGdiPoint4.Y = 10.0R
        CFviDrawPatternRegist4.CenterMark = CFviGdiPoint4
        CFviDrawPatternRegist4.DenyDisposeBody = False
        CFviDrawPatternRegist4.Enable = False
        CFviDrawPatternRegist4.ErrorCode = 0
        CFviGdiRectangle4.AllocateOption = CType(0, Byte)
        CFviGdiRectangle4.BkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiRectangle4.BkMode = FVIL.GDI.BkMode.Opaque
        CFviGdiRectangle4.Bottom = 100.0R
        CFviGdiBrush12.AllocateOption = CType(0, Byte)
        CFviGdiBrush12.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiBrush12.DenyDisposeBody = True
        CFviGdiBrush12.ErrorCode = 0
        CFviGdiBrush12.Hatch = FVIL.GDI.HatchStyle.NoFill
        CFviGdiBrush12.Style = FVIL.GDI.BrushStyle.Solid
        CFviGdiRectangle4.Brush = CFviGdiBrush12
        CFviGdiRectangle4.DenyDisposeBody = False
        CFviGdiRectangle4.Enable = True
        CFviGdiRectangle4.ErrorCode = 0
        CFviGdiRectangle4.FillAlpha = CType(63, Byte)
        CFviGdiRectangle4.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiRectangle4.FillEnable = True
        CFviGdiRectangle4.Left = 10.0R
        CFviGdiPen8.AllocateOption = CType(0, Byte)
        CFviGdiPen8.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        CFviGdiPen8.DenyDisposeBody = True
        CFviGdiPen8.ErrorCode = 0
        CFviGdiPen8.Style = FVIL.GDI.PenStyle.Solid
        CFviGdiPen8.Width = CType(1UI, UInteger)
        CFviGdiRectangle4.Pen = CFviGdiPen8
        CFviGdiRectangle4.Right = 100.0R
        CFviGdiRectangle4.RoundSize = New System.Drawing.Size(0, 0)
        CFviGdiRectangle4.Select = False
        CFviGdiRectangle4.Top = 10.0R
        CFviDrawPatternRegist4.RegistRect = CFviGdiRectangle4
        CFviDrawPatternRegist4.Scaling = True
        CFviDrawPatternRegist4.ScalingMode = FVIL.GDI.ScalingMode.Adjust
        CFviDisplay4.OverlayPatternRegist = CFviDrawPatternRegist4
        CFviDrawProcarea4.Active = False
        CFviDrawProcarea4.AllocateOption = CType(0, Byte)
        CFviDrawProcarea4.DenyDisposeBody = False
        CFviDrawProcarea4.Enable = False
        CFviDrawProcarea4.ErrorCode = 0
        CFviDrawProcarea4.Scaling = False
        CFviDrawProcarea4.ScalingMode = FVIL.GDI.ScalingMode.None
        CFviDisplay4.OverlayProcarea = CFviDrawProcarea4
        CFviDisplay4.PixelMode = FVIL.PixelMode.PixelCopy
        Me.CFviImageViewCH1.Display = CFviDisplay4
        Me.CFviImageViewCH1.EnableMouseGrip = False
        Me.CFviImageViewCH1.EnableScrollBar = True
        Me.CFviImageViewCH1.FocusMode = FVIL.Forms.FocusMode.None
        Me.CFviImageViewCH1.Image = Nothing
        Me.CFviImageViewCH1.Location = New System.Drawing.Point(3, 3)
        Me.CFviImageViewCH1.Name = "CFviImageViewCH1"
        Me.CFviImageViewCH1.Size = New System.Drawing.Size(300, 300)
        Me.CFviImageViewCH1.TabIndex = 1
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.CFviImageViewCH0)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.CFviImageViewCH0BIN)
        Me.SplitContainer2.Size = New System.Drawing.Size(620, 305)
        Me.SplitContainer2.SplitterDistance = 305
        Me.SplitContainer2.SplitterWidth = 10
        Me.SplitContainer2.TabIndex = 4
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 3)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.CFviImageViewCH1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.CFviImageViewCH1BIN)
        Me.SplitContainer3.Size = New System.Drawing.Size(620, 300)
        Me.SplitContainer3.SplitterDistance = 305
        Me.SplitContainer3.SplitterWidth = 10
        Me.SplitContainer3.TabIndex = 5
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer4.Location = New System.Drawing.Point(3, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer4.Size = New System.Drawing.Size(621, 626)
        Me.SplitContainer4.SplitterDistance = 310
        Me.SplitContainer4.SplitterWidth = 10
        Me.SplitContainer4.TabIndex = 6
        '
        'Form_FVC05_2CHSAMPLE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(912, 626)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Form_FVC05_2CHSAMPLE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FVC05 2Channel Sample"
        Me.GroupBox3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDownThresholdCH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownThresholdCH0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownOffsetCH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownOffsetCH0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownExposure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CFviImageViewCH0 As FVIL.Forms.CFviImageView
    Friend WithEvents TextBoxTime As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonGrabOne As System.Windows.Forms.Button
    Friend WithEvents ButtonGrabContinue As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonMinus As System.Windows.Forms.Button
    Friend WithEvents ButtonPlus As System.Windows.Forms.Button
    Friend WithEvents ButtonFit As System.Windows.Forms.Button
    Friend WithEvents ButtonMag1 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxAscope As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonReLoadIni As System.Windows.Forms.Button
    Friend WithEvents ButtonSaveImage As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownOffsetCH0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxChannel As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownExposure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTrigger As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDownThresholdCH0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxBinarize As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownOffsetCH1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownThresholdCH1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CFviImageViewCH1BIN As FVIL.Forms.CFviImageView
    Friend WithEvents CFviImageViewCH0BIN As FVIL.Forms.CFviImageView
    Friend WithEvents CFviImageViewCH1 As FVIL.Forms.CFviImageView
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer

End Class
