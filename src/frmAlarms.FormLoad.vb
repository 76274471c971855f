' When the form loads, it attaches to the main MDI window, hides thirteen disable indicators,
' calls SendReadParameters when sizeofparameters is zero, and offsets the change marker.
Option Explicit On

Partial Public Class frmAlarms
    Inherits System.Windows.Forms.Form

    Private Sub Alarms_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain

        ' Every disable LED starts hidden each time the form loads.
        LedDisableODFLO.Visible = False
        LedDisableODFLOPerm.Visible = False
        LedDisableIDFLO.Visible = False
        LedDisableIDFLOPerm.Visible = False
        LedDisablePM1.Visible = False
        LedDisablePM2.Visible = False
        LedDisableODFlow.Visible = False
        LedDisableIDFlow.Visible = False
        LedDisableCM1.Visible = False
        LedDisableCM1Perm.Visible = False
        LedDisableC1Status.Visible = False
        LedDisableC1StatusPerm.Visible = False
        LedDisableCondensate.Visible = False

        'Read in all of the parameters
        If sizeofparameters = 0 Then
            SendReadParameters()
        End If

        ' Adding 2 makes OldParameterChanged differ from ParameterChanged once loading finishes.
        OldParameterChanged = ParameterChanged + 2

    End Sub

End Class
