Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports ApiServer

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh API stand-in on a free loopback port with a new data file, and GLobalData pointed at
''' it the way the program's start does.
''' </summary>
Public Class Api
    Implements IDisposable

    Public ReadOnly Host As ApiHost
    Public ReadOnly Root As String
    Public ReadOnly Folder As String

    Public Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Folder = Path.Combine(Path.GetTempPath(), "valdezo-tests", Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Host = New ApiHost(port, Path.Combine(Folder, "data.json"))
        Host.Start()
        Root = "http://127.0.0.1:" & port
        ValdeZo.My.MyApplication.UseApiRoot(Root)
    End Sub

    ''' <summary>Rows of a table of the stand-in's data.</summary>
    Public Function Rows(table As String) As List(Of JObject)
        Return Host.Store.Rows(table)
    End Function

    ''' <summary>
    ''' Logs in the way Login does, which fills GLobalData, and waits for the Dashboard it opens to
    ''' have its user, so no request of it is left to fail once the stand-in stops.
    ''' </summary>
    Public Async Function LoginAs(email As String, password As String) As Task(Of Boolean)
        Dim login As New ValdeZo.Login()
        Dim ok = Await login.LoginAsync(GLobalData.APP_API, email, password)
        If ok Then
            Dim dash = Application.OpenForms.OfType(Of ValdeZo.Dashboard)().Last()
            Await Ui.UserShown(dash)
        End If
        Return ok
    End Function

    ''' <summary>Stops the stand-in; Mono's HttpListener may block on close, so this waits 10 s at most.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim closing As New Thread(Sub() Host.Dispose()) With {.IsBackground = True}
        closing.Start()
        closing.Join(TimeSpan.FromSeconds(10))
    End Sub
End Class

''' <summary>
''' Runs a test's body on one WinForms thread with a message loop, as the program runs, so the
''' forms' awaits resume (Mono's WinForms keeps to one UI thread). Message boxes are read and
''' answered by a timer in their modal loop.
''' </summary>
Public Class Ui
    Public Shared ReadOnly Messages As New List(Of String)
    ''' <summary>The answer given to the next boxes (Yes answers a confirmation).</summary>
    Public Shared Answer As DialogResult = DialogResult.Yes
    ''' <summary>Exceptions the forms' handlers let escape.</summary>
    Public Shared ReadOnly Errors As New List(Of String)

    Private Shared uiThread As Thread
    Private Shared uiContext As SynchronizationContext

    Private Shared Sub EnsureThread()
        If uiThread IsNot Nothing AndAlso uiThread.IsAlive Then Return
        ' An exception a handler lets escape is noted instead of opening Mono's modal error dialog.
        AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception.Message)
        Dim ready As New ManualResetEventSlim()
        uiThread = New Thread(
            Sub()
                uiContext = New WindowsFormsSynchronizationContext()
                SynchronizationContext.SetSynchronizationContext(uiContext)
                Dim boxes As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler boxes.Tick, Sub() AnswerBoxes()
                boxes.Start()
                ready.Set()
                ' The loop runs again after a form's Application.Exit, so later tests still have it.
                Do
                    Application.Run()
                Loop
            End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        If Not ready.Wait(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("the WinForms thread did not start")
    End Sub

    Public Shared Sub Run(body As Func(Of Task), Optional seconds As Integer = 90)
        EnsureThread()
        Messages.Clear()
        Errors.Clear()
        Answer = DialogResult.Yes
        Dim err As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        uiContext.Post(Async Sub(s)
                           Try
                               Await body()
                           Catch ex As Exception
                               err = ex
                           End Try
                           ' Lets a handler's request still in flight answer here, not in the next test.
                           Await Task.Delay(300)
                           Try
                               CloseForms()
                           Finally
                               done.Set()
                           End Try
                       End Sub, Nothing)
        If Not done.Wait(TimeSpan.FromSeconds(seconds)) Then Throw New TimeoutException("the test's forms did not finish in " & seconds & " s; messages: " & String.Join(" | ", Messages) & "; errors: " & String.Join(" | ", Errors))
        If err IsNot Nothing Then Throw New Exception(err.Message & " (messages: " & String.Join(" | ", Messages) & ")", err)
    End Sub

    ''' <summary>Closes every form and drops the default instances, so the next test starts afresh.</summary>
    Private Shared Sub CloseForms()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Dim forms = ValdeZo.My.MyProject.Forms
        For Each p In forms.GetType().GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) AndAlso p.CanWrite Then p.SetValue(forms, Nothing)
        Next
    End Sub

    Private Shared Sub AnswerBoxes()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim field = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Messages.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                f.DialogResult = Answer
            End If
        Next
    End Sub

    ''' <summary>Waits, pumping the loop, until the condition holds (the forms' handlers don't return their tasks).</summary>
    Public Shared Async Function Until(condition As Func(Of Boolean), Optional seconds As Integer = 20) As Task
        Dim stopAt = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            If DateTime.Now > stopAt Then Throw New TimeoutException("condition not met; messages: " & String.Join(" | ", Messages))
            Await Task.Delay(50)
        End While
    End Function

    ''' <summary>Waits until a Dashboard shows its user's name, which its user-info request fills.</summary>
    Public Shared Function UserShown(dash As ValdeZo.Dashboard) As Task
        Return Until(Function() dash.useridLBL.Text <> "" AndAlso dash.useridLBL.Text <> "Guna2HtmlLabel1")
    End Function

    ''' <summary>The last message box's text.</summary>
    Public Shared Function LastMessage() As String
        Return If(Messages.Count = 0, Nothing, Messages(Messages.Count - 1))
    End Function
    ''' <summary>Logs in through Login's own button, presses Dashboard's ENTER and returns MainDashboard.</summary>
    Public Shared Async Function EnterMain(email As String, password As String) As Task(Of ValdeZo.MainDashboard)
        Dim login = ValdeZo.My.MyProject.Forms.Login
        login.Show()
        login.usernameLogin.Text = email
        login.passwordLogin.Text = password
        login.loginBTN.PerformClick()
        Await Until(Function() Application.OpenForms.OfType(Of ValdeZo.Dashboard)().Any())
        Dim dash = Application.OpenForms.OfType(Of ValdeZo.Dashboard)().Single()
        Await UserShown(dash)
        dash.gunaBTN2.PerformClick()
        Dim main = ValdeZo.My.MyProject.Forms.MainDashboard
        Await Until(Function() main.Visible)
        Return main
    End Function

    ''' <summary>The rows of a grid, less the new-row placeholder.</summary>
    Public Shared Function Count(grid As DataGridView) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)
    End Function

    ''' <summary>A click on a grid cell as a user's click raises it (content: a button cell's click).</summary>
    Public Shared Sub ClickCell(grid As DataGridView, row As Integer, Optional col As Integer = 1, Optional content As Boolean = False)
        Dim m = GetType(DataGridView).GetMethod(If(content, "OnCellContentClick", "OnCellClick"), BindingFlags.NonPublic Or BindingFlags.Instance)
        m.Invoke(grid, New Object() {New DataGridViewCellEventArgs(col, row)})
    End Sub
End Class
