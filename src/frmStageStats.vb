''' <summary>
''' Compressor run hours and number of starts kept by the board (parameters 99-102) and the run
''' time of the current cycle of each stage (SysTimers 2 and 3).
''' </summary>
Public Class frmStageStats

    Private Sub StageStats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = frmJALNODEXMain
    End Sub

    ''' <summary>
    ''' Rewrites every value on each call.
    ''' </summary>
    Public Sub UpdateForm()
        S1RunHours.Text = eepromparameters(99)
        S1Starts.Text = eepromparameters(100)
        S2RunHours.Text = eepromparameters(101)
        S2Starts.Text = eepromparameters(102)
        ' Same hours format as the stage timers of the control panel.
        S1RunTime.Text = TimeToStrHours(SysTimers(2))
        S2RunTime.Text = TimeToStrHours(SysTimers(3))
    End Sub

End Class
