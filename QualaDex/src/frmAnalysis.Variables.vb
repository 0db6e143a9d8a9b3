Option Strict Off
Option Explicit On
Imports ADODB
Partial Public Class frmAnalysis
    Inherits System.Windows.Forms.Form
#Region "Private Variables"
#End Region
End Class
