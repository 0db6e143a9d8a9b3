Imports System.Resources
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmEquation
    Inherits System.Windows.Forms.Form

End Class
