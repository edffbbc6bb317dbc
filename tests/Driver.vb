Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Opens the program's windows and works them the way a user does, modal ones included.</summary>
Friend Module Driver

    ''' <summary>Closes every window left open, then shows the Options window as the program's start does.</summary>
    Friend Function OpenOptions() As Options
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        Dim options = Global.TorneTix.My.MyProject.Forms.Options
        options.Show()
        Return options
    End Function

    ''' <summary>A step of Drive: act runs on the uppermost window once it is a T.</summary>
    Friend Function Upon(Of T As Form)(act As Action(Of T)) As Tuple(Of Type, Action(Of Form))
        Return Tuple.Create(Of Type, Action(Of Form))(GetType(T), Sub(form) act(DirectCast(form, T)))
    End Function

    ''' <summary>Runs start, which opens modal windows, and does each step in turn while they are up.</summary>
    Friend Sub Drive(start As Action, ParamArray steps As Tuple(Of Type, Action(Of Form))())
        Dim pending As New Queue(Of Tuple(Of Type, Action(Of Form)))(steps)
        Dim deadline = Date.Now.AddSeconds(20)
        Dim stuck = False
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim top = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(form) form.Visible)
                    If pending.Count > 0 AndAlso top IsNot Nothing AndAlso top.GetType() Is pending.Peek().Item1 Then
                        ' Later, off the timer: a step that opens a modal window would hold its ticks.
                        top.BeginInvoke(pending.Dequeue().Item2, top)
                    ElseIf Date.Now > deadline AndAlso top IsNot Nothing Then
                        stuck = True
                        top.Close()
                    End If
                End Sub
            timer.Start()
            start()
        End Using
        Assert.Empty(pending)
        Assert.False(stuck, "a window stayed open")
    End Sub
End Module
