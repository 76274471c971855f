' Shows a table of numeric parameters from eepromparameters in an MDI child grid and lets the user
' edit them. The constructor asks for confirmation before the form is built, and both Load and
' UpdateForm act only if that answer was Yes. LoadNames creates one grid row per parameter, so a
' row's index is the parameter number. That number is used when values are copied in from
' eepromparameters and when an edited cell is passed to ChangeParameterValue. UpdateForm copies
' values only when the shared ParameterChanged value differs from the last one it saw. An edit, or
' the sync button, calls SendReadParameters to ask for the values again.
Imports ALLETO.Gen2_Objects
Imports ALLETO.frmJALNODEXMain

Public Class frmParameters
    ''' <summary>
    ''' Holds the ParameterChanged value seen at the last refresh. It starts at 0, so a call to
    ''' UpdateForm made while ParameterChanged is still 0 exits without filling in any values.
    ''' </summary>
    Private OldParameterChanged As UInt16

    ''' <summary>
    ''' These are untyped, so they are Object. response keeps the constructor's dialog result so
    ''' that Load and UpdateForm can check it later.
    ''' </summary>
    Dim msg, title, style, response
    Public Sub New()

        ' The dialog is shown before InitializeComponent, so the user answers it before any
        ' control of this form exists.
        msg = "WARNING!!!" & vbCr & "Changing System Parameters could cause the system to operate improperly. " & vbCr & "Do you wish to continue?"   ' Define message.
        title = "System Parameters"    ' Define title.
        ' OkCancel (1) Or AbortRetryIgnore (2) gives 3, the Yes/No/Cancel button set, which is why
        ' Load tests for vbYes. Critical (16) Or Question (32) gives 48, the exclamation icon.
        style = vbCritical Or vbOKCancel Or vbAbortRetryIgnore Or vbQuestion Or MsgBoxStyle.MsgBoxSetForeground
        response = MsgBox(msg, style, title) ' Display message.

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub frmParameters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' frmJALNODEXMain refers to the imported main form's default instance, so this grid opens
        ' as one of its MDI children.
        MdiParent = frmJALNODEXMain
        ' Any answer other than Yes closes the form before rows are created, including No, Cancel
        ' or dismissing the dialog.
        If response = vbYes Then   ' User chose Yes.
            LoadNames()
            UpdateForm()
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid's rows. Each name goes into column 0, and UpdateForm later writes the
    ''' value into column 1 of the same row.
    ''' </summary>
    Private Sub LoadNames()

        ' Blank the grid
        ParameterList.Rows.Clear()


        ' Load the parameter names
        ParameterList.Rows.Add("MODEL SERIES")
        ' Row order is the parameter numbering. Inserting or removing a name shifts every later
        ' row onto a different parameter, both for display and for edits sent to
        ' ChangeParameterValue.
        ParameterList.Rows.Add("MODEL SIZE")
        ParameterList.Rows.Add("MODEL FUNCTION")
        ParameterList.Rows.Add("REFRIGERANT_TYPE ")
        ParameterList.Rows.Add("HEATING_SUPERHEAT_SETPOINT")
        ParameterList.Rows.Add("COOLING_SUPERHEAT_SETPOINT")
        ParameterList.Rows.Add("JUMPERS")
        ParameterList.Rows.Add("JUMPERS2")
        ParameterList.Rows.Add("ALARM_MASKS")
        ParameterList.Rows.Add("TS_FAULT_MASKS")
        ParameterList.Rows.Add("CONTROL_SOURCE_ AIR")
        ParameterList.Rows.Add("CONTROL_SOURCE_ HYD")
        ParameterList.Rows.Add("Y1A_SETPOINT_HEAT")
        ParameterList.Rows.Add("Y1A_DIF_HEAT")
        ParameterList.Rows.Add("Y2A_SETPOINT_HEAT")
        ParameterList.Rows.Add("Y2A_DIF_HEAT")
        ParameterList.Rows.Add("Y3A_SETPOINT_HEAT")
        ParameterList.Rows.Add("Y3A_DIF_HEAT")
        ParameterList.Rows.Add("Y3A_TIMEDELAY")
        ParameterList.Rows.Add("Y1A_SETPOINT_COOL")
        ParameterList.Rows.Add("Y1A_DIF_COOL")
        ParameterList.Rows.Add("Y2A_SETPOINT_COOL")
        ParameterList.Rows.Add("Y2A_DIF_COOL")
        ParameterList.Rows.Add("S2_TIMED_ON (mins)")
        ParameterList.Rows.Add("AUX_STAGE1_DELAY (mins)")
        ParameterList.Rows.Add("AUX_STAGE2_DELAY (mins)")
        ParameterList.Rows.Add("Aux Only Temperature")
        ParameterList.Rows.Add("Outdoor Reset Factor Heating Mode")
        ParameterList.Rows.Add("ICR Sampling ON Time (secs)")
        ParameterList.Rows.Add("ICR Sampling OFF Time (mins)")
        ParameterList.Rows.Add("INDOOR_FLUID_TYPE")
        ParameterList.Rows.Add("INDOOR_FLUID_MIX")
        ParameterList.Rows.Add("OUTDOOR_FLUID_TYPE")
        ParameterList.Rows.Add("OUTDOOR_FLUID_MIX")
        ParameterList.Rows.Add("SHORT_CYCLE_DELAY (mins)")
        ParameterList.Rows.Add("ODFLOW_ALARM_DELAY (mins)")
        ParameterList.Rows.Add("ODFLOW_MAX_COUNT")
        ParameterList.Rows.Add("ODFLOW_COUNT_TIME (hours)")
        ParameterList.Rows.Add("IGNORE_ODFLO_START (secs)")
        ParameterList.Rows.Add("IDFLOW_ALARM_DELAY (mins)")
        ParameterList.Rows.Add("IDFLOW_MAX_COUNT")
        ParameterList.Rows.Add("IDFLOW_COUNT_TIME (hours)")
        ParameterList.Rows.Add("IGNORE_IDFLO_START (secs)")
        ParameterList.Rows.Add("PM_DELAY (mins)")
        ParameterList.Rows.Add("PM_MAX_COUNT")
        ParameterList.Rows.Add("PM_COUNT_TIME (hours)")
        ParameterList.Rows.Add("CM_DELAY (mins)")
        ParameterList.Rows.Add("CM_MAX_COUNT")
        ParameterList.Rows.Add("CM_COUNT_TIME (hours)")
        ParameterList.Rows.Add("CS_DELAY (mins)")
        ParameterList.Rows.Add("CS_MAX_COUNT")
        ParameterList.Rows.Add("CS_COUNT_TIME (hours)")
        ParameterList.Rows.Add("Heat / Cool Delay (mins)")
        ParameterList.Rows.Add("Water Valve Delay (secs)")
        ParameterList.Rows.Add("Outdoor Fan Max Reduction (%)")
        ParameterList.Rows.Add("LOW_PRES_TRIP_HEAT or WC Stage1")
        ParameterList.Rows.Add("LOW_PRES_TRIP_COOL or WC Stage2")
        ParameterList.Rows.Add("LOW_PRES_DELAY_HEAT (mins)")
        ParameterList.Rows.Add("LOW_PRES_DELAY_COOL (mins)")
        ParameterList.Rows.Add("LOW_PRES_MAX_COUNT")
        ParameterList.Rows.Add("LOW_PRES_COUNT_TIME (hours)")
        ParameterList.Rows.Add("IGNORE_LOW_START_HEAT (secs)")
        ParameterList.Rows.Add("IGNORE_LOW_START_COOL (secs)")
        ParameterList.Rows.Add("IGNORE_LOW_LOOP (secs)")
        ParameterList.Rows.Add("HIGH_PRES_TRIP HEAT or WC Stage1")
        ParameterList.Rows.Add("HIGH_PRES_TRIP COOL or WC Stage2")
        ParameterList.Rows.Add("HIGH_PRES_DELAY_HEAT (mins)")
        ParameterList.Rows.Add("HIGH_PRES_DELAY_COOL (mins)")
        ParameterList.Rows.Add("HIGH_PRES_MAX_COUNT")
        ParameterList.Rows.Add("HIGH_PRES_COUNT_TIME (hours)")
        ParameterList.Rows.Add("LOC_PRES")
        ParameterList.Rows.Add("HYDRONIC HIGH TEMP LIMIT")
        ParameterList.Rows.Add("HYDRONIC LOW TEMP LIMIT (INDOOR)")
        ParameterList.Rows.Add("FHS_MAX")
        ParameterList.Rows.Add("FHS_G")
        ParameterList.Rows.Add("FHS_Y1_HEAT")
        ParameterList.Rows.Add("FHS_Y2_HEAT")
        ParameterList.Rows.Add("FHS_W2")
        ParameterList.Rows.Add("FHS_Y1_COOL")
        ParameterList.Rows.Add("FHS_Y2_COOL")
        ParameterList.Rows.Add("FHS_AR_ADJUST")
        ParameterList.Rows.Add("HYDRONIC LOW TEMP LIMIT (OUTDOOR)")
        ParameterList.Rows.Add("Serial Number MM YY")
        ParameterList.Rows.Add("Serial Number")
        ParameterList.Rows.Add("10K Thermistor Type Selects")
        ' Placeholder names still occupy their rows so that every later row keeps its parameter
        ' number.
        ParameterList.Rows.Add("Unused")
        ParameterList.Rows.Add("Unused")
        ParameterList.Rows.Add("Evap Cascade OD Fan Setpoint (PSIG)")
        ParameterList.Rows.Add("BACnet Max Info Frames")
        ParameterList.Rows.Add("S1_START_DELAY_HEAT (secs)")
        ParameterList.Rows.Add("S1_START_DELAY_COOL (secs)")
        ParameterList.Rows.Add("EEV_START_DELAY_HEAT (secs)")
        ParameterList.Rows.Add("EEV_START_DELAY_COOL (secs)")
        ParameterList.Rows.Add("S1_START_POS_HEAT (% x10)")
        ParameterList.Rows.Add("S1_START_POS_COOL (% x10)")
        ParameterList.Rows.Add("S2_START_BOOST_HEAT (% x10)")
        ParameterList.Rows.Add("S2_START_BOOST_COOL (% x10)")
        ParameterList.Rows.Add("EEV_SHUTDOWN_POSITION (% x10)")
        ParameterList.Rows.Add("EEV_MIN_POSITION (% x10)")
        ParameterList.Rows.Add("Compressor#1 Run Hours")
        ParameterList.Rows.Add("Compressor#1 Number of Starts")
        ParameterList.Rows.Add("Compressor#2 Run Hours")
        ParameterList.Rows.Add("Compressor#2 Number of Starts")
        ParameterList.Rows.Add("Evaporator OD Fan Setpoint (PSIG)")
        ParameterList.Rows.Add("Condenser OD Fan Setpoint (PSIG)")
        ParameterList.Rows.Add("Outdoor Fan Max Speed %")
        ParameterList.Rows.Add("Outdoor Fan P Heating")
        ParameterList.Rows.Add("Outdoor Fan P Cooling")
        ParameterList.Rows.Add("AI0_MULT (x100)")
        ParameterList.Rows.Add("AI_0_OFFSET")
        ParameterList.Rows.Add("AI_0_UNIT")
        ParameterList.Rows.Add("AI_1_MULT (x100)")
        ParameterList.Rows.Add("AI_1_OFFSET")
        ParameterList.Rows.Add("AI_1_UNIT")
        ParameterList.Rows.Add("AI_2_MULT (x100)")
        ParameterList.Rows.Add("AI_2_OFFSET")
        ParameterList.Rows.Add("AI_2_UNIT")
        ParameterList.Rows.Add("AI_3_MULT (x100)")
        ParameterList.Rows.Add("AI_3_OFFSET")
        ParameterList.Rows.Add("AI_3_UNIT")
        ParameterList.Rows.Add("AI_4_MULT (x100)")
        ParameterList.Rows.Add("AI_4_OFFSET")
        ParameterList.Rows.Add("AI_4_UNIT")
        ParameterList.Rows.Add("AI_5_MULT (x100)")
        ParameterList.Rows.Add("AI_5_OFFSET")
        ParameterList.Rows.Add("AI_5_UNIT")
        ParameterList.Rows.Add("FIRMWARE_VERSION")
        ParameterList.Rows.Add("BACnet MAC Address")
        ParameterList.Rows.Add("BACnet Baudrate")
        ParameterList.Rows.Add("BACnet_ID_LOW (Instance#)")
        ParameterList.Rows.Add("BACnet_ID_HIGH")
        ParameterList.Rows.Add("BACnet Max Master")
        ParameterList.Rows.Add("EEV1 P Secs for Proportional")
        ParameterList.Rows.Add("EEV1 I Secs for Integral")
        ParameterList.Rows.Add("EEV1 D Secs for Derivative (0 to disable)")
        ParameterList.Rows.Add("EEV2 P Secs for Proportional")
        ParameterList.Rows.Add("EEV2 I Secs for Integral")
        ParameterList.Rows.Add("EEV2 D Secs for Derivative (0 to disable)")
        ParameterList.Rows.Add("ESX1_P")
        ParameterList.Rows.Add("ESX1_I")
        ParameterList.Rows.Add("ESX1_D")
        ParameterList.Rows.Add("ESX2_P")
        ParameterList.Rows.Add("ESX2_I")
        ParameterList.Rows.Add("ESX2_D")
        ParameterList.Rows.Add("ESX3_P")
        ParameterList.Rows.Add("ESX3_I")
        ParameterList.Rows.Add("ESX3_D")
        ParameterList.Rows.Add("ESX4_P")
        ParameterList.Rows.Add("ESX4_I")
        ParameterList.Rows.Add("ESX4_D")
        ParameterList.Rows.Add("ESX5_P")
        ParameterList.Rows.Add("ESX5_I")
        ParameterList.Rows.Add("ESX5_D")
        ParameterList.Rows.Add("Nominal Flow Rate")
        ParameterList.Rows.Add("Outdoor Flow Trip (%)")
        ParameterList.Rows.Add("Indoor Flow Trip (%)")
        ParameterList.Rows.Add("EEV1 & 2 Valve Range (Steps)")
        ParameterList.Rows.Add("PID BASE TIMEBASE (secs)")
        ParameterList.Rows.Add("INTEGRAL TIMEBASE")
        ParameterList.Rows.Add("P_MULTIPLIER (/100)")
        ParameterList.Rows.Add("CROSSOVER_COUNT")
        ParameterList.Rows.Add("PID MAX  Not Used")
        ParameterList.Rows.Add("PID L10  Not Used")
        ParameterList.Rows.Add("PID L9   Not Used")
        ParameterList.Rows.Add("EEV2 D_pos    (Steps per 0.2F of SH Error)")
        ParameterList.Rows.Add("EEV2 Pexp_pos (Exponential power * 100)")
        ParameterList.Rows.Add("EEV2 P_pos    (Steps per 0.2F of SH Error)")
        ParameterList.Rows.Add("PID L5   Not Used")
        ParameterList.Rows.Add("PID L4   Not Used")
        ParameterList.Rows.Add("EEV1 D_pos    (Steps per 0.2F of SH Error)")
        ParameterList.Rows.Add("EEV1 Pexp_pos (Exponential power * 100)")
        ParameterList.Rows.Add("EEV1 P_pos    (Steps per 0.2F of SH Error)")
        ParameterList.Rows.Add("EEV1 P_neg    (Steps per -0.2F of SH Error)")
        ParameterList.Rows.Add("EEV1 Pexp_neg (Exponential power * 100)")
        ParameterList.Rows.Add("EEV1 D_neg    (Steps per -0.2F of SH Error)")
        ParameterList.Rows.Add("NPID L4  Not Used")
        ParameterList.Rows.Add("NPID L5  Not Used")
        ParameterList.Rows.Add("EEV2 P_neg    (Steps per -0.2F of SH Error)")
        ParameterList.Rows.Add("EEV2 Pexp_neg (Exponential power * 100)")
        ParameterList.Rows.Add("EEV2 D_neg    (Steps per -0.2F of SH Error)")
        ParameterList.Rows.Add("NPID L9  Not Used")
        ParameterList.Rows.Add("NPID L10 Not Used")
        ParameterList.Rows.Add("NPID MAX Not Used")
        ParameterList.Rows.Add("CAL SUCTION 1")
        ParameterList.Rows.Add("CAL DISCHARGE 1")
        ParameterList.Rows.Add("CAL SUCTION TEMP 1")
        ParameterList.Rows.Add("CAL SUCTION 2")
        ParameterList.Rows.Add("CAL DISCHARGE 2")
        ParameterList.Rows.Add("CAL SUCTION TEMP 2")
        ParameterList.Rows.Add("CAL OUTDOOR AMBIENT")
        ParameterList.Rows.Add("NOT USED")
        ParameterList.Rows.Add("CAL OUTDOOR IN")
        ParameterList.Rows.Add("CAL OUTDOOR OUT")
        ParameterList.Rows.Add("CAL INDOOR IN")
        ParameterList.Rows.Add("CAL INDOOR OUT")
        ParameterList.Rows.Add("MODBUS Slave Enables")
        ParameterList.Rows.Add("MODBUS Baud Rate (/10)")
        ParameterList.Rows.Add("MODBUS_Parity")
        ParameterList.Rows.Add("MODBUS_Register")
        ParameterList.Rows.Add("MODBUS_Value")
        ParameterList.Rows.Add("MODBUS_Command")
        ParameterList.Rows.Add("Datalog Rate (secs)")
        ParameterList.Rows.Add("Random Start (secs)")
        ParameterList.Rows.Add("Hydronic Discharge Control Setpoint")
        ParameterList.Rows.Add("Max Runtime (mins)")
        ParameterList.Rows.Add("Room Temperature Setpoint (x100)")
        ParameterList.Rows.Add("Room Temperature Delta")
        ParameterList.Rows.Add("Room Temperature Aux Setpoint (x100)")
        ParameterList.Rows.Add("Room Temperature Aux Delta")
        ParameterList.Rows.Add("Room RH Setpoint (x100)")
        ParameterList.Rows.Add("Room RH Delta")
        ' This is the last of 212 rows, numbered 0 to 211. Row index equals the line's position
        ' counted from MODEL SERIES as 0.
        ParameterList.Rows.Add("Spare")



        ' Row 71 is HYDRONIC HIGH TEMP LIMIT. Its name and value cells are drawn in red.
        ParameterList.Rows().Item(71).Cells(0).Style.ForeColor = Color.Red
        ParameterList.Rows().Item(71).Cells(1).Style.ForeColor = Color.Red

        ' Row 72 is HYDRONIC LOW TEMP LIMIT (INDOOR). Row 81 below is the OUTDOOR limit, and both
        ' are shown in blue.
        ParameterList.Rows().Item(72).Cells(0).Style.ForeColor = Color.Blue
        ParameterList.Rows().Item(72).Cells(1).Style.ForeColor = Color.Blue

        ParameterList.Rows().Item(81).Cells(0).Style.ForeColor = Color.Blue
        ParameterList.Rows().Item(81).Cells(1).Style.ForeColor = Color.Blue

        ' Rows 82 and 83 are the two Serial Number entries, shown in dark orange.
        ParameterList.Rows().Item(82).Cells(0).Style.ForeColor = Color.DarkOrange
        ParameterList.Rows().Item(82).Cells(1).Style.ForeColor = Color.DarkOrange

        ParameterList.Rows().Item(83).Cells(0).Style.ForeColor = Color.DarkOrange
        ParameterList.Rows().Item(83).Cells(1).Style.ForeColor = Color.DarkOrange

        ' Rows 195 to 200 are the six MODBUS entries, from Slave Enables through Command, and are
        ' shown in purple. These indices must move with any change to the row order above.
        ParameterList.Rows().Item(195).Cells(0).Style.ForeColor = Color.Purple
        ParameterList.Rows().Item(195).Cells(1).Style.ForeColor = Color.Purple

        ParameterList.Rows().Item(196).Cells(0).Style.ForeColor = Color.Purple
        ParameterList.Rows().Item(196).Cells(1).Style.ForeColor = Color.Purple

        ParameterList.Rows().Item(197).Cells(0).Style.ForeColor = Color.Purple
        ParameterList.Rows().Item(197).Cells(1).Style.ForeColor = Color.Purple

        ParameterList.Rows().Item(198).Cells(0).Style.ForeColor = Color.Purple
        ParameterList.Rows().Item(198).Cells(1).Style.ForeColor = Color.Purple

        ParameterList.Rows().Item(199).Cells(0).Style.ForeColor = Color.Purple
        ParameterList.Rows().Item(199).Cells(1).Style.ForeColor = Color.Purple

        ParameterList.Rows().Item(200).Cells(0).Style.ForeColor = Color.Purple
        ParameterList.Rows().Item(200).Cells(1).Style.ForeColor = Color.Purple

    End Sub

    ''' <summary>
    ''' UpdateForm is public, so it can be called from outside the form. It re-checks the dialog
    ''' answer itself rather than relying on Load.
    ''' </summary>
    Public Sub UpdateForm()
        Dim i As UInt16
        Dim curRowCell As DataGridViewCell

        If response = vbYes Then   ' User chose Yes.            

            ' This skips the refresh when nothing has been flagged as changed since the last copy.
            ' Without the check, every call would overwrite cells, including one the user is
            ' editing.
            If OldParameterChanged = ParameterChanged Then
                Exit Sub
            Else
                OldParameterChanged = ParameterChanged
            End If
            ' The loop runs from 0 to sizeofparameters - 2, so sizeofparameters - 1 rows are
            ' filled. For example, 212 fills rows 0 to 210 and leaves row 211 (Spare) untouched.
            ' The grid has 212 rows, so an index past 211 raises ArgumentOutOfRangeException.
            If sizeofparameters > 0 Then
                ' Read Parameters 
                For i = 0 To (sizeofparameters - 2)
                    curRowCell = ParameterList.Item(1, i)
                    curRowCell.Value = eepromparameters(i)
                    ' The row header shows the parameter number, so the user can match a row to
                    ' its index.
                    ParameterList.Rows.Item(i).HeaderCell.Value = CType(i, String)
                Next i

            End If 'sizeofparameters

        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs when the user leaves an edited cell. The row index is taken as the parameter number to
    ''' change.
    ''' </summary>
    Private Sub ParameterList_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles ParameterList.CellEndEdit

        Dim msg, title As String
        Dim style As MsgBoxStyle
        Dim CurParameterChanged As UInt16
        Dim selectedCell As DataGridViewCell
        Dim curRowCell As DataGridViewCell
        ' The grid's Integer indices are narrowed to UInt16 here. Row indices from this grid fit,
        ' because it has 212 rows.
        Dim CurrentRowIndex, CurrentColIndex As UInt16
        Dim CurrentParameterValue As UInt16

        msg = "Parameters have been updated."
        title = "System Parameters"
        style = vbCritical Or vbQuestion Or MsgBoxStyle.MsgBoxSetForeground

        selectedCell = ParameterList.Rows.Item(e.RowIndex).Cells(e.ColumnIndex)
        CurrentRowIndex = e.RowIndex
        CurrentColIndex = e.ColumnIndex

        curRowCell = ParameterList.Item(CurrentColIndex, CurrentRowIndex)
        ' The implicit conversion to UInt16 accepts only 0 to 65535. Non-numeric text throws
        ' InvalidCastException, values outside the range throw OverflowException, and fractions
        ' are rounded. In each failing case the handler returns and nothing is sent.
        Try
            CurrentParameterValue = curRowCell.Value
        Catch ex As InvalidCastException
            Exit Sub
        Catch ex As OverflowException
            Exit Sub
        End Try
        selectedCell = Nothing

        ' Change parameter to the value entered in the grid
        ChangeParameterValue(CurrentRowIndex, CurrentParameterValue)

        ' Confirm the change
        SendReadParameters()

        ' This confirmation appears after every successful conversion. It does not depend on what
        ' ChangeParameterValue or the read-back returned.
        MsgBox(msg, style, title)

    End Sub

    ''' <summary>
    ''' This only requests the values again. In this form, grid cells are rewritten only by
    ''' UpdateForm or by the user's own edits.
    ''' </summary>
    Private Sub SYNCParameters_Click(sender As Object, e As EventArgs) Handles SYNCParameters.Click
        SendReadParameters()
    End Sub

    ''' <summary>
    ''' The grid tracks the form's size, leaving 88 pixels of height and 30 of width for the
    ''' surrounding controls and border. For example, a 600 by 800 form gives a 512 by 770 grid.
    ''' </summary>
    Private Sub ParameterList_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ParameterList.Height = Me.Height - 88
        ParameterList.Width = Me.Width - 30
    End Sub
    ''' <summary>
    ''' A single click on the form's own surface raises it above the other MDI children.
    ''' </summary>
    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' A double click pushes it behind the other MDI children.
    ''' </summary>
    Private Sub Me_DoubleClick(sender As Object, e As EventArgs) Handles Me.DoubleClick
        Me.SendToBack()
    End Sub
End Class
