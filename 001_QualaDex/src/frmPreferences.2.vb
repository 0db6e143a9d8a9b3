Option Strict Off
Option Explicit On

Partial Public Class frmPreferences
    Inherits System.Windows.Forms.Form

End Class
