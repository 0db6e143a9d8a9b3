' Tests the equation screen, the Evaluator and the screen that links equations to requirements,
' against a fresh database. Evaluate supplies values for bracketed names through the ValueNeeded
' event, so formulas saved by the form can be computed with chosen numbers. Press clicks keypad
' buttons in the order given.
Imports QualaDex

''' <summary>The equation builder, its evaluator, and linking equations to requirements.</summary>
<Collection("Program")>
Public Class EquationTests

    Private Shared Function Evaluate(ByVal formula As String, Optional ByVal values As Dictionary(Of String, Double) = Nothing) As Double
        Dim evaluator As New Evaluator
        ' Names absent from values leave value as received; the rules test shows that "[N:7]" then
        ' ends in a FormatException.
        AddHandler evaluator.ValueNeeded, Sub(name As String, ByRef value As Double)
                                              If values IsNot Nothing AndAlso values.ContainsKey(name) Then value = values(name)
                                          End Sub
        Return evaluator.Evaluate(formula)
    End Function

    Private Shared Sub Press(ByVal ParamArray buttons() As Button)
        For Each b In buttons
            b.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub AFormulaBuiltWithTheKeypadAndListsIsSavedAndEvaluated()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO Ingredient (ID, Name) VALUES (1, 'Corn')")
        TestDb.Execute("INSERT INTO Nutrient (ID, Name) VALUES (1, 'Lysine')")
        Dim form = Shown(New frmEquation)
        form.txtEqName.Text = "Lysine index"
        ' The second point press adds nothing: the digits and points give "2.5", as the expected
        ' text shows.
        Press(form.btnDigit2, form.btnPoint, form.btnDigit5, form.btnPoint, form.btnMultiply, form.btnOpenParenthesis)
        form.lstIngredient.SelectedValue = 1
        ' Adding a list item inserts its ID in brackets, [I:1] for ingredient 1, and the
        ' square-root key opens "sqrt(".
        Press(form.btnAddIngredient, form.btnCloseParenthesis, form.btnPlus, form.btnSquareRoot)
        form.lstNutrient.SelectedValue = 1
        Press(form.btnAddNutrient, form.btnCloseParenthesis, form.btnPower, form.btnDigit2, form.btnMinus, form.btnE)
        Assert.Equal("2.5 * ([I:1]) + sqrt([N:1]) ^ 2 - e", form.txtEquation.Text)
        Assert.Equal("The data has been saved.", MessageOf(Sub() form.btnSave.PerformClick()))

        form.txtEqName.Text = "Broken"
        form.txtEquation.Text = "(1 + 2"
        ' An unbalanced formula is refused, so only the first equation is saved, as the list count
        ' of 1 below confirms.
        Assert.Equal("Error: ')' is missing.", MessageOf(Sub() form.btnSave.PerformClick()))
        CloseFading(form)

        form = Shown(New frmEquation)
        Assert.Equal(1, form.lstEquation.Items.Count)
        form.lstEquation.SelectedIndex = 0
        ' The list's Click handler is private and is not raised by setting SelectedIndex, so it is
        ' called by reflection to load the equation.
        Dim click = GetType(frmEquation).GetMethod("lstEquation_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        click.Invoke(form, {form.lstEquation, EventArgs.Empty})
        Dim formula As String = form.txtEquation.Text
        Assert.Equal("Lysine index", form.txtEqName.Text)
        CloseFading(form)

        Dim values As New Dictionary(Of String, Double) From {{"I:1", 4}, {"N:1", 9}}
        ' With I:1 = 4 and N:1 = 9, the formula gives 2.5 × 4 + (√9)² − e = 19 − e, compared to 10
        ' decimal places.
        Assert.Equal(2.5 * 4 + 9 - Math.E, Evaluate(formula, values), 10)
    End Sub

    <Fact>
    Public Sub TheEvaluatorsRules()
        Assert.Equal(14, Evaluate("2 + 3 * 4"))
        Assert.Equal(20, Evaluate("(2 + 3) * 4"))
        ' 512 = 2^9, so ^ groups from the right.
        Assert.Equal(512, Evaluate("2 ^ 3 ^ 2"))
        ' -4 shows that unary minus applies after ^, as in -(2^2).
        Assert.Equal(-4, Evaluate("-2 ^ 2 * 1 - 0"), 10)
        Assert.Equal(5, Evaluate("sqrt(16) + √1"))
        Assert.Equal(2.5, Evaluate("10 ÷ 4"))
        Assert.Equal(Math.E * 2, Evaluate("e × 2"), 10)
        ' Each of these fails: an unresolved name, a missing operand, two numbers with no
        ' operator, and an unknown function.
        Assert.Throws(Of FormatException)(Function() Evaluate("2 * [N:7]"))
        Assert.Throws(Of FormatException)(Function() Evaluate("2 +"))
        Assert.Throws(Of FormatException)(Function() Evaluate("2 3"))
        Assert.Throws(Of FormatException)(Function() Evaluate("log(2)"))
    End Sub

    <Fact>
    Public Sub EquationsAreLinkedToARequirementAndUnlinked()
        TestDb.Fresh()
        TestDb.Execute("INSERT INTO Requirement (ID, Name) VALUES (1, 'Starter')")
        TestDb.Execute("INSERT INTO Equation (ID, Name, Formula) VALUES (1, 'Energy ratio', '1'), (2, 'Cost index', '2')")
        Dim form = Shown(New frmRequirmentEquation)
        form.cboRequirement.SelectedValue = 1
        ' Links both equations to requirement 1, each with a default value of 1.5.
        For Each eq In {1, 2}
            form.cboEquation.SelectedValue = eq
            form.txtValue.Text = "1.5"
            form.btnLink.PerformClick()
        Next
        Assert.Equal(2, form.lstEquation.Items.Count)
        Assert.Equal("1.5", New DBUtil().DataLookUp("RequirementEquation", "DefaultValue", "ReqID = 1 AND EqID = 2"))
        form.lstEquation.SelectedValue = 2
        form.btnUnLink.PerformClick()
        Assert.Equal(1, form.lstEquation.Items.Count)
        ' Unlinking removes the RequirementEquation row, not just the list entry.
        Assert.Null(New DBUtil().DataLookUp("RequirementEquation", "EqID", "EqID = 2"))
        CloseFading(form)
    End Sub
End Class
