' Displays a caption, a detail message and a 32x32 system icon in a dialog that closes on its
' Close button. Both constructors turn an empty caption into "Error". The first also supplies
' fallback detail text, while the second can load the text as RTF and leaves the box as designed
' when the text is empty. CreateIcon32x32 maps the requested icon kind to a system icon.
Imports Janus.Windows
Imports Janus.Windows.EditControls

Friend Class pmMessageBox

    Public Sub New(ByVal theTitle As String, ByVal theDetailMessage As String, Optional ByVal theIcon As MessageBoxIcon = MessageBoxIcon.Error)
        InitializeComponent()
        Me.lblHeader.Text = If(String.IsNullOrEmpty(theTitle), "Error", theTitle)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.txtDetailedMessage.Text = If(String.IsNullOrEmpty(theDetailMessage), "There are no details about this error", theDetailMessage)
        ' The bitmap is a separate copy, so the icon can be disposed as soon as it has been drawn
        ' into the picture box.
        Using appIcon As Icon = Me.CreateIcon32x32(theIcon)
            Me.picIcon.Image = appIcon.ToBitmap()
        End Using
        ' Keeps the picture box at the icon's size, whatever size the designer gave it.
        Me.picIcon.Size = New System.Drawing.Size(32, 32)
    End Sub

    Public Sub New(ByVal theTitle As String, ByVal theText As String, ByVal isRtf As Boolean, Optional ByVal theIcon As MessageBoxIcon = MessageBoxIcon.Error)
        InitializeComponent()
        Me.lblHeader.Text = If(String.IsNullOrEmpty(theTitle), "Error", theTitle)
        Me.StartPosition = FormStartPosition.CenterParent
        If Not String.IsNullOrEmpty(theText) Then
            If isRtf Then
                Me.txtDetailedMessage.Rtf = theText
            Else
                Me.txtDetailedMessage.Text = theText
            End If
        End If
        Using appIcon As Icon = Me.CreateIcon32x32(theIcon)
            Me.picIcon.Image = appIcon.ToBitmap()
        End Using
        Me.picIcon.Size = New System.Drawing.Size(32, 32)
    End Sub

    ''' <summary>
    ''' Closing without setting DialogResult makes a modal ShowDialog call return Cancel.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub OnDialogLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Any icon not listed, including None, gets the error icon. Information also covers Asterisk,
    ''' and Exclamation also covers Warning.
    ''' Each call returns a new icon, which the caller disposes of.
    ''' </summary>
    Private Function CreateIcon32x32(ByVal theIconID As MessageBoxIcon) As Icon
        Select Case theIconID
            Case MessageBoxIcon.Exclamation
                Return New Icon(SystemIcons.Warning, 32, 32)
            Case MessageBoxIcon.Information
                Return New Icon(SystemIcons.Information, 32, 32)
            Case MessageBoxIcon.Question
                Return New Icon(SystemIcons.Question, 32, 32)
            Case Else
                Return New Icon(SystemIcons.Error, 32, 32)
        End Select
    End Function



End Class
