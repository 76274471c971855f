' Unlocks hidden debug features and runs the confirmed shutdown sequences for a firmware update or
' a power-on reset of the connected control board. DebugMode sets two flags, reveals debug menus
' and graph controls on several other forms, enables the sensor enable buttons, and then requests
' parameters with SendReadParameters. Firmware_Update and POR share one flow: a confirmation box,
' then three SYSTEM_ outputs each sent as OS True followed by OP False, then a timer is enabled.
' The firmware path also zeroes FirmTimeCount and shows the datalog export popup. The reset path
' sets HoldPoll and disables the main form's Connect button. A committed model selection is passed
' on to ModelSelectionChange.
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every change here only turns things on or makes them visible, so running it a second time
    ''' has no further effect on the UI.
    ''' </summary>
    Public Sub DebugMode()

        DebugManualTemps = True
        SkipTstatButtons = True


        frmJALNODEXMain.Enable_Auto_Buttons()


        frmJALNODEXMain.DebugModeToolStripMenuItem.Visible = True
        frmJALNODEXMain.Water_LinesToolStripMenuItem.Visible = True
        frmJALNODEXMain.WaterLinesGraphToolStripMenuItem.Visible = True
        frmJALNODEXMain.TimerStateLabel.Visible = True
        frmJALNODEXMain.rxstatelabel.Visible = True
        frmJALNODEXMain.WattnodePowerMeterToolStripMenuItem.Visible = True
        frmJALNODEXMain.LeakDetectorGraphToolStripMenuItem.Visible = True

        ODFLOEnableButton.Enabled = True
        IDFLOEnableButton.Enabled = True
        O_INEnableButton.Enabled = True
        O_OUTEnableButton.Enabled = True
        I_INEnableButton.Enabled = True
        I_OUTEnableButton.Enabled = True
        PM1EnableButton.Enabled = True
        PM2EnableButton.Enabled = True
        CM1EnableButton.Enabled = True
        CM2EnableButton.Enabled = True
        C1StatusEnableButton.Enabled = True
        C2StatusEnableButton.Enabled = True

        MaxInfoLabel.Visible = True
        BACNetMaxInfoFramesDropBox.Visible = True
        frmJALNODEXMain.InputPowerGraphToolStripMenuItem.Visible = True

        frmGraphRefrigerationStage2.chkRefDiff1.Visible = True
        frmGraphRefrigerationStage2.RefDiff1.Visible = True
        frmGraphRefrigerationStage2.UnitsLabel5.Visible = True


        frmGraphVaporLines.EEV2VaporLineChkBox.Visible = True
        ' The EEV2 vapour line checkbox is shown and also pre-checked, so that line is selected as
        ' soon as the graph opens.
        frmGraphVaporLines.EEV2VaporLineChkBox.Checked = True

        frmGraphVaporLines.EEV2VaporLine.Visible = True
        frmGraphVaporLines.UnitsLabel4.Visible = True

        frmSeries_Residential.dPLabel.Visible = True
        frmSeries_Residential.dP.Visible = True

        frmSeries_ComW.dP1Label.Visible = True
        frmSeries_ComW.dP1.Visible = True

        frmSeries_ComW.dP2Label.Visible = True
        frmSeries_ComW.dP2.Visible = True

        ' Parameters are requested only after every control has been shown and enabled.
        SendReadParameters()

    End Sub

    Sub FirmwareUpdateButton_Click(sender As Object, e As EventArgs) Handles FirmwareUpdateButton.Click
        Firmware_Update()
    End Sub

    Sub Firmware_Update()
        Dim message As String
        Dim title As String
        Dim style As MsgBoxStyle
        Dim response As MsgBoxResult

        message = "Proceed with firmware update?  PC APP will automatically disconnect from JALNODEX GEN2 control board." ' Define message.

        title = "Preparing Firmware Update" ' Define title.
        ' Display message.

        style = MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground
        'DefaultButton1 applies when no defaults are specified.

        response = MsgBox(message, style, title)

        ' In the style, OkCancel (1) Or AbortRetryIgnore (2) gives 3, which is YesNoCancel, and
        ' Critical (16) Or Question (32) gives 48, the Exclamation icon. The box therefore offers
        ' Yes, No and Cancel, and only Yes goes on.
        If response = MsgBoxResult.Yes Then    ' System unplugged power.
            ' Each of the three SYSTEM_ points gets OS True and then OP False, in the same order
            ' that POR uses.
            SendBoolean("OS", "SYSTEM_Y1", True)
            SendBoolean("OP", "SYSTEM_Y1", False)
            SendBoolean("OS", "SYSTEM_Y1A", True)
            SendBoolean("OP", "SYSTEM_Y1A", False)
            SendBoolean("OS", "SYSTEM_Y2A", True)
            SendBoolean("OP", "SYSTEM_Y2A", False)

            'Set a timer to allow system to actually unplug before disconnecting port.
            'Simulates button press on disconnect button, stops refresh loops and kills port.

            SendFirmwareUpdateTimer.Enabled = True
            ' FirmTimeCount starts at zero on every confirmed update, while POR resets no counter.
            FirmTimeCount = 0
            frmExportDatalogPopUp.Show()
            ' The location is set after Show, which puts the popup at the top-left corner of the
            ' screen.
            frmExportDatalogPopUp.Location = New Point(0, 0)
        Else    ' Aborted power off.
            ' No, Cancel, or closing the box (which returns Cancel) all end here, and nothing is
            ' sent to the board.
            MsgBox("Firmware Update Aborted.", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxSetForeground, title)
        End If

    End Sub


    Private Sub PORButton_Click(sender As Object, e As EventArgs) Handles PORButton.Click

        POR()

    End Sub

    ''' <summary>
    ''' This uses the same dialog and the same six sends as Firmware_Update, but it sets HoldPoll,
    ''' uses SendPORTimer, and shows no popup.
    ''' </summary>
    Sub POR()
        Dim message As String
        Dim title As String
        Dim style As MsgBoxStyle
        Dim response As MsgBoxResult

        message = "Proceed with Power On Reset?  PC APP will automatically disconnect from JALNODEX GEN2 control board." ' Define message.

        title = "Preparing for Power On Reset" ' Define title.
        ' Display message.

        style = MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground
        'DefaultButton1 applies when no defaults are specified.

        response = MsgBox(message, style, title)

        If response = MsgBoxResult.Yes Then    ' System unplugged power.
            ' HoldPoll is set before any output is sent and is not cleared in this method.
            HoldPoll = True
            SendBoolean("OS", "SYSTEM_Y1", True)
            SendBoolean("OP", "SYSTEM_Y1", False)
            SendBoolean("OS", "SYSTEM_Y1A", True)
            SendBoolean("OP", "SYSTEM_Y1A", False)
            SendBoolean("OS", "SYSTEM_Y2A", True)
            SendBoolean("OP", "SYSTEM_Y2A", False)

            'Set a timer to allow system to actually unplug before disconnecting port.
            'Simulates button press on disconnect button, stops refresh loops and kills port.

            SendPORTimer.Enabled = True

            ' The Connect button stays disabled after this method returns. The information box
            ' that follows tells the user to wait for a later message before reconnecting.
            frmJALNODEXMain.ConnectButton.Enabled = False

            MsgBox("Power On Reset in progress, please wait for message box before reconnecting.", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxSetForeground, title)
        Else    ' reset aborted.
            MsgBox("Power On Reset Aborted.", MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxSetForeground, title)
        End If
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user commits a choice, so setting the drop box
    ''' from code does not call ModelSelectionChange.
    ''' </summary>
    Private Sub ModelSeries_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ModelSeriesDropBox.SelectionChangeCommitted

        ModelSelectionChange()

    End Sub

End Class
