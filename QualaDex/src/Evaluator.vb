''' <summary>
''' Evaluates the formula text that frmEquation writes: numbers, + - * / (also × ÷), ^ (power, right
''' to left), sqrt(x) and √x, the constant e, parentheses and names in square brackets, such as
''' [I:12] for an ingredient or [N:3] for a nutrient. The value of each name comes from the owner
''' through the ValueNeeded event. A formula that does not parse throws a FormatException.
''' </summary>
Public Class Evaluator

    ''' <summary>Asks the owner for the value of a bracketed name, e.g. "I:12".</summary>
    Public Event ValueNeeded(ByVal Name As String, ByRef Value As Double)

    ''' <summary>
    ''' The formula and the read position are shared by all the parse methods; Evaluate resets both,
    ''' so a ValueNeeded handler must not call Evaluate on this same instance in the middle of a
    ''' parse.
    ''' </summary>
    Private m_Text As String
    Private m_Pos As Integer

    Public Function Evaluate(ByVal Formula As String) As Double
        m_Text = Formula
        m_Pos = 0
        ' Precedence comes from the call chain sum > product > unary > power > atom, and each
        ' level reads the next tighter one first.
        Dim value As Double = ParseSum()
        SkipSpaces()
        ' Text that is left over after a whole expression is an error, so "2 3" fails at position
        ' 3. "1e5" fails at 'e' too, because a number stops at the first letter.
        If m_Pos < m_Text.Length Then Throw New FormatException("Unexpected '" & m_Text(m_Pos) & "' at " & (m_Pos + 1) & ".")
        Return value
    End Function

    Private Sub SkipSpaces()
        While m_Pos < m_Text.Length AndAlso Char.IsWhiteSpace(m_Text(m_Pos))
            m_Pos += 1
        End While
    End Sub

    ''' <summary>
    ''' Returns ChrW(0) at the end of the text, which no branch accepts; ParseAtom turns it into
    ''' "ends too early".
    ''' </summary>
    Private Function Peek() As Char
        SkipSpaces()
        If m_Pos < m_Text.Length Then Return m_Text(m_Pos)
        Return ChrW(0)
    End Function

    Private Function ParseSum() As Double
        Dim value As Double = ParseProduct()
        ' Left to right: "10 - 3 - 2" is (10 - 3) - 2 = 5.
        Do
            Select Case Peek()
                Case "+"c
                    m_Pos += 1
                    value += ParseProduct()
                Case "-"c
                    m_Pos += 1
                    value -= ParseProduct()
                Case Else
                    Return value
            End Select
        Loop
    End Function

    Private Function ParseProduct() As Double
        Dim value As Double = ParseUnary()
        Do
            Select Case Peek()
                Case "*"c, "×"c
                    m_Pos += 1
                    value *= ParseUnary()
                ' Division is Double division, so dividing by 0 gives infinity or NaN rather than
                ' an exception, and that value is passed on.
                Case "/"c, "÷"c
                    m_Pos += 1
                    value /= ParseUnary()
                Case Else
                    Return value
            End Select
        Loop
    End Function

    ''' <summary>A power binds tighter than a sign: -2 ^ 2 is -4.</summary>
    Private Function ParsePower() As Double
        Dim value As Double = ParseAtom()
        If Peek() = "^"c Then
            m_Pos += 1
            ' The exponent is read through ParseUnary, which comes back to ParsePower, so "2 ^ 3 ^
            ' 2" is 2 ^ 9 = 512 and "2 ^ -1" is 0.5.
            Return Math.Pow(value, ParseUnary())
        End If
        Return value
    End Function

    Private Function ParseUnary() As Double
        Select Case Peek()
            Case "-"c
                m_Pos += 1
                ' Signs stack: "--3" is 3. A product operand also comes through here, so "2 * -3"
                ' is -6.
                Return -ParseUnary()
            Case "+"c
                m_Pos += 1
                Return ParseUnary()
            Case "√"c
                m_Pos += 1
                ' The root covers the power that follows: "√4 ^ 2" is √16 = 4.
                Return Math.Sqrt(ParseUnary())
        End Select
        Return ParsePower()
    End Function

    Private Function ParseAtom() As Double
        Dim c As Char = Peek()
        If c = "("c Then
            m_Pos += 1
            Dim value As Double = ParseSum()
            Expect(")"c)
            Return value
        End If
        If c = "["c Then
            ' A name does not nest: it runs to the first ']' after the '['. Spaces inside are
            ' kept, so "[ I:12 ]" passes " I:12 " to the handler.
            Dim close As Integer = m_Text.IndexOf("]"c, m_Pos)
            If close < 0 Then Throw New FormatException("A name is not closed with ']'.")
            Dim name As String = m_Text.Substring(m_Pos + 1, close - m_Pos - 1)
            m_Pos = close + 1
            ' NaN marks "not answered": if no handler sets Value, or a handler returns without
            ' setting it, the formula fails with "No value for".
            Dim value As Double = Double.NaN
            RaiseEvent ValueNeeded(name, value)
            If Double.IsNaN(value) Then Throw New FormatException("No value for [" & name & "].")
            Return value
        End If
        If Char.IsDigit(c) OrElse c = "."c Then
            Dim start As Integer = m_Pos
            ' Digits and dots are collected together and then checked as one number, so "1.2.3"
            ' reaches TryParse and fails there.
            While m_Pos < m_Text.Length AndAlso (Char.IsDigit(m_Text(m_Pos)) OrElse m_Text(m_Pos) = "."c)
                m_Pos += 1
            End While
            Dim number As Double
            ' The invariant culture makes '.' the decimal point whatever the user's locale, as the
            ' digit scan above expects.
            If Not Double.TryParse(m_Text.Substring(start, m_Pos - start), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then
                Throw New FormatException("'" & m_Text.Substring(start, m_Pos - start) & "' is not a number.")
            End If
            Return number
        End If
        If Char.IsLetter(c) Then
            Dim start As Integer = m_Pos
            While m_Pos < m_Text.Length AndAlso Char.IsLetter(m_Text(m_Pos))
                m_Pos += 1
            End While
            ' Words are matched without regard to case, so "SQRT(9)" and "E" are accepted; a word
            ' must be letters only.
            Select Case m_Text.Substring(start, m_Pos - start).ToLowerInvariant()
                Case "e"
                    Return New Matter().e()
                Case "sqrt"
                    ' sqrt needs its parentheses, so "sqrt 9" throws "'(' is missing"; √ takes a
                    ' bare operand instead.
                    Expect("("c)
                    Dim value As Double = ParseSum()
                    Expect(")"c)
                    Return Math.Sqrt(value)
            End Select
            Throw New FormatException("Unknown word '" & m_Text.Substring(start, m_Pos - start) & "'.")
        End If
        If c = ChrW(0) Then Throw New FormatException("The formula ends too early.")
        Throw New FormatException("Unexpected '" & c & "' at " & (m_Pos + 1) & ".")
    End Function

    Private Sub Expect(ByVal c As Char)
        If Peek() <> c Then Throw New FormatException("'" & c & "' is missing.")
        m_Pos += 1
    End Sub
End Class
