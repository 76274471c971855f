Public Class frmExportDatalogPopUp
    ''' <summary>
    ''' Progress of the firmware-update hand-over run by frmConfiguration's timers: FirmTimeCount
    ''' goes from 0 to 28 in steps of 2, and the pop-up closes at 28.
    ''' </summary>
    Sub UpdateForm()
        FirmwareProgress.Value = Math.Max(0, Math.Min(FirmTimeCount, FirmwareProgress.Maximum))
        MessageLabel.Text = "Preparing the board for the firmware update... " & (FirmwareProgress.Value * 100 \ FirmwareProgress.Maximum) & " %"
    End Sub
End Class
