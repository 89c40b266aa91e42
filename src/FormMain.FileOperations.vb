Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Infragistics.Win

Partial Public Class FormMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Compares two folder trees by loading them into one table, dtFiles, keyed by each file's path
	''' relative to its root. Analyze fills the table: folder 1 adds rows, and folder 2 either
	''' updates the matching row or adds a row of its own. RefreshLists shows two filtered views of
	''' that table side by side, chosen by the menu's mode text. The copy, delete and remove actions
	''' walk grid rows from last to first, change the files on disk and the row flags, and then
	''' refresh the lists. A shared Cancelled flag is read after each Application.DoEvents call,
	''' because other UI events that run during that call can change it, so every long loop can stop
	''' early.
	''' </summary>
	Public Sub Analyze(ByVal d1 As String, ByVal d2 As String)
		Cancelled = False
		lblMessage.Text = "Accessing Folder 1"
		lbl2.Text = ""
		ProgressBar1.Value = 0
		panelProgress.BringToFront()
		panelProgress.Show()
		Application.DoEvents()
		panelProgress.Refresh()
		ExactMatches = 0
		dtFiles.Clear()
		Application.DoEvents()
		ClearLists()
		' Bulk loading is split into two blocks, and the first is closed at the end of the folder
		' 1 pass, before the folder 2 pass starts looking rows up.
		dtFiles.BeginLoadData()
		Dim Count As Integer = 0
		' DirList works as a queue. Item 1 is scanned, its non-hidden subfolders are added to the
		' end, and item 1 is removed, so the tree is read breadth-first until the collection is
		' empty.
		Dim DirList As Collection = New Collection
		Dim dirl As DirectoryInfo
		Dim subs As FileSystemInfo
		Dim DirList2 As Collection = New Collection
		Dim dirl2 As DirectoryInfo = New DirectoryInfo(d2)
		DirList.Add(New DirectoryInfo(d1))
		lblMessage.Text = "Reading Folder 1"
		Dim subs2 As FileSystemInfo
		Do
			dirl = DirList.Item(1)
			lbl2.Text = dirl.FullName
			ProgressBar1.Value = 0
			Application.DoEvents()
			' A folder the user may not read is skipped with nothing listed.
			Dim Entries As FileSystemInfo() = New FileSystemInfo() {}
			Try
				Entries = dirl.GetFileSystemInfos
			Catch ex As UnauthorizedAccessException
			End Try
			' The maximum counts folders as well as files, but Count only grows for files, so
			' Value never goes past it.
			ProgressBar1.Maximum = Entries.Length
			Count = 0
			For Each subs In Entries
				' Hidden subfolders are skipped but system subfolders are not. Files are skipped
				' if they are hidden or system.
				If TypeOf (subs) Is DirectoryInfo And My.Settings.SubFolders Then
					If (subs.Attributes And FileAttributes.Hidden) = 0 Then
						DirList.Add(subs)
					End If
				End If
				If TypeOf (subs) Is FileInfo Then
					If (subs.Attributes And FileAttributes.System) = 0 And (subs.Attributes And FileAttributes.Hidden) = 0 Then
						' The key is the full path with the root cut off. For root "C:\A" and file
						' "C:\A\sub\x.txt", Mid(path, 5) gives "\sub\x.txt". Folder 2 is cut the
						' same way, so the same relative file finds the same row. The folder 2
						' side starts with size 0 and the time Now.
						dtFiles.AddFilesRow(Mid(subs.FullName, d1.Length + 1), True, False, FileSystem.FileLen(subs.FullName), 0, subs.LastWriteTime, Now)
					End If
					Count += 1
					' The bar and the message pump are updated only every 100 files, which keeps
					' redrawing from slowing the scan.
					If Count Mod 100 = 0 Then
						ProgressBar1.Value = Count
						Application.DoEvents()
					End If
					' GoTo leaves both loops at once. JustOut then empties the table, so no
					' partial comparison is ever shown.
					If Cancelled Then GoTo JustOut
				End If
			Next
			DirList.Remove(1)
		Loop Until DirList.Count < 1
		dtFiles.EndLoadData()
		Application.DoEvents()
		dtFiles.BeginLoadData()
		DirList2.Add(New DirectoryInfo(d2))
		lblMessage.Text = "Reading Folder 2"
		Do
			dirl2 = DirList2.Item(1)
			lbl2.Text = dirl2.FullName
			ProgressBar1.Value = 0
			Application.DoEvents()
			Dim Entries2 As FileSystemInfo() = New FileSystemInfo() {}
			Try
				Entries2 = dirl2.GetFileSystemInfos
			Catch ex As UnauthorizedAccessException
			End Try
			ProgressBar1.Maximum = Entries2.Length
			Count = 0
			For Each subs2 In Entries2
				If TypeOf (subs2) Is DirectoryInfo And My.Settings.SubFolders Then
					If (subs2.Attributes And FileAttributes.Hidden) = 0 Then
						DirList2.Add(subs2)
					End If
				End If
				If TypeOf (subs2) Is FileInfo Then
					If (subs2.Attributes And FileAttributes.System) = 0 And (subs2.Attributes And FileAttributes.Hidden) = 0 Then
						' Rows.Find looks the row up by its primary key, the relative name, which
						' gives one lookup per file in folder 2.
						FR = dtFiles.Rows.Find(Mid(subs2.FullName, d2.Length + 1))
						If Not FR Is Nothing Then
							FR.Exist2 = True
							FR.Date2 = subs2.LastWriteTime
							FR.Size2 = FileSystem.FileLen(subs2.FullName)
							' Write times less than 3 seconds apart count as equal. TS.Ticks divided
							' by TimeSpan.TicksPerSecond gives seconds. For 12:00:01 and 12:00:03
							' the result is 2, which is below 3, so Date1 takes Date2's value and
							' the dates no longer differ in any filter.
							If FR.Date1 <> FR.Date2 Then
								If FR.Date1 > FR.Date2 Then
									TS = FR.Date1.Subtract(FR.Date2)
								Else
									TS = FR.Date2.Subtract(FR.Date1)
								End If
								If TS.Ticks / TimeSpan.TicksPerSecond < 3 Then
									FR.Date1 = FR.Date2
								End If
							End If
						Else
							' A file that exists only in folder 2 gets a row with size 0 and the
							' time Now on the folder 1 side.
							dtFiles.AddFilesRow(Mid(subs2.FullName, d2.Length + 1), False, True, 0, FileSystem.FileLen(subs2.FullName), Now, subs2.LastWriteTime)
						End If
					End If
					Count += 1
					If Count Mod 100 = 0 Then
						ProgressBar1.Value = Count
						Application.DoEvents()
					End If
					If Cancelled Then GoTo JustOut
				End If
			Next
			DirList2.Remove(1)
		Loop Until DirList2.Count < 1
