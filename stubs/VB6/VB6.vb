' Stand-in for the two Microsoft.VisualBasic.Compatibility members modHDSerial uses
' (VB6.GetPath and VB6.FixedLengthString); the VB6 compatibility library is not to be had here.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        ''' <summary>The program's folder, as VB6's App.Path.</summary>
        Public Function GetPath() As String
            Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar)
        End Function
    End Module

    ''' <summary>A string of fixed length, padded with spaces.</summary>
    Public Class FixedLengthString
        Private ReadOnly m_Length As Integer
        Private m_Value As String

        Public Sub New(ByVal MaxChars As Integer)
            m_Length = MaxChars
            m_Value = New String(" "c, MaxChars)
        End Sub

        Public Property Value() As String
            Get
                Return m_Value
            End Get
            Set(ByVal NewValue As String)
                If NewValue Is Nothing Then NewValue = ""
                m_Value = NewValue.PadRight(m_Length).Substring(0, m_Length)
            End Set
        End Property
    End Class

End Namespace
