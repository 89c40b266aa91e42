<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRemoteShare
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormRemoteShare))
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.PanelText = New System.Windows.Forms.Panel()
        Me.LabelText = New System.Windows.Forms.Label()
        Me.PanelTransfer = New System.Windows.Forms.Panel()
        Me.ProgressBarTransfer = New System.Windows.Forms.ProgressBar()
        Me.LabelTransfer = New System.Windows.Forms.Label()
        Me.PanelText.SuspendLayout()
        Me.PanelTransfer.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.cmdCancel.FlatAppearance.BorderSize = 0
        Me.cmdCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.ForeColor = System.Drawing.Color.Gray
        Me.cmdCancel.Location = New System.Drawing.Point(846, 519)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(150, 30)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'PanelText
        '
        Me.PanelText.BackColor = System.Drawing.Color.Transparent
        Me.PanelText.Controls.Add(Me.LabelText)
        Me.PanelText.Location = New System.Drawing.Point(12, 12)
        Me.PanelText.Name = "PanelText"
        Me.PanelText.Size = New System.Drawing.Size(984, 488)
        Me.PanelText.TabIndex = 8
        '
        'LabelText
        '
        Me.LabelText.AutoSize = True
        Me.LabelText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelText.ForeColor = System.Drawing.Color.Gold
        Me.LabelText.Location = New System.Drawing.Point(-3, 0)
        Me.LabelText.Name = "LabelText"
        Me.LabelText.Size = New System.Drawing.Size(74, 18)
        Me.LabelText.TabIndex = 0
        Me.LabelText.Text = "LabelText"
        '
        'PanelTransfer
        '
        Me.PanelTransfer.BackColor = System.Drawing.Color.Transparent
        Me.PanelTransfer.Controls.Add(Me.ProgressBarTransfer)
        Me.PanelTransfer.Controls.Add(Me.LabelTransfer)
        Me.PanelTransfer.Location = New System.Drawing.Point(12, 507)
        Me.PanelTransfer.Name = "PanelTransfer"
        Me.PanelTransfer.Size = New System.Drawing.Size(828, 57)
        Me.PanelTransfer.TabIndex = 9
        Me.PanelTransfer.Visible = False
        '
        'ProgressBarTransfer
        '
        Me.ProgressBarTransfer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarTransfer.BackColor = System.Drawing.Color.Black
        Me.ProgressBarTransfer.ForeColor = System.Drawing.Color.Gray
        Me.ProgressBarTransfer.Location = New System.Drawing.Point(226, 20)
        Me.ProgressBarTransfer.Name = "ProgressBarTransfer"
        Me.ProgressBarTransfer.Size = New System.Drawing.Size(597, 15)
        Me.ProgressBarTransfer.TabIndex = 7
        '
        'LabelTransfer
        '
        Me.LabelTransfer.BackColor = System.Drawing.Color.Transparent
        Me.LabelTransfer.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTransfer.ForeColor = System.Drawing.Color.Lime
        Me.LabelTransfer.Location = New System.Drawing.Point(5, 16)
        Me.LabelTransfer.Name = "LabelTransfer"
        Me.LabelTransfer.Size = New System.Drawing.Size(215, 23)
        Me.LabelTransfer.TabIndex = 8
        Me.LabelTransfer.Text = "LabelTransfer"
        Me.LabelTransfer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FormRemoteShare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1008, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelTransfer)
        Me.Controls.Add(Me.PanelText)
        Me.Controls.Add(Me.cmdCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormRemoteShare"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Remote Share Mode"
        Me.PanelText.ResumeLayout(False)
        Me.PanelText.PerformLayout()
        Me.PanelTransfer.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCancel As Button
    Friend WithEvents PanelText As Panel
    Friend WithEvents LabelText As Label
    Friend WithEvents PanelTransfer As Panel
    Friend WithEvents ProgressBarTransfer As ProgressBar
    Friend WithEvents LabelTransfer As Label
End Class
