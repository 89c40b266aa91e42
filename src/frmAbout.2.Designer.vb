<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.hlLSwebsite = New System.Windows.Forms.LinkLabel()
        Me.panelCredits = New System.Windows.Forms.Panel()
        Me.txtCredits = New System.Windows.Forms.TextBox()
        Me.timerCreditScroll = New System.Windows.Forms.Timer(Me.components)
        Me.panelCredits.SuspendLayout()
        Me.SuspendLayout()
        '
        'hlLSwebsite
        '
        Me.hlLSwebsite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.hlLSwebsite.BackColor = System.Drawing.Color.Black
        Me.hlLSwebsite.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.hlLSwebsite.Location = New System.Drawing.Point(497, 250)
        Me.hlLSwebsite.Margin = New System.Windows.Forms.Padding(0)
        Me.hlLSwebsite.Name = "hlLSwebsite"
        Me.hlLSwebsite.Size = New System.Drawing.Size(75, 19)
        Me.hlLSwebsite.TabIndex = 19
        Me.hlLSwebsite.TabStop = True
        Me.hlLSwebsite.Text = "Contoso"
        Me.hlLSwebsite.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'panelCredits
        '
        Me.panelCredits.BackColor = System.Drawing.Color.Transparent
        Me.panelCredits.Controls.Add(Me.txtCredits)
        Me.panelCredits.Location = New System.Drawing.Point(234, 147)
        Me.panelCredits.Name = "panelCredits"
        Me.panelCredits.Size = New System.Drawing.Size(321, 100)
        Me.panelCredits.TabIndex = 24
        '
        'txtCredits
        '
        Me.txtCredits.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtCredits.BackColor = System.Drawing.Color.Black
        Me.txtCredits.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCredits.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCredits.ForeColor = System.Drawing.Color.DimGray
        Me.txtCredits.Location = New System.Drawing.Point(58, 20)
        Me.txtCredits.Multiline = True
        Me.txtCredits.Name = "txtCredits"
        Me.txtCredits.ReadOnly = True
        Me.txtCredits.ShortcutsEnabled = False
        Me.txtCredits.Size = New System.Drawing.Size(217, 57)
        Me.txtCredits.TabIndex = 0
        Me.txtCredits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'timerCreditScroll
        '
        Me.timerCreditScroll.Enabled = True
        Me.timerCreditScroll.Interval = 80
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(558, 265)
        Me.Controls.Add(Me.panelCredits)
        Me.Controls.Add(Me.hlLSwebsite)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.panelCredits.ResumeLayout(False)
        Me.panelCredits.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents hlLSwebsite As System.Windows.Forms.LinkLabel
End Class
