<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises a control's events as a user's click, key or mouse would, and closes the message boxes
''' that the page opens with MsgBox.
''' </summary>
Friend Module Ui
    Sub Raise(control As Control, handler As String, args As EventArgs)
        GetType(Control).GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {args})
    End Sub

    Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Runs the action and returns how many message boxes it opened.</summary>
    Function MessageBoxes(action As Action) As Integer
        Dim count = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                       count += 1
                                       box.Close()
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return count
    End Function
End Module
