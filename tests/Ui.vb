<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one thread of its own, as the program runs on its UI thread: VB's default
''' form instances are kept per thread, so every test sees the same Form6 that the screens read.
''' </summary>
Friend Module Ui
    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private ReadOnly uiThread As Threading.Thread = StartLoop()

    Private Function StartLoop() As Threading.Thread
        Dim t As New Threading.Thread(Sub()
                                For Each item In work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Shows the menu, so that its Load sets the language flags, runs the body and then closes every
    ''' screen that it left open.
    ''' </summary>
    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New Threading.ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             Menu.Show()
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                 If open IsNot Menu Then open.Close()
                             Next
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The program's default form instances, as the menu and the screens reach them.</summary>
    ReadOnly Property Forms As Global.TotalColor.My.MyProject.MyForms
        Get
            Return Global.TotalColor.My.MyProject.Forms
        End Get
    End Property

    ReadOnly Property Menu As Global.TotalColor.Form6
        Get
            Return Forms.Form6
        End Get
    End Property

    ''' <summary>Shows a screen's default instance as a plain window and returns it.</summary>
    Function Open(Of T As Form)(screen As T) As T
        screen.Show()
        Return screen
    End Function

    ''' <summary>Raises a control's event through its protected On method, so the form's handler runs.</summary>
    Sub Raise(control As Control, name As String, Optional args As EventArgs = Nothing)
        If args Is Nothing AndAlso name.StartsWith("OnMouse") Then args = New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>The text of a message box: Mono's keeps it in a field of its own, not in a control.</summary>
    Function MessageText(box As Form) As String
        Dim fields = box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly)
        Return String.Join(" ", fields.Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(box)))
    End Function

    ''' <summary>
    ''' Runs an action that opens modal windows (a dialog or message boxes). Each window that opens
    ''' meanwhile is passed to look while it is shown, then closed. Returns them in order.
    ''' </summary>
    Function Modals(action As Action, Optional look As Action(Of Form) = Nothing) As List(Of Form)
        Dim seen As New List(Of Form)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Using timer As New System.Windows.Forms.Timer() With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each shown In Application.OpenForms.Cast(Of Form)().ToList()
                                           If Not before.Contains(shown) AndAlso shown.Visible AndAlso Not seen.Contains(shown) Then
                                               seen.Add(shown)
                                               If look IsNot Nothing Then look(shown)
                                               shown.Close()
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return seen
    End Function
End Module
