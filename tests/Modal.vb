''' <summary>
''' Answers the modal windows (forms, message boxes, dialogs) that an action opens, in the order
''' they open, from a Windows Forms timer that ticks inside their modal loops.
''' </summary>
Friend Module Modal

    ''' <summary>
    ''' Runs show, handing each modal window it opens to the next answer; a window still open after
    ''' its answer is closed (a message box then answers Cancel). Throws what an answer threw, or
    ''' when fewer windows opened than there are answers.
    ''' </summary>
    Friend Sub Answer(ByVal show As Action, ByVal ParamArray answers As Action(Of Form)())
        Dim handled As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 30}
        AddHandler timer.Tick,
            Sub()
                Dim shown As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso Not handled.Contains(f))
                If shown Is Nothing OrElse pending.Count = 0 Then Return
                handled.Add(shown)
                Try
                    pending.Dequeue()(shown)
                Catch ex As Exception
                    If failure Is Nothing Then failure = ex
                End Try
                If Not shown.IsDisposed AndAlso shown.Visible Then shown.Close()
            End Sub
        timer.Start()
        Try
            show()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("An answer failed: " & failure.Message, failure)
        If pending.Count > 0 Then Throw New Exception(pending.Count & " window(s) never opened")
    End Sub

    ''' <summary>The text of every label-like control in a window, its title first.</summary>
    Friend Function TextOf(ByVal window As Form) As String
        Dim parts As New List(Of String) From {window.Text}
        Dim walk As Action(Of Control) = Nothing
        walk = Sub(c)
                   For Each child As Control In c.Controls
                       parts.Add(child.Text)
                       walk(child)
                   Next
               End Sub
        walk(window)
        Return String.Join(vbLf, parts)
    End Function

End Module
