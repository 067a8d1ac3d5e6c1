' The windows and their dialogs are shared by the whole process, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The program's own Sub Main, run on an STA thread of the test process.</summary>
Public Class RunningApp
    Implements IDisposable

    Public ReadOnly Thread As New Thread(Sub() GetType(formLogin).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))

    Public Sub New()
        Thread.SetApartmentState(ApartmentState.STA)
        Thread.Start()
    End Sub

    Public Shared Sub WaitUntil(condition As Func(Of Boolean))
        Dim clock = Stopwatch.StartNew()
        Do Until condition()
            If clock.Elapsed.TotalSeconds > 30 Then Throw New TimeoutException()
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>The open windows of the process, read again when they change under the reader.</summary>
    Public Shared Function Forms() As Form()
        Do
            Try
                Return Application.OpenForms.Cast(Of Form).ToArray()
            Catch ex As InvalidOperationException
            End Try
        Loop
    End Function

    ''' <summary>The open window with this title, once calls to it go to the program's thread: Mono runs
    ''' them on the caller's own thread while it is still creating the window.</summary>
    Public Shared Function OpenForm(title As String) As Form
        Return Forms().FirstOrDefault(Function(f) f.Text = title AndAlso f.IsHandleCreated AndAlso f.InvokeRequired)
    End Function

    Public Shared Function WaitForm(title As String) As Form
        Dim found As Form = Nothing
        WaitUntil(Function()
                      found = OpenForm(title)
                      Return found IsNot Nothing
                  End Function)
        Return found
    End Function

    ''' <summary>Reads or does something on the program's thread, given a control of the form.</summary>
    Public Shared Function Ui(Of T)(form As Form, read As Func(Of Form, T)) As T
        Dim pending = form.BeginInvoke(read, form)
        If Not pending.AsyncWaitHandle.WaitOne(30000) Then Throw New TimeoutException() ' the program's thread has ended or hangs
        Return CType(form.EndInvoke(pending), T)
    End Function

    Public Shared Sub Ui(form As Form, action As Action(Of Form))
        Ui(form, Function(f)
                     action(f)
                     Return True
                 End Function)
    End Sub

    Public Shared Function Find(form As Form, name As String) As Control
        Return Ui(form, Function(f) f.Controls.Find(name, True)(0))
    End Function

    ''' <summary>Raises a protected event method such as OnMouseEnter, as Windows Forms does.</summary>
    Public Shared Function Raise(control As Control, method As String, args As EventArgs) As IAsyncResult
        Dim raiser = GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return control.BeginInvoke(Sub() raiser.Invoke(control, {args}))
    End Function

    ''' <summary>Clicks a button without waiting, since the click may open a modal dialog.</summary>
    Public Shared Function Click(form As Form, name As String) As IAsyncResult
        Return form.BeginInvoke(Sub() CType(form.Controls.Find(name, True)(0), Button).PerformClick())
    End Function

    ''' <summary>Waits for the message box that an action opens, answers it, waits for the action to end
    ''' and returns the message.</summary>
    Public Shared Function Answer(action As IAsyncResult, title As String, Optional result As DialogResult = DialogResult.OK) As String
        Dim box = WaitForm(title)
        ' Mono draws a message box's text itself and keeps it in this field.
        Dim text = Ui(box, Function(f) f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
        Ui(box, Sub(f) f.DialogResult = result)
        If Not action.AsyncWaitHandle.WaitOne(30000) Then Throw New TimeoutException()
        Return CStr(text)
    End Function

    Public Shared Function TypeCredentials(user As String, password As String) As Form
        Dim login = WaitForm("JalmeTia ERP Login")
        Ui(login, Sub(f) f.Controls.Find("textboxUser", True)(0).Text = user)
        Ui(login, Sub(f) f.Controls.Find("textboxPassword", True)(0).Text = password)
        Return login
    End Function

    Public Shared Function LogIn() As Form
        Click(TypeCredentials("training", "training"), "buttonLogin")
        Return WaitForm("JalmeTia ERP")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open In Forms()
            open.BeginInvoke(Sub() open.Close())
        Next
        WaitUntil(Function() Not Thread.IsAlive AndAlso Forms().Length = 0)
        ' A round trip to the X server sends it the closed windows' last requests, which Mono leaves
        ' queued once their thread has ended.
        Dim pointer = Cursor.Position
    End Sub
End Class

''' <summary>The built program started as its users start it, with a switch, and driven with xdotool.</summary>
Public Class StartedProgram
    Implements IDisposable

    Public Shared ReadOnly Settings As String = Path.Combine(Path.GetDirectoryName(GetType(formLogin).Assembly.Location), "data", "settings.xml")
    Public ReadOnly Process As Process

    Public Sub New(switch As String)
        Dim start As New ProcessStartInfo("mono", """" & GetType(formLogin).Assembly.Location & """ " & switch) With {.UseShellExecute = False}
        start.EnvironmentVariables("MONO_IOMAP") = "all"
        Process = Process.Start(start)
    End Sub

    Public Shared Function Xdotool(arguments As String) As String
        Dim start As New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using run = Process.Start(start)
            Dim output = run.StandardOutput.ReadToEnd()
            run.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ''' <summary>Waits for a window with this title, other than the one given, and returns its id.</summary>
    Public Shared Function Window(title As String, Optional other As String = "") As String
        Dim id = ""
        RunningApp.WaitUntil(Function()
                                 id = Xdotool("search --onlyvisible --name ""^" & title & "$""").Split(ChrW(10)).First()
                                 Return id <> "" AndAlso id <> other
                             End Function)
        Return id
    End Function

    ''' <summary>Clicks a point of the form's designer, scaled as Mono laid the window out.</summary>
    Public Shared Sub Click(window As String, design As Drawing.Size, x As Integer, y As Integer)
        Dim geometry = Xdotool("getwindowgeometry --shell " & window).Split(ChrW(10)).Select(Function(line) line.Split("="c)).ToDictionary(Function(pair) pair(0), Function(pair) CInt(pair(1)))
        Xdotool("mousemove " & (geometry("X") + x * geometry("WIDTH") \ design.Width) & " " & (geometry("Y") + y * geometry("HEIGHT") \ design.Height) & " click 1")
        Thread.Sleep(300) ' lets the click move the focus before anything is typed
    End Sub

    ''' <summary>Logs in with the keyboard, as a user does.</summary>
    Public Shared Sub LogIn()
        Click(Window("JalmeTia ERP Login"), New Drawing.Size(794, 471), 442, 198) ' user box
        Fill("training", "training")
        Xdotool("key Return")
    End Sub

    ''' <summary>Types each text and presses Tab after it.</summary>
    Public Shared Sub Fill(ParamArray texts() As String)
        For Each value In texts
            Xdotool("type " & value)
            Xdotool("key Tab")
        Next
    End Sub

    Public Shared Function Counter() As Integer
        Return CInt(Xml.Linq.XDocument.Load(Settings).Root.Element("vendor_id").Value)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Process.HasExited Then Process.Kill()
        Process.Dispose()
    End Sub
End Class
