Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each stage writes its status to the splash label and calls Refresh, which repaints it at
    ''' once, because the whole load runs on the UI thread and the label would otherwise not redraw
    ''' until loading ends. The splash timer is enabled only as the last step, after every stage has
    ''' run.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        panelProgress.Visible = False
        frmSplash.LblStatus.Text = "Clearing Temp Folder..."
        frmSplash.LblStatus.Refresh()
        ' The temp folder is cleared before any settings are loaded.
        ClearTempFolder()
        frmSplash.LblStatus.Text = "Loading Settings..."
        frmSplash.LblStatus.Refresh()
        LoadSettings()
        frmSplash.LblStatus.Text = "Loading..."
        frmSplash.LblStatus.Refresh()
        ChangeViewMode()
        ' The folder labels are filled from the saved paths, so the pair chosen in the last
        ' session reappears; an empty saved path leaves an empty label, which the analyse check
        ' rejects.
        lblPath1.Text = My.Settings.Path1
        lblPath2.Text = My.Settings.Path2
        FillRecentSynchs()
        ' All three tool strips get the same dark colour, both through their renderer and through
        ' BackColor.
        Dim col As Color = Color.FromArgb(16, 16, 16)
        Dim gray As Color = Color.Gray
        tsCenter.Renderer = New MyToolStripRenderer(col, col, gray, Color.Blue, Color.White)
        tsFolder1.Renderer = New MyToolStripRenderer(col, col, gray, Color.Blue, Color.White)
        tsFolder2.Renderer = New MyToolStripRenderer(col, col, gray, Color.Blue, Color.White)
        tsCenter.BackColor = col
        tsFolder1.BackColor = col
        tsFolder2.BackColor = col
        tlpMain.BorderStyle = BorderStyle.None
        ' The click handlers are called directly with Nothing for sender and e, so neither handler
        ' may use those arguments.
        If My.Settings.FullScreen Then
            frmSplash.LblStatus.Text = "Going Full Screen..."
            frmSplash.LblStatus.Refresh()
            MenuFullScreen_Click(Nothing, Nothing)
        Else
            MenuWindowMode_Click(Nothing, Nothing)
        End If
        frmSplash.LblStatus.Text = "Loading..."
        frmSplash.LblStatus.Refresh()
        frmSplash.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub

    ''' <summary>
    ''' Save runs last so that the two paths assigned just above are written to the user settings.
    ''' The paths come from the label text, so whatever the labels show on closing is what Load
    ''' restores next time.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        AddRecentSynch()
        My.Settings.Path1 = lblPath1.Text
        My.Settings.Path2 = lblPath2.Text
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' This centres the progress panel over tlpMain. The / operator gives a Double, which is
    ''' rounded when assigned to Left and Top. For example, a width of 801 and a panel width of 300
    ''' give 400.5 - 150 = 250.5, which becomes 250 under round-half-to-even. The position is
    ''' recomputed only when the form resizes.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        panelProgress.Left = (tlpMain.Width / 2) - (panelProgress.Width / 2)
        panelProgress.Top = (tlpMain.Height / 2) - (panelProgress.Height / 2)
    End Sub

    ''' <summary>
    ''' Showing or hiding the panel is the only switch between busy and idle here. Showing it resets
    ''' Cancelled to False, so a cancel from an earlier job cannot stop the new one. It also
    ''' disables the tool strips and both lists and sets wait cursors. The panel itself keeps an
    ''' Arrow cursor so its cancel button still looks usable.
    ''' </summary>
    Private Sub panelProgress_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles panelProgress.VisibleChanged
        If panelProgress.Visible Then
            Cancelled = False
            tsFolder1.Enabled = False
            tsFolder2.Enabled = False
            tsCenter.Enabled = False
            lst1.Enabled = False
            lst2.Enabled = False
            Me.Cursor = Cursors.WaitCursor
            lst1.Cursor = Cursors.WaitCursor
            lst2.Cursor = Cursors.WaitCursor
            panelProgress.Cursor = Cursors.Arrow
        Else
            lblMessage.Text = ""
            lbl2.Text = ""
            tsFolder1.Enabled = True
            tsFolder2.Enabled = True
            tsCenter.Enabled = True
            lst1.Enabled = True
            lst2.Enabled = True
            Me.Cursor = Cursors.Default
            lst1.Cursor = Cursors.Hand
            lst2.Cursor = Cursors.Hand
            panelProgress.Cursor = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Cancelling only sets the shared flag; running work stops only where it checks Cancelled.
    ''' Refresh shows "Cancelling..." at once even while the UI thread is busy.
    ''' </summary>
    Private Sub cmdCancelProgress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancelProgress.Click
        lblMessage.Text = "Cancelling..."
        lblMessage.Refresh()
        Cancelled = True
    End Sub

    ''' <summary>
    ''' Cancelled is read after the modal FormAnalyze closes, and only False lets validation and
    ''' analysis go on.
    ''' </summary>
    Private Sub cmdAnalyze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnalyze.Click
        FormAnalyze.ShowDialog()
        If Cancelled = False Then
            ' Three cases are rejected here: either path empty, or both the same. For example, two
            ' labels both reading "D:\Docs" fail on the third comparison. Or evaluates all three
            ' comparisons, which is harmless since none has side effects.
            If lblPath1.Text = "" Or lblPath2.Text = "" Or lblPath1.Text = lblPath2.Text Then
                MsgBox("You must first select both folders and they must be different.", MsgBoxStyle.Critical, "Oops")
                Exit Sub
            End If
            ' Directory.Exists also returns False when the path names a file or cannot be
            ' accessed, so those cases get the same message.
            If System.IO.Directory.Exists(lblPath1.Text) = False Then
                MsgBox("Folder 1 doesn't exist.  It may have been moved or deleted.  Select again.", MsgBoxStyle.Critical, "Oops")
                Exit Sub
            End If
            If System.IO.Directory.Exists(lblPath2.Text) = False Then
                MsgBox("Folder 2 doesn't exist.  It may have been moved or deleted.  Select again.", MsgBoxStyle.Critical, "Oops")
                Exit Sub
            End If
            ' Analyze is reached only when both folders are non-empty, different and exist on
            ' disk.
            Analyze(lblPath1.Text, lblPath2.Text)
        End If
    End Sub

End Class
