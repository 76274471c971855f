''' <summary>
''' Text and time helpers: bit tests, time formatting, unit names and water loop fluid names.
''' </summary>
Module General_Functions

    ' One entry of the unit list shown in the analog input forms. Unit is the code sent with WU
    ' and read back with RU (BACnet engineering unit numbers).
    Public Structure UNIT_NAME_T
        Dim name As String
        Dim Unit As UShort
    End Structure

    ' The list ends at the first entry whose name is Nothing.
    Public UnitNames(31) As UNIT_NAME_T

    ' Same order as the fluid lists in frmConfiguration (parameters 30 and 32).
    Private ReadOnly FluidNames() As String = {"Water", "Propylene Glycol", "Ethylene Glycol", "Methanol", "Ethanol", "Air (Outdoor)", "Air (Indoor)"}

    ' True when bit bitpos of value is set.
    Public Function CheckBit(ByVal value As Long, ByVal bitpos As Integer) As Boolean
        Return ((value >> bitpos) And 1) = 1
    End Function

    ' Seconds as m:ss, e.g. 125 gives 2:05.
    Public Function TimeToStrMins(ByVal seconds As Long) As String
        Return (seconds \ 60).ToString() & ":" & (seconds Mod 60).ToString("00")
    End Function

    ' Seconds as h:mm:ss, e.g. 3725 gives 1:02:05.
    Public Function TimeToStrHours(ByVal seconds As Long) As String
        Return (seconds \ 3600).ToString() & ":" & ((seconds \ 60) Mod 60).ToString("00") & ":" & (seconds Mod 60).ToString("00")
    End Function

    Public Sub InitUnitNames()
        Dim names() As String = {"V", "mA", "%", "°F", "°C", "PSIG", "kPa", "GPM", "L/s", "A", "%RH", "ppm", "Hz", "kW", "in WC", "Pa", "None"}
        Dim codes() As UShort = {5, 2, 98, 64, 62, 56, 54, 89, 87, 3, 29, 96, 27, 48, 58, 53, 95}
        For i As Integer = 0 To UnitNames.Length - 1
            If i < names.Length Then
                UnitNames(i).name = names(i)
                UnitNames(i).Unit = codes(i)
            Else
                UnitNames(i).name = Nothing
                UnitNames(i).Unit = 0
            End If
        Next
    End Sub

    ' Position of a unit code in UnitNames, or -1 when it is not in the list.
    Public Function GetUnitIndex(ByVal unit As Integer) As Integer
        If UnitNames(0).name = Nothing Then InitUnitNames()
        For i As Integer = 0 To UnitNames.Length - 1
            If UnitNames(i).name = Nothing Then Exit For
            If UnitNames(i).Unit = unit Then Return i
        Next
        Return -1
    End Function

    ' Fluid texts of both water loops from parameters 30 (indoor fluid), 31 (indoor mix %),
    ' 32 (outdoor fluid) and 33 (outdoor mix %).
    Public Sub WaterLineFluids()
        ID_Fluid = FluidName(eepromparameters(30))
        ID_Mix = Trim(Str(eepromparameters(31))) & "%"
        OD_Fluid = FluidName(eepromparameters(32))
        OD_Mix = Trim(Str(eepromparameters(33))) & "%"
        ' Air or an unmixed outdoor loop shows the fluid name alone.
        GL_GW = eepromparameters(32) >= 5 Or eepromparameters(33) = 0
    End Sub

    Private Function FluidName(ByVal i As Integer) As String
        If i >= 0 And i < FluidNames.Length Then Return FluidNames(i)
        Return "Unknown"
    End Function

    ' Shared by the panel forms (residential control, digital inputs and outputs, PWM channels,
    ' indoor fan, ICR sampling, setpoints, pool room control): their LED images and value boxes.
    Friend ReadOnly BlueOn16 As Image = My.Resources.Resources.blue_16_on
    Friend ReadOnly BlueOff16 As Image = My.Resources.Resources.blue_16
    Friend ReadOnly GrnOn16 As Image = My.Resources.Resources.green_16_on
    Friend ReadOnly GrnOff16 As Image = My.Resources.Resources.green_16
    Friend ReadOnly GrnOn24 As Image = My.Resources.Resources.green_24_on
    Friend ReadOnly GrnOff24 As Image = My.Resources.Resources.green_24

    ' An A_ box: ticked and blue-lit in automatic, "Man" when out of service.
    Public Sub ShowAuto(ByVal a As CheckBox, ByVal auto As Boolean)
        a.Checked = auto
        a.Text = If(auto, "Auto", "Man")
        a.Image = If(auto, BlueOn16, BlueOff16)
    End Sub

    ' True when the box holds a number from lo to hi; otherwise says why and returns False.
    Public Function ValueInRange(ByVal box As TextBox, ByVal lo As Double, ByVal hi As Double) As Boolean
        If Not IsNumeric(box.Text) Then
            MsgBox("Please enter a number")
        ElseIf Val(box.Text) > hi Then
            MsgBox("Value out of Range(" & hi & " max)")
        ElseIf Val(box.Text) < lo Then
            MsgBox("Value out of Range(" & lo & " min)")
        Else
            Return True
        End If
        Return False
    End Function

    ' True when the user typed a number from lo to hi into the value box of an A_ box in manual,
    ' for the caller to send. Otherwise nothing is sent, and as the box is no longer being typed
    ' in, the form's next refresh shows the board's value in it again.
    Public Function ValueTyped(ByVal a As CheckBox, ByVal box As TextBox, ByVal lo As Double, ByVal hi As Double) As Boolean
        If Not box.Modified Then Return False
        box.Modified = False
        Return Not a.Checked AndAlso ValueInRange(box, lo, hi)
    End Function

    ' Key filter of the number boxes: Enter moves on to the next control, which validates the box
    ' and so sends it (Validate alone does not run it under Mono); only digits, the decimal point,
    ' minus and backspace get through.
    Public Sub NumberKey(ByVal f As ContainerControl, ByVal e As KeyPressEventArgs)
        If e.KeyChar = vbCr Then
            e.Handled = True
            f.SelectNextControl(f.ActiveControl, True, True, True, True)
        ElseIf Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-" Or e.KeyChar = vbBack) Then
            e.Handled = True
        End If
    End Sub

    ' Writes a parameter box (Tag = parameter index) as its number times scale when the user typed
    ' it and it lies from lo to hi. The parameters are read back either way, so a refused entry
    ' gives way to the stored value.
    Public Sub SendParameterBox(ByVal box As TextBox, ByVal lo As Double, ByVal hi As Double, Optional ByVal scale As Double = 1)
        If Not box.Modified Then Exit Sub
        box.Modified = False
        If ValueInRange(box, lo, hi) Then ChangeParameterValue(CInt(box.Tag), Val(box.Text) * scale)
        SendReadParameters()
    End Sub

    ' Shows a parameter box as the stored value divided by scale (one decimal when scaled), unless
    ' the user is typing in it.
    Public Sub ShowParameterBox(ByVal box As TextBox, Optional ByVal scale As Double = 1)
        If Not box.Modified Then
            box.Text = FormatNumber(eepromparameters(CInt(box.Tag)) / scale, If(scale = 1, 0, 1), , , TriState.False)
        End If
    End Sub

End Module
