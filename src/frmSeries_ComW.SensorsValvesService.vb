' Drives manual overrides for the LPS, HPS and line-temperature sensors and the EEV and ESX
' positions, and runs the service-mode entry sequence. Each A_ checkbox Click sends an OS boolean.
' Each matching text box has a Validating handler that range-checks the entry and sends it as an
' OP or OT value, but only while its checkbox is clear. When the PRESSURE_INPUT_UNITS option bit
' is set, pressure and temperature entries are converted before sending. Service1_Mode and
' Service2_Mode write option and change-status bits, request a parameter read and preset the
' manual fields. The remaining handlers run one-shot delay timers, a water-valve timer command and
' red/black flashing.
Imports System.ComponentModel
Imports ALLETO.Module2
Imports ALLETO.General_Functions
Imports ALLETO.Gen2_Objects
Imports ALLETO.ErrorWarning_Events
Partial Public Class frmSeries_ComW
    Inherits Form

    ''' <summary>
    ''' OS gets the inverse of the auto checkbox, so OS is True exactly when LPS1_Validating is
    ''' allowed to send typed values.
    ''' </summary>
    Private Sub A_LPS1_Click(sender As Object, e As EventArgs) Handles A_LPS1.Click
        SendBoolean("OS", "LPS1", Not A_LPS1.Checked)
    End Sub

    ''' <summary>
    ''' Runs when LPS1 loses focus. Out-of-range input only shows a message box and sends nothing;
    ''' e.Cancel is never set, so focus still moves on.
    ''' </summary>
    Private Sub LPS1_Validating(sender As Object, e As CancelEventArgs) Handles LPS1.Validating
        Dim psig As UShort

        'ABORT IF IN AUTO MODE
        If Not A_LPS1.Checked Then
            ' With the unit bit set, the entry must be 0 to 2000 and is converted before sending.
            ' Otherwise it must be 0 to 300 and is sent as typed.
            If CheckBitParameter(OPTIONS_E.PRESSURE_INPUT_UNITS, OPTIONS_BITPOS.PRESSURE_INPUT_UNITS) Then
                'the received value is always in psig 14.7 offset
                If Val(LPS1.Text) > 2000 Then
                    MsgBox("Value out of Range(2000 max)")
                ElseIf Val(LPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                Else
                    If Val(LPS1.Text) <= 2000 Or Val(LPS1.Text) >= 0 Then

                        ' Divides by 6.89, subtracts 14.7, clamps negatives to 0 and rounds to a
                        ' whole UShort. For example, 2000 gives 290.28 - 14.7 = 275.58, sent as
                        ' 276, and 50 gives -7.44, clamped to 0.
                        psig = CUShort(Math.Max(0.0, Val(LPS1.Text) / 6.89 - 14.7))
                        SendFloat("OP", "LPS1", CStr(psig))
                    Else
                        Exit Sub
                    End If
                End If
            Else
                If Val(LPS1.Text) > 300 Then
                    MsgBox("Value out of Range(300 max)")
                ElseIf Val(LPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                Else
                    If Val(LPS1.Text) <= 300 Or Val(LPS1.Text) >= 0 Then

                        ' Sends the raw text, not the Val result. Val returns 0 for text with no
                        ' leading number, so such text passes the range check and is sent as
                        ' typed.
                        SendFloat("OP", "LPS1", LPS1.Text)
                    Else
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same inverse-flag rule as A_LPS1_Click, for HPS1.
    ''' </summary>
    Private Sub A_HPS1_Click(sender As Object, e As EventArgs) Handles A_HPS1.Click
        SendBoolean("OS", "HPS1", Not A_HPS1.Checked)
    End Sub

    ''' <summary>
    ''' Same pattern as LPS1_Validating, with limits of 4200 in the converted scale and 600
    ''' otherwise.
    ''' </summary>
    Private Sub HPS1_Validating(sender As Object, e As CancelEventArgs) Handles HPS1.Validating

        'ABORT IF IN AUTO MODE
        If Not A_HPS1.Checked Then
            If CheckBitParameter(OPTIONS_E.PRESSURE_INPUT_UNITS, OPTIONS_BITPOS.PRESSURE_INPUT_UNITS) Then
                'the received value is always in psig 14.7 offset
                If Val(HPS1.Text) > 4200 Then
                    MsgBox("Value out of Range(4200 max)")
                ElseIf Val(HPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                Else
                    If Val(HPS1.Text) <= 4200 Or Val(HPS1.Text) >= 0 Then


                        ' For example, 4200 / 6.89 = 609.58, minus 14.7 = 594.88, sent as 595,
                        ' just under the 600 limit of the unconverted branch.
                        Dim psig As UShort = CUShort(Math.Max(0.0, Val(HPS1.Text) / 6.89 - 14.7))
                        SendFloat("OP", "HPS1", CStr(psig))
                    Else
                        Exit Sub
                    End If
                End If
            Else
                If Val(HPS1.Text) > 600 Then
                    MsgBox("Value out of Range(600 max)")
                ElseIf Val(HPS1.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                Else
                    If Val(HPS1.Text) <= 600 Or Val(HPS1.Text) >= 0 Then

                        SendFloat("OP", "HPS1", HPS1.Text)
                    Else
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same inverse-flag rule for LPS2.
    ''' </summary>
    Private Sub A_LPS2_Click(sender As Object, e As EventArgs) Handles A_LPS2.Click
        SendBoolean("OS", "LPS2", Not A_LPS2.Checked)
    End Sub

    ''' <summary>
    ''' Mirrors LPS1_Validating for the LPS2 channel, with the same 2000 and 300 limits.
    ''' </summary>
    Private Sub LPS2_Validating(sender As Object, e As CancelEventArgs) Handles LPS2.Validating
        Dim psig As UShort

        'ABORT IF IN AUTO MODE
        If Not A_LPS2.Checked Then
            If CheckBitParameter(OPTIONS_E.PRESSURE_INPUT_UNITS, OPTIONS_BITPOS.PRESSURE_INPUT_UNITS) Then
                'the received value is always in psig 14.7 offset
                If Val(LPS2.Text) > 2000 Then
                    MsgBox("Value out of Range(2000 max)")
                ElseIf Val(LPS2.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                Else
                    If Val(LPS2.Text) <= 2000 And Val(LPS2.Text) >= 0 Then


                        ' For example, 1000 gives 145.14 - 14.7 = 130.44, sent as 130.
                        psig = CUShort(Math.Max(0.0, Val(LPS2.Text) / 6.89 - 14.7))
                        SendFloat("OP", "LPS2", CStr(psig))
                    Else
                        Exit Sub
                    End If
                End If
            Else
                If Val(LPS2.Text) > 300 Then
                    MsgBox("Value out of Range(300 max)")
                ElseIf Val(LPS2.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                Else
                    If Val(LPS2.Text) <= 300 And Val(LPS2.Text) >= 0 Then

                        SendFloat("OP", "LPS2", LPS2.Text)
                    Else
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same inverse-flag rule for HPS2.
    ''' </summary>
    Private Sub A_HPS2_Click(sender As Object, e As EventArgs) Handles A_HPS2.Click
        SendBoolean("OS", "HPS2", Not A_HPS2.Checked)
    End Sub

    ''' <summary>
    ''' Mirrors HPS1_Validating for HPS2, with the same 4200 and 600 limits.
    ''' </summary>
    Private Sub HPS2_Validating(sender As Object, e As CancelEventArgs) Handles HPS2.Validating

        'ABORT IF IN AUTO MODE
        If Not A_HPS2.Checked Then
            If CheckBitParameter(OPTIONS_E.PRESSURE_INPUT_UNITS, OPTIONS_BITPOS.PRESSURE_INPUT_UNITS) Then
                'the received value is always in psig 14.7 offset
                If Val(HPS2.Text) > 4200 Then
                    MsgBox("Value out of Range(4200 max)")
                ElseIf Val(HPS2.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                Else
                    If Val(HPS2.Text) <= 4200 And Val(HPS2.Text) >= 0 Then


                        ' For example, 700 gives 101.60 - 14.7 = 86.90, sent as 87.
                        Dim psig As UShort = CUShort(Math.Max(0.0, Val(HPS2.Text) / 6.89 - 14.7))
                        SendFloat("OP", "HPS2", CStr(psig))
                    Else
                        Exit Sub
                    End If
                End If
            Else
                If Val(HPS2.Text) > 600 Then
                    MsgBox("Value out of Range(600 max)")
                ElseIf Val(HPS2.Text) < 0 Then
                    MsgBox("Value out of Range(0 min)")
                Else
                    If Val(HPS2.Text) <= 600 And Val(HPS2.Text) >= 0 Then

                        SendFloat("OP", "HPS2", HPS2.Text)
                    Else
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles A_LINE_TEMP but sends under the TS1 object name, with the same inverse-flag rule as
    ''' the pressure checkboxes.
    ''' </summary>
    Private Sub A_TEMP_Click(sender As Object, e As EventArgs) Handles A_LINE_TEMP.Click
        SendBoolean("OS", "TS1", Not A_LINE_TEMP.Checked)
    End Sub

    ''' <summary>
    ''' The range is -250 to 250 in either unit mode and is checked before conversion. A converted
    ''' value can therefore reach 482 (250 * 9 / 5 + 32) or go as low as -418.
    ''' </summary>
    Private Sub VaporLineTemp1_Validating(sender As Object, e As CancelEventArgs) Handles VaporLineTemp1.Validating

        'ABORT IF IN AUTO MODE
        If Not A_LINE_TEMP.Checked Then
            If Val(VaporLineTemp1.Text) > 250 Then
                MsgBox("Value out of Range(250 max)")
            ElseIf Val(VaporLineTemp1.Text) < -250 Then
                MsgBox("Value out of Range(-250 min)")
            Else
                If Val(VaporLineTemp1.Text) <= 250 And Val(VaporLineTemp1.Text) >= -250 Then
                    ' The pressure-units option bit also selects the Celsius-to-Fahrenheit formula
                    ' here. With the bit clear, the text is sent unchanged.
                    If CheckBitParameter(OPTIONS_E.PRESSURE_INPUT_UNITS, OPTIONS_BITPOS.PRESSURE_INPUT_UNITS) Then
                        ' For example, 25 becomes 25 * 9 / 5 + 32 = 77. The result is narrowed to
                        ' Single before CStr formats it.
                        Dim degF As Single = CSng(Val(VaporLineTemp1.Text) * 9 / 5 + 32)
                        SendFloat("OP", "TS1", CStr(degF))
                    Else
                        SendFloat("OP", "TS1", VaporLineTemp1.Text)
                    End If
                Else
                    Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles A_LINE_TEMP2 and sends under TS2.
    ''' </summary>
    Private Sub A_TEMP2_Click(sender As Object, e As EventArgs) Handles A_LINE_TEMP2.Click
        SendBoolean("OS", "TS2", Not A_LINE_TEMP2.Checked)
    End Sub

    ''' <summary>
    ''' Mirrors VaporLineTemp1_Validating for TS2, with the same limits and conversion.
    ''' </summary>
    Private Sub VaporLineTemp2_Validating(sender As Object, e As CancelEventArgs) Handles VaporLineTemp2.Validating

        'ABORT IF IN AUTO MODE
        If Not A_LINE_TEMP2.Checked Then
            If Val(VaporLineTemp2.Text) > 250 Then
                MsgBox("Value out of Range(250 max)")
            ElseIf Val(VaporLineTemp2.Text) < -250 Then
                MsgBox("Value out of Range(-250 min)")
            Else
                If Val(VaporLineTemp2.Text) <= 250 And Val(VaporLineTemp2.Text) >= -250 Then
                    If CheckBitParameter(OPTIONS_E.PRESSURE_INPUT_UNITS, OPTIONS_BITPOS.PRESSURE_INPUT_UNITS) Then
                        Dim degF As Single = CSng(Val(VaporLineTemp2.Text) * 9 / 5 + 32)
                        SendFloat("OP", "TS2", CStr(degF))
                    Else
                        SendFloat("OP", "TS2", VaporLineTemp2.Text)
                    End If
                Else
                    Exit Sub
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Besides sending the OS flag, this preloads the manual box. Switching to manual shows the
    ''' current EEV1 position from the shared obj table; switching back to auto resets the box to 0.
    ''' </summary>
    Private Sub A_EEV1_Click(sender As Object, e As EventArgs) Handles A_EEV1.Click
        SendBoolean("OS", "EEV1_POS", Not A_EEV1.Checked)

        If Not A_EEV1.Checked Then
            ' FormatNumber with 0 digits rounds to a whole number, so 42.6 shows as 43.
            EEV1ManualPosition.Text = FormatNumber(obj(OBJECT_INDEX_E.EEV1_POS).SingleValue, 0)
        Else
            EEV1ManualPosition.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' The range is checked before the auto test, so an out-of-range entry warns even in auto mode.
    ''' Valid entries are sent under OT only in manual mode, and -1 is accepted as the lower bound.
    ''' </summary>
    Private Sub EEV1ManualPosition_Validating(sender As Object, e As CancelEventArgs) Handles EEV1ManualPosition.Validating
        'ABORT IF IN AUTO MODE
        If Val(EEV1ManualPosition.Text) > 100 Then
            MsgBox("Over Range(100 % max) ")
            Exit Sub
        ElseIf Val(EEV1ManualPosition.Text) < -1 Then
            MsgBox("Value out of Range(-1 min)")
            Exit Sub
        End If

        If A_EEV1.Checked Then
            Exit Sub
        End If

        ' Trim removes surrounding spaces; the text is not otherwise converted before sending.
        SendFloat("OT", "EEV1_POS", Trim(EEV1ManualPosition.Text))
    End Sub

    ''' <summary>
    ''' Same as A_EEV1_Click for EEV2 and its obj entry.
    ''' </summary>
    Private Sub A_EEV2_Click(sender As Object, e As EventArgs) Handles A_EEV2.Click
        SendBoolean("OS", "EEV2_POS", Not A_EEV2.Checked)

        If Not A_EEV2.Checked Then
            EEV2ManualPosition.Text = FormatNumber(obj(OBJECT_INDEX_E.EEV2_POS).SingleValue, 0)
        Else
            EEV2ManualPosition.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same checks and OT send as EEV1ManualPosition_Validating, for EEV2.
    ''' </summary>
    Private Sub EEV2ManualPosition_Validating(sender As Object, e As CancelEventArgs) Handles EEV2ManualPosition.Validating
        'ABORT IF IN AUTO MODE
        If Val(EEV2ManualPosition.Text) > 100 Then
            MsgBox("Over Range(100 % max) ")
            Exit Sub
        ElseIf Val(EEV2ManualPosition.Text) < -1 Then
            MsgBox("Value out of Range(-1 min)")
            Exit Sub
        End If

        If A_EEV2.Checked Then
            Exit Sub
        End If

        SendFloat("OT", "EEV2_POS", Trim(EEV2ManualPosition.Text))
    End Sub

    ''' <summary>
    ''' Same preload pattern as A_EEV1_Click, for ESX1.
    ''' </summary>
    Private Sub A_ESX1_Click(sender As Object, e As EventArgs) Handles A_ESX1.Click
        SendBoolean("OS", "ESX1_POS", Not A_ESX1.Checked)

        If Not A_ESX1.Checked Then
            ESX1ManualPosition.Text = FormatNumber(obj(OBJECT_INDEX_E.ESX1_POS).SingleValue, 0)
        Else
            ESX1ManualPosition.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Works like the EEV handlers, but after a send it also disables the box and starts
    ''' ESX1manTimer. That timer's Tick handler below only stops the timer.
    ''' </summary>
    Private Sub ESX1ManualPosition_Validating(sender As Object, e As CancelEventArgs) Handles ESX1ManualPosition.Validating

        'ABORT IF IN AUTO MODE
        If Val(ESX1ManualPosition.Text) > 100 Then
            MsgBox("Over Range(100 % max) ")
        ElseIf Val(ESX1ManualPosition.Text) < -1 Then
            MsgBox("Value out of Range(-1 min)")
        Else
            If A_ESX1.Checked Then
                Exit Sub
            End If
            SendFloat("OT", "ESX1_POS", Trim(ESX1ManualPosition.Text))
            ' Disabling the box prevents further edits after a send.
            ESX1ManualPosition.Enabled = False
            ESX1manTimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same preload pattern, for ESX2.
    ''' </summary>
    Private Sub A_ESX2_Click(sender As Object, e As EventArgs) Handles A_ESX2.Click
        SendBoolean("OS", "ESX2_POS", Not A_ESX2.Checked)

        If Not A_ESX2.Checked Then
            ESX2ManualPosition.Text = FormatNumber(obj(OBJECT_INDEX_E.ESX2_POS).SingleValue, 0)
        Else
            ESX2ManualPosition.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same as ESX1ManualPosition_Validating, for ESX2 and ESX2manTimer.
    ''' </summary>
    Private Sub ESX2ManualPosition_Validating(sender As Object, e As CancelEventArgs) Handles ESX2ManualPosition.Validating

        'ABORT IF IN AUTO MODE
        If Val(ESX2ManualPosition.Text) > 100 Then
            MsgBox("Over Range(100 % max) ")
        ElseIf Val(ESX2ManualPosition.Text) < -1 Then
            MsgBox("Value out of Range(-1 min)")
        Else
            If A_ESX2.Checked Then
                Exit Sub
            End If
            SendFloat("OT", "ESX2_POS", Trim(ESX2ManualPosition.Text))
            ESX2ManualPosition.Enabled = False
            ESX2manTimer.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same preload pattern, for ESX3.
    ''' </summary>
    Private Sub A_ESX3_Click(sender As Object, e As EventArgs) Handles A_ESX3.Click
        SendBoolean("OS", "ESX3_POS", Not A_ESX3.Checked)

        If Not A_ESX3.Checked Then
            ESX3ManualPosition.Text = FormatNumber(obj(OBJECT_INDEX_E.ESX3_POS).SingleValue, 0)
        Else
            ESX3ManualPosition.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same as ESX1ManualPosition_Validating, for ESX3 and ESX3manTimer.
    ''' </summary>
    Private Sub ESX3ManualPosition_Validating(sender As Object, e As CancelEventArgs) Handles ESX3ManualPosition.Validating

        'ABORT IF IN AUTO MODE
        If Val(ESX3ManualPosition.Text) > 100 Then
            MsgBox("Over Range(100 % max) ")
        ElseIf Val(ESX3ManualPosition.Text) < -1 Then
            MsgBox("Value out of Range(-1 min)")
        Else

            If A_ESX3.Checked Then
                Exit Sub
            End If
            SendFloat("OT", "ESX3_POS", Trim(ESX3ManualPosition.Text))
            ESX3ManualPosition.Enabled = False
            ESX3manTimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same preload pattern, for ESX4.
    ''' </summary>
    Private Sub A_ESX4_Click(sender As Object, e As EventArgs) Handles A_ESX4.Click
        SendBoolean("OS", "ESX4_POS", Not A_ESX4.Checked)

        If Not A_ESX4.Checked Then
            ESX4ManualPosition.Text = FormatNumber(obj(OBJECT_INDEX_E.ESX4_POS).SingleValue, 0)
        Else
            ESX4ManualPosition.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same as ESX1ManualPosition_Validating, for ESX4 and ESX4manTimer.
    ''' </summary>
    Private Sub ESX4ManualPosition_Validating(sender As Object, e As CancelEventArgs) Handles ESX4ManualPosition.Validating

        'ABORT IF IN AUTO MODE
        If Val(ESX4ManualPosition.Text) > 100 Then
            MsgBox("Over Range(100 % max) ")
        ElseIf Val(ESX4ManualPosition.Text) < -1 Then
            MsgBox("Value out of Range(-1 min)")
        Else
            If A_ESX4.Checked Then
                Exit Sub
            End If
            SendFloat("OT", "ESX4_POS", Trim(ESX4ManualPosition.Text))
            ESX4ManualPosition.Enabled = False
            ESX4manTimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Delegates to Service1_Mode, which is Public so callers outside the click can start the same
    ''' sequence.
    ''' </summary>
    Private Sub Service1_Click(sender As Object, e As EventArgs) Handles Service1Button.Click
        Service1_Mode()
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then sets the service-test option bits and clears the matching
    ''' change-status bits. It then requests a parameter read, disables stage controls on
    ''' frmDigitalOutputs and prefills the manual boxes with 100. Models 18, 21 and 5 cover both
    ''' circuits here; other models cover stage 1 only.
    ''' </summary>
    Public Sub Service1_Mode()
        Dim Msg As String, Style As MsgBoxStyle, Title As String
        Msg = "Are you sure you want to enter service mode?"     ' Define message.
        ' The style constants are summed into one MsgBoxStyle. Only OK and Cancel are offered, so
        ' any answer other than Cancel continues.
        Style = vbOKCancel + vbCritical + vbQuestion + vbDefaultButton1 + vbApplicationModal + vbMsgBoxSetForeground    ' Define buttons.
        Title = "Service Mode"    ' Define title.
        ' Display message.
        Dim Response = MsgBox(Msg, Style, Title)
        If Response = vbCancel Then    ' User chose No.
            Exit Sub
        End If
        ' For these three model numbers, both DO_TEST and DO_BOTH_CIRCUITS_TEST are set in this
        ' one call, covering the bits Service2_Mode would set.
        If (Unit_Model = 18) Or (Unit_Model = 21) Or (Unit_Model = 5) Then
            frmServicePopUp.ServiceMessage.Text = "Please wait, unit entering service mode... "
            frmServicePopUp.Show()
            Dim temp1 As UShort
            ' Each Set/Clear call returns the updated parameter word, and ChangeParameterValue
            ' writes it back. Because temp1 is reused, each result must be written before the next
            ' call overwrites it.
            temp1 = SetBitParameter(OPTIONS_E.DO_TEST, OPTIONS_BITPOS.DO_TEST)
            ChangeParameterValue(OPTIONS_E.DO_TEST, temp1)
            temp1 = ClearBitParameter(CHANGE_STATUS_E.SEND_SERVICE_PARAMETERS, CHANGE_STATUS_BITPOS.SEND_SERVICE_PARAMETERS)
            ChangeParameterValue(CHANGE_STATUS_E.SEND_SERVICE_PARAMETERS, temp1)
            temp1 = SetBitParameter(OPTIONS_E.DO_BOTH_CIRCUITS_TEST, OPTIONS_BITPOS.DO_BOTH_CIRCUITS_TEST)
            ChangeParameterValue(OPTIONS_E.DO_BOTH_CIRCUITS_TEST, temp1)
            temp1 = ClearBitParameter(CHANGE_STATUS_E.SEND_BOTH_CIRCUITS_PARAMETERS, CHANGE_STATUS_BITPOS.SEND_BOTH_CIRCUITS_PARAMETERS)
            ChangeParameterValue(CHANGE_STATUS_E.SEND_BOTH_CIRCUITS_PARAMETERS, temp1)
            ' Called only after all four parameter writes.
            SendReadParameters()
            Service1Button.Checked = False 'set service mode off
            Service2Button.Checked = False 'set service mode off
            frmDigitalOutputs.A_Stage1.Enabled = False
            frmDigitalOutputs.Stage1.Enabled = False
            frmDigitalOutputs.A_Stage2.Enabled = False
            frmDigitalOutputs.Stage2.Enabled = False
            ' Assigning Text does not raise Validating, so these 100 values are only shown. They
            ' are not sent until the user edits the box and leaves it.
            EEV1ManualPosition.Text = 100
            EEV2ManualPosition.Text = 100
            ' For each output, the OP value False is sent before the OS flag True.
            SendBoolean("OP", "SYSTEM_Y1A", False)
            SendBoolean("OS", "SYSTEM_Y1A", True)
            SendBoolean("OP", "SYSTEM_Y2A", False)
            SendBoolean("OS", "SYSTEM_Y2A", True)
            ReadyForService1 = False
        Else
            ' Stage-1-only path: it sets DO_TEST and clears SEND_SERVICE_PARAMETERS, leaves the
            ' both-circuit bits alone, and prefills EEV1, ESX1 and ESX3.
            frmServicePopUp.ServiceMessage.Text = "Please wait, Stage1 entering service mode... "
            frmServicePopUp.Show()
            Dim temp1 As UShort
            temp1 = SetBitParameter(OPTIONS_E.DO_TEST, OPTIONS_BITPOS.DO_TEST)
            ChangeParameterValue(OPTIONS_E.DO_TEST, temp1)
            temp1 = ClearBitParameter(CHANGE_STATUS_E.SEND_SERVICE_PARAMETERS, CHANGE_STATUS_BITPOS.SEND_SERVICE_PARAMETERS)
            ChangeParameterValue(CHANGE_STATUS_E.SEND_SERVICE_PARAMETERS, temp1)
            SendReadParameters()
            Service1Button.Checked = False 'set service mode off
            frmDigitalOutputs.A_Stage1.Enabled = False
            frmDigitalOutputs.Stage1.Enabled = False
            EEV1ManualPosition.Text = 100
            ESX1ManualPosition.Text = 100
            ESX3ManualPosition.Text = 100
            SendBoolean("OP", "SYSTEM_Y1A", False)
            SendBoolean("OS", "SYSTEM_Y1A", True)
            ' Unlike the both-circuit branch, this path clears ReadyForService2 as well as
            ' ReadyForService1.
            ReadyForService1 = False
            ReadyForService2 = False
        End If
    End Sub

    Private Sub Service2_Click(sender As Object, e As EventArgs) Handles Service2Button.Click
        Service2_Mode()
    End Sub
    ''' <summary>
    ''' Uses the same confirmation, then sets DO_BOTH_CIRCUITS_TEST, clears
    ''' SEND_BOTH_CIRCUITS_PARAMETERS and prefills EEV2, ESX2 and ESX4. No model check is made here.
    ''' </summary>
    Public Sub Service2_Mode()
        Dim Msg As String, Style As MsgBoxStyle, Title As String
        Msg = "Are you sure you want to enter service mode?"     ' Define message.
        Style = vbOKCancel + vbCritical + vbQuestion + vbDefaultButton1 + vbApplicationModal + vbMsgBoxSetForeground   ' Define buttons.
        Title = "Service Mode"    ' Define title.
        ' Display message.
        Dim Response = MsgBox(Msg, Style, Title)

        If Response = vbCancel Then    ' User chose No.
            Exit Sub
        End If
        frmServicePopUp.ServiceMessage.Text = "Please wait, Stage2 entering service mode... "
        frmServicePopUp.Show()
        Dim temp2 As UShort
        ' Same read-modify-write order as Service1_Mode: each returned word is written before
        ' temp2 is reused.
        temp2 = SetBitParameter(OPTIONS_E.DO_BOTH_CIRCUITS_TEST, OPTIONS_BITPOS.DO_BOTH_CIRCUITS_TEST)
        ChangeParameterValue(OPTIONS_E.DO_BOTH_CIRCUITS_TEST, temp2)
        temp2 = ClearBitParameter(CHANGE_STATUS_E.SEND_BOTH_CIRCUITS_PARAMETERS, CHANGE_STATUS_BITPOS.SEND_BOTH_CIRCUITS_PARAMETERS)
        ChangeParameterValue(CHANGE_STATUS_E.SEND_BOTH_CIRCUITS_PARAMETERS, temp2)
        SendReadParameters()
        Service2Button.Checked = False 'set service mode off
        frmDigitalOutputs.A_Stage2.Enabled = False
        frmDigitalOutputs.Stage2.Enabled = False
        SendBoolean("OP", "SYSTEM_Y2A", False)
        SendBoolean("OS", "SYSTEM_Y2A", True)
        EEV2ManualPosition.Text = 100
        ESX2ManualPosition.Text = 100
        ESX4ManualPosition.Text = 100
        ReadyForService2 = False
    End Sub

    ''' <summary>
    ''' Clears SkipUpdateForm. It has no Handles clause, so it runs only if added to a timer's Tick
    ''' with AddHandler.
    ''' </summary>
    Private Sub SkipUpdateTimer_Tick(sender As Object, e As EventArgs)
        SkipUpdateForm = False
    End Sub

    ''' <summary>
    ''' Restarts a 5-second one-shot; disabling before re-enabling resets the countdown. Repeated
    ''' calls within 5 seconds therefore give one read, 5 seconds after the last call.
    ''' </summary>
    Private Sub DelaySendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
        DelaySendReadParametersTimer.Interval = 5000 '5 seconds
        DelaySendReadParametersTimer.Enabled = True
    End Sub

    Private Sub DelaySendReadParametersTimer_Tick(sender As Object, e As EventArgs) Handles DelaySendReadParametersTimer.Tick
        ' Stopping the timer after the read makes each DelaySendReadParameters call produce a
        ' single read.
        SendReadParameters()
        DelaySendReadParametersTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Raises DelayObjectUpdateFlag for 5 seconds using the same restart pattern. For example,
    ''' calls at 0 s and 3 s keep the flag True until 8 s.
    ''' </summary>
    Private Sub DelayObjectUpdate()
        DelayObjectUpdateTimer.Enabled = False
        DelayObjectUpdateTimer.Interval = 5000 '5 seconds
        DelayObjectUpdateTimer.Enabled = True
        DelayObjectUpdateFlag = True
    End Sub

    Private Sub DelayObjectUpdateTimer_Tick(sender As Object, e As EventArgs) Handles DelayObjectUpdateTimer.Tick
        ' Drops the flag and stops the timer, so the flag stays False until DelayObjectUpdate runs
        ' again.
        DelayObjectUpdateFlag = False
        DelayObjectUpdateTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' One-shot: the first tick just stops the timer. The next three handlers do the same for ESX2
    ''' to ESX4.
    ''' </summary>
    Private Sub ESX1manTimer_Tick(sender As Object, e As EventArgs) Handles ESX1manTimer.Tick
        ESX1manTimer.Enabled = False
    End Sub

    Private Sub ESX2manTimer_Tick(sender As Object, e As EventArgs) Handles ESX2manTimer.Tick
        ESX2manTimer.Enabled = False
    End Sub

    Private Sub ESX3manTimer_Tick(sender As Object, e As EventArgs) Handles ESX3manTimer.Tick
        ESX3manTimer.Enabled = False
    End Sub

    Private Sub ESX4manTimer_Tick(sender As Object, e As EventArgs) Handles ESX4manTimer.Tick
        ESX4manTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Shared by LEDY1A and LEDY2A. It sends the command only when entry 29 of SysTimers is
    ''' positive.
    ''' </summary>
    Private Sub LEDY1A_DoubleClick(sender As Object, e As EventArgs) Handles LEDY1A.DoubleClick, LEDY2A.DoubleClick
        If CLng(SysTimers(29)) > 0 Then
            Dim PacketString As String
            ' Str pads non-negative numbers with a leading space, so an index of 7 would give "WT
            ' 7 6", with two spaces before the index.
            PacketString = "WT " + Str(STIMERS_E.WATER_VALVE_DELAY_TIMER) + " 6"
            PushComd("WT", PacketString)
        End If
    End Sub

    ''' <summary>
    ''' Reveals WV_OverrideButton, which stays visible until it is clicked.
    ''' </summary>
    Private Sub OperatingModeLED_DoubleClick(sender As Object, e As EventArgs) Handles OperatingModeLED.DoubleClick
        WV_OverrideButton.Visible = True
    End Sub

    ''' <summary>
    ''' Sends the same packet as the LED double-click but without the SysTimers check, then hides
    ''' itself.
    ''' </summary>
    Private Sub WV_OverrideButton_Click(sender As Object, e As EventArgs) Handles WV_OverrideButton.Click
        Dim PacketString As String
        PacketString = "WT " + Str(STIMERS_E.WATER_VALVE_DELAY_TIMER) + " 6"
        PushComd("WT", PacketString)
        WV_OverrideButton.Visible = False
    End Sub

    ''' <summary>
    ''' Stops the timer, toggles SC_Timer1, its label and SC1_OverrideButton between red and black,
    ''' then restarts it. The group flashes once per interval until something disables the timer. If
    ''' SC_Timer1's color is neither red nor black, no tick changes anything.
    ''' </summary>
    Private Sub SC1TimerFlash_Tick(sender As Object, e As EventArgs) Handles SC1TimerFlash.Tick
        SC1TimerFlash.Enabled = False

        If SC_Timer1.ForeColor = Color.Red Then
            SC_Timer1.ForeColor = Color.Black
            SC_Timer1Label.ForeColor = Color.Black
            SC1_OverrideButton.ForeColor = Color.Black
        ElseIf SC_Timer1.ForeColor = Color.Black Then
            SC_Timer1.ForeColor = Color.Red
            SC_Timer1Label.ForeColor = Color.Red
            SC1_OverrideButton.ForeColor = Color.Red
        End If

        SC1TimerFlash.Enabled = True

    End Sub

    ''' <summary>
    ''' Same flashing cycle for SC_Timer2, its label and SC2_OverrideButton.
    ''' </summary>
    Private Sub SC2TimerFlash_Tick(sender As Object, e As EventArgs) Handles SC2TimerFlash.Tick

        SC2TimerFlash.Enabled = False

        If SC_Timer2.ForeColor = Color.Red Then
            SC_Timer2.ForeColor = Color.Black
            SC_Timer2Label.ForeColor = Color.Black
            SC2_OverrideButton.ForeColor = Color.Black
        ElseIf SC_Timer2.ForeColor = Color.Black Then
            SC_Timer2.ForeColor = Color.Red
            SC_Timer2Label.ForeColor = Color.Red
            SC2_OverrideButton.ForeColor = Color.Red
        End If

        SC2TimerFlash.Enabled = True

    End Sub

End Class
