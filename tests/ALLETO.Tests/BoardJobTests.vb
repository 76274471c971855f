' The main window's board jobs, driven as a user drives them, against the board stand-in; then the
' error paths the link rests on (a reply that never comes, a corrupt length).
<Collection("Program")>
Public Class BoardJobTests
    Private ReadOnly program As ProgramFixture
    Private Shared ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
    ' The outputs Manual Override takes out of service on the stand-in's model (parameter 0 = 20).
    Private Shared ReadOnly Outputs As Integer() = {0, 1, 2, 3, 5, 6, 7, 8, 28, 33, 35}

    Public Sub New(ByVal fixture As ProgramFixture)
        program = fixture
    End Sub

    ''' <summary>Waits until every queued command has been sent and its reply handled.</summary>
    Private Sub Drain()
        ProgramFixture.WaitFor(Function() program.Ui(Function() head = tail AndAlso Timerstate = T_STATE.TIMER_WAIT_POLLTIME), 60)
    End Sub

    ''' <summary>A mouse click on a check box button: it toggles, then raises Click.</summary>
    Private Sub Press(ByVal box As CheckBox)
        program.Ui(Sub() program.Click(box))
    End Sub

    Private Function AllOutOfService(ByVal value As Boolean) As Boolean
        Return Outputs.All(Function(i) IsOutOfService(i) = value)
    End Function

    <Fact>
    Public Sub ConnectThenDisconnectLeavesManualModeAndClosesThePort()
        program.Connect()
        Assert.Contains("GEN2 Connected COM 5", program.Ui(Function() program.Main.ConnectionStatus.Text))
        Assert.Equal(" ONLINE", program.Ui(Function() program.Main.OnLineLabel.Text))
        Assert.True(program.Main.SerialPort1.IsOpen)
        Press(program.Main.ManualOverrideButton)
        ProgramFixture.WaitFor(Function() AllOutOfService(True))

        program.Ui(Sub() program.Main.ConnectButton.PerformClick())
        Assert.Equal("Connect", program.Ui(Function() program.Main.ConnectButton.Text))
        Assert.False(program.Ui(Function() program.Main.ManualOverrideButton.Checked))
        Assert.Equal(Control.DefaultBackColor, program.Ui(Function() program.Main.ManualOverrideButton.BackColor))
        Assert.False(program.Ui(Function() program.Main.ManualOverrideButtonTimer.Enabled))
        ProgramFixture.WaitFor(Function() Not program.Main.SerialPort1.IsOpen)
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.ConnectionStatus.Text).Contains("GEN2 Disconnected (COM 5 )"))
        Assert.Equal(" OFFLINE", program.Ui(Function() program.Main.OnLineLabel.Text))

        ' The Z that leaving manual mode queues is never sent once the port closes: clear the board.
        program.Connect()
        program.Ui(Sub() PushComd("Z", "Z"))
        ProgramFixture.WaitFor(Function() AllOutOfService(False))

        ' Disconnect and Connect again before the port has closed: the program stays online.
        program.Ui(Sub()
                       program.Main.ConnectButton.PerformClick()
                       program.Main.ConnectButton.PerformClick()
                   End Sub)
        program.Connect()
        Threading.Thread.Sleep(1500)
        Assert.True(program.Main.SerialPort1.IsOpen)
    End Sub

    <Fact>
    Public Sub ManualOverrideTakesEachOutputOutOfServiceAndZClearsThem()
        program.Connect()
        Press(program.Main.ManualOverrideButton)
        Assert.Equal(Drawing.Color.Yellow, program.Ui(Function() program.Main.ManualOverrideButton.BackColor))
        ProgramFixture.WaitFor(Function() AllOutOfService(True))

        Press(program.Main.ManualOverrideButton)
        Assert.Equal(Drawing.SystemColors.Control, program.Ui(Function() program.Main.ManualOverrideButton.BackColor))
        Assert.False(program.Ui(Function() program.Main.ManualOverrideButtonTimer.Enabled))
        ' Z is only an ack: the flags come back clear in the next object poll.
        ProgramFixture.WaitFor(Function() AllOutOfService(False))
    End Sub

    <Fact>
    Public Sub UnitsButtonTogglesMetricOnTheBoard()
        program.Connect()
        Drain()
        Dim metric = CheckBitParameter(6, 9)
        Try
            Press(program.Main.UnitsButton)
            ' The read after the write replaces the local toggle with what the board holds.
            Drain()
            Assert.Equal(Not metric, CheckBitParameter(6, 9))
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.UnitsButton.Text) = If(metric, "STANDARD", "METRIC"))
        Finally
            Press(program.Main.UnitsButton)
            Drain()
        End Try
        Assert.Equal(metric, CheckBitParameter(6, 9))
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.UnitsButton.Text) = If(metric, "METRIC", "STANDARD"))
    End Sub

    <Fact>
    Public Sub DatalogRateWritesParameter201()
        program.Connect()
        ' The window selects the board's rate first (that change is not written back).
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.DatalogRate.SelectedIndex) >= 0)
        Drain()
        Dim before = program.Ui(Function() program.Main.DatalogRate.SelectedIndex)
        Dim saved = eepromparameters(201)
        Try
            program.Ui(Sub() program.Main.DatalogRate.SelectedIndex = If(before = 0, 1, 0))
            Drain()
            Assert.Equal(If(before = 0, 10US, 5US), eepromparameters(201))
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.DatalogRate.SelectedIndex) = If(before = 0, 1, 0))
        Finally
            program.Ui(Sub() program.Main.DatalogRate.SelectedIndex = before)
            Drain()
        End Try
        Assert.Equal(saved, eepromparameters(201))
    End Sub

    <Fact>
    Public Sub SetDateAndTimeSyncsTheBoardClock()
        program.Connect()
        ' The board's clock is first put in 2001, which the status bar flags in red.
        program.Ui(Sub() PushComd("WF", "WF 10 20 30 15 6 2001"))
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.BoardDateAndTime.Text).Contains("06/15/2001 10:2"))
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.BoardDateAndTime.BackColor) = Drawing.Color.Red)

        program.Later(AddressOf program.Main.SetDateAndTimeToolStripMenuItem.PerformClick)
        program.Answer(DialogResult.OK)
        Dim today = DateTime.Now.ToString("MM/dd/yyyy", Inv)
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.BoardDateAndTime.Text).Contains("GEN2 Date and Time: " & today))
        program.AssertShows(Drawing.Color.Transparent, Function() program.Main.BoardDateAndTime.BackColor)
    End Sub

    <Fact>
    Public Sub FactoryDefaultsReloadsTheBoardAndConfiguresIt()
        program.Connect()
        Dim saved = program.BoardParameters()
        program.Ui(Sub() PushComd("RN", "RN 58"))
        program.Ui(Sub() PushComd("RU", "RU 58"))
        Drain()
        Dim name = obj(58).devName, unit = obj(58).unit
        Try
            program.Ui(Sub() ChangeParameterValue(201, 5))
            Drain()
            Assert.Equal(5US, eepromparameters(201))

            program.Later(AddressOf program.Main.FactoryDefaultsToolStripMenuItem.PerformClick)
            program.Answer(DialogResult.Yes)    ' reset?
            program.Answer(DialogResult.OK)     ' clock synced
            program.Answer(DialogResult.OK)     ' reset done
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.ParametersLED.Image Is program.Main.RedOn16.Image))
            ' 3 s later the parameters are read, 3 s after that the model is configured as ATW and
            ' 5 s later read back, which turns the LED green.
            ProgramFixture.WaitFor(Function() eepromparameters(0) = 2US, 60)
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.ParametersLED.Image Is program.Main.GrnOn16.Image), 60)
            Drain()
            Assert.Equal(60US, eepromparameters(201))    ' the stand-in's default
            Assert.Equal(1440US, eepromparameters(204))
        Finally
            program.Ui(Sub()
                           PushComd("WN", "WN 58 " & name)
                           PushComd("WU", "WU 58 " & unit)
                       End Sub)
            program.RestoreParameters(saved)
        End Try
        Assert.Equal(saved.Take(212), eepromparameters.Take(212))
    End Sub

    <Fact>
    Public Sub FirmwareUpdateRestartsTheBoardAndTheProgramReconnects()
        program.Connect()
        Dim saved = program.BoardParameters()
        Try
            program.Later(AddressOf program.Main.FirmwareUpdateToolStripMenuItem.PerformClick)
            program.Answer(DialogResult.Yes)
            ' The compressor outputs are taken out of service before the board is told to restart.
            ProgramFixture.WaitFor(Function() IsOutOfService(1) AndAlso IsOutOfService(7) AndAlso IsOutOfService(8))
            ProgramFixture.WaitFor(Function() program.Ui(Function() ALLETO.My.MyProject.Forms.frmExportDatalogPopUp.Visible))
            program.AssertShows("Preparing the board for the firmware update... 50 %", Function() ALLETO.My.MyProject.Forms.frmExportDatalogPopUp.MessageLabel.Text, 40)
            ' B goes out after about 18 s, with parameter 6 bit 3 set; the port is dropped 8 s later.
            ProgramFixture.WaitFor(Function() CheckBitParameter(6, 3) AndAlso Not CheckBitParameter(6, 15), 60)
            ProgramFixture.WaitFor(Function() Not program.Main.SerialPort1.IsOpen, 60)
            Assert.Equal("Connect", program.Ui(Function() program.Main.ConnectButton.Text))
            program.Answer(DialogResult.OK)    ' ready for firmware update
            ProgramFixture.WaitFor(Function() program.Ui(Function() Application.OpenForms.OfType(Of frmExportDatalogPopUp).Count = 0))

            ' Reconnected, the board reports its outputs back in service: it restarted.
            program.Connect()
            ProgramFixture.WaitFor(Function() Not IsOutOfService(1) AndAlso Not IsOutOfService(7) AndAlso Not IsOutOfService(8))
            Assert.True(CheckBitParameter(6, 3))
        Finally
            program.Connect()
            program.RestoreParameters(saved)
        End Try
    End Sub

    <Fact>
    Public Sub PowerOnResetRestartsTheBoard()
        program.Connect()
        program.Later(AddressOf program.Main.PORToolStripMenuItem.PerformClick)
        Try
            program.Answer(DialogResult.Yes)
            ProgramFixture.WaitFor(Function() IsOutOfService(1) AndAlso IsOutOfService(7) AndAlso IsOutOfService(8))
            ' P goes out after 5 s, the port is dropped 4 s later and Connect is held off meanwhile,
            ' while the "in progress" box is still open, as its text asks.
            ProgramFixture.WaitFor(Function() Not program.Main.SerialPort1.IsOpen, 60)
            Assert.False(program.Ui(Function() program.Main.ConnectButton.Enabled))
            program.Answer(DialogResult.OK)    ' in progress, wait for the next box
            program.Answer(DialogResult.OK, 60)    ' 25 s later: has been reset, you may reconnect
            Assert.True(program.Ui(Function() program.Main.ConnectButton.Enabled))
        Finally
            program.Ui(Sub() program.Main.ConnectButton.Enabled = True)
        End Try

        program.Connect()
        ProgramFixture.WaitFor(Function() Not IsOutOfService(1) AndAlso Not IsOutOfService(7) AndAlso Not IsOutOfService(8))
    End Sub

    <Fact>
    Public Sub StageEnableDisableWritesParameter7Bits()
        program.Connect()
        Dim saved = program.BoardParameters()
        Try
            ' Stage 2 is offered on a two-stage unit only.
            program.SetParameter(6, SetBitParameter(6, 12))
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.Stage2EnableDisableToolStripMenuItem.Available))
            Dim stage1 = CheckBitParameter(7, 8)
            Assert.Equal("Stage 1 Enable/Disable", program.Ui(Function() program.Main.Stage1EnableDisableToolStripMenuItem.Text))

            program.Ui(Sub() program.Main.Stage1EnableDisableToolStripMenuItem.PerformClick())
            Drain()
            ' Stage 2 follows stage 1 on this model; bit 10 is set while either stage is.
            Assert.Equal(Not stage1, CheckBitParameter(7, 8))
            Assert.Equal(Not stage1, CheckBitParameter(7, 9))
            Assert.Equal(Not stage1, CheckBitParameter(7, 10))

            program.Ui(Sub() program.Main.Stage2EnableDisableToolStripMenuItem.PerformClick())
            Drain()
            Assert.Equal(Not stage1, CheckBitParameter(7, 8))
            Assert.Equal(stage1, CheckBitParameter(7, 9))
            Assert.Equal(True, CheckBitParameter(7, 10))
        Finally
            program.RestoreParameters(saved)
        End Try
    End Sub

    <Fact>
    Public Sub ExportToDasylabWritesTheEevPositionsEveryFiveSeconds()
        program.Connect()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "dasylab-" & Guid.NewGuid().ToString("N") & ".txt")
        Try
            program.Later(AddressOf program.Main.ExportToDasylabToolStripMenuItem.PerformClick)
            ' The save dialog: type the file name and press Save, then confirm creating the file.
            ProgramFixture.WaitFor(Function() program.Ui(Function()
                                                             Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.GetType().Name = "DialogForm")
                                                             If dialog Is Nothing Then Return False
                                                             Dim controls = ProgramFixture.AllControls(dialog).ToList()
                                                             controls.OfType(Of ComboBox).First(Function(c) c.Text.StartsWith("GEN2 to Dasylab")).Text = file
                                                             Dim save = controls.OfType(Of Button).First(Function(b) b.Text.Contains("Save"))
                                                             save.BeginInvoke(New Action(AddressOf save.PerformClick))
                                                             Return True
                                                         End Function))
            program.Answer(DialogResult.OK)
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.ToDasylabLabel.Visible AndAlso program.Main.ToDasylabTimer.Enabled))

            ProgramFixture.WaitFor(Function() IO.File.Exists(file) AndAlso IO.File.ReadAllText(file).Contains("EEV1"))
            Dim first = IO.File.GetLastWriteTimeUtc(file)
            Dim lines = IO.File.ReadAllLines(file)
            Assert.Equal({"", "Number of Channels : 2", "EEV1" & vbTab & "EEV2"}, lines.Take(3).ToArray())
            Dim eev = lines(3).Split(ControlChars.Tab)
            Assert.InRange(Double.Parse(eev(0), Inv), 41.0, 44.0)     ' EEV1 wanders around 42.5 on the stand-in
            Assert.Equal("0.0", eev(1))
            ProgramFixture.WaitFor(Function() IO.File.GetLastWriteTimeUtc(file) > first)
        Finally
            program.Ui(Sub()
                           program.Main.ToDasylabTimer.Enabled = False
                           program.Main.ToDasylabLabel.Visible = False
                           program.Main.ToDasylabLED.Visible = False
                       End Sub)
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub DebugModeShowsTheLinkSpeedAndDebugStatus()
        program.Connect()
        Dim reads = ParameterChanged
        Try
            program.Ui(Sub() program.Main.DebugModeToolStripMenuItem.PerformClick())
            ' It reads the parameters again and shows the debug items.
            ProgramFixture.WaitFor(Function() ParameterChanged <> reads)
            Assert.True(program.Ui(Function() program.Main.WattnodePowerMeterToolStripMenuItem.Available))
            program.AssertShows(True, Function() program.Main.DebugLabel.Visible)
            program.AssertShows("   GEN2 Connected COM 5   115200 bps", Function() program.Main.ConnectionStatus.Text)
        Finally
            ' Debug mode is left as a reconnect leaves it; leaving manual mode disables the A_ buttons again.
            program.Ui(Sub()
                           DebugManualTemps = False
                           program.Main.Leave_Manual_Mode()
                       End Sub)
        End Try
        program.AssertShows(False, Function() program.Main.DebugLabel.Visible)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramVersion()
        program.Ui(Sub() program.Main.AboutToolStripMenuItem.PerformClick())
        Dim about = program.Ui(Function() Application.OpenForms.OfType(Of AboutBox1)().Single())
        Assert.Equal("Version " & GetType(frmJALNODEXMain).Assembly.GetName().Version.ToString(), program.Ui(Function() about.LabelVersion.Text))
        program.Ui(Sub() about.OKButton.PerformClick())
        Assert.True(program.Ui(Function() about.IsDisposed))
    End Sub

    <Fact>
    Public Sub WindowsCascadeCloseAllAndExit()
        program.Connect()
        Dim saved = program.BoardParameters()
        program.Ui(Sub()
                       program.Main.SelfTestToolStripMenuItem.PerformClick()
                       program.Main.StageStatsToolStripMenuItem.PerformClick()
                       ALLETO.My.MyProject.Forms.frmSelfTest.Location = New Drawing.Point(300, 20)
                       ALLETO.My.MyProject.Forms.frmStageStats.Location = New Drawing.Point(20, 300)
                       program.Main.CascadeToolStripMenuItem.PerformClick()
                   End Sub)
        ' Cascaded, the windows step down and right from the top left corner.
        Dim places = program.Ui(Function() {ALLETO.My.MyProject.Forms.frmSelfTest.Location, ALLETO.My.MyProject.Forms.frmStageStats.Location})
        Assert.NotEqual(places(0), places(1))
        Assert.All(places, Sub(p) Assert.Equal(p.X, p.Y))
        program.Ui(Sub() program.Main.CloseAllToolStripMenuItem.PerformClick())
        program.AssertShows(0, Function() program.Main.MdiChildren.Length)
        Drain()
        program.RestoreParameters(saved)

        ' Exit closes the main window; the close is turned down here so the program goes on.
        Dim reason As CloseReason? = Nothing
        Dim keep As FormClosingEventHandler = Sub(sender, e)
                                                  reason = e.CloseReason
                                                  e.Cancel = True
                                              End Sub
        program.Ui(Sub()
                       AddHandler program.Main.FormClosing, keep
                       program.Main.ExitToolStripMenuItem.PerformClick()
                       RemoveHandler program.Main.FormClosing, keep
                   End Sub)
        Assert.Equal(CloseReason.UserClosing, reason)
        Assert.True(program.Ui(Function() program.Main.Visible))
    End Sub

    <Fact>
    Public Sub MissingReplyShowsCommsTimeoutAndPollingGoesOn()
        program.Connect()
        program.Signal("STOP")
        Try
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.CommsTimeoutLabel.Visible))
        Finally
            program.Signal("CONT")
        End Try
        ' The board's clock shows up again, twice, in the status bar.
        Dim shown = program.Ui(Function() program.Main.BoardDateAndTime.Text)
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.BoardDateAndTime.Text) <> shown, 30)
        shown = program.Ui(Function() program.Main.BoardDateAndTime.Text)
        ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.BoardDateAndTime.Text) <> shown, 30)
        ' A parameter reply clears the warning.
        Dim reads = ParameterChanged
        program.Ui(Sub() SendReadParameters())
        ProgramFixture.WaitFor(Function() ParameterChanged <> reads)
        Assert.False(program.Ui(Function() program.Main.CommsTimeoutLabel.Visible))
    End Sub

    <Fact>
    Public Sub CorruptLengthDropsTheBuffer()
        program.Disconnect()
        ' A second pty, fed from this test through socat, stands in for the board's line.
        Dim link = IO.Path.Combine(program.Folder, "COM6")
        IO.File.Delete(link)
        Dim feed = Process.Start(New ProcessStartInfo("socat", "-u STDIN PTY,rawer,link=" & link) With {.UseShellExecute = False, .RedirectStandardInput = True})
        Dim send = Sub(bytes As Byte())
                       feed.StandardInput.BaseStream.Write(bytes, 0, bytes.Length)
                       feed.StandardInput.BaseStream.Flush()
                   End Sub
        Try
            ProgramFixture.WaitFor(Function() IO.File.Exists(link))
            program.Ui(Sub()
                           rxstate = RX_ENGINE.RX_IDLE
                           inpacketlen = 0
                           sizeofpacket = 0
                           program.Main.SerialPort1.PortName = "COM6"
                           program.Main.SerialPort1.Open()
                       End Sub)
            ' 65000 = &HFDE8: held while only the two length bytes are in, dropped with the third.
            send(New Byte() {&HE8, &HFD})
            ProgramFixture.WaitFor(Function() inpacketlen = 2)
            send(New Byte() {0})
            ProgramFixture.WaitFor(Function() inpacketlen = 0)
            Assert.Equal(0US, sizeofpacket)
            Assert.Equal(RX_ENGINE.RX_IDLE, rxstate)
            ' The next reply is read from the start of the buffer.
            send(New Byte() {4, 0, 13, 10})
            ProgramFixture.WaitFor(Function() rxstate = RX_ENGINE.RX_COMPLETE)
            Assert.Equal(4US, sizeofpacket)
        Finally
            program.Ui(Sub()
                           program.Main.SerialPort1.Close()
                           program.Main.SerialPort1.PortName = "COM5"
                           rxstate = RX_ENGINE.RX_IDLE
                           inpacketlen = 0
                       End Sub)
            Process.Start("kill", "-TERM " & feed.Id).WaitForExit()    ' socat removes its link
            feed.WaitForExit()
        End Try
    End Sub
End Class
