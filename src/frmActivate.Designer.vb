<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivate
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActivate))
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtKey = New System.Windows.Forms.TextBox
        Me.lblAlreadyActivated = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblNotPaidForLicense = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdActivate = New System.Windows.Forms.Button
        Me.llWebSite = New System.Windows.Forms.LinkLabel
        Me.llSLA = New System.Windows.Forms.LinkLabel
        Me.cmdRemoveLicense = New System.Windows.Forms.Button
        Me.txtProgress = New System.Windows.Forms.TextBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Name:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(72, 19)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(217, 20)
        Me.txtName.TabIndex = 0
        Me.txtName.WordWrap = False
        '
        'txtKey
        '
        Me.txtKey.Location = New System.Drawing.Point(72, 45)
        Me.txtKey.Name = "txtKey"
        Me.txtKey.Size = New System.Drawing.Size(104, 20)
        Me.txtKey.TabIndex = 0
        Me.txtKey.UseSystemPasswordChar = True
        Me.txtKey.WordWrap = False
        '
        'lblAlreadyActivated
        '
        Me.lblAlreadyActivated.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAlreadyActivated.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.lblAlreadyActivated.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlreadyActivated.ForeColor = System.Drawing.Color.White
        Me.lblAlreadyActivated.Location = New System.Drawing.Point(12, 9)
        Me.lblAlreadyActivated.Name = "lblAlreadyActivated"
        Me.lblAlreadyActivated.Size = New System.Drawing.Size(341, 45)
        Me.lblAlreadyActivated.TabIndex = 20
        Me.lblAlreadyActivated.Text = "Valid License Activated"
        Me.lblAlreadyActivated.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAlreadyActivated.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(10, 333)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(178, 18)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = " *Internet Connection Required"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.txtKey)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 67)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(341, 80)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "License Key"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(24, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Key:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblNotPaidForLicense
        '
        Me.lblNotPaidForLicense.BackColor = System.Drawing.Color.Transparent
        Me.lblNotPaidForLicense.Location = New System.Drawing.Point(32, 9)
        Me.lblNotPaidForLicense.Name = "lblNotPaidForLicense"
        Me.lblNotPaidForLicense.Size = New System.Drawing.Size(300, 31)
        Me.lblNotPaidForLicense.TabIndex = 17
        Me.lblNotPaidForLicense.Text = "To activate remote control, enter your license below:"
        Me.lblNotPaidForLicense.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdCancel.Location = New System.Drawing.Point(253, 354)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(100, 30)
        Me.cmdCancel.TabIndex = 14
        Me.cmdCancel.Text = "Close"
        '
        'cmdActivate
        '
        Me.cmdActivate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdActivate.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdActivate.Location = New System.Drawing.Point(147, 354)
        Me.cmdActivate.Name = "cmdActivate"
        Me.cmdActivate.Size = New System.Drawing.Size(100, 30)
        Me.cmdActivate.TabIndex = 13
        Me.cmdActivate.Text = "Activate*"
        '
        'llWebSite
        '
        Me.llWebSite.BackColor = System.Drawing.Color.Transparent
        Me.llWebSite.Location = New System.Drawing.Point(32, 40)
        Me.llWebSite.Name = "llWebSite"
        Me.llWebSite.Size = New System.Drawing.Size(300, 15)
        Me.llWebSite.TabIndex = 15
        Me.llWebSite.TabStop = True
        Me.llWebSite.Text = "To purchase a license key, click here*"
        Me.llWebSite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'llSLA
        '
        Me.llSLA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llSLA.BackColor = System.Drawing.Color.Transparent
        Me.llSLA.Location = New System.Drawing.Point(9, 150)
        Me.llSLA.Name = "llSLA"
        Me.llSLA.Size = New System.Drawing.Size(344, 15)
        Me.llSLA.TabIndex = 21
        Me.llSLA.TabStop = True
        Me.llSLA.Text = "Click here to read Software License Agreement*"
        Me.llSLA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdRemoveLicense
        '
        Me.cmdRemoveLicense.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRemoveLicense.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdRemoveLicense.Location = New System.Drawing.Point(12, 354)
        Me.cmdRemoveLicense.Name = "cmdRemoveLicense"
        Me.cmdRemoveLicense.Size = New System.Drawing.Size(120, 30)
        Me.cmdRemoveLicense.TabIndex = 22
        Me.cmdRemoveLicense.Text = "Remove License*"
        '
        'txtProgress
        '
        Me.txtProgress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProgress.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProgress.Location = New System.Drawing.Point(12, 168)
        Me.txtProgress.Multiline = True
        Me.txtProgress.Name = "txtProgress"
        Me.txtProgress.ReadOnly = True
        Me.txtProgress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProgress.Size = New System.Drawing.Size(341, 162)
        Me.txtProgress.TabIndex = 23
        Me.txtProgress.Visible = False
        '
        'frmActivate
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(365, 396)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtProgress)
        Me.Controls.Add(Me.cmdRemoveLicense)
        Me.Controls.Add(Me.llSLA)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdActivate)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblNotPaidForLicense)
        Me.Controls.Add(Me.llWebSite)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblAlreadyActivated)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmActivate"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Remote Synch License Activation"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtKey As System.Windows.Forms.TextBox
    Friend WithEvents lblAlreadyActivated As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblNotPaidForLicense As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdActivate As System.Windows.Forms.Button
    Friend WithEvents llWebSite As System.Windows.Forms.LinkLabel
    Friend WithEvents llSLA As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdRemoveLicense As System.Windows.Forms.Button
    Friend WithEvents txtProgress As System.Windows.Forms.TextBox
End Class
