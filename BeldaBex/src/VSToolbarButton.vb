' Holds the state of toolbar buttons (position, size, text, colours, border and image indexes) and
' a collection that lays buttons out in a single row. VSToolbarButton is a plain property bag:
' each property reads or writes its backing field, and only GetRect combines several of them.
' ButtonCollection keeps buttons in the CollectionBase list. Add, Insert and Remove each change
' the list, recompute every button's Left so the buttons sit side by side with 3-pixel gaps, and
' then raise the matching event. Both classes clone with MemberwiseClone, so a clone shares any
' referenced objects with its source.
Imports System.Drawing
Imports System.ComponentModel

''' <summary>
''' One toolbar button's settings. None of the setters validate, clamp or raise change
''' notifications, so whatever draws the button must read the values again after a change. Marked
''' Serializable so that instances, including the Font and Color fields, can go through binary
''' serialization.
''' </summary>
<Serializable()> Public Class VSToolbarButton
    Implements ICloneable
    ''' <summary>
    ''' Kinds of border. Only stored in BorderStyle; no member of this class branches on it.
    ''' </summary>
    Public Enum eBorderStyle
        None
        Flat
        Solid
    End Enum
    ''' <summary>
    ''' Interaction state of the button. The MouseState property holds it, and it starts as NoMouse.
    ''' </summary>
    Public Enum eMouseState
        NoMouse
        MouseOver
        MouseDown
    End Enum
    ''' <summary>
    ''' Horizontal text placement. Custom sits beside the fixed alignments as a fourth choice; this
    ''' class only stores the value.
    ''' </summary>
    Public Enum eTextAlign
        Left
        Center
        Right
        Custom
    End Enum
    ''' <summary>
    ''' Defaults to -1, which is not a valid zero-based position. ButtonCollection never sets it, so
    ''' it keeps whatever value the caller assigns.
    ''' </summary>
    Private m_Index As Integer = -1
    ''' <summary>
    ''' Image indexes for each mouse state and for the selected state. All start at -1, so a button
    ''' shows no image until a caller assigns these.
    ''' </summary>
    Private m_ImageMouseNone As Integer = -1
    Private m_ImageMouseOver As Integer = -1
    Private m_ImageMouseDown As Integer = -1
    Private m_ImageMouseSelected As Integer = -1
    ''' <summary>
    ''' Selection flag, kept apart from the mouse state so a button can be selected while the mouse
    ''' is over it or pressed.
    ''' </summary>
    Private m_Selected As Boolean = False
    Private m_DrawTransparent As Boolean = True
    ''' <summary>
    ''' The initializer gives 0, but the constructor runs after field initializers and sets 50. A
    ''' new button is therefore 50 wide.
    ''' </summary>
    Private m_Width As Integer = 0
    Private m_Left As Integer = 0
    Private m_Top As Integer = 0
    ''' <summary>
    ''' Height starts at 0, so GetRect returns a rectangle with zero height until a caller sets it.
    ''' </summary>
    Private m_Height As Integer = 0
    Private m_MouseState As eMouseState = eMouseState.NoMouse
    Private m_Text As String = ""
    Private m_DrawTextShadow As Boolean = True
    ''' <summary>
    ''' Text position fields. The TextLeft and TextTop properties store these as given.
    ''' </summary>
    Private m_TextLeft As Integer = 0
    Private m_TextTop As Integer = 0
    Private m_TextAlign As eTextAlign = eTextAlign.Center
    ''' <summary>
    ''' Extra X and Y displacement of the text, kept apart from TextLeft and TextTop.
    ''' </summary>
    Private m_TextOffsetX As Integer = 0
    Private m_TextOffsetY As Integer = 0
    ''' <summary>
    ''' Background colours for the normal, pressed, hovered and selected states. All default to
    ''' Transparent, so no fill colour stands out until a caller sets one.
    ''' </summary>
    Private m_backColor As Color = Color.Transparent
    Private m_backMouseDownColor As Color = Color.Transparent
    Private m_backMouseOverColor As Color = Color.Transparent
    Private m_backselected As Color = Color.Transparent
    ''' <summary>
    ''' Defaults come from SystemColors, so they follow the user's Windows colour scheme at the time
    ''' the button is created.
    ''' </summary>
    Private m_TextColor As Color = SystemColors.ControlText
    Private m_TextShadowColor As Color = SystemColors.ControlDark
    ''' <summary>
    ''' Each button gets its own Font instance when it is constructed. Clone copies only the
    ''' reference, so a clone and its source share this Font object.
    ''' </summary>
    Private m_TextFont As Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point, Byte.MinValue)

    ''' <summary>
    ''' Border colours for each mouse state and for the selected state.
    ''' </summary>
    Private m_borderMouseNone As Color = SystemColors.ControlDarkDark
    Private m_borderMouseOver As Color = SystemColors.HotTrack
    Private m_borderMouseDown As Color = SystemColors.ControlText
    Private m_borderSelected As Color = SystemColors.HotTrack
    Private m_DrawBorder As Boolean = True
    Private m_BorderStyle As eBorderStyle = eBorderStyle.Solid
    ''' <summary>
    ''' Colours for each side of the border. The lighter ones on the left and top and the darker
    ''' ones on the right and bottom give a raised look by default.
    ''' </summary>
    Private m_BorderLeftColor As Color = SystemColors.ControlLight
    Private m_BorderTopColor As Color = SystemColors.ControlLight
    Private m_BorderBottomColor As Color = SystemColors.ControlDark
    Private m_BorderRightColor As Color = SystemColors.ControlDark
    ''' <summary>
    ''' Border thickness, 1 by default. Any integer is accepted, including zero and negative values.
    ''' </summary>
    Private m_BorderSize As Integer = 1

#Region "PROPERTIES"

#Region "MOUSE STATES"

#Region "BUTTON BORDERS"

#Region "SIZE-OF-THE-BORDER"
#Region "BORDER SIZE"
    ''' <summary>
    ''' The Category and Description attributes group these properties under "VSToolBarButton Info"
    ''' in a property grid. DesignerSerializationVisibility.Content affects how the designer writes
    ''' them into generated code.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderSize() As Integer
        Get
            Return m_BorderSize
        End Get
        Set(ByVal Value As Integer)
            m_BorderSize = Value
        End Set
    End Property
#End Region
#End Region

#Region "BOTTOM-OF-THE-BORDER"
#Region "BORDER BOTTOM COLOR"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderBottomColor() As Color
        Get
            Return m_BorderBottomColor
        End Get
        Set(ByVal Value As Color)
            m_BorderBottomColor = Value
        End Set
    End Property
#End Region
#End Region

#Region "TOP-OF-THE-BORDER"
#Region "BORDER TOP COLOR"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderTopColor() As Color
        Get
            Return m_BorderTopColor
        End Get
        Set(ByVal Value As Color)
            m_BorderTopColor = Value
        End Set
    End Property
#End Region
#End Region

#Region "RIGHT-OF-THE-BORDER"
#Region "BORDER RIGHT COLOR"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderRightColor() As Color
        Get
            Return m_BorderRightColor
        End Get
        Set(ByVal Value As Color)
            m_BorderRightColor = Value
        End Set
    End Property
#End Region
#End Region

#Region "LEFT-OF-THE-BORDER"
#Region "BORDER LEFT COLOR"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderLeftColor() As Color
        Get
            Return m_BorderLeftColor
        End Get
        Set(ByVal Value As Color)
            m_BorderLeftColor = Value
        End Set
    End Property
#End Region
#End Region

#Region "BORDER STYLE"

    ''' <summary>
    ''' Only stores the style. Changing it does not change DrawBorder or any border colour.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderStyle() As eBorderStyle
        Get
            Return m_BorderStyle
        End Get
        Set(ByVal Value As eBorderStyle)
            m_BorderStyle = Value
        End Set
    End Property
#End Region

#Region "DRAW BORDER"

    ''' <summary>
    ''' Border on/off switch, stored independently of BorderStyle, so a border can be switched off
    ''' without losing its style.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property DrawBorder() As Boolean
        Get
            Return m_DrawBorder
        End Get
        Set(ByVal Value As Boolean)
            m_DrawBorder = Value
        End Set
    End Property
