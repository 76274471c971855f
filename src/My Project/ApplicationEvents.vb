Namespace My

    Partial Friend Class MyApplication

        Private Const Hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic

        ''' <summary>
        ''' On Mono the start sets right what Mono does differently from the framework: child windows
        ''' that become MDI children in their Load (MdiChildList), labels and spinner arrows
        ''' (ControlsFilter) and the serial port's DataReceived (PollSerialPort).
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If Type.GetType("Mono.Runtime") Is Nothing Then Return
            GetType(MdiClient).GetField("mdi_child_list", Hidden).SetValue(frmJALNODEXMain.Controls.OfType(Of MdiClient)().Single(), New MdiChildList)
            System.Windows.Forms.Application.AddMessageFilter(New ControlsFilter)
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
        ''' Every child window sets its MdiParent in its Load, after its handle exists, and Mono runs
        ''' that Load from the WM_SHOWWINDOW that XplatUIX11.CreateWindow sends while it maps the
        ''' form's first window. The MdiParent setter (Form.cs) then adds the form to the MdiClient,
        ''' which stacks that still top-level window among its children (X11 BadMatch), and calls
        ''' RecreateHandle: the first window is destroyed, and the new one, an MDI child, runs Load
        ''' again and takes in the old windows of the form's controls (Control.WmShowWindow) before
        ''' these are made anew, so they stay in it unpainted. When the first CreateWindow returns,
        ''' NativeWindow.CreateHandle stores its result, zero for the destroyed window, as the form's
        ''' handle: the new window stays mapped with no form owning it (drawn after the form hides,
        ''' painting it after it closes) and the form makes a third one at Mono's cascade place when
        ''' its handle is next asked for, losing a Location set after Show. The MdiClient adds each
        ''' child to this list first: the list puts the first window inside the MdiClient, takes
        ''' Load's handlers off once Load has run (the framework raises Load once) and Mono's MDI
        ''' handler off LocationChanged when the form is disposed (a form closed in its Load is still
        ''' sent LocationChanged, which that handler fails on); when the form is shown, it gives the
        ''' form back the window made for it and destroys the old windows of its controls.
        ''' </summary>
        Private Class MdiChildList
            Inherits ArrayList

            Private Const Internal = Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic
            Private Shared ReadOnly WinForms As Reflection.Assembly = GetType(Control).Assembly

            Public Overrides Function Add(value As Object) As Integer
                Dim child = CType(value, Form)
                If child.IsHandleCreated Then
                    WinForms.GetType("System.Windows.Forms.XplatUI").GetMethod("SetParent", Internal).Invoke(Nothing, {child.Handle, child.MdiParent.Controls.OfType(Of MdiClient)().Single().Handle})
                    Dim handlers = CType(GetType(ComponentModel.Component).GetProperty("Events", Hidden).GetValue(child), ComponentModel.EventHandlerList)
                    Dim load = GetType(Form).GetField("LoadEvent", Internal).GetValue(Nothing)
                    handlers.RemoveHandler(load, handlers(load))
                    Dim moved = GetType(Control).GetField("LocationChangedEvent", Internal).GetValue(Nothing)
                    AddHandler child.Disposed, Sub() handlers.RemoveHandler(moved, handlers(moved))
                    Dim oldWindows = ChildWindows(child)
                    Dim recreated As IntPtr
                    AddHandler child.HandleCreated, Sub() If recreated = IntPtr.Zero Then recreated = child.Handle
                    AddHandler child.Shown,
                        Sub()
                            If child.IsDisposed Then Return
                            If Not child.IsHandleCreated Then GetType(NativeWindow).GetField("window_handle", Hidden).SetValue(GetType(Control).GetField("window", Hidden).GetValue(child), recreated)
                            Dim x11 = WinForms.GetType("System.Windows.Forms.XplatUIX11")
                            For Each window In oldWindows
                                x11.GetMethod("XDestroyWindow", Internal).Invoke(Nothing, {x11.GetField("DisplayHandle", Internal).GetValue(Nothing), window})
                            Next
                        End Sub
                End If
                Return MyBase.Add(value)
            End Function

            ''' <summary>The X windows of a control's children, those inside each child before its own.</summary>
            Private Shared Function ChildWindows(parent As Control) As List(Of Object)
                Dim hwnd = WinForms.GetType("System.Windows.Forms.Hwnd")
                Return parent.Controls.Cast(Of Control)().Where(Function(c) c.IsHandleCreated AndAlso c.Visible).SelectMany(Function(c) ChildWindows(c).Concat({hwnd.GetProperty("WholeWindow").GetValue(hwnd.GetMethod("ObjectFromHandle").Invoke(Nothing, {c.Handle}))})).ToList()
            End Function
        End Class

        ''' <summary>
        ''' A Label draws its text with StringFormatFlags.LineLimit (Label's constructor; Mono's
        ''' LabelPainter.Draw calls Graphics.DrawString), so a line taller than the space inside the
        ''' label draws nothing where the framework draws it clipped: the filter clears LineLimit on a
        ''' label when a message for it comes. A NumericUpDown's arrows (UpDownBase's UpDownSpinner)
        ''' keep their mouse release to themselves where the framework passes it on to the control's
        ''' MouseUp: the filter raises that MouseUp when the arrows are released.
        ''' </summary>
        Private Class ControlsFilter
            Implements IMessageFilter

            Private ReadOnly labelFormat As Reflection.FieldInfo = GetType(Label).GetField("string_format", Hidden)
            Private ReadOnly raiseMouseUp As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseUp", Hidden)

            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                Dim target = Control.FromHandle(m.HWnd)
                If TypeOf target Is Label Then
                    Dim format = CType(labelFormat.GetValue(target), StringFormat)
                    format.FormatFlags = format.FormatFlags And Not StringFormatFlags.LineLimit
                ElseIf m.Msg = &H202 AndAlso TypeOf target?.Parent Is UpDownBase AndAlso Not TypeOf target Is TextBox Then
                    raiseMouseUp.Invoke(target.Parent, {New MouseEventArgs(MouseButtons.Left, 1, target.Left + (m.LParam.ToInt32() And &HFFFF), target.Top + (m.LParam.ToInt32() >> 16), 0)})
                End If
                Return False
            End Function
        End Class
    End Class
End Namespace
