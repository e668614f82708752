Imports System.Reflection

''' <summary>
''' Answers the modal windows (forms, message boxes, dialogs) that an action opens, in the order
''' they open, from a Windows Forms timer that ticks inside their modal loops.
''' </summary>
Friend Module Modal

    ''' <summary>
    ''' Runs show, handing each window it opens to the next answer; a window still open after its
    ''' answer, or beyond the answers, is closed (a message box then answers Cancel). Returns the
    ''' text of every window that opened. Throws what an answer threw, or when fewer windows opened
    ''' than there are answers.
    ''' </summary>
    Friend Function Answer(ByVal show As Action, ByVal ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim handled As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim seen As New List(Of String)
        Dim failure As Exception = Nothing
        ' A timer does not tick again while its own Tick runs, so each answer gets a new timer for
        ' the windows that it opens in turn.
        Dim watch As Func(Of Timer) = Nothing
        watch = Function()
                    Dim timer As New Timer With {.Interval = 30}
                    AddHandler timer.Tick,
                        Sub()
                            ' A file dialog shows the same window each time: once hidden, it counts as new.
                            handled.RemoveAll(Function(f) Not f.Visible)
                            Dim shown As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso f.Modal AndAlso Not handled.Contains(f))
                            If shown Is Nothing Then Return
                            handled.Add(shown)
                            seen.Add(TextOf(shown))
                            timer.Stop()
                            Dim inner As Timer = watch()
                            Try
                                If pending.Count > 0 Then pending.Dequeue()(shown)
                            Catch ex As Exception
                                If failure Is Nothing Then failure = ex
                            Finally
                                inner.Stop()
                                inner.Dispose()
                            End Try
                            If Not shown.IsDisposed AndAlso shown.Visible Then shown.Close()
                            timer.Start()
                        End Sub
                    timer.Start()
                    Return timer
                End Function
        Dim outer As Timer = watch()
        Try
            show()
        Finally
            outer.Stop()
            outer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("An answer failed: " & failure.Message, failure)
        If pending.Count > 0 Then Throw New Exception(pending.Count & " window(s) never opened; seen: " & String.Join(" | ", seen))
        Return seen
    End Function

    ''' <summary>Every control inside a window, at any depth.</summary>
    Private Function ControlsIn(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(ControlsIn(c)))
    End Function

    ''' <summary>A window's title, a message box's text, and the text of its controls.</summary>
    Friend Function TextOf(ByVal window As Form) As String
        Dim parts As New List(Of String) From {window.Text}
        Dim message As FieldInfo = window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If message IsNot Nothing Then parts.Add(CStr(message.GetValue(window)))
        parts.AddRange(ControlsIn(window).Select(Function(c) c.Text))
        Return String.Join(vbLf, parts)
    End Function

    ''' <summary>Clicks the button of a window or message box whose text, without its &amp;, is text.</summary>
    Friend Sub Click(ByVal window As Form, ByVal text As String)
        Dim buttons As New List(Of Button)
        Dim field As FieldInfo = window.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance)
        If field IsNot Nothing Then buttons.AddRange(CType(field.GetValue(window), Button()).Where(Function(b) b IsNot Nothing))
        buttons.AddRange(ControlsIn(window).OfType(Of Button)())
        buttons.First(Function(b) b.Text.Replace("&", "") = text).PerformClick()
    End Sub

    ''' <summary>Answers an open or save file dialog with a file, as a user typing its name.</summary>
    Friend Sub ChooseFile(ByVal dialog As FileDialog, ByVal path As String)
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        CType(GetType(FileDialog).GetField("fileNameComboBox", flags).GetValue(dialog), ComboBox).Text = path
        CType(GetType(FileDialog).GetField("openSaveButton", flags).GetValue(dialog), Button).PerformClick()
    End Sub

End Module
