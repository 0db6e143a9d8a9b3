''' <summary>
''' Hosts a strip of ImageButton controls docked to the top of its parent and lays them out in a
''' single row or column. AddButton and RemoveButton change the child controls and then call
''' MoveButtons, which sizes every child to ButtonWidth by ButtonHeight and places each one after
''' the previous with ButtonSpacing pixels between them. Clicks from added buttons are forwarded
''' through ButtonClick with the original button as sender, so one handler can serve the whole bar.
''' </summary>
Public Class ImageButtonbar

    Public Event ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Enum ButtonAligns
        Left_TO_Right = 0
        Top_To_Botton = 1
    End Enum

    Private m_ButtonSpacing As Integer = 3
    Private m_ButtonWidth As Integer = 25
    Private m_ButtonHeight As Integer = 25
    ''' <summary>
    ''' Starts as Left_TO_Right, the enum's zero value, matching the DefaultValue attribute on
    ''' ButtonAlign.
    ''' </summary>
    Private m_ButtonAlign As ButtonAligns

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.Dock = DockStyle.Top
        'Add any initialization after the InitializeComponent() call

    End Sub

    <System.ComponentModel.DefaultValue(GetType(ButtonAligns), "0")> _
     Property ButtonAlign() As ButtonAligns
        Get
            ButtonAlign = m_ButtonAlign
        End Get
        Set(ByVal Value As ButtonAligns)
            m_ButtonAlign = Value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(GetType(Integer), "25")> _
    Property ButtonWidth() As Integer
        Get
            ButtonWidth = m_ButtonWidth
        End Get
        Set(ByVal Value As Integer)
            m_ButtonWidth = Value
        End Set
    End Property
    <System.ComponentModel.DefaultValue(GetType(Integer), "25")> _
    Property ButtonHeight() As Integer
        Get
            ButtonHeight = m_ButtonHeight
        End Get
        Set(ByVal Value As Integer)
            m_ButtonHeight = Value
        End Set
    End Property
    <System.ComponentModel.DefaultValue(GetType(Integer), "3")> _
    Property ButtonSpacing() As Integer
        Get
            ButtonSpacing = m_ButtonSpacing
        End Get
        Set(ByVal Value As Integer)
            m_ButtonSpacing = Value
        End Set
    End Property

    ''' <summary>
    ''' Layout is only recomputed here and in RemoveButton; setting the size, spacing or alignment
    ''' properties does not move existing buttons until one of these runs.
    ''' </summary>
    Sub AddButton(ByVal cButton As ImageButton)
        Me.Controls.Add(cButton)
        AddHandler cButton.Click, AddressOf ImageButton_Click
        MoveButtons()
    End Sub

    Sub RemoveButton(ByVal cButton As ImageButton)
        Me.Controls.Remove(cButton)
        MoveButtons()
    End Sub

    Sub MoveButtons()
        Dim X As ImageButton
        Dim prevbutton As ImageButton

        For Each X In Me.Controls
            X.Height = m_ButtonHeight
            X.Width = m_ButtonWidth
            ' The first child sits one spacing in from the top-left corner, and each later one is
            ' offset from the previous. With width 25 and spacing 3 in Left_TO_Right, Left runs 3,
            ' 31, 59 while Top stays 3.
            If prevbutton Is Nothing Then
                X.Left = m_ButtonSpacing
                X.Top = m_ButtonSpacing
            Else
                If m_ButtonAlign = ButtonAligns.Left_TO_Right Then
                    X.Left = prevbutton.Left + prevbutton.Width + m_ButtonSpacing
                    X.Top = m_ButtonSpacing
                Else
                    X.Left = m_ButtonSpacing
                    X.Top = prevbutton.Top + prevbutton.Height + m_ButtonSpacing
                End If
            End If
            prevbutton = X
        Next
    End Sub

    Private Sub ImageButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        RaiseEvent ButtonClick(sender, e)
    End Sub

End Class
