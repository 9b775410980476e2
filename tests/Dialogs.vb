' Answers the dialogs and message boxes that the window under test opens, as a user would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Dialogs
    ''' <summary>
    ''' Runs act while a timer on this thread answers, in turn, each form that opens meanwhile.
    ''' Returns the captions of the forms answered. An answer that fails closes its form, so the test fails rather than waits.
    ''' </summary>
    Function Answering(act As Action, ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        Dim captions As New List(Of String)
        Dim ticker As New Timer With {.Interval = 300}
        AddHandler ticker.Tick,
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    If captions.Count < answers.Length AndAlso Not before.Contains(f) Then
                        before.Add(f)
                        captions.Add(f.Text)
                        Try
                            answers(captions.Count - 1)(f)
                        Catch
                            f.Close()
                        End Try
                    End If
                Next
            End Sub
        ticker.Start()
        act()
        ticker.Dispose()
        Return captions
    End Function

    Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) AllControls(c).Concat({c}))
    End Function

    Function Press(text As String) As Action(Of Form)
        Return Sub(f) AllControls(f).OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Function

    Sub Dismiss(f As Form)
        f.Close()
    End Sub
End Module
