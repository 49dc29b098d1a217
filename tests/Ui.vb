Imports System.IO
Imports System.Linq
Imports System.Reflection

''' <summary>
''' Drives the program's forms as a user does: clicks go through each control's own Click wiring,
''' and the dialogs and message boxes that open meanwhile are answered from a timer that ticks
''' inside their modal loops.
''' </summary>
Friend Module Ui

    Friend ReadOnly Folder As String = Application.StartupPath

    ''' <summary>tsuser.ini as the settings dialog writes it, in study mode with ten questions.</summary>
    Friend ReadOnly Study As String() = {"User=Ann", "Exam=0", "Mode=2", "Timer=True", "Second=90", "PauseAllowed=True",
        "PreviousButton=True", "ReviewButton=True", "PassFail=False", "Progressive=False", "ShowAns=True", "Question=10", "PassingScore=800"}

    Friend Sub Click(ByVal c As Control)
        Assert.True(c.Enabled, c.Name & " is disabled")
        Fire(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Raises a control's event (OnClick, OnMouseUp, OnDragDrop...) as a user's action does.</summary>
    Friend Sub Fire(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    Friend Function ShowMain() As frmMain
        Dim f As New frmMain
        Run(AddressOf f.Show)
        Return f
    End Function

    ''' <summary>Writes tsuser.ini: the Study settings, with any given "Key=value" in place of its own.</summary>
    Friend Sub User(ParamArray changes() As String)
        File.WriteAllLines(Path.Combine(Folder, "tsuser.ini"),
            Study.Select(Function(l) If(changes.FirstOrDefault(Function(c) c.Split("="c)(0) = l.Split("="c)(0)), l)).ToArray())
    End Sub

    ''' <summary>
    ''' Runs body; each modal form that opens meanwhile goes to the next step, in order. Returns the
    ''' caption and text of every form seen, and fails when a form is left over or a step unused.
    ''' </summary>
    Friend Function Run(ByVal body As Action, ParamArray steps() As Action(Of Form)) As List(Of String)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim texts As New List(Of String)
        Dim queue As New Queue(Of Action(Of Form))(steps)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If seen.Contains(f) OrElse Not f.Visible OrElse Not f.Modal Then Continue For
                    seen.Add(f)
                    texts.Add(f.Text & ": " & MessageText(f))
                    Dim form As Form = f
                    Dim stepToRun As Action(Of Form) = If(queue.Count = 0, Nothing, queue.Dequeue())
                    ' Posted, so that a dialog the step opens runs its own loop with this timer free.
                    form.BeginInvoke(New MethodInvoker(
                        Sub()
                            Try
                                If stepToRun Is Nothing Then Throw New InvalidOperationException("Unexpected form: " & form.Text & ": " & MessageText(form))
                                stepToRun(form)
                            Catch ex As Exception
                                If failure Is Nothing Then failure = ex
                                form.Close()
                            End Try
                        End Sub))
                Next
            End Sub
        timer.Start()
        Try
            body()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("A dialog step failed; forms seen: " & String.Join(" | ", texts), failure)
        Assert.True(queue.Count = 0, "Steps left over; forms seen: " & String.Join(" | ", texts))
        Return texts
    End Function

    ''' <summary>Waits, handling events, until the condition holds (at most ten seconds).</summary>
    Friend Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(10)
        While Not condition() AndAlso Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Assert.True(condition(), "Timed out")
    End Sub

    ''' <summary>A step that presses the button of this caption (a message box's OK, Yes, No...).</summary>
    Friend Function Press(ByVal caption As String) As Action(Of Form)
        Return Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = caption).PerformClick()
    End Function

    ''' <summary>A step that checks the form and closes it.</summary>
    Friend Function Check(Of T As Form)(ByVal look As Action(Of T)) As Action(Of Form)
        Return Sub(f)
                   look(DirectCast(f, T))
                   f.Close()
               End Sub
    End Function

    Friend Function MessageText(ByVal f As Form) As String
        Dim field As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        Return If(field Is Nothing, "", CStr(field.GetValue(f)))
    End Function

End Module

''' <summary>
''' Each test starts from the Study settings; closing a test window asks about the survey until it
''' is taken, so only the survey test has it asked. Forms left open are disposed after each test.
''' </summary>
Public MustInherit Class WindowTests
    Implements IDisposable

    Protected Sub New()
        User()
        SaveSetting("TestSimulator", "210", "Survey", "0")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        DeleteSetting("TestSimulator", "210", "Survey")
    End Sub

End Class
