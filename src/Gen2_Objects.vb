''' <summary>
''' The board's objects and timers, the receive buffer, and the parsers that read the board's
''' replies into them (see PROTOCOL.md for the reply formats).
''' </summary>
Module Gen2_Objects

    ' One board object, as read from a 20-byte OBJREC plus its name (RN) and unit (RU).
    Public Structure GEN2_OBJECT_T
        Dim SingleValue As Single
        Dim IntValue As Integer
        Dim BoolValue As Boolean
        Dim setpoint As Single
        Dim Limit_cnt As Integer
        Dim unit As UShort
        Dim status As UShort
        Dim devName As String
    End Structure

    ' Object indices on the board; the names are the ones passed to SendBoolean/SendFloat.
    Public Enum OBJECT_INDEX_E
        SYSTEM_G = 0
        SYSTEM_Y1 = 1
        SYSTEM_Y2 = 2
        SYSTEM_W2 = 3
        SYSTEM_AR = 4
        SYSTEM_O = 5
        DHW_1 = 6
        SYSTEM_Y1A = 7
        SYSTEM_Y2A = 8
        OD_FLOW_SW = 9
        ID_FLOW_SW = 10
        PM_1 = 11
        PM_2 = 12
        DI_0 = 15
        DI_1 = 16
        STAGE1_ON = 17
        STAGE2_ON = 18
        RV_1 = 19
        RV_2 = 20
        SOL_1 = 21
        SOL_2 = 22
        SYSTEM_L = 23
        ICR = 24
        L1 = 25
        L2 = 26
        L3 = 27
        L4 = 28
        L5 = 29
        L6 = 30
        DO_0 = 31
        DO_1 = 32
        DO_2 = 33
        DO_3 = 34
        DHW_2 = 35
        PHS1 = 36
        TS1 = 37
        TS2 = 38
        HTS = 39
        CTS = 40
        I_IN = 41
        I_OUT = 42
        O_IN = 43
        O_OUT = 44
        OD_FLOW = 45
        ID_FLOW = 46
        DHW1_EN = 47
        DHW2_EN = 48
        DI_2 = 49
        PHS2 = 50
        LPS1 = 51
        HPS1 = 52
        LPS2 = 53
        HPS2 = 54
        PWM_IN = 55
        AI0 = 56
        AI1 = 57
        AI2 = 58
        AI3 = 59
        AI4 = 60
        AI5 = 61
        SH = 62
        PWM1 = 63
        PWM2 = 64
        PWM3 = 65
        PWM4 = 66
        EEV1_POS = 70
        EEV2_POS = 71
        ESX1_POS = 72
        ESX2_POS = 73
        ESX3_POS = 74
        ESX4_POS = 75
        ROOM_TEMP = 93
        ROOM_RH = 94
        BAC_DATE = 100
    End Enum

    ' Indices of SysTimers (seconds left).
    Public Enum STIMERS_E
        SHORT_CYCLE_TIMER1 = 0
        SHORT_CYCLE_TIMER2 = 1
        WAIT_TO_DEFROST_TIMER = 10
        DEFROST_TIMER = 11
        WATER_VALVE_DELAY_TIMER = 29
        LOW_PRES_COUNT_TIMER = 30
        HIGH_PRES_COUNT_TIMER = 31
        LOW_PRES2_COUNT_TIMER = 32
        HIGH_PRES2_COUNT_TIMER = 33
        ALARM_CM1_CNT_TIMER = 34
        ALARM_CS1_CNT_TIMER = 35
        ALARM_PM1_CNT_TIMER = 36
        ALARM_CM2_CNT_TIMER = 37
        ALARM_CS2_CNT_TIMER = 38
        ALARM_PM2_CNT_TIMER = 39
        ODFLOW_COUNT_TIMER = 40
        IDFLOW_COUNT_TIMER = 41
    End Enum

    Public Enum T_STATE
        TIMER_RX = 0
        TIMER_TX = 1
        TIMER_WAIT_POLLTIME = 2
    End Enum

    Public Enum RX_ENGINE
        RX_IDLE = 0
        RX_COMPLETE = 1
    End Enum

    ' Object status bits (besides the alarm/fault/service/in-use bits).
    Public Const LCD_MENU_CHANGE As Integer = 8
    Public Const READY_FOR_PC_APP As Integer = 9
    Public Const MB_WRITE As Integer = 10
    Public Const IGNORE_LOW_STAGE1 As Integer = 11
    Public Const IGNORE_LOW_STAGE2 As Integer = 12
    Public Const STAGE1_STARTING As Integer = 13
    Public Const STAGE2_STARTING As Integer = 14

    ' Bits of object 77 (why a stage is held off).
    Public Const OFF_LOW_I_OUT As Integer = 0
    Public Const OFF_HIGH_I_OUT As Integer = 1
    Public Const OFF_LOW_O_OUT As Integer = 2
    Public Const OFF_HIGH_O_OUT As Integer = 3
    Public Const STAGE1_OFF_TOO_HOT As Integer = 4
    Public Const STAGE2_OFF_TOO_HOT As Integer = 5
    Public Const STAGE1_OFF_S2_ALARM As Integer = 6
    Public Const STAGE2_OFF_S1_ALARM As Integer = 7

    ' MODBUS slave addresses, as polled in object 92 (SingleValue).
    Public Const MB_ADD_BAPISTAT4 As Integer = 1
    Public Const MB_ADD_Wattnode As Integer = 2
    Public Const MB_ADD_LocalEEV As Integer = 10
    Public Const MB_ADD_RemoteEEV As Integer = 11
    Public Const MB_ADD_ODflowmeter As Integer = 13
    Public Const MB_ADD_IDflowmeter As Integer = 14
    Public Const MB_ADD_R454bDetector As Integer = 30
    Public Const MB_ADD_P2057Display As Integer = 40

    Public obj(255) As GEN2_OBJECT_T
    Public SysTimers(63) As UInteger
    ' How many timers the last RT reply held.
    Public SysTimerCount As Integer
    Public ModbusData(255) As UShort

    ' Receive buffer, filled by SerialPort1_DataReceived and read by the parsers.
    Public inpacket(131071) As Byte
    Public inpacketlen As UShort
    Public sizeofpacket As UShort
    Public lastindex As UShort
    Public objindex As UShort
    Public tagvalue As UShort
    Public rxstate As RX_ENGINE
    Public Timerstate As T_STATE
    Public RXTimeout As Integer
    Public ModbusRegistersReady As Boolean

    ' Set by the configuration form so the thermostat buttons stay off during a DO test.
    Public SkipTstatButtons As Boolean

    Public Function GetUint16(ByVal p As Integer) As UShort
        Return CUShort(inpacket(p) Or (CInt(inpacket(p + 1)) << 8))
    End Function

    Public Function GetUint32(ByVal p As Integer) As UInteger
        Return BitConverter.ToUInt32(inpacket, p)
    End Function

    Public Function GetInt32(ByVal p As Integer) As Integer
        Return BitConverter.ToInt32(inpacket, p)
    End Function

    Public Function GetSingle(ByVal p As Integer) As Single
        Return BitConverter.ToSingle(inpacket, p)
    End Function

    ' RQ reply: the tag's low 3 bits say how wide the count after it is.
    Public Sub DecodeTagAndValue(ByVal p As Integer)
        tagvalue = inpacket(p) And 7
        lastindex = CUShort(p + 1)
    End Sub

    ' One OBJREC at lastindex into obj(index). lastindex always moves on.
    Public Sub ParseObject()
        If lastindex + 20 > sizeofpacket - 2 Then
            lastindex = sizeofpacket
            Exit Sub
        End If
        Dim p As Integer = lastindex
        Dim i As Integer = GetUint16(p)
        If i <= obj.Length - 1 Then
            obj(i).status = GetUint16(p + 2)
            obj(i).IntValue = GetInt32(p + 4)
            obj(i).BoolValue = obj(i).IntValue <> 0
            obj(i).SingleValue = GetSingle(p + 8)
            obj(i).setpoint = GetSingle(p + 12)
            obj(i).Limit_cnt = GetInt32(p + 16)
            objindex = CUShort(i)
        End If
        lastindex = CUShort(p + 20)
    End Sub

    ' RN/WN reply: u16 index, then the name up to the CR LF.
    Public Sub ParseName()
        If sizeofpacket < 6 Then Exit Sub
        Dim i As Integer = GetUint16(lastindex)
        Dim s As String = ""
        For p As Integer = lastindex + 2 To sizeofpacket - 3
            If inpacket(p) <> 0 Then s = s & Chr(inpacket(p))
        Next
        If i <= obj.Length - 1 Then obj(i).devName = s
    End Sub

    ' RU/WU reply: u16 index, u16 unit.
    Public Sub ParseUnit()
        If sizeofpacket < 8 Then Exit Sub
        Dim i As Integer = GetUint16(lastindex)
        If i <= obj.Length - 1 Then obj(i).unit = GetUint16(lastindex + 2)
    End Sub

    ' RT reply: one u32 per timer.
    Public Sub ParseAllTimers()
        Dim n As Integer = (sizeofpacket - 4) \ 4
        SysTimerCount = Math.Min(n, SysTimers.Length)
        For i As Integer = 0 To SysTimerCount - 1
            SysTimers(i) = GetUint32(2 + 4 * i)
        Next
    End Sub

    ' RTX reply: u16 timer index, u32 seconds.
    Public Sub ParseTimer()
        If sizeofpacket < 10 Then Exit Sub
        Dim t As Integer = GetUint16(lastindex)
        If t <= SysTimers.Length - 1 Then SysTimers(t) = GetUint32(lastindex + 2)
    End Sub

    ' RM reply: the registers of the last MODBUS read.
    Public Sub LoadModbusRegisters()
        Dim n As Integer = (sizeofpacket - 4) \ 2
        For i As Integer = 0 To Math.Min(n, ModbusData.Length) - 1
            ModbusData(i) = GetUint16(2 + 2 * i)
        Next
    End Sub

    ' Index of an object by its OBJECT_INDEX_E name, e.g. ObjectIndex("TS1") = 37.
    Public Function ObjectIndex(ByVal name As String) As Integer
        Return [Enum].Parse(GetType(OBJECT_INDEX_E), name)
    End Function

    ' Queues "<cmd> <index> 1/0" for the named object, e.g. SendBoolean("OS", "TS1", True).
    Public Sub SendBoolean(ByVal cmd As String, ByVal name As String, ByVal value As Boolean)
        Dim i As Integer = ObjectIndex(name)
        PushComd(cmd, cmd & " " & i.ToString(System.Globalization.CultureInfo.InvariantCulture) & " " & If(value, "1", "0"))
    End Sub

    ' Queues "<cmd> <index> <value>" for the named object; value is a number or its text.
    Public Sub SendFloat(ByVal cmd As String, ByVal name As String, ByVal value As Object)
        Dim i As Integer = ObjectIndex(name)
        Dim v As Single = CSng(Val(value))
        PushComd(cmd, cmd & " " & i.ToString(System.Globalization.CultureInfo.InvariantCulture) & " " & v.ToString(System.Globalization.CultureInfo.InvariantCulture))
    End Sub

End Module
