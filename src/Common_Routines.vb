''' <summary>
''' Shared state of the program: the unit's model, size, function and refrigerant as decoded from
''' parameters 0..3, their display texts, and the flags the forms share.
''' </summary>
Module Common_Routines

    ' Parameter 0: the unit model.
    Public Enum EnumModels
        ATA_W_Ext_Vars = 0
        ATF = 1
        ATW_stage1_Only = 2
        ATW_Stash = 3
        ATW2 = 4
        ATWC = 5
        APC_W_Variable_Fans = 6
        ATA_W_Ext_Defrost_and_VF = 7
        WP = 8
        EMW = 9
        EMWT = 10
        EMWT2 = 11
        PC = 12
        R_Series = 13
        RS_Series = 14
        TF_Series = 15
        W_ODC = 16
        W_Series = 17
        WC_Series = 18
        WH = 19
        Wcom = 20
        AT2 = 21
    End Enum

    ' Parameter 1: index of the size in ModelSizeDropBox.
    Public Enum EnumSize
        S09 = 0
        S12 = 1
        S16 = 2
        S19 = 3
        S25 = 4
        S35 = 5
        S45 = 6
        S55 = 7
        S65 = 8
        S75 = 9
        S80 = 10
        S85 = 11
        S90 = 12
        S100 = 13
        S120 = 14
        S140 = 15
        S150 = 16
        S180 = 17
        S185 = 18
        S235 = 19
        S240 = 20
        S300 = 21
        S400 = 22
        S500 = 23
        S600 = 24
        S800 = 25
        S900 = 26
        S1000 = 27
    End Enum

    ' Parameter 3: the refrigerant.
    Public Enum EnumRefrigerant
        R410A = 0
        R407C = 1
        R404A = 2
        R134A = 3
        R22 = 4
        R410A_R134A_Mix = 5
        R454B = 6
        R513A = 7
        R454B_R513A_Mix = 8
    End Enum

    ' Parameter 2: the unit function.
    Public Enum EnumFunction
        H_Only = 0
        H_W = 1
        H_AC = 2
        H_AC_W = 3
        AC = 4
        W_ODC = 5
        H_S_CW = 6
    End Enum

    ' Older model numbers, compared with parameter 0.
    Public Enum MODEL_E
        HYDRONIC = 0
        PUMP_PACK_PROBE = 1
        Pumppack_SINGLE_Tank = 2
    End Enum

    ' Older unit type, compared with parameter 3.
    Public Enum UNIT_TYPES_E
        Heat_Pump = 0
    End Enum

    ' Decoded from parameters 0..3 by UpdateForms.
    Public Unit_Model As Integer
    Public Unit_Size As Integer
    Public Unit_Function As Integer
    Public Unit_Refrigerant As Integer

    Public Model_Size_Text As String = ""
    Public Model_Series_Text As String = ""
    Public Model_Function_Text As String = ""
    Public Refrigerant_Text As String = ""

    ' Water loop fluids, filled by WaterLineFluids.
    Public ID_Fluid As String = ""
    Public ID_Mix As String = ""
    Public OD_Fluid As String = ""
    Public OD_Mix As String = ""
    Public GL_GW As Boolean

    Public AT_In_Defrost As Boolean
    Public DebugManualTemps As Boolean
    Public HoldPoll As Boolean
    Public AT_Model As Boolean
    Public ResetPerformed As Boolean
    Public DataLogInProgress As Boolean
    Public DefrostLogInProgress As Boolean
    Public IsTripleFunction As Boolean
    Public SS_PM_2 As Boolean
    Public SkipSave As Boolean
    Public KillDatalogFlag As Boolean

    Public FirmTimeCount As Integer
    Public PollTimer As Integer
    Public NewLogRxCnt As Integer
    Public TimerTickCnt As Integer

End Module
