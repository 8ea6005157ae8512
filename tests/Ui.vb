''' <summary>
''' Drives the programs' windows as a user does: shows a window, clicks a button, and reads the
''' modal window (an exercise or a message box) that the click brings up before closing and
''' disposing it.
''' </summary>
Friend Module Ui

    ''' <summary>Finds the control of that name anywhere in the form.</summary>
    Function Find(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>
    ''' Clicks the button of that name in the shown form and returns the modal window that comes up,
    ''' after handing it to look while it is open; Nothing when no modal window came up.
    ''' </summary>
    Function Click(form As Form, buttonName As String, Optional look As Action(Of Form) = Nothing) As Form
        If Not form.Visible Then form.Show()
        Return Modal(AddressOf Find(Of Button)(form, buttonName).PerformClick, look)
    End Function

    ''' <summary>Runs action, which opens a modal window, as Click does.</summary>
    Function Modal(action As Action, Optional look As Action(Of Form) = Nothing) As Form
        Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        Dim opened As Form = Nothing
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                opened = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not before.Contains(f))
                If opened Is Nothing Then Return
                timer.Stop()
                Try
                    If look IsNot Nothing Then look(opened)
                Catch ex As Exception
                    failure = ex
                End Try
                opened.Close()
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        ' A window left to the finalizer may crash Mono when it disposes it there.
        If opened IsNot Nothing Then opened.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Return opened
    End Function

    ''' <summary>The text of the message box that the click in form brings up; Nothing when none does.</summary>
    Function Message(form As Form, buttonName As String) As String
        Dim text As String = Nothing
        Click(form, buttonName, Sub(box) text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
        Return text
    End Function

    ''' <summary>
    ''' Clicks each of the launcher's buttons btnC_1 to btnC_count and checks that it opens frmC_n modally.
    ''' </summary>
    Sub EachButtonOpensItsExercise(launcher As Form, chapter As String, count As Integer)
        Using launcher
            For n As Integer = 1 To count
                Dim opened = Click(launcher, "btn" & chapter & "_" & n)
                Assert.Equal("frm" & chapter & "_" & n, opened?.GetType().Name)
            Next
        End Using
    End Sub

    ''' <summary>Opens the exercise from its launcher button and hands it to look while it is open.</summary>
    Sub Exercise(launcher As Form, buttonName As String, look As Action(Of Form))
        Using launcher
            Assert.NotNull(Click(launcher, buttonName, look))
        End Using
    End Sub
End Module
