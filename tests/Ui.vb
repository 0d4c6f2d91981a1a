''' <summary>
''' Plays the user's part for the tests: waits for a dialog to be up and clicks one of its buttons.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Once a form named formName is shown, hands it to look (when given), then clicks its button
    ''' buttonName. It runs from a timer on the test's thread, so the dialog must be shown modal.
    ''' </summary>
    Friend Sub ClickWhenUp(formName As String, buttonName As String, Optional look As Action(Of Form) = Nothing)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each shown As Form In Application.OpenForms
                    If shown.Name = formName AndAlso shown.Visible Then
                        timer.Dispose()
                        If look IsNot Nothing Then look(shown)
                        CType(shown.Controls.Find(buttonName, True)(0), Button).PerformClick()
                        ' A click that ends nothing would leave the test waiting: the dialog is closed
                        ' instead, and its result tells.
                        If shown.DialogResult = DialogResult.None Then shown.Close()
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

End Module
