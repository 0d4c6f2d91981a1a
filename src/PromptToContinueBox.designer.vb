<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PromptToContinueBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PromptToContinueBox))
        Dim Panel1 As System.Windows.Forms.Panel
        Dim Panel2 As System.Windows.Forms.Panel
        Me.picIcon = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.btnContinue = New Janus.Windows.EditControls.UIButton()
        Me.btnCancel = New Janus.Windows.EditControls.UIButton()
        Me.txtDetailedMessage = New System.Windows.Forms.RichTextBox()
        Panel1 = New System.Windows.Forms.Panel()
        Panel2 = New System.Windows.Forms.Panel()
        Panel1.SuspendLayout()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Panel1, "Panel1")
        Panel1.BackColor = System.Drawing.Color.Black
        Panel1.Controls.Add(Me.picIcon)
        Panel1.Controls.Add(Me.lblHeader)
        Panel1.Name = "Panel1"
        '
        'picIcon
        '
        resources.ApplyResources(Me.picIcon, "picIcon")
        Me.picIcon.Name = "picIcon"
        Me.picIcon.TabStop = False
        '
        'lblHeader
        '
        resources.ApplyResources(Me.lblHeader, "lblHeader")
        Me.lblHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblHeader.ForeColor = System.Drawing.Color.Goldenrod
        Me.lblHeader.Name = "lblHeader"
        '
        'Panel2
        '
        resources.ApplyResources(Panel2, "Panel2")
        Panel2.BackColor = System.Drawing.Color.Black
        Panel2.Controls.Add(Me.btnContinue)
        Panel2.Controls.Add(Me.btnCancel)
        Panel2.Name = "Panel2"
        '
        'btnContinue
        '
        resources.ApplyResources(Me.btnContinue, "btnContinue")
        Me.btnContinue.FlatBorderColor = System.Drawing.Color.DarkGray
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.StateStyles.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnContinue.StateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.btnContinue.StateStyles.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.btnContinue.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.Silver
        Me.btnContinue.UseThemes = False
        '
        'btnCancel
        '
        resources.ApplyResources(Me.btnCancel, "btnCancel")
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatBorderColor = System.Drawing.Color.DarkGray
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.StateStyles.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnCancel.StateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.btnCancel.StateStyles.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.ForwardDiagonal
        Me.btnCancel.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.Silver
        Me.btnCancel.UseThemes = False
        '
        'txtDetailedMessage
        '
        resources.ApplyResources(Me.txtDetailedMessage, "txtDetailedMessage")
        Me.txtDetailedMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.txtDetailedMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDetailedMessage.ForeColor = System.Drawing.Color.LightGray
        Me.txtDetailedMessage.Name = "txtDetailedMessage"
        Me.txtDetailedMessage.ReadOnly = True
        Me.txtDetailedMessage.TabStop = False
        '
        'PromptToContinueBox
        '
        Me.AcceptButton = Me.btnContinue
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.CancelButton = Me.btnCancel
        Me.Controls.Add(Panel2)
        Me.Controls.Add(Panel1)
        Me.Controls.Add(Me.txtDetailedMessage)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.LightGray
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PromptToContinueBox"
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtDetailedMessage As Windows.Forms.RichTextBox
    Friend WithEvents lblHeader As Windows.Forms.Label
    Friend WithEvents btnContinue As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents picIcon As Windows.Forms.PictureBox
End Class