#End Region

#Region "BORDER SELECTED COLOR"

    ''' <summary>
    ''' Border colour for a selected button, kept apart from the three mouse-state border colours.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderSelected() As Color
        Get
            Return Me.m_borderSelected
        End Get
        Set(ByVal Value As Color)
            m_borderSelected = Value
        End Set
    End Property
#End Region

#Region "BORDER MOUSE DOWN COLOR"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderMouseDown() As Color
        Get
            Return Me.m_borderMouseDown
        End Get
        Set(ByVal Value As Color)
            m_borderMouseDown = Value
        End Set
    End Property
#End Region

#Region "BORDER MOUSE OVER COLOR"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderMouseOver() As Color
        Get
            Return Me.m_borderMouseOver
        End Get
        Set(ByVal Value As Color)
            m_borderMouseOver = Value
        End Set
    End Property
#End Region

#Region "BORDER MOUSE NONE COLOR"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BorderMouseNone() As Color
        Get
            Return Me.m_borderMouseNone
        End Get
        Set(ByVal Value As Color)
            m_borderMouseNone = Value
        End Set
    End Property
#End Region

#End Region

#Region "BUTTON BACKGROUND COLORS"

#Region "BACK SELECTED COLOR"
    ''' <summary>
    ''' The backing field is named m_backselected. Visual Basic names are case-insensitive, so any
    ''' spelling of that name reaches the same field.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BackSelected() As Color
        Get
            Return Me.m_backselected
        End Get
        Set(ByVal Value As Color)
            m_backselected = Value
        End Set
    End Property
#End Region


#Region "BackMouseDownColor"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BackMouseDownColor() As Color
        Get
            Return Me.m_backMouseDownColor
        End Get
        Set(ByVal Value As Color)
            m_backMouseDownColor = Value
        End Set
    End Property
#End Region

#Region "BackMouseOverColor"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BackMouseOverColor() As Color
        Get
            Return Me.m_backMouseOverColor
        End Get
        Set(ByVal Value As Color)
            m_backMouseOverColor = Value
        End Set
    End Property
#End Region

#Region "BackNormalColor"
    ''' <summary>
    ''' Exposes m_backColor under the name BackNormalColor; this is the background when no mouse
    ''' state or selection applies.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property BackNormalColor() As Color
        Get
            Return Me.m_backColor
        End Get
        Set(ByVal Value As Color)
            m_backColor = Value
        End Set
    End Property
