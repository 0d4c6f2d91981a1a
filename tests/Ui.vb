''' <summary>
''' Plays the user's part for the tests: waits for a dialog to be up and clicks one of its buttons.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Once a form named formName is shown, hands it to look (when given), then clicks its button
    ''' buttonName. It runs from a timer on the test's thread, so the dialog must be shown modal. A
    ''' click that leaves the dialog open would leave the test waiting: a second later the dialog is
    ''' ended with Abort, which no button gives.
    ''' </summary>
    Friend Sub ClickWhenUp(formName As String, buttonName As String, Optional look As Action(Of Form) = Nothing)
        Dim timer As New Timer With {.Interval = 50}, clicked As Form = Nothing, clickedAt As Date
        AddHandler timer.Tick,
            Sub()
                If clicked IsNot Nothing Then
                    If clicked.IsDisposed OrElse Not clicked.Visible Then
                        timer.Dispose()
                    ElseIf Now > clickedAt.AddSeconds(1) Then
                        timer.Dispose()
                        clicked.DialogResult = DialogResult.Abort
                    End If
                    Return
                End If
                For Each shown As Form In Application.OpenForms
                    If shown.Name = formName AndAlso shown.Visible Then
                        clicked = shown
                        clickedAt = Now
                        If look IsNot Nothing Then look(shown)
                        Find(Of Button)(shown, buttonName).PerformClick()
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    Friend Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    Friend Function SameImage(expected As Bitmap, actual As Image) As Boolean
        Dim shown As New Bitmap(actual)
        If shown.Size <> expected.Size Then Return False
        For x As Integer = 0 To expected.Width - 1
            For y As Integer = 0 To expected.Height - 1
                If shown.GetPixel(x, y) <> expected.GetPixel(x, y) Then Return False
            Next
        Next
        Return True
    End Function

End Module
