''' <summary>
''' Message dialog with relabelled yes/no buttons that each set DialogResult, which ends a modal
''' ShowDialog call; the constructor sizes the buttons, then sizes the form from the label, then
''' centres the buttons.
''' </summary>
Public Class YesNoBox

    Sub New(ByVal Message As String, Optional ByVal Title As String = "", Optional ByVal yesAlias As String = "Yes", Optional ByVal noAlias As String = "No")
        InitializeComponent()
        If Title = "" Then
            Me.Text = "Message"
        Else
            Me.Text = Title
        End If
        btnYes.Text = yesAlias
        btnNo.Text = noAlias
        ' A caption over 10 characters gets 8 pixels per character, e.g. 14 characters gives 112
        ' pixels; shorter captions keep the designer width.
        If yesAlias.Length > 10 Then btnYes.Width = yesAlias.Length * 8
        If noAlias.Length > 10 Then btnNo.Width = noAlias.Length * 8
        Me.lblMessage.Text = Message
        Me.lblMessage.Refresh()

        ' The label's left margin is repeated on the right, plus 10 pixels.
        Me.Width = Me.lblMessage.Width + (Me.lblMessage.Left * 2) + 10
        Me.Height = Me.lblMessage.Height + 100

        ' The buttons sit 10 pixels either side of the midpoint, so Me.Width must already be final
        ' here.
        Me.btnYes.Left = CInt((Me.Width / 2) - Me.btnYes.Width - 10)
        Me.btnNo.Left = CInt((Me.Width / 2) + 10)
        ' A label under 15 pixels high is centred; a taller one is left-aligned.
        If lblMessage.Height < 15 Then
            Me.lblMessage.TextAlign = ContentAlignment.MiddleCenter
        Else
            Me.lblMessage.TextAlign = ContentAlignment.MiddleLeft
        End If


    End Sub


    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub
End Class
