Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the outdoor list from two stored settings: entry 32 gives the fluid code and entry 3
    ''' the mode. Each branch clears the list first, so calling this again after a setting changes
    ''' replaces the choices instead of adding to them. A combination matched by no branch leaves
    ''' the list and its enabled state as they were. That includes fluid code 6, a mode of 5, or a
    ''' mode outside 0 to 7.
    ''' </summary>
    Sub LoadOutdoorFluidMixRange()

        '----------------------------------------------------------------
        'OUTDOOR OR OUTLET Fluid Mix Change a certain refrigerant has a range of mix % that it can successful blend with, anything outside of its range can cause fluid to be blended improperly when making Trans Critical Fluid...
        '----------------------------------------------------------------
        'NH3
        If (eepromparameters(32) = 0) Then
            ' Codes 0, 5 and 7 are tested first and by the fluid code alone, so the mode in entry
            ' 3 plays no part for them. For example, code 0 with mode 3 still yields the blank,
            ' disabled list, because the mode-3 branch further down is never reached.
            OutdoorFluidMixDropBox.Items.Clear()
            ' The list keeps one blank entry rather than none, so its count is 1 while it is
            ' disabled.
            OutdoorFluidMixDropBox.Items.Add(" ")
            ' Enabled stays False until a later call lands in one of the code 1 to 4 branches,
            ' each of which sets it back to True; nothing else in this method re-enables the list.
            OutdoorFluidMixDropBox.Enabled = False
            'NH3/CO2
        ElseIf (eepromparameters(32) = 5) Then
            ' Code 5 repeats the code 0 branch line for line, so the outdoor list looks the same
            ' for codes 0, 5 and 7, and the list alone cannot tell these codes apart.
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add(" ")
            OutdoorFluidMixDropBox.Enabled = False
            'N2
        ElseIf (eepromparameters(32) = 7) Then
            ' Any other code falls through to the branches below, where a match needs both the
            ' code and a mode. In VB, And and Or on Booleans evaluate both sides, so entry 3 is
            ' read in each of those conditions even when the code test has already failed.
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add(" ")
            OutdoorFluidMixDropBox.Enabled = False
            'R22
        ElseIf (eepromparameters(32) = 1 And (eepromparameters(3) = 0 Or eepromparameters(3) = 6)) Then
            ' Every enabled list starts at 5 and steps by 5, so the item at index i reads (i + 1)
            ' * 5. Here index 9 is "50", the largest value either list offers.
            OutdoorFluidMixDropBox.Enabled = True
            ' Clearing also removes the item that was selected, so an earlier choice does not
            ' survive a reload.
            OutdoorFluidMixDropBox.Items.Clear()
            ' Ten items, 5 to 50. The parentheses around the mode pair in this condition matter,
            ' because And binds tighter than Or. Without them, code 6 with mode 6 would pass the
            ' three tests above and then match here, as if it were code 1.
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")
            OutdoorFluidMixDropBox.Items.Add("45")
            ' Items are stored as text, so a caller reading the chosen entry gets a string such as
            ' "50" and must convert it before doing any arithmetic with it.
            OutdoorFluidMixDropBox.Items.Add("50")

        ElseIf (eepromparameters(32) = 1 And eepromparameters(3) = 7) Then
            ' Mode 7 gives the shortest multi-item range for every code in this method. Here there
            ' are four items, and the last, at index 3, reads (3 + 1) * 5 = 20.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
        ElseIf (eepromparameters(32) = 1 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Modes 1 and 4 share one range, in the same way that modes 0 and 6 do. For code 1
            ' that means seven items, with 35 at index 6.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
        ElseIf (eepromparameters(32) = 1 And eepromparameters(3) = 2) Then
            ' For code 1, mode 2 offers the same ten items as modes 0 and 6. Further down, codes 2
            ' and 4 stop one step lower under mode 2 (40 against 45), while code 3 gives 30 under
            ' all three modes.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")
            OutdoorFluidMixDropBox.Items.Add("45")
            OutdoorFluidMixDropBox.Items.Add("50")

        ElseIf (eepromparameters(32) = 1 And eepromparameters(3) = 3) Then
            ' Mode 3 gives a single choice of 5 for every blendable code, in both the outdoor and
            ' the indoor list.
            OutdoorFluidMixDropBox.Enabled = True
            ' With a single item, index 0 is the only position that can be selected, so the list
            ' is enabled but offers no real choice.
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            'R404A
        ElseIf (eepromparameters(32) = 2 And (eepromparameters(3) = 0 Or eepromparameters(3) = 6)) Then
            ' Code 2 ceilings by mode are 45, 15, 30, 40 and 5. Each is one step or more below
            ' code 1 for the same mode, except mode 3, where both give 5.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")
            ' Nine items, so index 9, which reads 50 under code 1 with the same mode, does not
            ' exist after a reload moves from code 1 to code 2.
            OutdoorFluidMixDropBox.Items.Add("45")
        ElseIf (eepromparameters(32) = 2 And eepromparameters(3) = 7) Then
            ' Three items: index 2 reads (2 + 1) * 5 = 15, five below the code 1 ceiling for mode
            ' 7.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
        ElseIf (eepromparameters(32) = 2 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Six items, ending at 30 (index 5), for both mode 1 and mode 4.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
        ElseIf (eepromparameters(32) = 2 And eepromparameters(3) = 2) Then
            ' Eight items, ending at 40 (index 7). That is one step below modes 0 and 6 for this
            ' code.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")

        ElseIf (eepromparameters(32) = 2 And eepromparameters(3) = 3) Then
            ' Same single "5" entry as in every other mode-3 branch.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")

        ElseIf (eepromparameters(32) = 3 And (eepromparameters(3) = 0 Or eepromparameters(3) = 6)) Then
            ' Code 3 has the narrowest or equal-narrowest range for every mode among the blendable
            ' codes: 30, 10, 25, 30 and 5 for modes 0/6, 7, 1/4, 2 and 3.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
        ElseIf (eepromparameters(32) = 3 And eepromparameters(3) = 7) Then
            ' Only two items, 5 and 10, so the highest index that can be selected is 1.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
        ElseIf (eepromparameters(32) = 3 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Five items, ending at 25 (index 4), for modes 1 and 4.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
        ElseIf (eepromparameters(32) = 3 And eepromparameters(3) = 2) Then
            ' For code 3, mode 2 ends at 30, the same ceiling as modes 0 and 6.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
        ElseIf (eepromparameters(32) = 3 And eepromparameters(3) = 3) Then
            ' Single "5" entry for mode 3.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")

        ElseIf (eepromparameters(32) = 4 And (eepromparameters(3) = 0 Or eepromparameters(3) = 6)) Then
            ' Outdoor code 4 lists exactly the same ranges as code 2 for every mode. Each branch
            ' adds its own items, so editing one code's range leaves the other unchanged.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")
            OutdoorFluidMixDropBox.Items.Add("45")
        ElseIf (eepromparameters(32) = 4 And eepromparameters(3) = 7) Then
            ' Three items ending at 15. The indoor method stops at 10 for the same code and mode,
            ' so the two lists differ in this one combination.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
        ElseIf (eepromparameters(32) = 4 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Six items, ending at 30, for modes 1 and 4.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
        ElseIf (eepromparameters(32) = 4 And eepromparameters(3) = 2) Then
            ' Eight items, ending at 40 (index 7), for mode 2.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
            OutdoorFluidMixDropBox.Items.Add("10")
            OutdoorFluidMixDropBox.Items.Add("15")
            OutdoorFluidMixDropBox.Items.Add("20")
            OutdoorFluidMixDropBox.Items.Add("25")
            OutdoorFluidMixDropBox.Items.Add("30")
            OutdoorFluidMixDropBox.Items.Add("35")
            OutdoorFluidMixDropBox.Items.Add("40")
        ElseIf (eepromparameters(32) = 4 And eepromparameters(3) = 3) Then
            ' Last branch; any code-and-mode combination not matched by now leaves the list as it
            ' was.
            OutdoorFluidMixDropBox.Enabled = True
            OutdoorFluidMixDropBox.Items.Clear()
            OutdoorFluidMixDropBox.Items.Add("5")
        End If


    End Sub

    ''' <summary>
    ''' Same layout as the outdoor method, but the fluid code comes from entry 30 while the mode
    ''' still comes from entry 3. Only codes 0 and 6 disable this list. Codes 5 and 7, which disable
    ''' the outdoor list, match no branch here, so this list is left unchanged for them.
    ''' </summary>
    Sub LoadIndoorFluidMixRange()
        'INDOOR OR INLET Fluid Mix Change a certain refrigerant has a range of mix % that it can successful blend with, anything outside of its range can cause fluid to be blended improperly when making Trans Critical Fluid...
        '----------------------------------------------------------------
        'NH3
        If (eepromparameters(30) = 0) Then
            ' The fluid code comes from entry 30 here, but the mode is read from the same entry 3
            ' as in the outdoor method. After the mode changes, each list is refreshed only when
            ' its own method runs.
            IndoorFluidMixDropBox.Items.Clear()
            ' As with the outdoor list, one blank entry stays so the count is 1 while disabled.
            IndoorFluidMixDropBox.Items.Add(" ")
            ' Set last, so the list ends holding only the blank entry. It stays disabled until a
            ' later call matches a code 1 to 4 branch.
            IndoorFluidMixDropBox.Enabled = False
            'NH3/CO2
        ElseIf (eepromparameters(30) = 6) Then
            ' Codes 0 and 6 are tested before any condition on entry 3, so the mode has no effect
            ' on them in this list.
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add(" ")
            IndoorFluidMixDropBox.Enabled = False

            'R22
        ElseIf (eepromparameters(30) = 1 And (eepromparameters(3) = 0 Or eepromparameters(3) = 6)) Then
            ' Index i again reads (i + 1) * 5. For code 1 the ceilings match the outdoor list
            ' exactly: 50, 20, 35, 50 and 5.
            IndoorFluidMixDropBox.Enabled = True
            ' Entries are text, as in the outdoor list, so a caller must convert the selected
            ' string before using it as a number.
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")
            IndoorFluidMixDropBox.Items.Add("45")
            IndoorFluidMixDropBox.Items.Add("50")

        ElseIf (eepromparameters(30) = 1 And eepromparameters(3) = 7) Then
            ' Four items, ending at 20, the same as the outdoor list for code 1 with mode 7.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
        ElseIf (eepromparameters(30) = 1 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Seven items, ending at 35, for modes 1 and 4.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
        ElseIf (eepromparameters(30) = 1 And eepromparameters(3) = 2) Then
            ' Ten items, ending at 50, matching modes 0 and 6 for this code.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")
            IndoorFluidMixDropBox.Items.Add("45")
            IndoorFluidMixDropBox.Items.Add("50")

        ElseIf (eepromparameters(30) = 1 And eepromparameters(3) = 3) Then
            ' Single "5" entry for mode 3.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            'R404A
        ElseIf (eepromparameters(30) = 2 And (eepromparameters(3) = 0 Or eepromparameters(3) = 6)) Then
            ' Code 2 ceilings here are 45, 15, 30, 40 and 5, the same as the outdoor list gives
            ' code 2 for each mode.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")
            IndoorFluidMixDropBox.Items.Add("45")
        ElseIf (eepromparameters(30) = 2 And eepromparameters(3) = 7) Then
            ' Three items, ending at 15.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
        ElseIf (eepromparameters(30) = 2 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Six items, ending at 30, for modes 1 and 4.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
        ElseIf (eepromparameters(30) = 2 And eepromparameters(3) = 2) Then
            ' Eight items, ending at 40 (index 7).
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")

        ElseIf (eepromparameters(30) = 2 And eepromparameters(3) = 3) Then
            ' Single "5" entry for mode 3.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            'R407C
        ElseIf (eepromparameters(30) = 3 And (eepromparameters(3) = 0 Or eepromparameters(3) = 6)) Then
            ' Code 3 also matches the outdoor ranges for every mode: 30, 10, 25, 30 and 5.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
        ElseIf (eepromparameters(30) = 3 And eepromparameters(3) = 7) Then
            ' Two items, so the highest index that can be selected is 1, which reads 10.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
        ElseIf (eepromparameters(30) = 3 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Five items, ending at 25, for modes 1 and 4.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
        ElseIf (eepromparameters(30) = 3 And eepromparameters(3) = 2) Then
            ' Six items, ending at 30, the same ceiling as modes 0 and 6 for this code.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
        ElseIf (eepromparameters(30) = 3 And eepromparameters(3) = 3) Then
            ' Single "5" entry for mode 3.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            'R404A
        ElseIf (eepromparameters(30) = 4 And (eepromparameters(3) = 0 Or eepromparameters(3) = 6)) Then
            ' Code 4 gives nine items here, ending at 45, the same as the outdoor list for modes 0
            ' and 6.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")
            IndoorFluidMixDropBox.Items.Add("45")
        ElseIf (eepromparameters(30) = 4 And eepromparameters(3) = 7) Then
            ' Only two items, 5 and 10, one fewer than the outdoor list offers for code 4 with
            ' mode 7. An index of 2, valid in the outdoor list, has no entry here.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
        ElseIf (eepromparameters(30) = 4 And (eepromparameters(3) = 1 Or eepromparameters(3) = 4)) Then
            ' Six items, ending at 30, for modes 1 and 4.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
        ElseIf (eepromparameters(30) = 4 And eepromparameters(3) = 2) Then
            ' Eight items, ending at 40, for mode 2.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
            IndoorFluidMixDropBox.Items.Add("10")
            IndoorFluidMixDropBox.Items.Add("15")
            IndoorFluidMixDropBox.Items.Add("20")
            IndoorFluidMixDropBox.Items.Add("25")
            IndoorFluidMixDropBox.Items.Add("30")
            IndoorFluidMixDropBox.Items.Add("35")
            IndoorFluidMixDropBox.Items.Add("40")
        ElseIf (eepromparameters(30) = 4 And eepromparameters(3) = 3) Then
            ' Last indoor branch; codes 5 and 7, a mode of 5, or a mode outside 0 to 7 reach End
            ' If with the list untouched.
            IndoorFluidMixDropBox.Enabled = True
            IndoorFluidMixDropBox.Items.Clear()
            IndoorFluidMixDropBox.Items.Add("5")
        End If


    End Sub

End Class
