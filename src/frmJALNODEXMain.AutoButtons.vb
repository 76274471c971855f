' Switches the manual-control buttons on many child forms on and off as a group, and opens
' numbered MDI child windows from the menu. Enable_Auto_Buttons turns controls on. Some groups
' depend on bits 4 and 5 of parameter 6 read through Module2.CheckBitParameter, and others on
' Module2.IsTwoStage or eepromparameters(0). It also reads the one-shot flag
' Gen2_Objects.SkipTstatButtons and clears it at the end. Disable_Auto_Buttons turns the same
' controls off with no conditions. ShowNewForm shares the counter m_ChildFormNumber, which is
' declared in another part of this partial class.
Option Explicit On

Partial Public Class frmJALNODEXMain
    Inherits System.Windows.Forms.Form

    'Sub to enable auto button jumps and updates from manual to auto
    Sub Enable_Auto_Buttons()

        '' Added 20250919
        If Module2.CheckBitParameter(6, 4) = False Then '' For MTW boards, we never disable controls on frmSeries_Residential or frmSeries_ComW
            ' When CheckBitParameter(6, 4) returns True, the whole residential block is skipped,
            ' so these controls keep whatever Enabled state they already had, for example False
            ' after Disable_Auto_Buttons. Inside the block, SkipTstatButtons True leaves only the
            ' thermostat (T_) buttons untouched; the analog buttons below still come on.
            If Gen2_Objects.SkipTstatButtons = False Then 'The condition within this bracket is added to avoid enabling Tstat buttons when in VS_DO_TEST 

                frmSeries_Residential.T_G.Enabled = True
                frmSeries_Residential.T_Y1.Enabled = True
                frmSeries_Residential.T_Y1A.Enabled = True
                frmSeries_Residential.T_W2.Enabled = True
                frmSeries_Residential.T_O.Enabled = True

                ' The second-stage buttons are set in both directions, so a change to a
                ' single-stage unit turns them off again. For example, if IsTwoStage is False,
                ' T_Y2 and T_Y2A end up disabled even when an earlier call enabled them.
                If Module2.IsTwoStage = True Then
                    frmSeries_Residential.T_Y2A.Enabled = True
                    frmSeries_Residential.T_Y2.Enabled = True
                Else
                    frmSeries_Residential.T_Y2A.Enabled = False
                    frmSeries_Residential.T_Y2.Enabled = False

                End If

                ' T_DH is only ever turned on here, and only when eepromparameters(0) equals 12.
                ' For any other value it is left as it was, so after Disable_Auto_Buttons it stays
                ' off.
                If eepromparameters(0) = 12 Then 'DH Change Added 24 (only for hydrostation board') 5/11/2023
                    frmSeries_Residential.T_DH.Enabled = True
                End If
                frmSeries_Residential.T_Y3A.Enabled = True

                frmSeries_Residential.T_O_HYD.Enabled = True

            End If


            '20241117 - Moved to check if board is MTW board - Not making sense to put Analog Buttons enabling inside SkipTstat Block
            frmSeries_Residential.A_RV1.Enabled = True
            ' The residential analog buttons depend only on bit 4 of parameter 6, not on
            ' SkipTstatButtons, so they are enabled even during a call that skips the thermostat
            ' buttons.
            frmSeries_Residential.A_RV2.Enabled = True
            frmSeries_Residential.A_SOL1.Enabled = True

            frmSeries_Residential.A_PWM_1.Enabled = True
            frmSeries_Residential.A_FAN.Enabled = True

            frmSeries_Residential.A_LPS1.Enabled = True
            frmSeries_Residential.A_HPS1.Enabled = True
            frmSeries_Residential.A_LINE_TEMP.Enabled = True

            frmSeries_Residential.A_EEV1.Enabled = True
            frmSeries_Residential.A_EEV2.Enabled = True


            frmSeries_Residential.A_OutdoorTemp.Enabled = True

        End If

        ' These three ComW controls sit outside every bit check and skip check, so they are
        ' enabled on every call, even when bit 4 or bit 5 of parameter 6 is set.
        frmSeries_ComW.T_O.Enabled = True

        frmSeries_ComW.A_OutdoorTemp.Enabled = True
        frmSeries_ComW.A_PWM_1.Enabled = True


        ' Bit 4 gates the ComW controls ending in 1, plus SOL2 and the ESX buttons. Bit 5 below
        ' gates the ones ending in 2. Each bit is checked on its own, so one set can be enabled
        ' while the other keeps its prior state.
        If Module2.CheckBitParameter(6, 4) = False Then '' For MTW boards, we never disable controls on frmSeries_Residential or frmSeries_ComW
            If Gen2_Objects.SkipTstatButtons = False Then 'The condition within this bracket is added to avoid enabling Tstat buttons when in VS_DO_TEST 
                frmSeries_ComW.T_Y1A.Enabled = True
                frmSeries_ComW.T_DHW1_EN.Enabled = True
            End If

            'RV1 and RV2
            frmSeries_ComW.T_RV1.Enabled = True
            frmSeries_ComW.A_RV1.Enabled = True

            frmSeries_ComW.A_LPS1.Enabled = True
            frmSeries_ComW.A_HPS1.Enabled = True
            frmSeries_ComW.A_LINE_TEMP.Enabled = True


            frmSeries_ComW.A_EEV1.Enabled = True

            frmSeries_ComW.A_SOL2.Enabled = True

            'ESX valve positions
            frmSeries_ComW.A_ESX1.Enabled = True
            frmSeries_ComW.A_ESX2.Enabled = True
            frmSeries_ComW.A_ESX3.Enabled = True
            frmSeries_ComW.A_ESX4.Enabled = True

        End If

        If Module2.CheckBitParameter(6, 5) = False Then '' For MTW boards, we never disable controls on frmSeries_Residential or frmSeries_ComW
            ' T_Y2A and T_DHW2_EN are the only controls in this block that also depend on
            ' SkipTstatButtons. T_RV2 and the analog buttons depend only on bit 5.
            If Gen2_Objects.SkipTstatButtons = False Then 'The condition within this bracket is added to avoid enabling Tstat buttons when in VS_DO_TEST 
                frmSeries_ComW.T_Y2A.Enabled = True
                frmSeries_ComW.T_DHW2_EN.Enabled = True
            End If

            'RV2
            frmSeries_ComW.T_RV2.Enabled = True
            frmSeries_ComW.A_RV2.Enabled = True
            frmSeries_ComW.A_LPS2.Enabled = True
            frmSeries_ComW.A_HPS2.Enabled = True
            frmSeries_ComW.A_LINE_TEMP2.Enabled = True
            frmSeries_ComW.A_EEV2.Enabled = True
        End If

        'Added 20241008 - Disable Stage 1 and 2 buttons in digital outputs if it is a two stage unit, must be enabled in series ComW, Series Residential or Setpoint control
        If Module2.CheckBitParameter(6, 4) = False Then
            ' Unlike the blocks above, the Stage buttons are set in both directions, so a set bit
            ' actively disables them. For example, bit 4 clear and bit 5 set gives A_Stage1
            ' enabled and A_Stage2 disabled.
            frmDigitalOutputs.A_Stage1.Enabled = True
        Else
            frmDigitalOutputs.A_Stage1.Enabled = False

        End If

        If Module2.CheckBitParameter(6, 5) = False Then
            frmDigitalOutputs.A_Stage2.Enabled = True
        Else
            frmDigitalOutputs.A_Stage2.Enabled = False

        End If

        ' Clearing the flag here makes SkipTstatButtons a one-shot request. The clear must come
        ' after all three checks above; otherwise the ComW thermostat buttons would be enabled in
        ' the same call that was meant to skip them. The next call enables thermostat buttons
        ' normally.
        Gen2_Objects.SkipTstatButtons = False


        'Digital Outputs
        frmDigitalOutputs.A_PHS1.Enabled = True
        ' From this point on, every control is enabled without conditions, regardless of the
        ' parameter bits, IsTwoStage or the skip flag.
        frmDigitalOutputs.A_PHS2.Enabled = True
        frmDigitalOutputs.A_DO0.Enabled = True
        frmDigitalOutputs.A_DO1.Enabled = True
        frmDigitalOutputs.A_DO2.Enabled = True
        frmDigitalOutputs.A_DO3.Enabled = True


        frmDigitalOutputs.A_RV1.Enabled = True
        frmDigitalOutputs.A_RV2.Enabled = True

        frmDigitalOutputs.A_SYSTEM_L.Enabled = True


        frmDigitalOutputs.A_SOL1.Enabled = True

        frmDigitalOutputs.A_SOL2.Enabled = True

        frmDigitalOutputs.A_ICR.Enabled = True
        frmDigitalOutputs.A_L1.Enabled = True
        frmDigitalOutputs.A_L2.Enabled = True
        frmDigitalOutputs.A_L3.Enabled = True
        frmDigitalOutputs.A_L4.Enabled = True
        frmDigitalOutputs.A_L5.Enabled = True
        frmDigitalOutputs.A_L6.Enabled = True
        frmDigitalOutputs.A_SH.Enabled = True


        'Digital Inputs
        frmDigitalInputs.A_PM1.Enabled = True
        frmDigitalInputs.A_PM2.Enabled = True

        frmDigitalInputs.A_IDFLO.Enabled = True
        frmDigitalInputs.A_ODFLO.Enabled = True

        frmDigitalInputs.A_DI0.Enabled = True
        frmDigitalInputs.A_DI1.Enabled = True
        frmDigitalInputs.A_DI2.Enabled = True

        'Increased Inputs FSP
        frmDigitalInputs.A_AR.Enabled = True
        frmDigitalInputs.A_G.Enabled = True
        frmDigitalInputs.A_Y1.Enabled = True
        frmDigitalInputs.A_Y2.Enabled = True
        frmDigitalInputs.A_O.Enabled = True
        frmDigitalInputs.A_W2.Enabled = True
        frmDigitalInputs.A_Y1A.Enabled = True
        frmDigitalInputs.A_Y2A.Enabled = True


        'PWM
        frmPWMChannels.A_PWM_1.Enabled = True
        frmPWMChannels.A_PWM_2.Enabled = True
        frmPWMChannels.A_PWM_3.Enabled = True
        frmPWMChannels.A_PWM_4.Enabled = True
        frmPWMChannels.A_PWM_IN.Enabled = True

        'Water Lines
        frmWater_Lines.A_O_IN.Enabled = True
        frmWater_Lines.A_O_OUT.Enabled = True
        frmWater_Lines.A_I_IN.Enabled = True
        frmWater_Lines.A_I_OUT.Enabled = True
        frmWater_Lines.A_OD_Flow.Enabled = True
        frmWater_Lines.A_ID_Flow.Enabled = True


        'Setpoit and Pool Node Control
        'AIB Buttons
        frmSetpointControl.A_HotTank.Enabled = True
        frmSetpointControl.A_ColdTank.Enabled = True

        frmPoolRoomControl.A_RoomTemp.Enabled = True
        frmPoolRoomControl.A_RoomRH.Enabled = True


        frmIndoorFan.A_FAN.Enabled = True
        frmIndoorFan.A_SYSTEM_AR.Enabled = True

        ' A_ICR exists on both frmDigitalOutputs and frmSetICRSampling, and each copy is enabled
        ' separately.
        frmSetICRSampling.A_ICR.Enabled = True


    End Sub


    ''' <summary>
    ''' Turns off every control that Enable_Auto_Buttons can turn on, with no check of the parameter
    ''' bits, IsTwoStage or eepromparameters. It leaves SkipTstatButtons unchanged, so a True flag
    ''' set before this call still applies to the next Enable_Auto_Buttons. Being Private, it is
    ''' callable only from within frmJALNODEXMain.
    ''' </summary>
    Private Sub Disable_Auto_Buttons()

        frmSeries_Residential.T_G.Enabled = False
        frmSeries_Residential.T_Y1.Enabled = False
        frmSeries_Residential.T_Y2.Enabled = False ''5/15/2025 - Should be false as we can have two stage units without UI. s2 controlled with O in heat. RV1 energized at the same time.
        frmSeries_Residential.T_W2.Enabled = False
        frmSeries_Residential.T_O.Enabled = False
        frmSeries_Residential.T_Y1A.Enabled = False
        frmSeries_Residential.T_Y2A.Enabled = False
        frmSeries_Residential.T_Y3A.Enabled = False
        frmSeries_Residential.T_O_HYD.Enabled = False
        frmSeries_Residential.T_DH.Enabled = False 'added 5/11/23
        ' Enable_Auto_Buttons never sets these two residential RV buttons, so they stay off after
        ' a disable-then-enable cycle.
        frmSeries_Residential.T_RV1.Enabled = False
        frmSeries_Residential.T_RV2.Enabled = False

        frmSeries_Residential.A_RV1.Enabled = False
        frmSeries_Residential.A_RV2.Enabled = False
        frmSeries_Residential.A_SOL1.Enabled = False

        frmSeries_Residential.A_PWM_1.Enabled = False
        frmSeries_Residential.A_FAN.Enabled = False

        frmSeries_Residential.A_LPS1.Enabled = False
        frmSeries_Residential.A_HPS1.Enabled = False
        frmSeries_Residential.A_LINE_TEMP.Enabled = False

        frmSeries_Residential.A_EEV1.Enabled = False
        frmSeries_Residential.A_EEV2.Enabled = False


        frmSeries_Residential.A_OutdoorTemp.Enabled = False

        frmSeries_ComW.T_Y1A.Enabled = False
        frmSeries_ComW.T_Y2A.Enabled = False
        frmSeries_ComW.T_O.Enabled = False
        frmSeries_ComW.T_DHW1_EN.Enabled = False
        frmSeries_ComW.T_DHW2_EN.Enabled = False
        frmSeries_ComW.T_DHW1_EN.Enabled = False

        frmSeries_ComW.T_RV1.Enabled = False
        frmSeries_ComW.T_RV2.Enabled = False
        ' T_SOL2 is likewise never set by Enable_Auto_Buttons, so it remains disabled after this
        ' call.
        frmSeries_ComW.T_SOL2.Enabled = False

        frmSeries_ComW.A_RV1.Enabled = False
        frmSeries_ComW.A_SOL2.Enabled = False


        frmSeries_ComW.A_LPS1.Enabled = False
        frmSeries_ComW.A_HPS1.Enabled = False
        frmSeries_ComW.A_LINE_TEMP.Enabled = False
        frmSeries_ComW.A_EEV1.Enabled = False

        frmSeries_ComW.A_RV2.Enabled = False
        frmSeries_ComW.A_LPS2.Enabled = False
        frmSeries_ComW.A_HPS2.Enabled = False
        frmSeries_ComW.A_LINE_TEMP2.Enabled = False
        frmSeries_ComW.A_EEV2.Enabled = False

        'ESX 
        frmSeries_ComW.A_ESX1.Enabled = False
        frmSeries_ComW.A_ESX2.Enabled = False
        frmSeries_ComW.A_ESX3.Enabled = False
        frmSeries_ComW.A_ESX4.Enabled = False

        frmSeries_ComW.A_OutdoorTemp.Enabled = False
        frmSeries_ComW.A_PWM_1.Enabled = False

        ' The Stage buttons are always forced off here, even though Enable_Auto_Buttons turns them
        ' back on only when the matching bit of parameter 6 is clear.
        frmDigitalOutputs.A_Stage1.Enabled = False
        frmDigitalOutputs.A_Stage2.Enabled = False

        'Digital Outputs
        frmDigitalOutputs.A_PHS1.Enabled = False
        frmDigitalOutputs.A_PHS2.Enabled = False
        frmDigitalOutputs.A_DO0.Enabled = False
        frmDigitalOutputs.A_DO1.Enabled = False
        frmDigitalOutputs.A_DO2.Enabled = False
        frmDigitalOutputs.A_DO3.Enabled = False
        frmDigitalOutputs.A_RV1.Enabled = False
        frmDigitalOutputs.A_RV2.Enabled = False

        frmDigitalOutputs.A_SYSTEM_L.Enabled = False

        frmDigitalOutputs.A_SOL1.Enabled = False
        frmDigitalOutputs.A_SOL2.Enabled = False
        frmDigitalOutputs.A_ICR.Enabled = False
        frmDigitalOutputs.A_L1.Enabled = False
        frmDigitalOutputs.A_L2.Enabled = False
        frmDigitalOutputs.A_L3.Enabled = False
        frmDigitalOutputs.A_L4.Enabled = False
        frmDigitalOutputs.A_L5.Enabled = False
        frmDigitalOutputs.A_L6.Enabled = False
        frmDigitalOutputs.A_SH.Enabled = False

        'Digital Inputs
        frmDigitalInputs.A_PM1.Enabled = False
        frmDigitalInputs.A_PM2.Enabled = False

        frmDigitalInputs.A_IDFLO.Enabled = False
        frmDigitalInputs.A_ODFLO.Enabled = False

        frmDigitalInputs.A_DI0.Enabled = False
        frmDigitalInputs.A_DI1.Enabled = False
        frmDigitalInputs.A_DI2.Enabled = False
        'Increased Inputs FSP
        frmDigitalInputs.A_AR.Enabled = False
        frmDigitalInputs.A_G.Enabled = False
        frmDigitalInputs.A_Y1.Enabled = False
        frmDigitalInputs.A_Y2.Enabled = False
        frmDigitalInputs.A_O.Enabled = False
        frmDigitalInputs.A_W2.Enabled = False
        frmDigitalInputs.A_Y1A.Enabled = False
        frmDigitalInputs.A_Y2A.Enabled = False

        'PWM
        frmPWMChannels.A_PWM_1.Enabled = False
        frmPWMChannels.A_PWM_2.Enabled = False
        frmPWMChannels.A_PWM_3.Enabled = False
        frmPWMChannels.A_PWM_4.Enabled = False
        frmPWMChannels.A_PWM_IN.Enabled = False

        'Water Lines
        frmWater_Lines.A_O_IN.Enabled = False
        frmWater_Lines.A_O_OUT.Enabled = False
        frmWater_Lines.A_I_IN.Enabled = False
        frmWater_Lines.A_I_OUT.Enabled = False
        frmWater_Lines.A_OD_Flow.Enabled = False
        frmWater_Lines.A_ID_Flow.Enabled = False


        'Setpoit and Pool Node Control
        'AIB Buttons
        frmSetpointControl.A_HotTank.Enabled = False
        frmSetpointControl.A_ColdTank.Enabled = False

        frmPoolRoomControl.A_RoomTemp.Enabled = False
        frmPoolRoomControl.A_RoomRH.Enabled = False
        frmIndoorFan.A_FAN.Enabled = False
        frmIndoorFan.A_SYSTEM_AR.Enabled = False

        frmSetICRSampling.A_ICR.Enabled = False

    End Sub


    ''' <summary>
    ''' Handles both the New and the New Window menu items with one handler. Assigning MdiParent =
    ''' Me below requires this form to have IsMdiContainer set; otherwise Windows Forms throws an
    ''' ArgumentException.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click, NewWindowToolStripMenuItem.Click
        ' Create a new instance of the form to be created.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Set the Parent Form of the Child window.
        ChildForm.MdiParent = Me
        ' Display the new form.
        m_ChildFormNumber += 1
        ' m_ChildFormNumber is increased before it is used, and nothing here ever lowers it.
        ' Titles therefore keep counting up even after windows are closed: starting from 0, the
        ' first window is "Window 1", the next "Window 2".
        ChildForm.Text = "Window " & m_ChildFormNumber
        ChildForm.Show()
    End Sub


End Class
