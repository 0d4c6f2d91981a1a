<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OkBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents btnOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents InternalContentPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OkBox))
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.InternalContentPanel = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.btnOK = New Janus.Windows.EditControls.UIButton()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.InternalContentPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(Me.InternalContentPanel)
        Me.UiGroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UiGroupBox1.FormatStyle.BackColor = System.Drawing.Color.Black
        Me.UiGroupBox1.FormatStyle.ForeColor = System.Drawing.Color.White
        Me.UiGroupBox1.FrameStyle = Janus.Windows.EditControls.FrameStyle.None
        Me.UiGroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(116, 63)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.UseThemes = False
        '
        'InternalContentPanel
        '
        Me.InternalContentPanel.AutoSize = True
        Me.InternalContentPanel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.InternalContentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.InternalContentPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InternalContentPanel.Controls.Add(Me.lblMessage)
        Me.InternalContentPanel.Controls.Add(Me.btnOK)
        Me.InternalContentPanel.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.InternalContentPanel.ForeColor = System.Drawing.Color.DimGray
        Me.InternalContentPanel.Location = New System.Drawing.Point(3, 3)
        Me.InternalContentPanel.Name = "InternalContentPanel"
        Me.InternalContentPanel.Size = New System.Drawing.Size(93, 54)
        Me.InternalContentPanel.TabIndex = 92
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblMessage.AutoSize = True
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.ForeColor = System.Drawing.Color.Silver
        Me.lblMessage.Location = New System.Drawing.Point(20, 0)
        Me.lblMessage.MaximumSize = New System.Drawing.Size(400, 0)
        Me.lblMessage.MinimumSize = New System.Drawing.Size(50, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(50, 13)
        Me.lblMessage.TabIndex = 91
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOK.Location = New System.Drawing.Point(8, 21)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.StateStyles.FormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnOK.StateStyles.FormatStyle.BackColorGradient = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.btnOK.StateStyles.FormatStyle.BackgroundGradientMode = Janus.Windows.UI.BackgroundGradientMode.Vertical
        Me.btnOK.StateStyles.FormatStyle.ForeColor = System.Drawing.Color.White
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseThemes = False
        '
        'OkBox
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(116, 63)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ForeColor = System.Drawing.Color.Silver
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OkBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Message"
        Me.TopMost = True
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.InternalContentPanel.ResumeLayout(False)
        Me.InternalContentPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
