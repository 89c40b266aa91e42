<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAnalyze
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAnalyze))
        Me.CBsubfolders = New System.Windows.Forms.CheckBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.CmdAnalyze = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'CBsubfolders
        '
        Me.CBsubfolders.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBsubfolders.ForeColor = System.Drawing.Color.Gray
        Me.CBsubfolders.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CBsubfolders.Location = New System.Drawing.Point(116, 49)
        Me.CBsubfolders.Name = "CBsubfolders"
        Me.CBsubfolders.Size = New System.Drawing.Size(150, 40)
        Me.CBsubfolders.TabIndex = 0
        Me.CBsubfolders.Text = "Include Subfolders"
        Me.CBsubfolders.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CBsubfolders.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.cmdCancel.FlatAppearance.BorderSize = 0
        Me.cmdCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancel.ForeColor = System.Drawing.Color.Gray
        Me.cmdCancel.Location = New System.Drawing.Point(247, 119)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(125, 30)
        Me.cmdCancel.TabIndex = 7
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'CmdAnalyze
        '
        Me.CmdAnalyze.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmdAnalyze.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.CmdAnalyze.FlatAppearance.BorderSize = 0
        Me.CmdAnalyze.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdAnalyze.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdAnalyze.ForeColor = System.Drawing.Color.Gray
        Me.CmdAnalyze.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CmdAnalyze.Location = New System.Drawing.Point(116, 119)
        Me.CmdAnalyze.Name = "CmdAnalyze"
        Me.CmdAnalyze.Size = New System.Drawing.Size(125, 30)
        Me.CmdAnalyze.TabIndex = 8
        Me.CmdAnalyze.Text = "Analyze"
        Me.CmdAnalyze.UseVisualStyleBackColor = False
        '
        'FormAnalyze
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(384, 161)
        Me.ControlBox = False
        Me.Controls.Add(Me.CmdAnalyze)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.CBsubfolders)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAnalyze"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Analyze Folders"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CBsubfolders As System.Windows.Forms.CheckBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents CmdAnalyze As System.Windows.Forms.Button
End Class