JustOut:
		' EndLoadData still runs after a cancel, which closes whichever load block was open at the
		' time of the GoTo.
		If Cancelled Then
			dtFiles.Clear()
		End If
		dtFiles.EndLoadData()
		Application.DoEvents()
		RefreshLists()
		panelProgress.Visible = False
		If Not Cancelled Then
			CheckIfAllSynched()
		End If
	End Sub
	''' <summary>
	''' The setting is copied into menuViewMode.Text, and RefreshLists reads that text, so the menu
	''' text is what actually selects the filters. The clone modes show only their own clone button.
	''' Every other mode shows the send and synch buttons.
	''' </summary>
	Private Sub ChangeViewMode()
		menuViewMode.Text = My.Settings.ViewMode
		Select Case My.Settings.ViewMode
			Case "Clone Folder 1"
				cmdClone1.Visible = True
				cmdClone2.Visible = False
				cmdSendLeft.Visible = False
				cmdSendRight.Visible = False
				cmdSynch.Visible = False
			Case "Clone Folder 2"
				cmdClone1.Visible = False
				cmdClone2.Visible = True
				cmdSendLeft.Visible = False
				cmdSendRight.Visible = False
				cmdSynch.Visible = False
			Case Else
				cmdClone1.Visible = False
				cmdClone2.Visible = False
				cmdSendLeft.Visible = True
				cmdSendRight.Visible = True
				cmdSynch.Visible = True
		End Select
		' A mode value not listed here leaves the menu icon unchanged.
		Select Case My.Settings.ViewMode
			Case "Synchronize"
				menuViewMode.Image = vmSynchronize.Image
			Case "Clone Folder 1"
				menuViewMode.Image = vmCloneFolder1.Image
			Case "Clone Folder 2"
				menuViewMode.Image = vmCloneFolder2.Image
			Case "New Files"
				menuViewMode.Image = vmNewFiles.Image
			Case "Newer Files"
				menuViewMode.Image = vmNewerFiles.Image
			Case "Older Files"
				menuViewMode.Image = vmOlderFiles.Image
			Case "Larger Files"
				menuViewMode.Image = vmLargerFiles.Image
			Case "Smaller Files"
				menuViewMode.Image = vmSmallerFiles.Image
		End Select
		RefreshLists()
	End Sub
	''' <summary>
	''' Builds a row filter for each side from the mode. Synchronize compares only dates, but the
	''' clone modes also compare sizes. A row present in both folders with equal dates and sizes 10
	''' and 12 therefore appears in the left list under "Clone Folder 1" and in neither list under
	''' "Synchronize".
	''' </summary>
	Public Sub RefreshLists()
		Dim LF As String = ""
		Dim RF As String = ""
		Dim LF_Col As String = ""
		Dim RF_Col As String = ""
		Select Case menuViewMode.Text
			Case "Synchronize"
				LF = "(Exist1 = True AND Exist2 = False) OR (Exist1 = True AND Exist2 = True AND (Date1 > Date2))"
				RF = "(Exist2 = True AND Exist1 = False) OR (Exist1 = True AND Exist2 = True AND (Date2 > Date1))"
				LF_Col = "Files that DON'T EXIST or NEWER than counterpart"
				RF_Col = "Files that DON'T EXIST or NEWER than counterpart"
			Case "Clone Folder 1"
				LF = "(Exist1 = True AND Exist2 = False) OR (Exist1 = True AND Exist2 = True AND (Date1 <> Date2 OR Size1 <> Size2))"
				RF = "Exist2 = True and Exist1 = False"
				LF_Col = "Files DIFFERENT (in any way) from folder 2"
				RF_Col = "Files that DON'T EXIST in folder 1 (will be deleted)"
			Case "Clone Folder 2"
				LF = "Exist1 = True and Exist2 = False"
				RF = "(Exist2 = True AND Exist1 = False) OR (Exist1 = True AND Exist2 = True AND (Date1 <> Date2 OR Size1 <> Size2))"
				LF_Col = "Files that DON'T EXIST in folder 2 (will be deleted)"
				RF_Col = "Files DIFFERENT (in any way) from folder 1"
			Case "New Files"
				LF = "Exist1 = True AND Exist2 = False"
				RF = "Exist2 = True AND Exist1 = False"
				LF_Col = "Files that DON'T EXIST in folder 2"
				RF_Col = "Files that DON'T EXIST in folder 1"
			Case "Newer Files"
				LF = "Exist1 = True AND Exist2 = True AND Date1 > Date2"
				RF = "Exist1 = True AND Exist2 = True AND Date2 > Date1"
				LF_Col = "Files NEWER than counterpart in folder 2"
				RF_Col = "Files NEWER than counterpart in folder 1"
			Case "Older Files"
				LF = "Exist1 = True AND Exist2 = True AND Date1 < Date2"
				RF = "Exist1 = True AND Exist2 = True AND Date2 < Date1"
				LF_Col = "Files OLDER than counterpart in folder 2"
				RF_Col = "Files OLDER than counterpart in folder 1"
			Case "Larger Files"
				LF = "Exist1 = True AND Exist2 = True AND Size1 > Size2"
				RF = "Exist1 = True AND Exist2 = True AND Size2 > Size1"
				LF_Col = "Files LARGER than counterpart in folder 2"
				RF_Col = "Files LARGER than counterpart in folder 1"
			Case "Smaller Files"
				LF = "Exist1 = True AND Exist2 = True AND Size1 < Size2"
				RF = "Exist1 = True AND Exist2 = True AND Size2 < Size1"
				LF_Col = "Files SMALLER than counterpart in folder 2"
				RF_Col = "Files SMALLER than counterpart in folder 1"
		End Select
		Cursor = Cursors.WaitCursor
		' Both views read the live table, sorted by Name. CurrentRows leaves out rows that were
		' removed.
		Dim DVLeft As New DataView(dtFiles, LF, "Name", DataViewRowState.CurrentRows)
		Dim DVRight As New DataView(dtFiles, RF, "Name", DataViewRowState.CurrentRows)
		lst1.DataSource = DVLeft
		' Only the Name column stays visible, and its header explains what the list holds in this
		' mode.
		lst1.Rows.Band.Columns("Name").Header.Caption = LF_Col
		lst1.Rows.Band.Columns("Exist1").Hidden = True
		lst1.Rows.Band.Columns("Exist2").Hidden = True
		lst1.Rows.Band.Columns("Size1").Hidden = True
		lst1.Rows.Band.Columns("Size2").Hidden = True
		lst1.Rows.Band.Columns("Date1").Hidden = True
		lst1.Rows.Band.Columns("Date2").Hidden = True
		lst2.DataSource = DVRight
		lst2.Rows.Band.Columns("Name").Header.Caption = RF_Col
		lst2.Rows.Band.Columns("Exist1").Hidden = True
		lst2.Rows.Band.Columns("Exist2").Hidden = True
		lst2.Rows.Band.Columns("Size1").Hidden = True
		lst2.Rows.Band.Columns("Size2").Hidden = True
		lst2.Rows.Band.Columns("Date1").Hidden = True
		lst2.Rows.Band.Columns("Date2").Hidden = True
		' Runs before SelectedCountChanged because RefreshLabels shows ExactMatches.
		CalcExactMatches()
		Cursor = Cursors.Default
		SelectedCountChanged()
	End Sub
	''' <summary>
	''' The clone modes always hide the send-selected buttons. Otherwise, synch-selected shows only
	''' when both lists have a selection.
	''' </summary>
	Private Sub SelectedCountChanged()
		RefreshLabels()
		Select Case menuViewMode.Text
			Case "Clone Folder 1", "Clone Folder 2"
				cmdSendSelRight.Visible = False
				cmdSendSelLeft.Visible = False
				cmdSynchSel.Visible = False
			Case Else
				cmdSendSelRight.Visible = lst1.Selected.Rows.Count > 0
				cmdSendSelLeft.Visible = lst2.Selected.Rows.Count > 0
				cmdSynchSel.Visible = cmdSendSelLeft.Visible And cmdSendSelRight.Visible
		End Select
		cmdDeleteAll1.Visible = (lst1.Rows.Count > 0)
		cmdDeleteAll2.Visible = (lst2.Rows.Count > 0)
		cmdDeleteSelected1.Visible = (lst1.Selected.Rows.Count > 0)
		cmdDeleteSelected2.Visible = (lst2.Selected.Rows.Count > 0)
		cmdRemove1.Visible = (lst1.Selected.Rows.Count > 0)
		cmdRemove2.Visible = (lst2.Selected.Rows.Count > 0)
		cmdCancelSelect1.Visible = (lst1.Selected.Rows.Count > 0)
		cmdCancelSelect2.Visible = (lst2.Selected.Rows.Count > 0)
	End Sub
	Private Sub RefreshLabels()
		lblTotal1.Text = "Total: " & lst1.Rows.Count.ToString
		lblTotal2.Text = "Total: " & lst2.Rows.Count.ToString
		lblSelected1.Text = "Selected: " & lst1.Selected.Rows.Count
		lblSelected2.Text = "Selected: " & lst2.Selected.Rows.Count
		lblTotalMatches.Text = ExactMatches
	End Sub
	''' <summary>
	''' The grid passed in sets the direction: lst1 copies from lblPath1 to lblPath2, and any other
	''' grid copies the other way. Indexes run from the last row down, so a row leaving the filtered
	''' view shifts only indexes already handled. With 3 rows, StopIndex is 2 and the bar shows 0, 1
	''' and 2.
	''' </summary>
	Public Sub CopyFiles(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal SelectedRows As Boolean)
		Dim Index As Integer
		Dim StopIndex As Integer
		If SelectedRows Then
			StopIndex = LB.Selected.Rows.Count - 1
		Else
			StopIndex = LB.Rows.Count - 1
		End If
		If StopIndex >= 0 Then
			Dim Folder1 As String
			Dim CopyFrom As String
			Dim Folder2 As String
			If LB.Name = "lst1" Then
				Folder1 = lblPath1.Text
				Folder2 = lblPath2.Text
			Else
				Folder1 = lblPath2.Text
				Folder2 = lblPath1.Text
			End If
			lblMessage.Text = "Copying File(s)..."
			lbl2.Text = ""
			ProgressBar1.Maximum = StopIndex
			panelProgress.Visible = True
			panelProgress.Refresh()
			Application.DoEvents()
			lst1.BeginUpdate()
			lst2.BeginUpdate()
			dtFiles.BeginLoadData()
			Application.DoEvents()
			Index = StopIndex
			Do
				If SelectedRows Then
					lbl2.Text = LB.Selected.Rows(Index).Cells("Name").Text
				Else
					lbl2.Text = LB.Rows(Index).Cells("Name").Text
				End If
				ProgressBar1.Value = StopIndex - Index
				Application.DoEvents()
				Dim CopyTo As String
				If SelectedRows Then
					CopyTo = Folder2 & LB.Selected.Rows(Index).Cells("Name").Text
					CopyFrom = Folder1 & LB.Selected.Rows(Index).Cells("Name").Text
					FR = dtFiles.Rows.Find(LB.Selected.Rows(Index).Cells("Name").Text)
				Else
					CopyTo = Folder2 & LB.Rows(Index).Cells("Name").Text
					CopyFrom = Folder1 & LB.Rows(Index).Cells("Name").Text
					FR = dtFiles.Rows.Find(LB.Rows(Index).Cells("Name").Text)
				End If
				' Once the copy is made, both flags are set and side 2's date and size are copied
				' into side 1, so the row counts as an exact match. It then leaves every filter that
				' needs a difference and is counted by CalcExactMatches.
				If CopyWithPath(CopyFrom, CopyTo) Then
					FR.Exist1 = True
					FR.Exist2 = True
					FR.Date1 = FR.Date2
					FR.Size1 = FR.Size2
				End If
				Application.DoEvents()
				If Cancelled Then Exit Do
				Index -= 1
			Loop Until Index <= -1
			lst1.EndUpdate()
			lst2.EndUpdate()
			dtFiles.EndLoadData()
			RefreshLists()
			panelProgress.Visible = False
			CheckIfAllSynched()
		End If
	End Sub
	''' <summary>
	''' RowIndex points into the selected rows or into all rows, depending on SelectedRows. The row
	''' stays in the table with that side's existence flag cleared. A row with both flags False
	''' counts as in synch.
	''' </summary>
	Public Sub DeleteFile(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal RowIndex As Integer, ByVal SelectedRows As Boolean)
		Dim path As String
		If LB.Name = "lst1" Then
			If SelectedRows Then
				path = lblPath1.Text & LB.Selected.Rows(RowIndex).Cells("Name").Text
				FR = dtFiles.Rows.Find(LB.Selected.Rows(RowIndex).Cells("Name").Text)
			Else
				path = lblPath1.Text & LB.Rows(RowIndex).Cells("Name").Text
				FR = dtFiles.Rows.Find(LB.Rows(RowIndex).Cells("Name").Text)
			End If
			FR.Exist1 = False
		Else
			If SelectedRows Then
				path = lblPath2.Text & LB.Selected.Rows(RowIndex).Cells("Name").Text
				FR = dtFiles.Rows.Find(LB.Selected.Rows(RowIndex).Cells("Name").Text)
			Else
				path = lblPath2.Text & LB.Rows(RowIndex).Cells("Name").Text
				FR = dtFiles.Rows.Find(LB.Rows(RowIndex).Cells("Name").Text)
			End If
			FR.Exist2 = False
		End If
		DeleteFileWithEmptyFolderRemove(path)
	End Sub
	''' <summary>
	''' Walks every row in the list from last to first, deleting each file from disk through
	''' DeleteFile, then refreshes the lists and checks for a full match.
	''' </summary>
	Private Sub DeleteAll(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid)
		If LB.Rows.Count >= 1 Then
			panelProgress.Visible = True
			lblMessage.Text = "Deleting..."
			ProgressBar1.Value = 0
			ProgressBar1.Maximum = LB.Rows.Count
			lst1.BeginUpdate()
			lst2.BeginUpdate()
			Dim StopIndex As Integer = LB.Rows.Count - 1
			Dim Index As Integer
			Index = StopIndex
			Do
				lbl2.Text = LB.Rows(Index).Cells("Name").Text
				ProgressBar1.Value = StopIndex - Index
				ProgressBar1.Refresh()
				DeleteFile(LB, Index, False)
				Application.DoEvents()
				If Cancelled Then Exit Do
				Index -= 1
			Loop Until Index <= -1
			lst1.EndUpdate()
			lst2.EndUpdate()
			panelProgress.Visible = False
			RefreshLists()
			CheckIfAllSynched()
		End If
	End Sub
	''' <summary>
	''' Same as DeleteAll, but it walks only the selected rows.
	''' </summary>
	Private Sub DeleteSelected(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid)
		If LB.Selected.Rows.Count >= 1 Then
			panelProgress.Visible = True
			lblMessage.Text = "Deleting Selected Files..."
			ProgressBar1.Value = 0
			ProgressBar1.Maximum = LB.Selected.Rows.Count
			Dim StopIndex As Integer = LB.Selected.Rows.Count - 1
			lst1.BeginUpdate()
			lst2.BeginUpdate()
			Dim Index As Integer
			Index = StopIndex
			Do
				lbl2.Text = LB.Selected.Rows(Index).Cells("Name").Text
				ProgressBar1.Value = StopIndex - Index
				ProgressBar1.Refresh()
				DeleteFile(LB, Index, True)
				Application.DoEvents()
				If Cancelled Then Exit Do
				Index -= 1
			Loop Until Index <= -1
			lst1.EndUpdate()
			lst2.EndUpdate()
			panelProgress.Visible = False
			RefreshLists()
			CheckIfAllSynched()
		End If
	End Sub
	''' <summary>
	''' Drops rows from the comparison table only. No file on disk is touched, and no synch check
	''' follows.
	''' </summary>
	Private Sub RemoveSelectedFiles(ByRef LB As Infragistics.Win.UltraWinGrid.UltraGrid)
		If LB.Selected.Rows.Count >= 1 Then
			panelProgress.Visible = True
			lblMessage.Text = "Removing Selected Files..."
			ProgressBar1.Value = 0
			ProgressBar1.Maximum = LB.Selected.Rows.Count
			Dim StopIndex As Integer = LB.Selected.Rows.Count - 1
			lst1.BeginUpdate()
			lst2.BeginUpdate()
			dtFiles.BeginLoadData()
			Dim Index As Integer
			Index = StopIndex
			Do
				lbl2.Text = LB.Selected.Rows(Index).Cells("Name").Text
				ProgressBar1.Value = StopIndex - Index
				ProgressBar1.Refresh()
				dtFiles.RemoveFilesRow(dtFiles.Rows.Find(LB.Selected.Rows(Index).Cells("Name").Text))
				Application.DoEvents()
				If Cancelled Then Exit Do
				Index -= 1
			Loop Until Index <= -1
			lst1.EndUpdate()
			lst2.EndUpdate()
			dtFiles.EndLoadData()
			panelProgress.Visible = False
			RefreshLists()
		End If
	End Sub
	''' <summary>
	''' Deletes the file permanently rather than sending it to the Recycle Bin. Error dialogs are
	''' the only UI shown.
	''' </summary>
	Private Sub DeleteFileWithEmptyFolderRemove(ByVal FP As String)
		My.Computer.FileSystem.DeleteFile(FP, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
		' Paths starting with a backslash, such as UNC shares, skip the folder cleanup.
		If Mid(FP, 1, 1) <> "\" Then
			Dim DirInfo As DirectoryInfo = New FileInfo(FP).Directory
			Try
				' DirectoryInfo.Delete without the recursive flag fails on a folder that is not
				' empty. That exception is discarded, so only an empty parent folder is removed,
				' and only the nearest one.
				DirInfo.Delete()
			Catch ex As Exception
			End Try
		End If
	End Sub
	''' <summary>
	''' Directory.CreateDirectory builds every missing level of the destination path. The old target
	''' is deleted, once the source opens for reading, and then overwritten. Exceptions from each
	''' step are discarded, so the calling loop keeps going; the result tells whether the copy was
	''' made.
	''' </summary>
	Private Function CopyWithPath(ByVal Source As String, ByVal Dest As String) As Boolean
		Dim NewDir As String = New FileInfo(Dest).DirectoryName
		If Not Directory.Exists(NewDir) Then
			Try
				Directory.CreateDirectory(NewDir)
			Catch ex As Exception
			End Try
		End If
		Try
			File.OpenRead(Source).Close()
			File.Delete(Dest)
		Catch ex As Exception
		End Try
		Try
			File.Copy(Source, Dest, True)
		Catch ex As Exception
			Return False
		End Try
		Return True
	End Function
	''' <summary>
	''' Shows the message only when the table has rows and every row is either an exact match or
	''' absent from both folders. For example, 4 exact rows plus 1 row deleted on both sides gives
	''' DV.Count 5, which equals the 5 rows in the table.
	''' </summary>
	Private Sub CheckIfAllSynched()
		Dim DV As DataView = New DataView(dtFiles, "(Exist1 = True AND Exist2 = True AND Size1 = Size2 AND Date1 = Date2) OR (Exist1 = False AND Exist2 = False)", "", DataViewRowState.CurrentRows)
		If dtFiles.Rows.Count > 0 And DV.Count = dtFiles.Rows.Count Then
			MsgBox("Files in Synch!" & vbCrLf & vbCrLf & "No More Synchronizing Required", MsgBoxStyle.Information, "Complete")
		End If
	End Sub
	''' <summary>
	''' Counts the rows that match exactly on both sides, including those whose dates were made
	''' equal by the 3-second tolerance in Analyze. RefreshLabels shows this count.
	''' </summary>
	Private Sub CalcExactMatches()
		Dim EM As DataView = New DataView(dtFiles, "Exist1 = True AND Exist2 = True AND Size1 = Size2 AND Date1 = Date2", "", DataViewRowState.CurrentRows)
		ExactMatches = EM.Count
	End Sub
End Class
