' Starts the GEN2 board stand-in on a pseudo-terminal and the program through its own start, once
' for the whole run, on one UI thread. Tests act on the windows through Ui and wait with WaitFor.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class

Public Class ProgramFixture
    Implements IDisposable

    Public ReadOnly Folder As String = AppDomain.CurrentDomain.BaseDirectory
    Public Board As Process
    Public Main As frmJALNODEXMain

    Public Sub New()
        Environment.CurrentDirectory = Folder
        StartBoard()
        Dim ui As New Thread(Sub()
                                 AddHandler Application.Idle, Sub() If Main Is Nothing Then Main = Application.OpenForms.OfType(Of frmJALNODEXMain).FirstOrDefault()
                                 Dim app As New ALLETO.My.MyApplication()
                                 app.Run(New String() {})
                             End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        WaitFor(Function() Main IsNot Nothing, 60)
    End Sub

    ''' <summary>Starts the board stand-in as the README does and waits until its port is linked.</summary>
    Public Sub StartBoard()
        Dim exe = IO.Path.GetFullPath(IO.Path.Combine(Folder, "..", "..", "..", "..", "..", "stubs", "Gen2Board", "bin", "Debug", "net48", "Gen2Board.exe"))
        Dim info As New ProcessStartInfo("mono", """" & exe & """ --dir """ & Folder & """ --com 5") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardInput = True}
        Board = Process.Start(info)
        Do
            Dim line = Board.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New InvalidOperationException("the board stand-in did not start")
            If line.StartsWith("READY") Then Exit Do
        Loop
    End Sub

    Public Sub StopBoard()
        Signal("TERM")
        Board.WaitForExit(10000)
    End Sub

    Public Sub Signal(ByVal name As String)
        Process.Start("kill", "-" & name & " " & Board.Id).WaitForExit()
    End Sub

    ''' <summary>Runs on the UI thread; a UI thread that doesn't answer in a minute fails the test.</summary>
    Public Sub Ui(ByVal action As Action)
        Ui(Function()
               action()
               Return True
           End Function)
    End Sub

    Public Function Ui(Of T)(ByVal getter As Func(Of T)) As T
        Dim pending = Main.BeginInvoke(getter)
        If Not pending.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("the UI thread does not answer")
        Return CType(Main.EndInvoke(pending), T)
    End Function

    Public Shared Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim limit = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > limit Then Throw New TimeoutException("condition not met in " & seconds & " s")
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>Asserts the value a window shows, once it has had time to show the expected one.</summary>
    Public Sub AssertShows(Of T)(ByVal expected As T, ByVal shown As Func(Of T), Optional ByVal seconds As Integer = 20)
        Dim limit = DateTime.Now.AddSeconds(seconds)
        Do Until Equals(Ui(shown), expected) OrElse DateTime.Now > limit
            Thread.Sleep(50)
        Loop
        Assert.Equal(expected, Ui(shown))
    End Sub

    ''' <summary>Clicks Connect unless the program is online, and waits for the parameters and until the board reports READY_FOR_PC_APP to the window.</summary>
    Public Sub Connect()
        If Ui(Function() Main.ConnectButton.Text) = "Connect" Then
            WaitFor(Function() IO.File.Exists(IO.Path.Combine(Folder, "COM5.pnp")))
            Ui(Sub() Main.ConnectButton.PerformClick())
        End If
        WaitFor(Function() Ui(Function() Main.OnLineLabel.Text.Contains("ONLINE")) AndAlso sizeofparameters > 0, 30)
        WaitFor(Function() Ui(Function() Main.ManualOverrideButton.Enabled), 30)
    End Sub

    ''' <summary>Clicks Disconnect if the program is online, and waits until the port is closed.</summary>
    Public Sub Disconnect()
        If Ui(Function() Main.ConnectButton.Text) = "Disconnect" Then Ui(Sub() Main.ConnectButton.PerformClick())
        WaitFor(Function() Not Main.SerialPort1.IsOpen)
    End Sub

    ''' <summary>Answers the next message box the program shows, not answered yet (several may follow each other), with the given button, and waits until it has closed.</summary>
    Public Sub Answer(ByVal result As DialogResult, Optional ByVal seconds As Integer = 20)
        Dim answered As Form = Nothing
        WaitFor(Function() Ui(Function()
                                  For Each form As Form In Application.OpenForms
                                      If form.Modal AndAlso form.GetType().Name = "MessageBoxForm" AndAlso form.DialogResult = DialogResult.None Then
                                          form.DialogResult = result
                                          answered = form
                                          Return True
                                      End If
                                  Next
                                  Return False
                              End Function), seconds)
        WaitFor(Function() Ui(Function() Not answered.Visible))
    End Sub

    ''' <summary>Runs an action on the UI thread without waiting, for one that shows a modal box.</summary>
    Public Sub Later(ByVal action As Action)
        Main.BeginInvoke(action)
    End Sub

    ''' <summary>Clicks a control as the user does (it must be enabled; a check box toggles first); on the UI thread.</summary>
    Public Sub Click(ByVal c As Control)
        Assert.True(c.Enabled, c.Name & " is not enabled")
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Posts a window message to a control, as the program's input arrives; on the UI thread.</summary>
    Public Sub Post(ByVal c As Control, ByVal message As Integer, ByVal wParam As Integer, ByVal lParam As Integer)
        Dim msg = GetType(Control).Assembly.GetType("System.Windows.Forms.Msg")
        Dim post = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing)
        post.Invoke(Nothing, {c.Handle, [Enum].ToObject(msg, message), New IntPtr(wParam), New IntPtr(lParam)})
    End Sub

    ''' <summary>Clicks a control (at its middle unless a point is given) through the X server, as the mouse does, and gives the program a second to take the click.</summary>
    Public Sub UserClick(ByVal c As Control, Optional ByVal at As Drawing.Point? = Nothing)
        Dim p = Ui(Function() ScreenPoint(c, at))
        Process.Start("xdotool", "mousemove " & p.X & " " & p.Y & " click 1").WaitForExit()
        Thread.Sleep(1000)
    End Sub

    ''' <summary>Types into a box (or, not typed, puts the text there) and presses Enter, which sends it; on the UI thread.</summary>
    Public Sub Enter(ByVal box As TextBox, ByVal text As String, Optional ByVal typed As Boolean = True)
        If Main.ActiveMdiChild IsNot box.FindForm() Then box.FindForm().Activate()
        box.Focus()
        box.Text = text
        box.Modified = typed
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ''' <summary>Runs an action on the UI thread and returns the commands it queued for the board.</summary>
    Public Function Sent(ByVal action As Action) As String()
        Return Ui(Function()
                      Dim start = head
                      action()
                      Return Queued(start)
                  End Function)
    End Function

    ''' <summary>The commands queued for the board since the queue's head stood at start.</summary>
    Public Function Queued(ByVal start As Integer) As String()
        Dim texts = CType(GetType(frmJALNODEXMain).Assembly.GetType("ALLETO.Module2").GetField("ComdTexts", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), String())
        Return Enumerable.Range(0, (head - start + texts.Length) Mod texts.Length).Select(Function(k) texts((start + k) Mod texts.Length)).ToArray()
    End Function

    Public Sub ManualOverride(ByVal isOn As Boolean)
        Ui(Sub() If Main.ManualOverrideButton.Checked <> isOn Then Click(Main.ManualOverrideButton))
    End Sub

    ''' <summary>Clicks an A_ box to manual and waits until the board and the box show it out of service.</summary>
    Public Sub Override(ByVal i As Integer, ByVal a As Func(Of CheckBox))
        Ui(Sub() Click(a()))
        WaitFor(Function() IsOutOfService(i) AndAlso Ui(Function() Not a().Checked))
    End Sub

    ''' <summary>Runs an action on the UI thread and waits for the parameter read-back that follows it (RP raises ParameterChanged).</summary>
    Public Sub WaitForReadBack(ByVal action As Action)
        Dim before = ParameterChanged
        Ui(action)
        WaitFor(Function() ParameterChanged <> before AndAlso head = tail AndAlso Not HoldPoll)
    End Sub

    ''' <summary>Writes a parameter as the program does and waits until it has been read back.</summary>
    Public Sub SetParameter(ByVal i As Integer, ByVal v As UShort)
        WaitForReadBack(Sub()
                            ChangeParameterValue(i, v)
                            SendReadParameters()
                        End Sub)
    End Sub

    ''' <summary>Waits until the command queue is empty and no write or read is pending.</summary>
    Public Sub Idle()
        WaitFor(Function() Ui(Function() head = tail AndAlso Not HoldPoll), 60)
    End Sub

    ''' <summary>
    ''' The board's parameters, read afresh: the local copy of i is first spoiled, so a value
    ''' that still shows afterwards came back from the board.
    ''' </summary>
    Public Function BoardParameters(Optional ByVal spoil As Integer = -1) As UShort()
        Idle()
        Dim moved = Ui(Function()
                           If spoil >= 0 Then eepromparameters(spoil) = eepromparameters(spoil) Xor &H5A5AUS
                           SendReadParameters()
                           Return ParameterChanged
                       End Function)
        WaitFor(Function() ParameterChanged <> moved, 30)
        Return Ui(Function() CType(eepromparameters.Clone(), UShort()))
    End Function

    ''' <summary>Writes back every parameter that differs from before, and checks the board holds them.</summary>
    Public Sub RestoreParameters(ByVal before As UShort())
        Dim now = BoardParameters()
        Ui(Sub()
               For i = 0 To sizeofparameters - 1
                   If now(i) <> before(i) Then ChangeParameterValue(i, before(i))
               Next
           End Sub)
        Assert.Equal(before.Take(sizeofparameters), BoardParameters().Take(sizeofparameters))
    End Sub

    ''' <summary>The colour on the screen at a point of a control, by default its middle.</summary>
    Public Shared Function ScreenColor(ByVal c As Control, Optional ByVal at As Drawing.Point? = Nothing) As Drawing.Color
        Using bmp As New Drawing.Bitmap(1, 1), g = Drawing.Graphics.FromImage(bmp)
            g.CopyFromScreen(ScreenPoint(c, at), Drawing.Point.Empty, New Drawing.Size(1, 1))
            Return bmp.GetPixel(0, 0)
        End Using
    End Function

    ''' <summary>A point of a control on the screen, by default its middle.</summary>
    Private Shared Function ScreenPoint(ByVal c As Control, ByVal at As Drawing.Point?) As Drawing.Point
        Return c.PointToScreen(If(at, New Drawing.Point(c.Width \ 2, c.Height \ 2)))
    End Function

    Public Shared Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each d In AllControls(c)
                Yield d
            Next
        Next
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        StopBoard()
    End Sub
End Class
