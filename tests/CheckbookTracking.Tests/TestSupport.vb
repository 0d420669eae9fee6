Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one long-lived UI thread (the program's forms and their default instances
''' live there), gives each test a fresh copy of the default database, and answers the message
''' boxes and dialogs that the program's own handlers open.
''' </summary>
Public Module Ui

    Private invoker As Control
    ''' <summary>The program's default form instances (My.Forms, one set per thread), as its own code reaches them.</summary>
    Friend ReadOnly Property Forms As Global.CheckbookTracking.My.MyProject.MyForms
        Get
            Return Global.CheckbookTracking.My.MyProject.Forms
        End Get
    End Property
    Friend ReadOnly Property Settings As Global.CheckbookTracking.My.MySettings = Global.CheckbookTracking.My.MySettings.Default

    ''' <summary>Texts of the message boxes answered since the last Fresh().</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly answers As New Queue(Of Func(Of Form, Action))
    Private WithEvents answerTimer As Windows.Forms.Timer

    ''' <summary>Runs the action on the UI thread, with a fresh database unless told otherwise.</summary>
    Public Sub Run(action As Action, Optional freshDatabase As Boolean = True)
        If invoker Is Nothing Then
            ' Mono may run ClassCon's initializer as soon as a method naming it is compiled, so the
            ' program's folder gets its database first, as My.MyApplication gives it one.
            WriteDefaultDatabase(AppDomain.CurrentDomain.BaseDirectory)
            ' FrmBank and FrmCheckBook open their icons from Application.StartupPath, which under the
            ' test run is the test host's folder.
            For Each ico As String In {"addico.ico", "editico.ico"}
                File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ico), Path.Combine(Application.StartupPath, ico), True)
            Next
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    invoker = New Control()
                                    invoker.CreateControl()
                                    answerTimer = New Windows.Forms.Timer With {.Interval = 50}
                                    ' Ready once the message loop runs, so that the first Invoke finds it.
                                    invoker.BeginInvoke(New MethodInvoker(Sub() ready.Set()))
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        invoker.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 If freshDatabase Then Fresh()
                                                 action()
                                             Catch ex As Exception
                                                 failure = ex
                                             Finally
                                                 answers.Clear()
                                                 For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                     f.Dispose()
                                                 Next
                                                 ' Default instances left hidden (closed dialogs) go too, so no test sees another's.
                                                 For Each p As PropertyInfo In Forms.GetType().GetProperties()
                                                     If GetType(Form).IsAssignableFrom(p.PropertyType) AndAlso Forms.GetType().GetField("m_" & p.Name)?.GetValue(Forms) IsNot Nothing Then p.SetValue(Forms, Nothing)
                                                 Next
                                             End Try
                                         End Sub))
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Default settings, and a new copy of the default database as the program's database.</summary>
    Public Sub Fresh()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "cbt-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        WriteDefaultDatabase(folder)
        Settings.Reset()
        Settings.str_db_path = folder
        ClassCon.sqlcon.Close()
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        ClassCon.sqlcon.Open()
        Messages.Clear()
    End Sub

    Private Sub WriteDefaultDatabase(folder As String)
        File.WriteAllBytes(Path.Combine(folder, "CheckbookTracking.mdb"), Global.CheckbookTracking.My.Resources.CheckbookTracking)
    End Sub

    ''' <summary>A System.Data.OleDb object of the program (the stand-in), which the tests cannot name.</summary>
    Public Function OleDb(typeName As String, ParamArray args As Object()) As Object
        Return Activator.CreateInstance(ClassCon.sqlcon.GetType().Assembly.GetType("System.Data.OleDb." & typeName), args)
    End Function

    ''' <summary>Clicks the button of the next message box that gives this result.</summary>
    Public Sub AnswerMessage(result As DialogResult)
        answers.Enqueue(Function(f As Form)
                            If Not f.GetType().Name.Contains("MessageBox") Then Return Nothing
                            Return Sub()
                                       Messages.Add(CStr(f.GetType().GetProperty("UIAMessage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                       Dim button As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = result)
                                       If button Is Nothing Then f.DialogResult = result Else button.PerformClick()
                                   End Sub
                        End Function)
        answerTimer.Start()
    End Sub

    ''' <summary>Runs the handler on the next open form of type T (a dialog the code shows).</summary>
    Public Sub AnswerDialog(Of T As Form)(handler As Action(Of T))
        answers.Enqueue(Function(f As Form) If(TypeOf f Is T AndAlso f.Visible, Sub() handler(DirectCast(f, T)), Nothing))
        answerTimer.Start()
    End Sub

    ''' <summary>The answer is taken off the queue before it acts, so that a message box it opens gets the next one.</summary>
    Private Sub answerTimer_Tick(sender As Object, e As EventArgs) Handles answerTimer.Tick
        If answers.Count = 0 Then answerTimer.Stop() : Return
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            Dim act As Action = answers.Peek()(f)
            If act IsNot Nothing Then answers.Dequeue() : act() : Return
        Next
    End Sub

End Module
