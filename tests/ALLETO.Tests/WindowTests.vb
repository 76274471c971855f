' The existing windows: Alarms, Configuration, EEV PID Parameters, the ComW
' Control Panel, Water Lines, the ATWC view, Parameters, Analog Inputs and the layout files, each
' driven as a user would against the board stand-in.
<Collection("Program")>
Public Class WindowTests
    Private ReadOnly program As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        program = fixture
        program.Connect()
    End Sub

    ' Stage 1 count timers that Reset Stage 1 writes; timer 32 (stage 2) it leaves alone.
    Private Shared ReadOnly Stage1Timers As Integer() = {30, 31, 34, 35, 36, 40, 41}

    Private Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Picks an item and commits it as the user's click in the list does.</summary>
    Private Shared Sub Commit(ByVal box As ComboBox, ByVal index As Integer)
        box.SelectedIndex = index
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    Private Shared Sub MouseUp(ByVal c As Control)
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
    End Sub

    ''' <summary>Waits until the windows have been refreshed once more (after the next timer read).</summary>
    Private Sub Refreshed()
        Dim timers = CType(SysTimers.Clone(), UInteger())
        ProgramFixture.WaitFor(Function() Not SysTimers.SequenceEqual(timers))
        program.Ui(Sub()
                   End Sub)
    End Sub

    Private Function Alarms() As frmAlarms
        Return ALLETO.My.MyProject.Forms.frmAlarms
    End Function

    ''' <summary>Clicks a menu item and waits until its window shows as an MDI child.</summary>
    Private Sub OpenChild(ByVal item As ToolStripItem, ByVal child As Func(Of Form))
        program.Ui(Sub() item.PerformClick())
        ProgramFixture.WaitFor(Function() program.Ui(Function() child().Visible AndAlso program.Main.MdiChildren.Contains(child())))
    End Sub

    <Fact>
    Public Sub AlarmFromTheBoardLightsItsLedAndEntersTheList()
        OpenChild(program.Main.AlarmsMenu, AddressOf Alarms)
        ' The board reports a stage 1 low pressure (heat) event in S1_EVENTS (object 78, bit 1).
        program.Ui(Sub() PushComd("OP", "OP 78 2"))
        Try
            ProgramFixture.WaitFor(Function() program.Ui(Function() Alarms().LedLPS1_Alarm.Image Is program.Main.BlueOn16.Image))
            ProgramFixture.WaitFor(Function() program.Ui(Function() Alarms().AlarmsList.Items.Cast(Of String)().Any(Function(s) s.StartsWith("S1 Low Pressure HEAT Alarm"))))
        Finally
            program.Ui(Sub() PushComd("OP", "OP 78 0"))
        End Try
        program.AssertShows(program.Main.BlueOff16.Image, Function() Alarms().LedLPS1_Alarm.Image)

        ' A TS1 sensor fault (object 83, bit 0) that clears and comes back enters the list again.
        Dim ts1Faults = Function() program.Ui(Function() Alarms().AlarmsList.Items.Cast(Of String)().Count(Function(s) s.StartsWith("TS1 Sensor Fault")))
        Dim first = ts1Faults()
        Try
            For Each k In {1, 2}
                program.Ui(Sub() PushComd("OP", "OP 83 1"))
                ProgramFixture.WaitFor(Function() ts1Faults() = first + k)
                program.Ui(Sub() PushComd("OP", "OP 83 0"))
                program.AssertShows(program.Main.GrnOn16.Image, Function() Alarms().TS1FaultLED.Image)
            Next
        Finally
            program.Ui(Sub() PushComd("OP", "OP 83 0"))
        End Try
    End Sub

    <Fact>
    Public Sub ResetStage1ResetsTheCountTimersAndWritesParameter7Bit4()
        OpenChild(program.Main.AlarmsMenu, AddressOf Alarms)
        Dim before = program.BoardParameters()
        program.Ui(Sub()
                       For Each t In Stage1Timers.Concat({32})
                           PushComd("WT", "WT " & t & " 5000")
                       Next
                   End Sub)
        ProgramFixture.WaitFor(Function() Stage1Timers.Concat({32}).All(Function(t) SysTimers(t) >= 5000))
        Try
            program.Later(Sub() Alarms().ResetStage1Button.PerformClick())
            program.Answer(DialogResult.OK)    ' the warning shown for this model
            ProgramFixture.WaitFor(Function() Stage1Timers.All(Function(t) SysTimers(t) < 600))
            Assert.True(SysTimers(32) >= 5000)
            ProgramFixture.WaitFor(Function() program.Ui(Function() Alarms().LP1_Count_Timer.Text = TimeToStrMins(SysTimers(30)) AndAlso Alarms().LP2_Count_Timer.Text.Length >= 5))
            Assert.True(CheckBit(program.BoardParameters(7)(7), 4))
        Finally
            program.Ui(Sub()
                           For Each t In Stage1Timers.Concat({32})
                               PushComd("WT", "WT " & t & " 0")
                           Next
                       End Sub)
            program.RestoreParameters(before)
        End Try
    End Sub

    <Fact>
    Public Sub AlarmsRebuildsParameterPartsOnlyWhenParametersMoved()
        OpenChild(program.Main.AlarmsMenu, AddressOf Alarms)
        program.Idle()
        ' Maxima and disable LEDs as the board's parameters give them (8 = 255, 9 = 251, 195 = 64).
        ProgramFixture.WaitFor(Function() program.Ui(Function() Alarms().LPSMaxCount.Text = CStr(eepromparameters(59))))
        program.Ui(Sub()
                       Assert.Equal(CStr(eepromparameters(68)), Alarms().HPSMaxCount_2_1.Text)
                       Assert.False(Alarms().LedDisablePM1.Visible)
                       Assert.False(Alarms().LowOOutDisableLED.Visible)
                       Assert.False(Alarms().LedLeakDisable.Visible)
                       Alarms().LPSMaxCount.Text = "stale"
                       Alarms().SC_Timer1.Text = "x"
                   End Sub)
        ' A poll refreshes the timers but leaves the parameter parts; a parameter read rebuilds them.
        ProgramFixture.WaitFor(Function() program.Ui(Function() Alarms().SC_Timer1.Text <> "x"))
        Assert.Equal("stale", program.Ui(Function() Alarms().LPSMaxCount.Text))
        program.Ui(Sub() SendReadParameters())
        program.AssertShows(CStr(eepromparameters(59)), Function() Alarms().LPSMaxCount.Text)

        ' Phase monitor 1 disabled (parameter 8 bit 0) while another tab shows: back on the Alarms
        ' tab, the yellow lamp is on the screen, not the red LED it lies on.
        Dim before = program.BoardParameters()
        Try
            program.Ui(Sub()
                           Alarms().AlarmsTabControl.SelectedTab = Alarms().LimitsTab
                           Alarms().LPSMaxCount.Text = "stale"
                           ChangeParameterValue(8, before(8) And Not 1)
                           SendReadParameters()
                       End Sub)
            ProgramFixture.WaitFor(Function() program.Ui(Function() Alarms().LPSMaxCount.Text <> "stale"))
            program.Ui(Sub() Alarms().AlarmsTabControl.SelectedIndex = 0)
            Refreshed()
            Assert.True(program.Ui(Function() ProgramFixture.ScreenColor(Alarms().LedDisablePM1)).G > 200)
        Finally
            program.Ui(Sub() Alarms().AlarmsTabControl.SelectedIndex = 0)
            program.RestoreParameters(before)
        End Try
    End Sub

    Private Function Configuration() As frmConfiguration
        Return ALLETO.My.MyProject.Forms.frmConfiguration
    End Function

    <Fact>
    Public Sub ConfigurationShowsTheBoardAndWritesADropDownChange()
        OpenChild(program.Main.ConfigurationToolStripMenuItem, AddressOf Configuration)
        program.Idle()
        ' The stand-in is a single-stage Wcom 120 on R410A, controlled by signals, firmware 4.01.
        program.Ui(Sub()
                       Dim f = Configuration()
                       Assert.Equal("W-WH Commercial", f.ModelSeriesDropBox.SelectedItem)
                       Assert.Equal("120", Find(Of ComboBox)(f, "ModelSizeDropBox").SelectedItem)
                       Assert.Equal("R410a", Find(Of ComboBox)(f, "RefrigerantTypeDropBox").SelectedItem)
                       Assert.Equal("Signals", Find(Of ComboBox)(f, "ControlSourceAirDropBox").SelectedItem)
                       Assert.Equal("Firmware V4.01", Find(Of Label)(f, "FirmwareVersion").Text)
                       Assert.Equal(350D, Find(Of NumericUpDown)(f, "DischargeControl").Value)
                       Assert.Equal("1001", Find(Of TextBox)(f, "InstanceNo").Text)
                   End Sub)

        ' Y2 cooling disabled is bit 14 of parameter 6.
        Dim y2 = program.Ui(Function() Find(Of ComboBox)(Configuration(), "Y2CoolDisabledDropBox"))
        Dim before = program.BoardParameters()
        Try
            ' The first choice is the user's Down key on the list, posted as the keyboard's input comes.
            program.Ui(Sub()
                           y2.Focus()
                           program.Post(y2, &H100, Keys.Down, 0)
                       End Sub)
            Dim board = program.BoardParameters(6)
            Assert.True(CheckBit(board(6), 14))
            Assert.Equal(before(6) Or (1 << 14), board(6))
            ' The drop-down shows what came back, even after a stale local choice.
            program.Ui(Sub() y2.SelectedIndex = 0)
            program.BoardParameters()
            ProgramFixture.WaitFor(Function() program.Ui(Function() y2.SelectedIndex = 1))
            ' The second is a wheel step up over the focused list.
            program.Ui(Sub() program.Post(y2, &H20A, 120 << 16, 0))
            Assert.Equal(before(6), program.BoardParameters(6)(6))
            ' A delay box left empty when the write timer fires is skipped; the other delays go out.
            program.Ui(Sub()
                           Find(Of NumericUpDown)(Configuration(), "ShortCycleDelay").Controls.OfType(Of TextBox)().Single().Text = ""
                           Find(Of NumericUpDown)(Configuration(), "HeatCoolDelay").Value = before(52) + 1
                           MouseUp(Find(Of NumericUpDown)(Configuration(), "HeatCoolDelay"))
                       End Sub)
            ProgramFixture.WaitFor(Function() program.Ui(Function() eepromparameters(52) = before(52) + 1))
            board = program.BoardParameters(52)
            Assert.Equal({before(34), before(52) + 1US}, {board(34), board(52)})
            ' A model size change writes the size and resets both stages' alarms (bits 4 and 5 of
            ' parameter 7), after their warnings.
            program.Later(Sub() Commit(Find(Of ComboBox)(Configuration(), "ModelSizeDropBox"), 15))
            program.Answer(DialogResult.OK)
            program.Answer(DialogResult.OK)
            board = program.BoardParameters()
            Assert.Equal({15US, 3US}, {board(1), (board(7) >> 4) And 3US})
            ' Closing the page leaves the serial date (parameter 82) as it was.
            program.Ui(Sub() Configuration().Close())
            Assert.Equal(before(82), program.BoardParameters(82)(82))
        Finally
            program.RestoreParameters(before)
        End Try
    End Sub

    ' The model change closes the Alarms and Control Panel windows if they are open.
    <Fact>
    Public Sub FutureUseModelsGetTheirOwnBranches()
        OpenChild(program.Main.ConfigurationToolStripMenuItem, AddressOf Configuration)
        Dim before = program.BoardParameters()
        Dim names = program.Ui(Function() {obj(OBJECT_INDEX_E.AI0).devName, obj(OBJECT_INDEX_E.AI2).devName})
        Try
            ' APC is written as a PC: the pool/PC limits (12 = 80) and MODBUS control (10 = 2).
            program.Later(Sub() Commit(Configuration().ModelSeriesDropBox, Configuration().ModelSeriesDropBox.Items.IndexOf("APC - Future Use")))
            Dim board = program.BoardParameters()
            Assert.Equal(12US, board(0))
            Assert.Equal(80US, board(12))
            Assert.Equal(2US, board(10))
            Assert.Equal(1US, board(195))
            ' ATWC writes the four extra EEV groups 138 to 149 as ATW2 does.
            program.Ui(Sub() ChangeParameterValue(139, 7))
            program.Later(Sub() Commit(Configuration().ModelSeriesDropBox, Configuration().ModelSeriesDropBox.Items.IndexOf("ATWC - Future Use")))
            board = program.BoardParameters()
            Assert.Equal(5US, board(0))
            Assert.Equal(140US, board(12))
            Assert.Equal(40US, board(139))
            Assert.Equal(12US, board(195))
        Finally
            program.RestoreParameters(before)
            program.Ui(Sub()
                           PushComd("WN", "WN " & CInt(OBJECT_INDEX_E.AI0) & " " & names(0))
                           PushComd("WN", "WN " & CInt(OBJECT_INDEX_E.AI2) & " " & names(1))
                       End Sub)
            program.Idle()
        End Try
    End Sub

    Private Function EEV() As frmEEVParameters
        Return ALLETO.My.MyProject.Forms.frmEEVParameters
    End Function

    <Fact>
    Public Sub EEVParametersEditIsWrittenAfterTheDelay()
        OpenChild(program.Main.EEV_PID_ParamtetersToolStripMenuItem, AddressOf EEV)
        Dim before = program.BoardParameters()
        Refreshed()
        ' Its fields show the board's EEV 1 terms (132 = P, 133 = I, 134 = D).
        program.Ui(Sub()
                       Assert.Equal(CDec(before(133)), EEV().EEV1_I.Value)
                       Assert.Equal(CDec(before(134)), EEV().EEV1_D.Value)
                   End Sub)
        Try
            Dim edited = program.Ui(Function()
                                        EEV().EEV1_I.Value = before(133) + 1
                                        MouseUp(EEV().EEV1_I)
                                        Return DateTime.Now
                                    End Function)
            ' Nothing is written at once; after 3 s the write goes out and the window waits for the read.
            Assert.Equal(before(133), program.Ui(Function() eepromparameters(133)))
            ProgramFixture.WaitFor(Function() program.Ui(Function() eepromparameters(133) = before(133) + 1))
            Assert.True(DateTime.Now - edited > TimeSpan.FromSeconds(2.5))
            ProgramFixture.WaitFor(Function() program.Ui(Function() EEV().Enabled))
            ' Every field is written back on the tick: only the edited one may change on the board.
            Dim board = program.BoardParameters(133)
            Dim changed = Enumerable.Range(0, sizeofparameters).Where(Function(i) board(i) <> before(i)).ToArray()
            Assert.Equal({133}, changed)
            ' A single-circuit model (parameter 0 = 2) with only valve 1 in use dashes valve 2's
            ' difference and shows valve 1's.
            program.Ui(Sub()
                           Dim status = obj(71).status
                           eepromparameters(0) = 2
                           obj(71).status = CUShort(status And Not (1 << IN_USE))
                           EEV().UpdateForm()
                           Assert.Equal("-------- ", EEV().EEV2_Difference.Text)
                           Assert.NotEqual("-------- ", EEV().EEV1_Difference.Text)
                           eepromparameters(0) = before(0)
                           obj(71).status = status
                       End Sub)
        Finally
            program.RestoreParameters(before)
        End Try
    End Sub

    <Fact>
    Public Sub ControlPanelForComWRefreshesAndOverridesASensor()
        ' The main window takes the model from the parameters at its next refresh.
        ProgramFixture.WaitFor(Function() program.Ui(Function() Unit_Model = EnumModels.Wcom))
        OpenChild(program.Main.ControlPanelToolStripMenuItem, Function() ALLETO.My.MyProject.Forms.frmSeries_ComW)
        Dim panel = program.Ui(Function() ALLETO.My.MyProject.Forms.frmSeries_ComW)
        program.Ui(Sub() panel.S1amps.Text = "x")
        ProgramFixture.WaitFor(Function() program.Ui(Function() panel.S1amps.Text <> "x"))
        ' A low side below zero (a vacuum) still refreshes the panel: LPS1 shows 0.
        Try
            program.Ui(Sub()
                           panel.LPS1.Text = "x"
                           PushComd("OP", "OP 51 -5")
                       End Sub)
            program.AssertShows("0", Function() panel.LPS1.Text)
        Finally
            program.Ui(Sub() PushComd("OP", "OP 51 118.4"))
        End Try
        ' In Manual Override, LPS1 put in manual and typed in reaches the board; EEV2 in manual
        ' too, with nothing typed, is not sent when the panel closes.
        OverrideAndTypeIn(panel, 51, panel.A_LPS1, panel.LPS1, 200, Sub() program.Override(71, Function() panel.A_EEV2))
    End Sub

    ''' <summary>
    ''' In Manual Override, puts object i in manual with its A_ box (after any other override given)
    ''' and types a value into its box after a refused one: Enter sends it once, and it reaches the
    ''' board while the A_ box shows Man, and once more after an entry refused on leaving the box by
    ''' a click. Closing the window then sends only the focused box again (the framework validates
    ''' only the active control on close); the override is left after.
    ''' </summary>
    Private Sub OverrideAndTypeIn(ByVal window As Form, ByVal i As Integer, ByVal auto As CheckBox, ByVal box As TextBox, ByVal value As Integer, Optional ByVal other As Action = Nothing)
        Try
            program.ManualOverride(True)
            other?.Invoke()
            program.Override(i, Function() auto)
            ' An entry out of range is refused with a message; Enter sends the next one all the same.
            program.Later(Sub() program.Enter(box, "400"))
            ' While the message is up, the user's click on the window's A_ box sends nothing and leaves the focus in the box.
            ProgramFixture.WaitFor(Function() program.Ui(Function() Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Modal)))
            Dim start = head
            program.UserClick(auto)
            Assert.DoesNotContain(program.Queued(start), Function(command) command.StartsWith("W"))
            Assert.Same(box, program.Ui(Function() window.ActiveControl))
            program.Answer(DialogResult.OK)
            Dim typed = program.Sent(Sub() program.Enter(box, CStr(value)))
            Assert.Single(typed)
            ProgramFixture.WaitFor(Function() obj(i).SingleValue = value)
            program.AssertShows("Man", Function() auto.Text)
            ' Refused again as the user leaves the box by a click on the A_ box: after the message, the
            ' user's click on the box reaches it, and what is typed there is sent as object i.
            program.Ui(Sub()
                           box.Text = "400"
                           box.Modified = True
                       End Sub)
            program.UserClick(auto)
            program.Answer(DialogResult.OK)
            program.UserClick(box)
            Assert.Same(box, program.Ui(Function() window.ActiveControl))
            Assert.Equal(typed, program.Sent(Sub() program.Enter(box, CStr(value))))
            Assert.Equal(typed, program.Sent(Sub() window.Close()))
        Finally
            program.ManualOverride(False)
            ProgramFixture.WaitFor(Function() Not IsOutOfService(i))
            program.Ui(Sub() If Not window.IsDisposed Then window.Close())
        End Try
    End Sub

    <Fact>
    Public Sub WaterLinesOverrideSetsALoopTemperature()
        program.Ui(Sub() program.Main.Water_LinesToolStripMenuItem.PerformClick())
        Dim lines = program.Ui(Function() ALLETO.My.MyProject.Forms.frmWater_Lines)
        OverrideAndTypeIn(lines, 43, lines.A_O_IN, lines.O_IN, 70)
    End Sub

    <Fact>
    Public Sub AtwcViewShowsTheBoard()
        program.Ui(Sub() program.Main.ATWCOperationToolStripMenuItem.PerformClick())
        Dim view = program.Ui(Function() ALLETO.My.MyProject.Forms.frmViewHP_ATWC)
        Dim options = eepromparameters(6)
        Try
            ' Stage 1 runs on the stand-in; stopped on the board, the view shows it off.
            program.AssertShows("ON", Function() view.S1_OnAlarm_Label.Text)
            program.Ui(Sub() PushComd("OP", "OP 17 0"))
            program.AssertShows("OFF", Function() view.S1_OnAlarm_Label.Text)
            program.AssertShows(FormatNumber(8.2, 1), Function() view.SH1_Value.Text)
            ' LP1's value is drawn (blue text) in its bordered label.
            Assert.True(program.Ui(Function()
                                       Using picture As New Drawing.Bitmap(view.LPS1.Width, view.LPS1.Height)
                                           view.LPS1.DrawToBitmap(picture, New Drawing.Rectangle(0, 0, view.LPS1.Width, view.LPS1.Height))
                                           Return Enumerable.Range(0, view.LPS1.Width * view.LPS1.Height).Select(Function(i) picture.GetPixel(i Mod view.LPS1.Width, i \ view.LPS1.Width)).Any(Function(c) c.B > 150 AndAlso c.R < 100 AndAlso c.G < 100)
                                       End Using
                                   End Function))
            ' In metric (bit 9 of parameter 6) the outdoor temperature (object 39, in °F) shows in °C, as its label.
            program.SetParameter(6, options Or &H200US)
            program.AssertShows("°C", Function() view.UnitsLabel14.Text)
            ProgramFixture.WaitFor(Function() program.Ui(Function() view.OutsideTemp.Text = FormatNumber((obj(39).SingleValue - 32) * 5 / 9, 1)))
        Finally
            program.SetParameter(6, options)
            program.Ui(Sub() PushComd("OP", "OP 17 1"))
            ProgramFixture.WaitFor(Function() obj(17).BoolValue)
            program.Ui(Sub() view.Close())
        End Try
    End Sub

    <Fact>
    Public Sub ParametersPageEditIsWrittenAndReadBack()
        Dim before = program.BoardParameters()
        program.Later(Sub() program.Main.ParametersToolStripMenuItem.PerformClick())
        program.Answer(DialogResult.Yes)    ' the warning before the page opens
        Dim page As frmParameters = Nothing
        ProgramFixture.WaitFor(Function() program.Ui(Function()
                                                         page = program.Main.MdiChildren.OfType(Of frmParameters)().FirstOrDefault()
                                                         Return page IsNot Nothing AndAlso page.ParameterList.Rows.Count = 212
                                                     End Function))
        Try
            ' The page opens with the board's values, without a SYNC.
            Assert.Equal(CStr(eepromparameters(0)), program.Ui(Function() CStr(page.ParameterList.Item(1, 0).Value)))
            ' S2_TIMED_ON (row 23) typed as 7.
            program.Later(Sub()
                              page.ParameterList.CurrentCell = page.ParameterList.Item(1, 23)
                              page.ParameterList.BeginEdit(True)
                              page.ParameterList.EditingControl.Text = "7"
                              page.ParameterList.EndEdit()
                          End Sub)
            program.Answer(DialogResult.OK)    ' parameters have been updated
            Assert.Equal(7US, program.BoardParameters(23)(23))
            program.AssertShows(Of Object)(7US, Function() page.ParameterList.Item(1, 23).Value)
        Finally
            program.Ui(Sub() page.Close())
            program.RestoreParameters(before)
        End Try
    End Sub

    <Fact>
    Public Sub AnalogInputOffsetEditReachesTheBoard()
        Dim before = program.BoardParameters()
        program.Ui(Sub() program.Main.AnalogInputsToolStripMenuItem.PerformClick())
        Dim inputs = program.Ui(Function() ALLETO.My.MyProject.Forms.frmAnalogInputs)
        ProgramFixture.WaitFor(Function() program.Ui(Function() inputs.AI1_Units.SelectedIndex >= 0))    ' the board's units are shown
        Dim unit = obj(57).unit
        Try
            ' EDIT, the AI1 offset typed in, SAVE: it is stored in hundredths as parameter 112.
            program.Ui(Sub() program.Click(inputs.AI_Edit))
            ' Multiplier 600 is refused as the user leaves it by a click into Units' text; after the
            ' message the click on Multiplier reaches it. Refused again by a click on Units' arrow, the
            ' list drops down after the message, and a click elsewhere closes it.
            Dim multiplier = program.Ui(Function() inputs.AI1_Mult.Text)
            program.UserClick(inputs.AI1_Mult)
            program.Ui(Sub() inputs.AI1_Mult.Text = "600")
            program.UserClick(inputs.AI1_Units)
            program.Answer(DialogResult.OK)
            program.UserClick(inputs.AI1_Mult)
            Assert.Same(inputs.AI1_Mult, program.Ui(Function() inputs.ActiveControl))
            program.UserClick(inputs.AI1_Units, New Drawing.Point(inputs.AI1_Units.Width - 8, 10))
            program.Answer(DialogResult.OK)
            program.UserClick(inputs.AI1_Name)
            Assert.False(program.Ui(Function() inputs.AI1_Units.DroppedDown))
            ' AI1's unit chosen with the keyboard in the open list (Down, Enter) and left with Tab: the board gets the next unit.
            program.Ui(Sub()
                           inputs.AI1_Mult.Text = multiplier
                           inputs.AI1_Units.Focus()
                           inputs.AI1_Units.DroppedDown = True
                           program.Post(inputs.AI1_Units, &H100, Keys.Down, 0)
                           program.Post(inputs.AI1_Units, &H100, Keys.Enter, 0)
                           program.Post(inputs.AI1_Units, &H102, 13, 0)
                           program.Post(inputs.AI1_Units, &H100, Keys.Tab, 0)
                       End Sub)
            program.Idle()
            program.Ui(Sub()
                           obj(57).unit = 0
                           PushComd("RU", "RU 57")
                       End Sub)
            ' RU holds no poll, so the queue empties before its reply comes: wait for the reply.
            ProgramFixture.WaitFor(Function() obj(57).unit <> 0)
            Assert.Equal(UnitNames(GetUnitIndex(unit) + 1).Unit, obj(57).unit)
            ' A multiplier typed with a letter after the number is sent as that number.
            program.Ui(Sub() program.Enter(inputs.AI1_Mult, "2x"))
            Assert.Equal(200US, program.BoardParameters(111)(111))
            program.Ui(Sub()
                           program.Enter(inputs.AI1_Offset, "1.5")
                           inputs.AI_Edit.Focus()
                           program.Click(inputs.AI_Edit)
                       End Sub)
            Assert.Equal(150US, program.BoardParameters(112)(112))
            program.AssertShows(FormatNumber(1.5, 2), Function() inputs.AI1_Offset.Text)
        Finally
            program.Ui(Sub()
                           inputs.Close()
                           obj(57).unit = unit
                           PushComd("WU", "WU 57 " & unit)
                       End Sub)
            program.RestoreParameters(before)
        End Try
    End Sub

    ''' <summary>Fills in the file dialog the program shows and presses its Save or Open button.</summary>
    Private Sub AnswerFileDialog(ByVal path As String)
        ProgramFixture.WaitFor(Function() program.Ui(Function()
                                                         Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso f.GetType().Name <> "MessageBoxForm")
                                                         If dialog Is Nothing Then Return False
                                                         Dim all = ProgramFixture.AllControls(dialog).ToList()
                                                         Dim name = all.OfType(Of ComboBox)().First(Function(c) c.Text = "*.set")
                                                         name.Text = path
                                                         all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
                                                         Return True
                                                     End Function))
    End Sub

    ' Open closes every child window first.
    <Fact>
    Public Sub SavedLayoutReopensWindowsAtTheirPlaces()
        Dim file = IO.Path.Combine(program.Folder, "layout-" & Guid.NewGuid().ToString("N") & ".set")
        OpenChild(program.Main.AlarmsMenu, AddressOf Alarms)
        program.Ui(Sub()
                       program.Main.CommercialWOperationToolStripMenuItem.PerformClick()
                       Alarms().Location = New Drawing.Point(40, 30)
                       ALLETO.My.MyProject.Forms.frmViewHP_ComW.Location = New Drawing.Point(120, 90)
                   End Sub)
        Try
            ' The EEV row shows EEV1 (object 70), not ESX1.
            ProgramFixture.WaitFor(Function() program.Ui(Function() Math.Abs(Val(ALLETO.My.MyProject.Forms.frmViewHP_ComW.ValueList.Items(9).SubItems(1).Text) - obj(70).SingleValue) < 2))
            ' Mono's file dialog opens in the folder its config (~/.mono/mwf_config) last saved to, and in a
            ' missing ~/Desktop, where it refuses every name, when that folder is gone: it starts in the test's.
            GetType(Form).Assembly.GetType("System.Windows.Forms.MWFConfig").GetMethod("SetValue").Invoke(Nothing, {"FileDialog", "LastFolder", program.Folder})
            program.Later(Sub() program.Main.SaveToolStripMenuItem.PerformClick())
            AnswerFileDialog(file)
            ProgramFixture.WaitFor(Function() IO.File.Exists(file))
            program.Ui(Sub()
                           Alarms().Location = New Drawing.Point(300, 200)
                           ALLETO.My.MyProject.Forms.frmViewHP_ComW.Close()
                       End Sub)
            program.Later(Sub() program.Main.OpenToolStripMenuItem.PerformClick())
            AnswerFileDialog(file)
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.MdiChildren.Any(Function(f) f.Name = "frmViewHP_ComW")))
            program.Ui(Sub()
                           ' Each window is asked for its handle, as its first paint does, before its place is read.
                           Assert.NotEqual(IntPtr.Zero, Alarms().Handle)
                           Assert.NotEqual(IntPtr.Zero, ALLETO.My.MyProject.Forms.frmViewHP_ComW.Handle)
                           Assert.Equal(New Drawing.Point(40, 30), Alarms().Location)
                           Assert.Equal(New Drawing.Point(120, 90), ALLETO.My.MyProject.Forms.frmViewHP_ComW.Location)
                           ALLETO.My.MyProject.Forms.frmViewHP_ComW.Close()
                       End Sub)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class
