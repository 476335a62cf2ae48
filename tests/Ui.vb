''' <summary>
''' Drives the program's real forms as a user would: finds controls by name, clicks them,
''' and lets the form's messages and timers run.
''' </summary>
Module Ui

    ' Shows a new main window; showing it runs its Load, as at the program's start.
    Function OpenMainWindow() As frmNew
        Dim form As New frmNew
        form.Show()
        Return form
    End Function

    Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ' Lets messages and timers run until the condition holds (True) or the time is up (False).
    Function WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 5) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do Until condition()
            If DateTime.Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ' Runs open, which shows a dialog of type T modally; reads the dialog, clicks its OK button,
    ' and fails if that does not close it.
    Function ReadDialog(Of T As Form)(ByVal open As Action, ByVal read As Func(Of T, String)) As String
        Dim seen As String = Nothing
        Dim stuck As Boolean = False
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                If dialog Is Nothing Then Return
                If seen IsNot Nothing Then
                    stuck = True
                    dialog.Close()
                    Return
                End If
                seen = read(dialog)
                Find(Of Button)(dialog, "btnOK").PerformClick()
            End Sub
        timer.Start()
        open()
        timer.Dispose()
        Assert.False(stuck, "OK did not close the dialog")
        Return seen
    End Function

End Module
