''' <summary>
''' UserControl that owns a collection of toolbar buttons and can be copied.
''' </summary>
<Serializable()> Public Class ImageToolBar
    Implements ICloneable

    Public Sub New()
        MyBase.New()
        ' The collection is created before InitializeComponent, so Buttons is not Nothing right
        ' after construction.
        m_Buttons = New ImageToolbarButtonCollection
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private WithEvents m_Buttons As ImageToolbarButtonCollection

    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content), Global.System.ComponentModel.CategoryAttribute("ImageToolBar Buttons"), Global.System.ComponentModel.DescriptionAttribute("ImageToolBar Information")> _
Public Property Buttons() As ImageToolbarButtonCollection
        Get
            Buttons = m_Buttons
        End Get
        Set(ByVal Button As ImageToolbarButtonCollection)
            m_Buttons = Button
        End Set
    End Property

    ''' <summary>
    ''' If Buttons is Nothing, the copy keeps the empty collection from its own constructor.
    ''' </summary>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        Dim copy As New ImageToolBar
        If Not (m_Buttons Is Nothing) Then
            copy.Buttons = CType(m_Buttons.Clone(), ImageToolbarButtonCollection)
        End If
        Return copy
    End Function

    Private Sub ImageToolBar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>A button added to or inserted into Buttons shows on the toolbar; a removed one leaves it.</summary>
    Private Sub m_Buttons_ButtonAdded(ByVal vButton As ImageToolbarButton) Handles m_Buttons.ButtonAdded, m_Buttons.ButtonInserted
        Me.Controls.Add(vButton)
    End Sub

    Private Sub m_Buttons_ButtonRemoved(ByVal vButton As ImageToolbarButton) Handles m_Buttons.ButtonRemoved
        Me.Controls.Remove(vButton)
    End Sub


End Class
