' Turns selections, check-box clicks and text entries on the configuration form into writes of
' numbered device parameters, either as whole values or as single bits of the packed words 6, 7,
' 8, 9 and 195. Each handler changes or tests bits with SetBitParameter, ClearBitParameter,
' ToggleBitParameter and CheckBitParameter, and passes the resulting word to ChangeParameterValue.
' It then calls SendReadParameters, except the discharge slider, which calls
' DelayChangeReadParameters on mouse release. Several handlers also queue probe rename and unit
' commands with PushComd. The eepromparameters array is the shared state: words are read back from
' it after bit changes, and later handlers test those bits, so a choice in one drop-down changes
' what another one does.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form
#Region "Checkbox Panel"

    ''' <summary>
    ''' CTS (index 0) zeroes parameters 11 and 10. ODT and OAT store their index in parameter 11.
    ''' Only when parameter 10 is still 0 do they set it, to 2 on a HYDRONIC model or to 1
    ''' otherwise; a nonzero parameter 10 is left as it is.
    ''' </summary>
    Private Sub ControlSourceHyd_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ControlSourceHydDropBox.SelectionChangeCommitted

        If ControlSourceHydDropBox.SelectedIndex = 0 Then 'CTS
            ChangeParameterValue(11, 0)
            ChangeParameterValue(10, 0)
        ElseIf ControlSourceHydDropBox.SelectedIndex = 1 Then 'ODT
            ChangeParameterValue(11, 1)
            'not in cooling only, set it to odt
            If eepromparameters(10) = 0 Then
                If eepromparameters(0) = MODEL_E.HYDRONIC Then
                    ChangeParameterValue(10, 2)
                Else
                    ChangeParameterValue(10, 1)
                End If
            End If
        ElseIf ControlSourceHydDropBox.SelectedIndex = 2 Then 'OAT
            ChangeParameterValue(11, 2)
            If eepromparameters(10) = 0 Then
                If eepromparameters(0) = MODEL_E.HYDRONIC Then
                    ChangeParameterValue(10, 2)
                Else
                    ChangeParameterValue(10, 1)
                End If
            End If
        End If
        ' Whatever source is chosen, the same reset follows. Bits 8, 1 and 6 of word 6 are
        ' cleared, bits 12 and 13 of word 7 are set, and bits 9 and 8 of word 9 are cleared. The
        ' Call forms discard the returned word, so each group is sent by passing the current
        ' eepromparameters entry to ChangeParameterValue.
        Call Module2.ClearBitParameter(6, 8) 'Air Side
        Call Module2.ClearBitParameter(6, 1) 'Tank Side
        Call Module2.ClearBitParameter(6, 6) 'Tank Type
        ChangeParameterValue(6, eepromparameters(6))
        Call Module2.SetBitParameter(7, 12) 'S_AUX
        Call Module2.SetBitParameter(7, 13) 'S_PUMP
        ChangeParameterValue(7, eepromparameters(7))
        Call Module2.ClearBitParameter(9, 9) 'T1
        Call Module2.ClearBitParameter(9, 8) 'T2
        ChangeParameterValue(9, (eepromparameters(9)))

        ' The button is unchecked before Manual_Override_Mode runs, so that routine sees manual
        ' override already off.
        If frmJALNODEXMain.ManualOverrideButton.Checked = True Then
            frmJALNODEXMain.ManualOverrideButton.Checked = False
            frmJALNODEXMain.Manual_Override_Mode()
        End If
        SendReadParameters()
    End Sub

    ''' <summary>
    ''' Index 1 sets bit 6 of word 6 and then picks one probe by bit 8 of word 6. When that bit is
    ''' set, AI4 gets multiplier 100 and offset 0, is renamed Cold_Tank(CTS), and bit 8 of word 9 is
    ''' set. When it is clear, AI5 gets the same scaling, is renamed Hot_Tank(HTS), and bit 9 of
    ''' word 9 is set. Any other index clears bits 6 and 1 of word 6 and bits 9 and 8 of word 9.
    ''' </summary>
    Private Sub JumperSetpointProbes_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetpointMethodDropBox.SelectionChangeCommitted
        Dim nt As Short

        If SetpointMethodDropBox.SelectedIndex = 1 Then 'setpoint is temp probe
            Call Module2.SetBitParameter(6, 6)
            If CheckBitParameter((6), (8)) Then  'Check to see if unit is in 2 pipe mode
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_MULT, 100) 'Multiplier 1.00, stored in hundredths
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_OFFSET, 0)
                ' Str puts a leading space before a non-negative number, so Trim keeps the object
                ' index single-spaced after the command letters, e.g. "WN 4 Cold_Tank(CTS)" if the
                ' index were 4.
                Call Module2.PushComd("WN", ("WN " + Trim(Str(OBJECT_INDEX_E.AI4)) + " Cold_Tank(CTS)"))
                Call Module2.PushComd("WU", ("WU " + Trim(Str(OBJECT_INDEX_E.AI4)) + " " + Str(UnitNames(3).Unit)))
                Call Module2.SetBitParameter(9, 8)
            Else
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_MULT, 100) 'Multiplier 1.00, stored in hundredths
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_OFFSET, 0)
                Call Module2.PushComd("WN", ("WN " + Trim(Str(OBJECT_INDEX_E.AI5)) + " Hot_Tank(HTS)"))
                Call Module2.PushComd("WU", ("WU " + Trim(Str(OBJECT_INDEX_E.AI5)) + " " + Str(UnitNames(3).Unit)))
                Call Module2.SetBitParameter(9, 9)
            End If

        Else

            Call Module2.ClearBitParameter(6, 6)

            Call Module2.ClearBitParameter(6, 1)
            Call Module2.ClearBitParameter(9, 9)
            Call Module2.ClearBitParameter(9, 8)
        End If

        ' Both words are sent in every case, since the bit calls above discard their results.
        ChangeParameterValue(6, eepromparameters(6))
        ChangeParameterValue(9, eepromparameters(9))

        SendReadParameters()


    End Sub

    ''' <summary>
    ''' Only bit 0 of word 6 changes: it is set for index 1 and cleared for any other index.
    ''' </summary>
    Private Sub JumperPriority_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles AirHydPriorityDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If AirHydPriorityDropBox.SelectedIndex = 1 Then
            nt = (SetBitParameter((6), (0)))
            ChangeParameterValue(6, nt)

        Else
            nt = ClearBitParameter((6), (0))
            ChangeParameterValue(6, nt)

        End If
        SendReadParameters()

    End Sub

    ''' <summary>
    ''' Index 1 sets bits 1 and 6 and clears bit 2 of word 6, sets bits 9 and 8 of word 9, and
    ''' renames AI4 and AI5 and sets their units. Any other index clears bit 1 of word 6, sets bit 9
    ''' and clears bit 8 of word 9, and queues no commands.
    ''' </summary>
    Private Sub JumperTanks_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumberOfTanksDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If NumberOfTanksDropBox.SelectedIndex = 1 Then

            nt = SetBitParameter((6), (1))
            ChangeParameterValue(6, nt)
            ' Each ChangeParameterValue here gets the word returned by the bit call before it, so
            ' word 6 can be written several times in one handler with its intermediate values.
            nt = SetBitParameter((6), (6))
            ChangeParameterValue(6, nt)
            Call SetBitParameter(9, 9)
            Call SetBitParameter(9, 8)

            nt = ClearBitParameter((6), (2))
            ChangeParameterValue(6, nt)

            Call Module2.PushComd("WN", ("WN " + Trim(Str(OBJECT_INDEX_E.AI4)) + " Cold_Tank(CTS)"))
            Call Module2.PushComd("WN", ("WN " + Trim(Str(OBJECT_INDEX_E.AI5)) + " Hot_Tank(HTS)"))

            Call Module2.PushComd("WU", ("WU " + Trim(Str(OBJECT_INDEX_E.AI4)) + " " + Str(UnitNames(3).Unit)))
            Call Module2.PushComd("WU", ("WU " + Trim(Str(OBJECT_INDEX_E.AI5)) + " " + Str(UnitNames(3).Unit)))
        Else
            nt = ClearBitParameter((6), (1))
            ChangeParameterValue(6, nt)
            Call SetBitParameter(9, 9)
            Call ClearBitParameter(9, 8)

        End If
        ChangeParameterValue(9, eepromparameters(9))


        ' For both tank counts, bit 13 of word 6 is cleared and bits 12 and 13 of word 7 are set.
        nt = ClearBitParameter((6), (13))
        ChangeParameterValue(6, nt)

        Call Module2.SetBitParameter(7, 12)
        Call Module2.SetBitParameter(7, 13)
        ChangeParameterValue(7, eepromparameters(7))

        SendReadParameters()


    End Sub

    ''' <summary>
    ''' Polarity here is the reverse of the handlers that set their bit on index 1: index 0 sets bit
    ''' 3 of word 7. Any other index clears the bit and also zeroes parameter 23.
    ''' </summary>
    Private Sub JumperS2_AUTO_A_TF_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles S2_AUTO_A_TFDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If S2_AUTO_A_TFDropBox.SelectedIndex = 0 Then
            nt = SetBitParameter((7), (3))
            ChangeParameterValue(7, nt)
        Else
            nt = ClearBitParameter((7), (3))
            ChangeParameterValue(7, nt)
            ChangeParameterValue(23, 0)
        End If
        SendReadParameters()
    End Sub

    ''' <summary>
    ''' Index 0 clears bit 10 of word 6; any other index sets it.
    ''' </summary>
    Private Sub JumperPC_Rejection_Mode_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PC_Rejection_ModeDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If PC_Rejection_ModeDropBox.SelectedIndex = 0 Then

            nt = ClearBitParameter((6), (10))
            ChangeParameterValue(6, nt)
        Else
            nt = SetBitParameter((6), (10))
            ChangeParameterValue(6, nt)
        End If

        SendReadParameters()

    End Sub

    ''' <summary>
    ''' Same pattern on bit 14 of word 6: index 0 clears it, any other index sets it.
    ''' </summary>
    Private Sub JumperY2CoolDisabledSelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles Y2CoolDisabledDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If Y2CoolDisabledDropBox.SelectedIndex = 0 Then
            nt = ClearBitParameter((6), (14))
            ChangeParameterValue(6, nt)
        Else
            nt = SetBitParameter((6), (14))
            ChangeParameterValue(6, nt)
        End If
        SendReadParameters()

    End Sub

    ''' <summary>
    ''' Index 1 sets bit 8 of word 6, which the setpoint-probe handler tests to choose AI4 over AI5.
    ''' Parameter 4 is written as 8 in both inner arms and in the Else branch, whatever parameter 3
    ''' holds.
    ''' </summary>
    Private Sub JumperHeatPumpChiller_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles HeatPumpChillerDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If HeatPumpChillerDropBox.SelectedIndex = 1 Then
            nt = SetBitParameter((6), (8))
            ChangeParameterValue(6, nt)
            If eepromparameters(3) = UNIT_TYPES_E.Heat_Pump Then
                ChangeParameterValue(4, 8) 'Change default setpoint to 8 (as a chiller)

            Else
                ChangeParameterValue(4, 8) 'Change default setpoint to 8 (as a chiller)
            End If


            ' When bit 6 of word 6 is set, AI4 is renamed and bit 8 of word 9 is set. Bits 2 and 9
            ' of word 9 are then cleared for every index-1 choice, whether or not bit 6 is set.
            If CheckBitParameter((6), (6)) Then 'Check if Tank Control Mode is Setpoints
                Module2.PushComd("WN", ("WN " + Trim(Str(OBJECT_INDEX_E.AI4)) + " Cold_Tank(CTS)"))
                Module2.PushComd("WU", ("WU " + Trim(Str(OBJECT_INDEX_E.AI4)) + " " + Str(UnitNames(3).Unit)))
                Call Module2.SetBitParameter(9, 8)
            End If
            Call ClearBitParameter((9), (2)) 'Disable Outdoor Sensor
            Call ClearBitParameter(9, 9) 'Disable T1
        Else
            nt = ClearBitParameter((6), (8))
            ChangeParameterValue(6, nt)
            ChangeParameterValue(4, 8) 'Change default setpoint to 8 (as a chiller)


            ' Here bit 6 of word 6 leads to the opposite choice: bit 9 of word 9 is set and bit 8
            ' is cleared.
            If CheckBitParameter((6), (6)) Then      'Check if Tank Control Mode is Setpoints
                Call Module2.SetBitParameter(9, 9)
                Call ClearBitParameter((9), (8)) 'Disable TT2


            End If
            ' Re-enables the outdoor sensor drop-down in this branch; nothing in this handler
            ' disables it.
            OutdoorTempSensorDropBox.Enabled = True
        End If

        ' Word 9 carries the bit changes whose Call results were discarded above. Parameter 30 is
        ' refreshed from the indoor fluid type drop-down, and word 8 is re-sent unchanged.
        ChangeParameterValue(9, eepromparameters(9))
        ChangeParameterValue(30, IndoorFluidTypeDropBox.SelectedIndex)
        ChangeParameterValue(8, eepromparameters(8))


        SendReadParameters()

    End Sub

    ''' <summary>
    ''' Index 0 sets bit 2 of word 9, the same bit that the chiller branch of the heat pump/chiller
    ''' handler clears.
    ''' </summary>
    Private Sub JumperOutdoorTempSensor_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutdoorTempSensorDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If OutdoorTempSensorDropBox.SelectedIndex = 0 Then
            nt = SetBitParameter((9), (2))
            ChangeParameterValue(9, nt)

        Else
            nt = ClearBitParameter((9), (2))
            ChangeParameterValue(9, nt)
        End If

        SendReadParameters()


    End Sub

    ''' <summary>
    ''' Index 0 sets bit 7 of word 7; other indexes clear it.
    ''' </summary>
    Private Sub JumperHYD_AUX_Defrost_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles HydAuxDefrostDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If HydAuxDefrostDropBox.SelectedIndex = 0 Then
            nt = SetBitParameter(7, 7)
            ChangeParameterValue(7, nt)
        Else
            nt = ClearBitParameter(7, 7)
            ChangeParameterValue(7, nt)
        End If

        SendReadParameters()


    End Sub

    ''' <summary>
    ''' Index 0 sets bit 11 of word 6; other indexes clear it.
    ''' </summary>
    Private Sub JumperSummerSetback_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles SummerSetbackDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If SummerSetbackDropBox.SelectedIndex = 0 Then
            nt = SetBitParameter(6, 11)
            ChangeParameterValue(6, nt)
        Else
            nt = ClearBitParameter(6, 11)
            ChangeParameterValue(6, nt)
        End If

        SendReadParameters()

    End Sub

    ''' <summary>
    ''' Index 0 clears bit 14 of word 7; other indexes set it.
    ''' </summary>
    Private Sub IndoorFanMotorDropBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndoorFanMotorDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If IndoorFanMotorDropBox.SelectedIndex = 0 Then
            nt = ClearBitParameter(7, 14)
            ChangeParameterValue(7, nt)
        Else
            nt = SetBitParameter(7, 14)
            ChangeParameterValue(7, nt)
        End If
        SendReadParameters()

    End Sub

    ''' <summary>
    ''' Index 0 clears bit 1 of word 7; other indexes set it.
    ''' </summary>
    Private Sub BuildingLoopDropBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuildingLoopDropBox.SelectionChangeCommitted
        Dim nt As UShort

        If BuildingLoopDropBox.SelectedIndex = 0 Then
            nt = ClearBitParameter(7, 1)
            ChangeParameterValue(7, nt)
        Else
            nt = SetBitParameter(7, 1)
            ChangeParameterValue(7, nt)
        End If
        SendReadParameters()
    End Sub

    Private Sub HYDHighTempLimitDropBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles HYDHighTempLimitDropBox.SelectionChangeCommitted
        Dim nt As UShort

        ' When parameter 0 is nonzero, parameter 71 is first set to 132 and then written again by
        ' the branch: 132 for index 0 and 142 otherwise. When parameter 0 is 0, parameter 71 is
        ' not touched.
        If eepromparameters(0) <> 0 Then ChangeParameterValue(71, 132)

        ' Index 0 clears bit 0 of word 7. Any other index sets it and shows a modal warning that
        ' must be closed before parameters are sent.
        If HYDHighTempLimitDropBox.SelectedIndex = 0 Then
            nt = (ClearBitParameter((7), (0)))
            ChangeParameterValue(7, nt)
            If eepromparameters(0) <> 0 Then ChangeParameterValue(71, 132)

        Else

            nt = (SetBitParameter((7), (0)))
            ChangeParameterValue(7, nt)
            If eepromparameters(0) <> 0 Then ChangeParameterValue(71, 142)

            Dim msg As String = "!!! WARNING !!! Hot Side Flow Rate must be reduced " & vbCr & _
                 "to increase the Delta T to a minimum of 15F (8C)" & vbCr & _
                 "Failing to do so may cause nuissance High Pressure Alarms."
            Dim style, response, title
            ' No button flag is added, so the box shows only OK, and its result is not read.
            style = VB.vbCritical + VB.vbQuestion + VB.vbMsgBoxSetForeground
            title = "High Setpoint Selection"
            MsgBox(msg, style, title)

        End If

        SendReadParameters()

    End Sub

    ''' <summary>
    ''' The click toggles the bit instead of copying the box's Checked state, so box and bit agree
    ''' only if they agreed before the click.
    ''' </summary>
    Private Sub Stage1EnableChkBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Stage1EnableChkBox.Click
        Stage1Enable()
    End Sub

    ''' <summary>
    ''' Toggles bit 8 of word 7. Except on the two pump pack models, bit 9 is then forced to match
    ''' bit 8, so turning stage 1 on or off does the same to stage 2. On those models bit 9 keeps
    ''' its own value.
    ''' </summary>
    Sub Stage1Enable()
        Dim nt As UShort

        nt = ToggleBitParameter((7), (8))
        ChangeParameterValue(7, nt)

        If eepromparameters(0) = MODEL_E.PUMP_PACK_PROBE Or eepromparameters(0) = MODEL_E.Pumppack_SINGLE_Tank Then '*!* no single stage pump pack
        Else
            If (CheckBitParameter(7, (8))) Then
                nt = SetBitParameter(7, 9)
                ChangeParameterValue(7, nt)

            Else
                nt = ClearBitParameter(7, 9)
                ChangeParameterValue(7, nt)
            End If

        End If

        ' Bit 10 of word 7 is recomputed as bit 8 OR bit 9. The ElseIf is the exact complement, so
        ' bit 10 is always either set or cleared. Example: stage 1 off and stage 2 on gives bit 10
        ' set.
        If CheckBitParameter(7, (8)) = True Or CheckBitParameter(7, (9)) = True Then
            nt = SetBitParameter(7, 10)
            ChangeParameterValue(7, nt)
        ElseIf CheckBitParameter(7, (8)) = False And CheckBitParameter(7, (9)) = False Then
            nt = ClearBitParameter(7, 10)
            ChangeParameterValue(7, nt)
        End If

        SendReadParameters()
    End Sub

    Private Sub Stage2EnableChkBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Stage2EnableChkBox.Click
        Stage2Enable()
    End Sub

    ''' <summary>
    ''' Toggles only bit 9 of word 7, then recomputes bit 10 the same way as Stage1Enable; bit 8 is
    ''' not touched.
    ''' </summary>
    Sub Stage2Enable()
        Dim nt As UShort

        nt = ToggleBitParameter((7), (9))
        ChangeParameterValue(7, nt)

        If CheckBitParameter(7, (8)) = True Or CheckBitParameter(7, (9)) = True Then
            nt = SetBitParameter(7, 10)
            ChangeParameterValue(7, nt)
        ElseIf CheckBitParameter(7, (8)) = False And CheckBitParameter(7, (9)) = False Then
            nt = ClearBitParameter(7, 10)
            ChangeParameterValue(7, nt)
        End If

        SendReadParameters()
    End Sub

    Private Sub OutdoorFluidType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutdoorFluidTypeDropBox.SelectionChangeCommitted
        ' Stores the list position, not the text, as parameter 32.
        ChangeParameterValue(32, OutdoorFluidTypeDropBox.SelectedIndex)
        SendReadParameters()
    End Sub

    Private Sub OutdoorFluidMix_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutdoorFluidMixDropBox.SelectionChangeCommitted
        ' Stores the selected item itself as parameter 33, so the value written is the entry's
        ' content rather than its position.
        ChangeParameterValue(33, OutdoorFluidMixDropBox.SelectedItem)
        SendReadParameters()
    End Sub

    Private Sub IndoorFluidType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndoorFluidTypeDropBox.SelectionChangeCommitted
        ChangeParameterValue(30, IndoorFluidTypeDropBox.SelectedIndex)
        SendReadParameters()
    End Sub

    Private Sub IndoorFluidMix_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndoorFluidMixDropBox.SelectionChangeCommitted
        ' Likewise parameter 31 takes the item, while parameter 30 takes the index.
        ChangeParameterValue(31, IndoorFluidMixDropBox.SelectedItem)
        SendReadParameters()
    End Sub
    ''' <summary>
    ''' Fires once when the mouse button is released on the control and calls
    ''' DelayChangeReadParameters instead of sending at once.
    ''' </summary>
    Public Sub DischargeControl_MouseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DischargeControl.MouseUp
        DelayChangeReadParameters()

    End Sub
    ''' <summary>
    ''' Sets the slider range from the refrigerant drop-down. Indexes 0 and 6 give 225 to 475, and
    ''' indexes 1 to 5, 7 and 8 give 150 to 350. Any other index, including -1 when nothing is
    ''' selected, falls back to 225 to 475.
    ''' </summary>
    Private Function SetDischargeControlLimits()
        Select Case RefrigerantTypeDropBox.SelectedIndex
            Case 0, 6
                'R12R, R134
                DischargeControl.Maximum = 475
                DischargeControl.Minimum = 225
            Case 1, 2, 3, 4, 5, 7, 8
                DischargeControl.Maximum = 350
                DischargeControl.Minimum = 150
            Case Else
                DischargeControl.Maximum = 475
                DischargeControl.Minimum = 225

        End Select


    End Function
