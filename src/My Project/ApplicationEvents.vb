Namespace My

    Partial Friend Class MyApplication

        Private Const Hidden As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Private Const Internal As Reflection.BindingFlags = Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic
        Private Shared ReadOnly WinForms As Reflection.Assembly = GetType(Control).Assembly
        Private Shared ReadOnly XplatUI As Type = WinForms.GetType("System.Windows.Forms.XplatUI")
        Private Shared ReadOnly Hwnd As Type = WinForms.GetType("System.Windows.Forms.Hwnd")

        ''' <summary>
        ''' On Mono the start sets right what Mono does differently from the framework: child windows
        ''' that become MDI children in their Load (MdiChildList), labels, spinner arrows, closing
        ''' forms and message boxes (ControlsFilter), Validate (ValidateWriter) and the serial port's
        ''' DataReceived (PollSerialPort).
        ''' </summary>
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            If Type.GetType("Mono.Runtime") Is Nothing Then Return
            GetType(MdiClient).GetField("mdi_child_list", Hidden).SetValue(frmJALNODEXMain.Controls.OfType(Of MdiClient)().Single(), New MdiChildList)
            System.Windows.Forms.Application.AddMessageFilter(New ControlsFilter)
            Console.SetOut(New ValidateWriter(Console.Out))
            Dim poller As New System.Threading.Thread(AddressOf PollSerialPort)
            poller.IsBackground = True
            poller.Start()
        End Sub

        ''' <summary>
        ''' Raises Validating and Validated on the form's active control and each container it is in, up
        ''' to the form, stopping at one that cancels, as the framework's ContainerControl.Validate does.
        ''' </summary>
        Private Shared Sub ValidateActive(form As ContainerControl)
            Dim c = form?.ActiveControl
            Do Until c Is Nothing OrElse c Is form
                If c.CausesValidation AndAlso Not CBool(GetType(ContainerControl).GetMethod("ValidateControl", Hidden).Invoke(form, {c})) Then Exit Do
                c = c.Parent
            Loop
        End Sub

        ''' <summary>
        ''' Mono never raises SerialPort.DataReceived (bytes arrive, the event doesn't), so this
        ''' background thread raises the main window's SerialPort1 DataReceived event, and so the
        ''' form's receive engine, whenever bytes are waiting, as the framework does on a thread-pool
        ''' thread.
        ''' </summary>
        Private Sub PollSerialPort()
            Dim raise = GetType(IO.Ports.SerialPort).GetMethod("OnDataReceived", Hidden, Nothing, {GetType(IO.Ports.SerialDataReceivedEventArgs)}, Nothing)
            Dim args = Activator.CreateInstance(GetType(IO.Ports.SerialDataReceivedEventArgs), Hidden, Nothing, New Object() {IO.Ports.SerialData.Chars}, Nothing)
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
        ''' form back the window made for it and destroys the old windows of its controls. While another
        ''' child is maximized, the MdiClient makes the form maximized: the new window's MapWindow then
        ''' sends no WM_SHOWWINDOW but, as the first one's is still being handled (waiting_showwindow),
        ''' waits for one that never comes, running the timers on the half-loaded form, so the list
        ''' clears that flag. Form.SetVisibleCore asks a maximized form for its handle before Shown and
        ''' so makes the third window then: its controls are moved into it and the window made for the
        ''' form is destroyed. Mono moves a maximized child that is given a place (MdiWindowManager keeps
        ''' only its size), where the framework keeps it filling the area and restores it to that place;
        ''' a child maximized from its icon first reports the icon's bounds, which are not taken for one.
        ''' </summary>
        Private Class MdiChildList
            Inherits ArrayList

            Public Overrides Function Add(value As Object) As Integer
                Dim child = CType(value, Form)
                If child.IsHandleCreated Then
                    GetType(Form).GetField("waiting_showwindow", Hidden).SetValue(child, False)
                    Dim setParent = XplatUI.GetMethod("SetParent", Internal)
                    setParent.Invoke(Nothing, {child.Handle, child.MdiParent.Controls.OfType(Of MdiClient)().Single().Handle})
                    Dim handlers = CType(GetType(ComponentModel.Component).GetProperty("Events", Hidden).GetValue(child), ComponentModel.EventHandlerList)
                    Dim load = GetType(Form).GetField("LoadEvent", Internal).GetValue(Nothing)
                    handlers.RemoveHandler(load, handlers(load))
                    Dim moved = GetType(Control).GetField("LocationChangedEvent", Internal).GetValue(Nothing)
                    AddHandler child.Disposed, Sub() handlers.RemoveHandler(moved, handlers(moved))
                    Dim manager = GetType(Form).GetField("window_manager", Hidden).GetValue(child)
                    Dim normal = manager.GetType().GetProperty("NormalBounds", Hidden)
                    Dim maximizedBounds = manager.GetType().GetProperty("MaximizedBounds", Hidden)
                    Dim iconicBounds = manager.GetType().GetProperty("IconicBounds", Hidden)
                    AddHandler child.LocationChanged,
                        Sub()
                            Dim maximized = CType(maximizedBounds.GetValue(manager), Rectangle)
                            If child.WindowState <> FormWindowState.Maximized OrElse child.Location = maximized.Location OrElse child.Bounds = CType(iconicBounds.GetValue(manager), Rectangle) Then Return
                            normal.SetValue(manager, New Rectangle(child.Location, CType(normal.GetValue(manager), Rectangle).Size))
                            child.Bounds = maximized
                        End Sub
                    Dim oldWindows = ChildWindows(child)
                    Dim recreated As IntPtr
                    AddHandler child.HandleCreated, Sub() If recreated = IntPtr.Zero Then recreated = child.Handle
                    AddHandler child.Shown,
                        Sub()
                            If child.IsDisposed Then Return
                            If Not child.IsHandleCreated Then
                                GetType(NativeWindow).GetField("window_handle", Hidden).SetValue(GetType(Control).GetField("window", Hidden).GetValue(child), recreated)
                            ElseIf child.Handle <> recreated Then
                                For Each c In child.Controls.Cast(Of Control)().Reverse().Where(Function(inner) inner.IsHandleCreated)
                                    setParent.Invoke(Nothing, {c.Handle, child.Handle})
                                Next
                                Dim orphan = Hwnd.GetMethod("ObjectFromHandle").Invoke(Nothing, {recreated})
                                Hwnd.GetField("zombie", Hidden).SetValue(orphan, True)
                                CType(GetType(NativeWindow).GetField("window_collection", Internal).GetValue(Nothing), Hashtable).Remove(recreated)
                                oldWindows = New List(Of Object) From {Hwnd.GetProperty("WholeWindow").GetValue(orphan)}
                            End If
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
                Return parent.Controls.Cast(Of Control)().Where(Function(c) c.IsHandleCreated AndAlso c.Visible).SelectMany(Function(c) ChildWindows(c).Concat({Hwnd.GetProperty("WholeWindow").GetValue(Hwnd.GetMethod("ObjectFromHandle").Invoke(Nothing, {c.Handle}))})).ToList()
            End Function
        End Class

        ''' <summary>
        ''' A Label draws its text with StringFormatFlags.LineLimit (Label's constructor; Mono's
        ''' LabelPainter.Draw calls Graphics.DrawString), so a line taller than the space inside the
        ''' label draws nothing where the framework draws it clipped: the filter clears LineLimit on a
        ''' label when a message for it comes. A NumericUpDown's arrows (UpDownBase's UpDownSpinner)
        ''' keep their mouse release to themselves where the framework passes it on to the control's
        ''' MouseUp, and change the value without the focus that the framework moves to the control
        ''' first (so the box left is clamped to its range): the filter focuses the control when the
        ''' arrows are pressed and raises its MouseUp when they are released. UpDownBase takes the
        ''' first TextChanged after UpdateEditText for its own (ChangingText), and none comes when the
        ''' text was already the same, so the user's next key is not taken as an edit: a key for a
        ''' NumericUpDown clears ChangingText first. A form closes through
        ''' its CloseTarget, which the filter gives it. Mono's ShowDialog turns off Enabled on every
        ''' other open form for as long as the box is open (disabled_by_showdialog), so a button's
        ''' PerformClick does nothing there, where the framework only disables their windows: the
        ''' first message of a box gives those forms their Enabled back with their windows disabled,
        ''' and its close enables the windows again. Mono hands a click on a disabled window to the
        ''' main window (Hwnd.EnabledHwnd), which then moves the focus: the filter drops mouse and key
        ''' messages for a disabled window, which the framework never sends. Mono's WmLButtonDown takes
        ''' the mouse capture after the focus has moved, so a box shown by the box left takes the
        ''' release and the capture stays, sending the next click to the same control: the capture
        ''' is released at MouseDown when no button is pressed any longer; a list (also for a press in
        ''' its text box) takes the capture again in its own MouseDown, so its press ends there as its
        ''' MouseUp does, which hands the capture to the list it opened. A list's selection that a
        ''' key or the mouse wheel changes raises no SelectionChangeCommitted (Mono raises it only on a
        ''' mouse pick): the filter raises it when a list's SelectedIndexChanged comes from a key or a
        ''' wheel step. Mono's editable list clears its SelectedIndex at any character typed, Enter
        ''' and Escape included: their characters are dropped for a list.
        ''' </summary>
        Private Class ControlsFilter
            Implements IMessageFilter

            Private ReadOnly labelFormat As Reflection.FieldInfo = GetType(Label).GetField("string_format", Hidden)
            Private ReadOnly raiseMouseUp As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseUp", Hidden)
            Private ReadOnly disabledByBox As Reflection.FieldInfo = GetType(Form).GetField("disabled_by_showdialog", Hidden)
            Private ReadOnly windowEnabled As Reflection.MethodInfo = XplatUI.GetMethod("IsEnabled", Internal)
            Private ReadOnly changingText As Reflection.PropertyInfo = GetType(UpDownBase).GetProperty("ChangingText", Hidden)
            Private ReadOnly raiseCommitted As Reflection.MethodInfo = GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Hidden)
            Private keyed As ComboBox

            Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
                Dim key = m.Msg >= &H100 AndAlso m.Msg <= &H109
                If (key OrElse m.Msg >= &H200 AndAlso m.Msg <= &H20E) AndAlso Not CBool(windowEnabled.Invoke(Nothing, {m.HWnd})) Then Return True
                Dim target = Control.FromHandle(m.HWnd)
                If m.Msg = &H102 AndAlso (CInt(m.WParam) = 13 OrElse CInt(m.WParam) = 27) AndAlso TypeOf target Is ComboBox Then Return True
                keyed = If(key OrElse m.Msg = &H20A, TryCast(target, ComboBox), Nothing)
                If keyed IsNot Nothing Then
                    RemoveHandler keyed.SelectedIndexChanged, AddressOf KeyedSelection
                    AddHandler keyed.SelectedIndexChanged, AddressOf KeyedSelection
                End If
                If TypeOf target Is Label Then
                    Dim format = CType(labelFormat.GetValue(target), StringFormat)
                    format.FormatFlags = format.FormatFlags And Not StringFormatFlags.LineLimit
                ElseIf key AndAlso TypeOf target?.Parent Is UpDownBase Then
                    changingText.SetValue(target.Parent, False)
                ElseIf (m.Msg = &H201 OrElse m.Msg = &H202) AndAlso TypeOf target?.Parent Is UpDownBase AndAlso Not TypeOf target Is TextBox Then
                    If m.Msg = &H201 Then target.Parent.Focus() Else ReleaseLeft(target.Parent)
                ElseIf TypeOf target Is Form Then
                    For Each form As Form In DisabledBy(target)
                        If form.Enabled Then Continue For
                        form.Enabled = True
                        EnableWindow(form, False)
                    Next
                    If Not TypeOf target.WindowTarget Is CloseTarget Then
                        target.WindowTarget = New CloseTarget(CType(target, Form), target.WindowTarget)
                        AddHandler CType(target, Form).FormClosed, AddressOf BoxClosed
                    End If
                ElseIf m.Msg = &H201 AndAlso target IsNot Nothing Then
                    If TypeOf target.Parent Is ComboBox Then target = target.Parent
                    RemoveHandler target.MouseDown, AddressOf Pressed
                    AddHandler target.MouseDown, AddressOf Pressed
                End If
                Return False
            End Function

            ''' <summary>Raises SelectionChangeCommitted, once, for a change of a list's selection that a key or a wheel step made.</summary>
            Private Sub KeyedSelection(list As Object, e As EventArgs)
                If list IsNot keyed Then Return
                keyed = Nothing
                raiseCommitted.Invoke(list, {e})
            End Sub

            ''' <summary>Releases the capture that a press takes once a box shown on its way has taken the release (a list's press ends as its MouseUp does).</summary>
            Private Sub Pressed(c As Object, e As MouseEventArgs)
                RemoveHandler CType(c, Control).MouseDown, AddressOf Pressed
                If Control.MouseButtons <> MouseButtons.None Then Return
                If TypeOf c Is ComboBox Then ReleaseLeft(CType(c, Control)) Else CType(c, Control).Capture = False
            End Sub

            ''' <summary>Raises a control's MouseUp for the left button, as its release does.</summary>
            Private Sub ReleaseLeft(c As Control)
                raiseMouseUp.Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
            End Sub

            ''' <summary>Enables the windows of the forms that a closed box disabled, unless another open box disabled them too.</summary>
            Private Sub BoxClosed(box As Object, e As FormClosedEventArgs)
                For Each form As Form In DisabledBy(box)
                    If Not System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Any(Function(other) other IsNot box AndAlso DisabledBy(other).Contains(form)) Then EnableWindow(form, True)
                Next
            End Sub

            Private Function DisabledBy(box As Object) As ArrayList
                Return CType(disabledByBox.GetValue(box), ArrayList)
            End Function

            Private Shared Sub EnableWindow(form As Form, enable As Boolean)
                If form.IsHandleCreated Then XplatUI.GetMethod("EnableWindow", Internal).Invoke(Nothing, {form.Handle, enable})
            End Sub
        End Class

        ''' <summary>
        ''' Mono's Form.WmClose validates every control of the form (ValidateChildren) before it raises
        ''' FormClosing, so a close raises Validating on box after box and each one sends its value;
        ''' then, when an MDI child has closed, the MdiClient removes it and the main form, whose active
        ''' control it was, selects the next one (ContainerControl.ChildControlRemoved), which validates
        ''' the closed form's active control again. The framework's WmClose validates the active control
        ''' once (Validate). The form's messages pass through this target, which on WM_CLOSE validates
        ''' the active control as the framework does and has no control of the form cause validation
        ''' while the form handles the message.
        ''' </summary>
        Private Class CloseTarget
            Implements IWindowTarget

            Private ReadOnly form As Form
            Private ReadOnly target As IWindowTarget

            Public Sub New(form As Form, target As IWindowTarget)
                Me.form = form
                Me.target = target
            End Sub

            Public Sub OnHandleChange(newHandle As IntPtr) Implements IWindowTarget.OnHandleChange
                target.OnHandleChange(newHandle)
            End Sub

            Public Sub OnMessage(ByRef m As Message) Implements IWindowTarget.OnMessage
                If m.Msg <> &H10 Then
                    target.OnMessage(m)
                    Return
                End If
                ValidateActive(form)
                Dim validating = Descendants(form).Where(Function(c) c.CausesValidation).ToList()
                validating.ForEach(Sub(c) c.CausesValidation = False)
                Try
                    target.OnMessage(m)
                Finally
                    validating.ForEach(Sub(c) c.CausesValidation = True)
                End Try
            End Sub

            Private Shared Function Descendants(parent As Control) As IEnumerable(Of Control)
                Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
            End Function
        End Class

        ''' <summary>
        ''' Mono's ContainerControl.Validate writes "ContainerControl.Validate is not yet implemented"
        ''' to the console, once (ValidateWarned), and returns True, where the framework validates the
        ''' active control (ValidateActive); the windows' key handlers call Validate on Enter so that
        ''' the focused box sends its value. The console writes through this writer, which validates
        ''' the active control of the focused control's form in place of that line and, once Validate
        ''' has returned, clears ValidateWarned, so that Validate writes the line each time (cleared
        ''' after the validation, as a message box it shows runs the posted clear before Validate
        ''' sets ValidateWarned).
        ''' </summary>
        Private Class ValidateWriter
            Inherits IO.TextWriter

            Private ReadOnly console As IO.TextWriter

            Public Sub New(console As IO.TextWriter)
                Me.console = console
            End Sub

            Public Overrides ReadOnly Property Encoding As Text.Encoding
                Get
                    Return console.Encoding
                End Get
            End Property

            Public Overrides Sub Write(value As Char)
                console.Write(value)
            End Sub

            Public Overrides Sub WriteLine(value As String)
                If value <> "ContainerControl.Validate is not yet implemented" Then
                    console.WriteLine(value)
                    Return
                End If
                ValidateActive(Control.FromHandle(CType(XplatUI.GetMethod("GetFocus", Internal).Invoke(Nothing, Nothing), IntPtr))?.FindForm())
                Threading.SynchronizationContext.Current.Post(Sub() GetType(ContainerControl).GetField("ValidateWarned", Internal).SetValue(Nothing, False), Nothing)
            End Sub
        End Class
    End Class
End Namespace
