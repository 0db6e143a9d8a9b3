Imports System.ComponentModel

Imports System.Windows.Forms
Public Class MDItabs

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.Dock = DockStyle.Top

    End Sub

    Private m_AutoHide As Boolean = True
    Private m_AutoActivate As Boolean = True


    Public Property AutoHide() As Boolean
        Get
            Return m_AutoHide
        End Get
        Set(ByVal Value As Boolean)
            m_AutoHide = Value
        End Set
    End Property
    Public Property AutoActivate() As Boolean
        Get
            Return m_AutoActivate
        End Get
        Set(ByVal Value As Boolean)
            m_AutoActivate = Value
        End Set
    End Property
    Public Sub AddPage(ByVal sCaption As String, mForm As Form)
        Dim cTab As TabPage
        Dim iCount As Integer


        iCount = TabCount

        'create a new tab page and set the caption
        cTab = New TabPage

        cTab.Text = sCaption
        cTab.Tag = mForm

        ' The tab is dropped on FormClosed, once the close can no longer be cancelled.
        AddHandler mForm.FormClosed, AddressOf MDIClosed

        TabPages.Add(cTab)

        ' Only the first tab can make a hidden strip visible again, so visibility is rechecked
        ' only when the count was zero.
        If iCount = 0 Then
            checkAutohide()
        End If
    End Sub
    Private Sub MDIClosed(sender As Object, e As FormClosedEventArgs)

        RemovePage(CType(sender, Form))

    End Sub
    Private Sub checkAutohide()

        If m_AutoHide = False Then Exit Sub

        If TabCount = 0 Then
            Me.Visible = False
        Else
            Me.Visible = True
        End If


    End Sub
    Public Sub RemovePage(mForm As Form)

        Dim tPage As TabPage
        Dim mvForm As Form
        Dim inx As Integer

        'locate the correct tab and remove it
        For inx = TabCount - 1 To 0 Step -1
            tPage = TabPages.Item(inx)
            mvForm = CType(tPage.Tag, Form)
            ' Pages are matched by form, as a closed form has no window; every Tag must be a Form.
            If mvForm Is mForm Then
                TabPages.Remove(tPage)
            End If
        Next
        If TabCount = 0 Then
            checkAutohide()
        End If

    End Sub
    Public Sub SelectPage(mForm As Form)

        Dim iCnt As Integer
        Dim tPage As TabPage
        Dim mvForm As Form

        For iCnt = TabCount - 1 To 0 Step -1
            tPage = TabPages.Item(iCnt)
            mvForm = CType(tPage.Tag, Form)
            If mvForm.Handle.ToString = mForm.Handle.ToString Then
                SelectedTab = tPage
                Exit For
            End If
        Next

    End Sub


    Private Sub MDItabs_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles MyBase.SelectedIndexChanged
        'Sets the associated form to active when the tab is selected
        Dim cTab As TabPage
        Dim mForm As Form

        ' Removing the last page raises this event with no page selected, so there is nothing to
        ' bring forward.
        If TabCount = 0 Then Exit Sub
        If m_AutoActivate = False Then Exit Sub

        cTab = TabPages(SelectedIndex)
        mForm = CType(cTab.Tag, Form)

        mForm.BringToFront()
    End Sub
End Class