#End Region

#End Region

#Region "TEXT COLORS"

#Region "TEXT COLOR"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property TextColor() As Color
        Get
            Return Me.m_TextColor
        End Get
        Set(ByVal Value As Color)
            m_TextColor = Value
        End Set
    End Property
#End Region

#Region "TEXT SHADOW COLOR"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property TextShadowColor() As Color
        Get
            Return Me.m_TextShadowColor
        End Get
        Set(ByVal Value As Color)
            m_TextShadowColor = Value
        End Set
    End Property
#End Region

#Region "TEXT FONT"

    ''' <summary>
    ''' Assigns the reference as given, with no copy and no null check. A Font passed in stays
    ''' shared with the caller.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property TextFont() As Font
        Get
            Return m_TextFont
        End Get
        Set(ByVal Value As Font)
            m_TextFont = Value
        End Set
    End Property
#End Region

#End Region

#Region "BUTTON TEXT PROPERTIES"

#Region "TEXT"

    ''' <summary>
    ''' Accepts Nothing, which would replace the empty-string default.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property Text() As String
        Get
            Return m_Text
        End Get
        Set(ByVal Value As String)
            m_Text = Value
        End Set
    End Property
#End Region

#Region "TEXT ALIGN"
    ''' <summary>
    ''' Only stores the alignment. Nothing in this class recomputes TextLeft or TextTop when it
    ''' changes.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property TextAlign() As eTextAlign
        Get
            Return Me.m_TextAlign
        End Get
        Set(ByVal Value As eTextAlign)
            m_TextAlign = Value
        End Set
    End Property
#End Region

#Region "VISUALLY OFFSETS THE TEXT 'TEXT_TOP'"

    ''' <summary>
    ''' The getter spells the field m_textoffsetY. Visual Basic is case-insensitive, so this is the
    ''' same m_TextOffsetY the setter writes.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property TextOffsetY() As Integer
        Get
            Return Me.m_textoffsetY
        End Get
        Set(ByVal Value As Integer)
            m_TextOffsetY = Value
        End Set
    End Property

#End Region

#Region "VISUALLY OFFSETS THE TEXT 'TEXT_LEFT'"
    ''' <summary>
    ''' The getter's m_textoffsetX resolves to m_TextOffsetX because Visual Basic ignores case.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property TextOffsetX() As Integer
        Get
            Return Me.m_textoffsetX
        End Get
        Set(ByVal Value As Integer)
            m_TextOffsetX = Value
        End Set
    End Property
#End Region

#Region "TEXT TOP 'NOTE: PAINTVALUES WILL OVERRIDE VALUE SET HERE'"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property TextTop() As Integer
        Get
            Return m_TextTop
        End Get
        Set(ByVal Value As Integer)
            m_TextTop = Value
        End Set
    End Property
#End Region

#Region "TEXT LEFT 'NOTE: PAINTVALUES WILL OVERRIDE VALUE SET HERE'"
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property TextLeft() As Integer
        Get
            Return m_TextLeft
        End Get
        Set(ByVal Value As Integer)
            m_TextLeft = Value
        End Set
    End Property
#End Region

#Region "DRAW TEXT SHADOW"

    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property DrawTextShadow() As Boolean
        Get
            Return m_DrawTextShadow
        End Get
        Set(ByVal Value As Boolean)
            m_DrawTextShadow = Value
        End Set
    End Property
#End Region

#End Region

#Region "BUTTON LOCATION PROPERTIES"

#Region "MOUSE STATE"

    ''' <summary>
    ''' Setting this does not trigger a repaint. Whoever tracks the mouse must set it and then
    ''' redraw.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property MouseState() As eMouseState
        Get
            Return m_MouseState
        End Get
        Set(ByVal Value As eMouseState)
            m_MouseState = Value
        End Set
    End Property
