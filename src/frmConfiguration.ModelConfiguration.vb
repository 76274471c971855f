' Turns choices in the trend-page dropdowns into controller parameter writes. Each handler reads
' its dropdown and maps the choice to an index or value. It then updates numbered words in the
' shared eepromparameters array, either whole through ChangeParameterValue or bit by bit through
' SetBitParameter and ClearBitParameter, followed by a ChangeParameterValue of that word's current
' array value. Most handlers finish with SendReadParameters or DelaySendReadParameters. Word 0
' steers many branches, and word 1 holds the model size index that ModelSize_ChangeCommitted
' writes and the other handlers later test. The model size handler ends by setting the stage
' dropdown and calling the stage handler, which rewrites bits the size handler has just set.
Imports System.StringSplitOptions
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

#Region " Trend Page Changes "
    ''' <summary>
    ''' Maps the chosen model size to its position in model_size and writes that index to word 1. It
    ''' then loads size-specific values into words 105 and 73 to 79, plus the stage bit and the bits
    ''' of words 8 and 9. Indices 12 to 27 never write words 73 to 79.
    ''' </summary>
    Private Sub ModelSize_ChangeCommitted(sender As Object, e As EventArgs) Handles ModelSizeDropBox.SelectionChangeCommitted
        ' Val reads the leading number of the item text, so the match below is numeric rather than
        ' textual: an item and a list entry with the same leading number but different trailing
        ' text still match.
        Dim ms As UInt16 = CUShort(Val(ModelSizeDropBox.SelectedItem))
        Dim SelectIndex As UInt16
        ' Scans all 28 entries, indices 0 to 27, the same range the Case 20 To 27 branch ends on.
        ' The first numeric match wins. If none matches, SelectIndex stays at 0 and the Case Else
        ' defaults are applied.
        For i = 0 To 27
            Dim utFromlist = CUShort(Val(model_size(i)))
            If utFromlist = ms Then
                SelectIndex = CUShort(i)
                Exit For
            End If
        Next
        frmSeries_Residential.Close()
        frmSeries_ComW.Close()
        ' index for model_size
        ChangeParameterValue(1, SelectIndex)
        Select Case SelectIndex
            Case 3 ' Fixed Speed .4T
                ChangeParameterValue(105, 50)
                ChangeParameterValue(73, 1600)
                ChangeParameterValue(74, 425)
                ChangeParameterValue(75, 600)
                ChangeParameterValue(76, 750)
                ChangeParameterValue(77, 750)
                ChangeParameterValue(78, 600)
                ChangeParameterValue(79, 750)
                ' Bit 1 of word 9 is cleared and the whole word is then written from
                ' eepromparameters(9), the pattern every case uses to commit bit edits. Bit 12 of
                ' word 6 is edited here but only committed after the Select.
                ClearBitParameter(9, 1)
                ChangeParameterValue(9, eepromparameters(9))
                ClearBitParameter(6, 12)
            ' Same values as index 3, except that bit 12 of word 6 is set, which later makes the
            ' stage dropdown select its second entry.
            Case 4 ' Verable Speed .4T
                ChangeParameterValue(105, 50)
                ChangeParameterValue(73, 1600)
                ChangeParameterValue(74, 425)
                ChangeParameterValue(75, 600)
                ChangeParameterValue(76, 750)
                ChangeParameterValue(77, 750)
                ChangeParameterValue(78, 600)
                ChangeParameterValue(79, 750)
                ClearBitParameter(9, 1)
                ChangeParameterValue(9, eepromparameters(9))
                SetBitParameter(6, 12)
            Case 6
                ChangeParameterValue(105, 60)
                ' Word 73 depends on word 0: it is 2500 when word 0 is 12 and 1600 otherwise,
                ' while the other words get fixed values.
                If eepromparameters(0) = 12 Then
                    ChangeParameterValue(73, 2500)
                Else
                    ChangeParameterValue(73, 1600)
                End If
                ChangeParameterValue(74, 650)
                ChangeParameterValue(75, 900)
                ChangeParameterValue(76, 1150)
                ChangeParameterValue(77, 1150)
                ChangeParameterValue(78, 900)
                ChangeParameterValue(79, 1150)
                ClearBitParameter(9, 1)
                ChangeParameterValue(9, eepromparameters(9))
                SetBitParameter(6, 12)
            Case 7
                ChangeParameterValue(105, 70)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 850)
                ChangeParameterValue(75, 1200)
                ChangeParameterValue(76, 1500)
                ChangeParameterValue(77, 1500)
                ChangeParameterValue(78, 1200)
                ChangeParameterValue(79, 1500)
                ClearBitParameter(9, 1)
                ChangeParameterValue(9, eepromparameters(9))
                SetBitParameter(6, 12)
            Case 8
                ChangeParameterValue(105, 70)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1100)
                ChangeParameterValue(75, 1500)
                ChangeParameterValue(76, 1900)
                ChangeParameterValue(77, 1900)
                ChangeParameterValue(78, 1500)
                ChangeParameterValue(79, 1900)
                ClearBitParameter(9, 1)
                ChangeParameterValue(9, eepromparameters(9))
                SetBitParameter(6, 12)
            Case 9
                ChangeParameterValue(105, 80)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1250)
                ChangeParameterValue(75, 1750)
                ChangeParameterValue(76, 2200)
                ChangeParameterValue(77, 2200)
                ChangeParameterValue(78, 1750)
                ChangeParameterValue(79, 2200)
                ClearBitParameter(9, 1)
                ChangeParameterValue(9, eepromparameters(9))
                SetBitParameter(6, 12)
            Case 10
                ChangeParameterValue(105, 80)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1300)
                ChangeParameterValue(75, 1850)
                ChangeParameterValue(76, 2300)
                ChangeParameterValue(77, 2300)
                ChangeParameterValue(78, 1850)
                ChangeParameterValue(79, 2300)
                ' Index 10 is the only fixed-size case whose stage bit follows word 0: set when
                ' word 0 is 18, cleared otherwise.
                If eepromparameters(0) = 18 Then
                    SetBitParameter(6, 12)
                Else
                    ClearBitParameter(6, 12)
                End If
                ClearBitParameter(9, 1)
                ChangeParameterValue(9, eepromparameters(9))
            Case 12, 13
                ' Indices 12 and 13 change nothing unless word 0 is 20. In that case they clear
                ' bit 1 of word 9, bits 1 to 5 and 7 of word 8, and bit 12 of word 6.
                If eepromparameters(0) = 20 Then
                    ClearBitParameter(9, 1)
                    ChangeParameterValue(9, eepromparameters(9))
                    ClearBitParameter(8, 2)
                    ClearBitParameter(8, 3)
                    ClearBitParameter(8, 1)
                    ClearBitParameter(8, 4)
                    ClearBitParameter(8, 5)
                    ClearBitParameter(8, 7)
                    ChangeParameterValue(8, eepromparameters(8))
                    ClearBitParameter(6, 12)
                End If
            ' These two sizes set bits 1 and 7 of word 8, bit 12 of word 6 and bit 1 of word 9,
            ' all of which sizes 14, 15, 17 and 19 below clear. They also clear bit 4 of word 8,
            ' which those sizes set, and they never touch word 105.
            Case 16, 18 ' res case the units in res use the settings from the indoor control panel and JALNODEX-MAIN-CB-AFC-VM-401I used for indoor control
                If eepromparameters(0) = 20 Then
                    SetBitParameter(8, 2)
                    ' Bit 3 of word 8 follows word 2, the model function index written by
                    ' ModelFunction_SelectionChangeCommitted: set for functions 2 and 3, cleared
                    ' otherwise.
                    If eepromparameters(2) = 2 Or eepromparameters(2) = 3 Then
                        SetBitParameter(8, 3)
                    Else
                        ClearBitParameter(8, 3)
                    End If
                    SetBitParameter(8, 1)
                    ClearBitParameter(8, 4)
                    ClearBitParameter(8, 5)
                    SetBitParameter(8, 7)
                    ChangeParameterValue(8, eepromparameters(8))
                    SetBitParameter(6, 12)
                    SetBitParameter(9, 1)
                    ChangeParameterValue(9, eepromparameters(9))
                End If
            Case 14, 15, 17, 19 'res case the units in res use the settings from the indoor control panel and JALNODEX-MAIN-CB-AFC-VM-401I used for indoor control
                If eepromparameters(0) = 20 Then
                    SetBitParameter(8, 2)
                    If eepromparameters(2) = 2 Or eepromparameters(2) = 3 Then
                        SetBitParameter(8, 3)
                    Else
                        ClearBitParameter(8, 3)
                    End If
                    ClearBitParameter(8, 1)
                    SetBitParameter(8, 4)
                    ClearBitParameter(8, 5)
                    ClearBitParameter(8, 7)
                    ChangeParameterValue(8, eepromparameters(8))
                    ClearBitParameter(6, 12)
                    ClearBitParameter(9, 1)
                    ChangeParameterValue(9, eepromparameters(9))

                    ' Word 105 is chosen from Unit_Size, not from SelectIndex: 70 when Unit_Size
                    ' is 14, 80 otherwise.
                    If Unit_Size = 14 Then
                        ChangeParameterValue(105, 70)
                    Else
                        ChangeParameterValue(105, 80)
                    End If
                End If

            ' Commercial indices set bit 2 of word 8 and bit 1 of word 9 for any word 0. The
            ' valve, fan, CAN and low-noise bits and the stage bit are set only when word 0 is 20.
            ' Word 8 edits made outside that branch are committed later by the stage handler call
            ' at the end.
            Case 20 To 27  'commercial models
                SetBitParameter(8, 2)
                SetBitParameter(9, 1)
                ChangeParameterValue(9, eepromparameters(9))
                If eepromparameters(2) = 2 Or eepromparameters(2) = 3 Then 'VRSTARTSTOPCONTRLENABLE = 3
                    SetBitParameter(8, 3)
                Else
                    ClearBitParameter(8, 3)
                End If
                If eepromparameters(0) = 20 Then
                    SetBitParameter(8, 1) 'analog valve driver on
                    SetBitParameter(8, 4) 'outdoor fan modulation
                    SetBitParameter(8, 5) 'can bus interface
                    SetBitParameter(8, 7) 'pwm or low noise control pin used
                    ChangeParameterValue(8, eepromparameters(8))
                    SetBitParameter(6, 12)
                End If
            ' Reached by indices 0, 1, 2, 5 and 11 and by an unmatched size. Unlike the listed
            ' fixed-size cases, it leaves the word 9 and stage bits untouched.
            Case Else
                ChangeParameterValue(105, 80)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1350)
                ChangeParameterValue(75, 1900)
                ChangeParameterValue(76, 2400)
                ChangeParameterValue(77, 2400)
                ChangeParameterValue(78, 1900)
                ChangeParameterValue(79, 2400)
        End Select
        ' Applied after the Select, so it overrides any case: with word 0 at 12, word 105 ends at
        ' 80 even for index 3, which set 50.
        If eepromparameters(0) = 12 Then
            ChangeParameterValue(105, 80)
        End If
        ' Likewise forces the stage bit clear for these word 0 values, whatever the case chose.
        If eepromparameters(0) = 12 Or eepromparameters(0) = 19 Or eepromparameters(0) = 8 Then
            ClearBitParameter(6, 12)
        End If
        ' Word 6 is committed once here because the cases only edit its bits.
        ChangeParameterValue(6, eepromparameters(6))
        ChangeParameterValue(80, 15)
        ' Sends the size changes before the alarm form is reset and before the stage handler runs,
        ' which sends again.
        SendReadParameters()
        frmAlarms.Close()
        ' The reset handlers are called directly with Nothing for sender and e after frmAlarms is
        ' closed, so they have to work without either argument.
        frmAlarms.ResetStage1Button_Click(Nothing, Nothing)
        frmAlarms.ResetStage2Button_Click(Nothing, Nothing)
        ' The stage dropdown is set from bit 12 of word 6, and the stage handler is called by hand
        ' because setting SelectedIndex in code does not raise SelectionChangeCommitted. That
        ' handler rewrites bits 1, 5 and 7 of word 8 and bit 1 of word 9. For example, for index
        ' 16 with word 0 at 20, bit 5 of word 8, cleared above, ends up set.
        If CheckBitParameter(6, 12) = True Then
            NumberOfStagesDropBox.SelectedIndex = 1
        Else
            NumberOfStagesDropBox.SelectedIndex = 0
        End If
        NumberOfStages_SelectionChangeCommitted(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Maps the chosen model function to its index in model_function and writes that index to word
    ''' 2 for each listed function. It also adjusts words 6, 8, 9, 11 and 61 for that function, then
    ''' commits words 6, 8 and 9 together at the end.
    ''' </summary>
    Private Sub ModelFunction_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ModelFunctionDropBox.SelectionChangeCommitted
        ' Matching is on the exact item text. An unmatched text leaves SelectIndex at 0 and
        ' applies the full-functionality case.
        Dim mf As String = CStr(ModelFunctionDropBox.SelectedItem)
        Dim SelectIndex As UInt16
        For i = 0 To 6
            Dim utFromlist = model_function(i)
            If utFromlist = mf Then
                SelectIndex = CUShort(i)
                Exit For
            End If
        Next
        frmSeries_Residential.Close()
        frmSeries_ComW.Close()
        Select Case SelectIndex 'model_function array
            Case 0  'full fuctionality
                ChangeParameterValue(2, 0)
                ClearBitParameter(6, 8) 'Discharge Air Tempeture is Control Indoor Heat Pump
                ClearBitParameter(9, 8)  'VFD_Command_Coil
                ' Bit 9 of word 9 mirrors bit 6 of word 6 in functions 0, 1, 2, 3 and 6. Functions
                ' 4 and 5 leave it as it was.
                If CheckBitParameter(6, 6) = True Then
                    SetBitParameter(9, 9)    'PRESSURE_CONTROL_ENABLE
                Else
                    ClearBitParameter(9, 9)  'PRESSURE_CONTROL_ENABLE
                End If
                If eepromparameters(0) = 20 Or eepromparameters(0) = 21 Then
                    ClearBitParameter(8, 3)    'VRSTARTSTOPCONTRLENABLE
                End If
                ' Only function 0 sets word 11 to 2, and only when word 0 is 12.
                If eepromparameters(0) = 12 Then
                    ChangeParameterValue(11, 2)
                End If
            Case 1  'modular function
                ChangeParameterValue(2, 1)
                ClearBitParameter(6, 8)
                ClearBitParameter(9, 8)  'VFD_Command_Coil
                If CheckBitParameter(6, 6) = True Then
                    SetBitParameter(9, 9)    'PRESSURE_CONTROL_ENABLE
                Else
                    ClearBitParameter(9, 9)  'PRESSURE_CONTROL_ENABLE
                End If
                If eepromparameters(0) = 20 Or eepromparameters(0) = 21 Then
                    ClearBitParameter(8, 3)    'VRSTARTSTOPCONTRLENABLE
                End If
            Case 2  'Chiller only function (no DX function)
                ChangeParameterValue(2, 2)
                ClearBitParameter(6, 8)
                ClearBitParameter(9, 8)  'VFD_Command_Coil
                If CheckBitParameter(6, 6) = True Then
                    SetBitParameter(9, 9)    'PRESSURE_CONTROL_ENABLE
                Else
                    ClearBitParameter(9, 9)  'PRESSURE_CONTROL_ENABLE
                End If
                If eepromparameters(0) = 20 Then
                    ' Word 1 holds the model size index, so bit 3 of word 8 is set for every size
                    ' except 12 and 13. The empty Then branch leaves the bit unchanged for those
                    ' two.
                    If eepromparameters(1) = 12 Or
                    eepromparameters(1) = 13 Then
                    Else
                        SetBitParameter(8, 3)    'VRSTARTSTOPCONTRLENABLE
                    End If
                End If
            Case 3  'Chiller only function ( DX function with Control)
                ChangeParameterValue(2, 3)
                ClearBitParameter(6, 8)
                ClearBitParameter(9, 8)  'VFD_Command_Coil
                If CheckBitParameter(6, 6) = True Then
                    SetBitParameter(9, 9)    'PRESSURE_CONTROL_ENABLE
                Else
                    ClearBitParameter(9, 9)  'PRESSURE_CONTROL_ENABLE
                End If
                If eepromparameters(0) = 20 Then
                    If eepromparameters(1) = 12 Or
                    eepromparameters(1) = 13 Then
                    Else
                        SetBitParameter(8, 3)    'VRSTARTSTOPCONTRLENABLE
                    End If
                End If
                ' For word 0 at 13 or 14, the set point in word 61 drops to 30 and the
                ' LPSIgnoreOnStartHeat maximum to 45. The heat pump case below raises that maximum
                ' to 90 before setting word 61 to 90.
                If eepromparameters(0) = 13 Or eepromparameters(0) = 14 Then
                    ChangeParameterValue(61, 30)  'set point changed to 30
                    LPSIgnoreOnStartHeat.Maximum = 45
                End If
            Case 4  'Heat pump only function
                ' The heat pump function also forces word 3, the refrigerant index written by
                ' RefrigerantType_SelectionChangeCommitted, to 3 without applying that handler's
                ' refrigerant limits.
                ChangeParameterValue(2, 4)

                ChangeParameterValue(3, 3)

                ClearBitParameter(6, 8)
                LPSIgnoreOnStartHeat.Maximum = 90
                ChangeParameterValue(61, 90)
                ' This case leaves bit 8 of word 9 alone and sets bits 4 and 5, which function 5
                ' clears again.
                ClearBitParameter(9, 6)  'VFD_Command_Enable
                ClearBitParameter(9, 7)  'PWM_Control_Enable
                SetBitParameter(9, 4)    'ENABLE_HPWH_VALVE = True
                SetBitParameter(9, 5)    'HEAT_MODE_REVERSE_LOGIC = true
            Case 6  'Fan coil function
                ChangeParameterValue(2, 6)
                ClearBitParameter(6, 8)
                ClearBitParameter(9, 8)  'VFD_Command_Coil
                If CheckBitParameter(6, 6) = True Then
                    SetBitParameter(9, 9)    'PRESSURE_CONTROL_ENABLE
                Else
                    ClearBitParameter(9, 9)  'PRESSURE_CONTROL_ENABLE
                End If
            ' Function 5 neither clears bit 8 of word 6 nor touches bits 8 and 9 of word 9. It
            ' forces word 11 to 1, the same value the MODBUS branch of the control source handler
            ' picks for this function.
            Case 5  'Convertable heat pump, cooling only

                ChangeParameterValue(2, 5)
                ChangeParameterValue(11, 1)
                ClearBitParameter(9, 4)
                ClearBitParameter(9, 5)
        End Select
        ' Runs for every function. With no fluid type selected, SelectedIndex is -1 and word 30 is
        ' written as -1.
        ChangeParameterValue(30, CShort(IndoorFluidTypeDropBox.SelectedIndex))
        ' Bit 1 of word 6 is cleared for every function, and words 6, 9 and 8 are written back
        ' whole even when the chosen case left them unchanged.
        ClearBitParameter(6, 1)
        ChangeParameterValue(6, eepromparameters(6))
        ChangeParameterValue(9, eepromparameters(9))
        ChangeParameterValue(8, eepromparameters(8))
        SendReadParameters()
    End Sub

    ''' <summary>
    ''' Writes the refrigerant index to word 3 and loads the temperature and pressure limits for it.
    ''' Indices 6 to 8 also set up analog input 3, and depending on word 0 analog input 2, through
    ''' PushComd commands and the select bits in word 84.
    ''' </summary>
    Private Sub RefrigerantType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles RefrigerantTypeDropBox.SelectionChangeCommitted
        frmSeries_Residential.Close()
        frmSeries_ComW.Close()
        ' Holds the value written to word 203 at the end. The customer-defined case never assigns
        ' it, so that choice writes 0.
        Dim defrosttempmax As UInt16
        Dim res As String = CStr(RefrigerantTypeDropBox.SelectedItem)
        Dim SelectIndex As UInt16
        For i = 0 To 8
            Dim utFromlist = model_refrigerant(i)
            If utFromlist = res Then
                SelectIndex = CUShort(i)
                Exit For
            End If
        Next
        ' Word 84 is zeroed directly in the array, so select bits from an earlier choice are
        ' dropped unless the branch below sets them again. The word is committed further down.
        eepromparameters(84) = 0
        ChangeParameterValue(3, SelectIndex)
        Select Case SelectIndex
            Case 0, 6
                'R-22
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)

                defrosttempmax = 375
                ' For indices 0 and 6, words 71, 12, 14 and 16 are written only when word 0 is 20,
                ' whereas indices 1, 4, 5 and 8 write them for any unit.
                If eepromparameters(0) = 20 Then
                    ChangeParameterValue(71, 132)
                    ChangeParameterValue(12, 108)  'Upper_High_Limit_Discharge_Temp_Set_Point upper indoor coil pipe
                    ChangeParameterValue(14, 108)  'Low_Pressurure_1_Discharge_Temp_Lo_SP
                    ChangeParameterValue(16, 100)  'Low_Pressurure_2_Discharge_Temp_Lo_SP
                End If
            Case 1, 4
                'R-410A
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                defrosttempmax = 275
                ChangeParameterValue(71, 122)
                ChangeParameterValue(12, 108)  'Upper_High_Limit_Discharge_Temp_Set_Point upper indoor coil pipe
                ChangeParameterValue(14, 108)  'Low_Pressurure_1_Discharge_Temp_Lo_SP
                ChangeParameterValue(16, 100)  'Low_Pressurure_2_Discharge_Temp_Lo_SP
            ' Customer defined writes no words here, leaving words 4, 5, 71, 12, 14 and 16 at
            ' their current values.
            Case 2
                'Customer Defined
            Case 3, 7
                'R-134A
                ChangeParameterValue(4, 8)
                ' Indices 3 and 7 write word 4 but never word 5, unlike the other refrigerant
                ' cases.
                defrosttempmax = 225

                If eepromparameters(0) = 20 Then
                    ChangeParameterValue(71, 162)
                    ChangeParameterValue(12, 140)  'Upper_High_Limit_Discharge_Temp_Set_Point upper indoor coil pipe
                    ChangeParameterValue(14, 140)  'Low_Pressurure_1_Discharge_Temp_Lo_SP
                    ChangeParameterValue(16, 130)  'Low_Pressurure_2_Discharge_Temp_Lo_SP
                End If

                If eepromparameters(0) = 13 Then
                    ChangeParameterValue(24, 0)
                    ChangeParameterValue(25, 0)
                End If
            Case 5, 8
                'R-404A
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                defrosttempmax = 225
                ChangeParameterValue(71, 162)
                ChangeParameterValue(12, 140)  'Upper_High_Limit_Discharge_Temp_Set_Point upper indoor coil pipe
                ChangeParameterValue(14, 140)  'Low_Pressurure_1_Discharge_Temp_Lo_SP
                ChangeParameterValue(16, 130)  'Low_Pressurure_2_Discharge_Temp_Lo_SP
        End Select

        ' Bit 6 of word 195 is set for indices 6 and 8 and cleared for all others, and word 195 is
        ' committed immediately.
        If SelectIndex = 6 Or SelectIndex = 8 Then
            SetBitParameter(195, 6)
        Else
            ClearBitParameter(195, 6)
        End If

        ChangeParameterValue(195, eepromparameters(195))
        ' Indices 6, 7 and 8 share the analog input setup. The WN and WU commands send AI3 the
        ' name Discharge_Temp1 and the value 64, its multiplier is set to 100 and its offset to 0,
        ' and its select bit is set in the freshly zeroed word 84.
        If SelectIndex = 6 Or SelectIndex = 7 Or SelectIndex = 8 Then
            SetBitParameter(8, 6)
            SetBitParameter(8, 10)
            'setup analog 3  for low temp
            PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI3)) & " Discharge_Temp1")
            ' Str puts a leading space before a non-negative number and Trim removes it, so each
            ' command has exactly one space between its fields.
            PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI3)) & " 64")
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_MULT, 100)
            ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_3_OFFSET, 0)
            SetBitParameter(84, AI3_10K_SEL)
            ' For word 0 at 18 or 4, AI2 gets the same setup under the name Discharge_Temp2, and
            ' bits 7 and 11 of word 8 are set unconditionally.
            If eepromparameters(0) = 18 Or eepromparameters(0) = 4 Then
                SetBitParameter(8, 7)
                SetBitParameter(8, 11)
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Discharge_Temp2")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 64")
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 0)
                SetBitParameter(84, AI2_10K_SEL)
            End If

            ' For word 0 at 20, AI2 is set up the same way, but bits 7 and 11 of word 8 follow the
            ' stage bit, bit 12 of word 6.
            If eepromparameters(0) = 20 Then
                'now setup analog 2 for high temp
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Discharge_Temp2")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 64")
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 0)
                SetBitParameter(84, AI2_10K_SEL)
                If CheckBitParameter(6, 12) = True Then
                    SetBitParameter(8, 7)
                    SetBitParameter(8, 11)
                Else
                    ClearBitParameter(8, 7)
                    ClearBitParameter(8, 11)
                End If
            End If
        End If
        ' Words 8 and 84 are committed after all branches, so every bit edit above reaches them.
        ' This includes the zeroing of word 84 for indices that skip the analog setup.
        ChangeParameterValue(8, eepromparameters(8))
        ChangeParameterValue(84, eepromparameters(84))
        ' ClearBitParameter's return value is passed straight to ChangeParameterValue, so bit 0 of
        ' word 7 is cleared and committed in one step.
        ChangeParameterValue(7, ClearBitParameter(7, 0))
        ' Runs after words 3, 71, 12, 14 and 16 have been written for the new refrigerant.
        SetDischargeControlLimits()
        ChangeParameterValue(203, defrosttempmax)
        SendReadParameters()
    End Sub

    ''' <summary>
    ''' Sets or clears the stage bit, bit 12 of word 6, from the dropdown and adjusts bits 1, 5 and
    ''' 7 of word 8 and bit 1 of word 9 to match. ModelSize_ChangeCommitted calls it with Nothing
    ''' arguments after setting SelectedIndex itself.
    ''' </summary>
    Private Sub NumberOfStages_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles NumberOfStagesDropBox.SelectionChangeCommitted
        'If the number of total stages of a unit is 2, and if one stage failed, both stages should be shut down 
        If NumberOfStagesDropBox.SelectedIndex = 1 Then
            ChangeParameterValue(6, SetBitParameter(6, 12))
            If eepromparameters(0) = 20 Or eepromparameters(0) = 21 Then ' defrost = 20 , coolonly =21
                SetBitParameter(8, 1)
                SetBitParameter(8, 5)
                SetBitParameter(8, 7)
                SetBitParameter(9, 1)
            Else
                ' For other word 0 values, a two-stage choice clears these word 8 bits but leaves
                ' bit 1 of word 9 as it was. Only the single-stage branch clears that bit.
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 7)
            End If
        Else ' If the number of total stages of a unit is 0 or 1, only the stage could turn on or off
            ' The Else also covers a SelectedIndex of -1, when nothing is selected.
            ChangeParameterValue(6, ClearBitParameter(6, 12))

            ClearBitParameter(8, 1)
            ClearBitParameter(8, 5)
            ClearBitParameter(8, 7)
            ClearBitParameter(9, 1)
        End If
        ChangeParameterValue(8, eepromparameters(8))
        ChangeParameterValue(9, eepromparameters(9))
        SendReadParameters()
    End Sub


    ''' <summary>
    ''' Writes the step count for the chosen valve type to word 156. An index outside 0 to 4,
    ''' including -1, falls back to the standard 2500.
    ''' </summary>
    Private Sub EEVSteps_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles EEVStepsDropBox.SelectionChangeCommitted
        Select Case EEVStepsDropBox.SelectedIndex
            Case 0
                'standard
                ChangeParameterValue(156, 2500)
            Case 1
                'X-value
                ChangeParameterValue(156, 1596)
            Case 2
                'Universal
                ChangeParameterValue(156, 3193)
            Case 3
                '2X
                ChangeParameterValue(156, 6386)
            Case 4
                'wex11
                ChangeParameterValue(156, 500)
            Case Else
                'standard
                ChangeParameterValue(156, 2500)
        End Select
        DelaySendReadParameters()
    End Sub

    ''' <summary>
    ''' Writes the maximum outdoor fan reduction to word 54 in steps of 5 per index, so index 3
    ''' gives 15. The leading zeros in the literals do not change their decimal values.
    ''' </summary>
    Private Sub OutdoorFanDropBox_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles OutdoorFanMaxReductionDropBox.SelectionChangeCommitted
        Select Case OutdoorFanMaxReductionDropBox.SelectedIndex
            Case 0
                ChangeParameterValue(54, 0000)
            Case 1
                ChangeParameterValue(54, 0005)
            Case 2
                ChangeParameterValue(54, 0010)
            Case 3
                ChangeParameterValue(54, 0015)
            Case 4
                ChangeParameterValue(54, 0020)
            Case 5
                ChangeParameterValue(54, 0025)
            Case 6
                ' Indices 6 to 8 give 30, 35 and 40 only when word 1, the model size index, is 8,
                ' 9 or 10. Otherwise they are capped at 25: for example, index 7 with word 1 at 12
                ' writes 25.
                If eepromparameters(1) = 8 Or eepromparameters(1) = 9 Or eepromparameters(1) = 10 Then
                    ChangeParameterValue(54, 0030)
                Else
                    ChangeParameterValue(54, 0025)
                End If
            Case 7
                If eepromparameters(1) = 8 Or eepromparameters(1) = 9 Or eepromparameters(1) = 10 Then
                    ChangeParameterValue(54, 0035)
                Else
                    ChangeParameterValue(54, 0025)
                End If
            Case 8
                If eepromparameters(1) = 8 Or eepromparameters(1) = 9 Or eepromparameters(1) = 10 Then
                    ChangeParameterValue(54, 0040)
                Else
                    ChangeParameterValue(54, 0025)
                End If
            ' Any other index, including -1, writes 0.
            Case Else
                ChangeParameterValue(54, 0000)
        End Select
        DelaySendReadParameters()
    End Sub

    ''' <summary>
    ''' Writes the control source code to word 10: 0 for BACnet, 1 for Signals and 2 for MODBUS.
    ''' BACnet forces word 11 to 0, while Signals and MODBUS only make sure word 11 is not left at
    ''' 0.
    ''' </summary>
    Private Sub ControlSourceAir_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ControlSourceAirDropBox.SelectionChangeCommitted
        If ControlSourceAirDropBox.SelectedItem = "BACnet" Then
            ChangeParameterValue(10, 0)
            ChangeParameterValue(11, 0)
        ElseIf ControlSourceAirDropBox.SelectedItem = "Signals" Then
            ChangeParameterValue(10, 1)
            ' An existing nonzero word 11 is kept, so this only fills in a default.
            If eepromparameters(11) = 0 Then
                ChangeParameterValue(11, 1)
            End If
        ElseIf ControlSourceAirDropBox.SelectedItem = "MODBUS" Then
            ChangeParameterValue(10, 2)
            If eepromparameters(11) = 0 Then
                If eepromparameters(2) = 5 Then
                    ' Function 5 takes 1, as the model function handler's case 5 writes it.
                    ChangeParameterValue(11, 1)
                Else
                    ChangeParameterValue(11, 2)
                End If
            End If
        End If
        ' These bits are cleared and word 6 committed for any item, even one matching none of the
        ' three texts, which leaves words 10 and 11 unchanged.
        ClearBitParameter(6, 8)
        ClearBitParameter(6, 1)
        ChangeParameterValue(6, eepromparameters(6))
        ' A checked manual override on the main form is unchecked, and Manual_Override_Mode is
        ' called so the form acts on that change.
        If frmJALNODEXMain.ManualOverrideButton.Checked = True Then
            frmJALNODEXMain.ManualOverrideButton.Checked = False
            frmJALNODEXMain.Manual_Override_Mode()
        End If
        DelaySendReadParameters()
    End Sub


#End Region       'trend page


End Class
