<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts Form1 as Main does, on a backplane file of the test's own for the Wincon stand-in, and
''' reads the stand-in's DO writes from standard output.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly backplane As String = IO.Path.GetTempFileName()
    Private ReadOnly output As New IO.StringWriter()
    Private ReadOnly savedOut As IO.TextWriter = Console.Out
    Protected form As Form1

    Protected Sub WriteBackplane(ByVal ParamArray lines As String())
        IO.File.WriteAllLines(backplane, lines)
    End Sub

    Protected Sub Start(ByVal ParamArray lines As String())
        WriteBackplane(lines)
        Environment.SetEnvironmentVariable("WINCON_BACKPLANE", backplane)
        Console.SetOut(output)
        form = New Form1()
        form.Show()
        Application.DoEvents()
    End Sub

    Protected ReadOnly Property Written As String()
        Get
            Return output.ToString().Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        End Get
    End Property

    ''' <summary>Lets the form's events and timer run until the condition holds, two seconds at most.</summary>
    Protected Function WaitFor(ByVal condition As Func(Of Boolean)) As Boolean
        Dim limit As DateTime = DateTime.Now.AddSeconds(2)
        Do Until condition() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>
    ''' Once the form's own loop shows the next message box, keeps its caption and strings (the prompt
    ''' among them) and clicks its button with the reply's text.
    ''' </summary>
    Protected Function AnswerMessageBox(ByVal reply As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim poll As New Timer() With {.Interval = 50}
        AddHandler poll.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                If box Is Nothing Then Return
                poll.Dispose()
                shown.Add(box.Text)
                For Each field As Reflection.FieldInfo In box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If field.FieldType Is GetType(String) Then shown.Add(CStr(field.GetValue(box)))
                Next
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = reply).PerformClick()
            End Sub
        poll.Start()
        Return shown
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Console.SetOut(savedOut)
        If form IsNot Nothing Then form.Dispose()
        IO.File.Delete(backplane)
    End Sub
End Class
