' Reconfigures a connected control board for the series picked in ModelSeriesDropBox by sending a
' fixed set of parameter values, bit flags and object name and unit commands. The one method first
' turns the parameters LEDs red, disables the configuration tabs, closes the sub-screens and
' writes settings shared by all series. It then picks per-series values by SelectedIndex, and
' after that applies further settings keyed by the exact SelectedItem text. Bit edits to words 6,
' 7, 8, 9 and 195 made through SetBitParameter and ClearBitParameter are each followed by a
' ChangeParameterValue of that word with its current eepromparameters entry. Most writes sit
' between SkipSave being set True and set back to False, and the method ends by calling
' DelaySendReadParameters.
Imports System.Drawing.Drawing2D
Imports System.Environment
Imports System.IO.Ports
Imports Gen2_Objects
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class frmConfiguration
    Inherits Form

    ''' <summary>
    ''' Takes no arguments; every choice comes from ModelSeriesDropBox. The first Select keys on
    ''' SelectedIndex, while the later tests compare SelectedItem with exact strings such as "PC"
    ''' and "ATW2". Reordering the list therefore changes which index branch runs, and renaming an
    ''' item changes which string branch runs. Where a parameter is written twice, the later value
    ''' is the last one in the sequence.
    ''' </summary>
    Public Sub ModelSelectionChange()

        'This function will change the control board indexing/model to change between Gen2 models

        frmJALNODEXMain.ParametersLED.Image = RedOn16.Image
        Me.ParametersLED.Image = RedOn16.Image
        'turn off tab for a sec to get rid of annoying flashes on other tabs
        ConfigurationTabs.Enabled = False
        ' The title text and the disabled tabs set here are not changed back anywhere in this
        ' method.
        Me.Text = "Configuration Page - Updating Control Board..."

        ' Parameters 80, 43 and 49 are written before SkipSave is set True below. 43 and 49 are
        ' written again with the same value 10 after the Select, so those two end at 10 whichever
        ' branch runs.
        ChangeParameterValue(80, 15)
        ChangeParameterValue(43, 10)
        ChangeParameterValue(49, 10)

        ' The alarms screen is closed and then its stage 1 and stage 2 reset buttons are fired
        ' through PerformClick, in that order.
        frmAlarms.Close()
        frmAlarms.ResetStage1Button.PerformClick()
        frmAlarms.ResetStage2Button.PerformClick()
        ' These sub-screens are closed before any per-series value is written.
        frmSeries_Residential.Close() ' Close Sub Screens
        frmSeries_ComW.Close()
        frmSetpointControl.Close()
        ' Word 9 bits 0 and 3 are set and bits 9 and 8 cleared for every series. These edits go
        ' out only with the ChangeParameterValue(9, ...) inside each Case, so an index with no
        ' Case (7, 8, or -1 when nothing is selected) gets no write of word 9 in this method.
        SetBitParameter(9, 0)
        SetBitParameter(9, 3)
        ClearBitParameter(9, 9)
        ClearBitParameter(9, 8)
        ' Word 6 bits 7, 14 and 11 are cleared here. Word 6 is written inside most Cases and again
        ' unconditionally after the bit 13 clear near the end, so these clears are carried by that
        ' final write even for indexes 3 and 4, which edit word 6 bits without writing the word.
        ClearBitParameter(6, 7)
        ClearBitParameter(6, 14)
        ClearBitParameter(6, 11)
        ' Resets object AI2 to the name "AI2" and unit 5 for every series. Str gives a leading
        ' space for a non-negative number and Trim removes it, so an index value of 7 would yield
        ' "WN 7 AI2". Cases that rename AI2 to Condensate_Alarm push their commands after this
        ' pair. Indexes 2, 3, 4, 6, 13 to 18 never rename AI2, so it keeps this reset name.
        PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " AI2")
        PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")

        ' SkipSave stays True from here until it is set False just before the last write of
        ' parameter 54. Every per-series write in between runs with it True.
        SkipSave = True
        ' IDFLO limits on the form: "PC" or "WP (Pool)" gives Maximum 6 and Minimum 1, and any
        ' other item gives Maximum 3 and Minimum 2. The match is on exact text. "APC - Future
        ' Use", which joins PC and pool in the temperature block further down, is not included
        ' here.
        If (ModelSeriesDropBox.SelectedItem = "PC") Or (ModelSeriesDropBox.SelectedItem = "WP (Pool)") Then
            IDFLOMaxCount.Maximum = 6
            IDFLOCountReduceTime.Minimum = 1
        Else
            IDFLOMaxCount.Maximum = 3
            IDFLOCountReduceTime.Minimum = 2
        End If
        ' 1440 is 24 × 60, the number of minutes in a day.
        ChangeParameterValue(204, 1440) 'set update every day
        ' Word 8 bits 10 and 11 are cleared for all series. The Cases edit only bits 0 to 7 of
        ' word 8, and every Case writes word 8, so these two clears go out with that write.
        ClearBitParameter(8, 10)
        ClearBitParameter(8, 11)
        ' Per-series values keyed by list position. There are Cases for indexes 0 to 6 and 9 to
        ' 19. Index 7, 8, -1 (no selection) or anything above 19 matches none of them and gets
        ' only the shared writes before and after this Select. Shared bodies (5 and 9; 6, 13 and
        ' 14; 10 and 11; 17 and 18) split their few differing values with inner tests on
        ' SelectedIndex.
        Select Case ModelSeriesDropBox.SelectedIndex
            ' Index 0 renames AI2 to Condensate_Alarm with unit 5 and writes its scaling as
            ' multiplier 100 and offset 0. It writes nothing to 71 or 203, so those keep whatever
            ' they held before this method.
            Case 0
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")

                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 0)
                ' Parameter 0 differs by index. It is 0 for index 0, 1 for 1, 2 for 2, 4 for 3 and
                ' 5 for 4. It is 12 for 5 and 9, 9, 17 or 8 for 6, 13 or 14, 14 for 11 and 13 for
                ' 10. It is 15 for 12, 18 for 15, 19 for 16, 20 for 17, 21 for 18 and 3 for 19.
                ChangeParameterValue(0, 0)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 1)
                ' 97 is 400 in most Cases and 500 for indexes 15, 17 and 18.
                ChangeParameterValue(97, 400)
                ' 26 = -7 is written only by indexes 0 to 4 and 19; the other Cases leave
                ' parameter 26 unchanged.
                ChangeParameterValue(26, -7)

                ' Bit edits to word 6 come first, then a write of the whole word. The value passed
                ' is eepromparameters(6) as it stands after these calls, so the bit calls must
                ' stay before the write. For index 0, bits 0, 8 and 1 end cleared and bit 12 set.
                ClearBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                ' For index 0, bits 0 to 7 of word 8 are all cleared before the word is written
                ' with its array value.
                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ' With the shared edits at the top, index 0 leaves word 9 with bits 0, 2 and 3 set
                ' and bits 1 and 4 to 9 cleared.
                ClearBitParameter(9, 1)
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                ClearBitParameter(9, 4)
                ClearBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ' 32, 30 and 34 are 5, 6, 6 for indexes 0, 1 and 19, and 0, 6, 6 for 10 and 11.
                ' They are 5, 0, 6 for 2, 3, 4, 5 and 9, 0, 0, 6 for 6 and 12 to 16, and 0, 0, 4
                ' for 17 and 18.
                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 6)
                ChangeParameterValue(34, 6)

                ' 57, 66, 58, 67, 35 and 39 are 10 in every Case of this Select.
                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ' 59, 60, 68 and 69 are each 3 here. Indexes 6 and 10 to 18 write 59 as 2 instead.
                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ' 36 = 2 and 37 = 3 in every Case. 40 and 41 are 2 and 3 except for indexes 5, 9
                ' and 14, which write 6 and 1.
                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ' 91 and 92 are 15 in every Case. 93 and 94 vary between 400/500, 500/600,
                ' 400/600, 400/250 and 500/500. 95 and 96 are written by every Case except indexes
                ' 3, 4, 17 and 18, which leave them unchanged.
                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ' 4 and 5 are 8 in every Case.
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                ' 73 to 79 are written as 2500, 1100, 1500, 1900, 1900, 1500, 1900. Only indexes
                ' 0, 1, 5, 9, 10, 11, 12 and 19 write this group; the rest leave it as it was.
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1100)
                ChangeParameterValue(75, 1500)
                ChangeParameterValue(76, 1900)
                ChangeParameterValue(77, 1900)
                ChangeParameterValue(78, 1500)
                ChangeParameterValue(79, 1900)
            ' Index 1 repeats index 0's AI2 setup but writes parameter 0 as 1 and 11 as 2, and
            ' adds 71 = 122 and 203 = 350. It also clears word 6 bit 6 and sets word 9 bits 4 and
            ' 5.
            Case 1
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")

                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 0)
                ChangeParameterValue(0, 1)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(26, -7)
                ChangeParameterValue(203, 350)

                ClearBitParameter(6, 0)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                ' Word 7 bit 3 is set only here and in index 12, and no write of word 7 follows
                ' inside this Case. The shared word 7 block near the end edits other bits and then
                ' writes the word without touching bit 3, so this bit is carried into that write.
                SetBitParameter(7, 3)

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ClearBitParameter(9, 1)
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 6)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1100)
                ChangeParameterValue(75, 1500)
                ChangeParameterValue(76, 1900)
                ChangeParameterValue(77, 1900)
                ChangeParameterValue(78, 1500)
                ChangeParameterValue(79, 1900)
            ' Index 2 has no PushComd, so AI2 keeps the reset name and unit. It sets word 6 bit 0
            ' where indexes 0 and 1 clear it, and uses 30 = 0 and 62 = 30.
            Case 2
                ChangeParameterValue(0, 2)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(26, -7)
                ChangeParameterValue(203, 200)

                SetBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ClearBitParameter(9, 1)
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 30)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
            ' Index 3 renames AI1 to Stage2_Current with unit 3 and writes its scaling as
            ' multiplier 1000 and offset 0. It writes parameter 1 as 9 and 196 as 960, and sets
            ' word 8 bit 3 and word 9 bit 1.
            Case 3
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI1)) & " Stage2_Current")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI1)) & " 3")
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_MULT, 1000)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, 0)
                ChangeParameterValue(0, 4)
                ChangeParameterValue(1, 9)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(26, -7)
                ChangeParameterValue(203, 200)
                ChangeParameterValue(196, 960)

                ' Word 6 bits are edited here, but this Case has no ChangeParameterValue(6, ...).
                ' These edits are carried only by the unconditional write of word 6 further down.
                SetBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                SetBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                SetBitParameter(9, 1)
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)
                ' 89 and 90 are 6 here, where most Cases use 4. Index 4 uses 8, 10 and 11 use 5,
                ' and 15 writes 4 and 2.
                ChangeParameterValue(89, 6)
                ChangeParameterValue(90, 6)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
            ' Index 4 differs from 3 by writing 1 = 8, 2 = 2, 3 = 5 and 71 = 162. It also sets
            ' word 8 bits 6 and 7 and writes 93/94 as 500/600. The value 5 for parameter 3 is one
            ' of those the eepromparameters(3) test near the end looks for.
            Case 4
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI1)) & " Stage2_Current")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI1)) & " 3")
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_MULT, 1000)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, 0)

                ChangeParameterValue(0, 5)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 2)
                ChangeParameterValue(3, 5)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 162)
                ChangeParameterValue(26, -7)
                ChangeParameterValue(203, 200)
                ChangeParameterValue(196, 960)

                ' As in index 3, the word 6 bit edits here are carried only by the write of word 6
                ' near the end.
                SetBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                SetBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                SetBitParameter(8, 6)
                SetBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                SetBitParameter(9, 1)
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)
                ChangeParameterValue(89, 8)
                ChangeParameterValue(90, 8)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 500)
                ChangeParameterValue(94, 600)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
            ' Indexes 6, 13 and 14 share one body. The inner test chooses parameter 0, parameter
            ' 2, 40/41 and word 6 bit 12. For example, index 14 gives 0 = 8, 2 = 0, 40 = 6 and 41
            ' = 1, and clears bit 12. Index 13 takes the Else, giving 0 = 17 and 2 = 3 and setting
            ' bit 12.
            Case 6, 13, 14
                If (ModelSeriesDropBox.SelectedIndex = 6) Then
                    ChangeParameterValue(0, 9)
                    ChangeParameterValue(2, 1)
                    ChangeParameterValue(40, 2)
                    ChangeParameterValue(41, 3)
                    SetBitParameter(6, 12)
                ElseIf (ModelSeriesDropBox.SelectedIndex = 14) Then
                    ChangeParameterValue(0, 8)
                    ChangeParameterValue(2, 0)
                    ChangeParameterValue(40, 6)
                    ChangeParameterValue(41, 1)
                    ClearBitParameter(6, 12)
                Else
                    ChangeParameterValue(0, 17)
                    ChangeParameterValue(2, 3)
                    ChangeParameterValue(40, 2)
                    ChangeParameterValue(41, 3)
                    SetBitParameter(6, 12)
                End If
                ' Word 6 is written after the inner test, so whichever bit 12 setting that test
                ' made is in the value passed.
                SetBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 1)
                ChangeParameterValue(6, eepromparameters(6))
                ChangeParameterValue(1, 8)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(203, 350)

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ' Word 8 bit 2 follows obj(13).BoolValue inversely: True clears it and False sets
                ' it. The same test appears in indexes 12, 15 and 16.
                If obj(13).BoolValue Then
                    ClearBitParameter(8, 2)
                Else
                    SetBitParameter(8, 2)
                End If
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ' Word 9 for these indexes has bits 4 to 7 set and bits 1 and 2 cleared.
                ClearBitParameter(9, 1)
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)

                ' 61 and 62 are both 30 here, where indexes 0, 1, 3 to 5, 9 and 17 to 19 use 90
                ' for both.
                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 30)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
            ' Indexes 5 and 9 run this body with no inner test, so both produce identical writes.
            ' It writes parameter 2 as 0, 71 as 112 and 196 as 1920. 206 and 210 are written only
            ' here.
            Case 5, 9
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 0)
                ChangeParameterValue(0, 12)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 0)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 112)
                ChangeParameterValue(206, 2)
                ChangeParameterValue(210, 10)
                ChangeParameterValue(203, 350)
                ChangeParameterValue(196, 1920)

                ' Word 6 bits 6, 8, 1, 12 and 10 are cleared. Bit 0 is not touched here or in the
                ' shared edits at the top, so it keeps its value from before this method.
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                ClearBitParameter(6, 12)
                ClearBitParameter(6, 10)
                ChangeParameterValue(6, eepromparameters(6))

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ' Of bits 1, 2 and 4 to 7 of word 9, only bit 5 ends set.
                ClearBitParameter(9, 1)
                ClearBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                ClearBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 6)
                ChangeParameterValue(41, 1)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1100)
                ChangeParameterValue(75, 1500)
                ChangeParameterValue(76, 1900)
                ChangeParameterValue(77, 1900)
                ChangeParameterValue(78, 1500)
                ChangeParameterValue(79, 1900)

            ' Indexes 10 and 11 differ only in parameter 0: index 11 writes 14, and index 10 takes
            ' the Else and writes 13.
            Case 10, 11
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 0)
                If (ModelSeriesDropBox.SelectedIndex = 11) Then
                    ChangeParameterValue(0, 14)
                Else
                    ChangeParameterValue(0, 13)
                End If
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ' 11 = 1 here, as for indexes 0, 17, 18 and 19; the remaining Cases write 2.
                ChangeParameterValue(11, 1)
                ChangeParameterValue(97, 400)

                ClearBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ClearBitParameter(9, 1)
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                ClearBitParameter(9, 4)
                ClearBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 6)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)
                ' 46, 47 and 48 are written here and again with the same values (30, 2, 3) after
                ' the Select for every series, so these Case writes leave the same end values.
                ChangeParameterValue(46, 30)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)
                ChangeParameterValue(47, 2)
                ChangeParameterValue(48, 3)

                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 90)
                ChangeParameterValue(89, 5)
                ChangeParameterValue(90, 5)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 600)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1100)
                ChangeParameterValue(75, 1500)
                ChangeParameterValue(76, 1900)
                ChangeParameterValue(77, 1900)
                ChangeParameterValue(78, 1500)
                ChangeParameterValue(79, 1900)
            ' Index 12 combines the AI2 Condensate_Alarm setup with the obj(13) test on word 8 bit
            ' 2. It sets word 7 bit 3 like index 1 and writes 203 as 275.
            Case 12
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 0)
                ChangeParameterValue(0, 15)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 122)
                ChangeParameterValue(203, 275)

                ClearBitParameter(6, 0)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                SetBitParameter(7, 3)

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                If obj(13).BoolValue Then
                    ClearBitParameter(8, 2)
                Else
                    SetBitParameter(8, 2)
                End If
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ClearBitParameter(9, 1)
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 90)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 600)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1100)
                ChangeParameterValue(75, 1500)
                ChangeParameterValue(76, 1900)
                ChangeParameterValue(77, 1900)
                ChangeParameterValue(78, 1500)
                ChangeParameterValue(79, 1900)
            ' Index 15 renames AI1 to Stage2_Current and writes 3 = 5 and 97 = 500. It is the only
            ' Case with 90 = 2 and with 94, 95, 96 as 250, 250, 200.
            Case 15
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI1)) & " Stage2_Current")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI1)) & " 3")
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_MULT, 1000)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, 0)
                ChangeParameterValue(0, 18)
                ChangeParameterValue(1, 9)
                ChangeParameterValue(2, 0)
                ChangeParameterValue(3, 5)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 500)
                ChangeParameterValue(71, 162)
                ChangeParameterValue(203, 200)

                SetBitParameter(6, 12)
                SetBitParameter(6, 0)
                ClearBitParameter(6, 1)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ChangeParameterValue(6, eepromparameters(6))

                ' The word 8 bits are edited in a different order from index 6 but end the same
                ' way. Bits 0 to 7 are all cleared except bit 2, which follows obj(13).
                ClearBitParameter(8, 0)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 6)
                If obj(13).BoolValue Then
                    ClearBitParameter(8, 2)
                Else
                    SetBitParameter(8, 2)
                End If
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ' Word 9 bit 1 is set here, along with bits 4 to 7, while bit 2 is cleared.
                SetBitParameter(9, 1)
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 90)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 2)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 250)
                ChangeParameterValue(95, 250)
                ChangeParameterValue(96, 200)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)

            ' Index 16 has no PushComd and writes parameter 3 before 2. With eepromparameters(3)
            ' at 3, neither branch of the test near the end runs, so 87, 103 and 104 keep their
            ' earlier values.
            Case 16
                ChangeParameterValue(0, 19)
                ChangeParameterValue(1, 8)
                ChangeParameterValue(3, 3)
                ChangeParameterValue(2, 0)
                ChangeParameterValue(11, 2)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(71, 162)
                ChangeParameterValue(203, 200)

                SetBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ClearBitParameter(6, 1)
                ' Word 6 bit 12 is cleared, as for indexes 5, 9, 14, 17 and 18.
                ClearBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                If obj(13).BoolValue Then
                    ClearBitParameter(8, 2)
                Else
                    SetBitParameter(8, 2)
                End If
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ClearBitParameter(9, 1)
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 30)
                ChangeParameterValue(62, 30)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 500)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)

            ' Indexes 17 and 18 share a body. Index 17 writes 0 = 20, 1 = 14, 71 = 132 and 203 =
            ' 350, and renames AI1 to Stage2_Current. Index 18 writes 0 = 21, 1 = 22, 71 = 122 and
            ' 203 = 275, and leaves AI1 alone.
            Case 17, 18
                If (ModelSeriesDropBox.SelectedIndex = 17) Then
                    ChangeParameterValue(0, 20)
                    ChangeParameterValue(1, 14)
                    ChangeParameterValue(71, 132)
                    ChangeParameterValue(203, 350)
                    ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_MULT, 1000)
                    ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_1_OFFSET, 0)
                    PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI1)) & " Stage2_Current")
                    PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI1)) & " 3")
                Else
                    ChangeParameterValue(0, 21)
                    ChangeParameterValue(1, 22)
                    ChangeParameterValue(71, 122)
                    ChangeParameterValue(203, 275)
                End If
                ClearBitParameter(6, 12)
                SetBitParameter(6, 0)
                ClearBitParameter(6, 1)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 6)
                ChangeParameterValue(6, eepromparameters(6))
                ChangeParameterValue(2, 0)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 1)
                ChangeParameterValue(97, 500)

                ' Word 8 bits 0, 2, 3, 4 and 6 are set for both indexes. Index 17 also sets bits
                ' 1, 5 and 7, so all of 0 to 7 end set. Index 18 does not touch bits 1, 5 and 7,
                ' which keep their earlier values.
                SetBitParameter(8, 0)
                SetBitParameter(8, 4)
                SetBitParameter(8, 6)
                SetBitParameter(8, 2)
                SetBitParameter(8, 3)
                If (ModelSeriesDropBox.SelectedIndex = 17) Then
                    SetBitParameter(8, 1)
                    SetBitParameter(8, 5)
                    SetBitParameter(8, 7)
                End If
                ChangeParameterValue(8, eepromparameters(8))

                ' Word 9 bit 1 is set for index 17 and cleared for 18. Bit 2 is cleared and bits 4
                ' to 7 are set for both.
                If (ModelSeriesDropBox.SelectedIndex = 17) Then
                    SetBitParameter(9, 1)
                Else
                    ClearBitParameter(9, 1)
                End If
                ClearBitParameter(9, 2)
                SetBitParameter(9, 6)
                SetBitParameter(9, 7)
                SetBitParameter(9, 4)
                SetBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 0)
                ChangeParameterValue(30, 0)
                ' 34 = 4 only for indexes 17 and 18.
                ChangeParameterValue(34, 4)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 2)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)
                ChangeParameterValue(89, 6)
                ChangeParameterValue(90, 6)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 500)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)

            ' Index 19 writes the same values as index 0 except parameter 0 = 3 and 1 = 3.
            Case 19
                PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI2)) & " Condensate_Alarm")
                PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI2)) & " 5")
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_MULT, 100)
                ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_2_OFFSET, 0)
                ChangeParameterValue(0, 3)
                ChangeParameterValue(1, 3)
                ChangeParameterValue(2, 3)
                ChangeParameterValue(3, 0)
                ChangeParameterValue(11, 1)
                ChangeParameterValue(97, 400)
                ChangeParameterValue(26, -7)

                ClearBitParameter(6, 0)
                ClearBitParameter(6, 8)
                ClearBitParameter(6, 1)
                SetBitParameter(6, 12)
                ChangeParameterValue(6, eepromparameters(6))

                ClearBitParameter(8, 0)
                ClearBitParameter(8, 1)
                ClearBitParameter(8, 2)
                ClearBitParameter(8, 3)
                ClearBitParameter(8, 4)
                ClearBitParameter(8, 5)
                ClearBitParameter(8, 6)
                ClearBitParameter(8, 7)
                ChangeParameterValue(8, eepromparameters(8))

                ClearBitParameter(9, 1)
                SetBitParameter(9, 2)
                ClearBitParameter(9, 6)
                ClearBitParameter(9, 7)
                ClearBitParameter(9, 4)
                ClearBitParameter(9, 5)
                ChangeParameterValue(9, eepromparameters(9))

                ChangeParameterValue(32, 5)
                ChangeParameterValue(30, 6)
                ChangeParameterValue(34, 6)

                ChangeParameterValue(57, 10)
                ChangeParameterValue(66, 10)
                ChangeParameterValue(58, 10)
                ChangeParameterValue(67, 10)
                ChangeParameterValue(35, 10)
                ChangeParameterValue(39, 10)

                ChangeParameterValue(59, 3)
                ChangeParameterValue(60, 3)
                ChangeParameterValue(68, 3)
                ChangeParameterValue(69, 3)

                ChangeParameterValue(36, 2)
                ChangeParameterValue(37, 3)
                ChangeParameterValue(40, 2)
                ChangeParameterValue(41, 3)

                ChangeParameterValue(61, 90)
                ChangeParameterValue(62, 90)
                ChangeParameterValue(89, 4)
                ChangeParameterValue(90, 4)
                ChangeParameterValue(91, 15)
                ChangeParameterValue(92, 15)
                ChangeParameterValue(93, 400)
                ChangeParameterValue(94, 500)
                ChangeParameterValue(95, 20)
                ChangeParameterValue(96, 20)
                ChangeParameterValue(4, 8)
                ChangeParameterValue(5, 8)
                ChangeParameterValue(73, 2500)
                ChangeParameterValue(74, 1100)
                ChangeParameterValue(75, 1500)
                ChangeParameterValue(76, 1900)
                ChangeParameterValue(77, 1900)
                ChangeParameterValue(78, 1500)
                ChangeParameterValue(79, 1900)

        End Select

        ' These are written for every series after the Select, whatever branch ran: 46, 47, 48 as
        ' 30, 2, 3, and the triples 43/44/45 and 49/50/51 as 10, 3, 3.
        ChangeParameterValue(46, 30)
        ChangeParameterValue(47, 2)
        ChangeParameterValue(48, 3)
        ChangeParameterValue(43, 10)
        ChangeParameterValue(44, 3)
        ChangeParameterValue(45, 3)
        ChangeParameterValue(49, 10)
        ChangeParameterValue(50, 3)
        ChangeParameterValue(51, 3)
        ' Parameter 17 is written as 20 first, and the PC, APC and pool branch below replaces it
        ' with 4. Every other series keeps 20.
        ChangeParameterValue(17, 20)
        ' Sets parameters 12 to 16 by item text. "WH (High Temp)", "WC (Cascade)" or "ATWC -
        ' Future Use" gives 140, 10, 140, 10, 130. PC, pool and APC give 80, 2, 80 for 12 to 14
        ' and 80 for 16. Any other item gives 104, 10, 102, 10, 90.
        If (ModelSeriesDropBox.SelectedItem = "WH (High Temp)") Or (ModelSeriesDropBox.SelectedItem = "WC (Cascade)") Or (ModelSeriesDropBox.SelectedItem = "ATWC - Future Use") Then
            ChangeParameterValue(12, 140)
            ChangeParameterValue(13, 10)
            ChangeParameterValue(14, 140)
            ChangeParameterValue(15, 10)
            ChangeParameterValue(16, 130)
        Else
            ' Parameter 15 is not written in this branch, so it keeps its earlier value for PC,
            ' pool and APC.
            If (ModelSeriesDropBox.SelectedItem = "PC") Or (ModelSeriesDropBox.SelectedItem = "WP (Pool)") Or (ModelSeriesDropBox.SelectedItem = "APC - Future Use") Then
                ChangeParameterValue(12, 80)
                ChangeParameterValue(13, 2)
                ChangeParameterValue(14, 80)
                ChangeParameterValue(16, 80)
                ChangeParameterValue(17, 4)
            Else
                ChangeParameterValue(12, 104)
                ChangeParameterValue(13, 10)
                ChangeParameterValue(14, 102)
                ChangeParameterValue(15, 10)
                ChangeParameterValue(16, 90)
            End If
        End If
        ' 23 is written as 0 for every series.
        ChangeParameterValue(23, 0)

        ' Exact match on "PC" only: 105 is 80 for PC and 70 for everything else, including "APC -
        ' Future Use" and "WP (Pool)".
        If ModelSeriesDropBox.SelectedItem = "PC" Then
            ChangeParameterValue(105, 80)
        Else
            ChangeParameterValue(105, 70)
        End If
        ' Word 7 bit 6 is set here, but word 7 is written only after the bit block that follows
        ' the next branch.
        SetBitParameter(7, 6)
        ' Word 195 is zeroed directly in the array, so after the branch it carries only the bits
        ' set there. That is bit 0 for PC and APC, bits 2 and 3 for ATW2 and ATWC, and none for
        ' other series. The word is written out after word 6 below.
        eepromparameters(195) = 0
        ' Parameters 24, 25 and 10 are 0, 0, 2 for PC or APC, 0, 0, 1 for ATW2 or ATWC, and 60,
        ' 20, 1 for any other item.
        If (ModelSeriesDropBox.SelectedItem = "PC") Or (ModelSeriesDropBox.SelectedItem = "APC - Future Use") Then
            ChangeParameterValue(24, 0)
            ChangeParameterValue(25, 0)
            ChangeParameterValue(10, 2)
            SetBitParameter(195, 0)
        ElseIf ((ModelSeriesDropBox.SelectedItem = "ATW2") Or (ModelSeriesDropBox.SelectedItem = "ATWC - Future Use")) Then
            ChangeParameterValue(24, 0)
            ChangeParameterValue(25, 0)
            ChangeParameterValue(10, 1)
            SetBitParameter(195, 2)
            SetBitParameter(195, 3)
        Else
            ChangeParameterValue(24, 60)
            ChangeParameterValue(25, 20)
            ChangeParameterValue(10, 1)
        End If
        ' Word 7 bits common to all series: 4, 5, 6, 12 and 13 set, and 1, 7, 8, 9, 10, 11 and 14
        ' cleared. Bits 0, 2 and 3 are not touched here, so a bit 3 set by index 1 or 12 stays in
        ' the value written.
        ClearBitParameter(7, 7)
        SetBitParameter(7, 4)
        SetBitParameter(7, 5)
        ClearBitParameter(7, 8)
        ClearBitParameter(7, 9)
        ClearBitParameter(7, 10)
        SetBitParameter(7, 12)
        SetBitParameter(7, 13)
        ClearBitParameter(7, 11)
        ClearBitParameter(7, 14)
        ClearBitParameter(7, 1)
        ChangeParameterValue(7, eepromparameters(7))

        ' Clearing word 6 bit 13 and writing word 6 again gives every series one final write of
        ' that word. This includes indexes 3 and 4 and indexes without a Case, and it carries both
        ' the clears at the top and the Case bits.
        ClearBitParameter(6, 13)
        ChangeParameterValue(6, eepromparameters(6))
        ChangeParameterValue(195, eepromparameters(195))

        ' Parameter 156 is 2500 for "W-WH Commercial", 500 for ATW2 and ATWC, and 2500 for the
        ' rest. Only the last branch also sends the L5/L6 sequence.
        If ModelSeriesDropBox.SelectedItem = "W-WH Commercial" Then
            ChangeParameterValue(156, 2500)
        ElseIf (ModelSeriesDropBox.SelectedItem = "ATW2") Or (ModelSeriesDropBox.SelectedItem = "ATWC - Future Use") Then
            ChangeParameterValue(156, 500)
        Else
            ChangeParameterValue(156, 2500)
            ' For L5 and then L6, "OS" is sent True and "OP" False. The closing pair sends "OS"
            ' False for L5 and L6, so in this sequence both end with OS and OP False.
            SendBoolean("OS", "L5", True)
            SendBoolean("OP", "L5", False)
            SendBoolean("OS", "L6", True)
            SendBoolean("OP", "L6", False)

            SendBoolean("OS", "L5", False)
            SendBoolean("OS", "L6", False)
        End If

        ' 52 is 0 for "ATF" or "TF" and 5 for any other item.
        If (ModelSeriesDropBox.SelectedItem = "ATF") Or (ModelSeriesDropBox.SelectedItem = "TF") Then
            ChangeParameterValue(52, 0)
        Else
            ChangeParameterValue(52, 5)
        End If
        ' When manual override is on, the button is unchecked before Manual_Override_Mode is
        ' called, so that routine sees Checked = False.
        If (frmJALNODEXMain.ManualOverrideButton.Checked = True) Then
            frmJALNODEXMain.ManualOverrideButton.Checked = False
            frmJALNODEXMain.Manual_Override_Mode()
        End If
        ' AI0 is named Stage1_Current with unit 3 and scaling 1000 and offset 0 for every series,
        ' after the per-series branches. AI1 gets the matching Stage2_Current setup only in
        ' indexes 3, 4, 15 and 17.
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_0_MULT, 1000)
        ChangeParameterValue(PARAMETERS_INDEX_E.ADD_AI_0_OFFSET, 0)
        PushComd("WN", "WN " & Trim(Str(OBJECT_INDEX_E.AI0)) & " Stage1_Current")
        PushComd("WU", "WU " & Trim(Str(OBJECT_INDEX_E.AI0)) & " 3")
        ' Writes 164 to 166, 169 to 174 and 177 to 179 by exact item text. 169, 170, 173, 174,
        ' 164, 165, 178 and 179 are the same in all branches. At 171, 172, 166 and 177, the first
        ' three Cases write 4, 2, 4, 2, the "W" group writes 2, 1, 2, 1, and Case Else writes 8,
        ' 4, 8, 4. "WP (Pool)" is not the string "WP", so it lands in Case Else, as does "PC".
        Select Case ModelSeriesDropBox.SelectedItem
            Case "ATA", "ATF", "ATW", "ATW2"
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 4)
                ChangeParameterValue(172, 2)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 4)
                ChangeParameterValue(177, 2)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
            Case "WC (Cascade)", "ATWC - Future Use"
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 4)
                ChangeParameterValue(172, 2)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 4)
                ChangeParameterValue(177, 2)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
            Case "W-WH Commercial"
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 4)
                ChangeParameterValue(172, 2)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 4)
                ChangeParameterValue(177, 2)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
            Case "W", "WP", "EMW", "TF"
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 2)
                ChangeParameterValue(172, 1)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 2)
                ChangeParameterValue(177, 1)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
            Case Else
                ChangeParameterValue(169, 2)
                ChangeParameterValue(170, 0)
                ChangeParameterValue(171, 8)
                ChangeParameterValue(172, 4)
                ChangeParameterValue(173, 0)
                ChangeParameterValue(174, 4)
                ChangeParameterValue(164, 2)
                ChangeParameterValue(165, 0)
                ChangeParameterValue(166, 8)
                ChangeParameterValue(177, 4)
                ChangeParameterValue(178, 0)
                ChangeParameterValue(179, 4)
        End Select

        ' 132 to 137 are written for every series as two triples of 4, 40 and 0.
        ChangeParameterValue(132, 4)
        ChangeParameterValue(133, 40)
        ChangeParameterValue(134, 0)

        ChangeParameterValue(135, 4)
        ChangeParameterValue(136, 40)
        ChangeParameterValue(137, 0)

        ' Only ATW2 and ATWC get the four extra groups 138 to 149, each written as 4, 40 and 0
        ' like groups 132 and 135 above.
        If (ModelSeriesDropBox.SelectedItem = "ATW2") Or (ModelSeriesDropBox.SelectedItem = "ATWC - Future Use") Then
            ChangeParameterValue(138, 4)
            ChangeParameterValue(139, 40)
            ChangeParameterValue(140, 0)

            ChangeParameterValue(141, 4)
            ChangeParameterValue(142, 40)
            ChangeParameterValue(143, 0)

            ChangeParameterValue(144, 4)
            ChangeParameterValue(145, 40)
            ChangeParameterValue(146, 0)

            ChangeParameterValue(147, 4)
            ChangeParameterValue(148, 40)
            ChangeParameterValue(149, 0)
        End If
        ' Parameter 3 is read from the array. A value of 0 or 6 writes 103 = 125 and 104 = 145 * 2
        ' = 290. A value of 5 or 8 writes 87 = 125, 103 = 85 and 104 = 140. Any other value, such
        ' as the 3 written by index 16, writes none of them. The Cases write 3 as 0, 3 or 5, and
        ' indexes without a Case leave it as it was.
        If (eepromparameters(3) = 0 Or eepromparameters(3) = 6) Then
            ChangeParameterValue(103, 125)
            ChangeParameterValue(104, 145 * 2)
        ElseIf (eepromparameters(3) = 5 Or eepromparameters(3) = 8) Then
            ChangeParameterValue(87, 125)
            ChangeParameterValue(103, 85)
            ChangeParameterValue(104, 140)
        End If
        ' SkipSave returns to False before the last parameter write, so the write of 54 and
        ' everything after run with it False.
        SkipSave = False
        ChangeParameterValue(54, 0)
        ' ResetPerformed is cleared and DelaySendReadParameters is called last, after every write
        ' and command in this method has been issued.
        ResetPerformed = False
        DelaySendReadParameters()
    End Sub
End Class
