''' <summary>
''' One test for each job of the library, shown and clicked as a caller's user would.
''' </summary>
Partial Public Class DialogTests

    ''' <summary>
    ''' A shared constructor runs before the first test in the class builds any form, which matters
    ''' because SetCompatibleTextRenderingDefault throws once a window has been created in the
    ''' process.
    ''' </summary>
    Shared Sub New()
        ' As a Windows Forms program does at its start: text is measured with GDI, as the dialogs'
        ' sizes expect.
        Application.SetCompatibleTextRenderingDefault(False)
    End Sub

    <Fact>
    Public Sub DialogMgrMessageBoxesShowCaptionTextAndTheIconOfTheirKind()
        ' Each system icon keys the DialogMgr call that should show it, so all three kinds go
        ' through one loop; AddressOf binds each delegate to the instance fetched here.
        Dim kinds As New Dictionary(Of Icon, Action(Of String, String)) From {
            {SystemIcons.Error, AddressOf DialogMgr.Instance().ErrorBox},
            {SystemIcons.Information, AddressOf DialogMgr.Instance().InfoBox},
            {SystemIcons.Warning, AddressOf DialogMgr.Instance().WarningBox}}
        For Each kind In kinds
            ' These locals are filled by the look callback while the box is still up, because the
            ' Invoke below blocks until the dialog closes.
            Dim box As Form = Nothing, header As String = "", text As String = "", icon As Image = Nothing
            ' ClickWhenUp must be armed before the blocking call: its timer ticks inside the modal
            ' loop, finds pmMessageBox, reads its controls, then clicks btnClose.
            ClickWhenUp("pmMessageBox", "btnClose",
                        Sub(f)
                            box = f
                            header = Find(Of Label)(f, "lblHeader").Text
                            text = Find(Of RichTextBox)(f, "txtDetailedMessage").Text
                            icon = Find(Of PictureBox)(f, "picIcon").Image
                        End Sub)
            kind.Value.Invoke("Disk full", "The file was not saved.")
            Assert.Equal("Disk full", header)
            Assert.Equal("The file was not saved.", text)
            ' SameImage compares pixel by pixel, so the expected icon is drawn at 32×32; a wrong
            ' kind or size fails.
            Assert.True(SameImage(New Icon(kind.Key, 32, 32).ToBitmap(), icon))
            ' btnClose ends the box with Cancel; a click that left it open would end it with Abort
            ' after a second, and this would fail.
            Assert.Equal(DialogResult.Cancel, box.DialogResult)
        Next
    End Sub

    <Fact>
    Public Sub DialogMgrYesNoBoxGivesYesOrNo()
        ' Each click is queued just before the call it answers, since the timer clicks the first
        ' visible form of that name.
        ClickWhenUp("PromptYesNo", "btnYes")
        Assert.Equal(DialogResult.Yes, DialogMgr.Instance().YesNoBox("Save", "Save the changes?"))
        ClickWhenUp("PromptYesNo", "btnNo")
        Assert.Equal(DialogResult.No, DialogMgr.Instance().YesNoBox("Save", "Save the changes?"))
    End Sub

    <Fact>
    Public Sub DialogMgrContinueCancelBoxGivesOkOrCancel()
        ClickWhenUp("PromptToContinueBox", "btnContinue")
        Assert.Equal(DialogResult.OK, DialogMgr.Instance().ContinueCancelBox("Overwrite", "The file exists."))
        ClickWhenUp("PromptToContinueBox", "btnCancel")
        Assert.Equal(DialogResult.Cancel, DialogMgr.Instance().ContinueCancelBox("Overwrite", "The file exists."))
    End Sub

    <Fact>
    Public Sub DialogMgrShowDialogShowsTheFormOwnedByParentWndAndDisposesOfIt()
        Using parent As New Form
            parent.Show()
            DialogMgr.Instance().ParentWnd = parent
            Try
                Dim box As New OkCancelBox("Delete the rows?"), owner As Form = Nothing
                ' The owner is read while the box is shown, which proves ShowDialog used ParentWnd
                ' as the owner.
                ClickWhenUp("OkCancelBox", "btnCancel", Sub(f) owner = f.Owner)
                Assert.Equal(DialogResult.Cancel, DialogMgr.Instance().ShowDialog(box))
                Assert.Same(parent, owner)
                ' The box was created here but is disposed by ShowDialog once it returns.
                Assert.True(box.IsDisposed)
            Finally
                ' DialogMgr is a single shared instance, so ParentWnd is cleared in Finally;
                ' otherwise later tests would get the disposed parent as owner.
                DialogMgr.Instance().ParentWnd = Nothing
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ErrorBoxOkGivesOk()
        Using box As New ErrorBox("The disk is full.", "Save")
            ClickWhenUp("ErrorBox", "btnOK")
            Assert.Equal(DialogResult.OK, box.ShowDialog())
        End Using
    End Sub

    <Fact>
    Public Sub OkBoxOkGivesOkAndItsDisplayOnlyFormClosesOnCall()
        Using box As New OkBox("Copied.")
            ClickWhenUp("OkBox", "btnOK")
            Assert.Equal(DialogResult.OK, box.ShowDialog())
        End Using
        ' The display-only box is shown modeless with no OK button to click, so ClickWhenUp is not
        ' used and the test closes it itself.
        Using box As New OkBox(True, "Copying...")
            box.Show()
            box.Showform()
            Assert.True(box.Visible)
            Assert.False(Find(Of Button)(box, "btnOK").Visible)
            box.CloseMessageWindow()
            Assert.False(box.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub OkCancelBoxGivesOkOrCancel()
        ' Each pass pairs a button with the result it must give, on a new box.
        For Each click In {("btnOK", DialogResult.OK), ("btnCancel", DialogResult.Cancel)}
            Using box As New OkCancelBox("Delete the rows?")
                ClickWhenUp("OkCancelBox", click.Item1)
                Assert.Equal(click.Item2, box.ShowDialog())
            End Using
        Next
    End Sub

    <Fact>
    Public Sub OkCancelListBoxReturnsTheSelectedValue()
        Using box As New OkCancelListBox("Pick a region", {"North", "South", "West"})
            Assert.Equal("North", box.SelectedValue)
            ' The selection is made in look, before the OK click, so SelectedValue reflects the
            ' index chosen while the list was up.
            ClickWhenUp("OkCancelListBox", "btnOK", Sub(f) Find(Of ListBox)(f, "lbValues").SelectedIndex = 2)
            Assert.Equal(DialogResult.OK, box.ShowDialog())
            Assert.Equal("West", box.SelectedValue)
        End Using
    End Sub

    <Fact>
    Public Sub YesNoBoxShowsItsCaptionsAndGivesYesOrNo()
        For Each click In {("btnYes", DialogResult.Yes), ("btnNo", DialogResult.No)}
            Using box As New YesNoBox("Keep which copy?", "Keep", "Local", "Server")
                Dim captions As String = ""
                ' Captions are read while the box is up: the third and fourth arguments become the
                ' Yes and No button texts.
                ClickWhenUp("YesNoBox", click.Item1, Sub(f) captions = Find(Of Button)(f, "btnYes").Text & "/" & Find(Of Button)(f, "btnNo").Text)
                Assert.Equal(click.Item2, box.ShowDialog())
                Assert.Equal("Local/Server", captions)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub YesNoCancelBoxGivesYesNoOrCancel()
        For Each click In {("btnYes", DialogResult.Yes), ("btnNo", DialogResult.No), ("btnCancel", DialogResult.Cancel)}
            Using box As New YesNoCancelBox("Save before quitting?")
                ClickWhenUp("YesNoCancelBox", click.Item1)
                Assert.Equal(click.Item2, box.ShowDialog())
            End Using
        Next
    End Sub

End Class
