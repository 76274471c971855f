Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' On Mono the start sets right two things Mono does differently from the framework: closed
        ''' child windows (DisposedWindowFilter) and the serial port's DataReceived (PollSerialPort).
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If Type.GetType("Mono.Runtime") Is Nothing Then Return
            System.Windows.Forms.Application.AddMessageFilter(New DisposedWindowFilter)
            Dim poller As New System.Threading.Thread(AddressOf PollSerialPort)
            poller.IsBackground = True
            poller.Start()
        End Sub

        ''' <summary>
        ''' Mono never raises SerialPort.DataReceived (bytes arrive, the event doesn't), so this
        ''' background thread raises the main window's SerialPort1 DataReceived event, and so the
        ''' form's receive engine, whenever bytes are waiting, as the framework does on a thread-pool
        ''' thread.
        ''' </summary>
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

        ''' <summary>
        ''' Every child window sets its MdiParent in its Load, after its handle exists. Mono then makes
        ''' a second native window and loses track of it: once the form is closed, that window keeps
        ''' asking the disposed form to paint, which throws and stalls the program. This filter
        ''' destroys a native window whose form is disposed, as the framework would have.
        ''' </summary>
        Private Class DisposedWindowFilter
            Implements IMessageFilter

            Private ReadOnly destroyWindow As Reflection.MethodInfo = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethod("DestroyWindow", Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)

            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                Dim target = Control.FromHandle(m.HWnd)
                If target Is Nothing OrElse Not target.IsDisposed Then Return False
                destroyWindow.Invoke(Nothing, New Object() {m.HWnd})
                Return True
            End Function
        End Class
    End Class
End Namespace
