''' <summary>
''' A message dialog whose constructor sets the caption and text, sizes the form around the label,
''' and centres the OK/Cancel pair beneath it; either button sets DialogResult, which closes the
''' form when it is shown with ShowDialog.
''' </summary>
Public Class OkCancelBox

    Public Sub New(ByVal message As String, Optional ByVal title As String = "")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If (title Is Nothing OrElse title = "") Then
            Me.Text = "Message"
        Else
            Me.Text = title
        End If
        lblMessage.Text = message
        lblMessage.Refresh()
        Me.Width = lblMessage.Width + (lblMessage.Left * 2) + 10
        Me.Height = lblMessage.Height + 100
        ' Reposition the buttons
        Dim iButtonSpacing As Integer = btnCancel.Left - btnOK.Left
        ' The button pair is centred by its total span: with Width 300, spacing 90 and Cancel
        ' width 75, (300 - 165) / 2 = 67.5, which CInt rounds to 68.
        Dim iLeft As Integer = CInt((Me.Width - (iButtonSpacing + btnCancel.Width)) / 2)
        If (iLeft < 10) Then
            iLeft = 10
        End If
        btnOK.Left = iLeft
        btnCancel.Left = iLeft + iButtonSpacing

        ' A label under 15 pixels high is treated as one line and centred.
        If (lblMessage.Height < 15) Then
            lblMessage.TextAlign = ContentAlignment.MiddleCenter
        Else
            lblMessage.TextAlign = ContentAlignment.MiddleLeft
        End If

    End Sub


    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub


End Class