#End Region

#Region "WIDTH"

    ''' <summary>
    ''' Width feeds both GetRect and the layout in ButtonCollection. Changing it on a button already
    ''' in a collection does not move the buttons after it until Add, Insert or Remove runs the
    ''' layout again.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property Width() As Integer
        Get
            Return m_Width
        End Get
        Set(ByVal Value As Integer)
            m_Width = Value
        End Set
    End Property
#End Region

#Region "TOP"

    ''' <summary>
    ''' The collection layout never changes Top. Vertical placement stays with the caller.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property Top() As Integer
        Get
            Return m_Top
        End Get
        Set(ByVal Value As Integer)
            m_Top = Value
        End Set
    End Property
#End Region

#Region "HEIGHT"

    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property Height() As Integer
        Get
            Return m_Height
        End Get
        Set(ByVal Value As Integer)
            m_Height = Value
        End Set
    End Property
#End Region

#Region "LEFT"

    ''' <summary>
    ''' ButtonCollection overwrites this whenever it lays out buttons, so a value set by hand lasts
    ''' only until the next Add, Insert or Remove.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property Left() As Integer
        Get
            Return m_Left
        End Get
        Set(ByVal Value As Integer)
            m_Left = Value
        End Set
    End Property
#End Region

#End Region

#Region "BUTTON IMAGE PROPERTIES"

#Region "INDEX"

    ''' <summary>
    ''' Only stored. Inserting or removing buttons does not renumber it.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property Index() As Integer
        Get
            Return m_Index
        End Get
        Set(ByVal Value As Integer)
            m_Index = Value
        End Set
    End Property
#End Region

#Region "IMAGE MOUSE NONE"

    ''' <summary>
    ''' Image index shown when there is no mouse interaction. The default -1 means no index has been
    ''' assigned.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property ImageMouseNone() As Integer
        Get
            Return m_ImageMouseNone
        End Get
        Set(ByVal Value As Integer)
            m_ImageMouseNone = Value
        End Set
    End Property
#End Region

#Region "IMAGE MOUSE OVER"

    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property ImageMouseOver() As Integer
        Get
            Return m_ImageMouseOver
        End Get
        Set(ByVal Value As Integer)
            m_ImageMouseOver = Value
        End Set
    End Property
#End Region

#Region "IMAGE MOUSE DOWN"

    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property ImageMouseDown() As Integer
        Get
            Return m_ImageMouseDown
        End Get
        Set(ByVal Value As Integer)
            m_ImageMouseDown = Value
        End Set
    End Property
#End Region

#Region "IMAGE MOUSE SELECTED"

    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property ImageMouseSelected() As Integer
        Get
            Return m_ImageMouseSelected
        End Get
        Set(ByVal Value As Integer)
            m_ImageMouseSelected = Value
        End Set
    End Property
#End Region

#End Region

#Region "BUTTON OTHER PROPERTIES"

#Region "SELECTED"

    ''' <summary>
    ''' Stored flag only. Selecting one button does not clear Selected on the others.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property Selected() As Boolean
        Get
            Return m_Selected
        End Get
        Set(ByVal Value As Boolean)
            m_Selected = Value
        End Set
    End Property
#End Region

