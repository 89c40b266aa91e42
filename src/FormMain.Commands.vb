Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports System.IO
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Utils"

#End Region


#Region "Synchronization and cloning routines"

#Region "Synchronization routines"

    ''' <summary>
    ''' All eight view-mode handlers save sender.text, so renaming a menu item changes the stored
    ''' mode string and stops earlier recent entries that hold the old caption from matching.
    ''' </summary>
    Private Sub vmSynchronize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmSynchronize.Click
        My.Settings.ViewMode = sender.text
        ChangeViewMode()
    End Sub

    Private Sub vmCloneFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmCloneFolder1.Click
        My.Settings.ViewMode = sender.text
        ChangeViewMode()
    End Sub

    Private Sub vmCloneFolder2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmCloneFolder2.Click
        My.Settings.ViewMode = sender.text
        ChangeViewMode()
    End Sub

    Private Sub vmNewFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmNewFiles.Click
        My.Settings.ViewMode = sender.text
        ChangeViewMode()
    End Sub

    Private Sub vmNewerFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmNewerFiles.Click
        My.Settings.ViewMode = sender.text
        ChangeViewMode()
    End Sub

    Private Sub vmOlderFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmOlderFiles.Click
        My.Settings.ViewMode = sender.text
        ChangeViewMode()
    End Sub

    Private Sub vmLargerFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmLargerFiles.Click
        My.Settings.ViewMode = sender.text
        ChangeViewMode()
    End Sub

    Private Sub vmSmallerFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmSmallerFiles.Click
        My.Settings.ViewMode = sender.text
        ChangeViewMode()
    End Sub

    ''' <summary>
    ''' The recent entry is recorded before anything runs, so it is added even if the delete step
    ''' ends with Cancelled set and the copy of lst1 is skipped.
    ''' </summary>
    Private Sub cmdClone1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClone1.Click
        AddRecentSynch()
        DeleteAll(lst2)
        If Cancelled = False Then CopyFiles(lst1, False)
    End Sub

    Private Sub cmdClone2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClone2.Click
        AddRecentSynch()
        DeleteAll(lst1)
        If Cancelled = False Then CopyFiles(lst2, False)
    End Sub

    ''' <summary>
    ''' Passes False, like the whole-list handlers, while the Sel handlers below pass True for the
    ''' same grids.
    ''' </summary>
    Private Sub cmdSendLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendLeft.Click
        AddRecentSynch()
        CopyFiles(lst2, False)
    End Sub

    ''' <summary>
    ''' Copies both ways in a fixed order, lst1 first; the lst2 copy runs only if Cancelled is still
    ''' False after the first copy.
    ''' </summary>
    Private Sub cmdSynch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSynch.Click
        AddRecentSynch()
        CopyFiles(lst1, False)
        If Cancelled = False Then CopyFiles(lst2, False)
    End Sub
    Private Sub cmdSendRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendRight.Click
        AddRecentSynch()
        CopyFiles(lst1, False)
    End Sub

    Private Sub cmdSendSelLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendSelLeft.Click
        AddRecentSynch()
        CopyFiles(lst2, True)
    End Sub

    Private Sub cmdSynchSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSynchSel.Click
        AddRecentSynch()
        CopyFiles(lst1, True)
        If Cancelled = False Then CopyFiles(lst2, True)
    End Sub
    Private Sub cmdSendSelRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendSelRight.Click
        AddRecentSynch()
        CopyFiles(lst1, True)
    End Sub

    ''' <summary>
    ''' Empties the nine settings and hides and blanks the nine menu items, so the menu matches the
    ''' now empty list.
    ''' </summary>
    Friend Sub ClearRecentSynchs()
        My.Settings.RecentSynch1 = ""
        My.Settings.RecentSynch2 = ""
        My.Settings.RecentSynch3 = ""
        My.Settings.RecentSynch4 = ""
        My.Settings.RecentSynch5 = ""
        My.Settings.RecentSynch6 = ""
        My.Settings.RecentSynch7 = ""
        My.Settings.RecentSynch8 = ""
        My.Settings.RecentSynch9 = ""

        MenuRecentSynch1.Text = ""
        MenuRecentSynch1.Visible = False
        MenuRecentSynch2.Text = ""
        MenuRecentSynch2.Visible = False
        MenuRecentSynch3.Text = ""
        MenuRecentSynch3.Visible = False
        MenuRecentSynch4.Text = ""
        MenuRecentSynch4.Visible = False
        MenuRecentSynch5.Text = ""
        MenuRecentSynch5.Visible = False
        MenuRecentSynch6.Text = ""
        MenuRecentSynch6.Visible = False
        MenuRecentSynch7.Text = ""
        MenuRecentSynch7.Visible = False
        MenuRecentSynch8.Text = ""
        MenuRecentSynch8.Visible = False
        MenuRecentSynch9.Text = ""
        MenuRecentSynch9.Visible = False
    End Sub

    ''' <summary>
    ''' Rebuilds the menu only when slot 1 is filled; if slot 1 is empty nothing is changed.
    ''' AddRecentSynch always fills from the top, so an empty slot 1 means the whole list is empty.
    ''' Each stored entry must split on "|" into at least three parts, or reading Synch(2) throws.
    ''' </summary>
    Friend Sub FillRecentSynchs()
        Dim Synch() As String

        If My.Settings.RecentSynch1 <> "" Then


            ' Everything is hidden first, so a slot that has become empty since the last fill does
            ' not stay visible with stale text.
            MenuRecentSynch1.Text = ""
            MenuRecentSynch1.Visible = False
            MenuRecentSynch2.Text = ""
            MenuRecentSynch2.Visible = False
            MenuRecentSynch3.Text = ""
            MenuRecentSynch3.Visible = False
            MenuRecentSynch4.Text = ""
            MenuRecentSynch4.Visible = False
            MenuRecentSynch5.Text = ""
            MenuRecentSynch5.Visible = False
            MenuRecentSynch6.Text = ""
            MenuRecentSynch6.Visible = False
            MenuRecentSynch7.Text = ""
            MenuRecentSynch7.Visible = False
            MenuRecentSynch8.Text = ""
            MenuRecentSynch8.Visible = False
            MenuRecentSynch9.Text = ""
            MenuRecentSynch9.Visible = False

            Synch = My.Settings.RecentSynch1.Split(CChar("|"))
            ' The caption is for display only: the paths are shortened by TrimPath and joined with
            ' spaced bars. The click handlers re-read the setting, not this text.
            MenuRecentSynch1.Text = Synch(0) & " | " & TrimPath(Synch(1)) & " | " & TrimPath(Synch(2))
            MenuRecentSynch1.Visible = True

            If My.Settings.RecentSynch2 <> "" Then
                Synch = My.Settings.RecentSynch2.Split(CChar("|"))
                MenuRecentSynch2.Text = Synch(0) & " | " & TrimPath(Synch(1)) & " | " & TrimPath(Synch(2))
                MenuRecentSynch2.Visible = True
            End If

            If My.Settings.RecentSynch3 <> "" Then
                Synch = My.Settings.RecentSynch3.Split(CChar("|"))
                MenuRecentSynch3.Text = Synch(0) & " | " & TrimPath(Synch(1)) & " | " & TrimPath(Synch(2))
                MenuRecentSynch3.Visible = True
            End If

            If My.Settings.RecentSynch4 <> "" Then
                Synch = My.Settings.RecentSynch4.Split(CChar("|"))
                MenuRecentSynch4.Text = Synch(0) & " | " & TrimPath(Synch(1)) & " | " & TrimPath(Synch(2))
                MenuRecentSynch4.Visible = True
            End If

            If My.Settings.RecentSynch5 <> "" Then
                Synch = My.Settings.RecentSynch5.Split(CChar("|"))
                MenuRecentSynch5.Text = Synch(0) & " | " & TrimPath(Synch(1)) & " | " & TrimPath(Synch(2))
                MenuRecentSynch5.Visible = True
            End If

            If My.Settings.RecentSynch6 <> "" Then
                Synch = My.Settings.RecentSynch6.Split(CChar("|"))
                MenuRecentSynch6.Text = Synch(0) & " | " & TrimPath(Synch(1)) & " | " & TrimPath(Synch(2))
                MenuRecentSynch6.Visible = True
            End If

            If My.Settings.RecentSynch7 <> "" Then
                Synch = My.Settings.RecentSynch7.Split(CChar("|"))
                MenuRecentSynch7.Text = Synch(0) & " | " & TrimPath(Synch(1)) & " | " & TrimPath(Synch(2))
                MenuRecentSynch7.Visible = True
            End If

            If My.Settings.RecentSynch8 <> "" Then
                Synch = My.Settings.RecentSynch8.Split(CChar("|"))
                MenuRecentSynch8.Text = Synch(0) & " | " & TrimPath(Synch(1)) & " | " & TrimPath(Synch(2))
                MenuRecentSynch8.Visible = True
            End If

            If My.Settings.RecentSynch9 <> "" Then
                Synch = My.Settings.RecentSynch9.Split(CChar("|"))
                MenuRecentSynch9.Text = Synch(0) & " | " & TrimPath(Synch(1)) & " | " & TrimPath(Synch(2))
                MenuRecentSynch9.Visible = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Paths longer than 50 characters keep only their last 48 characters behind "...". Mid is
    ''' 1-based, so for a 60-character path Mid(Path, 13) returns characters 13 to 60, 48 in all,
    ''' and the result is 51 characters long. A path of exactly 50 characters is returned unchanged.
    ''' </summary>
    Friend Function TrimPath(ByVal Path As String) As String
        If Path.Length > 50 Then
            TrimPath = "..." & Mid(Path, Path.Length - 47)
        Else
            TrimPath = Path
        End If
    End Function

    ''' <summary>
    ''' Builds the key from what is on screen: menu caption, then both path labels. An exact match
    ''' in any slot leaves the order untouched, so the entry is not moved to the top. Otherwise the
    ''' key is pushed into slot 1. The menu is refilled in both cases.
    ''' </summary>
    Friend Sub AddRecentSynch()
        Dim ViewMode As String
        Dim Path1 As String
        Dim Path2 As String
        Dim AlreadyExist As Boolean

        ViewMode = menuViewMode.Text
        Path1 = lblPath1.Text
        Path2 = lblPath2.Text

        AlreadyExist = False

        ' Each slot is checked even after a match is found; the flag only records whether any slot
        ' matched.
        If My.Settings.RecentSynch1 = ViewMode & "|" & Path1 & "|" & Path2 Then
            AlreadyExist = True
        End If
        If My.Settings.RecentSynch2 = ViewMode & "|" & Path1 & "|" & Path2 Then
            AlreadyExist = True
        End If
        If My.Settings.RecentSynch3 = ViewMode & "|" & Path1 & "|" & Path2 Then
            AlreadyExist = True
        End If
        If My.Settings.RecentSynch4 = ViewMode & "|" & Path1 & "|" & Path2 Then
            AlreadyExist = True
        End If
        If My.Settings.RecentSynch5 = ViewMode & "|" & Path1 & "|" & Path2 Then
            AlreadyExist = True
        End If
        If My.Settings.RecentSynch6 = ViewMode & "|" & Path1 & "|" & Path2 Then
            AlreadyExist = True
        End If
        If My.Settings.RecentSynch7 = ViewMode & "|" & Path1 & "|" & Path2 Then
            AlreadyExist = True
        End If
        If My.Settings.RecentSynch8 = ViewMode & "|" & Path1 & "|" & Path2 Then
            AlreadyExist = True
        End If
        If My.Settings.RecentSynch9 = ViewMode & "|" & Path1 & "|" & Path2 Then
            AlreadyExist = True
        End If

        If AlreadyExist = False Then
            ' The shift runs from the bottom up, so each slot is copied before it is overwritten.
            ' With all nine slots full, the old slot 9 entry is dropped; for example, a tenth
            ' distinct pair pushes out the oldest one.
            My.Settings.RecentSynch9 = My.Settings.RecentSynch8
            My.Settings.RecentSynch8 = My.Settings.RecentSynch7
            My.Settings.RecentSynch7 = My.Settings.RecentSynch6
            My.Settings.RecentSynch6 = My.Settings.RecentSynch5
            My.Settings.RecentSynch5 = My.Settings.RecentSynch4
            My.Settings.RecentSynch4 = My.Settings.RecentSynch3
            My.Settings.RecentSynch3 = My.Settings.RecentSynch2
            My.Settings.RecentSynch2 = My.Settings.RecentSynch1
            My.Settings.RecentSynch1 = ViewMode & "|" & Path1 & "|" & Path2
        End If

        FillRecentSynchs()

    End Sub

    Private Sub MenuClearRecent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClearRecent.Click
        Dim Response As MsgBoxResult

        Response = MsgBox("Are you sure you want to clear the recent synchs list?", MsgBoxStyle.YesNo, "Confirmation")
        ' Any answer other than No clears the list; with a YesNo box that means Yes.
        If Response <> MsgBoxResult.No Then
            ClearRecentSynchs()
        End If
    End Sub

    ''' <summary>
    ''' Loading an entry restores both paths and the mode but does not call AddRecentSynch, so the
    ''' list order stays as it was until a copy runs. The other eight handlers differ only in the
    ''' slot they read.
    ''' </summary>
    Private Sub MenuRecentSynch1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRecentSynch1.Click
        Dim Synch() As String

        ' The data table and the grids are emptied before the new paths are set, so ChangeViewMode
        ' starts from an empty file list.
        dtFiles.Clear()
        ClearLists()
        Synch = My.Settings.RecentSynch1.Split(CChar("|"))
        lblPath1.Text = Synch(1)
        lblPath2.Text = Synch(2)
        ' The mode setting is written before ChangeViewMode is called, the same order the
        ' view-mode handlers use.
        My.Settings.ViewMode = Synch(0)
        ChangeViewMode()
    End Sub

    Private Sub MenuRecentSynch2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRecentSynch2.Click
        Dim Synch() As String

        dtFiles.Clear()
        ClearLists()
        Synch = My.Settings.RecentSynch2.Split(CChar("|"))
        lblPath1.Text = Synch(1)
        lblPath2.Text = Synch(2)
        My.Settings.ViewMode = Synch(0)
        ChangeViewMode()
    End Sub

    Private Sub MenuRecentSynch3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRecentSynch3.Click
        Dim Synch() As String

        dtFiles.Clear()
        ClearLists()
        Synch = My.Settings.RecentSynch3.Split(CChar("|"))
        lblPath1.Text = Synch(1)
        lblPath2.Text = Synch(2)
        My.Settings.ViewMode = Synch(0)
        ChangeViewMode()
    End Sub

    Private Sub MenuRecentSynch4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRecentSynch4.Click
        Dim Synch() As String

        dtFiles.Clear()
        ClearLists()
        Synch = My.Settings.RecentSynch4.Split(CChar("|"))
        lblPath1.Text = Synch(1)
        lblPath2.Text = Synch(2)
        My.Settings.ViewMode = Synch(0)
        ChangeViewMode()
    End Sub

    Private Sub MenuRecentSynch5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRecentSynch5.Click
        Dim Synch() As String

        dtFiles.Clear()
        ClearLists()
        Synch = My.Settings.RecentSynch5.Split(CChar("|"))
        lblPath1.Text = Synch(1)
        lblPath2.Text = Synch(2)
        My.Settings.ViewMode = Synch(0)
        ChangeViewMode()
    End Sub

    Private Sub MenuRecentSynch6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRecentSynch6.Click
        Dim Synch() As String

        dtFiles.Clear()
        ClearLists()
        Synch = My.Settings.RecentSynch6.Split(CChar("|"))
        lblPath1.Text = Synch(1)
        lblPath2.Text = Synch(2)
        My.Settings.ViewMode = Synch(0)
        ChangeViewMode()
    End Sub

    Private Sub MenuRecentSynch7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRecentSynch7.Click
        Dim Synch() As String

        dtFiles.Clear()
        ClearLists()
        Synch = My.Settings.RecentSynch7.Split(CChar("|"))
        lblPath1.Text = Synch(1)
        lblPath2.Text = Synch(2)
        My.Settings.ViewMode = Synch(0)
        ChangeViewMode()
    End Sub

    Private Sub MenuRecentSynch8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRecentSynch8.Click
        Dim Synch() As String

        dtFiles.Clear()
        ClearLists()
        Synch = My.Settings.RecentSynch8.Split(CChar("|"))
        lblPath1.Text = Synch(1)
        lblPath2.Text = Synch(2)
        My.Settings.ViewMode = Synch(0)
        ChangeViewMode()
    End Sub

    Private Sub MenuRecentSynch9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuRecentSynch9.Click
        Dim Synch() As String

        dtFiles.Clear()
        ClearLists()
        Synch = My.Settings.RecentSynch9.Split(CChar("|"))
        lblPath1.Text = Synch(1)
        lblPath2.Text = Synch(2)
        My.Settings.ViewMode = Synch(0)
        ChangeViewMode()
    End Sub

    Private Sub CmdLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLicense.Click

        frmActivate.ShowDialog()

    End Sub

