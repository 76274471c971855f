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
        Dim names() As String = {"V", "mA", "%", "°F", "°C", "psig", "kPa", "GPM", "L/s", "A", "%RH", "ppm", "Hz", "kW", "in WC", "Pa", "None"}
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

End Module
