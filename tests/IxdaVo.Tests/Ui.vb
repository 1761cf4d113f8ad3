Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once, as My.Application does, on its own UI thread, and runs test code on
''' that thread. Message boxes, input boxes and other modal dialogs that the code opens are
''' answered by a timer on the same thread: message box texts are kept in Messages.
''' </summary>
Friend Module Ui
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The button pressed on the next message boxes (OK/Yes by default).</summary>
    Public MessageAnswer As DialogResult = DialogResult.Yes
    ''' <summary>Text typed into the next input boxes.</summary>
    Public InputAnswer As String = ""
    ''' <summary>Extra handlers for modal dialogs; one returning True has dealt with the form.</summary>
    Public ReadOnly DialogHandlers As New List(Of Func(Of Form, Boolean))

    Private _marshal As Control
    Private _app As IxdaVo.My.MyApplication
    Private ReadOnly _ready As New ManualResetEvent(False)
    Private _startError As Exception

    Private Sub Start()
        SyncLock Messages
            If _marshal IsNot Nothing OrElse _startError IsNot Nothing Then Return
            StageBesideExe()
            Dim t As New Thread(AddressOf ThreadMain) With {.IsBackground = True}
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            _ready.WaitOne(60000)
            If _startError IsNot Nothing Then Throw _startError
        End SyncLock
        ' Wait until the main form has loaded.
        For i = 1 To 600
            If CBool(_marshal.Invoke(Function() MainForm IsNot Nothing AndAlso MainForm.IsHandleCreated AndAlso IxdaVo.My.MyProject.Forms.StartupForm.Visible)) Then Return
            Thread.Sleep(100)
        Next
    End Sub

    Private Sub ThreadMain()
        Try
            _app = New IxdaVo.My.MyApplication()
            AddHandler _app.Startup, Sub()
                                         _marshal = New Control()
                                         _marshal.CreateControl()
                                         Dim h = _marshal.Handle
                                         AddHandler Application.ThreadException, Sub(s, e)
                                                                                     If Not TypeOf e.Exception Is ThreadAbortException Then Messages.Add("Unhandled: " & e.Exception.ToString())
                                                                                 End Sub
                                         Application.AddMessageFilter(New DisposedWindowFilter())
                                         Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                                         AddHandler timer.Tick, AddressOf AnswerDialogs
                                         timer.Start()
                                         _ready.Set()
                                     End Sub
            _app.Run(New String() {})
        Catch ex As Exception
            _startError = ex
            _ready.Set()
        End Try
    End Sub

    ''' <summary>
    ''' The program reads its files beside the exe (Application.StartupPath), which under the test
    ''' host is the host's folder: the shipped files are copied there afresh and its folders made.
    ''' </summary>
    Private Sub StageBesideExe()
        For Each name In {"nudata.csv", "Designrep.xltx", "Designrep.xlt"}
            File.Copy(Path.Combine(AppContext.BaseDirectory, name), Path.Combine(Application.StartupPath, name), True)
        Next
        For Each folder In {"Saved_Cases", Path.Combine("UserDB", "Tubes"), Path.Combine("UserDB", "Fluids"), Path.Combine("UserDB", "U")}
            Directory.CreateDirectory(Path.Combine(Application.StartupPath, folder))
        Next
    End Sub

    ''' <summary>
    ''' Two Mono faults the shared program meets: an exception left unhandled in a UI event (the
    ''' test host aborts the UI thread when it ends) calls Application.Exit, which would end the
    ''' shared program, so such exceptions are kept in Messages; and a form whose MdiParent is set
    ''' in its Load event leaves a window behind that, once the form is closed, keeps getting paint
    ''' messages for the disposed form, so that window is destroyed.
    ''' </summary>
    Private Class DisposedWindowFilter
        Implements IMessageFilter

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Dim c = Control.FromHandle(m.HWnd)
            If c Is Nothing OrElse Not c.IsDisposed Then Return False
            Type.GetType("System.Windows.Forms.XplatUI, System.Windows.Forms").GetMethod("DestroyWindow", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, New Object() {m.HWnd})
            Return True
        End Function
    End Class

    Private _answering As Boolean
    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        If _answering Then Return
        _answering = True
        Try
            For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                If Not f.Visible OrElse Not f.Modal Then Continue For
                Dim handled = False
                For Each h In DialogHandlers.ToList()
                    If h(f) Then handled = True : Exit For
                Next
                If handled Then Continue For
                Dim typeName = f.GetType().Name
                If typeName.Contains("MessageBox") Then
                    Messages.Add(MessageText(f))
                    f.DialogResult = ButtonFor(f)
                ElseIf f.Controls.OfType(Of TextBox)().Any() AndAlso typeName.Contains("Input") Then
                    f.Controls.OfType(Of TextBox)().First().Text = InputAnswer
                    f.DialogResult = DialogResult.OK
                    Dim ok = AllControls(f).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "OK")
                    If ok IsNot Nothing Then ok.PerformClick()
                End If
            Next
        Finally
            _answering = False
        End Try
    End Sub

    ''' <summary>The answer wanted if the box offers it, else its first button's answer.</summary>
    Private Function ButtonFor(f As Form) As DialogResult
        Dim results = AllControls(f).OfType(Of Button)().Select(AddressOf ResultOf).Where(Function(r) r <> DialogResult.None).ToList()
        If results.Contains(MessageAnswer) Then Return MessageAnswer
        If MessageAnswer = DialogResult.Yes AndAlso results.Contains(DialogResult.OK) Then Return DialogResult.OK
        Return If(results.Count > 0, results(0), DialogResult.OK)
    End Function

    ''' <summary>A button's answer: its DialogResult, or the answer its text names (Mono's message box buttons set none).</summary>
    Private Function ResultOf(b As Button) As DialogResult
        Dim r As DialogResult
        If b.DialogResult = DialogResult.None AndAlso [Enum].TryParse(b.Text.Replace("&", ""), r) Then Return r
        Return b.DialogResult
    End Function

    Private Function MessageText(f As Form) As String
        For Each fi In f.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
            If fi.FieldType Is GetType(String) AndAlso fi.Name.ToLower().Contains("text") Then Return CStr(fi.GetValue(f))
        Next
        Return f.Text
    End Function

    Public Function AllControls(c As Control) As IEnumerable(Of Control)
        Dim list As New List(Of Control)
        For Each child As Control In c.Controls
            list.Add(child)
            list.AddRange(AllControls(child))
        Next
        Return list
    End Function

    ''' <summary>Runs code on the program's UI thread and hands back its result or its exception.</summary>
    Public Function Run(Of T)(f As Func(Of T)) As T
        Start()
        Dim result As T
        Dim err As Exception = Nothing
        _marshal.Invoke(New Action(Sub()
                                       Try
                                           result = f()
                                       Catch ex As Exception
                                           err = ex
                                       End Try
                                   End Sub))
        If err IsNot Nothing Then Throw New Exception("On the UI thread: " & err.Message, err)
        Return result
    End Function

    Public Sub Run(a As Action)
        Run(Function()
                a()
                Return True
            End Function)
    End Sub

    ''' <summary>The program's default form instances (My.Forms), read on the UI thread only.</summary>
    Public ReadOnly Property Forms As IxdaVo.My.MyProject.MyForms
        Get
            Return IxdaVo.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The main form My.Application runs (a protected member of the framework).</summary>
    Public ReadOnly Property MainForm As Form
        Get
            Return CType(GetType(ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(_app), Form)
        End Get
    End Property

    Public ReadOnly Property App As IxdaVo.My.MyApplication
        Get
            Start()
            Return _app
        End Get
    End Property

    ''' <summary>Lets the UI thread process pending messages for a while.</summary>
    Public Sub Pump(Optional ms As Integer = 300)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        While DateTime.Now < until
            Run(Sub() Application.DoEvents())
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Clears the kept message texts and returns those seen so far.</summary>
    Public Function TakeMessages() As List(Of String)
        Return Run(Function()
                       Dim l = Messages.ToList()
                       Messages.Clear()
                       Return l
                   End Function)
    End Function
End Module
