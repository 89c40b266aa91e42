<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRemoteShareSetup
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
        Me.CBsubfolders = New System.Windows.Forms.CheckBox()
        Me.TextBoxShareName = New System.Windows.Forms.TextBox()
        Me.gbShareAccessLevel = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.rbReadAdd = New System.Windows.Forms.RadioButton()
        Me.rbReadOnly = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdOK = New System.Windows.Forms.Button()
        Me.CmdCancel = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.gbShareAccessLevel.SuspendLayout()
        Me.SuspendLayout()
        '
        'CBsubfolders
        '
        Me.CBsubfolders.AutoSize = True
        Me.CBsubfolders.Location = New System.Drawing.Point(41, 12)
        Me.CBsubfolders.Name = "CBsubfolders"
        Me.CBsubfolders.Size = New System.Drawing.Size(114, 17)
        Me.CBsubfolders.TabIndex = 0
        Me.CBsubfolders.Text = "Include Subfolders"
        Me.CBsubfolders.UseVisualStyleBackColor = True
        '
        'TextBoxShareName
        '
        Me.TextBoxShareName.Location = New System.Drawing.Point(211, 168)
        Me.TextBoxShareName.Name = "TextBoxShareName"
        Me.TextBoxShareName.Size = New System.Drawing.Size(108, 20)
        Me.TextBoxShareName.TabIndex = 1
        Me.TextBoxShareName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbShareAccessLevel
        '
        Me.gbShareAccessLevel.Controls.Add(Me.RadioButton3)
        Me.gbShareAccessLevel.Controls.Add(Me.rbReadAdd)
        Me.gbShareAccessLevel.Controls.Add(Me.rbReadOnly)
        Me.gbShareAccessLevel.Location = New System.Drawing.Point(34, 47)
        Me.gbShareAccessLevel.Name = "gbShareAccessLevel"
        Me.gbShareAccessLevel.Size = New System.Drawing.Size(389, 100)
        Me.gbShareAccessLevel.TabIndex = 2
        Me.gbShareAccessLevel.TabStop = False
        Me.gbShareAccessLevel.Text = "Share Access Level"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(131, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(204, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Full Control (includes delete && replace)"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'rbReadAdd
        '
        Me.rbReadAdd.AutoSize = True
        Me.rbReadAdd.Location = New System.Drawing.Point(131, 42)
        Me.rbReadAdd.Name = "rbReadAdd"
        Me.rbReadAdd.Size = New System.Drawing.Size(106, 17)
        Me.rbReadAdd.TabIndex = 1
        Me.rbReadAdd.Text = "Read && Add Only"
        Me.rbReadAdd.UseVisualStyleBackColor = True
        '
        'rbReadOnly
        '
        Me.rbReadOnly.AutoSize = True
        Me.rbReadOnly.Location = New System.Drawing.Point(131, 65)
        Me.rbReadOnly.Name = "rbReadOnly"
        Me.rbReadOnly.Size = New System.Drawing.Size(75, 17)
        Me.rbReadOnly.TabIndex = 0
        Me.rbReadOnly.Text = "Read Only"
        Me.rbReadOnly.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(139, 171)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Share Name"
        '
        'CmdOK
        '
        Me.CmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmdOK.Location = New System.Drawing.Point(237, 245)
        Me.CmdOK.Name = "CmdOK"
        Me.CmdOK.Size = New System.Drawing.Size(100, 30)
        Me.CmdOK.TabIndex = 4
        Me.CmdOK.Text = "Share"
        Me.CmdOK.UseVisualStyleBackColor = True
        '
        'CmdCancel
        '
        Me.CmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CmdCancel.Location = New System.Drawing.Point(343, 245)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(100, 30)
        Me.CmdCancel.TabIndex = 5
        Me.CmdCancel.Text = "Cancel"
        Me.CmdCancel.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(139, 197)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Password"
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Location = New System.Drawing.Point(211, 194)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxPassword.Size = New System.Drawing.Size(108, 20)
        Me.TextBoxPassword.TabIndex = 6
        Me.TextBoxPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FormRemoteShareSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(455, 287)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxPassword)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdOK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.gbShareAccessLevel)
        Me.Controls.Add(Me.TextBoxShareName)
        Me.Controls.Add(Me.CBsubfolders)
        Me.KeyPreview = True
        Me.Name = "FormRemoteShareSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Remote Share Setup"
        Me.gbShareAccessLevel.ResumeLayout(False)
        Me.gbShareAccessLevel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CBsubfolders As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxShareName As System.Windows.Forms.TextBox
    Friend WithEvents gbShareAccessLevel As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbReadAdd As System.Windows.Forms.RadioButton
    Friend WithEvents rbReadOnly As System.Windows.Forms.RadioButton
    Friend WithEvents CmdOK As System.Windows.Forms.Button
    Friend WithEvents CmdCancel As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
End Class
