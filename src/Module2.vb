''' <summary>
''' The board's parameters (eepromparameters) and the command queue that Timer1 sends from.
''' </summary>
Module Module2

    ' Parameter indices used by name.
    Public Enum PARAMETERS_INDEX_E
        ADD_AI_0_MULT = 108
        ADD_AI_0_OFFSET = 109
        ADD_AI_1_MULT = 111
        ADD_AI_1_OFFSET = 112
        ADD_AI_2_MULT = 114
        ADD_AI_2_OFFSET = 115
        ADD_AI_3_MULT = 117
        ADD_AI_3_OFFSET = 118
        ADD_AI_4_MULT = 120
        ADD_AI_4_OFFSET = 121
        ADD_AI_5_MULT = 123
        ADD_AI_5_OFFSET = 124
    End Enum

    ' Parameter holding each option bit, and the bit.
    Public Enum OPTIONS_E
        DO_TEST = 6
        DO_BOTH_CIRCUITS_TEST = 6
        PRESSURE_INPUT_UNITS = 6
    End Enum

    Public Enum OPTIONS_BITPOS
        DO_TEST = 4
        DO_BOTH_CIRCUITS_TEST = 5
        PRESSURE_INPUT_UNITS = 9
    End Enum

    Public Enum CHANGE_STATUS_E
        SEND_SERVICE_PARAMETERS = 7
        SEND_BOTH_CIRCUITS_PARAMETERS = 7
    End Enum

    Public Enum CHANGE_STATUS_BITPOS
        SEND_SERVICE_PARAMETERS = 2
        SEND_BOTH_CIRCUITS_PARAMETERS = 15
    End Enum

    ' BACnet property identifiers (standard numbers).
    Public Enum BACNET_PROPERTY_ID
        PROP_PRESENT_VALUE = 85
    End Enum

    ' Bits of parameter 84: input n uses a 10K thermistor.
    Public Const AI2_10K_SEL As Integer = 2
    Public Const AI3_10K_SEL As Integer = 3
    Public Const AI4_10K_SEL As Integer = 4
    Public Const AI5_10K_SEL As Integer = 5

    Public eepromparameters(255) As UShort
    Public sizeofparameters As UShort
    ' Counts parameter reads, so forms can tell when to refresh.
    Public ParameterChanged As UShort
    ' Index of the WP in flight.
    Public ParameterIndex As UShort

    ' Command queue: a ring of names and texts, written at head, read at tail.
    Private Const COMD_QUEUE_SIZE As Integer = 1024
    Private ComdNames(COMD_QUEUE_SIZE - 1) As String
    Private ComdTexts(COMD_QUEUE_SIZE - 1) As String
    Public head As Integer
    Public tail As Integer
    Public TxComd As String = ""
    Public NextComd As String = ""
    Public SetPropertyComd As String = ""

    ' Adds a command; a full queue drops it.
    Public Sub PushComd(ByVal name As String, ByVal text As String)
        Dim n As Integer = (head + 1) Mod COMD_QUEUE_SIZE
        If n = tail Then Exit Sub
        ComdNames(head) = name
        ComdTexts(head) = text
        head = n
    End Sub

    ' Takes the oldest command into NextComd/SetPropertyComd; False when the queue is empty.
    Public Function PopComd() As Boolean
        If head = tail Then Return False
        NextComd = ComdNames(tail)
        SetPropertyComd = ComdTexts(tail).TrimEnd(ControlChars.Cr, ControlChars.Lf)
        tail = (tail + 1) Mod COMD_QUEUE_SIZE
        If NextComd = "WP" Then
            Dim t() As String = SetPropertyComd.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            If t.Length > 1 Then ParameterIndex = CUShort(Val(t(1)))
        End If
        Return True
    End Function

    ' Queues a write of one parameter; the board's reply stores the value.
    Public Sub ChangeParameterValue(ByVal i As Integer, ByVal v As Integer)
        HoldPoll = True
        PushComd("WP", "WP " & i.ToString(System.Globalization.CultureInfo.InvariantCulture) & " " & (v And &HFFFF).ToString(System.Globalization.CultureInfo.InvariantCulture))
    End Sub

    ' Queues a read of all parameters.
    Public Sub SendReadParameters()
        HoldPoll = True
        PushComd("RP", "RP")
    End Sub

    ' RP reply: all parameters as u16.
    Public Sub UpdateParameters()
        Dim n As Integer = (sizeofpacket - 4) \ 2
        For i As Integer = 0 To Math.Min(n, eepromparameters.Length) - 1
            eepromparameters(i) = GetUint16(2 + 2 * i)
        Next
        sizeofparameters = CUShort((sizeofpacket - 2) \ 2)
    End Sub

    ' WP reply: u16 index, u16 value as stored by the board.
    Public Sub UpdateParameterValue(ByVal i As Integer)
        If sizeofpacket < 8 Then Exit Sub
        eepromparameters(i) = GetUint16(lastindex + 2)
    End Sub

    ' Signed parameter divided by divisor, e.g. an offset of -150 with divisor 100 gives -1.5.
    Public Function GetFloatParameter(ByVal p As PARAMETERS_INDEX_E, ByVal divisor As Single) As Single
        Dim w As Integer = eepromparameters(p)
        If w > 32767 Then w = w - 65536
        Return w / divisor
    End Function

    Public Function CheckBitParameter(ByVal i As Integer, ByVal bit As Integer) As Boolean
        Return CheckBit(eepromparameters(i), bit)
    End Function

    ' These change the local copy only and return the new word (callers send it with WP).
    Public Function SetBitParameter(ByVal i As Integer, ByVal bit As Integer) As UShort
        eepromparameters(i) = CUShort(eepromparameters(i) Or (1 << bit))
        Return eepromparameters(i)
    End Function

    Public Function ClearBitParameter(ByVal i As Integer, ByVal bit As Integer) As UShort
        eepromparameters(i) = CUShort(eepromparameters(i) And Not (1 << bit) And &HFFFF)
        Return eepromparameters(i)
    End Function

    Public Function ToggleBitParameter(ByVal i As Integer, ByVal bit As Integer) As UShort
        eepromparameters(i) = CUShort(eepromparameters(i) Xor (1 << bit))
        Return eepromparameters(i)
    End Function

    ' Parameter 6 bit 12: the unit has two compressor stages.
    Public Function IsTwoStage() As Boolean
        Return CheckBitParameter(6, 12)
    End Function

End Module
