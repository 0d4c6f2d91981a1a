Imports Janus.Windows.EditControls
Imports Janus.Windows

''' <summary>
''' Singleton class that handles branodex custome dialogs and norrolio
''' </summary>
Public Class DialogMgr
    ''' <summary>
    ''' Created on first call to Instance. The private constructor keeps every caller on this one
    ''' shared object.
    ''' </summary>
    Private Shared _Instance As DialogMgr
    ''' <summary>
    ''' Every dialog shown through this class is modal to this form. When it is Nothing, ShowDialog
    ''' gets no explicit owner.
    ''' </summary>
    Private _ParentForm As Form = Nothing
    Public Shared Function Instance() As DialogMgr
        If IsNothing(_Instance) Then
            _Instance = New DialogMgr
        End If
        Return _Instance
    End Function


    ''' <summary>
    ''' Parent window used for modal dialogs
    ''' </summary>
    Public Property ParentWnd As Form
        Get
            Return _ParentForm
        End Get
        Set(ByVal value As Form)
            _ParentForm = value
        End Set
    End Property

    ''' <summary>
    ''' Displays 'Error' message box modal to parent form
    ''' </summary>
    Public Sub ErrorBox(ByVal theCaption As String, ByVal theMessage As String)
        Using lBox = New pmMessageBox(theCaption, theMessage, MessageBoxIcon.Error)
            lBox.TopLevel = True
            lBox.ShowDialog(_ParentForm)
        End Using
    End Sub


    ''' <summary>
    ''' Displays 'Info' message box modal to parent form
    ''' </summary>
    Public Sub InfoBox(ByVal theCaption As String, ByVal theMessage As String)
        ' Asterisk has the same enum value as Information, so pmMessageBox shows the information
        ' icon.
        Using lBox = New pmMessageBox(theCaption, theMessage, MessageBoxIcon.Asterisk)
            lBox.TopLevel = True
            lBox.ShowDialog(_ParentForm)
        End Using
    End Sub

    ''' <summary>
    ''' Displays 'Warning' message box modal to parent form
    ''' </summary>
    Public Sub WarningBox(ByVal theCaption As String, ByVal theMessage As String)
        ' Exclamation selects the warning icon in pmMessageBox.
        Using lBox = New pmMessageBox(theCaption, theMessage, MessageBoxIcon.Exclamation)
            lBox.TopLevel = True
            lBox.ShowDialog(_ParentForm)
        End Using
    End Sub

    ''' <summary>
    ''' Displays 'Yes / No' prompt modal to parent form
    ''' </summary>
    Public Function YesNoBox(ByVal theCaption As String, ByVal theMessage As String) As DialogResult
        Dim lResult As DialogResult
        Using lBox = New PromptYesNo(theCaption, theMessage)
            lBox.TopLevel = True
            ' The result is captured before the Using block disposes the prompt.
            lResult = lBox.ShowDialog(_ParentForm)
        End Using
        Return lResult
    End Function

    ''' <summary>
    ''' Displays 'OK to Continue' message box modal to partent form
    ''' </summary>
    Public Function ContinueCancelBox(ByVal theCaption As String, ByVal theMessage As String) As DialogResult
        Dim lResult As DialogResult
        Using lBox = New PromptToContinueBox(theCaption, theMessage)
            lBox.TopLevel = True
            lResult = lBox.ShowDialog(_ParentForm)
        End Using
        Return lResult
    End Function

    ''' <summary>
    ''' Modal display of a dialoig object
    ''' </summary>
    ''' <returns>The dialog result</returns>
    Public Function ShowDialog(ByVal theDialogForm As Form) As DialogResult
        ' The form passed in is disposed when this returns, so callers must not show or read it
        ' again afterwards.
        Dim lResult As System.Windows.Forms.DialogResult              'Dialog Result
        Using lDialog As Form = theDialogForm                         'Ensure desposed
            lDialog.TopLevel = True                                   'Make top level 
            lResult = lDialog.ShowDialog(_ParentForm)               'Display modal
        End Using
        Return lResult
    End Function
    '------------------------------------------------------------------------------------
    Private Sub New()

    End Sub

End Class  'DialogMgr
