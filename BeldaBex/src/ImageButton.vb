''' <summary>
''' Button that ImageButtonbar holds, sizes and lays out; it raises Click like any control.
''' </summary>
Public Class ImageButton
    Inherits ImageToolbarButton
End Class
