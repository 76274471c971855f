''' <summary>
''' Sets AUX_STAGE1_DELAY and AUX_STAGE2_DELAY (parameters 24 and 25), in minutes.
''' </summary>
Public Class frmSetAirAUX

    Dim OldParameterChanged As UInt16

    Private Sub SetAirAUX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' Offset so the first UpdateForm shows the stored values.
        OldParameterChanged = ParameterChanged + 2
    End Sub

    ''' <summary>
    ''' Shows the stored values again only when a new parameter set has been read.
    ''' </summary>
    Public Sub UpdateForm()
        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged
            AuxStage1Delay.Value = eepromparameters(24)
            AuxStage2Delay.Value = eepromparameters(25)
        End If
    End Sub

    Private Sub SetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetButton.Click
        ChangeParameterValue(24, AuxStage1Delay.Value)
        ChangeParameterValue(25, AuxStage2Delay.Value)
        ' Read back so the boxes follow the values stored on the board.
        SendReadParameters()
    End Sub

End Class
