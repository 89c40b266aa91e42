Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ColScrollRegion1 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion2 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion3 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion4 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion5 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion6 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion7 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion8 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion9 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion10 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion11 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion12 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion13 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion14 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion15 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion16 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion17 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion18 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion19 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion20 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion21 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion22 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion23 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion24 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion25 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion26 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion27 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion28 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion29 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion30 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion31 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion32 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion33 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion34 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion35 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion36 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion37 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion38 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion39 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion40 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion41 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion42 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion43 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion44 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(456)
        Dim ColScrollRegion45 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(466)
        Dim ColScrollRegion46 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(501)
        Dim ColScrollRegion47 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(501)
        Dim ColScrollRegion48 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(501)
        Dim ColScrollRegion49 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(501)
        Dim ColScrollRegion50 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(501)
        Dim ColScrollRegion51 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion52 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion53 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion54 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion55 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion56 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion57 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion58 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion59 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion60 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion61 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion62 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion63 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(454)
        Dim ColScrollRegion64 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion65 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion66 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion67 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion68 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion69 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion70 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion71 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion72 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion73 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion74 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion75 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion76 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion77 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion78 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion79 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion80 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion81 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion82 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion83 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion84 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion85 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion86 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion87 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion88 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion89 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion90 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion91 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion92 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion93 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion94 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion95 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion96 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion97 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion98 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(448)
        Dim ColScrollRegion99 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion100 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion101 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion102 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion103 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion104 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion105 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion106 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion107 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion108 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion109 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion110 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion111 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion112 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion113 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion114 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion115 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion116 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion117 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion118 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion119 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion120 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion121 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion122 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion123 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion124 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion125 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion126 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion127 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion128 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion129 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion130 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(509)
        Dim ColScrollRegion131 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(298)
        Dim ColScrollRegion132 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(298)
        Dim ColScrollRegion133 As Infragistics.Win.UltraWinGrid.ColScrollRegion = New Infragistics.Win.UltraWinGrid.ColScrollRegion(298)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lst2 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.tsFolder2 = New System.Windows.Forms.ToolStrip()
        Me.lblFolder2 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdSelectFolder2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel14 = New System.Windows.Forms.ToolStripLabel()
        Me.lblTotal2 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdDeleteAll2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel15 = New System.Windows.Forms.ToolStripLabel()
        Me.lblSelected2 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdDeleteSelected2 = New System.Windows.Forms.ToolStripButton()
        Me.cmdRemove2 = New System.Windows.Forms.ToolStripButton()
        Me.cmdCancelSelect2 = New System.Windows.Forms.ToolStripButton()
        Me.lblPath2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lst1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.tsFolder1 = New System.Windows.Forms.ToolStrip()
        Me.lblFolder1 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdSelectFolder1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel12 = New System.Windows.Forms.ToolStripLabel()
        Me.lblTotal1 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdDeleteAll1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel13 = New System.Windows.Forms.ToolStripLabel()
        Me.lblSelected1 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdDeleteSelected1 = New System.Windows.Forms.ToolStripButton()
        Me.cmdRemove1 = New System.Windows.Forms.ToolStripButton()
        Me.cmdCancelSelect1 = New System.Windows.Forms.ToolStripButton()
        Me.lblPath1 = New System.Windows.Forms.Label()
        Me.PanelCenter = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tsCenter = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.cmdAnalyze = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.lblMode = New System.Windows.Forms.ToolStripLabel()
        Me.menuViewMode = New System.Windows.Forms.ToolStripDropDownButton()
        Me.vmSynchronize = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmCloneFolder1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmCloneFolder2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmNewFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmNewerFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmOlderFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmLargerFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.vmSmallerFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.lblAction = New System.Windows.Forms.ToolStripLabel()
        Me.cmdClone1 = New System.Windows.Forms.ToolStripButton()
        Me.cmdClone2 = New System.Windows.Forms.ToolStripButton()
        Me.cmdSendRight = New System.Windows.Forms.ToolStripButton()
        Me.cmdSynch = New System.Windows.Forms.ToolStripButton()
        Me.cmdSendLeft = New System.Windows.Forms.ToolStripButton()
        Me.cmdSendSelRight = New System.Windows.Forms.ToolStripButton()
        Me.cmdSynchSel = New System.Windows.Forms.ToolStripButton()
        Me.cmdSendSelLeft = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.lblFilesInSynch = New System.Windows.Forms.ToolStripLabel()
        Me.lblTotalMatches = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.MenuOptions = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MenuRecentSynchs = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuClearRecent = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuRecentSynch1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentSynch2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentSynch3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentSynch4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentSynch5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentSynch6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentSynch7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentSynch8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRecentSynch9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdLicense = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSkin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFullScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuWindowMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdHelp = New System.Windows.Forms.ToolStripButton()
        Me.cmdAbout = New System.Windows.Forms.ToolStripButton()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.panelProgress = New System.Windows.Forms.Panel()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.cmdCancelProgress = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.tlpMain.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.lst2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsFolder2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.lst1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsFolder1.SuspendLayout()
        Me.PanelCenter.SuspendLayout()
        Me.tsCenter.SuspendLayout()
        Me.panelProgress.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpMain
        '
        Me.tlpMain.BackColor = System.Drawing.Color.Black
        Me.tlpMain.ColumnCount = 3
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpMain.Controls.Add(Me.Panel2, 2, 0)
        Me.tlpMain.Controls.Add(Me.Panel1, 0, 0)
        Me.tlpMain.Controls.Add(Me.PanelCenter, 1, 0)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 1
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 761.0!))
        Me.tlpMain.Size = New System.Drawing.Size(1008, 561)
        Me.tlpMain.TabIndex = 63
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoSize = True
        Me.Panel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel2.Controls.Add(Me.lst2)
        Me.Panel2.Controls.Add(Me.tsFolder2)
        Me.Panel2.Controls.Add(Me.lblPath2)
        Me.Panel2.ForeColor = System.Drawing.Color.DarkGray
        Me.Panel2.Location = New System.Drawing.Point(554, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(454, 561)
        Me.Panel2.TabIndex = 2
        '
        'lst2
        '
        Me.lst2.Cursor = System.Windows.Forms.Cursors.Default
        Appearance62.BackColor = System.Drawing.Color.Black
        Appearance62.FontData.Name = "Arial"
        Appearance62.FontData.SizeInPoints = 10.0!
        Appearance62.ForeColor = System.Drawing.Color.Gray
        Appearance62.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lst2.DisplayLayout.Appearance = Appearance62
        Me.lst2.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.lst2.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lst2.DisplayLayout.GroupByBox.Hidden = True
        Me.lst2.DisplayLayout.MaxRowScrollRegions = 1
        Me.lst2.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.lst2.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.lst2.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst2.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst2.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Appearance63.BackColor = System.Drawing.Color.Transparent
        Me.lst2.DisplayLayout.Override.CardAreaAppearance = Appearance63
        Me.lst2.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.lst2.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance64.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Appearance64.BackColor2 = System.Drawing.Color.Black
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance64.FontData.Name = "Arial"
        Appearance64.FontData.SizeInPoints = 8.0!
        Appearance64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Appearance64.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lst2.DisplayLayout.Override.HeaderAppearance = Appearance64
        Appearance65.BackColor = System.Drawing.Color.Black
        Appearance65.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance65.ForeColor = System.Drawing.Color.Silver
        Me.lst2.DisplayLayout.Override.RowAppearance = Appearance65
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lst2.DisplayLayout.Override.RowSelectorAppearance = Appearance2
        Me.lst2.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst2.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance66.BackColor = System.Drawing.Color.MediumBlue
        Appearance66.BackColor2 = System.Drawing.Color.MidnightBlue
        Appearance66.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance66.ForeColor = System.Drawing.Color.White
        Me.lst2.DisplayLayout.Override.SelectedRowAppearance = Appearance66
        Me.lst2.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lst2.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lst2.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
        Appearance4.BackColor = System.Drawing.Color.Black
        ScrollBarLook1.Appearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.Transparent
        ScrollBarLook1.AppearanceHorizontal = Appearance5
        Appearance6.BackColor = System.Drawing.Color.Transparent
        ScrollBarLook1.AppearanceVertical = Appearance6
        Appearance7.AlphaLevel = CType(50, Short)
        Appearance7.BorderAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook1.ButtonAppearance = Appearance7
        Me.lst2.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.lst2.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.lst2.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lst2.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lst2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lst2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lst2.Location = New System.Drawing.Point(0, 70)
        Me.lst2.Margin = New System.Windows.Forms.Padding(0)
        Me.lst2.Name = "lst2"
        Me.lst2.Size = New System.Drawing.Size(454, 491)
        Me.lst2.TabIndex = 57
        Me.lst2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tsFolder2
        '
        Me.tsFolder2.AutoSize = False
        Me.tsFolder2.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.tsFolder2.GripMargin = New System.Windows.Forms.Padding(0)
        Me.tsFolder2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFolder2.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tsFolder2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblFolder2, Me.cmdSelectFolder2, Me.ToolStripLabel14, Me.lblTotal2, Me.cmdDeleteAll2, Me.ToolStripLabel15, Me.lblSelected2, Me.cmdDeleteSelected2, Me.cmdRemove2, Me.cmdCancelSelect2})
        Me.tsFolder2.Location = New System.Drawing.Point(0, 38)
        Me.tsFolder2.Name = "tsFolder2"
        Me.tsFolder2.Padding = New System.Windows.Forms.Padding(0)
        Me.tsFolder2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFolder2.Size = New System.Drawing.Size(454, 32)
        Me.tsFolder2.TabIndex = 59
        Me.tsFolder2.Text = "ToolStrip4"
        '
        'lblFolder2
        '
        Me.lblFolder2.AutoSize = False
        Me.lblFolder2.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.lblFolder2.Font = New System.Drawing.Font("Arial Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolder2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFolder2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblFolder2.Name = "lblFolder2"
        Me.lblFolder2.Size = New System.Drawing.Size(81, 25)
        Me.lblFolder2.Text = "Folder 2 "
        Me.lblFolder2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdSelectFolder2
        '
        Me.cmdSelectFolder2.ForeColor = System.Drawing.Color.Gray
        Me.cmdSelectFolder2.Image = CType(resources.GetObject("cmdSelectFolder2.Image"), System.Drawing.Image)
        Me.cmdSelectFolder2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdSelectFolder2.Name = "cmdSelectFolder2"
        Me.cmdSelectFolder2.Size = New System.Drawing.Size(28, 29)
        Me.cmdSelectFolder2.ToolTipText = "Select Folder 2"
        '
        'ToolStripLabel14
        '
        Me.ToolStripLabel14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel14.Name = "ToolStripLabel14"
        Me.ToolStripLabel14.Size = New System.Drawing.Size(16, 29)
        Me.ToolStripLabel14.Text = "   "
        '
        'lblTotal2
        '
        Me.lblTotal2.ForeColor = System.Drawing.Color.DimGray
        Me.lblTotal2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblTotal2.Name = "lblTotal2"
        Me.lblTotal2.Size = New System.Drawing.Size(45, 29)
        Me.lblTotal2.Text = "Total: 0"
        '
        'cmdDeleteAll2
        '
        Me.cmdDeleteAll2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdDeleteAll2.Image = CType(resources.GetObject("cmdDeleteAll2.Image"), System.Drawing.Image)
        Me.cmdDeleteAll2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdDeleteAll2.Name = "cmdDeleteAll2"
        Me.cmdDeleteAll2.Size = New System.Drawing.Size(28, 29)
        Me.cmdDeleteAll2.ToolTipText = "Delete All Files in List"
        '
        'ToolStripLabel15
        '
        Me.ToolStripLabel15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel15.Name = "ToolStripLabel15"
        Me.ToolStripLabel15.Size = New System.Drawing.Size(16, 29)
        Me.ToolStripLabel15.Text = "   "
        '
        'lblSelected2
        '
        Me.lblSelected2.ForeColor = System.Drawing.Color.DimGray
        Me.lblSelected2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblSelected2.Name = "lblSelected2"
        Me.lblSelected2.Size = New System.Drawing.Size(63, 29)
        Me.lblSelected2.Text = "Selected: 0"
        '
        'cmdDeleteSelected2
        '
        Me.cmdDeleteSelected2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdDeleteSelected2.Image = CType(resources.GetObject("cmdDeleteSelected2.Image"), System.Drawing.Image)
        Me.cmdDeleteSelected2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdDeleteSelected2.Name = "cmdDeleteSelected2"
        Me.cmdDeleteSelected2.Size = New System.Drawing.Size(28, 29)
        Me.cmdDeleteSelected2.Text = "ToolStripButton13"
        Me.cmdDeleteSelected2.ToolTipText = "Delete Selected File(s)"
        '
        'cmdRemove2
        '
        Me.cmdRemove2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdRemove2.Image = CType(resources.GetObject("cmdRemove2.Image"), System.Drawing.Image)
        Me.cmdRemove2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdRemove2.Name = "cmdRemove2"
        Me.cmdRemove2.Size = New System.Drawing.Size(28, 29)
        Me.cmdRemove2.ToolTipText = "Remove Selected File(s) from List (without deleting)"
        '
        'cmdCancelSelect2
        '
        Me.cmdCancelSelect2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCancelSelect2.Image = CType(resources.GetObject("cmdCancelSelect2.Image"), System.Drawing.Image)
        Me.cmdCancelSelect2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdCancelSelect2.Name = "cmdCancelSelect2"
        Me.cmdCancelSelect2.Size = New System.Drawing.Size(28, 29)
        Me.cmdCancelSelect2.ToolTipText = "Cancel Select"
        '
        'lblPath2
        '
        Me.lblPath2.BackColor = System.Drawing.Color.Black
        Me.lblPath2.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPath2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPath2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblPath2.Location = New System.Drawing.Point(0, 0)
        Me.lblPath2.Name = "lblPath2"
        Me.lblPath2.Size = New System.Drawing.Size(454, 38)
        Me.lblPath2.TabIndex = 3
        Me.lblPath2.Text = "lblPath2"
        Me.lblPath2.UseMnemonic = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.lst1)
        Me.Panel1.Controls.Add(Me.tsFolder1)
        Me.Panel1.Controls.Add(Me.lblPath1)
        Me.Panel1.ForeColor = System.Drawing.Color.DarkGray
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(454, 561)
        Me.Panel1.TabIndex = 1
        '
        'lst1
        '
        Appearance8.BackColor = System.Drawing.Color.Black
        Appearance8.FontData.Name = "Arial"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.Gray
        Appearance8.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer), CType(CType(32, Byte), Integer))
        Me.lst1.DisplayLayout.Appearance = Appearance8
        Me.lst1.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.lst1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion1)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion2)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion3)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion4)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion5)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion6)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion7)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion8)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion9)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion10)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion11)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion12)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion13)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion14)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion15)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion16)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion17)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion18)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion19)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion20)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion21)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion22)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion23)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion24)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion25)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion26)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion27)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion28)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion29)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion30)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion31)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion32)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion33)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion34)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion35)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion36)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion37)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion38)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion39)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion40)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion41)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion42)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion43)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion44)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion45)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion46)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion47)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion48)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion49)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion50)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion51)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion52)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion53)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion54)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion55)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion56)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion57)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion58)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion59)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion60)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion61)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion62)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion63)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion64)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion65)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion66)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion67)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion68)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion69)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion70)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion71)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion72)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion73)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion74)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion75)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion76)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion77)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion78)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion79)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion80)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion81)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion82)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion83)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion84)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion85)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion86)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion87)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion88)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion89)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion90)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion91)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion92)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion93)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion94)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion95)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion96)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion97)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion98)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion99)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion100)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion101)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion102)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion103)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion104)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion105)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion106)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion107)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion108)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion109)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion110)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion111)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion112)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion113)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion114)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion115)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion116)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion117)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion118)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion119)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion120)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion121)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion122)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion123)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion124)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion125)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion126)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion127)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion128)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion129)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion130)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion131)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion132)
        Me.lst1.DisplayLayout.ColScrollRegions.Add(ColScrollRegion133)
        Me.lst1.DisplayLayout.GroupByBox.Hidden = True
        Me.lst1.DisplayLayout.MaxRowScrollRegions = 1
        Me.lst1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.lst1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.lst1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst1.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Me.lst1.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Me.lst1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.lst1.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.Black
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.FontData.Name = "Arial"
        Appearance10.FontData.SizeInPoints = 8.0!
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Appearance10.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lst1.DisplayLayout.Override.HeaderAppearance = Appearance10
        Appearance11.BackColor = System.Drawing.Color.Black
        Appearance11.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance11.ForeColor = System.Drawing.Color.Silver
        Me.lst1.DisplayLayout.Override.RowAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(135, Byte), Integer), CType(CType(214, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(7, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(150, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.lst1.DisplayLayout.Override.RowSelectorAppearance = Appearance12
        Me.lst1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.lst1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Fixed
        Appearance13.BackColor = System.Drawing.Color.MediumBlue
        Appearance13.BackColor2 = System.Drawing.Color.MidnightBlue
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.ForeColor = System.Drawing.Color.White
        Me.lst1.DisplayLayout.Override.SelectedRowAppearance = Appearance13
        Me.lst1.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lst1.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.lst1.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.SingleAutoDrag
        Appearance16.BackColor = System.Drawing.Color.Black
        ScrollBarLook2.Appearance = Appearance16
        Appearance14.BackColor = System.Drawing.Color.Transparent
        ScrollBarLook2.AppearanceHorizontal = Appearance14
        Appearance15.BackColor = System.Drawing.Color.Transparent
        ScrollBarLook2.AppearanceVertical = Appearance15
        Appearance17.AlphaLevel = CType(50, Short)
        Appearance17.BorderAlpha = Infragistics.Win.Alpha.Opaque
        ScrollBarLook2.ButtonAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.Transparent
        ScrollBarLook2.ButtonAppearanceHorizontal = Appearance18
        Appearance19.BackColor = System.Drawing.Color.Black
        ScrollBarLook2.ButtonAppearanceVertical = Appearance19
        Me.lst1.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.lst1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.lst1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.lst1.DisplayLayout.TabNavigation = Infragistics.Win.UltraWinGrid.TabNavigation.NextControl
        Me.lst1.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.lst1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lst1.Location = New System.Drawing.Point(0, 70)
        Me.lst1.Margin = New System.Windows.Forms.Padding(0)
        Me.lst1.Name = "lst1"
        Me.lst1.Size = New System.Drawing.Size(454, 491)
        Me.lst1.TabIndex = 56
        Me.lst1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tsFolder1
        '
        Me.tsFolder1.AutoSize = False
        Me.tsFolder1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.tsFolder1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.tsFolder1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsFolder1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tsFolder1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblFolder1, Me.cmdSelectFolder1, Me.ToolStripLabel12, Me.lblTotal1, Me.cmdDeleteAll1, Me.ToolStripLabel13, Me.lblSelected1, Me.cmdDeleteSelected1, Me.cmdRemove1, Me.cmdCancelSelect1})
        Me.tsFolder1.Location = New System.Drawing.Point(0, 38)
        Me.tsFolder1.Name = "tsFolder1"
        Me.tsFolder1.Padding = New System.Windows.Forms.Padding(0)
        Me.tsFolder1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsFolder1.Size = New System.Drawing.Size(454, 32)
        Me.tsFolder1.TabIndex = 60
        '
        'lblFolder1
        '
        Me.lblFolder1.AutoSize = False
        Me.lblFolder1.Font = New System.Drawing.Font("Arial Black", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolder1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFolder1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblFolder1.Name = "lblFolder1"
        Me.lblFolder1.Size = New System.Drawing.Size(81, 25)
        Me.lblFolder1.Text = "Folder 1 "
        Me.lblFolder1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdSelectFolder1
        '
        Me.cmdSelectFolder1.ForeColor = System.Drawing.Color.Gray
        Me.cmdSelectFolder1.Image = CType(resources.GetObject("cmdSelectFolder1.Image"), System.Drawing.Image)
        Me.cmdSelectFolder1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdSelectFolder1.Name = "cmdSelectFolder1"
        Me.cmdSelectFolder1.Size = New System.Drawing.Size(28, 29)
        Me.cmdSelectFolder1.ToolTipText = "Select Folder 1"
        '
        'ToolStripLabel12
        '
        Me.ToolStripLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel12.Name = "ToolStripLabel12"
        Me.ToolStripLabel12.Size = New System.Drawing.Size(16, 29)
        Me.ToolStripLabel12.Text = "   "
        '
        'lblTotal1
        '
        Me.lblTotal1.ForeColor = System.Drawing.Color.DimGray
        Me.lblTotal1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.Size = New System.Drawing.Size(45, 29)
        Me.lblTotal1.Text = "Total: 0"
        '
        'cmdDeleteAll1
        '
        Me.cmdDeleteAll1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdDeleteAll1.Image = CType(resources.GetObject("cmdDeleteAll1.Image"), System.Drawing.Image)
        Me.cmdDeleteAll1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdDeleteAll1.Name = "cmdDeleteAll1"
        Me.cmdDeleteAll1.Size = New System.Drawing.Size(28, 29)
        Me.cmdDeleteAll1.ToolTipText = "Delete All Files in List"
        '
        'ToolStripLabel13
        '
        Me.ToolStripLabel13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel13.Name = "ToolStripLabel13"
        Me.ToolStripLabel13.Size = New System.Drawing.Size(16, 29)
        Me.ToolStripLabel13.Text = "   "
        '
        'lblSelected1
        '
        Me.lblSelected1.ForeColor = System.Drawing.Color.DimGray
        Me.lblSelected1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.lblSelected1.Name = "lblSelected1"
        Me.lblSelected1.Size = New System.Drawing.Size(63, 29)
        Me.lblSelected1.Text = "Selected: 0"
        '
        'cmdDeleteSelected1
        '
        Me.cmdDeleteSelected1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdDeleteSelected1.Image = CType(resources.GetObject("cmdDeleteSelected1.Image"), System.Drawing.Image)
        Me.cmdDeleteSelected1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdDeleteSelected1.Name = "cmdDeleteSelected1"
        Me.cmdDeleteSelected1.Size = New System.Drawing.Size(28, 29)
        Me.cmdDeleteSelected1.ToolTipText = "Delete Selected File(s)"
        '
        'cmdRemove1
        '
        Me.cmdRemove1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdRemove1.Image = CType(resources.GetObject("cmdRemove1.Image"), System.Drawing.Image)
        Me.cmdRemove1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdRemove1.Name = "cmdRemove1"
        Me.cmdRemove1.Size = New System.Drawing.Size(28, 29)
        Me.cmdRemove1.ToolTipText = "Remove Selected File(s) from List (without deleting)"
        '
        'cmdCancelSelect1
        '
        Me.cmdCancelSelect1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdCancelSelect1.Image = CType(resources.GetObject("cmdCancelSelect1.Image"), System.Drawing.Image)
        Me.cmdCancelSelect1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdCancelSelect1.Name = "cmdCancelSelect1"
        Me.cmdCancelSelect1.Size = New System.Drawing.Size(28, 29)
        Me.cmdCancelSelect1.ToolTipText = "Cancel Select"
        '
        'lblPath1
        '
        Me.lblPath1.BackColor = System.Drawing.Color.Black
        Me.lblPath1.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblPath1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPath1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblPath1.Location = New System.Drawing.Point(0, 0)
        Me.lblPath1.Name = "lblPath1"
        Me.lblPath1.Size = New System.Drawing.Size(454, 38)
        Me.lblPath1.TabIndex = 3
        Me.lblPath1.Text = "lblPath1"
        Me.lblPath1.UseMnemonic = False
        '
        'PanelCenter
        '
        Me.PanelCenter.Controls.Add(Me.Label1)
        Me.PanelCenter.Controls.Add(Me.tsCenter)
        Me.PanelCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelCenter.Location = New System.Drawing.Point(454, 0)
        Me.PanelCenter.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelCenter.Name = "PanelCenter"
        Me.PanelCenter.Size = New System.Drawing.Size(100, 561)
        Me.PanelCenter.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(0, 558)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 10)
        Me.Label1.TabIndex = 66
        '
        'tsCenter
        '
        Me.tsCenter.AutoSize = False
        Me.tsCenter.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.tsCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tsCenter.GripMargin = New System.Windows.Forms.Padding(0)
        Me.tsCenter.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsCenter.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tsCenter.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.cmdAnalyze, Me.ToolStripLabel2, Me.lblMode, Me.menuViewMode, Me.ToolStripLabel3, Me.lblAction, Me.cmdClone1, Me.cmdClone2, Me.cmdSendRight, Me.cmdSynch, Me.cmdSendLeft, Me.cmdSendSelRight, Me.cmdSynchSel, Me.cmdSendSelLeft, Me.ToolStripLabel5, Me.lblFilesInSynch, Me.lblTotalMatches, Me.ToolStripLabel6, Me.ToolStripLabel4, Me.MenuOptions, Me.cmdHelp, Me.cmdAbout, Me.CmdExit})
        Me.tsCenter.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.tsCenter.Location = New System.Drawing.Point(0, 0)
        Me.tsCenter.Name = "tsCenter"
        Me.tsCenter.Padding = New System.Windows.Forms.Padding(0)
        Me.tsCenter.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.tsCenter.Size = New System.Drawing.Size(100, 561)
        Me.tsCenter.TabIndex = 65
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(99, 0)
        '
        'cmdAnalyze
        '
        Me.cmdAnalyze.Image = CType(resources.GetObject("cmdAnalyze.Image"), System.Drawing.Image)
        Me.cmdAnalyze.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.cmdAnalyze.Name = "cmdAnalyze"
        Me.cmdAnalyze.Size = New System.Drawing.Size(99, 43)
        Me.cmdAnalyze.Text = "Analyze"
        Me.cmdAnalyze.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdAnalyze.ToolTipText = "Analyze Selected Folders"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel2.Enabled = False
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(99, 21)
        Me.ToolStripLabel2.Text = " "
        '
        'lblMode
        '
        Me.lblMode.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.lblMode.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.lblMode.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.lblMode.Image = CType(resources.GetObject("lblMode.Image"), System.Drawing.Image)
        Me.lblMode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(99, 18)
        Me.lblMode.Text = "Mode"
        '
        'menuViewMode
        '
        Me.menuViewMode.AutoToolTip = False
        Me.menuViewMode.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.vmSynchronize, Me.vmCloneFolder1, Me.vmCloneFolder2, Me.vmNewFiles, Me.vmNewerFiles, Me.vmOlderFiles, Me.vmLargerFiles, Me.vmSmallerFiles})
        Me.menuViewMode.ForeColor = System.Drawing.Color.Gray
        Me.menuViewMode.Image = CType(resources.GetObject("menuViewMode.Image"), System.Drawing.Image)
        Me.menuViewMode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.menuViewMode.Name = "menuViewMode"
        Me.menuViewMode.Size = New System.Drawing.Size(99, 43)
        Me.menuViewMode.Text = "Synchronize"
        Me.menuViewMode.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'vmSynchronize
        '
        Me.vmSynchronize.BackColor = System.Drawing.Color.Black
        Me.vmSynchronize.ForeColor = System.Drawing.Color.Black
        Me.vmSynchronize.Image = CType(resources.GetObject("vmSynchronize.Image"), System.Drawing.Image)
        Me.vmSynchronize.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.vmSynchronize.Name = "vmSynchronize"
        Me.vmSynchronize.Size = New System.Drawing.Size(158, 30)
        Me.vmSynchronize.Text = "Synchronize"
        '
        'vmCloneFolder1
        '
        Me.vmCloneFolder1.BackColor = System.Drawing.Color.Black
        Me.vmCloneFolder1.ForeColor = System.Drawing.Color.Black
        Me.vmCloneFolder1.Image = CType(resources.GetObject("vmCloneFolder1.Image"), System.Drawing.Image)
        Me.vmCloneFolder1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.vmCloneFolder1.Name = "vmCloneFolder1"
        Me.vmCloneFolder1.Size = New System.Drawing.Size(158, 30)
        Me.vmCloneFolder1.Text = "Clone Folder 1"
        '
        'vmCloneFolder2
        '
        Me.vmCloneFolder2.BackColor = System.Drawing.Color.Black
        Me.vmCloneFolder2.ForeColor = System.Drawing.Color.Black
        Me.vmCloneFolder2.Image = CType(resources.GetObject("vmCloneFolder2.Image"), System.Drawing.Image)
        Me.vmCloneFolder2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.vmCloneFolder2.Name = "vmCloneFolder2"
        Me.vmCloneFolder2.Size = New System.Drawing.Size(158, 30)
        Me.vmCloneFolder2.Text = "Clone Folder 2"
        '
        'vmNewFiles
        '
        Me.vmNewFiles.BackColor = System.Drawing.Color.Black
        Me.vmNewFiles.ForeColor = System.Drawing.Color.Black
        Me.vmNewFiles.Image = CType(resources.GetObject("vmNewFiles.Image"), System.Drawing.Image)
        Me.vmNewFiles.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.vmNewFiles.Name = "vmNewFiles"
        Me.vmNewFiles.Size = New System.Drawing.Size(158, 30)
        Me.vmNewFiles.Text = "New Files"
        '
        'vmNewerFiles
        '
        Me.vmNewerFiles.BackColor = System.Drawing.Color.Black
        Me.vmNewerFiles.ForeColor = System.Drawing.Color.Black
        Me.vmNewerFiles.Image = CType(resources.GetObject("vmNewerFiles.Image"), System.Drawing.Image)
        Me.vmNewerFiles.Name = "vmNewerFiles"
        Me.vmNewerFiles.Size = New System.Drawing.Size(158, 30)
        Me.vmNewerFiles.Text = "Newer Files"
        '
        'vmOlderFiles
        '
        Me.vmOlderFiles.BackColor = System.Drawing.Color.Black
        Me.vmOlderFiles.ForeColor = System.Drawing.Color.Black
        Me.vmOlderFiles.Image = CType(resources.GetObject("vmOlderFiles.Image"), System.Drawing.Image)
        Me.vmOlderFiles.ImageTransparentColor = System.Drawing.Color.White
        Me.vmOlderFiles.Name = "vmOlderFiles"
        Me.vmOlderFiles.Size = New System.Drawing.Size(158, 30)
        Me.vmOlderFiles.Text = "Older Files"
        '
        'vmLargerFiles
        '
        Me.vmLargerFiles.BackColor = System.Drawing.Color.Black
        Me.vmLargerFiles.ForeColor = System.Drawing.Color.Black
        Me.vmLargerFiles.Image = CType(resources.GetObject("vmLargerFiles.Image"), System.Drawing.Image)
        Me.vmLargerFiles.ImageTransparentColor = System.Drawing.Color.Black
        Me.vmLargerFiles.Name = "vmLargerFiles"
        Me.vmLargerFiles.Size = New System.Drawing.Size(158, 30)
        Me.vmLargerFiles.Text = "Larger Files"
        '
        'vmSmallerFiles
        '
        Me.vmSmallerFiles.BackColor = System.Drawing.Color.Black
        Me.vmSmallerFiles.ForeColor = System.Drawing.Color.Black
        Me.vmSmallerFiles.Image = CType(resources.GetObject("vmSmallerFiles.Image"), System.Drawing.Image)
        Me.vmSmallerFiles.ImageTransparentColor = System.Drawing.Color.Black
        Me.vmSmallerFiles.Name = "vmSmallerFiles"
        Me.vmSmallerFiles.Size = New System.Drawing.Size(158, 30)
        Me.vmSmallerFiles.Text = "Smaller Files"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel3.Enabled = False
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(99, 21)
        Me.ToolStripLabel3.Text = " "
        '
        'lblAction
        '
        Me.lblAction.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.lblAction.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAction.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.lblAction.Name = "lblAction"
        Me.lblAction.Size = New System.Drawing.Size(99, 18)
        Me.lblAction.Text = "Action"
        '
        'cmdClone1
        '
        Me.cmdClone1.ForeColor = System.Drawing.Color.Gray
        Me.cmdClone1.Image = CType(resources.GetObject("cmdClone1.Image"), System.Drawing.Image)
        Me.cmdClone1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClone1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdClone1.Name = "cmdClone1"
        Me.cmdClone1.Size = New System.Drawing.Size(99, 28)
        Me.cmdClone1.Text = ">"
        Me.cmdClone1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClone1.ToolTipText = "Clone Folder 1"
        '
        'cmdClone2
        '
        Me.cmdClone2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdClone2.Image = CType(resources.GetObject("cmdClone2.Image"), System.Drawing.Image)
        Me.cmdClone2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClone2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdClone2.Name = "cmdClone2"
        Me.cmdClone2.Size = New System.Drawing.Size(99, 28)
        Me.cmdClone2.Text = "<"
        Me.cmdClone2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClone2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.cmdClone2.ToolTipText = "Clone Folder 2"
        '
        'cmdSendRight
        '
        Me.cmdSendRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSendRight.Image = CType(resources.GetObject("cmdSendRight.Image"), System.Drawing.Image)
        Me.cmdSendRight.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdSendRight.Name = "cmdSendRight"
        Me.cmdSendRight.Size = New System.Drawing.Size(99, 28)
        Me.cmdSendRight.Text = "ToolStripButton6"
        Me.cmdSendRight.ToolTipText = "Copy All Listed Files from Folder 1 to Folder 2"
        '
        'cmdSynch
        '
        Me.cmdSynch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSynch.Image = CType(resources.GetObject("cmdSynch.Image"), System.Drawing.Image)
        Me.cmdSynch.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdSynch.Name = "cmdSynch"
        Me.cmdSynch.Size = New System.Drawing.Size(99, 28)
        Me.cmdSynch.Text = "ToolStripButton5"
        Me.cmdSynch.ToolTipText = "Synchronize All Listed Files in Both Folders"
        '
        'cmdSendLeft
        '
        Me.cmdSendLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSendLeft.Image = CType(resources.GetObject("cmdSendLeft.Image"), System.Drawing.Image)
        Me.cmdSendLeft.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdSendLeft.Name = "cmdSendLeft"
        Me.cmdSendLeft.Size = New System.Drawing.Size(99, 28)
        Me.cmdSendLeft.ToolTipText = "Copy All Listed Files from Folder 2 to Folder 1"
        '
        'cmdSendSelRight
        '
        Me.cmdSendSelRight.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSendSelRight.Image = CType(resources.GetObject("cmdSendSelRight.Image"), System.Drawing.Image)
        Me.cmdSendSelRight.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdSendSelRight.Name = "cmdSendSelRight"
        Me.cmdSendSelRight.Size = New System.Drawing.Size(99, 28)
        Me.cmdSendSelRight.Text = "ToolStripButton19"
        Me.cmdSendSelRight.ToolTipText = "Copy Folder 1's Selected Files to Folder 2"
        Me.cmdSendSelRight.Visible = False
        '
        'cmdSynchSel
        '
        Me.cmdSynchSel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSynchSel.Image = CType(resources.GetObject("cmdSynchSel.Image"), System.Drawing.Image)
        Me.cmdSynchSel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdSynchSel.Name = "cmdSynchSel"
        Me.cmdSynchSel.Size = New System.Drawing.Size(99, 28)
        Me.cmdSynchSel.Text = "ToolStripButton18"
        Me.cmdSynchSel.ToolTipText = "Synchronize Selected Files in Both Folders"
        Me.cmdSynchSel.Visible = False
        '
        'cmdSendSelLeft
        '
        Me.cmdSendSelLeft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdSendSelLeft.Image = CType(resources.GetObject("cmdSendSelLeft.Image"), System.Drawing.Image)
        Me.cmdSendSelLeft.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdSendSelLeft.Name = "cmdSendSelLeft"
        Me.cmdSendSelLeft.Size = New System.Drawing.Size(99, 28)
        Me.cmdSendSelLeft.Text = "ToolStripButton17"
        Me.cmdSendSelLeft.ToolTipText = "Copy Folder 2's Selected Files to Folder 1"
        Me.cmdSendSelLeft.Visible = False
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel5.Enabled = False
        Me.ToolStripLabel5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(99, 21)
        Me.ToolStripLabel5.Text = " "
        '
        'lblFilesInSynch
        '
        Me.lblFilesInSynch.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.lblFilesInSynch.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilesInSynch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.lblFilesInSynch.Name = "lblFilesInSynch"
        Me.lblFilesInSynch.Size = New System.Drawing.Size(99, 18)
        Me.lblFilesInSynch.Text = "in Synch"
        '
        'lblTotalMatches
        '
        Me.lblTotalMatches.AutoToolTip = True
        Me.lblTotalMatches.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.lblTotalMatches.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalMatches.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTotalMatches.Name = "lblTotalMatches"
        Me.lblTotalMatches.Size = New System.Drawing.Size(99, 21)
        Me.lblTotalMatches.Text = "0"
        Me.lblTotalMatches.ToolTipText = "Total number of files that both folders have exactly matched files in common"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel6.Enabled = False
        Me.ToolStripLabel6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(99, 21)
        Me.ToolStripLabel6.Text = " "
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.ToolStripLabel4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(99, 18)
        Me.ToolStripLabel4.Text = "App"
        '
        'MenuOptions
        '
        Me.MenuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuRecentSynchs, Me.CmdLicense, Me.MenuSkin, Me.MenuView})
        Me.MenuOptions.Image = CType(resources.GetObject("MenuOptions.Image"), System.Drawing.Image)
        Me.MenuOptions.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuOptions.Name = "MenuOptions"
        Me.MenuOptions.ShowDropDownArrow = False
        Me.MenuOptions.Size = New System.Drawing.Size(99, 28)
        Me.MenuOptions.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.MenuOptions.ToolTipText = "Options"
        '
        'MenuRecentSynchs
        '
        Me.MenuRecentSynchs.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuClearRecent, Me.ToolStripSeparator1, Me.MenuRecentSynch1, Me.MenuRecentSynch2, Me.MenuRecentSynch3, Me.MenuRecentSynch4, Me.MenuRecentSynch5, Me.MenuRecentSynch6, Me.MenuRecentSynch7, Me.MenuRecentSynch8, Me.MenuRecentSynch9})
        Me.MenuRecentSynchs.Image = CType(resources.GetObject("MenuRecentSynchs.Image"), System.Drawing.Image)
        Me.MenuRecentSynchs.Name = "MenuRecentSynchs"
        Me.MenuRecentSynchs.Size = New System.Drawing.Size(165, 30)
        Me.MenuRecentSynchs.Text = "Recent"
        '
        'MenuClearRecent
        '
        Me.MenuClearRecent.Image = CType(resources.GetObject("MenuClearRecent.Image"), System.Drawing.Image)
        Me.MenuClearRecent.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuClearRecent.Name = "MenuClearRecent"
        Me.MenuClearRecent.Size = New System.Drawing.Size(187, 30)
        Me.MenuClearRecent.Text = "Clear"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(184, 6)
        '
        'MenuRecentSynch1
        '
        Me.MenuRecentSynch1.Image = CType(resources.GetObject("MenuRecentSynch1.Image"), System.Drawing.Image)
        Me.MenuRecentSynch1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuRecentSynch1.Name = "MenuRecentSynch1"
        Me.MenuRecentSynch1.Size = New System.Drawing.Size(187, 30)
        Me.MenuRecentSynch1.Text = "MenuRecentSynch1"
        Me.MenuRecentSynch1.Visible = False
        '
        'MenuRecentSynch2
        '
        Me.MenuRecentSynch2.Image = CType(resources.GetObject("MenuRecentSynch2.Image"), System.Drawing.Image)
        Me.MenuRecentSynch2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuRecentSynch2.Name = "MenuRecentSynch2"
        Me.MenuRecentSynch2.Size = New System.Drawing.Size(187, 30)
        Me.MenuRecentSynch2.Text = "MenuRecentSynch2"
        Me.MenuRecentSynch2.Visible = False
        '
        'MenuRecentSynch3
        '
        Me.MenuRecentSynch3.Image = CType(resources.GetObject("MenuRecentSynch3.Image"), System.Drawing.Image)
        Me.MenuRecentSynch3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuRecentSynch3.Name = "MenuRecentSynch3"
        Me.MenuRecentSynch3.Size = New System.Drawing.Size(187, 30)
        Me.MenuRecentSynch3.Text = "MenuRecentSynch3"
        Me.MenuRecentSynch3.Visible = False
        '
        'MenuRecentSynch4
        '
        Me.MenuRecentSynch4.Image = CType(resources.GetObject("MenuRecentSynch4.Image"), System.Drawing.Image)
        Me.MenuRecentSynch4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuRecentSynch4.Name = "MenuRecentSynch4"
        Me.MenuRecentSynch4.Size = New System.Drawing.Size(187, 30)
        Me.MenuRecentSynch4.Text = "MenuRecentSynch4"
        Me.MenuRecentSynch4.Visible = False
        '
        'MenuRecentSynch5
        '
        Me.MenuRecentSynch5.Image = CType(resources.GetObject("MenuRecentSynch5.Image"), System.Drawing.Image)
        Me.MenuRecentSynch5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuRecentSynch5.Name = "MenuRecentSynch5"
        Me.MenuRecentSynch5.Size = New System.Drawing.Size(187, 30)
        Me.MenuRecentSynch5.Text = "MenuRecentSynch5"
        Me.MenuRecentSynch5.Visible = False
        '
        'MenuRecentSynch6
        '
        Me.MenuRecentSynch6.Image = CType(resources.GetObject("MenuRecentSynch6.Image"), System.Drawing.Image)
        Me.MenuRecentSynch6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuRecentSynch6.Name = "MenuRecentSynch6"
        Me.MenuRecentSynch6.Size = New System.Drawing.Size(187, 30)
        Me.MenuRecentSynch6.Text = "MenuRecentSynch6"
        Me.MenuRecentSynch6.Visible = False
        '
        'MenuRecentSynch7
        '
        Me.MenuRecentSynch7.Image = CType(resources.GetObject("MenuRecentSynch7.Image"), System.Drawing.Image)
        Me.MenuRecentSynch7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuRecentSynch7.Name = "MenuRecentSynch7"
        Me.MenuRecentSynch7.Size = New System.Drawing.Size(187, 30)
        Me.MenuRecentSynch7.Text = "MenuRecentSynch7"
        Me.MenuRecentSynch7.Visible = False
        '
        'MenuRecentSynch8
        '
        Me.MenuRecentSynch8.Image = CType(resources.GetObject("MenuRecentSynch8.Image"), System.Drawing.Image)
        Me.MenuRecentSynch8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuRecentSynch8.Name = "MenuRecentSynch8"
        Me.MenuRecentSynch8.Size = New System.Drawing.Size(187, 30)
        Me.MenuRecentSynch8.Text = "MenuRecentSynch8"
        Me.MenuRecentSynch8.Visible = False
        '
        'MenuRecentSynch9
        '
        Me.MenuRecentSynch9.Image = CType(resources.GetObject("MenuRecentSynch9.Image"), System.Drawing.Image)
        Me.MenuRecentSynch9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuRecentSynch9.Name = "MenuRecentSynch9"
        Me.MenuRecentSynch9.Size = New System.Drawing.Size(187, 30)
        Me.MenuRecentSynch9.Text = "MenuRecentSynch9"
        Me.MenuRecentSynch9.Visible = False
        '
        'CmdLicense
        '
        Me.CmdLicense.Image = CType(resources.GetObject("CmdLicense.Image"), System.Drawing.Image)
        Me.CmdLicense.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdLicense.Name = "CmdLicense"
        Me.CmdLicense.Size = New System.Drawing.Size(165, 30)
        Me.CmdLicense.Text = "Remote License"
        Me.CmdLicense.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CmdLicense.ToolTipText = "Remote License"
        Me.CmdLicense.Visible = False
        '
        'MenuSkin
        '
        Me.MenuSkin.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.MenuSkin.Image = CType(resources.GetObject("MenuSkin.Image"), System.Drawing.Image)
        Me.MenuSkin.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuSkin.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.MenuSkin.Name = "MenuSkin"
        Me.MenuSkin.Size = New System.Drawing.Size(165, 30)
        Me.MenuSkin.Text = "Skin"
        Me.MenuSkin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MenuSkin.ToolTipText = vbCrLf & "Screen View"
        Me.MenuSkin.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem1.Text = "Light"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Checked = True
        Me.ToolStripMenuItem2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(101, 22)
        Me.ToolStripMenuItem2.Text = "Dark"
        '
        'MenuView
        '
        Me.MenuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuFullScreen, Me.MenuWindowMode})
        Me.MenuView.Image = CType(resources.GetObject("MenuView.Image"), System.Drawing.Image)
        Me.MenuView.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuView.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.MenuView.Name = "MenuView"
        Me.MenuView.Size = New System.Drawing.Size(165, 30)
        Me.MenuView.Text = "View"
        Me.MenuView.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MenuView.ToolTipText = vbCrLf & "Screen View"
        '
        'MenuFullScreen
        '
        Me.MenuFullScreen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuFullScreen.Name = "MenuFullScreen"
        Me.MenuFullScreen.Size = New System.Drawing.Size(152, 22)
        Me.MenuFullScreen.Text = "Full Screen"
        '
        'MenuWindowMode
        '
        Me.MenuWindowMode.Checked = True
        Me.MenuWindowMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuWindowMode.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MenuWindowMode.Name = "MenuWindowMode"
        Me.MenuWindowMode.Size = New System.Drawing.Size(152, 22)
        Me.MenuWindowMode.Text = "Window Mode"
        '
        'cmdHelp
        '
        Me.cmdHelp.Image = CType(resources.GetObject("cmdHelp.Image"), System.Drawing.Image)
        Me.cmdHelp.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(99, 28)
        Me.cmdHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdHelp.ToolTipText = "Help"
        '
        'cmdAbout
        '
        Me.cmdAbout.Image = CType(resources.GetObject("cmdAbout.Image"), System.Drawing.Image)
        Me.cmdAbout.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(99, 28)
        Me.cmdAbout.ToolTipText = "About"
        '
        'CmdExit
        '
        Me.CmdExit.Image = CType(resources.GetObject("CmdExit.Image"), System.Drawing.Image)
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(99, 28)
        Me.CmdExit.ToolTipText = "Exit"
        '
        'panelProgress
        '
        Me.panelProgress.BackColor = System.Drawing.Color.Black
        Me.panelProgress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelProgress.Controls.Add(Me.lbl3)
        Me.panelProgress.Controls.Add(Me.ProgressBar2)
        Me.panelProgress.Controls.Add(Me.UltraLabel1)
        Me.panelProgress.Controls.Add(Me.lbl2)
        Me.panelProgress.Controls.Add(Me.lblMessage)
        Me.panelProgress.Controls.Add(Me.cmdCancelProgress)
        Me.panelProgress.Controls.Add(Me.ProgressBar1)
        Me.panelProgress.Location = New System.Drawing.Point(33, 230)
        Me.panelProgress.Name = "panelProgress"
        Me.panelProgress.Size = New System.Drawing.Size(630, 210)
        Me.panelProgress.TabIndex = 65
        Me.panelProgress.Visible = False
        '
        'lbl3
        '
        Me.lbl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl3.ForeColor = System.Drawing.Color.Silver
        Me.lbl3.Location = New System.Drawing.Point(15, 161)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(221, 35)
        Me.lbl3.TabIndex = 10
        Me.lbl3.UseMnemonic = False
        Me.lbl3.Visible = False
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar2.ForeColor = System.Drawing.Color.Gray
        Me.ProgressBar2.Location = New System.Drawing.Point(15, 132)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(597, 21)
        Me.ProgressBar2.TabIndex = 9
        Me.ProgressBar2.Visible = False
        '
        'UltraLabel1
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.Black
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.ForeColor = System.Drawing.Color.DimGray
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance20
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(628, 23)
        Me.UltraLabel1.TabIndex = 8
        Me.UltraLabel1.Text = "Working..."
        '
        'lbl2
        '
        Me.lbl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl2.ForeColor = System.Drawing.Color.LightGray
        Me.lbl2.Location = New System.Drawing.Point(15, 50)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(597, 52)
        Me.lbl2.TabIndex = 7
        Me.lbl2.UseMnemonic = False
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lblMessage.Location = New System.Drawing.Point(16, 26)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(596, 24)
        Me.lblMessage.TabIndex = 6
        Me.lblMessage.Text = "lblMessage"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblMessage.UseMnemonic = False
        '
        'cmdCancelProgress
        '
        Me.cmdCancelProgress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancelProgress.BackColor = System.Drawing.Color.FromArgb(CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer), CType(CType(16, Byte), Integer))
        Me.cmdCancelProgress.FlatAppearance.BorderSize = 0
        Me.cmdCancelProgress.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdCancelProgress.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCancelProgress.ForeColor = System.Drawing.Color.Gray
        Me.cmdCancelProgress.Location = New System.Drawing.Point(242, 161)
        Me.cmdCancelProgress.Name = "cmdCancelProgress"
        Me.cmdCancelProgress.Size = New System.Drawing.Size(150, 30)
        Me.cmdCancelProgress.TabIndex = 5
        Me.cmdCancelProgress.Text = "&Cancel"
        Me.cmdCancelProgress.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Gray
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 105)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(597, 21)
        Me.ProgressBar1.TabIndex = 4
        '
        'FolderBrowserDialog2
        '
        Me.FolderBrowserDialog2.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialog2.ShowNewFolderButton = False
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1008, 561)
        Me.Controls.Add(Me.tlpMain)
        Me.Controls.Add(Me.panelProgress)
        Me.ForeColor = System.Drawing.Color.Gray
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(900, 600)
        Me.Name = "FormMain"
        Me.Text = "File Synchronizer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tlpMain.ResumeLayout(False)
        Me.tlpMain.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.lst2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsFolder2.ResumeLayout(False)
        Me.tsFolder2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.lst1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tsFolder1.ResumeLayout(False)
        Me.tsFolder1.PerformLayout()
        Me.PanelCenter.ResumeLayout(False)
        Me.tsCenter.ResumeLayout(False)
        Me.tsCenter.PerformLayout()
        Me.panelProgress.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
