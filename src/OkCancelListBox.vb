' A dialog that shows a message above a list of strings and returns the user's choice together
' with OK or Cancel. The constructor fills the list and preselects the first entry. SelectedValue
' is kept in step with the list by the selection handler. Each button sets DialogResult, which
' closes the form when it is shown modally.
Imports System.ComponentModel
Imports Janus.Windows.UI
Imports Janus.Windows.UI.CommandBars

Public Class OkCancelListBox
    Private mSelectedValue As String = ""

    Public Sub New(message As String, valList As String(), Optional title As String = "")
        InitializeComponent()
        ' A Nothing or empty title falls back to "Message".
        If (title Is Nothing OrElse title = "") Then
            Text = "Message"
        Else
            Text = title
        End If


        For Each itm As String In valList
            lbValues.Items.Add(itm)
        Next

        ' An empty list leaves nothing selected, so SelectedValue stays "".
        If (valList.Length > 0) Then
            lbValues.SelectedIndex = 0
        End If

        lblMessage.Text = message
        lblMessage.Refresh()
    End Sub


    Public ReadOnly Property SelectedValue() As String
        Get
            Return mSelectedValue
        End Get
    End Property

#Region " Event Handlers "

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub lbValues_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lbValues.SelectedIndexChanged
        mSelectedValue = lbValues.SelectedItem.ToString
    End Sub

#End Region

End Class
