Option Strict Off
Option Explicit On

Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

#Region "Designer Items"

#End Region


End Class
