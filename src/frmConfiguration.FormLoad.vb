' On load, the form becomes an MDI child of frmJALNODEXMain, fills its model selectors, and blanks
' and locks both fluid-mix boxes. It then clears DebugManualTemps, sets SkipSerOnLoad and asks for
' parameters only while sizeofparameters is Nothing. After that it refreshes the form and
' discharge limits and enables three config buttons from bits of parameter 195. Other handlers
' send a water valve override and enter debug mode.
Partial Public Class frmConfiguration
    Inherits System.Windows.Forms.Form

#Region "Global Declarations"

#End Region

#Region "Module Level Events"

    Private Sub Configuration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MdiParent = frmJALNODEXMain

        SetModelSize()
        SetModelFunction()
        SetModelRefrigerant()

        ' A single blank item at index 0 leaves each disabled box showing an empty choice.
        With OutdoorFluidMixDropBox
            .Items.Clear()
            .Items.Add(" ")
            .SelectedIndex = 0
            .Enabled = False
        End With

        With IndoorFluidMixDropBox
            .Items.Clear()
            .Items.Add(" ")
            .SelectedIndex = 0
            .Enabled = False
        End With

        ' disable debug flag
        DebugManualTemps = False
        ' Disable Serial port
        SkipSerOnLoad = True
        ' set focus to ParamLED

        ParametersLED.Focus()

        ' Read if required
        If sizeofparameters = Nothing Then
            SendReadParameters()
        End If

        ' Disable Parameter changed flag
        OldParameterChanged = 0
        ' Update Form
        UpdateForm()
        SetDischargeControlLimits()

        ' A set bit (0, 4 or 5) disables the matching button, and a clear bit enables it.
        If CheckBitParameter(195, 0) Then
            BAPISTAT4ConfigButton.Enabled = False
        Else
            BAPISTAT4ConfigButton.Enabled = True
        End If

        If CheckBitParameter(195, 4) Then
            ODflowmeterConfigButton.Enabled = False
        Else
            ODflowmeterConfigButton.Enabled = True
        End If

        If CheckBitParameter(195, 5) Then
            IDflowmeterConfigButton.Enabled = False
        Else
            IDflowmeterConfigButton.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Str puts a leading space before a non-negative timer number, so the command text gets a
    ''' double space.
    ''' </summary>
    Private Sub WV_OverrideButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WV_OverrideButton.Click
        'Water Valve Override
        PushComd("WT", "WT " + Str(STIMERS_E.WATER_VALVE_DELAY_TIMER) + " 6")
    End Sub

    Private Sub SC_DebugLabel_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SC_DebugLabel.DoubleClick
        DebugMode()
    End Sub


#End Region


End Class
