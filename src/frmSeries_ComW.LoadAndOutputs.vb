' Handles load-time setup and operator input for a form that shows and drives two stages of a unit
' over a command link. On load it resets the service and stage flags, adapts labels and the
' Service1 button's placement to Unit_Model, and forces a first UpdateForm. Click handlers send
' output states with SendBoolean. "OP" sets a value and "OS" switches an input between automatic
' and manual. Timer and defrost buttons queue raw commands with PushComd. Text boxes accept only
' numeric keys, and Enter runs Validate, which fires the Validating handlers that range-check a
' value and send it with SendFloat.
Imports System.IO.Ports
Imports System.Threading
Imports ALLETO.Gen2_Objects
Imports ALLETO.Module2

Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    Private Sub ComW_Display_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Set parent form
        Me.MdiParent = frmJALNODEXMain


        ' When sizeofparameters is zero, a parameter read is requested before the form is filled.
        If sizeofparameters = 0 Then SendReadParameters()
        ' Each opening starts with both service buttons in their non-service state, both LEDs
        ' hidden and neither stage marked started, whatever state the last session left.
        ReadyForService1 = False
        ReadyForService2 = False
        Service1Button.Text = "SERVICE"
        Service2Button.Text = "SERVICE"
        InServiceMode1LED.Visible = False
        InServiceMode2LED.Visible = False
        SkipUpdateForm = False
        Stage1Started = False
        Stage2Started = False
        DelayObjectUpdateFlag = False

        'Update labels
        If Unit_Model = 18 Then
            ' Model 18 labels the second demand as Y1A, hides the APP1 controls and relabels DT2;
            ' every other model keeps those controls and shows Y2A.
            S2DemandLabel.Text = "Demand" & vbCr & "(Y1A)"
            COND_APP1.Visible = False
            APP1Label.Visible = False
            APP1unitLabel.Visible = False
            DT2Label.Text = "I EX"
        Else
            S2DemandLabel.Text = "Demand" & vbCr & "(Y2A)"
        End If

        'Unit 5 ESX... this block is to set the ESX service button location to ESX1_Position_Group.
        If Unit_Model = 4 Or Unit_Model = 5 Then
            ' Models 4 and 5 move Service1Button into ESX1_Position_Group at (8,24) relative to
            ' that group. Other models put it in EEV1_Position_Group and keep its current
            ' location.
            Service1Button.Parent = ESX1_Position_Group
            Service1Button.Visible = True
            Service1Button.BringToFront()
            Service1Button.Location = New Point(8, 24)
        Else
            Service1Button.Parent = EEV1_Position_Group
        End If

        HP_ID.Text = ""

        'Get the updated form on load
        OldParameterChanged = ParameterChanged + 2
        ' Offsetting OldParameterChanged by 2 leaves it unequal to ParameterChanged when
        ' UpdateForm runs on load.
        UpdateForm()

    End Sub

    Private Sub KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
                                                                                                   LPS1.KeyPress,
                                                                                                   LPS2.KeyPress,
                                                                                                   HPS1.KeyPress,
                                                                                                   HPS2.KeyPress,
                                                                                                   ESX1ManualPosition.KeyPress, EEV1ManualPosition.KeyPress,
                                                                                                   ESX2ManualPosition.KeyPress,
                                                                                                   EEV2ManualPosition.KeyPress,
                                                                                                   ESX3ManualPosition.KeyPress, ESX4ManualPosition.KeyPress, OutdoorTemp.KeyPress, VaporLineTemp1.KeyPress, VaporLineTemp2.KeyPress, OutdoorFanSpeed.KeyPress

        ' DelayObjectUpdate runs on every key, before filtering. Only Enter clears
        ' DelayObjectUpdateFlag again.
        DelayObjectUpdate()
        If (e.KeyChar = Chr(13)) Then
            ' Enter is swallowed, and Validate fires the Validating handler of the focused box,
            ' such as OutdoorTemp_Validating or PWM_1_Validating, so Enter sends the typed value.
            e.Handled = True
            Me.Validate()
            DelayObjectUpdateFlag = False
        ElseIf (e.KeyChar = ".") Then
            ' Assigning the char to itself leaves it unchanged, so '.', backspace and '-' pass
            ' through. Digits pass because IsNumeric accepts them, and any other key, for example
            ' 'a', is blocked by setting Handled.
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = Chr(8) Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = "-" Then
            e.KeyChar = e.KeyChar
        ElseIf Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If

    End Sub

    Private Sub StatsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmStageStats.Show()
        frmStageStats.BringToFront()

    End Sub

    Private Sub T_O_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_O.Click

        ' The empty branch means a click with manual override off only flips the checkbox on
        ' screen and sends nothing. The same gate guards every T_ toggle and the RV auto buttons
        ' below.
        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then
        Else
            SendBoolean("OP", "SYSTEM_O", T_O.Checked)
        End If

    End Sub
    Private Sub T_Y1A_Click(sender As System.Object, e As System.EventArgs) Handles T_Y1A.Click

        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then
        Else
            SendBoolean("OP", "SYSTEM_Y1A", T_Y1A.Checked)
        End If

    End Sub
    Private Sub T_Y2A_Click(sender As System.Object, e As System.EventArgs) Handles T_Y2A.Click

        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then
        Else
            SendBoolean("OP", "SYSTEM_Y2A", T_Y2A.Checked)
        End If

    End Sub
    Private Sub T_Y3A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Y3A.Click

        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then
        Else
            ' One Y3A click drives three outputs in this order: DO_2 and DO_3 follow the checkbox,
            ' and L4 gets the opposite value.
            SendBoolean("OP", "DO_2", T_Y3A.Checked)
            SendBoolean("OP", "L4", Not T_Y3A.Checked)
            SendBoolean("OP", "DO_3", T_Y3A.Checked)

        End If
    End Sub
    Private Sub T_DHW1_EN_Click(sender As System.Object, e As System.EventArgs) Handles T_DHW1_EN.Click

        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then
        Else
            SendBoolean("OP", "DHW1_EN", T_DHW1_EN.Checked)
        End If
    End Sub
    Private Sub T_DHW2_EN_Click(sender As System.Object, e As System.EventArgs) Handles T_DHW2_EN.Click

        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then
        Else
            SendBoolean("OP", "DHW2_EN", T_DHW2_EN.Checked)
        End If
    End Sub
    Private Sub A_RV1_Click(sender As System.Object, e As System.EventArgs) Handles A_RV1.Click

        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then
        Else
            ' "OS" gets the inverse of the Auto box, so checking Auto sends False. The manual
            ' toggle T_RV1 is enabled only while Auto is off, and T_RV1_Click sends only in that
            ' case.
            SendBoolean("OS", "RV_1", Not A_RV1.Checked)
            T_RV1.Enabled = Not A_RV1.Checked
        End If
    End Sub
    Private Sub T_RV1_Click(sender As System.Object, e As System.EventArgs) Handles T_RV1.Click

        ' While automatic control is selected, manual clicks send nothing.
        If A_RV1.Checked Then
        Else
            SendBoolean("OP", "RV_1", T_RV1.Checked)
        End If

    End Sub

    Private Sub A_RV2_Click(sender As System.Object, e As System.EventArgs) Handles A_RV2.Click

        If frmJALNODEXMain.ManualOverrideButton.Checked = False Then
        Else
            SendBoolean("OS", "RV_2", Not A_RV2.Checked)
            T_RV2.Enabled = Not A_RV2.Checked
        End If

    End Sub
    Private Sub T_RV2_Click(sender As System.Object, e As System.EventArgs) Handles T_RV2.Click

        If A_RV2.Checked Then
        Else
            SendBoolean("OP", "RV_2", T_RV2.Checked)
        End If

    End Sub
    Private Sub SC1_OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SC1_OverrideButton.Click
        ' Str puts a leading space before a non-negative number, so a timer index of 3 gives "WT
        ' 3 10". Models 18 and 5 also write SHORT_CYCLE_TIMER2, so the button sets both stage
        ' timers.
        PushComd("WT", "WT " & Str(STIMERS_E.SHORT_CYCLE_TIMER1) & " 10")
        If Unit_Model = 18 Or Unit_Model = 5 Then
            PushComd("WT", "WT " & Str(STIMERS_E.SHORT_CYCLE_TIMER2) & " 10")
        End If
    End Sub
    Private Sub SC2_OverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SC2_OverrideButton.Click
        ' Mirrors SC1 with the timer order swapped. On models 18 and 5 both timers still get 10.
        PushComd("WT", "WT " & Str(STIMERS_E.SHORT_CYCLE_TIMER2) & " 10")
        If Unit_Model = 18 Or Unit_Model = 5 Then
            PushComd("WT", "WT " & Str(STIMERS_E.SHORT_CYCLE_TIMER1) & " 10")
        End If
    End Sub
    Private Sub A_SOL2_Click(sender As System.Object, e As System.EventArgs) Handles A_SOL2.Click

        ' Unlike the RV handlers, the SOL_2 auto switch is not gated by ManualOverrideButton.
        SendBoolean("OS", "SOL_2", Not A_SOL2.Checked)
        T_SOL2.Enabled = Not A_SOL2.Checked
    End Sub
    Private Sub T_SOL2_Click(sender As System.Object, e As System.EventArgs) Handles T_SOL2.Click

        If A_SOL2.Checked Then
        Else
            SendBoolean("OP", "SOL_2", T_SOL2.Checked)
        End If
    End Sub
    Private Sub A_OutdoorTemp_Click(sender As System.Object, e As System.EventArgs) Handles A_OutdoorTemp.Click
        SendBoolean("OS", "HTS", Not A_OutdoorTemp.Checked)
    End Sub
    Private Sub OutdoorTemp_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OutdoorTemp.Validating
        ' Only a manually controlled outdoor temperature is sent. Values above 300 or below -100
        ' show a message and send nothing, and any value in range is sent as HTS.
        If Not A_OutdoorTemp.Checked Then
            If Val(OutdoorTemp.Text) > 300 Then
                MsgBox("Value out of Range(300 max)")
            ElseIf Val(OutdoorTemp.Text) < -100 Then
                MsgBox("Value out of Range(-100 min)")
            ElseIf Val(OutdoorTemp.Text) <= 300 Or Val(OutdoorTemp.Text) >= -100 Then
                SendFloat("OP", "HTS", OutdoorTemp.Text)
            End If
        End If
    End Sub
    Private Sub A_PWM_1_Click(sender As Object, e As System.EventArgs) Handles A_PWM_1.Click
        SendBoolean("OS", "PWM1", Not A_PWM_1.Checked)
    End Sub
    Private Sub A_PWM_1_CheckedChanged(sender As Object, e As System.EventArgs) Handles A_PWM_1.CheckedChanged
        ' Shows the auto state: the blue-on image with "Auto", otherwise the blue-off image with
        ' "Man".
        If A_PWM_1.Checked Then
            A_PWM_1.Image = BlueOn16.Image
            A_PWM_1.Text = "Auto"
        Else
            A_PWM_1.Image = BlueOff16.Image
            A_PWM_1.Text = "Man"
        End If
    End Sub
    Private Sub PWM_1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OutdoorFanSpeed.Validating
        ' The box is clamped to 0–100 before sending, so "150" becomes 100 and "-5" becomes 0. The
        ' value is sent only in manual mode and is then copied to the PWM_1 box on frmPWMChannels.
        If Val(OutdoorFanSpeed.Text) > 100 Then
            OutdoorFanSpeed.Text = 100
        ElseIf Val(OutdoorFanSpeed.Text) < 0 Then
            OutdoorFanSpeed.Text = 0
        End If
        If Not A_PWM_1.Checked Then
            SendFloat("OP", "PWM1", OutdoorFanSpeed.Text)
            frmPWMChannels.PWM_1.Text = OutdoorFanSpeed.Text
        End If
    End Sub
    Private Sub DefrostOverrideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OverrideDefrostButton.Click
        ' When obj(88).IntValue is 1, WAIT_TO_DEFROST_TIMER is set to 5. For any other value,
        ' DEFROST_TIMER is set to 32.
        If obj(88).IntValue = 1 Then
            PushComd("WT", "WT " & Str(STIMERS_E.WAIT_TO_DEFROST_TIMER) & " 5")
        Else
            PushComd("WT", "WT " & Str(STIMERS_E.DEFROST_TIMER) & " 32")
        End If
    End Sub
    Private Sub ForceDefrostButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ForceDefrostButton.Click
        PushComd("F", "F")
        ' If the history window is open, its refresh button is clicked so the list is reloaded
        ' after the forced defrost.
        If frmDefrostHistory.Visible Then frmDefrostHistory.RefreshButton.PerformClick()
    End Sub
    Private Sub DefrostHistoryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefrostHistoryButton.Click
        frmDefrostHistory.Show()
        frmDefrostHistory.BringToFront()
    End Sub
    Private Sub AuxOnlyTempDropBox_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles AuxOnlyTempDropBox.SelectionChangeCommitted
        Dim S As Short
        ' Each step down the list lowers the value by 4: S = 41 - 4 × index, so index 3 gives 29
        ' and index 12 gives -7. Any index outside 0–12, such as -1 with nothing selected, leaves
        ' S at 0.
        Select Case AuxOnlyTempDropBox.SelectedIndex
            Case 0
                S = 41
            Case 1
                S = 37
            Case 2
                S = 33
            Case 3
                S = 29
            Case 4
                S = 25
            Case 5
                S = 21
            Case 6
                S = 17
            Case 7
                S = 13
            Case 8
                S = 9
            Case 9
                S = 5
            Case 10
                S = 1
            Case 11
                S = -3
            Case 12
                S = -7
        End Select
        ChangeParameterValue(26, S)
        ' After parameter 26 is changed, the parameters are read back again.
        SendReadParameters()
    End Sub
End Class
