' Two timers each flash one amps display by swapping its colours on every tick, and two handlers
' raise or lower the form in the window stacking order.
Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    Private Sub S1ampsTimerFlash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S1ampsTimerFlash.Tick
        ' Pausing the timer during the swap and re-enabling it afterwards restarts the tick
        ' interval.
        S1ampsTimerFlash.Enabled = False

        ' Any colour other than red counts as off, so the first tick shows red on yellow.
        If S1amps.ForeColor = Color.Red Then
            S1amps.ForeColor = Color.Green
            S1amps.BackColor = Color.White
        Else
            S1amps.ForeColor = Color.Red
            S1amps.BackColor = Color.Yellow
        End If

        S1ampsTimerFlash.Enabled = True
    End Sub

    Private Sub S2ampsTimerFlash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles S2ampsTimerFlash.Tick
        S2ampsTimerFlash.Enabled = False

        If S2amps.ForeColor = Color.Red Then
            S2amps.ForeColor = Color.Green
            S2amps.BackColor = Color.White
        Else
            S2amps.ForeColor = Color.Red
            S2amps.BackColor = Color.Yellow
        End If

        S2ampsTimerFlash.Enabled = True
    End Sub

    ''' <summary>
    ''' A single click brings the form in front of other windows.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' A double-click sends the form behind other windows.
    ''' </summary>
    Private Sub Me_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.SendToBack()
    End Sub
End Class
