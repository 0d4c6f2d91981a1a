Imports prisaLia

''' <summary>
''' Shows one of the library's dialogs over a main window of its own and prints what the user chose.
''' Usage: prisaLiaExample dialog [title] [message] [items or yes/no captions...]
''' </summary>
Module Program

    Private _Args As String()

    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.WriteLine("dialogs: error info warning yesno continue show errorbox ok okdisplay okcancel list yesnobox yesnocancel")
            Return 1
        End If
        _Args = args
        ' As a Windows Forms program does at its start: text is measured with GDI, as the dialogs' sizes expect.
        Application.SetCompatibleTextRenderingDefault(False)
        Dim mainWindow As New Form With {.Text = "prisaLia example", .Width = 640, .Height = 480}
        AddHandler mainWindow.Shown, AddressOf OnMainShown
        Application.Run(mainWindow)
        Return 0
    End Function

    Private Function Arg(index As Integer) As String
        Return If(index < _Args.Length, _Args(index), "")
    End Function

    Private Sub OnMainShown(sender As Object, e As EventArgs)
        Dim mainWindow As Form = CType(sender, Form)
        Dim title As String = Arg(1), message As String = Arg(2)
        DialogMgr.Instance().ParentWnd = mainWindow
        Select Case _Args(0).ToLowerInvariant()
            Case "error"
                DialogMgr.Instance().ErrorBox(title, message)
                Console.WriteLine("Closed")
            Case "info"
                DialogMgr.Instance().InfoBox(title, message)
                Console.WriteLine("Closed")
            Case "warning"
                DialogMgr.Instance().WarningBox(title, message)
                Console.WriteLine("Closed")
            Case "yesno"
                Console.WriteLine(DialogMgr.Instance().YesNoBox(title, message).ToString())
            Case "continue"
                Console.WriteLine(DialogMgr.Instance().ContinueCancelBox(title, message).ToString())
            Case "show"
                Console.WriteLine(DialogMgr.Instance().ShowDialog(New OkCancelBox(message, title)).ToString())
            Case "errorbox"
                ShowModal(New ErrorBox(message, title), mainWindow)
            Case "ok"
                ShowModal(New OkBox(message, title), mainWindow)
            Case "okdisplay"
                ' The box stands open with no button while the caller works, then the caller closes it.
                Using box As New OkBox(True, message, title)
                    box.Show(mainWindow)
                    box.Showform()
                    Dim workDone As Date = Now.AddSeconds(3)
                    While Now < workDone
                        Application.DoEvents()
                        Threading.Thread.Sleep(50)
                    End While
                    box.CloseMessageWindow()
                    Console.WriteLine(box.DialogResult.ToString())
                End Using
            Case "okcancel"
                ShowModal(New OkCancelBox(message, title), mainWindow)
            Case "list"
                Dim box As New OkCancelListBox(message, _Args.Skip(3).ToArray(), title)
                ShowModal(box, mainWindow)
                Console.WriteLine(box.SelectedValue)
            Case "yesnobox"
                ShowModal(New YesNoBox(message, title, If(_Args.Length > 3, Arg(3), "Yes"), If(_Args.Length > 4, Arg(4), "No")), mainWindow)
            Case "yesnocancel"
                ShowModal(New YesNoCancelBox(message, title), mainWindow)
            Case Else
                Console.WriteLine("unknown dialog: " & _Args(0))
        End Select
        mainWindow.Close()
    End Sub

    ''' <summary>
    ''' Shows a box modal to the main window, as a caller does, prints its result and disposes of it.
    ''' </summary>
    Private Sub ShowModal(box As Form, owner As Form)
        Using box
            Console.WriteLine(box.ShowDialog(owner).ToString())
        End Using
    End Sub

End Module