#End Region

#End Region

#Region "Screen and navigation routines"

    ''' <summary>
    ''' Removes the border and sets the state to Normal before assigning Bounds, because bounds
    ''' given to a maximized form do not change its size on screen. It always fills the primary
    ''' screen, whichever monitor the form was on.
    ''' </summary>
    Private Sub MenuFullScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuFullScreen.Click
        MenuFullScreen.Checked = True
        MenuWindowMode.Checked = False
        Me.SuspendLayout()
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.WindowState = Windows.Forms.FormWindowState.Normal
        Me.Bounds = Screen.PrimaryScreen.Bounds
        Me.ResumeLayout()
        ' With no title bar there is no close box, so the toolbar exit button is shown in this
        ' mode only.
        CmdExit.Visible = True
        My.Settings.FullScreen = True
    End Sub

    ''' <summary>
    ''' Sets the window to maximized with a sizable border; the title bar's close box returns, so
    ''' CmdExit is hidden again.
    ''' </summary>
    Private Sub MenuWindowMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuWindowMode.Click
        MenuWindowMode.Checked = True
        MenuFullScreen.Checked = False
        Me.SuspendLayout()
        Me.WindowState = Windows.Forms.FormWindowState.Maximized
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.ResumeLayout()
        CmdExit.Visible = False
        My.Settings.FullScreen = False
    End Sub

#End Region


#Region "Form Events"

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        Dim hlpPath As String
        ' The help page path is built from the executable's folder, so the help folder must sit
        ' next to the program.
        hlpPath = Application.StartupPath & "\help\index.htm"
        Process.Start(hlpPath, "default")
    End Sub

    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        Dim frmNew As New frmAbout
        frmNew.ShowDialog(Me)
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Focusing on MouseEnter sends keyboard and wheel input to the grid under the pointer without
    ''' a click first.
    ''' </summary>
    Private Sub lst1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst1.MouseEnter
        lst1.Focus()
    End Sub

    Private Sub lst2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst2.MouseEnter
        lst2.Focus()
    End Sub

    ''' <summary>
    ''' Clicking the folder label runs the same code as the select-folder button.
    ''' </summary>
    Private Sub lblFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFolder1.Click
        btnSelectFolder1_Click(sender, e)
    End Sub

    Private Sub lblFolder2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFolder2.Click
        btnSelectFolder2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The dialog result is ignored. SelectedPath keeps its earlier value after Cancel, so
    ''' cancelling after an earlier pick applies that folder again and refreshes the bars.
    ''' </summary>
    Private Sub btnSelectFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectFolder1.Click
        FolderBrowserDialog1.ShowDialog()
        If FolderBrowserDialog1.SelectedPath <> "" Then
            ' A drive root such as "C:\" already ends in a backslash (length 3, and Mid from
            ' position 2 gives ":\"), so it is kept as is. Every other path gets a backslash
            ' added, so lblPath1 always ends with "\".
            If FolderBrowserDialog1.SelectedPath.Length = 3 And Mid(FolderBrowserDialog1.SelectedPath, 2) = ":\" Then
                lblPath1.Text = FolderBrowserDialog1.SelectedPath
            Else
                lblPath1.Text = FolderBrowserDialog1.SelectedPath & "\"
            End If
            RefreshFolderBars()

        End If
    End Sub

    Private Sub btnSelectFolder2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectFolder2.Click
        FolderBrowserDialog2.ShowDialog()
        If FolderBrowserDialog2.SelectedPath <> "" Then
            ' Same rule as for folder 1: a drive root is kept as is and other paths get a trailing
            ' backslash.
            If FolderBrowserDialog2.SelectedPath.Length = 3 And Mid(FolderBrowserDialog2.SelectedPath, 2) = ":\" Then
                lblPath2.Text = FolderBrowserDialog2.SelectedPath
            Else
                lblPath2.Text = FolderBrowserDialog2.SelectedPath & "\"
            End If
            RefreshFolderBars()
        End If
    End Sub

    ''' <summary>
    ''' SharedFolder marks side 1 while the setup dialog and then the share dialog are open. If
    ''' setup leaves Cancelled True, the share dialog is skipped. Both paths reset SharedFolder to 0
    ''' and refresh the bars.
    ''' </summary>
    Private Sub cmdShareFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SharedFolder = 1
        RefreshFolderBars()
        FormRemoteShareSetup.ShowDialog()
        If Cancelled = True Then
            SharedFolder = 0
            RefreshFolderBars()
            Exit Sub
        End If
        FormRemoteShare.ShowDialog()
        SharedFolder = 0
        RefreshFolderBars()
    End Sub

    ''' <summary>
    ''' Mirror of the folder 1 share flow, with SharedFolder set to 2.
    ''' </summary>
    Private Sub cmdShareFolder2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SharedFolder = 2
        RefreshFolderBars()
        FormRemoteShareSetup.ShowDialog()
        If Cancelled = True Then
            SharedFolder = 0
            RefreshFolderBars()
            Exit Sub
        End If
        FormRemoteShare.ShowDialog()
        SharedFolder = 0
        RefreshFolderBars()
    End Sub

    ''' <summary>
    ''' The path label shows "Connecting..." while FormAnalyzeRemote is modal, and afterwards gets
    ''' back exactly the text saved in PreviousFolder1, whatever the dialog did to the label.
    ''' </summary>
    Private Sub CmdRemoteFolder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RemoteFolder = 1
        RefreshFolderBars()

        PreviousFolder1 = lblPath1.Text
        lblPath1.Text = "Connecting..."

        FormAnalyzeRemote.ShowDialog()

        lblPath1.Text = PreviousFolder1

        RemoteFolder = 0
        RefreshFolderBars()
    End Sub

    ''' <summary>
    ''' Mirror of the folder 1 remote flow, using PreviousFolder2 and lblPath2.
    ''' </summary>
    Private Sub CmdRemoteFolder2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RemoteFolder = 2
        RefreshFolderBars()

        PreviousFolder2 = lblPath2.Text
        lblPath2.Text = "Connecting..."

        FormAnalyzeRemote.ShowDialog()

        lblPath2.Text = PreviousFolder2

        RemoteFolder = 0
        RefreshFolderBars()
    End Sub

    ''' <summary>
    ''' Both grids report selection changes to the same SelectedCountChanged routine.
    ''' </summary>
    Private Sub lst1_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles lst1.AfterSelectChange
        SelectedCountChanged()
    End Sub

    Private Sub lst2_AfterSelectChange(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.AfterSelectChangeEventArgs) Handles lst2.AfterSelectChange
        SelectedCountChanged()
    End Sub

    Private Sub cmdDeleteAll1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteAll1.Click
        Dim Response As MsgBoxResult

        ' The delete runs on any answer except No. This button asks for confirmation; the
        ' DeleteAll call inside the clone handlers does not.
        Response = MsgBox("Permanently DELETE All The Listed Files", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Confirmation Warning")
        If Response <> MsgBoxResult.No Then
            DeleteAll(lst1)
        End If
    End Sub

    Private Sub cmdDeleteAll2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteAll2.Click
        Dim Response As MsgBoxResult

        Response = MsgBox("Permanently DELETE All The Listed Files", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Confirmation Warning")
        If Response <> MsgBoxResult.No Then
            DeleteAll(lst2)
        End If
    End Sub

    ''' <summary>
    ''' Same confirmation pattern as the delete-all handlers, but only the selected rows of lst1 are
    ''' passed on, through DeleteSelected.
    ''' </summary>
    Private Sub cmdDeleteSelected1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteSelected1.Click
        Dim Response As MsgBoxResult

        Response = MsgBox("Permanently DELETE The Selected Files?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Confirmation Warning")
        If Response <> MsgBoxResult.No Then
            DeleteSelected(lst1)
        End If
    End Sub

    Private Sub cmdDeleteSelected2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteSelected2.Click
        Dim Response As MsgBoxResult

        Response = MsgBox("Permanently DELETE The Selected Files?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Confirmation Warning")
        If Response <> MsgBoxResult.No Then
            DeleteSelected(lst2)
        End If
    End Sub

    ''' <summary>
    ''' The prompt asks about removing rows from the list, unlike the delete handlers, which warn
    ''' about permanent deletion.
    ''' </summary>
    Private Sub cmdRemove1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove1.Click
        Dim Response As MsgBoxResult

        Response = MsgBox("Remove the selected files from the list?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Confirmation Warning")
        If Response <> MsgBoxResult.No Then
            RemoveSelectedFiles(lst1)
        End If
    End Sub

    Private Sub cmdRemove2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove2.Click
        Dim Response As MsgBoxResult

        Response = MsgBox("Remove the selected files from the list?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question, "Confirmation Warning")
        If Response <> MsgBoxResult.No Then
            RemoveSelectedFiles(lst2)
        End If
    End Sub

    ''' <summary>
    ''' Clears only the grid's selected-rows collection; the listed files stay.
    ''' </summary>
    Private Sub cmdCancelSelect1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelSelect1.Click
        lst1.Selected.Rows.Clear()
    End Sub

    Private Sub cmdCancelSelect2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancelSelect2.Click
        lst2.Selected.Rows.Clear()
    End Sub
#End Region

End Class
