<Collection("Program")>
Public Class StartTests
    Private ReadOnly program As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        program = fixture
    End Sub

    <Fact>
    Public Sub StartOpensMainWindowWithMenus()
        Assert.Contains("GEN2 PC APP", program.Ui(Function() program.Main.Text))
        Assert.True(program.Ui(Function() program.Main.IsMdiContainer))
        Assert.True(program.Ui(Function() program.Main.GraphsToolStripMenuItem.Visible))
    End Sub

    ' Each child window sets its MdiParent in its Load; on Mono the start keeps that from running
    ' Load twice, leaving the window made for it unowned, or stacking it among the others while it
    ' is still a top-level window (X11 errors).
    <Fact>
    Public Sub ChildWindowsKeepTheirWindowAndCloseWithoutX11Errors()
        program.Connect()
        Dim printed As New IO.StringWriter
        Dim console = System.Console.Out
        System.Console.SetOut(printed)
        Try
            ' From no open window (an earlier test may leave Configuration open).
            program.Ui(Sub() Array.ForEach(program.Main.MdiChildren, Sub(f) f.Close()))
            program.Later(Sub() program.Main.ParametersToolStripMenuItem.PerformClick())
            program.Answer(DialogResult.Yes)
            ProgramFixture.WaitFor(Function() program.Ui(Function() program.Main.MdiChildren.Any(Function(f) TypeOf f Is frmParameters)))
            ' With a child maximized, each window opened from its menu opens maximized and shows the
            ' board's values; Configuration's item moves it to x 1000, where it goes when restored.
            program.Ui(Sub() ALLETO.My.MyProject.Forms.frmParameters.WindowState = FormWindowState.Maximized)
            Dim full = program.Ui(Function() ALLETO.My.MyProject.Forms.frmParameters.Bounds)
            For Each item In {program.Main.EEV_PID_ParamtetersToolStripMenuItem, program.Main.AlarmsMenu, program.Main.ConfigurationToolStripMenuItem}
                program.Ui(Sub() item.PerformClick())
            Next
            Dim configuration = program.Ui(Function() ALLETO.My.MyProject.Forms.frmConfiguration)
            Assert.Equal(full, program.Ui(Function() configuration.Bounds))
            program.Ui(Sub() program.Main.AnalogInputsToolStripMenuItem.PerformClick())
            Dim inputs = program.Ui(Function() ALLETO.My.MyProject.Forms.frmAnalogInputs)
            program.AssertShows(True, Function() obj(57).devName IsNot Nothing AndAlso inputs.AI1_Name.Text = obj(57).devName)
            ' Restored, no window is left where a maximized one stood: the MDI area shows where none is.
            program.Ui(Sub() inputs.WindowState = FormWindowState.Normal)
            Assert.Equal(New Drawing.Point(1000, 0), program.Ui(Function() configuration.Location))
            Dim area = program.Ui(Function() program.Main.Controls.OfType(Of MdiClient)().Single())
            Dim bare = program.Ui(Function() (From x In Enumerable.Range(1, 30) From y In Enumerable.Range(1, 20) Select New Drawing.Point(x * 30, y * 30)).First(Function(p) area.ClientRectangle.Contains(p) AndAlso Not program.Main.MdiChildren.Any(Function(f) f.Bounds.Contains(p))))
            program.AssertShows(area.BackColor.ToArgb(), Function() ProgramFixture.ScreenColor(area, bare).ToArgb())
            ' Maximized, minimized, maximized again from its icon and restored, a window goes back where it was.
            program.Ui(Sub() inputs.Location = New Drawing.Point(130, 130))
            For Each state In {FormWindowState.Maximized, FormWindowState.Minimized, FormWindowState.Maximized, FormWindowState.Normal}
                program.Ui(Sub() inputs.WindowState = state)
            Next
            Assert.Equal(New Drawing.Point(130, 130), program.Ui(Function() inputs.Location))
            program.Ui(Sub()
                           For Each child In program.Main.MdiChildren
                               Assert.True(child.IsHandleCreated, child.Name & " lost its window")
                               child.Close()
                           Next
                       End Sub)
            ' Xlib reports an error when the UI thread next reads the display.
            Thread.Sleep(500)
        Finally
            System.Console.SetOut(console)
        End Try
        Assert.DoesNotContain("X11 Error", printed.ToString())
    End Sub

    ' The EEV PID window writes its values on the control's MouseUp, which Mono's arrows keep, and the
    ' arrows take the focus first, as on the framework.
    <Fact>
    Public Sub SpinnerArrowClickReachesTheBoard()
        program.Connect()
        program.Ui(Sub() program.Main.EEV_PID_ParamtetersToolStripMenuItem.PerformClick())
        Dim eev = program.Ui(Function() ALLETO.My.MyProject.Forms.frmEEVParameters)
        ProgramFixture.WaitFor(Function() program.Ui(Function() eev.Visible AndAlso eev.EEV1_I.Value = eepromparameters(133)))
        Dim before = program.Ui(Function() eepromparameters(133))
        Dim p = program.Ui(Function() eepromparameters(132))
        Try
            ' 995 typed into EEV1 P (Maximum 60) first, key by key: the arrow takes the focus, so that box is clamped.
            program.Ui(Sub()
                           eev.EEV1_P.Focus()
                           For Each typed In {"9", "99", "995"}
                               eev.EEV1_P.Controls.OfType(Of TextBox)().Single().Text = typed
                           Next
                       End Sub)
            ' A press and a release on the upper arrow, posted to the spinner as the mouse sends them;
            ' the window writes its values and reads them back.
            program.WaitForReadBack(Sub()
                                        Dim spinner = eev.EEV1_I.Controls.Cast(Of Control)().First(Function(c) Not TypeOf c Is TextBox)
                                        program.Post(spinner, &H201, 1, &H20002)
                                        program.Post(spinner, &H202, 0, &H20002)
                                    End Sub)
            ' On its next update the window shows the value read back.
            ProgramFixture.WaitFor(Function() program.Ui(Function() CInt(GetType(frmEEVParameters).GetField("OldParameterChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(eev)) = ParameterChanged))
            Assert.Equal(CStr(before + 1), program.Ui(Function() eev.EEV1_I.Text))
            Assert.Equal(60, CInt(program.Ui(Function() eepromparameters(132))))
        Finally
            program.SetParameter(132, p)
            program.SetParameter(133, before)
            program.Ui(Sub() eev.Close())
        End Try
    End Sub
End Class
