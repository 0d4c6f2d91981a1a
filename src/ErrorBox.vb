' Shows a message in a simple error form: the constructor sets an optional caption and the
' message, then sizes the form to the label and centers OK; clicking OK returns OK.
Imports Janus.Windows.EditControls
''' <summary>
''' Just a simple error message box
''' </summary>
Public Class ErrorBox


    Public Sub New(message As String, Optional title As String = "", Optional topMost As Boolean = False)

        InitializeComponent()

        If Not (title Is Nothing) And (title <> "") Then
            Me.Text = title
        End If

        Me.lblMessage.Text = message
        lblMessage.Refresh()

        ' Adds the label's left margin on both sides plus 20, so a 200 px label at left 12 gives a
        ' 244 px form.
        Me.Width = lblMessage.Width + (lblMessage.Left * 2) + 20
        Me.Height = lblMessage.Height + 100

        Dim btnLeft As Integer = CInt((Me.Width - btnOK.Width) / 2)
        If btnLeft < 10 Then btnLeft = 10
        btnOK.Left = btnLeft

        If lblMessage.Height < 15 Then
            lblMessage.TextAlign = Drawing.ContentAlignment.MiddleCenter
        Else
            lblMessage.TextAlign = Drawing.ContentAlignment.MiddleLeft
        End If

        Me.StartPosition = FormStartPosition.CenterParent
        Me.TopMost = topMost

    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
