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
    Private ReadOnly Steps As New Queue(Of Func(Of Boolean))
    Private WithEvents Ticker As New Timer With {.Interval = 20}
    Private Deadline As Date

    Protected Sub New()
        IO.File.Delete(DataFile)
        Given(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data.sql")))
        ' Disconnect leaves Conn Nothing, as the program ends after it; each test starts anew.
        Conn = Activator.CreateInstance(GetType(DATAModule).GetField("Conn").FieldType)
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
    Private Window As GongZiForm

    ''' <summary>
    ''' Runs the steps in turn, each until it returns True, from the message loop of whatever
    ''' modal window is open, then runs the action that opens it.
    ''' </summary>
    Protected Sub Run(ByVal action As Action, ByVal ParamArray later() As Func(Of Boolean))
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
        If Steps.Count > 0 AndAlso Steps.Peek()() Then Steps.Dequeue()
        If Now > Deadline Then
            ' A step that never came: close what is open so that the test fails instead of hanging.
            Steps.Clear()
            For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If form.Modal Then form.Close()
            Next
        End If
    End Sub

    ''' <summary>A step that answers the open message box and keeps its text.</summary>
    Protected Function Answer(ByVal result As DialogResult) As Func(Of Boolean)
        Return Function()
                   For Each form As Form In Application.OpenForms
                       If form.GetType().Name = "MessageBoxForm" AndAlso form.Visible Then
                           Shown.Add(form.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form))
                           form.DialogResult = result
                           Return True
                       End If
                   Next
                   Return False
               End Function
    End Function

    ''' <summary>A step that acts on a window once it is shown.</summary>
    Protected Function OnShown(ByVal window As Form, ByVal act As Action) As Func(Of Boolean)
        Return Function()
                   If Not window.Visible Then Return False
                   act()
                   Return True
               End Function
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
        IO.File.Delete(DataFile)
    End Sub
End Class
