' The control panels and input/output windows, connected to the board stand-in: each
' opens from its menu with the board's values; in Manual Override an A_ box puts its object out of
' service (OS) and its value box sets the value (OP), both seen on the board in the next poll.
<Collection("Program")>
Public Class PanelTests
    ''' <summary>
    ''' The one fixture the xUnit collection shares for the whole run, so windows, parameters and
    ''' overrides left by one test are still there in the next; that is why every test undoes its
    ''' changes in Finally.
    ''' </summary>
    Private ReadOnly program As ProgramFixture

    ''' <summary>
    ''' xUnit builds this class afresh for each test, so this runs before every test; Connect clicks
    ''' only while the button still reads Connect, so after the first test it only waits for ONLINE
    ''' and an enabled Manual Override button.
    ''' </summary>
    Public Sub New(ByVal fixture As ProgramFixture)
        program = fixture
        program.Connect()
    End Sub

    ''' <summary>Types an entry the box must refuse: a message box appears and nothing is sent.</summary>
    Private Sub EnterRefused(ByVal box As Func(Of TextBox), ByVal text As String)
        ' BeginInvoke rather than Ui: the refusal opens a modal message box that keeps Enter from
        ' returning, so Ui would block until its 60 s timeout. Answer closes the box from this
        ' thread, then EndInvoke waits for Enter to finish on the UI thread.
        Dim done = program.Main.BeginInvoke(New Action(Sub() program.Enter(box(), text)))
        program.Answer(DialogResult.OK)
        program.Main.EndInvoke(done)
    End Sub

    ''' <summary>Waits until two fresh object reads have come in, so anything queued before has reached the board.</summary>
    Private Shared Sub NextPolls()
        For n = 1 To 2
            Dim before = obj(37).SingleValue
            ProgramFixture.WaitFor(Function() obj(37).SingleValue <> before)
        Next
    End Sub

    ''' <summary>Leaves manual override (Z puts every object back in service) and waits for the board.</summary>
    Private Sub LeaveOverride(ByVal ParamArray objects As Integer())
        ' ManualOverride(False) clicks only while the button is checked; then only the listed
        ' objects are awaited, not every object.
        program.ManualOverride(False)
        ProgramFixture.WaitFor(Function() objects.All(Function(i) Not IsOutOfService(i)))
    End Sub

    <Fact>
    Public Sub ResidentialPanelShowsTheBoardAndOverridesASensorAndACall()
        ' SetParameter returns once the read-back arrives, but Unit_Model is a separate value, so
        ' it is awaited too before the menu is used.
        program.SetParameter(0, EnumModels.R_Series)
        ProgramFixture.WaitFor(Function() Unit_Model = EnumModels.R_Series)
        Try
            program.Ui(Sub() program.Main.ControlPanelToolStripMenuItem.PerformClick())
            ' A wait, not an assert, because the panel fills on its own refresh; HPS1 and LPS1 are
            ' matched to the board within 10 and 5, not exactly.
            ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmSeries_Residential.Visible AndAlso
                Math.Abs(Val(ALLETO.My.MyProject.Forms.frmSeries_Residential.HPS1.Text) - obj(52).SingleValue) < 10 AndAlso
                Math.Abs(Val(ALLETO.My.MyProject.Forms.frmSeries_Residential.LPS1.Text) - obj(51).SingleValue) < 5))
            ' Click asserts Enabled, so an A_ box can only be clicked after Manual Override is
            ' turned on.
            Assert.False(program.Ui(Function() ALLETO.My.MyProject.Forms.frmSeries_Residential.A_LPS1.Enabled))

            ' Override clicks A_LPS1 and waits until the board reports object 51 out of service
            ' and the box is unchecked.
            program.ManualOverride(True)
            program.Override(51, Function() ALLETO.My.MyProject.Forms.frmSeries_Residential.A_LPS1)
            ' Enter marks the text as typed, so pressing Enter sends 200 as the value of object
            ' 51.
            program.Ui(Sub() program.Enter(ALLETO.My.MyProject.Forms.frmSeries_Residential.LPS1, "200"))
            ProgramFixture.WaitFor(Function() obj(51).SingleValue = 200)
            ' Y1 is taken over by the override with its present value; clicking its box switches it.
            ProgramFixture.WaitFor(Function() IsOutOfService(1) AndAlso program.Ui(Function() ALLETO.My.MyProject.Forms.frmSeries_Residential.T_Y1.Checked = obj(1).BoolValue))
            ' Y1's state is read before the click so the next wait checks a change in either
            ' direction, on the board and in the box.
            Dim y1 = obj(1).BoolValue
            program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmSeries_Residential.T_Y1))
            ProgramFixture.WaitFor(Function() obj(1).BoolValue = Not y1 AndAlso program.Ui(Function() ALLETO.My.MyProject.Forms.frmSeries_Residential.T_Y1.Checked) = Not y1)
        Finally
            ' Objects 51 and 1 must be back in service before the panel is hidden and the model is
            ' set back to Wcom.
            LeaveOverride(51, 1)
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmSeries_Residential.Hide())
            program.SetParameter(0, EnumModels.Wcom)
        End Try
    End Sub

    <Fact>
    Public Sub ResidentialService1ModePutsTheBoardInTestAndStopsTheCalls()
        ' Parameters 6 and 7 are saved first because the service command changes them; Finally
        ' writes both back.
        Dim options = eepromparameters(6), status = eepromparameters(7)
        program.SetParameter(0, EnumModels.R_Series)
        ProgramFixture.WaitFor(Function() Unit_Model = EnumModels.R_Series)
        Try
            ' Later, not Ui, because the menu item opens a modal confirmation that Answer then
            ' closes with OK.
            program.Later(Sub() program.Main.Stage1ServiceToolStripMenuItem.PerformClick())
            program.Answer(DialogResult.OK)
            ' The test waits for bit 4 of parameter 6 set and bit 2 of parameter 7 cleared, with
            ' objects 1 and 7 both out of service and off.
            ProgramFixture.WaitFor(Function() CheckBitParameter(6, 4) AndAlso Not CheckBitParameter(7, 2) AndAlso
                                       IsOutOfService(1) AndAlso Not obj(1).BoolValue AndAlso IsOutOfService(7) AndAlso Not obj(7).BoolValue)
            ' The board opens the EEV fully: the wait pop-up goes and the warning shows.
            program.Answer(DialogResult.OK)
            ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmSeries_Residential.Service1Button.Text = "SERVICE MODE"))
            program.Ui(Sub()
                           Dim panel = ALLETO.My.MyProject.Forms.frmSeries_Residential
                           Assert.True(panel.Visible)
                           ' The manual EEV position reads 100, the fully open position the board
                           ' reports.
                           Assert.Equal("100", panel.ManualPosition1.Text)
                           ' The pop-up has already closed, yet its message text is still checked
                           ' for the service-mode warning.
                           Assert.False(ALLETO.My.MyProject.Forms.frmServicePopUp.Visible)
                           Assert.Contains("service mode", ALLETO.My.MyProject.Forms.frmServicePopUp.ServiceMessage.Text)
                           Assert.True(panel.InServiceModeLED.Visible)
                           Assert.False(panel.Service1Button.Enabled)
                           ' The Stage 1 override box in Digital Outputs stays disabled while the
                           ' board is in service mode.
                           Assert.False(ALLETO.My.MyProject.Forms.frmDigitalOutputs.A_Stage1.Enabled)
                       End Sub)
        Finally
            ' Parameters are written back before Z is queued, so the board returns objects 1 and 7
            ' to service with its options as they were.
            program.SetParameter(6, options)
            program.SetParameter(7, status)
            ' Z is queued straight onto the UI thread's command queue, and the wait below checks
            ' that objects 1 and 7 are back in service.
            program.Ui(Sub() PushComd("Z", "Z"))
            ProgramFixture.WaitFor(Function() Not IsOutOfService(1) AndAlso Not IsOutOfService(7))
            program.Ui(Sub()
                           ALLETO.My.MyProject.Forms.frmServicePopUp.Hide()
                           ALLETO.My.MyProject.Forms.frmSeries_Residential.Hide()
                       End Sub)
            program.SetParameter(0, EnumModels.Wcom)
        End Try
    End Sub

    <Fact>
    Public Sub DigitalInputsShowTheBoardAndOverrideAnInput()
        program.Ui(Sub() program.Main.InputsMenuItem.PerformClick())
        ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmDigitalInputs.Visible AndAlso
                                                         ALLETO.My.MyProject.Forms.frmDigitalInputs.PM1.Checked AndAlso Not ALLETO.My.MyProject.Forms.frmDigitalInputs.PM2.Checked))
        Try
            program.ManualOverride(True)
            program.Override(12, Function() ALLETO.My.MyProject.Forms.frmDigitalInputs.A_PM2)
            ' Click raises OnClick on the check box, which toggles it and sends the new state of
            ' object 12.
            program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmDigitalInputs.PM2))
            ProgramFixture.WaitFor(Function() obj(12).BoolValue)
            program.AssertShows(True, Function() ALLETO.My.MyProject.Forms.frmDigitalInputs.PM2.Checked)
        Finally
            LeaveOverride(12)
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmDigitalInputs.Hide())
        End Try
    End Sub

    <Fact>
    Public Sub DigitalOutputsShowTheBoardAndOverrideAnOutput()
        program.Ui(Sub() program.Main.OutputsMenuItem.PerformClick())
        ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmDigitalOutputs.Visible AndAlso
                                                         ALLETO.My.MyProject.Forms.frmDigitalOutputs.Stage1.Checked AndAlso Not ALLETO.My.MyProject.Forms.frmDigitalOutputs.RV1.Checked))
        Try
            program.ManualOverride(True)
            program.Override(19, Function() ALLETO.My.MyProject.Forms.frmDigitalOutputs.A_RV1)
            program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmDigitalOutputs.RV1))
            ProgramFixture.WaitFor(Function() obj(19).BoolValue)
            program.AssertShows(True, Function() ALLETO.My.MyProject.Forms.frmDigitalOutputs.RV1.Checked)
        Finally
            LeaveOverride(19)
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmDigitalOutputs.Hide())
        End Try
    End Sub

    <Fact>
    Public Sub PwmChannelsShowTheBoardAndOverrideAChannel()
        program.Ui(Sub() program.Main.PWMChannelsToolStripMenuItem.PerformClick())
        ' PWM_3 starts at 0.0, which ValueBoxesRefuseOutOfRangeAndNonNumericEntries also relies
        ' on.
        ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmPWMChannels.Visible AndAlso ALLETO.My.MyProject.Forms.frmPWMChannels.PWM_3.Text = "0.0"))
        Try
            program.ManualOverride(True)
            program.Override(65, Function() ALLETO.My.MyProject.Forms.frmPWMChannels.A_PWM_3)
            program.Ui(Sub() program.Enter(ALLETO.My.MyProject.Forms.frmPWMChannels.PWM_3, "55"))
            ProgramFixture.WaitFor(Function() obj(65).SingleValue = 55)
            ' After the override the A_ box reads Man, and AssertShows polls until it does.
            program.AssertShows("Man", Function() ALLETO.My.MyProject.Forms.frmPWMChannels.A_PWM_3.Text)
        Finally
            LeaveOverride(65)
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmPWMChannels.Hide())
        End Try
    End Sub

    <Fact>
    Public Sub IndoorFanShowsItsTableAndOverridesTheFan()
        ' Parameter 73 is what the FHS_MAX box writes, so its value is saved for Finally.
        Dim max = eepromparameters(73)
        program.Ui(Sub() program.Main.IndoorFanToolStripMenuItem.PerformClick())
        ' FHS_G shows parameter 74 as plain CStr, with no decimals, and the fan reads OFF before
        ' any override.
        ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmIndoorFan.Visible AndAlso
                                                         ALLETO.My.MyProject.Forms.frmIndoorFan.FHS_G.Text = CStr(eepromparameters(74)) AndAlso
                                                         ALLETO.My.MyProject.Forms.frmIndoorFan.FanState.Text = "OFF"))
        Try
            program.ManualOverride(True)
            program.Override(64, Function() ALLETO.My.MyProject.Forms.frmIndoorFan.A_FAN)
            ' A speed of 40 on the overridden fan object 64 also turns the state label to ON.
            program.Ui(Sub() program.Enter(ALLETO.My.MyProject.Forms.frmIndoorFan.FanSpeed, "40"))
            ProgramFixture.WaitFor(Function() obj(64).SingleValue = 40)
            program.AssertShows("ON", Function() ALLETO.My.MyProject.Forms.frmIndoorFan.FanState.Text)
            ' The table takes the speeds Configuration writes, up to 2500.
            program.Ui(Sub() program.Enter(ALLETO.My.MyProject.Forms.frmIndoorFan.FHS_MAX, "2500"))
            ' 2500US, not 2500: AssertShows compares with Equals on boxed values, and a boxed
            ' Integer never equals a boxed UShort, so the wait would run out.
            program.AssertShows(2500US, Function() eepromparameters(73))
        Finally
            ' The parameter is written back before leaving the override, while the window is still
            ' open.
            program.SetParameter(73, max)
            LeaveOverride(64)
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmIndoorFan.Hide())
        End Try
    End Sub

    <Fact>
    Public Sub IcrSamplingWritesItsOnTimeAndOverridesTheIcr()
        ' Parameter 28 holds the ICR on-time that the ICR_OnTime box shows and writes.
        Dim onTime = eepromparameters(28)
        ' Its start is the button beside the ICR output in Digital Outputs.
        program.Ui(Sub() program.Main.OutputsMenuItem.PerformClick())
        program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmDigitalOutputs.ICRSamplingButton))
        ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmSetICRSampling.Visible AndAlso ALLETO.My.MyProject.Forms.frmSetICRSampling.ICR.Checked AndAlso
                                                         ALLETO.My.MyProject.Forms.frmSetICRSampling.ICR_OnTime.Text = CStr(onTime)))
        Try
            ' A parameter box writes without Manual Override; typing 30 changes parameter 28 on
            ' the board.
            program.Ui(Sub() program.Enter(ALLETO.My.MyProject.Forms.frmSetICRSampling.ICR_OnTime, "30"))
            ProgramFixture.WaitFor(Function() eepromparameters(28) = 30)
            program.ManualOverride(True)
            program.Override(24, Function() ALLETO.My.MyProject.Forms.frmSetICRSampling.A_ICR)
            ' ICR starts checked, so one click turns object 24 off on the board.
            program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmSetICRSampling.ICR))
            ProgramFixture.WaitFor(Function() Not obj(24).BoolValue)
            program.AssertShows(False, Function() ALLETO.My.MyProject.Forms.frmSetICRSampling.ICR.Checked)
        Finally
            LeaveOverride(24)
            program.SetParameter(28, onTime)
            program.Ui(Sub()
                           ALLETO.My.MyProject.Forms.frmSetICRSampling.Hide()
                           ALLETO.My.MyProject.Forms.frmDigitalOutputs.Hide()
                       End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub SetpointsShowTheTanksAndStoreCelsiusSetpointsInFahrenheit()
        ' Setting parameter 11 to 2 is what the test waits on to make the Setpoints menu item
        ' available; parameter 12 is the heat setpoint it changes.
        Dim source = eepromparameters(11), heat = eepromparameters(12)
        program.SetParameter(11, 2)
        Try
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.SetpointsToolStripMenuItem.Available))
            program.Ui(Sub() program.Main.SetpointsToolStripMenuItem.PerformClick())
            ' HotTank must be within 1 of object 61, and Y1A_SetHeat shows parameter 12 to one
            ' decimal, 70 as 70.0.
            ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmSetpointControl.Visible AndAlso
                Math.Abs(Val(ALLETO.My.MyProject.Forms.frmSetpointControl.HotTank.Text) - obj(61).SingleValue) < 1 AndAlso
                ALLETO.My.MyProject.Forms.frmSetpointControl.Y1A_SetHeat.Text = FormatNumber(heat, 1)))
            ' In °C, 20 is stored as 68 °F.
            program.Ui(Sub()
                           program.Click(ALLETO.My.MyProject.Forms.frmSetpointControl.SetpointsUnitsButton)
                           program.Enter(ALLETO.My.MyProject.Forms.frmSetpointControl.Y1A_SetHeat, "20")
                       End Sub)
            ProgramFixture.WaitFor(Function() eepromparameters(12) = 68)
            program.ManualOverride(True)
            program.Override(61, Function() ALLETO.My.MyProject.Forms.frmSetpointControl.A_HotTank)
            program.Ui(Sub() program.Enter(ALLETO.My.MyProject.Forms.frmSetpointControl.HotTank, "50"))
            ' The value is entered in °C and the board gets °F: 50 × 9 / 5 + 32 = 122.
            ProgramFixture.WaitFor(Function() obj(61).SingleValue = 122)
            program.AssertShows("Man", Function() ALLETO.My.MyProject.Forms.frmSetpointControl.A_HotTank.Text)
        Finally
            LeaveOverride(61)
            program.Ui(Sub()
                           ' The units button starts checked, so it is clicked back only when this
                           ' test left it unchecked.
                           If Not ALLETO.My.MyProject.Forms.frmSetpointControl.SetpointsUnitsButton.Checked Then program.Click(ALLETO.My.MyProject.Forms.frmSetpointControl.SetpointsUnitsButton)
                           ALLETO.My.MyProject.Forms.frmSetpointControl.Hide()
                       End Sub)
            ' The heat setpoint is restored before parameter 11, while the setpoint source is
            ' still the one the test chose.
            program.SetParameter(12, heat)
            program.SetParameter(11, source)
        End Try
    End Sub

    <Fact>
    Public Sub PoolRoomShowsTheRoomAndOverridesTheHumidity()
        Dim source = eepromparameters(10)
        ' Parameter 10 set to 2 is what makes the Pool Room menu item available, which is awaited
        ' below.
        program.SetParameter(10, 2)
        Try
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.PoolRoomControlToolStripMenuItem.Available))
            program.Ui(Sub() program.Main.PoolRoomControlToolStripMenuItem.PerformClick())
            ' RoomRHSetpoint shows parameter 209 divided by 100 to one decimal, 5500 as 55.0.
            ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmPoolRoomControl.Visible AndAlso
                Math.Abs(Val(ALLETO.My.MyProject.Forms.frmPoolRoomControl.RoomTemp.Text) - obj(93).SingleValue) < 1 AndAlso
                ALLETO.My.MyProject.Forms.frmPoolRoomControl.RoomRHSetpoint.Text = FormatNumber(eepromparameters(209) / 100, 1)))
            program.ManualOverride(True)
            program.Override(94, Function() ALLETO.My.MyProject.Forms.frmPoolRoomControl.A_RoomRH)
            program.Ui(Sub() program.Enter(ALLETO.My.MyProject.Forms.frmPoolRoomControl.RoomRH, "65"))
            ProgramFixture.WaitFor(Function() obj(94).SingleValue = 65)
            ' Reopened in Man the box shows the board's value, a refused entry gives way to it and
            ' text the user did not type is not sent.
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmPoolRoomControl.Close())
            ' The window is opened again from the menu, so its boxes are filled anew while object
            ' 94 is still in Man.
            program.Ui(Sub() program.Main.PoolRoomControlToolStripMenuItem.PerformClick())
            ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmPoolRoomControl.RoomRH.Text) = "65.0")
            ' 101 is refused by the humidity box; the message box is answered and nothing is sent.
            EnterRefused(Function() ALLETO.My.MyProject.Forms.frmPoolRoomControl.RoomRH, "101")
            ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmPoolRoomControl.RoomRH.Text) = "65.0")
            ' With typed False the box is not Modified, so pressing Enter must not send 10.
            program.Ui(Sub() program.Enter(ALLETO.My.MyProject.Forms.frmPoolRoomControl.RoomRH, "10", False))
            NextPolls()
            ' Two full polls later the board still holds 65, so neither the refused entry nor the
            ' untyped text reached it.
            Assert.Equal(65.0F, obj(94).SingleValue)
        Finally
            LeaveOverride(94)
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmPoolRoomControl.Hide())
            program.SetParameter(10, source)
        End Try
    End Sub

    <Fact>
    Public Sub PoolRoomWizardFindsTheRoomSensorAndEnablesIt()
        ' All four parameters the wizard may write are saved, so Finally can restore each of them.
        Dim source = eepromparameters(10), enables = eepromparameters(195), baud = eepromparameters(196), parity = eepromparameters(197)
        program.SetParameter(10, 2)
        ' Bit 0 of parameter 195 is cleared first, so the wait below shows the wizard set it; And
        ' with an Integer widens the value, hence CUShort.
        program.SetParameter(195, CUShort(enables And Not 1))
        Try
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.PoolRoomControlToolStripMenuItem.Available))
            program.Ui(Sub() program.Main.PoolRoomControlToolStripMenuItem.PerformClick())
            program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmPoolRoomControl.ConfigureBAPISTAT4Button))
            ' The button stays disabled while the wizard runs, so its re-enabling marks the end,
            ' with up to 60 s allowed.
            ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmPoolRoomControl.ConfigureBAPISTAT4Button.Enabled), 60)
            Assert.Equal("Device OK", program.Ui(Function() ALLETO.My.MyProject.Forms.frmPoolRoomControl.BAPISTAT4ConfigText.Text))
            ' The wizard's writes are checked on the read-back values: bit 0 of parameter 195 set
            ' and parameter 196 reading 1920.
            ProgramFixture.WaitFor(Function() CheckBitParameter(195, 0) AndAlso eepromparameters(196) = 1920)
        Finally
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmPoolRoomControl.Hide())
            program.SetParameter(195, enables)
            program.SetParameter(196, baud)
            program.SetParameter(197, parity)
            ' Parameter 10 is restored last, after the wizard's parameters.
            program.SetParameter(10, source)
        End Try
    End Sub

    ''' <summary>
    ''' Out-of-range and non-numeric entries show a message and send nothing, on a manual value box
    ''' (OP) and on a parameter box (WP).
    ''' </summary>
    <Fact>
    Public Sub ValueBoxesRefuseOutOfRangeAndNonNumericEntries()
        Dim onTime = eepromparameters(28)
        program.Ui(Sub() program.Main.PWMChannelsToolStripMenuItem.PerformClick())
        ' The ICR window is shown directly, without Digital Outputs, because only its on-time box
        ' is used here.
        program.Ui(Sub() ALLETO.My.MyProject.Forms.frmSetICRSampling.Show())
        Try
            program.ManualOverride(True)
            program.Override(65, Function() ALLETO.My.MyProject.Forms.frmPWMChannels.A_PWM_3)
            ' 101 and -1 fall outside the 0–100 range of the PWM box, and 5-5 is not a number;
            ' each is refused through the message box.
            EnterRefused(Function() ALLETO.My.MyProject.Forms.frmPWMChannels.PWM_3, "101")
            EnterRefused(Function() ALLETO.My.MyProject.Forms.frmPWMChannels.PWM_3, "-1")
            EnterRefused(Function() ALLETO.My.MyProject.Forms.frmPWMChannels.PWM_3, "5-5")
            ' 256 is above what ICR_OnTime takes, and an empty entry is refused as well.
            EnterRefused(Function() ALLETO.My.MyProject.Forms.frmSetICRSampling.ICR_OnTime, "256")
            EnterRefused(Function() ALLETO.My.MyProject.Forms.frmSetICRSampling.ICR_OnTime, "")
            ' After two full polls neither object 65 nor parameter 28 has moved: still 0 and the
            ' saved on-time.
            NextPolls()
            Assert.Equal(0.0F, obj(65).SingleValue)
            Assert.Equal(onTime, eepromparameters(28))
            ' The edge values themselves are taken.
            program.Ui(Sub() program.Enter(ALLETO.My.MyProject.Forms.frmPWMChannels.PWM_3, "100"))
            ' 100, the upper edge of the range, is taken and reaches the board.
            ProgramFixture.WaitFor(Function() obj(65).SingleValue = 100)
        Finally
            ' The override is left and parameter 28 is restored before both windows are hidden.
            LeaveOverride(65)
            program.SetParameter(28, onTime)
            program.Ui(Sub()
                           ALLETO.My.MyProject.Forms.frmPWMChannels.Hide()
                           ALLETO.My.MyProject.Forms.frmSetICRSampling.Hide()
                       End Sub)
        End Try
    End Sub
End Class
