Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form


#Region "Auxiliary Buttons Tab"

#End Region

End Class
