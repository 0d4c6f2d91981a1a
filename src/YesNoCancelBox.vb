''' <summary>
''' Shows a message with Yes, No and Cancel buttons. The constructor sets the caption and text,
''' sizes the form around the message label, then centres the three buttons while keeping their
''' designer spacing. Each button sets DialogResult, which closes the form when it is shown with
''' ShowDialog.
''' </summary>
Public Class YesNoCancelBox

    Public Sub New(ByVal Message As String, Optional ByVal Title As String = "")

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        If Title = "" Then
            Me.Text = "Message"
        Else
            Me.Text = Title
        End If

        lblMessage.Text = Message

        lblMessage.Refresh()

        Me.Width = lblMessage.Width + (lblMessage.Left * 2) + 10

        Me.Height = lblMessage.Height + 100

        Dim LeftSpacer As Integer = btnNo.Left - btnYes.Left

        Dim LeftSpacerTwo As Integer = btnCancel.Left - btnYes.Left

        ' The button group's width is taken as LeftSpacerTwo plus btnNo.Width; for example, a
        ' width of 300, a spacer of 160 and a button width of 75 give (300 - 235) / 2 = 32.5,
        ' which CInt rounds to 32.
        Dim FirstLeft As Integer = CInt((Me.Width - (LeftSpacerTwo + btnNo.Width)) / 2)

        ' The clamp keeps the buttons at least 10 pixels from the left edge.
        If FirstLeft < 10 Then
            FirstLeft = 10
        End If

        btnYes.Left = FirstLeft
        btnNo.Left = FirstLeft + LeftSpacer
        btnCancel.Left = FirstLeft + LeftSpacerTwo

        ' A label under 15 pixels tall is centred, and a taller one is left-aligned.
        If lblMessage.Height < 15 Then
            lblMessage.TextAlign = ContentAlignment.MiddleCenter
        Else
            lblMessage.TextAlign = ContentAlignment.MiddleLeft
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

End Class
