' Implements a user control that edits a serial number as up to five side-by-side text boxes, one
' per group of characters. The groups live in the five-slot m_Serial array. UpdateSerial pushes
' that array and the appearance settings out to the boxes, and most property setters, the Load
' handler and resizing call it. Typing flows the other way: each box's TextChanged handler calls
' GenerateSerialFromInput, which rebuilds the array through the Serial setter, raises
' SerialChanged, and raises SerialCompleted once every visible box is full. Focus, right-click and
' lost-focus handlers add auto-advance, upper-casing and a clear-contents menu item for the
' focused box.
Option Strict On
Option Explicit On 

Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing

<DescriptionAttribute("Serial Number Control")> _
Partial Public Class SerialNumberCtrl

    Public Sub New()
        MyBase.New()

        '  Add any initialization after the InitializeComponent() call
        InitializeComponent()

    End Sub

#Region " Local Serial Number Fields "
    ''' <summary>
    ''' Each value is one less than the number of boxes it shows, and UpdateSerial maps it to
    ''' m_BoxesNum, so Three (2) gives three boxes.
    ''' </summary>
    <DescriptionAttribute("Number of boxes to show (enumeration)")> _
    Public Enum BoxesEnum As Integer
        One = 0
        Two = 1
        Three = 2
        Four = 3
        Five = 4
    End Enum

    ''' <summary>
    ''' When True, UpdateSerial gives every box a '#' password character so typed text is hidden.
    ''' </summary>
    Dim m_MaskEntry As Boolean = False
    'Serial word number of elements in the array must equal
    'how many text boxes.
    Private m_Serial(4) As String
    Private Const DEFAULT_TEXT_ALIGNMENT As HorizontalAlignment = HorizontalAlignment.Left
    Private m_TextAlign As HorizontalAlignment = DEFAULT_TEXT_ALIGNMENT
    Private Const DEFAULT_MAX_CHARS_PER_BOX As Integer = 5
    Private m_MaxCharsPerBox As Integer = DEFAULT_MAX_CHARS_PER_BOX
    Private Const DEFAULT_BORDER As BorderStyle = BorderStyle.Fixed3D
    Private m_BorderStyle As BorderStyle = DEFAULT_BORDER
    ''' <summary>
    ''' Color applied to the boxes themselves; the BackColor setter holds the control's own
    ''' background at the system control color.
    ''' </summary>
    Private m_BackColor As Color = Color.White
    ''' <summary>
    ''' Raised from GenerateSerialFromInput only when the total length of the stored parts equals
    ''' MaxCharsPerBox times the visible box count.
    ''' </summary>
    <CategoryAttribute("Changed") _
     , DescriptionAttribute("The entire serial number has been entered.")> _
    Public Event SerialCompleted(ByVal CompleteSerial As String)
#End Region

#Region " Subclassed Properties "

    ''' <summary>
    ''' Re-entry guard shared by the BackColor and Font setters. While it is False, a nested set is
    ''' ignored, so work triggered inside the setter cannot recurse into it. It must be restored to
    ''' True, or later sets would be dropped.
    ''' </summary>
    Dim m_bOverride As Boolean = True

    <DescriptionAttribute("The background for each of the serial boxes.")> _
    Overrides Property BackColor() As Color
        Get
            Return m_BackColor
        End Get
        Set(ByVal Value As Color)
            If m_bOverride Then
                m_bOverride = False
                m_BackColor = Value
                ' The chosen color goes only to the boxes through UpdateSerial. The base
                ' background is set to the system control color while the guard is off, so the
                ' overridden getter keeps returning the box color.
                MyBase.BackColor = System.Drawing.SystemColors.Control

                m_bOverride = True

                UpdateSerial()
            End If
        End Set
    End Property

    Dim m_FocusTextBox As System.Windows.Forms.TextBox = Nothing

    ''' <summary>
    ''' Courier New is monospaced, so every character takes the same width within a box.
    ''' </summary>
    Dim m_SerialFont As New Font("Courier New", 10, FontStyle.Regular, GraphicsUnit.Point)

    Overrides Property Font() As Font
        Get
            Return m_SerialFont
        End Get
        Set(ByVal Value As Font)
            ' Unlike in BackColor, the guard stays off through UpdateSerial as well, so a Font set
            ' arriving during the box refresh is discarded.
            If m_bOverride Then
                m_bOverride = False


                m_SerialFont = Value
                MyBase.Font = Value
                UpdateSerial()

                m_bOverride = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returning True makes the designer always write Font into generated code, even when it
    ''' matches the default.
    ''' </summary>
    Public Overloads Function ShouldSerializeFont() As Boolean
        Return True
    End Function

#End Region

#Region " Control Routines "
    ''' <summary>
    ''' Raised after every rebuild from the boxes, including rebuilds caused by programmatic text
    ''' changes, with the concatenated serial.
    ''' </summary>
    <CategoryAttribute("Changed") _
     , DescriptionAttribute("Part of the serial number has been changed.")> _
    Public Event SerialChanged(ByVal CurrentSerial As String)

    Private Const DEFAULT_READONLY As Boolean = False
    Private m_ReadOnly As Boolean = DEFAULT_READONLY
    Private Const DEFAULT_BOXES As BoxesEnum = BoxesEnum.Five
    Private m_Boxes As BoxesEnum = DEFAULT_BOXES
    ''' <summary>
    ''' Count of visible boxes, derived from m_Boxes in UpdateSerial; IsSerialCompleted and the
    ''' layout both depend on it being set there first.
    ''' </summary>
    Private m_BoxesNum As Integer = 5

    ''' <summary>
    ''' Single refresh point: copies the stored parts into the boxes, shows or hides boxes for the
    ''' Boxes setting, blanks stored parts of hidden boxes, and lays the boxes out across the width.
    ''' It then pushes font, alignment, length limit, mask, border, color and read-only state to all
    ''' five.
    ''' </summary>
    Private Sub UpdateSerial()
        ' The snapshot is taken first because writing a box's Text can raise its TextChanged
        ' handler, which rebuilds m_Serial from the boxes; without it the later boxes could
        ' receive values rewritten midway.
        Dim Parts() As String = CType(m_Serial.Clone(), String())
        txtSerial1.Text = Parts(0)
        txtSerial2.Text = Parts(1)
        txtSerial3.Text = Parts(2)
        txtSerial4.Text = Parts(3)
        txtSerial5.Text = Parts(4)

        ' Parts of hidden boxes are blanked in m_Serial after the boxes were already filled, so
        ' those parts drop out of the Serial getter and the completion count.
        Select Case m_Boxes
            Case BoxesEnum.One
                txtSerial1.Show()
                txtSerial2.Hide()
                txtSerial3.Hide()
                txtSerial4.Hide()
                txtSerial5.Hide()
                m_BoxesNum = 1
                m_Serial(1) = ""
                m_Serial(2) = ""
                m_Serial(3) = ""
                m_Serial(4) = ""
            Case BoxesEnum.Two
                txtSerial1.Show()
                txtSerial2.Show()
                txtSerial3.Hide()
                txtSerial4.Hide()
                txtSerial5.Hide()
                m_BoxesNum = 2
                m_Serial(2) = ""
                m_Serial(3) = ""
                m_Serial(4) = ""
            Case BoxesEnum.Three
                txtSerial1.Show()
                txtSerial2.Show()
                txtSerial3.Show()
                txtSerial4.Hide()
                txtSerial5.Hide()
                m_BoxesNum = 3
                m_Serial(3) = ""
                m_Serial(4) = ""
            Case BoxesEnum.Four
                txtSerial1.Show()
                txtSerial2.Show()
                txtSerial3.Show()
                txtSerial4.Show()
                txtSerial5.Hide()
                m_BoxesNum = 4
                m_Serial(4) = ""
            Case BoxesEnum.Five
                txtSerial1.Show()
                txtSerial2.Show()
                txtSerial3.Show()
                txtSerial4.Show()
                txtSerial5.Show()
                m_BoxesNum = 5
        End Select

        ' Boxes get equal slots across the control width with a 2-pixel gap. Example: Width 300
        ' and three boxes give PartWidth 100, so boxes sit at 0, 100 and 200, each 98 wide; boxes
        ' four and five are placed at 300 and 400 but stay hidden.
        Dim PartWidth As Single = (CSng(Me.Width / m_BoxesNum))
        txtSerial1.Left = 0
        txtSerial1.Width = CInt(PartWidth - 2)
        txtSerial2.Left = CInt(PartWidth)
        txtSerial2.Width = CInt(PartWidth - 2)
        txtSerial3.Left = CInt(PartWidth * 2)
        txtSerial3.Width = CInt(PartWidth - 2)
        txtSerial4.Left = CInt(PartWidth * 3)
        txtSerial4.Width = CInt(PartWidth - 2)
        txtSerial5.Left = CInt(PartWidth * 4)
        txtSerial5.Width = CInt(PartWidth - 2)
        

        txtSerial1.Font = m_SerialFont
        txtSerial2.Font = m_SerialFont
        txtSerial3.Font = m_SerialFont
        txtSerial4.Font = m_SerialFont
        txtSerial5.Font = m_SerialFont

        txtSerial1.TextAlign = m_TextAlign
        txtSerial2.TextAlign = m_TextAlign
        txtSerial3.TextAlign = m_TextAlign
        txtSerial4.TextAlign = m_TextAlign
        txtSerial5.TextAlign = m_TextAlign

        txtSerial1.MaxLength = m_MaxCharsPerBox
        txtSerial2.MaxLength = m_MaxCharsPerBox
        txtSerial3.MaxLength = m_MaxCharsPerBox
        txtSerial4.MaxLength = m_MaxCharsPerBox
        txtSerial5.MaxLength = m_MaxCharsPerBox

        ' IIf yields '#' when masking is on, and the result is converted to a Char for
        ' PasswordChar.
        txtSerial1.PasswordChar = CType(IIf(m_MaskEntry, _
            "#", ""), Char)
        txtSerial2.PasswordChar = CType(IIf(m_MaskEntry, _
            "#", ""), Char)
        txtSerial3.PasswordChar = CType(IIf(m_MaskEntry, _
            "#", ""), Char)
        txtSerial4.PasswordChar = CType(IIf(m_MaskEntry, _
            "#", ""), Char)
        txtSerial5.PasswordChar = CType(IIf(m_MaskEntry, _
            "#", ""), Char)

        txtSerial1.BorderStyle = m_BorderStyle
        txtSerial2.BorderStyle = m_BorderStyle
        txtSerial3.BorderStyle = m_BorderStyle
        txtSerial4.BorderStyle = m_BorderStyle
        txtSerial5.BorderStyle = m_BorderStyle

        txtSerial1.BackColor = m_BackColor
        txtSerial2.BackColor = m_BackColor
        txtSerial3.BackColor = m_BackColor
        txtSerial4.BackColor = m_BackColor
        txtSerial5.BackColor = m_BackColor

        txtSerial1.ReadOnly = m_ReadOnly
        txtSerial2.ReadOnly = m_ReadOnly
        txtSerial3.ReadOnly = m_ReadOnly
        txtSerial4.ReadOnly = m_ReadOnly
        txtSerial5.ReadOnly = m_ReadOnly

        ' The control's height follows the first box, whose height depends on the font just
        ' applied, so a font change also resizes the control.
        MyBase.Height = txtSerial1.Height

    End Sub

    ''' <summary>
    ''' Read by the TextChanged handlers of boxes one to four; box five has no next box to move to.
    ''' </summary>
    <CategoryAttribute("Behavior") _
     , DescriptionAttribute("Moves focus to the next serial box if this one is full.")> _
       Property MoveToNextBoxWhenFull() As Boolean
        Get
            Return m_bMoveToNextBoxWhenComplete
        End Get
        Set(ByVal Value As Boolean)
            m_bMoveToNextBoxWhenComplete = Value
        End Set
    End Property

    Dim m_bMoveToNextBoxWhenComplete As Boolean = False

    <CategoryAttribute("Appearance") _
     , DescriptionAttribute("Style of border for each serial box")> _
        Property Border() As BorderStyle
        Get
            Return m_BorderStyle
        End Get
        Set(ByVal Value As BorderStyle)
            m_BorderStyle = Value
            UpdateSerial()
        End Set
    End Property

    <CategoryAttribute("Appearance") _
            , DescriptionAttribute("Number of serial boxes (1-5)")> _
    Property Boxes() As BoxesEnum
        Get
            Return m_Boxes
        End Get
        Set(ByVal Value As BoxesEnum)
            m_Boxes = Value
            UpdateSerial()
        End Set
    End Property

    <CategoryAttribute("Behavior") _
     , DescriptionAttribute("Maximum number of characters per serial box.")> _
        Property MaxCharsPerBox() As Integer
        Get
            Return m_MaxCharsPerBox
        End Get
        Set(ByVal Value As Integer)
            ' Changing the limit only updates each box's MaxLength; parts already stored are not
            ' re-split.
            m_MaxCharsPerBox = Value
            UpdateSerial()
        End Set
    End Property

    ''' <summary>
    ''' Designer serialization hooks: ShouldSerialize returning True always persists the value, and
    ''' Reset restores the default constant and refreshes the boxes.
    ''' </summary>
    Public Function ShouldSerializeMaxCharsPerBox() As Boolean
        Return True
    End Function

    Public Sub ResetMaxCharsPerBox()
        m_MaxCharsPerBox = DEFAULT_MAX_CHARS_PER_BOX
        UpdateSerial()
    End Sub

    <CategoryAttribute("Appearance") _
    , DescriptionAttribute("Controls whether the text in serial box can be changed or not")> _
        Property Read_Only() As Boolean
        Get
            Return m_ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            m_ReadOnly = Value
            UpdateSerial()
        End Set
    End Property

    Public Sub ResetReadOnly()
        m_ReadOnly = DEFAULT_READONLY
        UpdateSerial()
    End Sub

    ''' <summary>
    ''' Matches the ResetPropertyName pattern for the Read_Only property and forwards to
    ''' ResetReadOnly.
    ''' </summary>
    Private Sub ResetRead_Only()
        ResetReadOnly()
    End Sub

    <DescriptionAttribute("Text alignment for each serial box.") _
    , CategoryAttribute("Appearance")> _
    Property TextAlign() As HorizontalAlignment
        Get
            Return m_TextAlign
        End Get
        Set(ByVal Value As HorizontalAlignment)
            m_TextAlign = Value
            UpdateSerial()
        End Set
    End Property
    Public Function ShouldSerializeTextAlign() As Boolean
        Return True
    End Function

    Public Sub ResetTextAlign()
        m_TextAlign = DEFAULT_TEXT_ALIGNMENT
        UpdateSerial()
    End Sub

    <DescriptionAttribute("Mask the entry in each of the serial boxes with # symbol.") _
    , CategoryAttribute("Appearance")> _
    Property MaskEntry() As Boolean
        Get
            Return m_MaskEntry
        End Get
        Set(ByVal Value As Boolean)
            m_MaskEntry = Value
            UpdateSerial()
        End Set
    End Property

    Public Function ShouldSerializeMaskEntry() As Boolean
        Return True
    End Function

    Public Sub ResetMaskEntry()
        m_MaskEntry = False
        UpdateSerial()
    End Sub

    <DescriptionAttribute("The complete serial number.") _
     , CategoryAttribute("Data")> _
     Property Serial() As String
        Get
            ' Joins the five parts with no separator, so blank parts contribute nothing and part
            ' boundaries are not kept in the result.
            Return m_Serial(0) & m_Serial(1) & _
            m_Serial(2) & m_Serial(3) & m_Serial(4)
        End Get
        Set(ByVal Value As String)

            ' get the dashes out
            Value = Value.Replace("-", "")
            ' pad the tring so we're sure its of the right length
            Value = Value.PadRight(m_MaxCharsPerBox * 5)

            ' tease it apart into 5 groups
            m_Serial(0) = Value.Substring(0, m_MaxCharsPerBox).Trim
            ' Dashes are removed and the value is padded to five groups before fixed-width
            ' slicing, and each slice is trimmed. Example with MaxCharsPerBox 5: "ABCDE-12"
            ' becomes "ABCDE12" padded to 25 characters, giving parts "ABCDE", "12", "", "", "".
            ' Text beyond five groups is ignored.
            m_Serial(1) = Value.Substring(m_MaxCharsPerBox, _
                            m_MaxCharsPerBox).Trim
            m_Serial(2) = Value.Substring(m_MaxCharsPerBox * 2, _
                            m_MaxCharsPerBox).Trim
            m_Serial(3) = Value.Substring(m_MaxCharsPerBox * 3, _
                            m_MaxCharsPerBox).Trim
            m_Serial(4) = Value.Substring(m_MaxCharsPerBox * 4, _
                            m_MaxCharsPerBox).Trim
            UpdateSerial()
        End Set
    End Property

    <CategoryAttribute("Data") _
     , DescriptionAttribute("The first part of the serial number.")> _
     Property Serial1() As String
        Get
            Return m_Serial(0)
        End Get
        Set(ByVal Value As String)
            ' The per-part setters store the value as given, without trimming or length checks,
            ' then refresh the boxes.
            m_Serial(0) = Value
            UpdateSerial()
        End Set
    End Property

    <CategoryAttribute("Data") _
         , DescriptionAttribute("The second part of the serial number.")> _
         Property Serial2() As String
        Get
            Return m_Serial(1)
        End Get
        Set(ByVal Value As String)
            m_Serial(1) = Value
            UpdateSerial()
        End Set
    End Property

    <CategoryAttribute("Data") _
         , DescriptionAttribute("The third part of the serial number.")> _
         Property Serial3() As String
        Get
            Return m_Serial(2)
        End Get
        Set(ByVal Value As String)
            m_Serial(2) = Value
            UpdateSerial()
        End Set
    End Property

    <DescriptionAttribute("The fourth part of the serial number.") _
    , CategoryAttribute("Data")> _
    Property Serial4() As String
        Get
            Return m_Serial(3)
        End Get
        Set(ByVal Value As String)
            m_Serial(3) = Value
            UpdateSerial()
        End Set
    End Property


    <CategoryAttribute("Data") _
         , DescriptionAttribute("The fifth part of the serial number.")> _
         Property Serial5() As String
        Get
            Return m_Serial(4)
        End Get
        Set(ByVal Value As String)
            m_Serial(4) = Value
            UpdateSerial()
        End Set
    End Property

    ''' <summary>
    ''' Re-runs the layout whenever the control is resized, so box widths track the new width.
    ''' </summary>
    Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
        MyBase.OnSizeChanged(e)
        UpdateSerial()
    End Sub

    ''' <summary>
    ''' First full refresh once the control loads, applying the designer-set properties to the
    ''' boxes.
    ''' </summary>
    Private Sub SerialNumberCtrl_Load(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load
        UpdateSerial()
    End Sub

    Private Function IsSerialCompleted() As Boolean
        Dim NumberOfCharsEntered As Integer = 0

        NumberOfCharsEntered = m_Serial(0).Length + _
                m_Serial(1).Length + m_Serial(2).Length + _
                m_Serial(3).Length + m_Serial(4).Length

        ' Complete only when the stored lengths exactly equal the capacity of the visible boxes;
        ' for example, three boxes of 5 characters need 15. Trimmed spaces do not count.
        Return NumberOfCharsEntered = m_MaxCharsPerBox * m_BoxesNum

    End Function

    Private Sub GenerateSerialFromInput()
        ' Each box is padded to MaxCharsPerBox so its text lands in its own slot when the Serial
        ' setter slices the string. For example, boxes "AB" and "CDE12" with 5 per box yield "AB
        ' CDE12" plus padding, which splits back into "AB" and "CDE12". Writing Serial also runs
        ' UpdateSerial, whose box writes can re-enter the TextChanged handlers.
        Me.Serial = _
            txtSerial1.Text.PadRight(m_MaxCharsPerBox) & _
            txtSerial2.Text.PadRight(m_MaxCharsPerBox) & _
            txtSerial3.Text.PadRight(m_MaxCharsPerBox) & _
            txtSerial4.Text.PadRight(m_MaxCharsPerBox) & _
            txtSerial5.Text.PadRight(m_MaxCharsPerBox)

        ' Events are raised after the stored parts are rebuilt, so handlers see the serial
        ' including this keystroke.
        RaiseEvent SerialChanged(Me.Serial)

        If IsSerialCompleted() Then
            RaiseEvent SerialCompleted(Me.Serial)
        End If

    End Sub

    Private Sub txtSerial1_TextChanged(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles txtSerial1.TextChanged
        GenerateSerialFromInput()
        ' The caret sits at MaxCharsPerBox just after the last allowed character is typed, which
        ' triggers the move. The check runs after the rebuild, so the events fire before focus
        ' changes.
        If Me.MoveToNextBoxWhenFull AndAlso txtSerial1.SelectionStart = m_MaxCharsPerBox Then
            txtSerial2.Focus()
        End If
    End Sub

    Private Sub txtSerial2_TextChanged(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles txtSerial2.TextChanged
        GenerateSerialFromInput()
        If Me.MoveToNextBoxWhenFull AndAlso txtSerial2.SelectionStart = m_MaxCharsPerBox Then
            txtSerial3.Focus()
        End If
    End Sub

    Private Sub txtSerial3_TextChanged(ByVal sender As System.Object, _
       ByVal e As System.EventArgs) Handles txtSerial3.TextChanged
        GenerateSerialFromInput()
        If Me.MoveToNextBoxWhenFull AndAlso txtSerial3.SelectionStart = m_MaxCharsPerBox Then
            txtSerial4.Focus()
        End If
    End Sub

    Private Sub txtSerial4_TextChanged(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles txtSerial4.TextChanged
        GenerateSerialFromInput()
        If Me.MoveToNextBoxWhenFull AndAlso txtSerial4.SelectionStart = m_MaxCharsPerBox Then
            txtSerial5.Focus()
        End If
    End Sub

    Private Sub txtSerial5_TextChanged(ByVal sender As System.Object, _
     ByVal e As System.EventArgs) Handles txtSerial5.TextChanged
        ' Last box: rebuilds the serial but has no auto-advance.
        GenerateSerialFromInput()
    End Sub
#End Region

#Region " Force them to be upper case "
    ''' <summary>
    ''' Upper-casing is applied when a box loses focus. The assignment raises TextChanged, so the
    ''' stored serial and both events follow with the upper-case text.
    ''' </summary>
    Private Sub txtSerial1_LostFocus(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtSerial1.LostFocus
        txtSerial1.Text = txtSerial1.Text.ToUpper()
    End Sub

    Private Sub txtSerial2_LostFocus(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtSerial2.LostFocus
        txtSerial2.Text = txtSerial2.Text.ToUpper()
    End Sub

    Private Sub txtSerial3_LostFocus(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtSerial3.LostFocus
        txtSerial3.Text = txtSerial3.Text.ToUpper()
    End Sub

    Private Sub txtSerial4_LostFocus(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtSerial4.LostFocus
        txtSerial4.Text = txtSerial4.Text.ToUpper()
    End Sub

    Private Sub txtSerial5_LostFocus(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles txtSerial5.LostFocus
        txtSerial5.Text = txtSerial5.Text.ToUpper()
    End Sub
#End Region

#Region " Context Menus "

    ''' <summary>
    ''' Remembers the last box to gain focus so the clear-contents menu item knows which box to act
    ''' on; it stays set after focus leaves.
    ''' </summary>
    Private Sub txtSerial1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerial1.GotFocus
        m_FocusTextBox = txtSerial1
    End Sub

    Private Sub txtSerial2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerial2.GotFocus
        m_FocusTextBox = txtSerial2
    End Sub

    Private Sub txtSerial3_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerial3.GotFocus
        m_FocusTextBox = txtSerial3
    End Sub

    Private Sub txtSerial4_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerial4.GotFocus
        m_FocusTextBox = txtSerial4
    End Sub

    Private Sub txtSerial5_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSerial5.GotFocus
        m_FocusTextBox = txtSerial5
    End Sub

    ''' <summary>
    ''' Does nothing before any box has had focus. Clearing raises that box's TextChanged, so the
    ''' serial is rebuilt and SerialChanged fires.
    ''' </summary>
    Private Sub itmClearContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles itmClearContents.Click
        If m_FocusTextBox Is Nothing Then
            Return
        End If
        m_FocusTextBox.Clear()
    End Sub

    ''' <summary>
    ''' A right click focuses the box under the mouse first, so m_FocusTextBox points at it when the
    ''' menu item is chosen.
    ''' </summary>
    Private Sub txtSerial1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSerial1.MouseDown
        If (e.Button = MouseButtons.Right) Then
            Me.txtSerial1.Focus()
        End If
    End Sub

    Private Sub txtSerial2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSerial2.MouseDown
        If (e.Button = MouseButtons.Right) Then
            Me.txtSerial2.Focus()
        End If
    End Sub

    Private Sub txtSerial3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSerial3.MouseDown
        If (e.Button = MouseButtons.Right) Then
            Me.txtSerial3.Focus()
        End If
    End Sub

    Private Sub txtSerial4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSerial4.MouseDown
        If (e.Button = MouseButtons.Right) Then
            Me.txtSerial4.Focus()
        End If
    End Sub

    Private Sub txtSerial5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtSerial5.MouseDown
        If (e.Button = MouseButtons.Right) Then
            Me.txtSerial5.Focus()
        End If
    End Sub
#End Region

End Class
