' Menu handlers on the main form show tool windows and bring them to the front. Two drop-down
' handlers turn a selected index into a value. The graph refresh choice sets GraphRefreshTimer's
' interval directly. The datalog rate choice is written to parameter 201 through
' ChangeParameterValue and is followed by SendReadParameters. The datalog handler reads and clears
' the shared DatalogRateInit flag, so one selection change can pass without writing anything.
Imports System.IO.Ports
Imports System.Reflection.Emit
Imports System.Security.Policy
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Hides the Wattnode Modbus window while showing the generic one, so opening the generic view
    ''' leaves only it visible.
    ''' </summary>
    Private Sub GenericMODBUSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GenericMODBUSToolStripMenuItem.Click

        frmModbusGeneric.Show()
        frmModbusGeneric.BringToFront()
        frmModbusWattnode.Hide()


    End Sub
    Private Sub ObjectsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ObjectsToolStripMenuItem.Click
        frmObjects.Show()
        frmObjects.BringToFront()

    End Sub

    ''' <summary>
    ''' Setting WindowState to Normal also restores the timers window if it was minimized, which
    ''' Show and BringToFront alone do not undo.
    ''' </summary>
    Private Sub SystemTimersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SystemTimersToolStripMenuItem.Click
        frmSystemTimers.Show()
        frmSystemTimers.BringToFront()
        frmSystemTimers.WindowState = FormWindowState.Normal

    End Sub

    Private Sub JumpersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JumpersToolStripMenuItem.Click
        frmJumpers.Show()
        frmJumpers.BringToFront()
    End Sub

    ''' <summary>
    ''' Location is reset after Show on every click, so the parameters window returns to the
    ''' top-left corner even if it was moved.
    ''' </summary>
    Private Sub ParametersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ParametersToolStripMenuItem.Click
        frmParameters.Show()
        frmParameters.Location = New Point(0, 0)
        frmParameters.BringToFront()
    End Sub
    Private Sub EEV_PID_ParametersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EEV_PID_ParamtetersToolStripMenuItem.Click
        frmEEVParameters.Show()
        frmEEVParameters.BringToFront()
    End Sub

    Private Sub DebugModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DebugModeToolStripMenuItem.Click
        frmConfiguration.DebugMode()
    End Sub

    Private Sub StageStatisticsToolStripMenuItem_Click(sender As Object, e As EventArgs)

        frmStageStats.Show()
        frmStageStats.BringToFront()
    End Sub
    ''' <summary>
    ''' Each index maps to a fixed millisecond interval; for example, index 4 gives 15000 ms, which
    ''' is 15 seconds between graph refreshes.
    ''' </summary>
    Private Sub GraphRefreshRatex_SelectedIndexChanged(sender As Object, e As EventArgs) Handles GraphRefreshRate.SelectedIndexChanged

        Select Case GraphRefreshRate.SelectedIndex

            Case 0 ' 1 Second
                GraphRefreshTimer.Interval = 1000

            Case 1 ' 2 Second
                GraphRefreshTimer.Interval = 2000

            Case 2 '5 seconds
                GraphRefreshTimer.Interval = 5000

            Case 3  '10 Seconds
                GraphRefreshTimer.Interval = 10000

            Case 4  '15 Seconds
                GraphRefreshTimer.Interval = 15000


            Case 5  '30 Seconds
                GraphRefreshTimer.Interval = 30000

            Case 6 ' 1 Min
                GraphRefreshTimer.Interval = 60000


            Case 7 '2 Min
                GraphRefreshTimer.Interval = 120000

            Case 8 '5 Min
                GraphRefreshTimer.Interval = 300000

            Case 9 '10 Min
                GraphRefreshTimer.Interval = 600000

            Case 10 '15 Min
                GraphRefreshTimer.Interval = 900000

            Case 11 '30 Min
                GraphRefreshTimer.Interval = 1800000

            Case 12 ' 1 Hour
                GraphRefreshTimer.Interval = 3600000


            ' Covers index -1 (nothing selected) and any index above 12, falling back to a 10000
            ' ms interval.
            Case Else

                GraphRefreshTimer.Interval = 10000
        End Select

    End Sub

    ''' <summary>
    ''' When DatalogRateInit is True, this change only clears the flag and returns, so that one
    ''' selection is not written to parameter 201.
    ''' </summary>
    Private Sub DatalogRate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DatalogRate.SelectedIndexChanged
        If DatalogRateInit = True Then
            DatalogRateInit = False
            Return
        End If

        ' The index picks the value written to parameter 201; for example, index 4 writes 60 and
        ' index 10 writes 3600.
        Select Case DatalogRate.SelectedIndex

            Case 0
                ChangeParameterValue(201, 5)
            Case 1
                ChangeParameterValue(201, 10)
            Case 2
                ChangeParameterValue(201, 15)
            Case 3
                ChangeParameterValue(201, 30)
            Case 4
                ChangeParameterValue(201, 60)
            Case 5
                ChangeParameterValue(201, 120)
            Case 6
                ChangeParameterValue(201, 300)
            Case 7
                ChangeParameterValue(201, 600)
            Case 8
                ChangeParameterValue(201, 900)
            Case 9
                ChangeParameterValue(201, 1800)
            Case 10
                ChangeParameterValue(201, 3600)
            ' An unselected or out-of-range index writes 120, the same value as index 5.
            Case Else
                ChangeParameterValue(201, 120)
        End Select

        ' Runs after the write on every path that gets past the init check.
        SendReadParameters()


    End Sub


End Class
