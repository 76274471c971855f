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
        Process.Start("kill", "-TERM " & Board.Id).WaitForExit()
        Board.WaitForExit(10000)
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

    ''' <summary>Clicks Connect unless the program is online, and waits for the parameters.</summary>
    Public Sub Connect()
        If Ui(Function() Main.ConnectButton.Text) = "Connect" Then
            WaitFor(Function() IO.File.Exists(IO.Path.Combine(Folder, "COM5.pnp")))
            Ui(Sub() Main.ConnectButton.PerformClick())
        End If
        WaitFor(Function() Ui(Function() Main.OnLineLabel.Text.Contains("ONLINE")) AndAlso sizeofparameters > 0, 30)
    End Sub

    ''' <summary>Clicks Disconnect if the program is online, and waits until the port is closed.</summary>
    Public Sub Disconnect()
        If Ui(Function() Main.ConnectButton.Text) = "Disconnect" Then Ui(Sub() Main.ConnectButton.PerformClick())
        WaitFor(Function() Not Main.SerialPort1.IsOpen)
    End Sub

    ''' <summary>Answers the message box that the program shows, with the given button.</summary>
    Public Sub Answer(ByVal result As DialogResult)
        WaitFor(Function() Ui(Function()
                                  For Each form As Form In Application.OpenForms
                                      If form.Modal AndAlso form.GetType().Name = "MessageBoxForm" Then
                                          form.DialogResult = result
                                          Return True
                                      End If
                                  Next
                                  Return False
                              End Function))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        StopBoard()
    End Sub
End Class
