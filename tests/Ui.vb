Imports System.IO
Imports System.Reflection

' Drives the program's windows from a test as a user would: clicks, typed text and answers to the
' windows that open while an action runs.
Friend Module Ui
    ' Every window a test saw open: closed dialogs leave OpenForms without being disposed.
    Private ReadOnly Seen As New List(Of Form)

    ''' <summary>
    ''' Runs act; each window that opens meanwhile is handed, in turn, to the next handler (later
    ''' windows are closed). Returns the titles of the windows that opened, in order.
    ''' </summary>
    Function Run(act As Action, ParamArray handlers As Action(Of Form)()) As List(Of String)
        Dim titles As New List(Of String)
        Dim failure As Exception = Nothing
        Dim known As New HashSet(Of Form)(OpenWindows())
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   Dim now = OpenWindows()
                                   For Each w In now.Where(Function(f) Not known.Contains(f))
                                       titles.Add(w.Text)
                                       Seen.Add(w)
                                       Dim handler As Action(Of Form) = If(titles.Count <= handlers.Length, handlers(titles.Count - 1), Sub(f) f.Close())
                                       ' A failing handler closes its window, so that the test ends and reports it.
                                       w.BeginInvoke(New Action(Sub()
                                                                    Try
                                                                        handler(w)
                                                                    Catch ex As Exception
                                                                        failure = If(failure, ex)
                                                                        w.Close()
                                                                    End Try
                                                                End Sub))
                                   Next
                                   known = New HashSet(Of Form)(now)
                               End Sub
        watch.Start()
        Try
            act()
        Finally
            watch.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("A window's handler failed", failure)
        Return titles
    End Function

    Private Function OpenWindows() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
    End Function

    Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    ''' <summary>Clicks a control as the mouse would, through its Click event.</summary>
    Sub Click(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Raises a control's event through its On... method, as the control does.</summary>
    Sub Raise(c As Control, onEvent As String, e As EventArgs)
        c.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>Presses a key on a control, through its KeyDown event.</summary>
    Sub Press(c As Control, key As Keys)
        Raise(c, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    ''' <summary>Presses the button of a message box whose text is given ("Yes", "No").</summary>
    Sub Answer(box As Form, button As String)
        box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick()
    End Sub

    ''' <summary>Lets the program's timers and messages run until the condition holds.</summary>
    Function WaitFor(condition As Func(Of Boolean), Optional seconds As Integer = 15) As Boolean
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Disposes the windows a test left open, the program's default instances among them, so that
    ''' none is left to the finalizer (which fails under Mono).
    ''' </summary>
    Sub DisposeWindows()
        For Each w In Application.OpenForms.Cast(Of Form)().Concat(Seen).ToList()
            w.Dispose()
        Next
        Seen.Clear()
    End Sub

    ''' <summary>An empty folder beside the program (images, the Drive stand-in's folders).</summary>
    Function CleanFolder(ParamArray parts As String()) As String
        Dim dir = Path.Combine({Application.StartupPath}.Concat(parts).ToArray())
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        Directory.CreateDirectory(dir)
        Return dir
    End Function

End Module
