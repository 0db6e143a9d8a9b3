' Draws one tab of a VSMDINav strip and ties it to a form. Paint fills the tab in the on or off
' color according to Selected, draws a 3-pixel edge line on its right side and centres the caption
' in the host's font, bold when selected. A click marks the tab selected, has the host repaint the
' whole strip through ForceRepaint and, when AutoActivate is on, brings AttachedForm to the front.
' Host must be set before the first paint, because the font comes from it.
Imports System.Windows.Forms
Public Class VSMDINavPage
    Inherits System.Windows.Forms.UserControl
    Private m_OffColor As Color = System.Drawing.SystemColors.Window
    Private m_OnColor As Color = System.Drawing.SystemColors.Control
    Private m_AttachedForm As Form = Nothing
    Private m_Selected As Boolean = False
    Private m_Host As VSMDINav
    Private m_ShowIcon As Boolean = False
    Private m_AutoActivate As Boolean = False
    Public Property AutoActivate() As Boolean
        Get
            Return m_AutoActivate
        End Get
        Set(ByVal Value As Boolean)
            m_AutoActivate = Value
        End Set
    End Property
    Public Property ShowIcon() As Boolean
        Get
            Return m_ShowIcon
        End Get
        Set(ByVal Value As Boolean)
            m_ShowIcon = Value
        End Set
    End Property
    Public Property Host() As VSMDINav
        Get
            Return m_Host
        End Get
        Set(ByVal Value As VSMDINav)
            m_Host = Value
        End Set
    End Property
    Public Property Selected() As Boolean
        Get
            Return m_Selected
        End Get
        Set(ByVal Value As Boolean)
            m_Selected = Value
        End Set
    End Property
    Public Property OffColor() As Color
        Get
            Return m_OffColor
        End Get
        Set(ByVal Value As Color)
            m_OffColor = Value
        End Set
    End Property
    Public Property OnColor() As Color
        Get
            Return m_OnColor
        End Get
        Set(ByVal value As Color)
            m_OnColor = value
        End Set
    End Property
    Public Property AttachedForm() As Form
        Get
            Return m_AttachedForm
        End Get
        Set(ByVal value As Form)
            m_AttachedForm = value
        End Set
    End Property
    ''' <summary>
    ''' Does nothing when AutoActivate is off or no form is attached.
    ''' </summary>
    Private Sub DoAutoActivate()
        If m_AutoActivate = False Then Exit Sub
        If m_AttachedForm Is Nothing Then Exit Sub
        m_AttachedForm.BringToFront()
    End Sub
    Private Sub VSMDINavPage_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        'Sets the tab background color

        Dim bColor As Color
        Dim pathRect As Rectangle
        Dim bleftColor As Color = System.Drawing.SystemColors.ControlDark
        Dim textSize As SizeF
        Dim x As Integer
        Dim y As Integer
        Dim oldcPage As VSMDINavPage
        Dim tmpPage As VSMDINavPage
        Dim fFont As Font
        Dim xMod As Integer = 2

        ' Starts 3 pixels down so a gap shows above the tab.
        pathRect = New Rectangle(0, 3, Me.Width, Me.Height)

        If m_Selected Then
            bColor = m_OnColor
        Else
            bColor = m_OffColor
        End If

        Using bgBrush As New SolidBrush(bColor)
            e.Graphics.FillRectangle(bgBrush, pathRect)
        End Using

        'Change font style based on value of m_Selected
        If m_Selected Then
            bColor = System.Drawing.SystemColors.ControlText
            fFont = New Font(Me.Host.Font, FontStyle.Bold)
            bleftColor = System.Drawing.SystemColors.ControlText
            xMod = 0
        Else
            bColor = System.Drawing.SystemColors.ControlDark
            fFont = New Font(Me.Host.Font, FontStyle.Regular)
            bleftColor = System.Drawing.SystemColors.ControlDark
            xMod = 6
        End If

        ' The edge line on the right side runs from y 3 down and is darker when the tab is
        ' selected.
        Using edgePen As New System.Drawing.Pen(bColor, 3)
            e.Graphics.DrawLine(edgePen, Me.Width, pathRect.Top, Me.Width, pathRect.Height - 1)
        End Using

        If Me.Text.Length > 0 Then
            textSize = e.Graphics.MeasureString(Me.Text, Me.Host.Font)
            ' Centres the caption: a 60-pixel tab with 40-pixel-wide text gives x = 30 - 20 = 10,
            ' and a selected caption is drawn 3 pixels further left, at 7. The text is measured in
            ' the regular host font even when it is drawn bold.
            x = CInt(Me.Width / 2)
            x = CInt(x - textSize.Width / 2)
            y = CInt(Me.Height / 2)
            y = CInt(y - textSize.Height / 2)
            Using textBrush As New SolidBrush(bleftColor)
                If m_Selected = True Then
                    e.Graphics.DrawString(Me.Text, fFont, textBrush, x - 3, y)
                Else
                    e.Graphics.DrawString(Me.Text, fFont, textBrush, x, y)
                End If
            End Using

        End If
        fFont.Dispose()
        ' With fewer than two tabs there is no neighbour line to clear.
        If Me.Host.Tabhost.Controls.Count < 2 Then Exit Sub
        'reset the old text back to normal
        For Each tmpPage In Me.Host.Tabhost.Controls
            If tmpPage.Selected Then Exit For Else oldcPage = tmpPage
        Next
        If oldcPage Is Nothing Then Exit Sub

        RemoveOldLine(oldcPage)

    End Sub
    ''' <summary>
    ''' Draws straight onto the other tab through CreateGraphics, covering its right edge line in
    ''' this tab's off color. The drawing is not kept, and the next paint of that tab draws the line
    ''' again.
    ''' </summary>
    Private Sub RemoveOldLine(ByVal cOldPage As VSMDINavPage)

        Dim cGraphic As System.Drawing.Graphics
        Dim pathRect As Rectangle

        cGraphic = cOldPage.CreateGraphics

        pathRect = New Rectangle(0, 3, cOldPage.Width, cOldPage.Height)
        Using clearPen As New System.Drawing.Pen(m_OffColor, 3)
            cGraphic.DrawLine(clearPen, cOldPage.Width, pathRect.Top, cOldPage.Width, pathRect.Height - 1)
        End Using
        cGraphic.Dispose()

    End Sub

    ''' <summary>
    ''' Selected is set here and again by ForceRepaint, which first clears every tab's flag, so this
    ''' tab stays the only selected one.
    ''' </summary>
    Private Sub VSMDINavPage_Click(sender As Object, e As System.EventArgs) Handles MyBase.Click

        m_Selected = True
        Me.Invalidate()
        m_Host.ForceRepaint(Me)
        DoAutoActivate()
    End Sub

    Public Sub New()
        MyBase.New()
    End Sub
End Class
