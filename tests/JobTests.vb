''' <summary>
''' One test for each job of the library, shown and clicked as a caller's user would.
''' </summary>
Partial Public Class DialogTests

    Shared Sub New()
        ' As a Windows Forms program does at its start: text is measured with GDI, as the dialogs'
        ' sizes expect.
        Application.SetCompatibleTextRenderingDefault(False)
    End Sub

    <Fact>
    Public Sub ErrorBoxOkGivesOk()
        Using box As New ErrorBox("The disk is full.", "Save")
            ClickWhenUp("ErrorBox", "btnOK")
            Assert.Equal(DialogResult.OK, box.ShowDialog())
        End Using
    End Sub

End Class
