Public Class OkBox
    ''' <summary>
    ''' A blank or whitespace-only title falls back to the product name.
    ''' </summary>
    Public Sub New(ByVal message As String, Optional ByVal title As String = "")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If (String.IsNullOrWhiteSpace(title)) Then
            Me.Text = "Portfolio Maestro™"
        Else
            Me.Text = title
        End If

        lblMessage.Text = message
    End Sub

    ''' <summary>
    ''' This overload always hides OK; close the box with CloseMessageWindow.
    ''' </summary>
    Public Sub New(ByVal bDisplayMessageOnly As Boolean, ByVal message As String, Optional ByVal title As String = "")

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If (String.IsNullOrWhiteSpace(title)) Then
            Me.Text = "Portfolio Maestro™"
        Else
            Me.Text = title
        End If

        'remove the control button
        Me.btnOK.Visible = False

        lblMessage.Text = message
    End Sub
    Public Sub CloseMessageWindow()
        Me.Close()
    End Sub
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Setting DialogResult closes the form when it was opened with ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Public Sub Showform()
        Application.DoEvents()

    End Sub


    Private Sub OnFormLoaded(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fits the window to the auto-sized panel plus its margins; e.g. a 93x54 panel with
        ' 3-pixel margins gives 99x60.
        ClientSize = New Size(InternalContentPanel.Width +
InternalContentPanel.Margin.Left +
InternalContentPanel.Margin.Right,
InternalContentPanel.Height +
InternalContentPanel.Margin.Bottom +
InternalContentPanel.Margin.Top)

        Me.Refresh()


    End Sub
End Class
