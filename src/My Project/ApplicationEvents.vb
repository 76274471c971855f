Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Mono never raises SerialPort.DataReceived (bytes arrive, the event doesn't), so on Mono
        ''' the start attaches a poller to the main window's SerialPort1: a background thread that
        ''' raises the port's own DataReceived event, and so the form's receive engine, whenever
        ''' bytes are waiting, as the framework does on a thread-pool thread.
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If Type.GetType("Mono.Runtime") Is Nothing Then Return
            Dim poller As New System.Threading.Thread(AddressOf PollSerialPort)
            poller.IsBackground = True
            poller.Start()
        End Sub

        Private Sub PollSerialPort()
            Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            Dim raise = GetType(IO.Ports.SerialPort).GetMethod("OnDataReceived", flags, Nothing, {GetType(IO.Ports.SerialDataReceivedEventArgs)}, Nothing)
            Dim args = Activator.CreateInstance(GetType(IO.Ports.SerialDataReceivedEventArgs), flags, Nothing, New Object() {IO.Ports.SerialData.Chars}, Nothing)
            Do
                System.Threading.Thread.Sleep(5)
                Dim main = TryCast(MainForm, frmJALNODEXMain)
                If main Is Nothing Then Continue Do
                Try
                    If main.SerialPort1.IsOpen AndAlso main.SerialPort1.BytesToRead > 0 Then
                        raise.Invoke(main.SerialPort1, New Object() {args})
                    End If
                Catch ex As Exception When TypeOf If(ex.InnerException, ex) Is InvalidOperationException OrElse TypeOf If(ex.InnerException, ex) Is IO.IOException
                    ' The port was closed between the check and the read; the next round sees it.
                End Try
            Loop
        End Sub
    End Class
End Namespace
