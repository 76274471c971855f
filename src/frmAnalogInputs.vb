''' <summary>
''' Shows and edits six analog inputs, AI0 to AI5, each with a name, unit, multiplier and offset,
''' plus a live value and a raw value worked back from it. The AI_Edit toggle sets the mode. While
''' it is checked, UpdateForm reloads every editable field from the shared obj array and
''' eepromparameters, and the unit and selector handlers and key handling do nothing. While it is
''' unchecked, each field sends its change as it validates: names and units go to PushComd as WN/WU
''' command strings, and multipliers, offsets and the selector bits of parameter 84 go through
''' ChangeParameterValue followed by SendReadParameters. Typing sets SkipUpdateForm and starts
''' SkipUpdateTimer, so UpdateForm stops overwriting text until the timer ticks or Enter is pressed.
''' </summary>
Public Class frmAnalogInputs
    ''' <summary>
    ''' True while the user is typing in a field. UpdateForm returns at once while it is set, so the
    ''' text being entered is not replaced by the stored value. Enter or the next SkipUpdateTimer
    ''' tick clears it.
    ''' </summary>
    Dim SkipUpdateForm As Boolean
    ''' <summary>
    ''' Last ParameterChanged value that UpdateForm acted on. It starts at 0, so the enable/disable
    ''' block in UpdateForm first runs once ParameterChanged differs from 0.
    ''' </summary>
    Dim OldParameterChanged As UShort

    Private Sub frmAnalog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form opens as an MDI child of frmJALNODEXMain.
        Me.MdiParent = frmJALNODEXMain

        ' InitUnitNames fills UnitNames. The loop copies at most 20 names into all six unit boxes
        ' and stops at the first missing name. Item position therefore equals the UnitNames index,
        ' which the Units_Validating handlers rely on when they read UnitNames(SelectedIndex).
        InitUnitNames()
        For index As UShort = 0 To 19
            Dim unitName = UnitNames(index).name
            If unitName = Nothing Then Exit For

            AI0_Units.Items.Add(unitName)
            AI1_Units.Items.Add(unitName)
            AI2_Units.Items.Add(unitName)
            AI3_Units.Items.Add(unitName)
            AI4_Units.Items.Add(unitName)
            AI5_Units.Items.Add(unitName)
        Next

        ' Starts in view mode, so UpdateForm fills the fields and the guarded write handlers stay
        ' inactive.
        AI_Edit.Checked = True


        ' Requests the name of every input, then (from the RU lines) every unit. Trim strips the
        ' leading space that Str gives a non-negative number: Str(5) is " 5", so the command
        ' becomes "RN 5".
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI0)))
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI1)))
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI2)))
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI3)))
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI4)))
        PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI5)))

        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI0)))
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI1)))
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI2)))
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI3)))
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI4)))
        PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI5)))

        ' A word with all 16 bits set is replaced by 0, so the selector handlers that set or clear
        ' single bits in parameter 84 start from a cleared word.
        If (eepromparameters(84)) = &HFFFF Then eepromparameters(84) = 0
    End Sub

    Private Sub AI_Edit_Click(sender As Object, e As EventArgs) Handles AI_Edit.Click

        ' Checked means view mode: the button reads EDIT and names and units are requested again
        ' so UpdateForm can refresh the fields. Unchecked means the fields are open for editing
        ' and the button reads SAVE. Values are written as each field validates, so this handler
        ' itself sends no writes.
        If AI_Edit.Checked = True Then
            AI_Edit.Image = BlueOn16.Image
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI0)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI1)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI2)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI3)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI4)))
            PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI5)))

            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI0)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI1)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI2)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI3)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI4)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI5)))
            AI_Edit.Text = "EDIT"
            InstructionLabel.Text = "Click on EDIT to make changes."
        Else
            AI_Edit.Image = BlueOff16.Image
            AI_Edit.Text = "SAVE"
            InstructionLabel.Text = "Click on SAVE to save changes."
        End If
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    '                                          Common Functions
    '------------------------------------------------------------------------------------------------------------------
    Private Sub Analog_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AI0_Name.KeyPress, AI1_Name.KeyPress, AI2_Name.KeyPress, AI3_Name.KeyPress,
        AI4_Name.KeyPress, AI5_Name.KeyPress, AI0_Mult.KeyPress, AI1_Mult.KeyPress, AI2_Mult.KeyPress, AI3_Mult.KeyPress, AI4_Mult.KeyPress, AI5_Mult.KeyPress, AI0_Offset.KeyPress,
        AI1_Offset.KeyPress, AI2_Offset.KeyPress, AI3_Offset.KeyPress, AI4_Offset.KeyPress, AI5_Offset.KeyPress

        ' In view mode, key presses are left alone and no refresh pause is started.
        If AI_Edit.Checked = True Then Exit Sub

        ' Pauses UpdateForm so the next refresh does not overwrite what is being typed. The timer
        ' ends the pause if Enter never comes.
        SkipUpdateForm = True
        SkipUpdateTimer.Enabled = True

        ' Enter runs Validate, which fires the focused field's Validating handler and sends its
        ' value at once. Handled keeps the carriage return out of the text box, and refreshes
        ' resume immediately.
        If e.KeyChar = vbCr Then
            Me.Validate()
            e.Handled = True
            SkipUpdateForm = False
            SkipUpdateTimer.Enabled = False
        Else
            ' Spaces become underscores, so the name sent after the index in the space-separated
            ' WN command holds no spaces.
            If e.KeyChar = " " Then
                e.KeyChar = "_"
            ElseIf e.KeyChar = "." Then
                e.KeyChar = e.KeyChar 'decimal point is allowed when entering analog inputs
            ElseIf e.KeyChar = vbBack Then  'backspace is allowed
                e.KeyChar = e.KeyChar        'No action
            ElseIf e.KeyChar = "-" Then
                e.KeyChar = e.KeyChar
            End If
        End If

    End Sub

    ''' <summary>
    ''' An offset is stored in hundredths as a signed 16-bit parameter. One that does not fit shows
    ''' a message and gives False, and the caller sends nothing.
    ''' </summary>
    Private Function OffsetFits(ByVal box As TextBox) As Boolean
        ' Worked limits: 327.67 gives 32767 and passes, while 327.68 gives 32768 and fails. On the
        ' low side, -327.68 passes and -327.69 fails. The callers' 500 cap comes first, so values
        ' from 327.68 to 500 are stopped here. Text that Val cannot read counts as 0 and passes.
        If Val(box.Text) * 100 < Int16.MinValue Or Val(box.Text) * 100 > Int16.MaxValue Then
            MsgBox("Offset out of range")
            Return False
        End If
        Return True
    End Function

    '------------------------------------------------------------------------------------------------------------------
    '                                          AI0
    '------------------------------------------------------------------------------------------------------------------
    Private Sub AI0_Name_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI0_Name.Validating
        ' A name of 16 characters passes; 17 or more shows the message and sends nothing.
        If Val(AI0_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")
            Exit Sub

        End If
        ' Sends "WN <index> <name>" with outer blanks trimmed from the name.
        PushComd("WN", "WN " + Trim(Str(OBJECT_INDEX_E.AI0)) + " " + Trim(AI0_Name.Text))
    End Sub

    Private Sub AI0_Mult_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI0_Mult.Validating

        ' Values above 500 are refused; 500 itself passes and is written as 50000.
        If Val(AI0_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        ' Zero is swapped for 1 before scaling, so 100 is written instead of 0.
        If Val(AI0_Mult.Text) = 0 Then
            MsgBox("Multiplier must not be 0, changing value to 1")
            AI0_Mult.Text = "1"
        End If

        ' Multipliers are stored in hundredths: "2.5" becomes 250. Every write in this form pairs
        ' ChangeParameterValue with SendReadParameters, so keep that pair together when adding
        ' fields.
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_0_MULT, Val(AI0_Mult.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI0_Offset_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI0_Offset.Validating
        ' Holds the scaled offset as a signed 16-bit value, for example "-1.25" becomes -125.
        Dim offset As Int16

        ' First gate, at 500; OffsetFits then applies the 16-bit limit.
        If Val(AI0_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Not OffsetFits(AI0_Offset) Then Exit Sub
        ' Val gives a Double, and assigning it to Int16 rounds to the nearest whole hundredth.
        offset = Val(AI0_Offset.Text) * 100
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_0_OFFSET, offset)
        SendReadParameters()
    End Sub

    Private Sub AI0_Units_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI0_Units.Validating

        ' UpdateForm sets SelectedIndex while in view mode, and this guard keeps those changes
        ' from being written back.
        If AI_Edit.Checked = True Then Exit Sub

        ' The unit is stored in obj before the WU command, so UpdateForm formats the value with
        ' the new unit straight away.
        obj(OBJECT_INDEX_E.AI0).unit = UnitNames(AI0_Units.SelectedIndex).Unit
        PushComd("WU", "WU " + Trim(Str(OBJECT_INDEX_E.AI0)) + " " + Str(UnitNames(AI0_Units.SelectedIndex).Unit))
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    '                                          AI1
    '------------------------------------------------------------------------------------------------------------------
    Private Sub AI1_Name_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI1_Name.Validating
        ' Same 16-character limit as AI0's name.
        If Val(AI1_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")
            Exit Sub

        End If
        ' Sends "WN <index> <name>" for AI1.
        PushComd("WN", "WN " + Trim(Str(OBJECT_INDEX_E.AI1)) + " " + Trim(AI1_Name.Text))
    End Sub

    Private Sub AI1_Mult_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI1_Mult.Validating

        ' Same 500 cap as AI0's multiplier.
        If Val(AI1_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        ' Zero is replaced by 1 before scaling.
        If Val(AI1_Mult.Text) = 0 Then
            MsgBox("Multiplier must not be 0, changing value to 1")
            AI1_Mult.Text = "1"
        End If

        ' Written in hundredths, for example 1.5 becomes 150.
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_MULT, Val(AI1_Mult.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI1_Offset_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI1_Offset.Validating

        ' First gate at 500, then OffsetFits applies the 16-bit limit.
        If Val(AI1_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Not OffsetFits(AI1_Offset) Then Exit Sub
        ' The scaled value is passed straight to ChangeParameterValue, for example -0.5 becomes
        ' -50.
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, Val(AI1_Offset.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI1_Units_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI1_Units.Validating

        ' Skips writes while UpdateForm drives the selection in view mode.
        If AI_Edit.Checked = True Then Exit Sub

        ' The local unit is updated first, so the next refresh formats AI1 with the new unit.
        obj(OBJECT_INDEX_E.AI1).unit = UnitNames(AI1_Units.SelectedIndex).Unit
        PushComd("WU", "WU " + Trim(Str(OBJECT_INDEX_E.AI1)) + " " + Str(UnitNames(AI1_Units.SelectedIndex).Unit))
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    '                                          AI2
    '------------------------------------------------------------------------------------------------------------------
    Private Sub AI2_Name_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI2_Name.Validating
        ' Same 16-character limit as the other names.
        If Val(AI2_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")
            Exit Sub

        End If
        PushComd("WN", "WN " + Trim(Str(OBJECT_INDEX_E.AI2)) + " " + Trim(AI2_Name.Text))
    End Sub

    Private Sub AI2_Mult_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI2_Mult.Validating
        ' Same 500 cap as the other multipliers.
        If Val(AI2_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Val(AI2_Mult.Text) = 0 Then
            MsgBox("Multiplier must not be 0, changing value to 1")
            AI2_Mult.Text = "1"
        End If

        ' Written in hundredths.
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, Val(AI2_Mult.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI2_Offset_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI2_Offset.Validating
        ' First gate at 500, then OffsetFits checks the 16-bit limit.
        If Val(AI2_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Not OffsetFits(AI2_Offset) Then Exit Sub
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, Val(AI2_Offset.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI2_Units_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI2_Units.Validating

        ' View-mode guard against UpdateForm's own selection changes.
        If AI_Edit.Checked = True Then Exit Sub

        ' For AI2, only the unit is written; the multiplier and offset are left as they are.
        obj(OBJECT_INDEX_E.AI2).unit = UnitNames(AI2_Units.SelectedIndex).Unit
        PushComd("WU", "WU " + Trim(Str(OBJECT_INDEX_E.AI2)) + " " + Str(UnitNames(AI2_Units.SelectedIndex).Unit))

    End Sub

    Private Sub AI2_10K_SELbox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AI2_10K_SELbox.SelectedIndexChanged
        ' UpdateForm sets this box to -1, 0 or 1 while in view mode, and this guard stops those
        ' changes from writing to the device.
        If AI_Edit.Checked = True Then Exit Sub
        ' Index 0 clears AI2's bit in parameter 84, and any other index sets it.
        If AI2_10K_SELbox.SelectedIndex = 0 Then
            ClearBitParameter(84, AI2_10K_SEL)
        Else
            SetBitParameter(84, AI2_10K_SEL)
        End If

        ' Writes the whole word, so the other channels' bits in parameter 84 are sent again
        ' unchanged along with this one.
        ChangeParameterValue(84, eepromparameters(84))
        SendReadParameters()
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    '                                          AI3
    '------------------------------------------------------------------------------------------------------------------
    Private Sub AI3_Name_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI3_Name.Validating
        ' Same 16-character name limit.
        If Val(AI3_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")
            Exit Sub

        End If
        PushComd("WN", "WN " + Trim(Str(OBJECT_INDEX_E.AI3)) + " " + Trim(AI3_Name.Text))
    End Sub

    Private Sub AI3_Mult_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI3_Mult.Validating
        ' Same 500 cap.
        If Val(AI3_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Val(AI3_Mult.Text) = 0 Then
            MsgBox("Multiplier must not be 0, changing value to 1")
            AI3_Mult.Text = "1"
        End If

        ' Written in hundredths.
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_MULT, Val(AI3_Mult.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI3_Offset_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI3_Offset.Validating
        ' First gate at 500, then the 16-bit check.
        If Val(AI3_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Not OffsetFits(AI3_Offset) Then Exit Sub
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_OFFSET, Val(AI3_Offset.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI3_Units_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI3_Units.Validating

        ' View-mode guard against UpdateForm's own selection changes.
        If AI_Edit.Checked = True Then Exit Sub

        obj(OBJECT_INDEX_E.AI3).unit = UnitNames(AI3_Units.SelectedIndex).Unit
        ' For units 62 and 64, the multiplier is forced to 100 (1.00) and the offset to 0 before
        ' the unit itself is sent, so the scaling is reset.
        If obj(OBJECT_INDEX_E.AI3).unit = 62 Or obj(OBJECT_INDEX_E.AI3).unit = 64 Then
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_MULT, 100)
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_OFFSET, 0)
            SendReadParameters()
        End If
        PushComd("WU", "WU " + Trim(Str(OBJECT_INDEX_E.AI3)) + " " + Str(UnitNames(AI3_Units.SelectedIndex).Unit))

    End Sub

    ''' <summary>
    ''' View-mode guard; index 0 clears AI3's bit in parameter 84, and any other index sets it.
    ''' </summary>
    Private Sub AI3_10K_SELbox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AI3_10K_SELbox.SelectedIndexChanged
        If AI_Edit.Checked = True Then Exit Sub
        If AI3_10K_SELbox.SelectedIndex = 0 Then
            ClearBitParameter(84, AI3_10K_SEL)
        Else
            SetBitParameter(84, AI3_10K_SEL)
        End If

        ' Sends the full word, which carries every channel's bit.
        ChangeParameterValue(84, eepromparameters(84))
        SendReadParameters()
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    '                                          AI4
    '------------------------------------------------------------------------------------------------------------------
    Private Sub AI4_Name_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI4_Name.Validating
        ' Same 16-character name limit.
        If Val(AI4_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")
            Exit Sub

        End If
        PushComd("WN", "WN " + Trim(Str(OBJECT_INDEX_E.AI4)) + " " + Trim(AI4_Name.Text))
    End Sub

    Private Sub AI4_Mult_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI4_Mult.Validating

        ' Same 500 cap.
        If Val(AI4_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Val(AI4_Mult.Text) = 0 Then
            MsgBox("Multiplier must not be 0, changing value to 1")
            AI4_Mult.Text = "1"
        End If

        ' Written in hundredths.
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_MULT, Val(AI4_Mult.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI4_Offset_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI4_Offset.Validating
        ' First gate at 500, then the 16-bit check.
        If Val(AI4_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Not OffsetFits(AI4_Offset) Then Exit Sub
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_OFFSET, Val(AI4_Offset.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI4_Units_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI4_Units.Validating

        If AI_Edit.Checked = True Then Exit Sub

        ' Stores the unit; units 62 and 64 then reset the multiplier to 100 and the offset to 0,
        ' as for AI3.
        obj(OBJECT_INDEX_E.AI4).unit = UnitNames(AI4_Units.SelectedIndex).Unit
        If obj(OBJECT_INDEX_E.AI4).unit = 62 Or obj(OBJECT_INDEX_E.AI4).unit = 64 Then
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_MULT, 100)
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_4_OFFSET, 0)
            SendReadParameters()
        End If
        PushComd("WU", "WU " + Trim(Str(OBJECT_INDEX_E.AI4)) + " " + Str(UnitNames(AI4_Units.SelectedIndex).Unit))

    End Sub

    ''' <summary>
    ''' View-mode guard, then AI4's bit in parameter 84 follows the box: index 0 clears it, and any
    ''' other index sets it.
    ''' </summary>
    Private Sub AI4_10K_SELbox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AI4_10K_SELbox.SelectedIndexChanged
        If AI_Edit.Checked = True Then Exit Sub
        If AI4_10K_SELbox.SelectedIndex = 0 Then
            ClearBitParameter(84, AI4_10K_SEL)
        Else
            SetBitParameter(84, AI4_10K_SEL)
        End If

        ' Sends the full word with every channel's bit.
        ChangeParameterValue(84, eepromparameters(84))
        SendReadParameters()
    End Sub

    '------------------------------------------------------------------------------------------------------------------
    '                                          AI5
    '------------------------------------------------------------------------------------------------------------------
    Private Sub AI5_Name_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI5_Name.Validating
        ' Same 16-character name limit.
        If Val(AI5_Name.TextLength) > 16 Then
            MsgBox("Name limited to 16 characters)")
            Exit Sub

        End If
        PushComd("WN", "WN " + Trim(Str(OBJECT_INDEX_E.AI5)) + " " + Trim(AI5_Name.Text))
    End Sub

    Private Sub AI5_Mult_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI5_Mult.Validating
        ' Same 500 cap.
        If Val(AI5_Mult.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Val(AI5_Mult.Text) = 0 Then
            MsgBox("Multiplier must not be 0, changing value to 1")
            AI5_Mult.Text = "1"
        End If

        ' Written in hundredths.
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_MULT, Val(AI5_Mult.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI5_Offset_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI5_Offset.Validating

        ' First gate at 500, then the 16-bit check.
        If Val(AI5_Offset.Text) > 500 Then
            MsgBox("Multiplier out of Range(500 max)")
            Exit Sub
        End If

        If Not OffsetFits(AI5_Offset) Then Exit Sub
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_OFFSET, Val(AI5_Offset.Text) * 100)
        SendReadParameters()
    End Sub

    Private Sub AI5_Units_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles AI5_Units.Validating

        If AI_Edit.Checked = True Then Exit Sub

        ' Stores the unit; units 62 and 64 reset the multiplier and offset before the WU command,
        ' as for AI3 and AI4.
        obj(OBJECT_INDEX_E.AI5).unit = UnitNames(AI5_Units.SelectedIndex).Unit
        If obj(OBJECT_INDEX_E.AI5).unit = 62 Or obj(OBJECT_INDEX_E.AI5).unit = 64 Then
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_MULT, 100)
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_5_OFFSET, 0)
            SendReadParameters()
        End If
        PushComd("WU", "WU " + Trim(Str(OBJECT_INDEX_E.AI5)) + " " + Str(UnitNames(AI5_Units.SelectedIndex).Unit))

    End Sub

    ''' <summary>
    ''' View-mode guard, then AI5's bit in parameter 84 follows the box.
    ''' </summary>
    Private Sub AI5_10K_SELbox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles AI5_10K_SELbox.SelectedIndexChanged
        If AI_Edit.Checked = True Then Exit Sub
        If AI5_10K_SELbox.SelectedIndex = 0 Then
            ClearBitParameter(84, AI5_10K_SEL)
        Else
            SetBitParameter(84, AI5_10K_SEL)
        End If

        ' Sends the full word.
        ChangeParameterValue(84, eepromparameters(84))
        SendReadParameters()
    End Sub

    Public Sub UpdateForm()
        ' Does nothing while the user is typing.
        If SkipUpdateForm = True Then Exit Sub

        ' Editable fields are reloaded only in view mode, while the value and raw text are
        ' refreshed in both modes.
        If AI_Edit.Checked = True Then
            AI0_Name.Text = obj(56).devName
            ' The stored multiplier is in hundredths, so 250 shows as "2.50".
            AI0_Mult.Text = FormatNumber((eepromparameters(PARAMETERS_INDEX_E.ADD_AI_0_MULT)) / 100, 2)
            AI0_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_0_OFFSET, 100), 2)
            ' GetUnitIndex turns the stored unit code back into a list position. Setting
            ' SelectedIndex here does not write anything, because the Units_Validating guard
            ' checks AI_Edit.
            AI0_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI0).unit)
        End If
        AI0_Value.Text = FormatNumber(obj(56).SingleValue, 2)

        ' Raw is the live value worked back through the scaling: (value - offset) / mult. With an
        ' offset of 2.5 and a multiplier of 2, a value of 12.5 shows raw 5.000.
        Dim offset As Single = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_0_OFFSET, 100)
        Dim mult As Single = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_0_MULT, 100)
        Dim value As Single = obj(56).SingleValue - offset
        value = value / mult
        AI0_Raw.Text = FormatNumber(value, 3)

        If AI_Edit.Checked = True Then
            AI1_Name.Text = obj(57).devName
            AI1_Mult.Text = FormatNumber((eepromparameters(PARAMETERS_INDEX_E.ADD_AI_1_MULT)) / 100, 2)
            AI1_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, 100), 2)
            AI1_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI1).unit)
        End If

        AI1_Value.Text = FormatNumber(obj(57).SingleValue, 2)

        ' Same raw calculation for AI1.
        offset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, 100)
        mult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_1_MULT, 100)
        value = obj(57).SingleValue - offset
        value = value / mult
        AI1_Raw.Text = FormatNumber(value, 3)

        If AI_Edit.Checked = True Then
            AI2_Name.Text = obj(58).devName
            AI2_Mult.Text = FormatNumber((eepromparameters(PARAMETERS_INDEX_E.ADD_AI_2_MULT)) / 100, 2)
            AI2_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 100), 2)

            AI2_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI2).unit)

        End If

        ' AI2's raw value is computed here but shown only when the unit is neither 62 nor 64.
        offset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 100)
        mult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
        value = obj(58).SingleValue - offset
        value = value / mult

        If AI_Edit.Checked = True Then
            ' For units 62 and 64, raw is blanked and the selector is enabled, showing index 1
            ' when AI2's bit in parameter 84 is set. Otherwise the selector is disabled and
            ' cleared to -1.
            If (obj(OBJECT_INDEX_E.AI2).unit = 62) Or (obj(OBJECT_INDEX_E.AI2).unit = 64) Then
                AI2_Raw.Text = " "
                AI2_10K_SELbox.Enabled = True
                If CheckBitParameter(84, AI2_10K_SEL) = True Then AI2_10K_SELbox.SelectedIndex = 1 Else AI2_10K_SELbox.SelectedIndex = 0
            Else
                AI2_Raw.Text = FormatNumber(value, 3)
                AI2_10K_SELbox.Enabled = False
                AI2_10K_SELbox.SelectedIndex = -1
            End If

        End If

        ' Unit 62 shows (v - 32) * 5 / 9 to one decimal, so 212 shows 100.0. Unit 64 shows the
        ' value as is to one decimal. Any other unit shows two decimals.
        If obj(OBJECT_INDEX_E.AI2).unit = 62 Then
            AI2_Value.Text = FormatNumber(((obj(58).SingleValue - 32) * 5 / 9), 1)
        ElseIf obj(OBJECT_INDEX_E.AI2).unit = 64 Then
            AI2_Value.Text = FormatNumber(obj(58).SingleValue, 1)
        Else
            AI2_Value.Text = FormatNumber(obj(58).SingleValue, 2)
        End If

        If AI_Edit.Checked = True Then
            AI3_Name.Text = obj(59).devName
            AI3_Mult.Text = FormatNumber((eepromparameters(PARAMETERS_INDEX_E.ADD_AI_3_MULT)) / 100, 2)
            AI3_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_3_OFFSET, 100), 2)

            AI3_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI3).unit)
        End If


        ' Same raw calculation for AI3.
        offset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_3_OFFSET, 100)
        mult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_3_MULT, 100)
        value = obj(59).SingleValue - offset
        value = value / mult

        If AI_Edit.Checked = True Then
            ' Same raw/selector choice as AI2, using AI3's bit in parameter 84.
            If (obj(OBJECT_INDEX_E.AI3).unit = 62) Or (obj(OBJECT_INDEX_E.AI3).unit = 64) Then
                AI3_Raw.Text = " "
                AI3_10K_SELbox.Enabled = True
                If CheckBitParameter(84, AI3_10K_SEL) = True Then AI3_10K_SELbox.SelectedIndex = 1 Else AI3_10K_SELbox.SelectedIndex = 0
            Else
                AI3_Raw.Text = FormatNumber(value, 3)
                AI3_10K_SELbox.Enabled = False
                AI3_10K_SELbox.SelectedIndex = -1
            End If
        End If
        ' Same unit-based formatting as AI2.
        If obj(OBJECT_INDEX_E.AI3).unit = 62 Then
            AI3_Value.Text = FormatNumber(((obj(59).SingleValue - 32) * 5 / 9), 1)
        ElseIf obj(OBJECT_INDEX_E.AI3).unit = 64 Then
            AI3_Value.Text = FormatNumber(obj(59).SingleValue, 1)
        Else
            AI3_Value.Text = FormatNumber(obj(59).SingleValue, 2)
        End If

        If AI_Edit.Checked = True Then
            AI4_Name.Text = obj(60).devName
            AI4_Mult.Text = FormatNumber((eepromparameters(PARAMETERS_INDEX_E.ADD_AI_4_MULT)) / 100, 2)
            AI4_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_4_OFFSET, 100), 2)
            AI4_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI4).unit)
        End If

        ' Same raw calculation for AI4.
        offset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_4_OFFSET, 100)
        mult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_4_MULT, 100)
        value = obj(60).SingleValue - offset
        value = value / mult

        If AI_Edit.Checked = True Then
            ' Same raw/selector choice, using AI4's bit.
            If (obj(OBJECT_INDEX_E.AI4).unit = 62) Or (obj(OBJECT_INDEX_E.AI4).unit = 64) Then
                AI4_Raw.Text = " "
                AI4_10K_SELbox.Enabled = True
                If CheckBitParameter(84, AI4_10K_SEL) = True Then AI4_10K_SELbox.SelectedIndex = 1 Else AI4_10K_SELbox.SelectedIndex = 0
            Else
                AI4_Raw.Text = FormatNumber(value, 3)
                AI4_10K_SELbox.Enabled = False
                AI4_10K_SELbox.SelectedIndex = -1
            End If

        End If

        ' When bits 6 and 1 of parameter 6 are both set, bit 9 of parameter 6 picks the
        ' one-decimal format instead of AI4's unit: set gives (v - 32) * 5 / 9, and clear gives
        ' the value as is.
        If CheckBitParameter(6, 6) And CheckBitParameter(6, 1) Then
            If CheckBitParameter(6, 9) = True Then
                AI4_Value.Text = FormatNumber(((obj(60).SingleValue - 32) * 5 / 9), 1)
            Else
                AI4_Value.Text = FormatNumber(obj(60).SingleValue, 1)
            End If
        ElseIf obj(OBJECT_INDEX_E.AI4).unit = 62 Then
            AI4_Value.Text = FormatNumber(((obj(60).SingleValue - 32) * 5 / 9), 1)
        ElseIf obj(OBJECT_INDEX_E.AI4).unit = 64 Then
            AI4_Value.Text = FormatNumber(obj(60).SingleValue, 1)
        Else
            AI4_Value.Text = FormatNumber(obj(60).SingleValue, 2)
        End If

        If AI_Edit.Checked = True Then
            AI5_Name.Text = obj(61).devName
            AI5_Mult.Text = FormatNumber((eepromparameters(PARAMETERS_INDEX_E.ADD_AI_5_MULT)) / 100, 2)
            AI5_Offset.Text = FormatNumber(GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_5_OFFSET, 100), 2)

            AI5_Units.SelectedIndex = GetUnitIndex(obj(OBJECT_INDEX_E.AI5).unit)
        End If


        ' Same raw calculation for AI5.
        offset = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_5_OFFSET, 100)
        mult = GetFloatParameter(PARAMETERS_INDEX_E.ADD_AI_5_MULT, 100)
        value = obj(61).SingleValue - offset
        value = value / mult

        ' Same raw/selector choice, using AI5's bit.
        If AI_Edit.Checked = True Then
            If (obj(OBJECT_INDEX_E.AI5).unit = 62) Or (obj(OBJECT_INDEX_E.AI5).unit = 64) Then
                AI5_Raw.Text = " "
                AI5_10K_SELbox.Enabled = True
                If CheckBitParameter(84, AI5_10K_SEL) = True Then AI5_10K_SELbox.SelectedIndex = 1 Else AI5_10K_SELbox.SelectedIndex = 0
            Else
                AI5_Raw.Text = FormatNumber(value, 3)
                AI5_10K_SELbox.Enabled = False
                AI5_10K_SELbox.SelectedIndex = -1
            End If

        End If

        ' AI5 needs only bit 6 of parameter 6 to switch from its unit to bit 9 for choosing the
        ' format; AI4 also needs bit 1.
        If CheckBitParameter(6, 6) Then
            If CheckBitParameter(6, 9) = True Then
                AI5_Value.Text = FormatNumber(((obj(61).SingleValue - 32) * 5 / 9), 1)
            Else
                AI5_Value.Text = FormatNumber(obj(61).SingleValue, 1)
            End If

        Else
            If obj(OBJECT_INDEX_E.AI5).unit = 62 Then
                AI5_Value.Text = FormatNumber(((obj(61).SingleValue - 32) * 5 / 9), 1)
            ElseIf obj(OBJECT_INDEX_E.AI5).unit = 64 Then
                AI5_Value.Text = FormatNumber(obj(61).SingleValue, 1)
            Else
                AI5_Value.Text = FormatNumber(obj(61).SingleValue, 2)
            End If
        End If


        ' Runs only when ParameterChanged has moved since the last pass. It requests the AI4 and
        ' AI5 units again and re-applies which rows are enabled.
        If (OldParameterChanged <> ParameterChanged) Then
            OldParameterChanged = ParameterChanged
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI4)))
            PushComd("RU", "RU " + Trim(Str(OBJECT_INDEX_E.AI5)))

            ' For models 20, 18, 4 and 5, the AI0 row is disabled.
            If Unit_Model = 20 Or Unit_Model = 18 Or Unit_Model = 4 Or Unit_Model = 5 Then
                AI0_Name.Enabled = False
                AI0_Raw.Enabled = False
                AI0_Mult.Enabled = False
                AI0_Offset.Enabled = False
                AI0_Value.Enabled = False
                AI0_Units.Enabled = False
                ' AI1 is disabled only when IsTwoStage is true; otherwise it keeps whatever
                ' enabled state it had. All other models enable both AI0 and AI1.
                If IsTwoStage() Then
                    AI1_Name.Enabled = False
                    AI1_Raw.Enabled = False
                    AI1_Mult.Enabled = False
                    AI1_Offset.Enabled = False
                    AI1_Value.Enabled = False
                    AI1_Units.Enabled = False
                End If
            Else
                AI0_Name.Enabled = True
                AI0_Raw.Enabled = True
                AI0_Mult.Enabled = True
                AI0_Offset.Enabled = True
                AI0_Value.Enabled = True
                AI0_Units.Enabled = True
                AI1_Name.Enabled = True
                AI1_Raw.Enabled = True
                AI1_Mult.Enabled = True
                AI1_Offset.Enabled = True
                AI1_Value.Enabled = True
                AI1_Units.Enabled = True
            End If
            ' Models 0, 3, 12, 1, 13 and 14 disable the AI2 row, and every other model enables it.
            If Unit_Model = 0 Or Unit_Model = 3 Or Unit_Model = 12 Or Unit_Model = 1 Or Unit_Model = 13 Or Unit_Model = 14 Then
                AI2_Name.Enabled = False
                AI2_Raw.Enabled = False
                AI2_Mult.Enabled = False
                AI2_Offset.Enabled = False
                AI2_Value.Enabled = False
                AI2_Units.Enabled = False
            Else
                AI2_Name.Enabled = True
                AI2_Raw.Enabled = True
                AI2_Mult.Enabled = True
                AI2_Offset.Enabled = True
                AI2_Value.Enabled = True
                AI2_Units.Enabled = True
            End If

            ' Bit 8 of parameter 9 disables the AI4 row and requests its name again; bit 9 does
            ' the same for AI5 below.
            If CheckBitParameter(9, 8) Then
                AI4_Name.Enabled = False
                AI4_Raw.Enabled = False
                AI4_Mult.Enabled = False
                AI4_Offset.Enabled = False
                AI4_Value.Enabled = False
                AI4_Units.Enabled = False
                PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI4)))
            Else
                AI4_Name.Enabled = True
                AI4_Raw.Enabled = True
                AI4_Mult.Enabled = True
                AI4_Offset.Enabled = True
                AI4_Value.Enabled = True
                AI4_Units.Enabled = True
            End If

            If CheckBitParameter(9, 9) Then
                AI5_Name.Enabled = False
                AI5_Raw.Enabled = False
                AI5_Mult.Enabled = False
                AI5_Offset.Enabled = False
                AI5_Value.Enabled = False
                AI5_Units.Enabled = False
                PushComd("RN", "RN " + Trim(Str(OBJECT_INDEX_E.AI5)))
            Else
                AI5_Name.Enabled = True
                AI5_Raw.Enabled = True
                AI5_Mult.Enabled = True
                AI5_Offset.Enabled = True
                AI5_Value.Enabled = True
                AI5_Units.Enabled = True
            End If

        End If

    End Sub

    Private Sub SkipUpdateTimer_Tick(sender As Object, e As EventArgs) Handles SkipUpdateTimer.Tick
        ' Ends the typing pause, so the next UpdateForm call refreshes the fields again.
        SkipUpdateForm = False
    End Sub

    Private Sub Me_Click(sender As Object, e As EventArgs) Handles AI_Group.Click, Me.Click
        ' A single click on the form or the group raises it above the other MDI children.
        Me.BringToFront()
    End Sub

    Private Sub frmAnalogInputs_DoubleClick(sender As Object, e As EventArgs) Handles AI_Group.DoubleClick, Me.DoubleClick
        ' A double click sends it behind the other MDI children.
        Me.SendToBack()
    End Sub
End Class
