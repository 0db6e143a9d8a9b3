Option Explicit On 

Imports System.Data.SqlClient
Partial Public Class frmRequirement
    Inherits System.Windows.Forms.Form


End Class
