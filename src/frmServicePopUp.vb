Public Class frmServicePopUp
    ' The wait message shown while a circuit enters service mode. frmSeries_ComW and
    ' frmSeries_Residential set ServiceMessage, show it, and hide it once the warning appears.
End Class
