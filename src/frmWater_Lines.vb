''' <summary>
''' Shows and lets the operator override the inlet and outlet temperatures and the flow of an
''' outdoor and an indoor loop, as an MDI child of frmJALNODEXMain. The Load handler sizes and
''' places the two group boxes from parameter bits. UpdateForm is called from elsewhere to refresh
''' the display. It sets each Auto/Man button from IsOutOfService, writes live values into the boxes
''' that are in Auto, works out the in/out deltas, and colours both loops from obj(84). In Man, a
''' Click handler sends the out-of-service flag and a Validating handler range-checks the typed
''' value and sends it with SendFloat. Values go to the controller in °F and GPM; when
''' CheckBitParameter(6, 9) is set, the screen shows °C and L/s and the handlers convert both ways.
''' </summary>
Public Class frmWater_Lines
    ''' <summary>
    ''' Extra height in pixels added to the groups and the form when a flow row is enabled; it is
    ''' only ever 0 or 30.
    ''' </summary>
    Dim extraY As UInt16

    Private Sub Water_Lines_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MdiParent = frmJALNODEXMain
        ' Bits (195, 4) and (195, 5) are the same flags UpdateForm uses to show the flow LEDs and
        ' flow values, so the layout grows whenever either loop has a flow reading.
        If CheckBitParameter(195, 4) Or
            CheckBitParameter(195, 5) Then
            extraY = 30
        Else
            extraY = 0
        End If
        ' Only a group whose own flag is set gets taller, e.g. 111 + 30 = 141 px, but extraY still
        ' grows the form when only the other group needs it.
        If CheckBitParameter(195, 4) Then
            OutdoorGroup.Height = 111 + extraY
        Else
            OutdoorGroup.Height = 111
        End If
        If CheckBitParameter(195, 5) Then
            IndoorGroup.Height = 111 + extraY
        Else
            IndoorGroup.Height = 111
        End If

        ' Bits (9, 6)/(9, 7) and (9, 4)/(9, 5) are the bits UpdateForm checks before showing
        ' O_IN/O_OUT and I_IN/I_OUT, so a loop with neither sensor enabled is hidden.
        If CheckBitParameter(9, 6) Or CheckBitParameter(9, 7) Then
            OutdoorGroup.Visible = True
            If CheckBitParameter(9, 4) Or CheckBitParameter(9, 5) Then
                IndoorGroup.Visible = True
                ' Puts the indoor group to the right of the 196 px outdoor group with a 6 px gap,
                ' at x = 6 + 196 + 6 = 208, and makes the form two columns wide: 2 * 196 + 18 + 8
                ' = 418 px.
                IndoorGroup.Location = New Point(6 + 196 + 6, 6)
                Size = New Size(2 * 196 + 18 + 8, 152 + extraY)
            Else
                IndoorGroup.Visible = False
                ' With one column the form is 196 + 12 + 8 = 216 px wide; the height is 152 +
                ' extraY, for example 182 when a flow flag is set.
                Size = New Size(196 + 12 + 8, 152 + extraY)
            End If
        Else
            OutdoorGroup.Visible = False
            ' With the outdoor group hidden, the indoor group moves to the left edge, where the
            ' outdoor group would have been.
            IndoorGroup.Location = New Point(6, 6)
            Size = New Size(196 + 12 + 8, 152 + extraY)
        End If
    End Sub

    Private Sub A_O_IN_Click(sender As Object, e As EventArgs) Handles A_O_IN.Click
        ' Sends the inverse of the button's Checked value. An unchecked (Man) button sends True,
        ' the same sense UpdateForm reads back through Checked = Not IsOutOfService(...).
        SendBoolean("OS", "O_IN", Not A_O_IN.Checked)
    End Sub
    Private Sub A_O_IN_CheckedChanged(sender As Object, e As EventArgs) Handles A_O_IN.CheckedChanged
        ' This also runs when UpdateForm sets Checked from code, so the image and the Auto/Man
        ' caption follow the controller state, not only the operator's clicks.
        If A_O_IN.Checked Then
            A_O_IN.Image = BlueOn.Image
            A_O_IN.Text = "Auto"
        Else
            A_O_IN.Image = BlueOff.Image
            A_O_IN.Text = "Man"
        End If
    End Sub
    ''' <summary>
    ''' Runs when focus leaves the box or Enter is pressed (see Override_KeyPress). Nothing is sent while
    ''' the sensor is in Auto.
    ''' </summary>
    Private Sub O_IN_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles O_IN.Validating
        ' While the box is in Auto, UpdateForm keeps overwriting the text with live readings, so
        ' only a Man value is range-checked and sent.
        If Not A_O_IN.Checked Then
            ' Val reads the leading number and gives 0 for text with none, so an empty box or a
            ' lone "-" passes the check and sends 0 (in °C mode, 32 °F). The limits apply to the
            ' value in display units, before any conversion.
            If Val(O_IN.Text) > 300 Then
                MsgBox("Value out of Range(300 max)")
                ' After the message no value is sent; e.Cancel stays False, so focus is allowed to
                ' leave the box.
                Exit Sub
            ElseIf Val(O_IN.Text) < -100 Then
                MsgBox("Value out of Range(-100 min)")
                Exit Sub
            End If

            ' In °C mode the typed value becomes °F before sending, e.g. 25 * 9 / 5 + 32 = 77.
            If CheckBitParameter(6, 9) Then
                SendFloat("OP", "O_IN", Val(Val(O_IN.Text) * 9 / 5 + 32))
            Else
                SendFloat("OP", "O_IN", Val(O_IN.Text))
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same out-of-service toggle as A_O_IN_Click, for the outdoor outlet point.
    ''' </summary>
    Private Sub A_O_OUT_Click(sender As Object, e As EventArgs) Handles A_O_OUT.Click
        SendBoolean("OS", "O_OUT", Not A_O_OUT.Checked)
    End Sub
    Private Sub A_O_OUT_CheckedChanged(sender As Object, e As EventArgs) Handles A_O_OUT.CheckedChanged
        If A_O_OUT.Checked Then
            A_O_OUT.Image = BlueOn.Image
            A_O_OUT.Text = "Auto"
        Else
            A_O_OUT.Image = BlueOff.Image
            A_O_OUT.Text = "Man"
        End If
    End Sub
    Private Sub O_OUT_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles O_OUT.Validating
        If Not A_O_OUT.Checked Then
            If Val(O_OUT.Text) > 300 Then
                MsgBox("Value out of Range(300 max)")
                Exit Sub
            ElseIf Val(O_OUT.Text) < -100 Then
                MsgBox("Value out of Range(-100 min)")
                Exit Sub
            End If
            ' Same as the O_IN conversion; besides sending, the accepted value can also be copied
            ' into frmSetpointControl.ColdTank.
            If CheckBitParameter(6, 9) Then
                SendFloat("OP", "O_OUT", Val(Val(O_OUT.Text) * 9 / 5 + 32))
                ' The copy happens only when eepromparameters(11) is 2 and bit (6, 6) is clear. In
                ' °C mode the typed °C text is copied unchanged, whatever SetpointsUnitsButton
                ' shows.
                If eepromparameters(11) = 2 And (CheckBitParameter(6, 6) = False) Then
                    frmSetpointControl.ColdTank.Text = FormatNumber(Val(O_OUT.Text), 1)
                End If
            Else
                SendFloat("OP", "O_OUT", Val(O_OUT.Text))
                If eepromparameters(11) = 2 And (CheckBitParameter(6, 6) = False) Then
                    ' In °F mode the copy follows SetpointsUnitsButton: if checked, the typed °F
                    ' value is copied as it stands; if not, it is converted to Celsius first.
                    If frmSetpointControl.SetpointsUnitsButton.Checked Then
                        frmSetpointControl.ColdTank.Text = FormatNumber(Val(O_OUT.Text), 1)
                    Else
                        ' Fahrenheit-to-Celsius conversion with one decimal, e.g. 104 becomes (104
                        ' - 32) * 5 / 9 = 40.0.
                        frmSetpointControl.ColdTank.Text = FormatNumber(Val((Val(O_OUT.Text) - 32) * 5 / 9), 1)
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same out-of-service toggle as A_O_IN_Click, for the indoor inlet point.
    ''' </summary>
    Private Sub A_I_IN_Click(sender As Object, e As EventArgs) Handles A_I_IN.Click
        SendBoolean("OS", "I_IN", Not A_I_IN.Checked)
    End Sub
    Private Sub A_I_IN_CheckedChanged(sender As Object, e As EventArgs) Handles A_I_IN.CheckedChanged
        If A_I_IN.Checked Then
            A_I_IN.Image = BlueOn.Image
            A_I_IN.Text = "Auto"
        Else
            A_I_IN.Image = BlueOff.Image
            A_I_IN.Text = "Man"
        End If
    End Sub
    ''' <summary>
    ''' Same checks and conversion as O_IN_Validating, sent under the I_IN name; there is no
    ''' setpoint copy.
    ''' </summary>
    Private Sub I_IN_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles I_IN.Validating
        If Not A_I_IN.Checked Then
            If Val(I_IN.Text) > 300 Then
                MsgBox("Value out of Range(300 max)")
                Exit Sub
            ElseIf Val(I_IN.Text) < -100 Then
                MsgBox("Value out of Range(-100 min)")
                Exit Sub
            End If
            If CheckBitParameter(6, 9) Then
                SendFloat("OP", "I_IN", Val(Val(I_IN.Text) * 9 / 5 + 32))
            Else
                SendFloat("OP", "I_IN", Val(I_IN.Text))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same out-of-service toggle as A_O_IN_Click, for the indoor outlet point.
    ''' </summary>
    Private Sub A_I_OUT_Click(sender As Object, e As EventArgs) Handles A_I_OUT.Click
        SendBoolean("OS", "I_OUT", Not A_I_OUT.Checked)
    End Sub
    Private Sub A_I_OUT_CheckedChanged(sender As Object, e As EventArgs) Handles A_I_OUT.CheckedChanged
        If A_I_OUT.Checked Then
            A_I_OUT.Image = BlueOn.Image
            A_I_OUT.Text = "Auto"
        Else
            A_I_OUT.Image = BlueOff.Image
            A_I_OUT.Text = "Man"
        End If
    End Sub
    ''' <summary>
    ''' Mirrors O_OUT_Validating, but the value is copied into frmSetpointControl.HotTank under the
    ''' same eepromparameters(11) and bit (6, 6) conditions.
    ''' </summary>
    Private Sub I_OUT_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles I_OUT.Validating
        If Not A_I_OUT.Checked Then
            If Val(I_OUT.Text) > 300 Then
                MsgBox("Value out of Range(300 max)")
                Exit Sub
            ElseIf Val(I_OUT.Text) < -100 Then
                MsgBox("Value out of Range(-100 min)")
                Exit Sub
            End If
            If CheckBitParameter(6, 9) Then
                SendFloat("OP", "I_OUT", Val(Val(I_OUT.Text) * 9 / 5 + 32))
                If eepromparameters(11) = 2 And (CheckBitParameter(6, 6) = False) Then
                    frmSetpointControl.HotTank.Text = FormatNumber(Val(I_OUT.Text), 1)
                End If
            Else
                SendFloat("OP", "I_OUT", Val(I_OUT.Text))
                If eepromparameters(11) = 2 And (CheckBitParameter(6, 6) = False) Then
                    If frmSetpointControl.SetpointsUnitsButton.Checked Then
                        frmSetpointControl.HotTank.Text = FormatNumber(Val(I_OUT.Text), 1)
                    Else
                        frmSetpointControl.HotTank.Text = FormatNumber(Val((Val(I_OUT.Text) - 32) * 5 / 9), 1)
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same out-of-service toggle, for the outdoor flow point.
    ''' </summary>
    Private Sub A_OD_FLOW_Click(sender As Object, e As EventArgs) Handles A_OD_Flow.Click
        SendBoolean("OS", "OD_FLOW", Not A_OD_Flow.Checked)
    End Sub
    Private Sub A_OD_FLOW_CheckedChanged(sender As Object, e As EventArgs) Handles A_OD_Flow.CheckedChanged
        If A_OD_Flow.Checked Then
            A_OD_Flow.Image = BlueOn.Image
            A_OD_Flow.Text = "Auto"
        Else
            A_OD_Flow.Image = BlueOff.Image
            A_OD_Flow.Text = "Man"
        End If
    End Sub
    Private Sub OD_FLOW_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OD_Flow.Validating
        If Not A_OD_Flow.Checked Then
            ' Flow uses the same 300 upper limit as temperature but rejects negatives: the minimum
            ' is 0, not -100.
            If Val(OD_Flow.Text) > 300 Then
                MsgBox("Value out of Range(300 max)")
                Exit Sub
            ElseIf Val(OD_Flow.Text) < 0 Then
                MsgBox("Value out of Range(0 min)")
                Exit Sub
            End If

            ' In L/s mode the value is divided by 0.0630902, the factor UpdateForm multiplies by
            ' to show GPM as L/s, e.g. 0.631 / 0.0630902 ≈ 10.0 GPM.
            If CheckBitParameter(6, 9) Then
                SendFloat("OP", "OD_FLOW", Val(Val(OD_Flow.Text) / 0.0630902))
            Else
                SendFloat("OP", "OD_FLOW", Val(OD_Flow.Text))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same out-of-service toggle, for the indoor flow point.
    ''' </summary>
    Private Sub A_ID_FLOW_Click(sender As Object, e As EventArgs) Handles A_ID_Flow.Click
        SendBoolean("OS", "ID_FLOW", Not A_ID_Flow.Checked)
    End Sub
    Private Sub A_ID_FLOW_CheckedChanged(sender As Object, e As EventArgs) Handles A_ID_Flow.CheckedChanged
        If A_ID_Flow.Checked Then
            A_ID_Flow.Image = BlueOn.Image
            A_ID_Flow.Text = "Auto"
        Else
            A_ID_Flow.Image = BlueOff.Image
            A_ID_Flow.Text = "Man"
        End If
    End Sub
    ''' <summary>
    ''' Same range check and L/s-to-GPM conversion as OD_FLOW_Validating, sent under ID_FLOW.
    ''' </summary>
    Private Sub ID_FLOW_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ID_Flow.Validating
        If Not A_ID_Flow.Checked Then
            If Val(ID_Flow.Text) > 300 Then
                MsgBox("Value out of Range(300 max)")
                Exit Sub
            ElseIf Val(ID_Flow.Text) < 0 Then
                MsgBox("Value out of Range(0 min)")
                Exit Sub
            End If
            If CheckBitParameter(6, 9) Then
                SendFloat("OP", "ID_FLOW", Val(Val(ID_Flow.Text) / 0.0630902))
            Else
                SendFloat("OP", "ID_FLOW", Val(ID_Flow.Text))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared filter for all six entry boxes: digits, '.', '-' and Backspace pass through, Enter
    ''' commits the entry, and any other character is dropped.
    ''' </summary>
    Private Sub Override_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles I_IN.KeyPress, O_IN.KeyPress, O_OUT.KeyPress, I_OUT.KeyPress, OD_Flow.KeyPress, ID_Flow.KeyPress
        ' Enter is swallowed so no character reaches the box. Validate() then raises Validating
        ' for the active control, so pressing Enter sends the value without moving focus.
        If e.KeyChar = vbCr Then
            e.Handled = True
            MyBase.Validate()
        ElseIf e.KeyChar = "." Then
            ' Assigning the character to itself leaves it unchanged, so '.', Backspace and '-' get
            ' through the IsNumeric check below. They may appear anywhere and more than once; Val
            ' later reads "1.2.3" as 1.2.
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = Chr(Keys.Back) Then
            e.KeyChar = e.KeyChar
        ElseIf e.KeyChar = "-" Then
            e.KeyChar = e.KeyChar
        ElseIf IsNumeric(e.KeyChar) = False Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Refreshes everything from controller state. Call it after the live data changes; it is the
    ''' only place the Auto values, the deltas, the flow LEDs and the loop colours are set.
    ''' </summary>
    Sub UpdateForm()
        ' Setting Checked here raises the CheckedChanged handlers, which update each button's
        ' image and caption; it does not send anything, since sending happens only on Click.
        A_O_IN.Checked = Not IsOutOfService(43)
        A_O_OUT.Checked = Not IsOutOfService(44)
        A_I_IN.Checked = Not IsOutOfService(41)
        A_I_OUT.Checked = Not IsOutOfService(42)
        A_OD_Flow.Checked = Not IsOutOfService(45)
        A_ID_Flow.Checked = Not IsOutOfService(46)

        ' The mix text goes into the title only when eepromparameters(32) is non-zero and GL_GW is
        ' False; the indoor title uses eepromparameters(30) alone.
        If eepromparameters(32) = 0 Or GL_GW Then
            OutdoorGroup.Text = "Outdoor Loop - " + OD_Fluid
        Else
            OutdoorGroup.Text = "Outdoor Loop - " + OD_Mix + " " + OD_Fluid
        End If

        If eepromparameters(30) = 0 Then
            IndoorGroup.Text = "Indoor Loop - " + ID_Fluid
        Else
            IndoorGroup.Text = "Indoor Loop - " + ID_Mix + " " + ID_Fluid
        End If


        ' The flow LED and its label appear when either bit (8, 2) or the flow flag (195, 4) is
        ' set. Their image then follows obj(9).BoolValue, or obj(10) for the indoor side.
        If CheckBitParameter(8, 2) Or
            CheckBitParameter(195, 4) Then
            LedODFLO.Visible = True
            ODFlowLabel.Visible = True
            If obj(9).BoolValue Then
                LedODFLO.Image = GrnOn16.Image
            Else
                LedODFLO.Image = GrnOff16.Image
            End If
        Else
            LedODFLO.Visible = False
            ODFlowLabel.Visible = False
        End If

        If CheckBitParameter(8, 3) Or
            CheckBitParameter(195, 5) Then
            LedIDFLO.Visible = True
            IDFlowLabel.Visible = True
            If obj(10).BoolValue Then
                LedIDFLO.Image = GrnOn16.Image
            Else
                LedIDFLO.Image = GrnOff16.Image
            End If
        Else
            LedIDFLO.Visible = False
            IDFlowLabel.Visible = False
        End If

        If CheckBitParameter(6, 9) Then
            '-------------------compute celsius
            If A_O_IN.Checked Then
                ' Live values are stored in °F and converted here for display, e.g. obj(43) = 77
                ' gives (77 - 32) * 5 / 9 = 25.0. A box in Man keeps whatever the operator typed.
                O_IN.Text = FormatNumber((obj(43).SingleValue - 32) * 5 / 9, 1)
                ' A sensor fault, or a disabled sensor bit, replaces the number with "NC". That
                ' text then also blanks the matching delta below.
                If CheckTSFault(TS_FAULTS_E.O_IN_FAULT) Or
                    Not CheckBitParameter(9, 6) Then
                    O_IN.Text = "NC"
                End If
            End If
            If A_O_OUT.Checked Then
                O_OUT.Text = FormatNumber((obj(44).SingleValue - 32) * 5 / 9, 1)
                If CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) Or
                    Not CheckBitParameter(9, 7) Then
                    O_OUT.Text = "NC"
                End If
            End If
            If A_I_IN.Checked Then
                I_IN.Text = FormatNumber((obj(41).SingleValue - 32) * 5 / 9, 1)
                If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Or
                    Not CheckBitParameter(9, 4) Then
                    I_IN.Text = "NC"
                End If
            End If
            If A_I_OUT.Checked Then
                I_OUT.Text = FormatNumber((obj(42).SingleValue - 32) * 5 / 9, 1)
                If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Or
                  Not CheckBitParameter(9, 5) Then
                    I_OUT.Text = "NC"
                End If
            End If
            If A_OD_Flow.Checked Then
                ' GPM is shown as L/s with three decimals, e.g. 10 * 0.0630902 = 0.631. In °F mode
                ' the raw value keeps two decimals.
                OD_Flow.Text = FormatNumber(obj(45).SingleValue * 0.0630902, 3)
                ' The flow value shows "NC" when CheckMODBUSFault reports a fault or the loop's
                ' flow flag (195, 4) or (195, 5) is clear; that flag also set the extra layout
                ' height in Load.
                If CheckMODBUSFault(TS_FAULTS_E.I_IN_FAULT) Or
                    Not CheckBitParameter(195, 4) Then
                    OD_Flow.Text = "NC"
                End If
            End If
            If A_ID_Flow.Checked Then
                ID_Flow.Text = FormatNumber(obj(46).SingleValue * 0.0630902, 3)
                If CheckMODBUSFault(TS_FAULTS_E.I_OUT_FAULT) Or
                  Not CheckBitParameter(195, 5) Then
                    ID_Flow.Text = "NC"
                End If
            End If
            UnitsLabel1.Text = "°C"
            UnitsLabel2.Text = "°C"
            UnitsLabel3.Text = "°C"
            UnitsLabel4.Text = "°C"
            UnitsLabel5.Text = "°C"
            UnitsLabel6.Text = "°C"
            OD_FlowUnits.Text = "L/s"
            ID_FlowUnits.Text = "L/s"
            '-------------------compute celsius end
        Else
            ' Same sensor-to-box mapping and "NC" rules as the Celsius branch, but the stored
            ' values are shown unconverted.
            If A_O_IN.Checked Then
                O_IN.Text = FormatNumber(obj(43).SingleValue, 1)
                If CheckTSFault(TS_FAULTS_E.O_IN_FAULT) Or
                    Not CheckBitParameter(9, 6) Then
                    O_IN.Text = "NC"
                End If
            End If
            If A_O_OUT.Checked Then
                O_OUT.Text = FormatNumber(obj(44).SingleValue, 1)
                If CheckTSFault(TS_FAULTS_E.O_OUT_FAULT) Or
                    Not CheckBitParameter(9, 7) Then
                    O_OUT.Text = "NC"
                End If
            End If
            If A_I_IN.Checked Then
                I_IN.Text = FormatNumber(obj(41).SingleValue, 1)
                If CheckTSFault(TS_FAULTS_E.I_IN_FAULT) Or
                    Not CheckBitParameter(9, 4) Then
                    I_IN.Text = "NC"
                End If
            End If
            If A_I_OUT.Checked Then
                I_OUT.Text = FormatNumber(obj(42).SingleValue, 1)
                If CheckTSFault(TS_FAULTS_E.I_OUT_FAULT) Or
                    Not CheckBitParameter(9, 5) Then
                    I_OUT.Text = "NC"
                End If
            End If
            If A_OD_Flow.Checked Then
                OD_Flow.Text = FormatNumber(obj(45).SingleValue, 2)
                If CheckMODBUSFault(TS_FAULTS_E.I_IN_FAULT) Or
                    Not CheckBitParameter(195, 4) Then
                    OD_Flow.Text = "NC"
                End If
            End If

            If A_ID_Flow.Checked Then
                ID_Flow.Text = FormatNumber(obj(46).SingleValue, 2)
                If CheckMODBUSFault(TS_FAULTS_E.I_OUT_FAULT) Or
                    Not CheckBitParameter(195, 5) Then
                    ID_Flow.Text = "NC"
                End If
            End If
            UnitsLabel1.Text = "°F"
            UnitsLabel2.Text = "°F"
            UnitsLabel3.Text = "°F"
            UnitsLabel4.Text = "°F"
            UnitsLabel5.Text = "°F"
            UnitsLabel6.Text = "°F"
            OD_FlowUnits.Text = "GPM"
            ID_FlowUnits.Text = "GPM"

        End If

        ' The delta is worked out from the text as shown, so it is in display units and also uses
        ' Man values, e.g. O_IN 40.0 and O_OUT 45.5 give 5.5. If either box holds "NC" it shows
        ' "---".
        If IsNumeric(O_IN.Text) And IsNumeric(O_OUT.Text) Then
            O_DELTA.Text = FormatNumber(CDbl(O_OUT.Text) - CDbl(O_IN.Text), 1)
        Else
            O_DELTA.Text = "---"
        End If

        If IsNumeric(I_IN.Text) And IsNumeric(I_OUT.Text) Then
            I_DELTA.Text = FormatNumber(CDbl(I_OUT.Text) - CDbl(I_IN.Text), 1)
        Else
            I_DELTA.Text = "---"
        End If
        ' The indoor side is set to red before the Select. Case 0/6 changes it only when its model
        ' and function condition holds, so otherwise the indoor loop stays red from here.
        IndoorGroup.ForeColor = Color.Red
        I_IN.ForeColor = Color.LightCoral
        I_INLabel.ForeColor = Color.LightCoral
        UnitsLabel4.ForeColor = Color.LightCoral


        I_OUTLabel.ForeColor = Color.Red
        I_OUT.ForeColor = Color.Red
        UnitsLabel5.ForeColor = Color.Red
        I_DELTALabel.ForeColor = Color.Red
        I_DELTA.ForeColor = Color.Red
        UnitsLabel6.ForeColor = Color.Red

        ' obj(84).IntValue picks the colour scheme for each loop. Red and LightCoral mark one
        ' state and Blue and RoyalBlue the other, with the lighter shade on the inlet rows; Black
        ' marks neither.
        Select Case obj(84).IntValue
            ' Outdoor red and indoor blue, the reverse of the pairing used in cases 2/7.
            Case 3

                OutdoorGroup.ForeColor = Color.Red

                O_INLabel.ForeColor = Color.LightCoral
                O_IN.ForeColor = Color.LightCoral
                UnitsLabel1.ForeColor = Color.LightCoral


                O_OUTLabel.ForeColor = Color.Red
                O_OUT.ForeColor = Color.Red
                UnitsLabel2.ForeColor = Color.Red
                O_DELTALabel.ForeColor = Color.Red
                O_DELTA.ForeColor = Color.Red
                UnitsLabel3.ForeColor = Color.Red
                IndoorGroup.ForeColor = Color.Blue

                I_IN.ForeColor = Color.RoyalBlue
                I_INLabel.ForeColor = Color.RoyalBlue
                UnitsLabel4.ForeColor = Color.RoyalBlue
                I_OUTLabel.ForeColor = Color.Blue
                I_OUT.ForeColor = Color.Blue
                UnitsLabel5.ForeColor = Color.Blue
                I_DELTALabel.ForeColor = Color.Blue
                I_DELTA.ForeColor = Color.Blue
                UnitsLabel6.ForeColor = Color.Blue

            ' Outdoor blue. The indoor colour depends on Unit_Model and AT_In_Defrost, and falls
            ' back to red when neither defrost case matches.
            Case 2, 7

                OutdoorGroup.ForeColor = Color.Blue
                O_INLabel.ForeColor = Color.RoyalBlue
                O_IN.ForeColor = Color.RoyalBlue
                UnitsLabel1.ForeColor = Color.RoyalBlue
                O_OUTLabel.ForeColor = Color.Blue
                O_OUT.ForeColor = Color.Blue
                UnitsLabel2.ForeColor = Color.Blue
                O_DELTALabel.ForeColor = Color.Blue
                O_DELTA.ForeColor = Color.Blue
                UnitsLabel3.ForeColor = Color.Blue

                If (Unit_Model = 1) And AT_In_Defrost Then  'HMSH with circ defrost
                    IndoorGroup.ForeColor = Color.Black  'circ turns with indoor reversing valve
                    I_IN.ForeColor = Color.Black
                    I_INLabel.ForeColor = Color.Black
                    UnitsLabel4.ForeColor = Color.Black
                    I_OUTLabel.ForeColor = Color.Black
                    I_OUT.ForeColor = Color.Black
                    UnitsLabel5.ForeColor = Color.Black
                    I_DELTALabel.ForeColor = Color.Black
                    I_DELTA.ForeColor = Color.Black
                    UnitsLabel6.ForeColor = Color.Black


                ElseIf (Unit_Model = 2) And AT_In_Defrost Then  'HMSH no circ defrost
                    IndoorGroup.ForeColor = Color.Blue  'defrost on outdoor side only
                    I_IN.ForeColor = Color.RoyalBlue
                    I_INLabel.ForeColor = Color.RoyalBlue
                    UnitsLabel4.ForeColor = Color.RoyalBlue
                    I_OUTLabel.ForeColor = Color.Blue
                    I_OUT.ForeColor = Color.Blue
                    UnitsLabel5.ForeColor = Color.Blue
                    I_DELTALabel.ForeColor = Color.Blue
                    I_DELTA.ForeColor = Color.Blue
                    UnitsLabel6.ForeColor = Color.Blue

                Else
                    IndoorGroup.ForeColor = Color.Red
                    I_IN.ForeColor = Color.LightCoral
                    I_INLabel.ForeColor = Color.LightCoral
                    UnitsLabel4.ForeColor = Color.LightCoral
                    I_OUTLabel.ForeColor = Color.Red
                    I_OUT.ForeColor = Color.Red
                    UnitsLabel5.ForeColor = Color.Red
                    I_DELTALabel.ForeColor = Color.Red
                    I_DELTA.ForeColor = Color.Red
                    UnitsLabel6.ForeColor = Color.Red
                End If

            ' Outdoor blue. The indoor side goes black unless Unit_Model is 13 or Unit_Function is
            ' 4, in which case it keeps the red set before the Select.
            Case 0, 6

                OutdoorGroup.ForeColor = Color.Blue
                O_INLabel.ForeColor = Color.RoyalBlue
                O_IN.ForeColor = Color.RoyalBlue
                UnitsLabel1.ForeColor = Color.RoyalBlue
                O_OUTLabel.ForeColor = Color.Blue
                O_OUT.ForeColor = Color.Blue
                UnitsLabel2.ForeColor = Color.Blue
                O_DELTALabel.ForeColor = Color.Blue
                O_DELTA.ForeColor = Color.Blue
                UnitsLabel3.ForeColor = Color.Blue
                If (Unit_Model <> 13) And (Unit_Function <> 4) Then 'not HPS so no heating
                    IndoorGroup.ForeColor = Color.Black
                    I_IN.ForeColor = Color.Black
                    I_INLabel.ForeColor = Color.Black
                    UnitsLabel4.ForeColor = Color.Black
                    I_OUTLabel.ForeColor = Color.Black
                    I_OUT.ForeColor = Color.Black
                    UnitsLabel5.ForeColor = Color.Black
                    I_DELTALabel.ForeColor = Color.Black
                    I_DELTA.ForeColor = Color.Black
                    UnitsLabel6.ForeColor = Color.Black
                End If

            ' Outdoor red with the indoor side black.
            Case 1

                OutdoorGroup.ForeColor = Color.Red
                O_INLabel.ForeColor = Color.LightCoral
                O_IN.ForeColor = Color.LightCoral
                UnitsLabel1.ForeColor = Color.LightCoral
                O_OUTLabel.ForeColor = Color.Red
                O_OUT.ForeColor = Color.Red
                UnitsLabel2.ForeColor = Color.Red
                O_DELTALabel.ForeColor = Color.Red
                O_DELTA.ForeColor = Color.Red
                UnitsLabel3.ForeColor = Color.Red

                IndoorGroup.ForeColor = Color.Black
                I_IN.ForeColor = Color.Black
                I_INLabel.ForeColor = Color.Black
                UnitsLabel4.ForeColor = Color.Black
                I_OUTLabel.ForeColor = Color.Black
                I_OUT.ForeColor = Color.Black
                UnitsLabel5.ForeColor = Color.Black
                I_DELTALabel.ForeColor = Color.Black
                I_DELTA.ForeColor = Color.Black
                UnitsLabel6.ForeColor = Color.Black

            ' Any other value, including an unexpected one, shows both loops in black.
            Case Else

                OutdoorGroup.ForeColor = Color.Black
                O_INLabel.ForeColor = Color.Black
                O_IN.ForeColor = Color.Black
                UnitsLabel1.ForeColor = Color.Black
                O_OUTLabel.ForeColor = Color.Black
                O_OUT.ForeColor = Color.Black
                UnitsLabel2.ForeColor = Color.Black
                O_DELTALabel.ForeColor = Color.Black
                O_DELTA.ForeColor = Color.Black
                UnitsLabel3.ForeColor = Color.Black

                IndoorGroup.ForeColor = Color.Black
                I_IN.ForeColor = Color.Black
                I_INLabel.ForeColor = Color.Black
                UnitsLabel4.ForeColor = Color.Black
                I_OUTLabel.ForeColor = Color.Black
                I_OUT.ForeColor = Color.Black
                UnitsLabel5.ForeColor = Color.Black
                I_DELTALabel.ForeColor = Color.Black
                I_DELTA.ForeColor = Color.Black
                UnitsLabel6.ForeColor = Color.Black

        End Select

        ' Only the four temperature Auto/Man buttons are reset to black; the flow buttons keep
        ' their colour.
        A_O_IN.ForeColor = Color.Black
        A_O_OUT.ForeColor = Color.Black
        A_I_IN.ForeColor = Color.Black
        A_I_OUT.ForeColor = Color.Black

        ' Sets the six temperature unit labels again from the same (6, 9) flag as the display
        ' branch above, so they match the values just written.
        If CheckBitParameter(6, 9) Then
            UnitsLabel1.Text = "°C"
            UnitsLabel2.Text = "°C"
            UnitsLabel3.Text = "°C"
            UnitsLabel4.Text = "°C"
            UnitsLabel5.Text = "°C"
            UnitsLabel6.Text = "°C"
        Else
            UnitsLabel1.Text = "°F"
            UnitsLabel2.Text = "°F"
            UnitsLabel3.Text = "°F"
            UnitsLabel4.Text = "°F"
            UnitsLabel5.Text = "°F"
            UnitsLabel6.Text = "°F"
        End If

    End Sub

    ''' <summary>
    ''' Clicking the form or either group brings this MDI child in front of its sibling windows.
    ''' </summary>
    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click,
    OutdoorGroup.Click,
        IndoorGroup.Click
        BringToFront()
    End Sub

    ''' <summary>
    ''' Double-clicking the same areas sends the window behind its MDI siblings, the counterpart of
    ''' the single-click handler.
    ''' </summary>
    Private Sub frmWater_Lines_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick,
        OutdoorGroup.DoubleClick,
        IndoorGroup.DoubleClick
        SendToBack()
    End Sub
End Class
