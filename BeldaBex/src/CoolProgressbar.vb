' Draws a progress bar entirely by hand: a background gradient, a foreground gradient whose width
' follows Value against Maximum, an optional inset border, and a centred caption with a one-pixel
' shadow. Every property setter stores its field and calls Invalidate, so a change shows on the
' next paint and nothing is cached between paints. Value stays inside 0..Maximum through its own
' setter and through the Maximum setter. OnPaint is the only reader of the colour, gradient and
' text fields, and it picks the caption through DisplayText.
Imports System.Drawing.Drawing2D

''' <summary>
''' Progress bar drawn with gradients: a background, a bar of Value / Maximum, an optional border
''' and a text with its shadow (Text, or the percentage between BeforeText and AfterText).
''' </summary>
Public Class CoolProgressbar
    Inherits UserControl

    Private m_Value As Integer
    Private m_Maximum As Integer = 100
    Private m_BackFill As LinearGradientMode = LinearGradientMode.Horizontal
    Private m_Fill As LinearGradientMode = LinearGradientMode.Horizontal
    Private m_Border As Color = SystemColors.ControlDark
    Private m_BackFill1 As Color = Color.White
    Private m_BackFill2 As Color = Color.Gainsboro
    Private m_Fill1 As Color = Color.RoyalBlue
    Private m_Fill2 As Color = Color.LightSteelBlue
    Private m_ShadowColor As Color = Color.Black
    Private m_TextColor As Color = Color.White
    Private m_Borderwidth As Integer = 1
    Private m_Showborder As Boolean = True
    Private m_ShowPercent As Boolean
    Private m_ShowText As Boolean = True
    Private m_BeforeText As String = ""
    Private m_AfterText As String = ""

    Public Sub New()
        MyBase.New()
        ' Double buffering with all painting in WM_PAINT stops the background and the bar from
        ' flickering as they are drawn in turn, and ResizeRedraw repaints on every resize, because
        ' the bar's width is worked out from Width at paint time.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.DoubleBuffer Or ControlStyles.ResizeRedraw, True)
    End Sub

    ''' <summary>Kept between 0 and Maximum.</summary>
    Public Property Value() As Integer
        Get
            Return m_Value
        End Get
        Set(ByVal Value As Integer)
            ' With Maximum 100, setting 130 stores 100 and setting -5 stores 0, so callers may add
            ' freely, as ExampleForm does in steps of 25.
            m_Value = Math.Max(0, Math.Min(Value, m_Maximum))
            Invalidate()
        End Set
    End Property

    Public Property Maximum() As Integer
        Get
            Return m_Maximum
        End Get
        Set(ByVal Value As Integer)
            ' Maximum itself is not clamped, but a lower Maximum trims Value: Value 80 with a new
            ' Maximum of 50 leaves Value at 50.
            m_Maximum = Value
            If m_Value > Value Then m_Value = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' UserControl hides Text from the designer's property grid, and this attribute shows it again;
    ''' the setter also repaints, because Text is the caption whenever ShowPercent is off.
    ''' </summary>
    <System.ComponentModel.Browsable(True)> _
    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal Value As String)
            MyBase.Text = Value
            Invalidate()
        End Set
    End Property

    Public Property BeforeText() As String
        Get
            Return m_BeforeText
        End Get
        Set(ByVal Value As String)
            m_BeforeText = Value
            Invalidate()
        End Set
    End Property

    Public Property AfterText() As String
        Get
            Return m_AfterText
        End Get
        Set(ByVal Value As String)
            m_AfterText = Value
            Invalidate()
        End Set
    End Property

    Public Property BackFill() As LinearGradientMode
        Get
            Return m_BackFill
        End Get
        Set(ByVal Value As LinearGradientMode)
            m_BackFill = Value
            Invalidate()
        End Set
    End Property

    Public Property Fill() As LinearGradientMode
        Get
            Return m_Fill
        End Get
        Set(ByVal Value As LinearGradientMode)
            m_Fill = Value
            Invalidate()
        End Set
    End Property

    Public Property Border() As Color
        Get
            Return m_Border
        End Get
        Set(ByVal Value As Color)
            m_Border = Value
            Invalidate()
        End Set
    End Property

    Public Property Gradient_BackFill_1() As Color
        Get
            Return m_BackFill1
        End Get
        Set(ByVal Value As Color)
            m_BackFill1 = Value
            Invalidate()
        End Set
    End Property

    Public Property Gradient_BackFill_2() As Color
        Get
            Return m_BackFill2
        End Get
        Set(ByVal Value As Color)
            m_BackFill2 = Value
            Invalidate()
        End Set
    End Property

    Public Property Gradient_Fill_1() As Color
        Get
            Return m_Fill1
        End Get
        Set(ByVal Value As Color)
            m_Fill1 = Value
            Invalidate()
        End Set
    End Property

    Public Property Gradient_Fill_2() As Color
        Get
            Return m_Fill2
        End Get
        Set(ByVal Value As Color)
            m_Fill2 = Value
            Invalidate()
        End Set
    End Property

    Public Property ShadowColor() As Color
        Get
            Return m_ShadowColor
        End Get
        Set(ByVal Value As Color)
            m_ShadowColor = Value
            Invalidate()
        End Set
    End Property

    Public Property TextColor() As Color
        Get
            Return m_TextColor
        End Get
        Set(ByVal Value As Color)
            m_TextColor = Value
            Invalidate()
        End Set
    End Property

    Public Property Borderwidth() As Integer
        Get
            Return m_Borderwidth
        End Get
        Set(ByVal Value As Integer)
            m_Borderwidth = Value
            Invalidate()
        End Set
    End Property

    Public Property Showborder() As Boolean
        Get
            Return m_Showborder
        End Get
        Set(ByVal Value As Boolean)
            m_Showborder = Value
            Invalidate()
        End Set
    End Property

    Public Property ShowPercent() As Boolean
        Get
            Return m_ShowPercent
        End Get
        Set(ByVal Value As Boolean)
            m_ShowPercent = Value
            Invalidate()
        End Set
    End Property

    Public Property ShowText() As Boolean
        Get
            Return m_ShowText
        End Get
        Set(ByVal Value As Boolean)
            m_ShowText = Value
            Invalidate()
        End Set
    End Property

    ''' <summary>The text drawn on the bar: the percentage when ShowPercent, else Text.</summary>
    Private ReadOnly Property DisplayText() As String
        Get
            If m_ShowPercent Then
                Dim percent As Integer = 0
                ' Integer division truncates: Value 37 of Maximum 150 gives 3700 \ 150 = 24, not
                ' 25. A Maximum of 0 shows 0% instead of dividing by zero.
                If m_Maximum > 0 Then percent = CInt(m_Value * 100 \ m_Maximum)
                Return m_BeforeText & percent.ToString() & "%" & m_AfterText
            End If
            Return Text
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        ' LinearGradientBrush refuses a rectangle with no width or height, so a control that is
        ' sized down to 0 still gets a 1-by-1 area.
        Dim area As New Rectangle(0, 0, Math.Max(1, Width), Math.Max(1, Height))
        Using back As New LinearGradientBrush(area, m_BackFill1, m_BackFill2, m_BackFill)
            g.FillRectangle(back, area)
        End Using
        ' With Value 0 no bar is drawn at all; otherwise even a tiny fraction gets at least one
        ' pixel.
        If m_Maximum > 0 AndAlso m_Value > 0 Then
            ' The product is taken in Long so a wide control and a large Value cannot overflow
            ' Integer: width 200, Value 37, Maximum 150 gives 7400 \ 150 = 49 pixels.
            Dim bar As New Rectangle(0, 0, Math.Max(1, CInt(Width * CLng(m_Value) \ m_Maximum)), area.Height)
            Using fore As New LinearGradientBrush(bar, m_Fill1, m_Fill2, m_Fill)
                g.FillRectangle(fore, bar)
            End Using
        End If
        If m_Showborder AndAlso m_Borderwidth > 0 Then
            Using pen As New Pen(m_Border, m_Borderwidth)
                ' Inset alignment keeps a thick pen inside the control, so a Borderwidth of 3 is
                ' not clipped at the edges.
                pen.Alignment = PenAlignment.Inset
                g.DrawRectangle(pen, 0, 0, Width - 1, Height - 1)
            End Using
        End If
        ' ShowPercent draws the percentage even when ShowText is False; ShowText alone draws Text.
        If m_ShowText OrElse m_ShowPercent Then
            Dim format As New StringFormat()
            format.Alignment = StringAlignment.Center
            format.LineAlignment = StringAlignment.Center
            ' The shadow is drawn first, one pixel right and down, so the text colour overlaps it.
            ' Both rectangles share one centred StringFormat.
            Dim shadow As New RectangleF(1, 1, Width, Height)
            Using shadowBrush As New SolidBrush(m_ShadowColor), textBrush As New SolidBrush(m_TextColor)
                g.DrawString(DisplayText, Font, shadowBrush, shadow, format)
                g.DrawString(DisplayText, Font, textBrush, New RectangleF(0, 0, Width, Height), format)
            End Using
        End If
        ' The base call comes last, so any Paint handlers draw on top of the finished bar.
        MyBase.OnPaint(e)
    End Sub
End Class
