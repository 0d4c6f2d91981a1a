''' <summary>
''' Modal yes/no prompt: the constructor fills the header, the detail text and a question icon, and
''' each button stores its answer in DialogResult and then closes the form.
''' </summary>
Friend Class PromptYesNo

    Public Sub New(ByVal theTitle As String, theContents As String)
        InitializeComponent()
        Me.StartPosition = FormStartPosition.CenterParent
        ' A null or empty title falls back to the fixed "Prompt" header.
        Me.lblHeader.Text = If(String.IsNullOrEmpty(theTitle), "Prompt", theTitle)
        Me.txtDetailedMessage.Text = theContents
        ' ToBitmap returns a separate bitmap, so the icon can be disposed straight after.
        Dim appIcon As New System.Drawing.Icon(SystemIcons.Question, 32, 32)
        Me.picIcon.Image = appIcon.ToBitmap()
        appIcon.Dispose()
    End Sub

    Private Sub OnYes(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub OnNo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub OnDialogLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
