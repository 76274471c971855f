' Edits to the form's numeric boxes are written to the control board in a debounced batch, then
' read back. Each MouseUp on a tuning control restarts a 3-second timer, so a burst of clicks
' leads to one write pass. That pass sends every numeric box to its parameter number through
' ChangeParameterValue and starts a second 3-second timer. During that wait the form is disabled
' and its title shows a status message. The second tick calls SendReadParameters, re-enables the
' form and restores the title from MeOldText.
Partial Public Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These three are declared WithEvents so that ESX3_MouseUp below can list them in its Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents ESX3_D As System.Windows.Forms.NumericUpDown
    Friend WithEvents ESX3_P As System.Windows.Forms.NumericUpDown
    Friend WithEvents ESX3_I As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' Releasing the mouse on any start-delay, setpoint or position control only restarts the write
    ''' countdown; nothing is sent from here.
    ''' </summary>
    Private Sub Start_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompDelayHeat.MouseUp, CompDelayCool.MouseUp, SH_Setpoint_Heat.MouseUp, SH_Setpoint_Cool.MouseUp, EEVStartPosHeat.MouseUp, EEVStartPosCool.MouseUp, EEVStartDelayHeat.MouseUp, EEVStartDelayCool.MouseUp, EEVS2BoostHeat.MouseUp, EEVS2BoostCool.MouseUp, EEVShutdownPosition.MouseUp, EEVMinPosition.MouseUp

        DelayChangeReadParameters()

    End Sub

    ''' <summary>
    ''' The handlers for each controller group work the same way and differ only in the controls
    ''' they list, so a click in any group restarts the same single countdown.
    ''' </summary>
    Private Sub EEV1_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEV1_D.MouseUp, EEV1_P.MouseUp, EEV1_I.MouseUp, EEV1_D_pos.MouseUp, EEV1_Pexp_pos.MouseUp, EEV1_P_pos.MouseUp, EEV1_D_neg.MouseUp, EEV1_Pexp_neg.MouseUp, EEV1_P_neg.MouseUp

        DelayChangeReadParameters()

    End Sub

    Private Sub EEV2_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EEV2_D.MouseUp, EEV2_P.MouseUp, EEV2_I.MouseUp, EEV2_D_pos.MouseUp, EEV2_Pexp_pos.MouseUp, EEV2_P_pos.MouseUp, EEV2_D_neg.MouseUp, EEV2_Pexp_neg.MouseUp, EEV2_P_neg.MouseUp

        DelayChangeReadParameters()

    End Sub

    Private Sub ESX1_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESX1_P.MouseUp, ESX1_I.MouseUp, ESX1_D.MouseUp, ESX1_P_pos.MouseUp, ESX1_Pexp_pos.MouseUp, ESX1_D_pos.MouseUp, ESX1_P_neg.MouseUp, ESX1_Pexp_neg.MouseUp, ESX1_D_neg.MouseUp

        DelayChangeReadParameters()

    End Sub

    Private Sub ESX2_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESX2_P.MouseUp, ESX2_I.MouseUp, ESX2_D.MouseUp, ESX2_P_pos.MouseUp, ESX2_Pexp_pos.MouseUp, ESX2_D_pos.MouseUp, ESX2_P_neg.MouseUp, ESX2_Pexp_neg.MouseUp, ESX2_D_neg.MouseUp

        DelayChangeReadParameters()

    End Sub

    Private Sub ESX3_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESX3_P.MouseUp, ESX3_I.MouseUp, ESX3_D.MouseUp, ESX3_P_pos.MouseUp, ESX3_Pexp_pos.MouseUp, ESX3_D_pos.MouseUp, ESX3_P_neg.MouseUp, ESX3_Pexp_neg.MouseUp, ESX3_D_neg.MouseUp

        DelayChangeReadParameters()

    End Sub

    Private Sub ESX4_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESX4_P.MouseUp, ESX4_I.MouseUp, ESX4_D.MouseUp, ESX4_P_pos.MouseUp, ESX4_Pexp_pos.MouseUp, ESX4_D_pos.MouseUp, ESX4_P_neg.MouseUp, ESX4_Pexp_neg.MouseUp, ESX4_D_neg.MouseUp

        DelayChangeReadParameters()

    End Sub

    ''' <summary>
    ''' Turning the timer off and back on restarts the 3-second count. With clicks at 0 s and 2 s,
    ''' the write pass runs once, at 5 s, not at 3 s and again at 5 s.
    ''' </summary>
    Private Sub DelayChangeReadParameters()

        DelayChangeReadParametersTimer.Enabled = False
        DelayChangeReadParametersTimer.Interval = 3000
        DelayChangeReadParametersTimer.Enabled = True

    End Sub

    Private Sub DelayChangeReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayChangeReadParametersTimer.Tick

        ' Every value on the form is written on each tick, not only the one that was edited. A box
        ' whose text is not a number, such as one being cleared, is skipped.
        If IsNumeric(EEV1_P.Text) Then ChangeParameterValue(132, EEV1_P.Text)
        ' Each box maps to a fixed parameter number, and the numbers are not sequential within a
        ' group. Match a box to its number when changing this list, not to its neighbours.
        If IsNumeric(EEV1_I.Text) Then ChangeParameterValue(133, EEV1_I.Text)
        If IsNumeric(EEV1_D.Text) Then ChangeParameterValue(134, EEV1_D.Text)

        If IsNumeric(EEV1_P_pos.Text) Then ChangeParameterValue(171, EEV1_P_pos.Text)
        If IsNumeric(EEV1_Pexp_pos.Text) Then ChangeParameterValue(170, EEV1_Pexp_pos.Text)
        If IsNumeric(EEV1_D_pos.Text) Then ChangeParameterValue(169, EEV1_D_pos.Text)
        If IsNumeric(EEV1_P_neg.Text) Then ChangeParameterValue(172, EEV1_P_neg.Text)
        If IsNumeric(EEV1_Pexp_neg.Text) Then ChangeParameterValue(173, EEV1_Pexp_neg.Text)
        If IsNumeric(EEV1_D_neg.Text) Then ChangeParameterValue(174, EEV1_D_neg.Text)

        If IsNumeric(EEV2_P.Text) Then ChangeParameterValue(135, EEV2_P.Text)
        If IsNumeric(EEV2_I.Text) Then ChangeParameterValue(136, EEV2_I.Text)
        If IsNumeric(EEV2_D.Text) Then ChangeParameterValue(137, EEV2_D.Text)

        If IsNumeric(EEV2_P_pos.Text) Then ChangeParameterValue(166, EEV2_P_pos.Text)
        If IsNumeric(EEV2_Pexp_pos.Text) Then ChangeParameterValue(165, EEV2_Pexp_pos.Text)
        If IsNumeric(EEV2_D_pos.Text) Then ChangeParameterValue(164, EEV2_D_pos.Text)
        If IsNumeric(EEV2_P_neg.Text) Then ChangeParameterValue(177, EEV2_P_neg.Text)
        If IsNumeric(EEV2_Pexp_neg.Text) Then ChangeParameterValue(178, EEV2_Pexp_neg.Text)
        If IsNumeric(EEV2_D_neg.Text) Then ChangeParameterValue(179, EEV2_D_neg.Text)


        If IsNumeric(ESX1_P.Text) Then ChangeParameterValue(138, ESX1_P.Text)
        If IsNumeric(ESX1_I.Text) Then ChangeParameterValue(139, ESX1_I.Text)
        If IsNumeric(ESX1_D.Text) Then ChangeParameterValue(140, ESX1_D.Text)

        If IsNumeric(ESX2_P.Text) Then ChangeParameterValue(141, ESX2_P.Text)
        If IsNumeric(ESX2_I.Text) Then ChangeParameterValue(142, ESX2_I.Text)
        If IsNumeric(ESX2_D.Text) Then ChangeParameterValue(143, ESX2_D.Text)

        If IsNumeric(ESX3_P.Text) Then ChangeParameterValue(144, ESX3_P.Text)
        If IsNumeric(ESX3_I.Text) Then ChangeParameterValue(145, ESX3_I.Text)
        If IsNumeric(ESX3_D.Text) Then ChangeParameterValue(146, ESX3_D.Text)

        If IsNumeric(ESX4_P.Text) Then ChangeParameterValue(147, ESX4_P.Text)
        If IsNumeric(ESX4_I.Text) Then ChangeParameterValue(148, ESX4_I.Text)
        If IsNumeric(ESX4_D.Text) Then ChangeParameterValue(149, ESX4_D.Text)

        ' Setpoints and the two delay pairs below are passed as the box text, unscaled. Only the
        ' position fields are multiplied.
        If IsNumeric(SH_Setpoint_Heat.Text) Then ChangeParameterValue(4, SH_Setpoint_Heat.Text)
        If IsNumeric(SH_Setpoint_Cool.Text) Then ChangeParameterValue(5, SH_Setpoint_Cool.Text)

        If IsNumeric(CompDelayHeat.Text) Then ChangeParameterValue(89, CompDelayHeat.Text)
        If IsNumeric(EEVStartDelayHeat.Text) Then ChangeParameterValue(91, EEVStartDelayHeat.Text)
        ' Positions are sent in tenths, so 12.5 in the box reaches the board as 125.
        If IsNumeric(EEVStartPosHeat.Text) Then ChangeParameterValue(93, (CDbl(EEVStartPosHeat.Text) * 10))
        If IsNumeric(EEVS2BoostHeat.Text) Then ChangeParameterValue(95, (CDbl(EEVS2BoostHeat.Text) * 10))

        If IsNumeric(CompDelayCool.Text) Then ChangeParameterValue(90, CompDelayCool.Text)
        If IsNumeric(EEVStartDelayCool.Text) Then ChangeParameterValue(92, EEVStartDelayCool.Text)
        If IsNumeric(EEVStartPosCool.Text) Then ChangeParameterValue(94, (CDbl(EEVStartPosCool.Text) * 10))
        If IsNumeric(EEVS2BoostCool.Text) Then ChangeParameterValue(96, (CDbl(EEVS2BoostCool.Text) * 10))

        ' These two are scaled in the same way as the start and boost positions. The shutdown
        ' position is written after the minimum position.
        If IsNumeric(EEVMinPosition.Text) Then ChangeParameterValue(98, (CDbl(EEVMinPosition.Text) * 10))
        If IsNumeric(EEVShutdownPosition.Text) Then ChangeParameterValue(97, (CDbl(EEVShutdownPosition.Text) * 10))

        ' A Windows Forms timer keeps firing until disabled. Turning it off here makes the write
        ' pass run once per countdown instead of every 3 seconds.
        DelayChangeReadParametersTimer.Enabled = False

        ' The readback is not started at once. It waits a further 3 seconds, so about 6 seconds
        ' pass between the last click and SendReadParameters.
        DelaySendReadParameters()

    End Sub

    Private Sub DelaySendReadParameters()

        ' This uses the same off-then-on restart as the write timer, so calling it again during
        ' the wait pushes the readback back by another 3 seconds.
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 3000
        DelaySendReadParametersTimer.Enabled = True

        Me.Text = "Updating Control Board..."
        ' Disabling the whole form blocks further edits while the readback is pending. Any click
        ' in this window cannot restart the write countdown.
        Me.Enabled = False

    End Sub

    Private Sub DelaySendReadParametersTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelaySendReadParametersTimer.Tick

        ' The readback runs before the form is re-enabled, so the user cannot change values while
        ' it is in progress.
        SendReadParameters()

        ' The timer is turned off so the readback runs once. Without this, it would repeat every 3
        ' seconds.
        DelaySendReadParametersTimer.Enabled = False
        Me.Enabled = True
        ' The title replaced by the status message in DelaySendReadParameters is put back from
        ' MeOldText.
        Me.Text = MeOldText

    End Sub

    ''' <summary>
    ''' A single click on any of the three group boxes raises the form above other windows. A double
    ''' click, handled below, lowers it.
    ''' </summary>
    Private Sub Me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartDelaysGroup.Click, EEV2Group.Click, EEV1Group.Click

        Me.BringToFront()

    End Sub

    Private Sub frmEEVParameters_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartDelaysGroup.DoubleClick, EEV2Group.DoubleClick, EEV1Group.DoubleClick

        Me.SendToBack()

    End Sub

    Private Sub chkShowHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowHide.Click

        ' OldParameterChanged is set two above ParameterChanged, so the two values differ when
        ' UpdateForm runs after the checkbox is toggled.
        OldParameterChanged = CUShort(ParameterChanged + 2US)
        UpdateForm()

    End Sub

    Private Sub EEV1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

End Class
