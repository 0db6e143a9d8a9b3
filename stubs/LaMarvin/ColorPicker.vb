' Stand-in for LaMarvin's ColorPicker control, which is not to be had here: a box that shows
' its colour and its name, and picks another with the standard colour dialog when clicked.
Namespace Global.LaMarvin.Windows.Forms

    Public Class ColorPicker
        Inherits System.Windows.Forms.Label

        Public Enum ColorPickerAppearance
            EditBox
            ComboBox
        End Enum

        Private m_Appearance As ColorPickerAppearance

        Public Sub New()
            BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
            TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Color = System.Drawing.Color.White
        End Sub

        Public Property Appearance() As ColorPickerAppearance
            Get
                Return m_Appearance
            End Get
            Set(ByVal value As ColorPickerAppearance)
                m_Appearance = value
            End Set
        End Property

        ''' <summary>The colour chosen, shown as the box's colour and name.</summary>
        Public Property Color() As System.Drawing.Color
            Get
                Return BackColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                BackColor = value
                Text = value.Name
                If value.GetBrightness() < 0.5 Then ForeColor = System.Drawing.Color.White Else ForeColor = System.Drawing.Color.Black
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
            MyBase.OnClick(e)
            Using dialog As New System.Windows.Forms.ColorDialog()
                dialog.Color = Color
                If dialog.ShowDialog(FindForm()) = System.Windows.Forms.DialogResult.OK Then Color = dialog.Color
            End Using
        End Sub
    End Class

End Namespace
