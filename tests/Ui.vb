''' <summary>
''' Drives the program's windows as a user would: the modal windows that a click opens (the save
''' dialog, a message box) are answered from inside their own loops, by a timer started before the
''' click.
''' </summary>
Module Ui
    Function Box(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' Clicks the button and hands each modal window that opens meanwhile, in turn, to the next
    ''' answer; fails if an answer was left without its window.
    ''' </summary>
    Sub ClickAnswering(button As Button, ParamArray answers As Action(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim modal = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso Not answered.Contains(f))
                If modal Is Nothing OrElse pending.Count = 0 Then Return
                answered.Add(modal)
                ' Answered from the message loop, not inside this tick, so that the timer keeps
                ' ticking while a window that the answer opens is up.
                Dim answer = pending.Dequeue()
                modal.BeginInvoke(Sub() answer(modal))
            End Sub
        timer.Start()
        Try
            button.PerformClick()
        Finally
            timer.Dispose()
        End Try
        Assert.Empty(pending)
    End Sub

    ''' <summary>Types the path into the save dialog's file name box, then presses the button.</summary>
    Function TypeAndPress(path As String, button As String) As Action(Of Form)
        Return Sub(dialog)
                   dialog.ActiveControl.Text = path
                   dialog.Controls.OfType(Of Button).Single(Function(b) b.Text = button).PerformClick()
               End Sub
    End Function

    ''' <summary>Confirms a message box: the dialog's prompt to replace an existing file.</summary>
    Friend ReadOnly Confirm As Action(Of Form) = Sub(box) box.DialogResult = DialogResult.OK

    ''' <summary>Reads what a message box says into the list, then closes it.</summary>
    Function ReadMessage(into As List(Of String)) As Action(Of Form)
        Return Sub(box)
                   For Each field In box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                       If field.FieldType Is GetType(String) Then into.Add(CStr(field.GetValue(box)))
                   Next
                   box.DialogResult = DialogResult.OK
               End Sub
    End Function
End Module
