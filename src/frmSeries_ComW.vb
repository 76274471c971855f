' Declares the controls and private state of a Windows Forms window as one part of the partial
' class frmSeries_ComW, which derives from Form. Every control field is declared WithEvents, so
' handlers in any part of the class can attach to it with a Handles clause, and assigning a new
' control to a field moves those handlers to the new instance. Controls come in repeated sets,
' such as matching members for 1 and 2 and four identically shaped ESX panels, so a change to one
' set usually has to be repeated in its siblings. The trailing Dim fields hold per-instance form
' state shared by all parts of the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmSeries_ComW
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend gives code anywhere in the same assembly direct access to these controls, not only
    ''' the form's own methods.
    ''' </summary>
    Friend WithEvents Label7 As Label
    Friend WithEvents UnitsLabel2 As Label
    ''' <summary>
    ''' Each value TextBox here is paired with a CheckBox of the same name plus an A_ prefix (HPS1
    ''' with A_HPS1, LPS1 with A_LPS1 and so on), so renaming one member of a pair breaks that
    ''' naming match.
    ''' </summary>
    Friend WithEvents HPS1 As TextBox
    Friend WithEvents A_HPS1 As CheckBox
    Friend WithEvents SuctionLabel As Label
    Friend WithEvents UnitsLabel1 As Label
    Friend WithEvents LPS1 As TextBox
    Friend WithEvents A_LPS1 As CheckBox
    ''' <summary>
    ''' PictureBox fields come in On/Off pairs by colour, at two sizes (16 and 24 in their names),
    ''' separate from the Led-named PictureBoxes further down.
    ''' </summary>
    Friend WithEvents BlueOn16 As PictureBox
    Friend WithEvents BlueOff16 As PictureBox
    Friend WithEvents LPS2 As TextBox
    Friend WithEvents A_LPS2 As CheckBox
    Friend WithEvents HPS2 As TextBox
    Friend WithEvents A_HPS2 As CheckBox
    Friend WithEvents S1AlarmIgnoreLabel As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents RedOn16 As PictureBox
    Friend WithEvents RedOff16 As PictureBox
    Friend WithEvents Label14 As Label
    Friend WithEvents UnitsLabel6 As Label
    Friend WithEvents Temperatures1_Group As GroupBox
    Friend WithEvents SH_Setpoint As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents EEV1_Position_Group As GroupBox
    Friend WithEvents Label23 As Label
    Friend WithEvents EEV1ManualPositionPCTLabel As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents UnitsLabel7 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents UnitsLabel5 As Label
    Friend WithEvents VaporLineTemp1 As TextBox
    Friend WithEvents A_LINE_TEMP As CheckBox
    Friend WithEvents Pressures1_Group As GroupBox
    ''' <summary>
    ''' LEDY1A and LEDY2A each sit beside a T_-prefixed CheckBox (T_Y1A, T_Y2A), following the same
    ''' numbered pairing as the other 1/2 members.
    ''' </summary>
    Friend WithEvents LEDY1A As PictureBox
    Friend WithEvents Label9 As Label
    Friend WithEvents GrnOff24 As PictureBox
    Friend WithEvents GrnOn24 As PictureBox
    Friend WithEvents T_Y1A As CheckBox
    Friend WithEvents RedOff24 As PictureBox
    Friend WithEvents BlueOff24 As PictureBox
    Friend WithEvents RedOn24 As PictureBox
    Friend WithEvents BlueOn24 As PictureBox
    Friend WithEvents T_Y2A As CheckBox
    Friend WithEvents LEDY2A As PictureBox
    Friend WithEvents S2DemandLabel As Label
    Friend WithEvents S2_OnAlarm_Label As Label
    Friend WithEvents LedStage2 As PictureBox
    Friend WithEvents LedStage1 As PictureBox
    Friend WithEvents Compressor1Group As GroupBox
    Friend WithEvents Current1Label As Label
    Friend WithEvents Current1UnitsLabel As Label
    Friend WithEvents Compressor2Group As GroupBox
    Friend WithEvents Current2Label As Label
    Friend WithEvents Current2UnitsLabel As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents LedDHW1 As PictureBox
    Friend WithEvents Label39 As Label
    Friend WithEvents DHW1_Group As GroupBox
    Friend WithEvents A_RV2 As CheckBox
    Friend WithEvents A_RV1 As CheckBox
    Friend WithEvents T_DHW1_EN As CheckBox
    Friend WithEvents T_DHW2_EN As CheckBox
    Friend WithEvents Stage1Group As GroupBox
    Friend WithEvents A_PWM_1 As CheckBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents AuxOnlyTempDropBox As ComboBox
    Friend WithEvents DefrostGroup As GroupBox
    Friend WithEvents AuxOnlyDoneLabel As Label
    Friend WithEvents DefrostHistoryButton As Button
    Friend WithEvents ForceDefrostButton As Button
    Friend WithEvents DefrostTimer As Label
    Friend WithEvents OverrideDefrostButton As Button
    Friend WithEvents DefrostStartPressure As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents DefrostTimerLabel As Label
    Friend WithEvents AuxOnlyLabel As Label
    Friend WithEvents DisableDefrostLed As PictureBox
    Friend WithEvents DefrostLed As PictureBox
    ''' <summary>
    ''' ESX1 to ESX4 each declare the same members: a group box, a Led PictureBox, an A_ CheckBox, a
    ''' ManualPosition TextBox, a percent label, CurrentPosition and CurrentSteps labels, plus a
    ''' Setpoint label and a manTimer declared further down.
    ''' </summary>
    Friend WithEvents ESX1_Position_Group As GroupBox
    Friend WithEvents ESX1Led As PictureBox
    Friend WithEvents A_ESX1 As CheckBox
    Friend WithEvents ESX1ManualPosition As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents ESX1ManualPositionPCTLabel As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents ESX1CurrentPosition As Label
    Friend WithEvents ESX1CurrentSteps As Label
    Friend WithEvents ESX2_Position_Group As GroupBox
    Friend WithEvents ESX2Led As PictureBox
    Friend WithEvents A_ESX2 As CheckBox
    Friend WithEvents ESX2ManualPosition As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents ESX2ManualPositionPCTLabel As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents ESX2CurrentPosition As Label
    Friend WithEvents ESX2CurrentSteps As Label
    Friend WithEvents ESX3_Position_Group As GroupBox
    Friend WithEvents ESX3Led As PictureBox
    Friend WithEvents A_ESX3 As CheckBox
    Friend WithEvents ESX3ManualPosition As TextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents ESX3ManualPositionPCTLabel As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents ESX3CurrentPosition As Label
    Friend WithEvents ESX3CurrentSteps As Label
    Friend WithEvents ESX4_Position_Group As GroupBox
    Friend WithEvents ESX4Led As PictureBox
    Friend WithEvents A_ESX4 As CheckBox
    Friend WithEvents ESX4ManualPosition As TextBox
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents ESX4ManualPositionPCTLabel As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents ESX4CurrentPosition As Label
    Friend WithEvents ESX4CurrentSteps As Label
    Friend WithEvents SolenoidValve2Group As GroupBox
    Friend WithEvents A_SOL2 As CheckBox
    Friend WithEvents T_SOL2 As CheckBox
    Friend WithEvents Label28 As Label
    Friend WithEvents SOL2Led As PictureBox
    Friend WithEvents ESX2Setpoint As Label
    Friend WithEvents ESX1Setpoint As Label
    Friend WithEvents ESX3Setpoint As Label
    Friend WithEvents ESX4Setpoint As Label
    Friend WithEvents MB_ACTUAL_POS As Label
    ''' <summary>
    ''' There is one manual timer for each ESX panel, so each panel's timer can be started and
    ''' stopped on its own.
    ''' </summary>
    Friend WithEvents ESX1manTimer As Timer
    Friend WithEvents ESX2manTimer As Timer
    Friend WithEvents ESX3manTimer As Timer
    Friend WithEvents ESX4manTimer As Timer
    Friend WithEvents DT1Label As Label
    Friend WithEvents APP1Label As Label
    Friend WithEvents APP1unitLabel As Label
    Friend WithEvents COND_APP1 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents EVAP_DELTA1 As Label
    Friend WithEvents DT2Label As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents COND_APP2 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents EVAP_DELTA2 As Label
    Friend WithEvents ModbusGroup As GroupBox
    Friend WithEvents ModbusCommsLabel As Label
    Friend WithEvents RemoteEEVBoardLabel As Label
    Friend WithEvents MODBUS_FaultLED As PictureBox
    Friend WithEvents LocalEEVBoard_FaultLED As PictureBox
    Friend WithEvents LocalEEVBoardLabel As Label
    Friend WithEvents RemoteEEVBoard_FaultLED As PictureBox
    ''' <summary>
    ''' HP_ID is the only TextBox here without an A_ CheckBox partner.
    ''' </summary>
    Friend WithEvents HP_ID As TextBox
    Friend WithEvents DischargeTemp1 As Label
    Friend WithEvents DischargeTemp2 As Label
    Friend WithEvents DisTemp1Label As Label
    Friend WithEvents DisTemp2Label As Label
    Friend WithEvents Label2 As Label
    ''' <summary>
    ''' Two separate ToolTip components let the LP and HP controls each have their own tooltip
    ''' settings.
    ''' </summary>
    Friend WithEvents LP_ToolTip As ToolTip
    Friend WithEvents HP_ToolTip As ToolTip
    ''' <summary>
    ''' Each stage has its own flash timer, matching the separate S1ampsFlashing and S2ampsFlashing
    ''' flags below.
    ''' </summary>
    Friend WithEvents S1ampsTimerFlash As Timer
    Friend WithEvents S2ampsTimerFlash As Timer

    ''' <summary>
    ''' Dim at class level makes these fields Private. Until assigned, the Booleans start as False,
    ''' the UShorts as 0 and the Double as 0.0.
    ''' </summary>
    Dim ReadyForService1 As Boolean
    Dim ReadyForService2 As Boolean
    ''' <summary>
    ''' oldtstat is a UShort, so any value stored in it must lie between 0 and 65535. A negative or
    ''' larger value raises an overflow error on conversion under default checking.
    ''' </summary>
    Dim oldtstat As UShort
    Dim SkipUpdateForm As Boolean
    Dim DelayObjectUpdateFlag As Boolean
    ''' <summary>
    ''' EEVStepRange starts at 0, so any division by it before it is assigned would fail.
    ''' </summary>
    Dim EEVStepRange As UShort
    Dim OldParameterChanged As UShort
    Dim Stage1Started As Boolean
    Dim Stage2Started As Boolean
    ''' <summary>
    ''' LastOutdoorTemp starts at 0.0, so a first comparison against it before any assignment
    ''' compares with zero rather than with a reading.
    ''' </summary>
    Dim LastOutdoorTemp As Double
    ''' <summary>
    ''' Four independent flags, one each for SC1, SC2, S1amps and S2amps, so each indicator's
    ''' flashing state can be toggled without affecting the others.
    ''' </summary>
    Dim SC1Flashing As Boolean
    Dim SC2Flashing As Boolean
    Dim S1ampsFlashing As Boolean
    Dim S2ampsFlashing As Boolean
End Class
