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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.hlLSwebsite = New System.Windows.Forms.LinkLabel()
        Me.panelCredits = New System.Windows.Forms.Panel()
        Me.txtCredits = New System.Windows.Forms.Label()
        Me.timerCreditScroll = New System.Windows.Forms.Timer(Me.components)
        Me.panelCredits.SuspendLayout()
        Me.SuspendLayout()
        '
        'hlLSwebsite
        '
        Me.hlLSwebsite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.hlLSwebsite.BackColor = System.Drawing.Color.Black
        Me.hlLSwebsite.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.hlLSwebsite.Location = New System.Drawing.Point(340, 390)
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
        Me.panelCredits.Location = New System.Drawing.Point(340, 183)
        Me.panelCredits.Name = "panelCredits"
        Me.panelCredits.Size = New System.Drawing.Size(520, 204)
        Me.panelCredits.TabIndex = 24
        '
        'txtCredits
        '
        Me.txtCredits.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCredits.ForeColor = System.Drawing.Color.DimGray
        Me.txtCredits.Location = New System.Drawing.Point(32, 25)
        Me.txtCredits.Name = "txtCredits"
        Me.txtCredits.Size = New System.Drawing.Size(229, 60)
        Me.txtCredits.TabIndex = 1
        Me.txtCredits.Text = "Label1"
        Me.txtCredits.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'timerCreditScroll
        '
        Me.timerCreditScroll.Enabled = True
        Me.timerCreditScroll.Interval = 39
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(895, 417)
        Me.Controls.Add(Me.hlLSwebsite)
        Me.Controls.Add(Me.panelCredits)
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
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panelCredits As System.Windows.Forms.Panel
    Friend WithEvents timerCreditScroll As System.Windows.Forms.Timer
    Friend WithEvents txtCredits As System.Windows.Forms.Label
    Friend WithEvents hlLSwebsite As System.Windows.Forms.LinkLabel

End Class