#End Region

#Region "BACnet"

    Private Sub BACNetBaudrateDropBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles BACNetBaudrateDropBox.SelectionChangeCommitted
        ' Index 0 is replaced by 1 before storing, so parameter 128 is never written as 0. Setting
        ' SelectedIndex in code updates the display without raising this event again.
        If BACNetBaudrateDropBox.SelectedIndex = 0 Then BACNetBaudrateDropBox.SelectedIndex = 1
        ChangeParameterValue(128, BACNetBaudrateDropBox.SelectedIndex)
        SendReadParameters()
    End Sub

    Private Sub BACNetMaxInfoFramesDropBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles BACNetMaxInfoFramesDropBox.SelectionChangeCommitted
        ' Stores the selected item value, not its index, as parameter 88.
        ChangeParameterValue(88, BACNetMaxInfoFramesDropBox.SelectedItem)
        SendReadParameters()
    End Sub


    ''' <summary>
    ''' Shared by three text boxes. Enter is swallowed and triggers validation of the active
    ''' control, which runs its Validating handler; only Ser_YY then sends a Tab to move on.
    ''' </summary>
    Private Sub KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
      Ser_YY.KeyPress, MACAddress.KeyPress, InstanceNo.KeyPress
        ' "Handles" allows you to specify
        ' the event(s) for this procedure to handle.
        If CStr(e.KeyChar) = vbCr Then
            ' If you press Enter go to next field
            e.Handled = True
            Me.Validate()
            If sender Is Ser_YY Then System.Windows.Forms.SendKeys.Send(vbTab)
        End If

        ' Make sure the key pressed is a digit.
        If Not IsNumeric(e.KeyChar) And CStr(e.KeyChar) <> vbBack Then
            ' If either key check fails, then set e.handled
            ' to True. This tells VB not to process the 
            ' keystroke. Also, you can display a message box
            ' or something to tell the user that the key you
            ' pressed is not allowed.
            e.KeyChar = Chr(0)
            e.Handled = True

        End If

        '    If it is a number, let it echo to the screen.

    End Sub

    ''' <summary>
    ''' Uses the same digit filter as KeyPress1, but Enter always sends a Tab without calling
    ''' Validate first, and the form's TabIndex is also bumped.
    ''' </summary>
    Private Sub KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Ser_MM.KeyPress, Ser_Num.KeyPress
        ' "Handles" allows you to specify
        ' the event(s) for this procedure to handle.

        If CStr(e.KeyChar) = vbCr Then
            ' If you press Enter go to next field
            e.Handled = True
            Me.TabIndex += 1
            System.Windows.Forms.SendKeys.Send(vbTab)
        End If

        ' Make sure the key pressed is a digit.
        If Not IsNumeric(e.KeyChar) And CStr(e.KeyChar) <> vbBack Then
            ' If either key check fails, then set e.handled
            ' to True. This tells VB not to process the
            ' keystroke. Also, you can display a message box
            ' or something to tell the user that the key you
            ' pressed is not allowed.
            e.KeyChar = Chr(0)
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Builds two parameters from the three serial fields: the serial number as a signed 16-bit
    ''' value in parameter 83, and a month-year word in parameter 82.
    ''' </summary>
    Private Sub Ser_YY_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Ser_YY.Validating
        Dim signedSerial As Short
        Dim magnitude As Short
        Dim serialNumber As UShort

        If Not IsNumeric(Ser_YY.Text) Then Ser_YY.Text = "00"
        Trim(Ser_Num.Text)

        ' Ser_Num values from 1 to 65535 keep the same 16-bit pattern as a Short, so anything
        ' above 32767 becomes the value minus 65536. For example, 40000 gives 65536 - 40000 =
        ' 25536, then -25536. Zero, out-of-range or non-numeric text gives 0.
        If IsNumeric(Ser_Num.Text) Then
            If Ser_Num.Text > 0 And Ser_Num.Text <= 65535 Then
                serialNumber = Ser_Num.Text
                If serialNumber > 32767 Then
                    ' 32768 is handled separately because 65536 - 32768 = 32768 would not fit in
                    ' the Short magnitude; multiplying by -1 yields -32768 directly.
                    If serialNumber = 32768 Then
                        signedSerial = serialNumber * -1
                    Else
                        magnitude = 65536 - serialNumber
                        signedSerial = magnitude * -1
                    End If
                Else
                    signedSerial = serialNumber
                End If
            Else
                signedSerial = 0
            End If
        Else
            signedSerial = 0
        End If
        Ser_MM.Text = Trim(Ser_MM.Text)
        Ser_YY.Text = (Trim(Ser_YY.Text))
        Dim dateWord$
        ' A month of 1 to 12 is joined, as typed, after a leading 1 and before the year: month 5
        ' with year 23 gives "1523", and month 12 gives "11223". Without a valid month, "100" is
        ' prefixed, giving "10023". Int turns the string into the number written to parameter 82.
        If (IsNumeric(Ser_MM.Text) And (Val(Ser_MM.Text) > 0 And Val(Ser_MM.Text) < 13)) Then
            dateWord$ = "1" & Ser_MM.Text & Ser_YY.Text
        Else
            dateWord$ = "100" & Ser_YY.Text
        End If
        TabIndex = 600
        ChangeParameterValue(83, signedSerial)
        ChangeParameterValue(82, Int(dateWord$))
        SendReadParameters()

    End Sub

    ''' <summary>
    ''' Numeric text is clamped to 1 to 125 in the box itself before being written to parameter 127.
    ''' Non-numeric text writes nothing, but parameters are still sent.
    ''' </summary>
    Private Sub MACAdress_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles MACAddress.Validating
        If IsNumeric(MACAddress.Text) Then
            If (MACAddress.Text < 1) Then
                MACAddress.Text = 1
            ElseIf MACAddress.Text > 125 Then
                MACAddress.Text = 125

            End If


            ChangeParameterValue(127, MACAddress.Text)
        End If
        SendReadParameters()

    End Sub

    ''' <summary>
    ''' Clamps to 1 to 4194303, which fits in 22 bits, then splits the 32-bit value into two 16-bit
    ''' halves.
    ''' </summary>
    Private Sub InstanceNo_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles InstanceNo.Validating
        Dim word1 As Int16
        Dim word2 As Int16
        Dim theNumber As Integer
        If IsNumeric(InstanceNo.Text) Then
            If InstanceNo.Text < 1 Then
                InstanceNo.Text = 1
            ElseIf InstanceNo.Text > 4194303 Then
                InstanceNo.Text = 4194303
            End If
            theNumber = InstanceNo.Text
            ' On a little-endian machine, bytes 0-1 are the low half and bytes 2-3 the high half.
            ' Example: 70000 = 1 × 65536 + 4464, so parameter 129 gets 4464 and parameter 130 gets
            ' 1. A low half above 32767 comes out negative as Int16, e.g. 40000 gives -25536 with
            ' a high half of 0.
            Dim theBytes() As Byte = System.BitConverter.GetBytes(theNumber)
            word2 = System.BitConverter.ToInt16(theBytes, 0)
            word1 = System.BitConverter.ToInt16(theBytes, 2)
            ChangeParameterValue(130, word1)
            ChangeParameterValue(129, word2)

        End If
        SendReadParameters()


    End Sub