#Region "DRAW TRANSPARENT"

    ''' <summary>
    ''' Transparency switch for drawing, true by default and only stored here.
    ''' </summary>
    <Category("VSToolBarButton Info"), Description("VSToolBar Information"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Public Property DrawTransparent() As Boolean
        Get
            Return m_DrawTransparent
        End Get
        Set(ByVal Value As Boolean)
            m_DrawTransparent = Value
        End Set
    End Property
#End Region
#End Region

#End Region
#End Region


    ''' <summary>
    ''' Runs after the field initializers, so this 50 replaces the 0 from m_Width's declaration.
    ''' </summary>
    Public Sub New()
        m_Width = 50
    End Sub
    ''' <summary>
    ''' Builds the bounds from the public properties. With defaults and a layout position of 56, the
    ''' result is Rectangle(56, 0, 50, 0), which has zero height until Height is set.
    ''' </summary>
    Public Function GetRect() As Rectangle
        Dim rect As New Rectangle(Left, Top, Width, Height)
        Return rect
    End Function
    ''' <summary>
    ''' MemberwiseClone makes a shallow copy: value fields such as colours, sizes and the enums are
    ''' copied, but m_TextFont still points to the same Font object.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Return MemberwiseClone()
    End Function
End Class
''' <summary>
''' Typed list of toolbar buttons built on CollectionBase. The members that change the list keep the
''' Left positions in a row and report each change through an event.
''' </summary>
<Serializable()> Public Class ButtonCollection
    Inherits CollectionBase
    Implements ICloneable
    ''' <summary>
    ''' Each event is raised after the list change and after the layout, so handlers already see the
    ''' updated Left values.
    ''' </summary>
    Public Event ButtonAdded(ByVal vButton As VSToolbarButton)
    Public Event ButtonRemoved(ByVal vButton As VSToolbarButton)
    Public Event ButtonInserted(ByVal vButton As VSToolbarButton)


    ''' <summary>
    ''' Appends the button, then recomputes Left for the whole row. The new button ends up to the
    ''' right of the last one.
    ''' </summary>
    Public Sub Add(ByVal vButton As VSToolbarButton)
        Me.List.Add(vButton)
        Me.FixButtonPostions(vButton)
        RaiseEvent ButtonAdded(vButton)
    End Sub
    ''' <summary>
    ''' Lays out the buttons left to right in list order: the first at Left 3, and each next one 3
    ''' pixels past the right edge of the one before. With widths 50 and 80, the Left values come
    ''' out as 3, 56 and 139. Only Left changes. The argument is not read; the full list is always
    ''' walked.
    ''' </summary>
    Public Sub FixButtonPostions(ByVal vButton As VSToolbarButton)
        ' An empty list has nothing to position. This case is reached after removing the last
        ' button.
        If Me.Count = 0 Then
            Exit Sub
        End If

        ' A single button only needs Left set to 3, which is the same result the loop would give
        ' with no further buttons.
        If Me.Count = 1 Then
            Me.Item(0).Left = 3
        Else
            ' Items come from the untyped List, so member access such as Left and Width is
            ' resolved at run time rather than checked when compiling.
            Dim InnerButton As VSToolbarButton
            Dim button As VSToolbarButton = Me.Item(0)
            button.Left = 3
            ' Each step reads the Left just assigned in the step before, so the loop must run in
            ' ascending order. Position i depends on every button before it.
            For i As Integer = 1 To Me.Count - 1
                InnerButton = Me.List(i)
                ' Left of the previous button plus its Width plus a 3-pixel gap. Example: previous
                ' Left 56 and Width 80 give 56 + 80 + 3 = 139.
                InnerButton.Left = Me.List(i - 1).Left + Me.List(i - 1).Width + 3
            Next
        End If
    End Sub
    ''' <summary>
    ''' Inserts at the given position and shifts later buttons one place to the right. The layout
    ''' then recomputes every Left from the new order, so the inserted button takes over the slot at
    ''' that index.
    ''' </summary>
    Public Sub Insert(ByVal index As Integer, ByVal vButton As VSToolbarButton)
        Me.List.Insert(index, vButton)
        Me.FixButtonPostions(vButton)
        RaiseEvent ButtonInserted(vButton)
    End Sub
    ''' <summary>
    ''' Removes the button, then runs the layout again so the buttons after it move left to close
    ''' the gap. The removed object keeps its last Left value.
    ''' </summary>
    Public Sub Remove(ByVal vButton As VSToolbarButton)
        Me.List.Remove(vButton)
        Me.FixButtonPostions(vButton)
        RaiseEvent ButtonRemoved(vButton)
    End Sub
    ''' <summary>
    ''' Reads and writes the list directly. Replacing a button through this setter runs no layout
    ''' and raises no event, so a replacement with a different Width leaves later Left values stale
    ''' until the next Add, Insert or Remove.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As VSToolbarButton
        Get
            Return Me.List(index)
        End Get
        Set(ByVal Value As VSToolbarButton)
            Me.List(index) = Value
        End Set
    End Property
    ''' <summary>
    ''' MemberwiseClone copies the fields of CollectionBase, including the reference to its internal
    ''' list and the event handler fields. The clone and the original therefore hold the same
    ''' buttons in the same list, and handlers attached to the original are attached to the clone as
    ''' well.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Return MemberwiseClone()
    End Function
End Class
