''' <summary>
''' Lays out a strip of VSMDINavPage tabs, one per form, in an inner panel across the top of its
''' parent, and keeps the selected tab in step with the forms. AddPage sizes the new tab to its
''' caption, places it after the last one and hooks the form's Activated and Closed events, which
''' lead to SelectPage and RemovePage. RemovePage disposes the form's tabs and packs the rest to the
''' left. AddPage and RemovePage both end in checkAutohide, which hides the strip when no tabs
''' remain while AutoHide is on. Pages paint themselves with this control as Host and call
''' ForceRepaint when clicked.
''' </summary>
Public Class VSMDINav

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.Dock = DockStyle.Top
        ' The Resize handler pins the height to m_Height (25), leaving 5 pixels below this
        ' 20-pixel panel for the strip painted in VSMDINav_Paint.
        Me.Height = 20
        Me.Controls.Add(m_Panel)
        m_Panel.Left = 5
        m_Panel.BackColor = m_OffColor
        m_Panel.Height = 20
        m_Panel.Width = 5
        m_Panel.BorderStyle = BorderStyle.None
        m_Panel.SendToBack()
    End Sub

    Private Const m_BottomPadd As Integer = 5   'Space at bottom of control 
    Private Const m_Height As Integer = 25      'Total Height Of navigator
    Private Const m_DefaultWidth As Integer = 100   'Default Width of Tab
    ''' <summary>
    ''' Added to the measured caption width, so a caption measuring 30.4 pixels gives a 42-pixel
    ''' tab.
    ''' </summary>
    Private Const m_CellPadding As Integer = 12     'Padding between Text and Cell Edge
    ''' <summary>
    ''' m_OffColor fills unselected tabs and the background; m_OnColor fills the selected tab and
    ''' the bottom strip.
    ''' </summary>
    Private m_OffColor As System.Drawing.Color = System.Drawing.SystemColors.Window
    Private m_OnColor As System.Drawing.Color = System.Drawing.SystemColors.Control
    Private m_Panel As New Panel
    Private m_Navbuttons As New Panel
    Private m_NavBackbutton As New Panel
    Private m_NavNextbutton As New Panel
    Private m_NavClosebuttons As New Panel
    Private m_AutoHide As Boolean = True
    Private m_AutoActivate As Boolean = True
    Private m_ShowIcon As Boolean = False
    Public Property ShowIcon() As Boolean
        Get
            Return m_ShowIcon
        End Get
        Set(ByVal Value As Boolean)
            m_ShowIcon = Value
            SetShowIcon()
        End Set
    End Property

    Public Property AutoActivate() As Boolean
        Get
            Return m_AutoActivate
        End Get
        Set(ByVal Value As Boolean)
            m_AutoActivate = Value
            SetAutoActive()
        End Set
    End Property
    Public Property AutoHide() As Boolean
        Get
            Return m_AutoHide
        End Get
        Set(ByVal Value As Boolean)
            m_AutoHide = Value
        End Set
    End Property
    ''' <summary>
    ''' Pages walk this panel's Controls, and so do the typed For Each loops here, so every control
    ''' in it is expected to be a VSMDINavPage.
    ''' </summary>
    Public Property Tabhost() As Panel
        Get
            Return m_Panel
        End Get
        Set(ByVal Value As Panel)
            m_Panel = Value
        End Set
    End Property
    Private Sub SetAutoActive()
        Dim cTab As VSMDINavPage

        For Each cTab In m_Panel.Controls
            cTab.AutoActivate = m_AutoActivate
        Next
    End Sub
    Private Sub SetShowIcon()
        Dim cTab As VSMDINavPage
        For Each cTab In m_Panel.Controls
            cTab.ShowIcon = m_ShowIcon
        Next


    End Sub
    Private Sub VSMDINav_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Me.Height = m_Height
    End Sub
    Public Sub AddPage(ByVal sCaption As String, mForm As Form)

        Dim cTab As New VSMDINavPage
        Dim rCoord As Rectangle
        ' The slot comes from the tabs already present, so this runs before the new tab is added.
        rCoord = getlabelRect(sCaption)

        Debug.WriteLine("adding rect: " & rCoord.Left)

        'cell settings
        cTab.Text = sCaption
        cTab.AttachedForm = mForm
        cTab.OffColor = m_OffColor
        cTab.OnColor = m_OnColor
        cTab.Left = rCoord.Left
        cTab.Top = rCoord.Top
        cTab.Width = rCoord.Width
        cTab.Height = rCoord.Height
        cTab.Host = Me
        cTab.BackColor = m_OffColor
        cTab.AutoActivate = m_AutoActivate
        cTab.ShowIcon = m_ShowIcon

        ' Activating a form selects its tab; closing the form removes the tab.
        AddHandler mForm.Activated, AddressOf MDIActive
        AddHandler mForm.Closed, AddressOf MDIClosed

        m_Panel.Controls.Add(cTab)
        ' Keeps the newest tab last in the panel's Controls order, which getlabelRect relies on to
        ' find the right edge.
        cTab.SendToBack()
        m_Panel.Width = cTab.Left + cTab.Width
        checkAutohide()
    End Sub
    Public Sub RemovePage(mForm As Form)

        Dim cTab As VSMDINavPage
        Dim oldTab As VSMDINavPage
        Dim inx As Integer

        'locate the correct tab and remove it
        For inx = m_Panel.Controls.Count - 1 To 0 Step -1
            ' Walking backwards keeps the indexes valid while removing; every tab for the form is
            ' removed and disposed.
            If TypeOf (m_Panel.Controls.Item(inx)) Is VSMDINavPage Then
                cTab = CType(m_Panel.Controls.Item(inx), VSMDINavPage)
                If cTab.AttachedForm Is mForm Then
                    m_Panel.Controls.Remove(cTab)
                    cTab.Dispose()

                End If
            End If
        Next

        ' Re-packs the tabs: the first goes to 0 and each later one with a positive Left moves to
        ' its predecessor's right edge, so tabs at 0, 42 and 102 (widths 42, 60, 50) end at 0 and
        ' 42 once the middle one goes.
        If m_Panel.Controls.Count > 0 Then
            For Each cTab In m_Panel.Controls
                If oldTab Is Nothing Then
                    cTab.Left = 0
                Else
                    If cTab.Left > 0 Then
                        cTab.Left = oldTab.Left + oldTab.Width
                    End If

                End If
                oldTab = cTab
            Next
        End If
        checkAutohide()

    End Sub
    Public Sub SelectPage(mForm As Form)

        Dim iCnt As Integer
        Dim cTab As VSMDINavPage

        ' All flags are cleared first so that only the form's tab ends up selected; forms are
        ' matched by window handle.
        If m_Panel.Controls.Count > 0 Then
            For Each cTab In m_Panel.Controls
                cTab.Selected = False
            Next
            For Each cTab In m_Panel.Controls
                'selected controls have bold fonts
                If cTab.AttachedForm.Handle.ToString = mForm.Handle.ToString Then
                    cTab.Selected = True
                    ForceRepaint(cTab)
                    Exit For
                End If
            Next
        End If

    End Sub
    Private Sub MDIActive(sender As Object, e As System.EventArgs)
        SelectPage(CType(sender, Form))
    End Sub
    Private Sub MDIClosed(sender As Object, e As System.EventArgs)
        RemovePage(CType(sender, Form))
    End Sub
    Private Sub checkAutohide()
        If m_AutoHide = False Then Exit Sub

        If m_Panel.Controls.Count = 0 Then
            Me.Visible = False
        Else
            Me.Visible = True
        End If


    End Sub
    ''' <summary>
    ''' Returns the slot to the right of the last tab in Controls order, as wide as the caption and
    ''' as tall as the panel; the first tab goes at (0, 0).
    ''' </summary>
    Private Function getlabelRect(ByVal stext As String) As Rectangle

        Dim cTab As VSMDINavPage
        Dim rCoord As Rectangle
        'Returns the next available label postion
        If m_Panel.Controls.Count = 0 Then
            Return New Rectangle(0, 0, GetPageWidth(stext), m_Panel.Height)
        End If
        'determine the last empty spots coords
        For Each cTab In m_Panel.Controls
            rCoord = New Rectangle(cTab.Left + cTab.Width, cTab.Top, GetPageWidth(stext), m_Panel.Height)
        Next
        Return rCoord

    End Function
    ''' <summary>
    ''' An empty caption gets m_DefaultWidth (100) without measuring.
    ''' </summary>
    Private Function GetPageWidth(ByVal stext As String) As Integer
        Dim g As System.Drawing.Graphics
        Dim w As Integer
        Dim textSize As SizeF
        If stext.Length = 0 Then
            w = m_DefaultWidth
        Else
            g = Me.CreateGraphics
            textSize = g.MeasureString(stext, Me.Font)
            w = CInt(textSize.Width + m_CellPadding)
            g.Dispose()
        End If

        Return w
    End Function
    ''' <summary>
    ''' Invalidate only queues paints, so setting selPage.Selected after clearing every flag means
    ''' each tab sees the final selection when it repaints.
    ''' </summary>
    Public Function ForceRepaint(ByVal selPage As VSMDINavPage)
        Dim cTab As VSMDINavPage
        Me.Invalidate()
        For Each cTab In m_Panel.Controls
            cTab.Selected = False
        Next

        For Each cTab In m_Panel.Controls
            cTab.Invalidate()
        Next
        selPage.Selected = True
    End Function
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

        Dim pathRect As Rectangle
        pathRect = New Rectangle(0, Me.Height - m_BottomPadd, Me.Width, Me.Height)

        e.Graphics.FillRectangle(New SolidBrush(m_OffColor), e.ClipRectangle)
        e.Graphics.FillRectangle(New SolidBrush(m_OnColor), pathRect)

    End Sub

    ''' <summary>
    ''' Fills the damaged area in m_OffColor, then everything from Height minus 5 down in m_OnColor;
    ''' at height 25 that is y 20 to 25, just under the 20-pixel tabs.
    ''' </summary>
    Private Sub VSMDINav_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        Dim pathRect As Rectangle
        pathRect = New Rectangle(0, Me.Height - m_BottomPadd, Me.Width, Me.Height)

        Using offBrush As New SolidBrush(m_OffColor), onBrush As New SolidBrush(m_OnColor)
            e.Graphics.FillRectangle(offBrush, e.ClipRectangle)
            e.Graphics.FillRectangle(onBrush, pathRect)
        End Using
    End Sub

    Private Sub VSMDINav_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
