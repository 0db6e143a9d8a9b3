''' <summary>
''' The size and kind of a linear programme for modSimplex.Simplex: the objective ("Min"/"Max"),
''' the row count (constraints plus the objective row), the column count and how many rows are
''' equalities, greater-or-equal and less-or-equal.
''' </summary>
Public Structure LP_Data
    Public Objective As String
    Public Row As Integer
    Public NumVar As Integer
    Public NumEInEq As Integer
    Public NumGInEq As Integer
    Public NumLInEq As Integer
End Structure
