' Defines a PictureBox-based toolbar button that stores integer image indices for its normal,
' mouse-over, mouse-down and selected states, plus a test index. Every setter stores the value and
' invalidates the control so it repaints. Clone and the ISerializable pair copy exactly these five
' integers and no PictureBox state, and ImageToolbarButtonCollection relies on them when it clones
' or serializes its buttons.
Imports System.ComponentModel

<Serializable()> Public Class ImageToolbarButton
    Inherits PictureBox
    Implements ICloneable
    Implements System.Runtime.Serialization.ISerializable


    ''' <summary>
    ''' -1 is the initial value of all five indices; nothing in this class checks for it, so callers
    ''' decide what it means.
    ''' </summary>
    Private m_Normal As Integer = -1
    Private m_MouseOver As Integer = -1
    Private m_MouseDown As Integer = -1
    Private m_Selected As Integer = -1
    Private m_TestIndex As Integer = -1

    ''' <summary>
    ''' Hidden from designer serialization, unlike the four image indices, so a value set at design
    ''' time is not written to the form code; it is still carried by Clone and GetObjectData.
    ''' </summary>
    <Global.System.ComponentModel.DescriptionAttribute("ImageToolBarButton Information"), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden), Global.System.ComponentModel.CategoryAttribute("ImageToolBar Images")> _
      Property TestIndex() As Integer
        Get
            TestIndex = m_TestIndex
        End Get
        Set(ByVal Value As Integer)
            m_TestIndex = Value
            MyBase.Invalidate()
        End Set
    End Property

    <Global.System.ComponentModel.DescriptionAttribute("ImageToolBarButton Information"), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content), Global.System.ComponentModel.CategoryAttribute("ImageToolBar Images")> _
  Property NormalImage() As Integer
        Get
            NormalImage = m_Normal
        End Get
        Set(ByVal Value As Integer)
            m_Normal = Value
            MyBase.Invalidate()
        End Set
    End Property
    <Global.System.ComponentModel.DescriptionAttribute("ImageToolBarButton Information"), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content), Global.System.ComponentModel.CategoryAttribute("ImageToolBar Images")> _
  Property MouseOverImage() As Integer
        Get
            MouseOverImage = m_MouseOver
        End Get
        Set(ByVal Value As Integer)
            m_MouseOver = Value
            MyBase.Invalidate()
        End Set
    End Property
    <Global.System.ComponentModel.DescriptionAttribute("ImageToolBarButton Information"), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content), Global.System.ComponentModel.CategoryAttribute("ImageToolBar Images")> _
  Property MouseDownImage() As Integer
        Get
            MouseDownImage = m_MouseDown
        End Get
        Set(ByVal Value As Integer)
            m_MouseDown = Value
            MyBase.Invalidate()
        End Set
    End Property
    <Global.System.ComponentModel.DescriptionAttribute("ImageToolBarButton Information"), Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content), Global.System.ComponentModel.CategoryAttribute("ImageToolBar Images")> _
  Property SelectedImage() As Integer
        Get
            SelectedImage = m_Selected
        End Get
        Set(ByVal Value As Integer)
            m_Selected = Value
            MyBase.Invalidate()
        End Set
    End Property

    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' The copy is a fresh control: base properties such as Image, size and position keep their
        ' defaults, and only the five index fields are transferred.
        Dim copy As New ImageToolbarButton
        copy.m_Normal = m_Normal
        copy.m_MouseOver = m_MouseOver
        copy.m_MouseDown = m_MouseDown
        copy.m_Selected = m_Selected
        copy.m_TestIndex = m_TestIndex
        Return copy
    End Function

    Public Sub GetObjectData(ByVal si As System.Runtime.Serialization.SerializationInfo, ByVal sc As System.Runtime.Serialization.StreamingContext) Implements System.Runtime.Serialization.ISerializable.GetObjectData
        si.AddValue("NormalImage", m_Normal, m_Normal.GetType)
        si.AddValue("MouseOverImage", m_MouseOver, m_MouseOver.GetType)
        si.AddValue("MouseDownImage", m_MouseDown, m_MouseDown.GetType)
        ' The selected index is stored under the key MouseSelectedImage, not SelectedImage; the
        ' deserializing constructor reads the same key, so the two must change together.
        si.AddValue("MouseSelectedImage", m_Selected, m_Selected.GetType)
        si.AddValue("TestIndex", m_TestIndex, m_TestIndex.GetType)
    End Sub

    ''' <summary>
    ''' Called by the formatter during deserialization. The base PictureBox constructor and the -1
    ''' field initializers run first, then each stored Int32 overwrites its default; a missing key
    ''' makes GetInt32 throw.
    ''' </summary>
    Private Sub New(ByVal si As System.Runtime.Serialization.SerializationInfo, ByVal sc As System.Runtime.Serialization.StreamingContext)
        m_Normal = si.GetInt32("NormalImage")
        m_MouseOver = si.GetInt32("MouseOverImage")
        m_MouseDown = si.GetInt32("MouseDownImage")
        m_Selected = si.GetInt32("MouseSelectedImage")
        m_TestIndex = si.GetInt32("TestIndex")
    End Sub

    Public Sub New()
        MyBase.new()
    End Sub
End Class
