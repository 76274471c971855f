''' <summary>
''' Sets S2_TIMED_ON (parameter 23): the minutes stage 1 runs before stage 2 is started.
''' </summary>
Public Class frmSetStage2

    Dim OldParameterChanged As UInt16

    Private Sub SetStage2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
        ' Offset so the first UpdateForm shows the stored value.
        OldParameterChanged = ParameterChanged + 2
    End Sub

    ''' <summary>
    ''' Shows the stored value again only when a new parameter set has been read.
    ''' </summary>
    Public Sub UpdateForm()
        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged
            S2TimedOn.Value = eepromparameters(23)
        End If
    End Sub

    Private Sub SetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetButton.Click
        ChangeParameterValue(23, S2TimedOn.Value)
        ' Read back so the box follows the value stored on the board.
        SendReadParameters()
    End Sub

End Class
