''' <summary>
''' A warning prompt that shows a header and detail text, and closes with OK for Continue or Cancel
''' for Cancel. The constructor substitutes default texts when either argument is Nothing or empty,
''' and the Load handler fixes the client area at 524 by 208.
''' </summary>
Friend Class PromptToContinueBox
#Region "Constructor"

    Public Sub New(theTitle As String, theContents As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        StartPosition = FormStartPosition.CenterParent
        lblHeader.Text = If(String.IsNullOrEmpty(theTitle), "Prompt", theTitle)
        txtDetailedMessage.Text = If(String.IsNullOrEmpty(theContents), "There are no details about this error", theContents)
        ' ToBitmap makes a separate bitmap, so the icon can be disposed right after.
        Dim theIcon As New Drawing.Icon(SystemIcons.Warning, 32, 32)
        picIcon.Image = theIcon.ToBitmap()
        theIcon.Dispose()
    End Sub

#End Region

#Region "Private Methods"

    Private Sub OnContinue(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        DialogResult = DialogResult.OK
        Close()

    End Sub

    Private Sub OnCancel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()

    End Sub

#End Region

    Private Sub OnDialogLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ClientSize = New Size(524, 208)
    End Sub
End Class
