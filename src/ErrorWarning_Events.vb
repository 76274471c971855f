''' <summary>
''' Alarm, fault and status checks on the objects read from the board.
''' </summary>
Module ErrorWarning_Events

    ' Bits of object 83 (thermistor faults); bit n of parameter 9 enables member n.
    Public Enum TS_FAULTS_E
        TS1_FAULT = 0
        TS2_FAULT = 1
        HTS_FAULT = 2
        CTS_FAULT = 3
        I_IN_FAULT = 4
        I_OUT_FAULT = 5
        O_IN_FAULT = 6
        O_OUT_FAULT = 7
        COLD_TANK_FAULT = 8
        HOT_TANK_FAULT = 9
    End Enum

    ' Alarm events: stage 1 in objects 78/79, stage 2 (16 and up) in objects 80/81.
    Public Enum PERMANENT_ALARM_E
        EV0_S1Master = 0
        EV1_S1LPSHeat = 1
        EV2_S1LPSCool = 2
        EV3_S1HPSHeat = 3
        EV4_S1HPSCool = 4
        EV5_S1LOC = 5
        EV6_S1PM = 6
        EV9_S1NotPumping = 9
        EV10_CONDENSATE = 10
        EV11_MULT_DEFROST = 11
        EV12_TF_HYD_LPS_HEAT = 12
        EV13_TF_HYD_HPS_HEAT = 13
        EV16_S2_Master = 16
        EV17_S2LPSHeat = 17
        EV18_S2LPSCool = 18
        EV19_S2_HPSHeat = 19
        EV20_S2_HPSCool = 20
        EV21_S2LOC = 21
        EV22_S2PM = 22
        EV25_S2NotPumping = 25
    End Enum

    ' Object status bits.
    Public Const IN_ALARM As Integer = 0
    Public Const FAULT As Integer = 1
    Public Const OUT_OF_SERVICE As Integer = 3
    Public Const IN_USE As Integer = 4

    Public Function IsAlarm(ByVal i As Integer) As Boolean
        Return CheckBit(obj(i).status, IN_ALARM)
    End Function

    Public Function IsFault(ByVal i As Integer) As Boolean
        Return CheckBit(obj(i).status, FAULT)
    End Function

    Public Function IsOutOfService(ByVal i As Integer) As Boolean
        Return CheckBit(obj(i).status, OUT_OF_SERVICE)
    End Function

    Public Function IsInUse(ByVal i As Integer) As Boolean
        Return CheckBit(obj(i).status, IN_USE)
    End Function

    ' Thermistor faults in object 83 (callers check the enable bits of parameter 9 themselves).
    Public Function CheckTSFault(ByVal ts As TS_FAULTS_E) As Boolean
        Return CheckBit(obj(83).IntValue, ts)
    End Function

    ' MODBUS device faults in object 86, same bit numbers as the thermistors they replace.
    Public Function CheckMODBUSFault(ByVal ts As TS_FAULTS_E) As Boolean
        Return CheckBit(obj(86).IntValue, ts)
    End Function

    ' Active alarm events: bit ev of object 78, or bit ev-16 of object 80.
    Public Function CheckAlarmEvent(ByVal ev As PERMANENT_ALARM_E) As Boolean
        If ev < 16 Then Return CheckBit(obj(78).IntValue, ev)
        Return CheckBit(obj(80).IntValue, ev - 16)
    End Function

    ' Permanent (locked out) alarms: objects 79 and 81.
    Public Function CheckPermAlarmEvent(ByVal ev As PERMANENT_ALARM_E) As Boolean
        If ev < 16 Then Return CheckBit(obj(79).IntValue, ev)
        Return CheckBit(obj(81).IntValue, ev - 16)
    End Function

End Module
