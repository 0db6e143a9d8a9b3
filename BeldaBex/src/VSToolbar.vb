' Draws a toolbar strip across the top of its form, with a filled background and a row of
' VSToolbarButton items held in a ButtonCollection, all painted by hand. Each mouse handler first
' records a toolbar-wide state in m_MouseState and then calls DrawButtonEvent. DrawButtonEvent
' hit-tests the pointer against each button, copies that state onto the hit button and resets the
' others. OnPaint fills the background and then forces every button to redraw. Collection changes
' re-run ResizeAllButtons, and a mouse-up over a button raises ButtonClick with its index.
Option Strict On
#Region "IMPORTS"
Imports System.ComponentModel
#End Region
<System.Serializable()> _
Partial Public Class VSToolbar

    ''' <summary>
    ''' InitializeComponent must run before anything else is set. Docking to the top makes the
    ''' toolbar span its parent's width along the top edge.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.Dock = DockStyle.Top
    End Sub

    ''' <summary>
    ''' Raised only from DrawButtonEvent, and only when RaiseClick is True (the mouse-up path) and a
    ''' mouse button flag is nonzero. Index is the button's position in Buttons.
    ''' </summary>
    Public Event ButtonClick(ByVal Index As Integer)

    Private m_ImageList As New ImageList
    ''' <summary>
    ''' Set by every mouse handler before it calls DrawButtonEvent, which copies it onto the hit
    ''' button by numeric value. This needs eMouseState and VSToolbarButton.eMouseState to share the
    ''' same values.
    ''' </summary>
    Private m_MouseState As eMouseState = eMouseState.NoMouse
    Private m_GradientSyle As System.Drawing.Drawing2D.LinearGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
    ''' <summary>
    ''' Solid fills with BackColor, not FillColor1. Gradient blends FillColor1 into FillColor2 along
    ''' GradientSyle. None paints no background.
    ''' </summary>
    Private m_FillStyle As cFillStyle = cFillStyle.Solid
    Private m_FillColor1 As Color = SystemColors.ControlLight
    Private m_FillColor2 As Color = SystemColors.ControlDark


    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below re-run ResizeAllButtons on add, insert and
    ''' remove. Assigning a new collection through Buttons rebinds those handlers to it.
    ''' </summary>
    Private WithEvents m_Buttons As New ButtonCollection

    Public Enum cFillStyle As Integer
        Solid = 0
        Gradient = 1
        None = 2
    End Enum

    Public Enum eMouseState As Integer
        NoMouse = 0
        MouseOver = 1
        MouseDown = 2
    End Enum

#Region "Properties"
    <Category("VSToolBar Info"), _
     Description("VSToolBar Information"), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Property Buttons() As ButtonCollection
        Get
            Return m_Buttons
        End Get
        Set(ByVal Value As ButtonCollection)
            m_Buttons = Value
            ' Each setter invalidates the control, so OnPaint repaints the background and redraws
            ' every button with the new value.
            Me.Invalidate()
        End Set
    End Property

    <Description("VSToolBar Information"), _
     Category("VSToolBar Info"), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Property ImageList() As ImageList
        Get
            Return m_ImageList
        End Get
        Set(ByVal Value As ImageList)
            m_ImageList = Value
            Me.Invalidate()
        End Set
    End Property

    <Category("VSToolBar Info"), _
     Description("VSToolBar Information"), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Property MouseState() As eMouseState
        Get
            Return m_MouseState
        End Get
        Set(ByVal Value As eMouseState)
            ' This only sets the state that the next DrawButtonEvent gives the hit button, and the
            ' next mouse handler overwrites it.
            m_MouseState = Value
            Me.Invalidate()
        End Set
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
     Category("VSToolBar Info"), _
     Description("VSToolBar Information")> _
    Public Property GradientSyle() As System.Drawing.Drawing2D.LinearGradientMode
        Get
            Return m_GradientSyle
        End Get
        Set(ByVal Value As System.Drawing.Drawing2D.LinearGradientMode)
            m_GradientSyle = Value
            Me.Invalidate()
        End Set
    End Property

    <Description("VSToolBar Information"), _
     Category("VSToolBar Info"), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Property FillStyle() As cFillStyle
        Get
            Return m_FillStyle
        End Get
        Set(ByVal Value As cFillStyle)
            m_FillStyle = Value
            Me.Invalidate()
        End Set
    End Property

    <Category("VSToolBar Info"), _
     Description("VSToolBar Information"), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Property FillColor1() As Color
        Get
            Return m_FillColor1
        End Get
        Set(ByVal Value As Color)
            m_FillColor1 = Value
            Me.Invalidate()
        End Set
    End Property

    <Category("VSToolBar Info"), _
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content), _
     Description("VSToolBar Information")> _
    Public Property FillColor2() As Color
        Get
            Return m_FillColor2
        End Get
        Set(ByVal Value As Color)
            m_FillColor2 = Value
            Me.Invalidate()
        End Set
    End Property
