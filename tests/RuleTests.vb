''' <summary>
''' The rules that the jobs rest on: fall-backs, sizes and alignment.
''' </summary>
Partial Public Class DialogTests

    <Fact>
    Public Sub EmptyOrMissingTitlesAndTextsFallBack()
        ' Each look call overwrites these two locals, so every assertion checks only the box just
        ' closed.
        Dim header As String = "", text As String = ""
        Dim look As Action(Of Form) = Sub(f)
                                          header = Find(Of Label)(f, "lblHeader").Text
                                          text = Find(Of RichTextBox)(f, "txtDetailedMessage").Text
                                      End Sub
        ClickWhenUp("pmMessageBox", "btnClose", look)
        ' An empty title and a Nothing message give the header "Error" and the stock detail text.
        DialogMgr.Instance().WarningBox("", Nothing)
        Assert.Equal(("Error", "There are no details about this error"), (header, text))
        ClickWhenUp("PromptToContinueBox", "btnCancel", look)
        ' ContinueCancelBox falls back to "Prompt" for its header but to the same detail text.
        DialogMgr.Instance().ContinueCancelBox(Nothing, "")
        Assert.Equal(("Prompt", "There are no details about this error"), (header, text))
        ClickWhenUp("PromptYesNo", "btnNo", look)
        DialogMgr.Instance().YesNoBox("", "Save the changes?")
        Assert.Equal("Prompt", header)

        ' Constructors given no title, an empty one or Nothing fall back to "Message", except
        ' ErrorBox, which uses "Error".
        Using okCancel As New OkCancelBox("m", Nothing), list As New OkCancelListBox("m", {}, ""),
              yesNo As New YesNoBox("m"), yesNoCancel As New YesNoCancelBox("m"), errorBox As New ErrorBox("m", Nothing)
            Assert.Equal({"Message", "Message", "Message", "Message", "Error"},
                         {okCancel.Text, list.Text, yesNo.Text, yesNoCancel.Text, errorBox.Text})
        End Using
        ' OkBox falls back to the product name, for a blank title too.
        Using missing As New OkBox("m"), blank As New OkBox("m", "  "), displayOnly As New OkBox(True, "m", Nothing)
            ' The product name itself is not asserted, only that it is not blank and is the same
            ' for a missing, blank or display-only title.
            Assert.False(String.IsNullOrWhiteSpace(missing.Text))
            Assert.Equal({missing.Text, missing.Text}, {blank.Text, displayOnly.Text})
        End Using
    End Sub

    <Fact>
    Public Sub YesNoBoxCaptionsOverTenCharactersWidenTheirButtons()
        ' "Ten chars!" has exactly ten characters and keeps the width of 75; "Eleven char" has
        ' eleven and widens its button to 88.
        Using box As New YesNoBox("Keep which copy?", "Keep", "Ten chars!", "Eleven char")
            Assert.Equal(75, Find(Of Button)(box, "btnYes").Width)
            Assert.Equal(88, Find(Of Button)(box, "btnNo").Width)
        End Using
    End Sub

    ''' <summary>
    ''' A short message leaves each label at its minimum width: ErrorBox 200, OkCancelBox and YesNoBox
    ''' 250, YesNoCancelBox 300.
    ''' </summary>
    <Fact>
    Public Sub FormsTakeTheirWidthFromTheLabelAndCentreTheirButtons()
        Using errorBox As New ErrorBox("Disk full."), okCancel As New OkCancelBox("Delete?"),
              yesNo As New YesNoBox("Keep?"), yesNoCancel As New YesNoCancelBox("Save?")
            ' ErrorBox is its 200 label plus 44, so 244; the others are their label plus 30, so
            ' 250 gives 280 and 300 gives 330.
            Assert.Equal({244, 280, 280, 330}, {errorBox.Width, okCancel.Width, yesNo.Width, yesNoCancel.Width})
            Assert.Equal(84, Find(Of Button)(errorBox, "btnOK").Left)
            ' OkCancelBox buttons sit 90 apart, YesNoBox buttons 95 apart, and YesNoCancelBox
            ' buttons 88 apart, each row centred in its form.
            Assert.Equal({58, 148}, {Find(Of Button)(okCancel, "btnOK").Left, Find(Of Button)(okCancel, "btnCancel").Left})
            Assert.Equal({55, 150}, {Find(Of Button)(yesNo, "btnYes").Left, Find(Of Button)(yesNo, "btnNo").Left})
            Assert.Equal({40, 128, 216}, {Find(Of Button)(yesNoCancel, "btnYes").Left, Find(Of Button)(yesNoCancel, "btnNo").Left,
                                          Find(Of Button)(yesNoCancel, "btnCancel").Left})
            For Each box As Form In {errorBox, okCancel, yesNo, yesNoCancel}
                ' Height follows the label: every kind is 100 taller than lblMessage.
                Assert.Equal(Find(Of Label)(box, "lblMessage").Height + 100, box.Height)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SingleLinesAreCentredAndWrappedTextLeftAligned()
        ' Twelve copies of the sentence make the message long enough that the label must wrap.
        Dim wrapped As String = String.Join(" ", Enumerable.Repeat("The file could not be saved.", 12))
        ' A single line must come out MiddleCenter and wrapped text MiddleLeft in all four kinds.
        For Each message In {("Disk full.", ContentAlignment.MiddleCenter), (wrapped, ContentAlignment.MiddleLeft)}
            Using errorBox As New ErrorBox(message.Item1), okCancel As New OkCancelBox(message.Item1),
                  yesNo As New YesNoBox(message.Item1), yesNoCancel As New YesNoCancelBox(message.Item1)
                For Each box As Form In {errorBox, okCancel, yesNo, yesNoCancel}
                    Assert.Equal(message.Item2, Find(Of Label)(box, "lblMessage").TextAlign)
                Next
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AnEmptyListLeavesSelectedValueEmpty()
        Using box As New OkCancelListBox("Pick a region", {})
            ' With no items, SelectedValue gives an empty string.
            Assert.Equal("", box.SelectedValue)
        End Using
    End Sub

End Class
