Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a Data.mdb made from src/Data.sql, where the program looks for it: beside the
''' running executable, here the SDK's test host.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private ReadOnly DataFile As String = IO.Path.Combine(Application.StartupPath, "Data.mdb")
    ''' <summary>The text of each message box answered so far.</summary>
    Protected ReadOnly Shown As New List(Of String)
    Private ReadOnly Steps As New Queue(Of Tuple(Of Func(Of Boolean), Action))
    Private WithEvents Ticker As New Timer With {.Interval = 20}
    Private Deadline As Date
    Private Pending As Boolean
    Private Window As GongZiForm

    Protected Sub New()
        IO.File.Delete(DataFile)
        Given(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data.sql")))
    End Sub

    ''' <summary>Runs SQL on Data.mdb before the program opens it.</summary>
    Protected Sub Given(ByVal sql As String)
        Using db As New SqliteConnection("Data Source=" & DataFile), command As SqliteCommand = db.CreateCommand()
            db.Open()
            command.CommandText = sql
            command.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The main window as the program's start shows it.</summary>
    Protected Function MainWindow() As GongZiForm
        Window = Program.Forms.GongZiForm
        Window.Show()
        Return Window
    End Function

    ''' <summary>
    ''' Runs the action, and meanwhile each step in turn once it is ready, from the message loop of
    ''' whatever modal window is open then.
    ''' </summary>
    Protected Sub Run(ByVal action As Action, ByVal ParamArray later() As Tuple(Of Func(Of Boolean), Action))
        For Each one In later
            Steps.Enqueue(one)
        Next
        Deadline = Now.AddSeconds(20)
        Ticker.Start()
        action()
        Ticker.Stop()
        Assert.Empty(Steps)
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        ' Mono runs no tick while one is running, so a step runs from the message queue, where it
        ' may open a modal window of its own, whose loop runs the next steps.
        If Not Pending AndAlso Steps.Count > 0 AndAlso Steps.Peek().Item1.Invoke() Then
            Dim act As Action = Steps.Dequeue().Item2
            Pending = True
            Application.OpenForms(0).BeginInvoke(Sub()
                                                     Pending = False
                                                     act()
                                                 End Sub)
        End If
        If Now > Deadline Then
            ' A step that never came: close what is open so that the test fails instead of hanging.
            Steps.Clear()
            For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If form.Modal Then form.Close()
            Next
        End If
    End Sub

    Private Shared Function MessageBoxShown() As Form
        Return Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.GetType().Name = "MessageBoxForm" AndAlso form.Visible)
    End Function

    ''' <summary>A step that answers the message box shown and keeps its text.</summary>
    Protected Function Answer(ByVal result As DialogResult) As Tuple(Of Func(Of Boolean), Action)
        Return Tuple.Create(Of Func(Of Boolean), Action)(
            Function() MessageBoxShown() IsNot Nothing,
            Sub()
                Dim box As Form = MessageBoxShown()
                Shown.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                box.DialogResult = result
            End Sub)
    End Function

    ''' <summary>A step that acts on a window once it is shown on top.</summary>
    Protected Function OnShown(ByVal window As Form, ByVal act As Action) As Tuple(Of Func(Of Boolean), Action)
        Return Tuple.Create(Of Func(Of Boolean), Action)(Function() Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(form) form.Visible) Is window, act)
    End Function

    ''' <summary>Raises a control's event as Windows Forms does, through its protected On… method.</summary>
    Protected Shared Function Raise(ByVal control As Control, ByVal method As String, ByVal ParamArray args() As Object) As Object
        Return control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, args)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the main window runs Disconnect, which lets go of Data.mdb.
        If Window IsNot Nothing Then Window.Close()
        If Conn IsNot Nothing Then Disconnect()
        Program.Forms.GongZiForm = Nothing
        Program.Forms.PassWordForm = Nothing
        Program.Forms.XiuGaiMiMaForm = Nothing
        Program.Forms.BiaoZhunForm = Nothing
        Program.Forms.AboutForm = Nothing
        IO.File.Delete(DataFile)
    End Sub
End Class
