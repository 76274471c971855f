' Refreshes the valve-parameter window from shared data. It reads live readings from obj, stored
' settings from eepromparameters, and the unit type from Unit_Model and Unit_Function. Each call
' rewrites the caption and the live valve position and superheat readouts. After that, a second
' phase runs only when ParameterChanged differs from the copy kept in OldParameterChanged. That
' phase sizes the form by model, applies model-specific group visibility and captions, applies the
' show/hide layout, and reloads every stored setting field. The later steps in that phase
' deliberately overwrite sizes and label text set by earlier ones, so their order decides what the
' user finally sees.
Partial Public Class frmEEVParameters
    Inherits System.Windows.Forms.Form

    Public Sub UpdateForm()
        ' The caption is rebuilt on every call, so it shows the time of the last refresh, not the
        ' time the form opened.
        Me.Text = "EEV Parameters      " & FormatDateTime(Now(), DateFormat.GeneralDate)

        ' The identifier is copied from the other open form's text box, so this form shows
        ' whatever that form currently holds.
        HP_ID.Text = frmSeries_ComW.HP_ID.Text

        ' The stored value is a percentage, and eepromparameters(156) acts as the full-scale
        ' count. For example, 33.3 percent with a full scale of 480 gives 159.84, which the "0"
        ' format rounds to "160".
        EEV1_Position.Text = Format(((obj(70).SingleValue / 100) * eepromparameters(156)), 0)
        EEV1_PositionPCT.Text = FormatNumber(obj(70).SingleValue, 1)
        EEV1_Reference.Text = obj(70).setpoint
        ' This is the reverse of the position conversion: the setpoint, which is in counts, is
        ' turned back into a percentage of eepromparameters(156). With 240 and a full scale of 480
        ' this shows "50.0".
        EEV1_ReferencePCT.Text = FormatNumber((obj(70).setpoint * 100) / eepromparameters(156), 1)
        ' The subtraction relies on implicit string-to-number conversion and works on the
        ' displayed, already rounded texts, not the raw readings. For example, "160" minus "150"
        ' gives 10.
        EEV1_Difference.Text = EEV1_Position.Text - EEV1_Reference.Text
        ' The percent difference is also taken from the one-decimal texts, so it can differ
        ' slightly from a difference of the unrounded values.
        EEV1_DifferencePCT.Text = FormatNumber(EEV1_PositionPCT.Text - EEV1_ReferencePCT.Text, 1)
        ' Both difference labels are coloured by the sign of the count difference only: green
        ' above zero, black at exactly zero, red below. The percent label follows that colour even
        ' when its own rounded value has a different sign.
        If EEV1_Difference.Text > 0 Then
            EEV1_Difference.ForeColor = Color.Green
            EEV1_DifferencePCT.ForeColor = Color.Green
        ElseIf EEV1_Difference.Text = 0 Then
            EEV1_Difference.ForeColor = Color.Black
            EEV1_DifferencePCT.ForeColor = Color.Black
        Else
            EEV1_Difference.ForeColor = Color.Red
            EEV1_DifferencePCT.ForeColor = Color.Red
        End If
        ' Second valve, computed exactly like the first but from obj(71). Later steps may
        ' overwrite these difference texts with dashes, but only after the colour has already been
        ' chosen.
        EEV2_Position.Text = Format(((obj(71).SingleValue / 100) * eepromparameters(156)), 0)
        EEV2_PositionPCT.Text = FormatNumber(obj(71).SingleValue, 1)
        EEV2_Reference.Text = obj(71).setpoint
        EEV2_ReferencePCT.Text = FormatNumber((obj(71).setpoint * 100) / eepromparameters(156), 1)
        EEV2_Difference.Text = EEV2_Position.Text - EEV2_Reference.Text
        EEV2_DifferencePCT.Text = FormatNumber(EEV2_PositionPCT.Text - EEV2_ReferencePCT.Text, 1)
        If EEV2_Difference.Text > 0 Then
            EEV2_Difference.ForeColor = Color.Green
            EEV2_DifferencePCT.ForeColor = Color.Green
        ElseIf EEV2_Difference.Text = 0 Then
            EEV2_Difference.ForeColor = Color.Black
            EEV2_DifferencePCT.ForeColor = Color.Black
        Else
            EEV2_Difference.ForeColor = Color.Red
            EEV2_DifferencePCT.ForeColor = Color.Red
        End If


        ' At or above this status value both superheat error fields are forced to "0.0". The
        ' vapour-line temperature, superheat and derivative-error fields then keep whatever text
        ' they had from the previous refresh.
        If obj(84).IntValue >= &H8 Then
            EEV1_SHerror.Text = "0.0"
            EEV2_SHerror.Text = "0.0"
        Else
            ' Settings 0, 1 and 2 have a single temperature source, obj(37), shown in the column
            ' of whichever valve is in use. Every other value shows obj(37) and obj(38) side by
            ' side.
            Select Case (eepromparameters(0))
                Case 0, 1, 2
                    ' The valve-70 branch blanks the second column with dashes and fills the
                    ' first. If both valves report in use, the valve-71 branch below runs last and
                    ' wins: the first column ends up dashed and the second filled. If neither is
                    ' in use, no superheat field is touched.
                    If IsInUse(70) Then
                        VaporLine2Temp.Text = "-------- "
                        SH2.Text = "-------- "
                        EEV2_SHerror.Text = "-------- "
                        EEV2_SH_Derror.Text = "-------- "
                        EEV2_Difference.Text = "-------- "
                        EEV2_DifferencePCT.Text = "-------- "
                        ' When this bit is set, absolute readings use the Fahrenheit-to-Celsius
                        ' form (x − 32) × 5/9. Setpoints and differences are only scaled by 5/9,
                        ' because the 32 offset cancels in a difference.
                        If CheckBitParameter(6, 9) = True Then
                            VaporLine1Temp.Text = FormatNumber((obj(37).SingleValue - &H20) * 5 / 9, 1)
                            SH1.Text = FormatNumber(obj(37).setpoint * 5 / 9, 1)
                            ' The superheat error is the obj(37) setpoint minus obj(85). With a
                            ' setpoint of 10 and a reading of 8, this branch shows 1.1 (2 × 5/9),
                            ' while the unconverted branch shows 2.0.
                            EEV1_SHerror.Text = FormatNumber((obj(37).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                            EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue * 5 / 9, 1)
                        Else
                            VaporLine1Temp.Text = FormatNumber(obj(37).SingleValue, 1)
                            SH1.Text = FormatNumber(obj(37).setpoint, 1)
                            EEV1_SHerror.Text = FormatNumber(obj(37).setpoint - obj(85).SingleValue, 1)
                            EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue, 1)
                        End If
                    End If
                    ' This mirrors the valve-70 branch with the columns swapped. The derivative
                    ' error here comes from obj(101).setpoint rather than obj(101).SingleValue.
                    If IsInUse(71) Then
                        VaporLine1Temp.Text = "-------- "
                        SH1.Text = "-------- "
                        EEV1_SHerror.Text = "-------- "
                        EEV1_SH_Derror.Text = "-------- "
                        EEV1_Difference.Text = "-------- "
                        EEV1_DifferencePCT.Text = "-------- "
                        If CheckBitParameter(6, 9) = True Then
                            VaporLine2Temp.Text = FormatNumber((obj(37).SingleValue - &H20) * 5 / 9, 1)
                            SH2.Text = FormatNumber(obj(37).setpoint * 5 / 9, 1)
                            EEV2_SHerror.Text = FormatNumber((obj(37).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                            ' In this branch the derivative-error field takes the setpoint member
                            ' of obj(101), scaled like the other differences.
                            EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint * 5 / 9, 1)
                        Else
                            VaporLine2Temp.Text = FormatNumber(obj(37).SingleValue, 1)
                            SH2.Text = FormatNumber(obj(37).setpoint, 1)
                            EEV2_SHerror.Text = FormatNumber(obj(37).setpoint - obj(85).SingleValue, 1)
                            EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint, 1)
                        End If
                    End If
                ' Both circuits are shown at once. Circuit 1 uses obj(37) and circuit 2 uses
                ' obj(38), both errors are measured against the same obj(85) reading, and the two
                ' derivative errors come from the value and setpoint members of obj(101)
                ' respectively.
                Case Else
                    If CheckBitParameter(6, 9) = True Then
                        VaporLine1Temp.Text = FormatNumber((obj(37).SingleValue - &H20) * 5 / 9, 1)
                        SH1.Text = FormatNumber(obj(37).setpoint * 5 / 9, 1)
                        VaporLine2Temp.Text = FormatNumber((obj(38).SingleValue - &H20) * 5 / 9, 1)
                        SH2.Text = FormatNumber(obj(38).setpoint * 5 / 9, 1)
                        EEV1_SHerror.Text = FormatNumber((obj(37).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                        EEV2_SHerror.Text = FormatNumber((obj(38).setpoint - obj(85).SingleValue) * 5 / 9, 1)
                        EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue * 5 / 9, 1)
                        EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint * 5 / 9, 1)
                    Else
                        VaporLine1Temp.Text = FormatNumber(obj(37).SingleValue, 1)
                        SH1.Text = FormatNumber(obj(37).setpoint, 1)
                        VaporLine2Temp.Text = FormatNumber(obj(38).SingleValue, 1)
                        SH2.Text = FormatNumber(obj(38).setpoint, 1)
                        EEV1_SHerror.Text = FormatNumber(obj(37).setpoint - obj(85).SingleValue, 1)
                        EEV2_SHerror.Text = FormatNumber(obj(38).setpoint - obj(85).SingleValue, 1)
                        EEV1_SH_Derror.Text = FormatNumber(obj(101).SingleValue, 1)
                        EEV2_SH_Derror.Text = FormatNumber(obj(101).setpoint, 1)
                    End If
            End Select
        End If
        ' The copy is updated before any layout work, so this whole block runs once per change of
        ' ParameterChanged, not on every refresh. Edits made by the user in the parameter text
        ' boxes survive until the next change, when they are overwritten from eepromparameters.
        If OldParameterChanged <> ParameterChanged Then
            OldParameterChanged = ParameterChanged
            ' This sets the starting size: 280 wide for a single column and 560 for two. For some
            ' models the size is replaced below, and the show/hide step then overwrites the height
            ' in every case.
            Select Case (Unit_Model)
                Case 8, 9, 12, 13, 15, 17, 19
                    ' ESX only 1 circuit
                    Me.Size = New System.Drawing.Size(280, 815)
                    StartDelaysGroup.Size = New System.Drawing.Size(261, 210)
                Case 20
                    ' ESWX 1 or 2 circuits
                    If (IsTwoStage() = True) Then
                        Me.Size = New System.Drawing.Size(560, 815)
                        StartDelaysGroup.Size = New System.Drawing.Size(541, 210)
                    Else
                        Me.Size = New System.Drawing.Size(280, 815)
                        StartDelaysGroup.Size = New System.Drawing.Size(262, 210)
                    End If
                Case 21 ' ESW/ESWX
                    ' A value of 0 or 1 here means a single circuit, per the existing note. Any
                    ' other value, including values above 2, gets the two-column size.
                    If eepromparameters(2) = 0 Or eepromparameters(2) = 1 Then ' 1 circuit
                        Me.Size = New System.Drawing.Size(280, 815)
                        StartDelaysGroup.Size = New System.Drawing.Size(262, 210)
                    Else
                        Me.Size = New System.Drawing.Size(560, 815)
                        StartDelaysGroup.Size = New System.Drawing.Size(541, 210)
                    End If
                ' Any model not listed above gets the two-column size. Models 4 and 5 reach this
                ' case and are then widened further below.
                Case Else
                    Me.Size = New System.Drawing.Size(560, 815)
                    StartDelaysGroup.Size = New System.Drawing.Size(541, 210)
            End Select
            ' &H12 is model 18. It shows the two standard valve groups with refrigerant captions
            ' and forces the width back to 560, whatever the earlier select chose.
            If Unit_Model = &H12 Then
                EEV1Group.Visible = True
                EEV2Group.Visible = True
                ESX1Group.Visible = False
                ESX2Group.Visible = False
                ESX3Group.Visible = False
                ESX4Group.Visible = False
                ' A value of 8 selects the alternate refrigerant pair for the captions. Every
                ' other value, including 0, shows the default pair.
                If eepromparameters(3) = 8 Then
                    EEV1Group.Text = "EEV1 - R454b"
                    EEV2Group.Text = "EEV2 - R513a"
                    HeatingLabel.Text = "R454b"
                    CoolingLabel.Text = "R513a"
                Else
                    EEV1Group.Text = "EEV1 - R410a"
                    EEV2Group.Text = "EEV2 - R134a"
                    HeatingLabel.Text = "R410a"
                    CoolingLabel.Text = "R134a"
                End If
                EEV1Group.ForeColor = Color.DeepPink
                EEV2Group.ForeColor = Color.SkyBlue
                HeatingLabel.ForeColor = Color.DeepPink
                CoolingLabel.ForeColor = Color.SkyBlue
                Me.Size = New System.Drawing.Size(560, 815)
            ElseIf Unit_Model = 5 Then
                EEV1Group.Visible = False
                EEV2Group.Visible = False
                ESX1Group.Visible = True
                ESX2Group.Visible = True
                ESX3Group.Visible = True
                ESX4Group.Visible = True
                ESX1Group.ForeColor = Color.SkyBlue
                ESX2Group.ForeColor = Color.SkyBlue
                ESX3Group.ForeColor = Color.DeepPink
                ESX4Group.ForeColor = Color.SkyBlue
                ' The groups are spaced 280 apart (6, 286, 566, 846). Their right edge therefore
                ' needs the 1120 width applied at the end of this branch.
                ESX1Group.Location = New System.Drawing.Point(6, 20)
                ESX2Group.Location = New System.Drawing.Point(286, 20)
                ESX3Group.Location = New System.Drawing.Point(566, 20)
                ESX4Group.Location = New System.Drawing.Point(846, 20)

                ' The captions of the two standard valve groups are set here even though those
                ' groups were just hidden. Only the heating and cooling labels set alongside them
                ' are visible in this layout.
                If eepromparameters(3) = 8 Then
                    EEV1Group.Text = "EEV1 - R454b"
                    EEV2Group.Text = "EEV2 - R513a"
                    HeatingLabel.Text = "R454b"
                    CoolingLabel.Text = "R513a"
                Else
                    EEV1Group.Text = "EEV1 - R410a"
                    EEV2Group.Text = "EEV2 - R134a"
                    HeatingLabel.Text = "R410a"
                    CoolingLabel.Text = "R134a"
                End If
                EEV1Group.ForeColor = Color.DeepPink
                EEV2Group.ForeColor = Color.SkyBlue
                HeatingLabel.ForeColor = Color.DeepPink
                CoolingLabel.ForeColor = Color.SkyBlue
                Me.Size = New System.Drawing.Size(1120, 815)
            ElseIf Unit_Model = 4 Then
                EEV1Group.Visible = False
                EEV2Group.Visible = False
                ESX1Group.Visible = True
                ESX2Group.Visible = True
                ESX3Group.Visible = True
                ESX4Group.Visible = True
                ESX1Group.ForeColor = Color.DeepPink
                ESX2Group.ForeColor = Color.DeepPink
                ESX3Group.ForeColor = Color.DeepPink
                ESX4Group.ForeColor = Color.DeepPink
                ESX1Group.Location = New System.Drawing.Point(6, 20)
                ESX2Group.Location = New System.Drawing.Point(286, 20)
                ESX3Group.Location = New System.Drawing.Point(566, 20)
                ESX4Group.Location = New System.Drawing.Point(846, 20)
                Me.Size = New System.Drawing.Size(1120, 815)
            Else
                EEV1Group.Visible = True
                EEV2Group.Visible = True
                ESX1Group.Visible = False
                ESX2Group.Visible = False
                ESX3Group.Visible = False
                ESX4Group.Visible = False
                If Unit_Model = 3 Or Unit_Model = 0 Or Unit_Model = 1 Or Unit_Model = 2 Then
                    EEV1Group.Text = "EEV1 - COOLING (Local)"
                    EEV2Group.Text = "EEV2 - HEATING (Remote)"
                    EEV1Group.ForeColor = Color.Blue
                    EEV2Group.ForeColor = Color.Red
                Else
                    EEV1Group.Text = "EEV1"
                    EEV2Group.Text = "EEV2"
                    EEV1Group.ForeColor = Color.Black
                    EEV2Group.ForeColor = Color.Black
                End If

                ' These assignments run after the caption choice above, so in this branch both
                ' group titles always end up black.
                EEV1Group.ForeColor = Color.Black
                EEV2Group.ForeColor = Color.Black
                HeatingLabel.ForeColor = Color.Red
                HeatingLabel.Text = "HEATING"
                CoolingLabel.ForeColor = Color.Blue
                CoolingLabel.Text = "COOLING"

            End If
            ' This check runs after the model block, so for model 13 with function 4 it overrides
            ' the heating label's text and colour chosen there. It also hides every cooling-side
            ' setting field. Any other combination makes those fields visible again.
            If (Unit_Model = 13 And Unit_Function = 4) Then
                CoolingLabel.Visible = False
                SH_Setpoint_Cool.Visible = False
                CompDelayCool.Visible = False
                EEVStartDelayCool.Visible = False
                EEVStartPosCool.Visible = False
                EEVS2BoostCool.Visible = False
                HeatingLabel.ForeColor = Color.Green
                HeatingLabel.Text = "Air Heat Recovery"
            Else
                CoolingLabel.Visible = True
                SH_Setpoint_Cool.Visible = True
                CompDelayCool.Visible = True
                EEVStartDelayCool.Visible = True
                EEVStartPosCool.Visible = True
                EEVS2BoostCool.Visible = True
            End If

            ' Checked gives the compact layout: the temperature and position groups are hidden,
            ' and timing and movement move up by 235 (250 to 15, 355 to 120). Each group shrinks
            ' from 548 to 312 high, the start-delay group moves from 570 to 334, and the form
            ' height drops from 815 to 580. This is the last height assignment, so it overrides
            ' every size set above.
            If (chkShowHide.Checked = True) Then
                chkShowHide.Text = "Show EEV Data"
                chkShowHide.ForeColor = Color.RoyalBlue
                EEV1TempGroup.Visible = False
                EEV1PositionGroup.Visible = False
                EEV1TimingGroup.Location = New System.Drawing.Point(10, 15)
                EEV1MovementGroup.Location = New System.Drawing.Point(10, 120)
                EEV1Group.Size = New System.Drawing.Size(260, 312)

                EEV2TempGroup.Visible = False
                EEV2PositionGroup.Visible = False
                EEV2TimingGroup.Location = New System.Drawing.Point(10, 15)
                EEV2MovementGroup.Location = New System.Drawing.Point(10, 120)
                EEV2Group.Size = New System.Drawing.Size(260, 312)

                ESX1TempGroup.Visible = False
                ESX1PositionGroup.Visible = False
                ESX1TimingGroup.Location = New System.Drawing.Point(10, 15)
                ESX1MovementGroup.Location = New System.Drawing.Point(10, 120)
                ESX1Group.Size = New System.Drawing.Size(260, 312)

                ESX2TempGroup.Visible = False
                ESX2PositionGroup.Visible = False
                ESX2TimingGroup.Location = New System.Drawing.Point(10, 15)
                ESX2MovementGroup.Location = New System.Drawing.Point(10, 120)
                ESX2Group.Size = New System.Drawing.Size(260, 312)

                ESX3TempGroup.Visible = False
                ESX3PositionGroup.Visible = False
                ESX3TimingGroup.Location = New System.Drawing.Point(10, 15)
                ESX3MovementGroup.Location = New System.Drawing.Point(10, 120)
                ESX3Group.Size = New System.Drawing.Size(260, 312)

                ESX4TempGroup.Visible = False
                ESX4PositionGroup.Visible = False
                ESX4TimingGroup.Location = New System.Drawing.Point(10, 15)
                ESX4MovementGroup.Location = New System.Drawing.Point(10, 120)
                ESX4Group.Size = New System.Drawing.Size(260, 312)

                StartDelaysGroup.Location = New System.Drawing.Point(6, 334)
                Me.Height = 580

            Else
                chkShowHide.Text = "Hide EEV Data"
                chkShowHide.ForeColor = Color.DarkSlateGray
                EEV1TempGroup.Visible = True
                EEV1PositionGroup.Visible = True
                EEV1TimingGroup.Location = New System.Drawing.Point(10, 250)
                EEV1MovementGroup.Location = New System.Drawing.Point(10, 355)
                EEV1Group.Size = New System.Drawing.Size(260, 548)

                EEV2TempGroup.Visible = True
                EEV2PositionGroup.Visible = True
                EEV2TimingGroup.Location = New System.Drawing.Point(10, 250)
                EEV2MovementGroup.Location = New System.Drawing.Point(10, 355)
                EEV2Group.Size = New System.Drawing.Size(260, 548)

                ESX1TempGroup.Visible = True
                ESX1PositionGroup.Visible = True
                ESX1TimingGroup.Location = New System.Drawing.Point(10, 250)
                ESX1MovementGroup.Location = New System.Drawing.Point(10, 355)
                ESX1Group.Size = New System.Drawing.Size(260, 548)

                ESX2TempGroup.Visible = True
                ESX2PositionGroup.Visible = True
                ESX2TimingGroup.Location = New System.Drawing.Point(10, 250)
                ESX2MovementGroup.Location = New System.Drawing.Point(10, 355)
                ESX2Group.Size = New System.Drawing.Size(260, 548)

                ESX3TempGroup.Visible = True
                ESX3PositionGroup.Visible = True
                ESX3TimingGroup.Location = New System.Drawing.Point(10, 250)
                ESX3MovementGroup.Location = New System.Drawing.Point(10, 355)
                ESX3Group.Size = New System.Drawing.Size(260, 548)

                ESX4TempGroup.Visible = True
                ESX4PositionGroup.Visible = True
                ESX4TimingGroup.Location = New System.Drawing.Point(10, 250)
                ESX4MovementGroup.Location = New System.Drawing.Point(10, 355)
                ESX4Group.Size = New System.Drawing.Size(260, 548)

                StartDelaysGroup.Location = New System.Drawing.Point(6, 570)
                Me.Height = 815

            End If
            ' Values above 100 are taken as stored in hundredths, so 250 shows as 2.5. A value of
            ' exactly 100 or less is shown unchanged, so 100 shows as 100.
            If eepromparameters(132) > 100 Then
                EEV1_P.Text = eepromparameters(132) / 100
            Else
                EEV1_P.Text = eepromparameters(132)
            End If
            EEV1_I.Text = eepromparameters(133)
            EEV1_D.Text = eepromparameters(134)
            ' The positive and negative shaping parameters come from indices 169 to 174, mapped in
            ' reverse within each triple: 171 goes to P, 170 to P-exp and 169 to D.
            EEV1_P_pos.Text = eepromparameters(171)
            EEV1_Pexp_pos.Text = eepromparameters(170)
            EEV1_D_pos.Text = eepromparameters(169)
            EEV1_P_neg.Text = eepromparameters(172)
            EEV1_Pexp_neg.Text = eepromparameters(173)
            EEV1_D_neg.Text = eepromparameters(174)

            ' Second valve gain: the same hundredths rule as the first valve, applied to index
            ' 135.
            If eepromparameters(135) > 100 Then
                EEV2_P.Text = eepromparameters(135) / 100
            Else
                EEV2_P.Text = eepromparameters(135)
            End If
            EEV2_I.Text = eepromparameters(136)
            EEV2_D.Text = eepromparameters(137)
            ' The second valve reads its positive shaping triple from 164 to 166 and its negative
            ' triple from 177 to 179, in the same reversed order as the first valve.
            EEV2_P_pos.Text = eepromparameters(166)
            EEV2_Pexp_pos.Text = eepromparameters(165)
            EEV2_D_pos.Text = eepromparameters(164)
            EEV2_P_neg.Text = eepromparameters(177)
            EEV2_Pexp_neg.Text = eepromparameters(178)
            EEV2_D_neg.Text = eepromparameters(179)

            ESX1_P.Text = eepromparameters(138)
            ESX1_I.Text = eepromparameters(139)
            ESX1_D.Text = eepromparameters(140)
            ESX1_P_pos.Text = eepromparameters(171)
            ESX1_Pexp_pos.Text = eepromparameters(170)
            ESX1_D_pos.Text = eepromparameters(169)
            ESX1_P_neg.Text = eepromparameters(172)
            ESX1_Pexp_neg.Text = eepromparameters(173)
            ESX1_D_neg.Text = eepromparameters(174)

            ESX2_P.Text = eepromparameters(141)
            ESX2_I.Text = eepromparameters(142)
            ESX2_D.Text = eepromparameters(143)
            ESX2_P_pos.Text = eepromparameters(171)
            ESX2_Pexp_pos.Text = eepromparameters(170)
            ESX2_D_pos.Text = eepromparameters(169)
            ESX2_P_neg.Text = eepromparameters(172)
            ESX2_Pexp_neg.Text = eepromparameters(173)
            ESX2_D_neg.Text = eepromparameters(174)

            ESX3_P.Text = eepromparameters(144)
            ESX3_I.Text = eepromparameters(145)
            ESX3_D.Text = eepromparameters(146)
            ESX3_P_pos.Text = eepromparameters(171)
            ESX3_Pexp_pos.Text = eepromparameters(170)
            ESX3_D_pos.Text = eepromparameters(169)
            ESX3_P_neg.Text = eepromparameters(172)
            ESX3_Pexp_neg.Text = eepromparameters(173)
            ESX3_D_neg.Text = eepromparameters(174)

            ESX4_P.Text = eepromparameters(147)
            ESX4_I.Text = eepromparameters(148)
            ESX4_D.Text = eepromparameters(149)
            ESX4_P_pos.Text = eepromparameters(171)
            ESX4_Pexp_pos.Text = eepromparameters(170)
            ESX4_D_pos.Text = eepromparameters(169)
            ESX4_P_neg.Text = eepromparameters(172)
            ESX4_Pexp_neg.Text = eepromparameters(173)
            ESX4_D_neg.Text = eepromparameters(174)

            ' The superheat setpoints are shown as stored. They do not go through the unit
            ' conversion chosen by CheckBitParameter for the live readings.
            SH_Setpoint_Heat.Text = eepromparameters(4)
            SH_Setpoint_Cool.Text = eepromparameters(5)
            CompDelayHeat.Text = eepromparameters(89)
            EEVStartDelayHeat.Text = eepromparameters(91)
            ' Start positions, boost values, the minimum position and the shutdown position are
            ' stored in tenths, so a stored 125 shows as 12.5. The delays are shown unscaled.
            EEVStartPosHeat.Text = eepromparameters(93) / 10
            EEVS2BoostHeat.Text = eepromparameters(95) / 10
            CompDelayCool.Text = eepromparameters(90)
            EEVStartDelayCool.Text = eepromparameters(92)
            EEVStartPosCool.Text = eepromparameters(94) / 10
            EEVS2BoostCool.Text = eepromparameters(96) / 10
            EEVMinPosition.Text = eepromparameters(98) / 10
            EEVShutdownPosition.Text = eepromparameters(97) / 10
        End If
    End Sub

End Class
