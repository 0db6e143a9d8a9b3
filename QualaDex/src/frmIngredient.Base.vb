Partial Public Class frmIngredient
    Inherits System.Windows.Forms.Form


End Class
