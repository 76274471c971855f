' The board data and tool windows, connected to the board stand-in: each opens from its
' menu; the log reads hand the port back to polling; the edits reach the board and come back.
<Collection("Program")>
Public Class ToolTests
    ''' <summary>
    ''' One fixture instance is shared by every test in the Program collection, so the program, the
    ''' board and the windows carry over from one test to the next.
    ''' </summary>
    Private ReadOnly program As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        program = fixture
        ' xUnit builds a new instance for each test, so every test starts with a Connect call.
        program.Connect()
    End Sub

    Private Function LastCommand() As String
        ' The label ends with the last command sent, which is why the log transfer test matches it
        ' by suffix, such as ": K".
        Return program.Ui(Function() program.Main.LastCommand.Text)
    End Function

    ''' <summary>The main window still polls: Timer1 runs and the board's clock keeps coming in.</summary>
    Private Sub AssertPolling()
        Assert.True(program.Ui(Function() program.Main.Timer1.Enabled))
        Dim before = program.Ui(Function() program.Main.BoardDateAndTime.Text)
        ' A changed clock text shows that a fresh reply was parsed after this call, not only that
        ' the timer flag is set.
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.BoardDateAndTime.Text) <> before)
    End Sub

    <Fact>
    Public Sub DatalogReadListsTheBoardRecordsAndPollingGoesOn()
        program.Ui(Sub() program.Main.DatalogPageToolStripMenuItem.PerformClick())
        program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmDatalog.ReadButton))
        ' Waiting for the flag to rise first keeps the next wait from passing before the transfer
        ' has even begun.
        ProgramFixture.WaitFor(Function() DataLogInProgress)
        ProgramFixture.WaitFor(Function() Not DataLogInProgress)
        ' The stand-in keeps one record a minute for the last 30 minutes or more.
        Dim items = program.Ui(Function() ALLETO.My.MyProject.Forms.frmDatalog.DatalogListBox1.Items.Cast(Of String)().ToArray())
        Assert.InRange(items.Length, 30, 500)
        Assert.Equal(items.Length.ToString(), program.Ui(Function() ALLETO.My.MyProject.Forms.frmDatalog.NumberOfLogsLoaded.Text))
        ' Each line is a date and time followed by fourteen comma-separated values, each with one
        ' decimal and possibly negative.
        Assert.Matches("^\d\d/\d\d/\d{4} \d\d:\d\d:\d\d(,-?\d+\.\d){14}$", items(0))
        AssertPolling()
        program.Ui(Sub() ALLETO.My.MyProject.Forms.frmDatalog.Hide())
    End Sub

    <Fact>
    Public Sub DefrostHistoryReadsTheBoardRecordsAndPollingGoesOn()
        program.Ui(Sub() program.Main.DefrostHistoryToolStripMenuItem.PerformClick())
        ' Opening the window reads the history.
        ProgramFixture.WaitFor(Function() Not DefrostLogInProgress AndAlso program.Ui(Function() ALLETO.My.MyProject.Forms.frmDefrostHistory.DefrostListBox1.Items.Count) >= 3)
        Dim items = program.Ui(Function() ALLETO.My.MyProject.Forms.frmDefrostHistory.DefrostListBox1.Items.Cast(Of String)().ToArray())
        Assert.Equal(items.Length.ToString(), program.Ui(Function() ALLETO.My.MyProject.Forms.frmDefrostHistory.NumberOfRecords.Text))
        ' A defrost record is a date and time, then an integer, a decimal and another integer.
        Assert.Matches("^\d\d/\d\d/\d{4} \d\d:\d\d:\d\d,\d+,[\d.]+,\d+$", items(0))
        AssertPolling()
        ' Refresh is enabled again once the read is over.
        Assert.True(program.Ui(Function() ALLETO.My.MyProject.Forms.frmDefrostHistory.RefreshButton.Enabled))
        program.Ui(Sub() ALLETO.My.MyProject.Forms.frmDefrostHistory.Hide())
    End Sub

    ''' <summary>
    ''' A transfer the board stops answering (stand-in frozen): Stop sends K at once, and a transfer
    ''' without an end record is given up; both give the port back to polling. The frozen board is
    ''' then replaced, as its queued answers would reach the program late.
    ''' </summary>
    <Fact>
    Public Sub LogTransferThatStopsMidwayGivesThePortBack()
        program.Ui(Sub() program.Main.DatalogPageToolStripMenuItem.PerformClick())
        program.Signal("STOP")
        Try
            program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmDatalog.ReadButton))
            ' The data log timer runs the transfer: Stop is enabled on its first tick.
            ProgramFixture.WaitFor(Function() DataLogInProgress AndAlso program.Ui(Function() ALLETO.My.MyProject.Forms.frmDatalog.StopButton.Enabled))
            program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmDatalog.StopButton))
            ' This is checked at once rather than waited for, because Stop clears the flag and
            ' restarts Timer1 within the click itself.
            Assert.False(DataLogInProgress)
            Assert.True(program.Ui(Function() program.Main.Timer1.Enabled))
            ' The K goes out after the click, so only the K is waited for.
            ProgramFixture.WaitFor(Function() LastCommand().EndsWith(": K"))

            ' This second read, against the board that is still frozen, must be dropped without
            ' any help, and the larger wait limits give it time to give up.
            program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmDatalog.ReadButton))
            ProgramFixture.WaitFor(Function() DataLogInProgress, 30)
            ProgramFixture.WaitFor(Function() Not DataLogInProgress, 30)
            ' After the give-up, both polling and a new Read must be available.
            Assert.True(program.Ui(Function() program.Main.Timer1.Enabled AndAlso ALLETO.My.MyProject.Forms.frmDatalog.ReadButton.Enabled))
            ' The next poll goes out.
            ProgramFixture.WaitFor(Function() Not LastCommand().EndsWith(": RL"), 30)
        Finally
            ProgramFixture.WaitFor(Function() Not DataLogInProgress, 30)
            program.Disconnect()
            program.Signal("KILL")
            program.Board.WaitForExit()
            program.StartBoard()
            program.Connect()
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmDatalog.Hide())
        End Try
        ' This runs after the restart, so it checks that the fresh board answers polling.
        AssertPolling()
    End Sub

    <Fact>
    Public Sub ModbusReadShowsTheSlaveRegister()
        program.Ui(Sub() program.Main.GenericMODBUSToolStripMenuItem.PerformClick())
        program.Ui(Sub()
                       Dim f = ALLETO.My.MyProject.Forms.frmModbusGeneric
                       ' The outdoor flowmeter, slave 13: its address, parity and baud rate.
                       f.SlaveAddress.Text = "13"
                       ' Three registers are read from 320, and the expected list holds the slave
                       ' address 13, then 0, then 19200 baud.
                       f.RegisterAddress.Text = "320"
                       f.RegisterCount.Text = "3"
                       program.Click(f.ReadButton)
                   End Sub)
        ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmModbusGeneric.StatusLabel.Text) = "Read done")
        ' Each line shows the register address in five digits, then its value in five decimal
        ' digits and in four hex digits; for example, 19200 is 0x4B00.
        Assert.Equal(New String() {"00320:  00013  (0x000D)", "00321:  00000  (0x0000)", "00322:  19200  (0x4B00)"}, program.Ui(Function() ALLETO.My.MyProject.Forms.frmModbusGeneric.RegistersListBox.Items.Cast(Of String)().ToArray()))
        program.Ui(Sub() ALLETO.My.MyProject.Forms.frmModbusGeneric.Hide())
    End Sub

    <Fact>
    Public Sub TimerEditSetsTheBoardTimer()
        ' The enum value also serves as the timer's row in the grid.
        Const T As Integer = STIMERS_E.ODFLOW_COUNT_TIMER
        program.Ui(Sub() program.Main.SystemTimersToolStripMenuItem.PerformClick())
        Try
            program.Ui(Sub()
                           Dim grid = ALLETO.My.MyProject.Forms.frmSystemTimers.TimerList
                           ' Column 2 holds the timer's count.
                           grid.CurrentCell = grid.Rows(T).Cells(2)
                           grid.BeginEdit(True)
                           grid.EditingControl.Text = "50000"
                           ' BeginEdit, the text and EndEdit follow the same path as a typed edit,
                           ' so the window handles the change as it would a user's edit.
                           grid.EndEdit()
                       End Sub)
            ' The board counts on from the new value.
            ProgramFixture.WaitFor(Function() SysTimers(T) >= 50000 AndAlso SysTimers(T) < 50060)
            ' The grid is read on the UI thread each time, through program.Ui.
            Dim shown = Function() CLng(ALLETO.My.MyProject.Forms.frmSystemTimers.TimerList.Rows(T).Cells(2).Value)
            ProgramFixture.WaitFor(Function() program.Ui(shown) >= 50000)
            ' The upper bound allows for the board counting on by up to 60 since the write.
            Assert.InRange(program.Ui(shown), 50000L, 50060L)
        Finally
            ' The cleanup queues a WT command straight to the board to set the timer back to 0,
            ' rather than going through the grid.
            program.Ui(Sub() PushComd("WT", "WT " & T & " 0"))
            ProgramFixture.WaitFor(Function() SysTimers(T) < 50000)
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmSystemTimers.Hide())
        End Try
    End Sub

    <Fact>
    Public Sub JumperBoxWritesItsBit()
        program.Ui(Sub() program.Main.JumpersToolStripMenuItem.PerformClick())
        ' Parameter 6 bit 3 has no use on the stand-in; one box per bit.
        Dim box = Function() ALLETO.My.MyProject.Forms.frmJumpers.Jumpers1Group.Controls.OfType(Of CheckBox)().Single(Function(b) CInt(b.Tag) = 6 * 16 + 3)
        ' There are sixteen boxes, one per bit of parameter 6, and each box's Tag is parameter ×
        ' 16 + bit, so bit 3 is Tag 99.
        Assert.Equal(16, program.Ui(Function() ALLETO.My.MyProject.Forms.frmJumpers.Jumpers1Group.Controls.OfType(Of CheckBox)().Count()))
        Dim original = eepromparameters(6)
        ' The bit must start clear, because the click is expected to set it, giving original Or 8.
        Assert.False(CheckBitParameter(6, 3))
        Try
            ' The assertion after this reads eepromparameters directly, so the new value must have
            ' come back by the time WaitForReadBack returns.
            program.WaitForReadBack(Sub() program.Click(box()))
            Assert.Equal(CUShort(original Or 8), eepromparameters(6))
            ' The group title ends with the parameter's whole value, here original Or 8.
            ProgramFixture.WaitFor(Function() program.Ui(Function() box().Checked AndAlso ALLETO.My.MyProject.Forms.frmJumpers.Jumpers1Group.Text.EndsWith("= " & (original Or 8))))
        Finally
            ' The box is clicked only if it is still checked, so the cleanup cannot turn a failed
            ' set into a set.
            program.WaitForReadBack(Sub() If box().Checked Then program.Click(box()))
            Assert.Equal(original, eepromparameters(6))
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmJumpers.Hide())
        End Try
    End Sub

    ''' <summary>The stage 2 delay and the auxiliary delays: each Set writes its parameters.</summary>
    <Fact>
    Public Sub StageDelayEditsWriteTheirParameters()
        program.Ui(Sub() program.Main.SetStage2DelayToolStripMenuItem.PerformClick())
        program.Ui(Sub() program.Main.SetAuxiliaryDelaysToolStripMenuItem.PerformClick())
        ' Parameters 23 to 25 are the stage 2 delay and the two auxiliary delays, as the assertion
        ' below maps them.
        Dim original = {eepromparameters(23), eepromparameters(24), eepromparameters(25)}
        Try
            ' Typed into the stage 2 delay's text box key by key, as the user does: two keys and Set, then one key and Set.
            For Each typed In {"12", "7"}
                program.Ui(Sub()
                               Dim box = ALLETO.My.MyProject.Forms.frmSetStage2.S2TimedOn.Controls.OfType(Of TextBox)().Single()
                               box.Focus()
                               ' SelectAll makes the keys replace the text, so the second pass
                               ' leaves 7 rather than 127.
                               box.SelectAll()
                               For Each key In typed
                                   ' &H102 is WM_CHAR, so each character is posted with a repeat
                                   ' count of 1, as a key press sends it.
                                   program.Post(box, &H102, AscW(key), 1)
                               Next
                           End Sub)
                ' Each pass ends with its own Set, so 12 is written before 7 replaces it.
                program.WaitForReadBack(Sub() program.Click(ALLETO.My.MyProject.Forms.frmSetStage2.SetButton))
            Next
            program.WaitForReadBack(Sub()
                                        ALLETO.My.MyProject.Forms.frmSetAirAUX.AuxStage1Delay.Value = 11
                                        ALLETO.My.MyProject.Forms.frmSetAirAUX.AuxStage2Delay.Value = 13
                                        program.Click(ALLETO.My.MyProject.Forms.frmSetAirAUX.SetButton)
                                    End Sub)
            ' Only the last stage 2 value, 7, remains.
            Assert.Equal(New UShort() {7, 11, 13}, {eepromparameters(23), eepromparameters(24), eepromparameters(25)})
        Finally
            program.WaitForReadBack(Sub()
                                        For i = 0 To 2
                                            ' The original words go back one at a time, then one
                                            ' full read refreshes eepromparameters for the check
                                            ' below.
                                            ChangeParameterValue(23 + i, original(i))
                                        Next
                                        SendReadParameters()
                                        ALLETO.My.MyProject.Forms.frmSetStage2.Hide()
                                        ALLETO.My.MyProject.Forms.frmSetAirAUX.Hide()
                                    End Sub)
            Assert.Equal(original, {eepromparameters(23), eepromparameters(24), eepromparameters(25)})
        End Try
    End Sub

    ''' <summary>
    ''' A negative calibration offset is written as its 16-bit word and shown signed when it comes
    ''' back, in the row it was typed in after a click on a column header.
    ''' </summary>
    <Fact>
    Public Sub CalibrationEditWritesTheOffset()
        program.Ui(Sub() program.Main.CalibrationToolStripMenuItem.PerformClick())
        Dim grid = Function() ALLETO.My.MyProject.Forms.frmCalibration.CalList
        Dim original = eepromparameters(191)
        Dim row As Integer
        Try
            program.Ui(Sub()
                           ' Row -1 is the column header row, so this rectangle is the header of
                           ' column 0.
                           Dim header = grid().GetCellDisplayRectangle(0, -1, False)
                           ' OnMouseClick is protected, so it is invoked by reflection at the
                           ' header's centre, the way a click arrives.
                           GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid(), New Object() {New MouseEventArgs(MouseButtons.Left, 1, header.X + header.Width \ 2, header.Y + header.Height \ 2, 0)})
                           ' The row is found by its label after the click, so its index follows
                           ' whatever order the click leaves.
                           row = grid().Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "Outdoor in (O_IN)").Index
                       End Sub)
            program.WaitForReadBack(Sub()
                                        grid().CurrentCell = grid().Item(1, row)    ' Outdoor in, parameter 191
                                        grid().BeginEdit(True)
                                        grid().EditingControl.Text = "-3"
                                        grid().EndEdit()
                                    End Sub)
            ' -3 is written as its 16-bit word, 65536 − 3 = 65533.
            Assert.Equal(65533US, eepromparameters(191))
            ' The cell holds the signed value back as a Single, so it is compared as an Object.
            program.AssertShows(Of Object)(-3.0F, Function() grid().Item(1, row).Value)
        Finally
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmCalibration.Close())
            program.SetParameter(191, original)
            Assert.Equal(original, eepromparameters(191))
        End Try
    End Sub

    <Fact>
    Public Sub EevTestDrivesThePositionThatComesBack()
        program.Ui(Sub() program.Main.EEVTestToolStripMenuItem.PerformClick())
        Try
            program.Ui(Sub()
                           ALLETO.My.MyProject.Forms.frmEEV_Test.EEV1Target.Text = "37"
                           program.Click(ALLETO.My.MyProject.Forms.frmEEV_Test.EEV1GoButton)
                       End Sub)
            ' Go takes EEV1's position out of service and sets it, and both changes must show in
            ' the object before the window is checked.
            ProgramFixture.WaitFor(Function() IsOutOfService(OBJECT_INDEX_E.EEV1_POS) AndAlso obj(OBJECT_INDEX_E.EEV1_POS).SingleValue = 37)
            ' FormatNumber with one decimal builds the expected text in the current culture.
            program.AssertShows(FormatNumber(37, 1), Function() ALLETO.My.MyProject.Forms.frmEEV_Test.EEV1Position.Text)
        Finally
            program.Ui(Sub()
                           ' This puts the position back in service, and the wait below keeps
                           ' later tests from finding it overridden.
                           SendBoolean("OS", "EEV1_POS", False)
                           ALLETO.My.MyProject.Forms.frmEEV_Test.Hide()
                       End Sub)
            ProgramFixture.WaitFor(Function() Not IsOutOfService(OBJECT_INDEX_E.EEV1_POS))
        End Try
    End Sub

    <Fact>
    Public Sub WattnodeShowsThePowerMeterReadings()
        program.Ui(Sub() program.Main.WattnodePowerMeterToolStripMenuItem.PerformClick())
        Dim rows = Function() ALLETO.My.MyProject.Forms.frmModbusWattnode.ReadingsList.Rows
        Try
            ' The stand-in's meter (slave 2) reads 9800 W in total at 60 Hz.
            program.AssertShows(FormatNumber(9800, 2), Function() CStr(rows()(4).Cells(1).Value))
            ' Rows 4 and 16 are the total power and frequency readings, and FormatNumber gives
            ' them two decimals in the current culture.
            program.AssertShows(FormatNumber(60, 2), Function() CStr(rows()(16).Cells(1).Value))
        Finally
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmModbusWattnode.Close())
        End Try
    End Sub

    <Fact>
    Public Sub ObjectsListTheBoardObjectsAndReadTheirNames()
        program.Ui(Sub() program.Main.ObjectsToolStripMenuItem.PerformClick())
        Dim list = Function() ALLETO.My.MyProject.Forms.frmObjects.ObjectList
        Try
            ' There is one row per board object, 102 in all.
            Assert.Equal(102, program.Ui(Function() list().Rows.Count))
            ' Object 96 is named by the board only (CABINET_TEMP on the stand-in).
            program.Ui(Sub() program.Click(ALLETO.My.MyProject.Forms.frmObjects.ReadNamesButton))
            ' The names come from the board, so this check is given a longer limit than the
            ' others.
            program.AssertShows("CABINET_TEMP", Function() CStr(list().Rows(96).Cells(1).Value), 60)
        Finally
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmObjects.Close())
        End Try
    End Sub

    <Fact>
    Public Sub SelfTestShowsTheBoardFaults()
        program.Ui(Sub() program.Main.SelfTestToolStripMenuItem.PerformClick())
        ' Row 4 of the self test list is the real time clock, and column 1 holds its result.
        Dim clock = Function() ALLETO.My.MyProject.Forms.frmSelfTest.TestList.Items(4).SubItems(1).Text
        Try
            program.AssertShows("OK", clock)
            ' The board reports a real time clock fault (object 89, bit 4).
            program.Ui(Sub() PushComd("OP", "OP 89 16"))
            ' OP 89 16 sets object 89 to 16, which is bit 4, the clock fault bit.
            program.AssertShows("FAULT", clock)
        Finally
            program.Ui(Sub() PushComd("OP", "OP 89 0"))
            ' The fault is cleared and seen to be gone before the window closes, so later tests do
            ' not start with it.
            ProgramFixture.WaitFor(Function() obj(89).IntValue = 0)
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmSelfTest.Close())
        End Try
    End Sub

    <Fact>
    Public Sub StageStatsShowTheBoardCounts()
        program.Ui(Sub() program.Main.StageStatsToolStripMenuItem.PerformClick())
        Dim original = eepromparameters(101)
        Try
            ' Stage 2 run hours are parameter 101.
            program.SetParameter(101, 42)
            program.AssertShows("42", Function() ALLETO.My.MyProject.Forms.frmStageStats.S2RunHours.Text)
        Finally
            program.SetParameter(101, original)
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmStageStats.Close())
        End Try
    End Sub
End Class