#End Region

#Region "Mouse events"
    Private Sub VSToolbar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        m_MouseState = eMouseState.MouseDown
        ' CInt of a MouseButtons value is its flag, which is nonzero for any pressed button.
        ' RaiseClick is False here, so pressing only restyles the button and the click waits for
        ' mouse-up.
        DrawButtonEvent(e.X, e.Y, CInt(e.Button), False, False)
    End Sub

    Private Sub VSToolbar_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        m_MouseState = eMouseState.MouseOver
        DrawButtonEvent(0, 0, 0, False, False)
    End Sub

    Private Sub VSToolbar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        m_MouseState = eMouseState.NoMouse
        ' The point (-1, -1) hits no button unless one reaches negative coordinates, so every
        ' highlighted button is reset and redrawn.
        DrawButtonEvent(-1, -1, 0, False, False)
    End Sub

    Private Sub VSToolbar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        m_MouseState = eMouseState.MouseOver
        ' This is the only handler that passes RaiseClick True. The released button fires
        ' ButtonClick and then takes the MouseOver look.
        DrawButtonEvent(e.X, e.Y, CInt(e.Button), False, True)
    End Sub

    Private Sub VSToolbar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        ' Moving with a button held gives the pressed look to whichever button is now under the
        ' pointer.
        If CInt(e.Button) > 0 Then
            m_MouseState = eMouseState.MouseDown
        Else
            m_MouseState = eMouseState.MouseOver
        End If
        DrawButtonEvent(e.X, e.Y, CInt(e.Button), False, False)
    End Sub

    Private Sub VSToolbar_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseHover
    End Sub
#End Region