#End Region

#Region "PC Enables"

    'D.O.

    Private Sub PM1EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM1EnableButton.Click
        ' Each enable button flips one bit on every click, whatever state is shown. This one and
        ' the next three use word 8, bits 0 to 3.
        Dim nt As UShort

        nt = ToggleBitParameter(8, 0)
        ChangeParameterValue(8, nt)
        SendReadParameters()

    End Sub

    Private Sub PM2EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PM2EnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(8, 1)
        ChangeParameterValue(8, nt)
        SendReadParameters()
    End Sub

    Private Sub ODFLOEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ODFLOEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(8, 2)
        ChangeParameterValue(8, nt)
        SendReadParameters()

    End Sub

    Private Sub IDFLOEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IDFLOEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(8, 3)
        ChangeParameterValue(8, nt)
        SendReadParameters()

    End Sub

    'PWS

    Private Sub O_INEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O_INEnableButton.Click
        ' These input/output enables live in word 9: bits 6, 7, 4 and 5, in handler order.
        Dim nt As UShort

        nt = ToggleBitParameter(9, 6)
        ChangeParameterValue(9, nt)
        SendReadParameters()
    End Sub

    Private Sub O_OUTEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles O_OUTEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(9, 7)
        ChangeParameterValue(9, nt)
        SendReadParameters()
    End Sub

    Private Sub I_INEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I_INEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(9, 4)
        ChangeParameterValue(9, nt)
        SendReadParameters()

    End Sub

    Private Sub I_OUTEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I_OUTEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(9, 5)
        ChangeParameterValue(9, nt)
        SendReadParameters()
    End Sub

    'Capacity Limiting

    Private Sub CM1EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM1EnableButton.Click
        ' The capacity limiting and status enables toggle word 8, bits 4 to 7.
        Dim nt As UShort

        nt = ToggleBitParameter(8, 4)
        ChangeParameterValue(8, nt)
        SendReadParameters()

    End Sub

    Private Sub CM2EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CM2EnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(8, 5)
        ChangeParameterValue(8, nt)
        SendReadParameters()

    End Sub

    Private Sub C1StatusEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1StatusEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(8, 6)
        ChangeParameterValue(8, nt)
        SendReadParameters()

    End Sub

    Private Sub C2StatusEnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C2StatusEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(8, 7)
        ChangeParameterValue(8, nt)
        SendReadParameters()

    End Sub

    'Dual Temperature

    Private Sub DT1EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DT1EnableButton.Click
        ' The dual temperature enables toggle word 8, bits 10 and 11.
        Dim nt As UShort

        nt = ToggleBitParameter(8, 10)
        ChangeParameterValue(8, nt)
        SendReadParameters()

    End Sub

    Private Sub DT2EnableButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DT2EnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(8, 11)
        ChangeParameterValue(8, nt)
        SendReadParameters()
    End Sub


    'BACnet BAPISTAT4
    Private Sub BAPISTAT4EnableButton_Click(sender As System.Object, e As System.EventArgs) Handles BAPISTAT4EnableButton.Click
        ' Word 195 holds four enables toggled here and below: bit 0 for BAPISTAT4, then bits 1 to
        ' 3 for Wattnode, local EEV and remote EEV.
        Dim nt As UShort

        nt = ToggleBitParameter(195, 0)
        ChangeParameterValue(195, nt)
        SendReadParameters()
    End Sub

    Private Sub BAPISTAT4ConfigButton_Click(sender As System.Object, e As System.EventArgs) Handles BAPISTAT4ConfigButton.Click
        ' Simulates a click on a button of frmPoolRoomControl, so that form's Click handler does
        ' the configuration.
        frmPoolRoomControl.ConfigureBAPISTAT4Button.PerformClick()
    End Sub

    'Wattnode
    Private Sub WattnodeEnableButton_Click(sender As System.Object, e As System.EventArgs) Handles WattnodeEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(195, 1)
        ChangeParameterValue(195, nt)
        SendReadParameters()
    End Sub

    'Local EEV
    Private Sub LocalEEVEnableButton_Click(sender As System.Object, e As System.EventArgs) Handles LocalEEVEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(195, 2)
        ChangeParameterValue(195, nt)
        SendReadParameters()
    End Sub

    'Remote EEV
    Private Sub RemoteEEVEnableButton_Click(sender As System.Object, e As System.EventArgs) Handles RemoteEEVEnableButton.Click
        Dim nt As UShort

        nt = ToggleBitParameter(195, 3)
        ChangeParameterValue(195, nt)
        SendReadParameters()
    End Sub


#End Region

End Class