#Region "Drawing"
    Private Function ComputeTotalArea(ByVal iOffset As Integer) As Rectangle
        ' iOffset trims only the right and bottom edges. With 0 the rectangle covers the control's
        ' full Width by Height from the origin.
        Dim rArea As New Rectangle(0, 0, Me.Width - iOffset, Me.Height - iOffset)
        Return rArea
    End Function

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
        ' The background is painted first so the buttons land on top of it. With RepaintAll True
        ' and no hit, every button is reset to NoMouse and unselected.
        DrawbackGround(e)
        DrawAllButtons(True)
    End Sub

    Private Sub DrawbackGround(ByVal e As System.Windows.Forms.PaintEventArgs)
        Try
            Dim rArea As Rectangle = ComputeTotalArea(0)
            If m_FillStyle = cFillStyle.None Then
                Return
            End If
            If m_FillStyle = cFillStyle.Solid Then
                Using SB As New SolidBrush(Me.BackColor)
                    e.Graphics.FillRectangle(SB, rArea)
                End Using
            End If
            ' The gradient brush is sized to the whole control area, so the gradient runs across the
            ' whole control whatever area was invalidated. Any exception from the brush or the fill
            ' is swallowed, and the background is then left unpainted.
            If m_FillStyle = cFillStyle.Gradient Then
                Using GB As New System.Drawing.Drawing2D.LinearGradientBrush(rArea, m_FillColor1, m_FillColor2, m_GradientSyle)
                    e.Graphics.FillRectangle(GB, rArea)
                End Using
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DrawButton(ByVal cButton As VSToolbarButton)
        ' The button is painted at once through CreateGraphics, outside any Paint event, so state
        ' changes show without invalidating the control. Each later layer (border, text, image)
        ' draws over the earlier ones.
        Dim G As Graphics = Me.CreateGraphics()
        DrawButtonBackground(G, cButton)
        DrawButtonBorder(G, cButton)
        DrawButtonText(G, cButton)
        DrawButtonImage(G, cButton)
        G.Dispose()
    End Sub

    Private Sub DrawButtonBackground(ByVal G As Graphics, ByVal cButton As VSToolbarButton)
        Dim cColor As Color = Color.Transparent
        ' A transparent button gets no fill, so whatever pixels are already under its rectangle
        ' stay beneath the border and text.
        If cButton.DrawTransparent Then
        Else
            ' Selected changes the colour only in the NoMouse state. Any state not listed leaves
            ' the colour Transparent.
            Select Case cButton.MouseState
                Case VSToolbarButton.eMouseState.NoMouse
                    If cButton.Selected Then
                        cColor = cButton.BackSelected
                    Else
                        cColor = cButton.BackNormalColor
                    End If
                Case VSToolbarButton.eMouseState.MouseDown
                    cColor = cButton.BackMouseDownColor
                Case VSToolbarButton.eMouseState.MouseOver
                    cColor = cButton.BackMouseOverColor
            End Select
            Using SB As New SolidBrush(cColor)
                G.FillRectangle(SB, cButton.GetRect())
            End Using
        End If
    End Sub

    Private Sub DrawButtonBorder(ByVal G As Graphics, ByVal cButton As VSToolbarButton)
        Dim cColor As Color = Color.Transparent
        Dim rRect As Rectangle = cButton.GetRect()
        ' From here on, rRect.Height holds the bottom y and rRect.Width holds the right x rather
        ' than sizes. For example, Left 10 and Width 40 give Width 50, the x of the right edge.
        ' DrawEdge uses them as line end points.
        rRect.Height = rRect.Top + rRect.Height
        rRect.Width = rRect.Left + rRect.Width
        ' When DrawBorder is False nothing is drawn. BorderStyle None returns before any colour is
        ' chosen.
        If Not cButton.DrawBorder Then
        Else
            If cButton.BorderStyle = VSToolbarButton.eBorderStyle.None Then
                Return
            End If
            Select Case cButton.MouseState
                Case VSToolbarButton.eMouseState.NoMouse
                    If cButton.Selected Then
                        cColor = cButton.BorderSelected
                    Else
                        cColor = cButton.BorderMouseNone
                    End If
                Case VSToolbarButton.eMouseState.MouseDown
                    cColor = cButton.BorderMouseDown
                Case VSToolbarButton.eMouseState.MouseOver
                    cColor = cButton.BorderMouseOver
            End Select
            ' Solid draws a one-pixel outline in the state colour. Flat with a nonzero BorderSize
            ' draws a plain outline when there is no mouse, and four separately coloured edges
            ' otherwise. MouseDown swaps the colours to opposite sides (the right colour goes on
            ' the left edge, the bottom colour on the top edge), turning the MouseOver look into a
            ' pressed one.
            Select Case cButton.BorderStyle
                Case VSToolbarButton.eBorderStyle.Solid
                    Using P As New Pen(cColor)
                        G.DrawRectangle(P, cButton.GetRect())
                    End Using
                Case VSToolbarButton.eBorderStyle.Flat
                    If cButton.BorderSize <> 0 Then
                        If cButton.MouseState = VSToolbarButton.eMouseState.NoMouse Then
                            Using P As New Pen(cColor)
                                G.DrawRectangle(P, cButton.GetRect())
                            End Using
                        End If
                        If cButton.MouseState = VSToolbarButton.eMouseState.MouseOver Then
                            DrawEdge(G, cButton.BorderLeftColor, cButton.BorderSize, rRect.Left, rRect.Top, rRect.Left, rRect.Height)
                            DrawEdge(G, cButton.BorderTopColor, cButton.BorderSize, rRect.Left, rRect.Top, rRect.Width, rRect.Top)
                            DrawEdge(G, cButton.BorderBottomColor, cButton.BorderSize, rRect.Left, rRect.Height, rRect.Width, rRect.Height)
                            DrawEdge(G, cButton.BorderRightColor, cButton.BorderSize, rRect.Width, rRect.Top, rRect.Width, rRect.Height)
                        End If
                        If cButton.MouseState = VSToolbarButton.eMouseState.MouseDown Then
                            DrawEdge(G, cButton.BorderRightColor, cButton.BorderSize, rRect.Left, rRect.Top, rRect.Left, rRect.Height)
                            DrawEdge(G, cButton.BorderBottomColor, cButton.BorderSize, rRect.Left, rRect.Top, rRect.Width, rRect.Top)
                            DrawEdge(G, cButton.BorderTopColor, cButton.BorderSize, rRect.Left, rRect.Height, rRect.Width, rRect.Height)
                            DrawEdge(G, cButton.BorderLeftColor, cButton.BorderSize, rRect.Width, rRect.Top, rRect.Width, rRect.Height)
                        End If
                    End If
            End Select
        End If
    End Sub

    Private Sub DrawEdge(ByVal G As Graphics, ByVal cColor As Color, ByVal fWidth As Single, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
        ' fWidth sets the pen width, so a larger BorderSize makes each edge line thicker.
        Using P As New Pen(cColor, fWidth)
            G.DrawLine(P, x1, y1, x2, y2)
        End Using
    End Sub

    Private Sub DrawButtonImage(ByVal G As Graphics, ByVal cButton As VSToolbarButton)
    End Sub

    Private Sub DrawButtonText(ByVal G As Graphics, ByVal cButton As VSToolbarButton)
        Dim sSize As SizeF
        Dim iX As Integer = 0
        Dim iY As Integer = 0
        ' In Visual Basic a Text of Nothing also compares equal to "", so a button without text
        ' skips drawing here.
        If cButton.Text = "" Then
        Else
            sSize = G.MeasureString(cButton.Text, cButton.TextFont)
            ' CInt rounds halves to even. For example, Top 3 and Height 21 give 3 + 21 / 2 = 13.5,
            ' which becomes 14.
            iY = CInt(cButton.Top + cButton.Height / 2)
            ' Subtracting half the measured height centres the text vertically on the button, and
            ' a positive TextOffsetY moves it up.
            iY = CInt(iY - (sSize.Height / 2 + cButton.TextOffsetY))
            Select Case cButton.TextAlign
                Case VSToolbarButton.eTextAlign.Left
                    iX = cButton.Left + cButton.TextOffsetX
                Case VSToolbarButton.eTextAlign.Center
                    ' Take Left 10, Width 40, a string 20 wide and TextOffsetX 0: 10 + 20 = 30,
                    ' then 30 - 10 = 20 is the x where the text starts.
                    iX = cButton.Left
                    iX = CInt(iX + cButton.Width / 2)
                    iX = CInt(iX - (sSize.Width / 2 + cButton.TextOffsetX))
                    iX = iX + cButton.TextOffsetX
                Case VSToolbarButton.eTextAlign.Right
                    ' The text ends TextOffsetX pixels short of the button's right edge.
                    iX = cButton.Left + cButton.Width
                    iX = CInt(iX - sSize.Width)
                    iX = iX - cButton.TextOffsetX
                Case VSToolbarButton.eTextAlign.Custom
                    ' Custom replaces the vertical centring above, placing the text at TextLeft,
                    ' TextTop from the button's top-left corner.
                    iY = cButton.Top + cButton.TextTop
                    iX = cButton.Left + cButton.TextLeft
            End Select
            If cButton.Text.Length > 0 Then
                ' The shadow is drawn first, one pixel right and one down, so the main text covers
                ' it.
                If cButton.DrawTextShadow Then
                    Using SB As New SolidBrush(cButton.TextShadowColor)
                        G.DrawString(cButton.Text, cButton.TextFont, SB, CSng(iX + 1), CSng(iY + 1))
                    End Using
                End If
                Using TB As New SolidBrush(cButton.TextColor)
                    G.DrawString(cButton.Text, cButton.TextFont, TB, CSng(iX), CSng(iY))
                End Using
            End If
        End If
    End Sub
#End Region

#Region "Buttons"
    Private Function isInRect(ByVal P As Point, ByVal Rect As Rectangle) As Boolean
        ' Both edges count as inside, unlike Rectangle.Contains, so a point on Right or Bottom is
        ' a hit.
        If P.X < Rect.Left Or P.X > Rect.Right Then
            Return False
        Else
            If P.Y < Rect.Top Or P.Y > Rect.Bottom Then
                Return False
            Else
                Return True
            End If
        End If
    End Function

    Public Function GetButtonFromPoint(ByVal X As Integer, ByVal Y As Integer) As Integer
        Dim cButton As VSToolbarButton
        Dim i As Integer
        Dim P As New Point(X, Y)
        If m_Buttons.Count > 0 Then
            ' The first match wins. If button 0 spans x 0 to 40 and button 1 starts at 40, X = 40
            ' returns 0. No buttons, or no hit, returns -1.
            For i = 0 To m_Buttons.Count - 1
                cButton = m_Buttons(i)
                If isInRect(P, cButton.GetRect()) Then Return i
            Next
        End If
        Return -1
    End Function

    Public Sub DrawAllButtons(ByVal RepaintAll As Boolean)
        ' RepaintAll True redraws every button even when its state has not changed.
        DrawButtonEvent(-1, -1, 0, RepaintAll, False)
    End Sub

    Public Sub DrawButtonEvent(ByVal X As Integer, ByVal Y As Integer, ByVal Button As Integer, ByVal ForcePaint As Boolean, ByVal RaiseClick As Boolean)
        Dim cButton As VSToolbarButton
        Dim i As Integer
        ' iButton is the index under (X, Y), or -1 when no button is there. The hit button takes
        ' m_MouseState and Selected True, and every other button goes to NoMouse and unselected.
        Dim iButton As Integer = GetButtonFromPoint(X, Y)
        If m_Buttons.Count > 0 Then
            For i = 0 To m_Buttons.Count - 1
                cButton = m_Buttons(i)
                ' With ForcePaint every button is redrawn. Otherwise a button is redrawn only when
                ' its state or Selected flag changes, so a mouse move does not repaint the whole
                ' strip.
                If ForcePaint Then
                    If i = iButton Then
                        If Button > 0 And RaiseClick Then RaiseEvent ButtonClick(i)
                        cButton.MouseState = CType(m_MouseState, VSToolbarButton.eMouseState)
                        cButton.Selected = True
                        DrawButton(cButton)
                    Else
                        cButton.MouseState = VSToolbarButton.eMouseState.NoMouse
                        cButton.Selected = False
                        DrawButton(cButton)
                    End If
                Else
                    If i = iButton Then
                        ' The click is raised before the button is restyled, so a handler still
                        ' sees the button's previous MouseState.
                        If Button > 0 And RaiseClick Then RaiseEvent ButtonClick(i)
                        If Not (CInt(cButton.MouseState) = CInt(m_MouseState)) Or Not cButton.Selected Then
                            cButton.MouseState = CType(m_MouseState, VSToolbarButton.eMouseState)
                            cButton.Selected = True
                            DrawButton(cButton)
                        End If
                    Else
                        If Not (cButton.MouseState = VSToolbarButton.eMouseState.NoMouse) Or cButton.Selected Then
                            cButton.MouseState = VSToolbarButton.eMouseState.NoMouse
                            cButton.Selected = False
                            DrawButton(cButton)
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Adding, inserting or removing a button re-runs ResizeAllButtons, so every button's vertical
    ''' span is recomputed.
    ''' </summary>
    Private Sub m_Buttons_ButtonAdded(ByVal vButton As VSToolbarButton) Handles m_Buttons.ButtonAdded
        ResizeAllButtons()
    End Sub

    Private Sub m_Buttons_ButtonInserted(ByVal vButton As VSToolbarButton) Handles m_Buttons.ButtonInserted
        ResizeAllButtons()
    End Sub

    Private Sub m_Buttons_ButtonRemoved(ByVal vButton As VSToolbarButton) Handles m_Buttons.ButtonRemoved
        ResizeAllButtons()
    End Sub

    Private Sub ResizeAllButtons()
        If m_Buttons.Count > 0 Then
            Dim cButton As VSToolbarButton
            Dim i As Integer
            For i = 0 To m_Buttons.Count - 1
                cButton = m_Buttons(i)
                ' Every button gets the same vertical span. A toolbar 30 pixels high gives Height
                ' 22, covering y 3 to 25, and one under 8 pixels high gives a negative Height.
                ' Left and Width are left unchanged here.
                cButton.Top = 3
                cButton.Height = Me.Height - 8
            Next
        End If
    End Sub
#End Region

End Class
