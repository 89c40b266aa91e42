' Tests of the main form's copy, clone, delete, remove and cancel commands, each run through
' Ui.Run. Each test builds two folders with Analyzed and runs a command by clicking its button. It
' then checks the files on disk with Files, the rows left in the lists, the selection labels, the
' match total and the messages. CancelWhenBusy lets a test press Cancel while a long copy or
' analysis is under way, and it has to be started before the click that begins that work.
Imports System.IO

Public Class CopyTests

    ''' <summary>
    ''' One write time for every made file, so that files differ in time only by the offsets a test
    ''' adds to it.
    ''' </summary>
    Private Shared ReadOnly Old As New Date(2020, 1, 1, 12, 0, 0)

    ''' <summary>
    ''' Side 1 holds one.txt and sub/deep.txt, and side 2 holds two.txt. cmdSendRight copies side
    ''' 1's two files across, so side 2 holds all three and 2 files match. cmdSendLeft copies
    ''' two.txt to side 1, giving 1 match. cmdSynch does both, giving 3. Every run is expected to
    ''' record the pair as the first recent synch.
    ''' </summary>
    <Theory>
    <InlineData("cmdSendRight", "one.txt,sub/deep.txt", "one.txt,sub/deep.txt,two.txt", "2")>
    <InlineData("cmdSendLeft", "one.txt,sub/deep.txt,two.txt", "two.txt", "1")>
    <InlineData("cmdSynch", "one.txt,sub/deep.txt,two.txt", "one.txt,sub/deep.txt,two.txt", "3")>
    Public Sub CopyButtonsCopyEveryListedFileTheirWayAndRecordTheSynch(ByVal Button As String, ByVal Files1 As String, ByVal Files2 As String, ByVal Matches As String)
        Ui.Run(Sub()
                   ' Subfolders are on, so sub/deep.txt is listed and copied together with its
                   ' folder.
                   Settings.SubFolders = True
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "one.txt", 1, Old)
                                                       MakeFile(Folder1, "sub/deep.txt", 2, Old)
                                                       MakeFile(Folder2, "two.txt", 3, Old)
                                                   End Sub)
                   Main.tsCenter.Items(Button).PerformClick()
                   Assert.Equal({Files1, Files2}, {Files(Main.lblPath1.Text), Files(Main.lblPath2.Text)})
                   Assert.Equal(Matches, Main.lblTotalMatches.Text)
                   Assert.Equal("Synchronize|" & Main.lblPath1.Text & "|" & Main.lblPath2.Text, Settings.RecentSynch1)
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyKeepsTheDestinationAndItsRowWhenTheSourceCannotBeRead()
        Ui.Run(Sub()
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "a", 2, Old.AddHours(1))
                                                       MakeFile(Folder2, "a", 1, Old)
                                                   End Sub)
                   ' The newer 2-byte source is opened with FileShare.None during the copy. The
                   ' 1-byte destination must stay, its row must stay listed, no match may be
                   ' counted and no message may be shown.
                   Using Lock As New FileStream(Main.lblPath1.Text & "a", FileMode.Open, FileAccess.Read, FileShare.None)
                       Main.cmdSendRight.PerformClick()
                   End Using
                   Assert.Equal(1, New FileInfo(Main.lblPath2.Text & "a").Length)
                   Assert.Equal({"a"}, Listed(Main.lst1))
                   Assert.Equal("0", Main.lblTotalMatches.Text)
                   Assert.Empty(Messages)
               End Sub)
    End Sub

    ''' <summary>
    ''' Side 1 holds a and b, side 2 holds c and d, and a and c are selected. Sending right copies
    ''' only a, which clears side 1's selection while c stays selected on side 2. Sending left
    ''' copies only c. cmdSynchSel copies both and leaves nothing selected.
    ''' </summary>
    <Theory>
    <InlineData("cmdSendSelRight", "a,b", "a,c,d", "Selected: 0", "Selected: 1 c")>
    <InlineData("cmdSendSelLeft", "a,b,c", "c,d", "Selected: 1 a", "Selected: 0")>
    <InlineData("cmdSynchSel", "a,b,c", "a,c,d", "Selected: 0", "Selected: 0")>
    Public Sub SelectedCopyButtonsCopyOnlyTheSelectedRows(ByVal Button As String, ByVal Files1 As String, ByVal Files2 As String, ByVal Left1 As String, ByVal Left2 As String)
        Ui.Run(Sub()
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "a", 1, Old)
                                                       MakeFile(Folder1, "b", 1, Old)
                                                       MakeFile(Folder2, "c", 1, Old)
                                                       MakeFile(Folder2, "d", 1, Old)
                                                   End Sub)
                   SelectRows(Main.lst1, "a")
                   SelectRows(Main.lst2, "c")
                   Main.tsCenter.Items(Button).PerformClick()
                   Assert.Equal({Files1, Files2}, {Files(Main.lblPath1.Text), Files(Main.lblPath2.Text)})
                   Assert.Equal({Left1, Left2}, {Selection(Main.lblSelected1, Main.lst1), Selection(Main.lblSelected2, Main.lst2)})
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectionButtonsShowOnlyWhenTheyApply()
        Ui.Run(Sub()
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "a", 1, Old)
                                                       MakeFile(Folder2, "b", 1, Old)
                                                   End Sub)
                   ' Shown gives each of the six buttons by name when it is visible and as - when
                   ' it is hidden, in a fixed order.
                   Dim Shown = Function() String.Join(",", {Main.cmdSendSelRight, Main.cmdSendSelLeft, Main.cmdSynchSel, Main.cmdDeleteSelected1, Main.cmdRemove1, Main.cmdCancelSelect1}.Select(Function(Item) If(Item.Visible, Item.Name, "-")))
                   Assert.Equal("-,-,-,-,-,-", Shown())
                   SelectRows(Main.lst1, "a")
                   ' With a selection on side 1 only, sending right applies, but sending left and
                   ' the two-way copy do not.
                   Assert.Equal("cmdSendSelRight,-,-,cmdDeleteSelected1,cmdRemove1,cmdCancelSelect1", Shown())
                   Assert.Equal("Selected: 1", Main.lblSelected1.Text)
                   SelectRows(Main.lst2, "b")
                   Assert.Equal("cmdSendSelRight,cmdSendSelLeft,cmdSynchSel,cmdDeleteSelected1,cmdRemove1,cmdCancelSelect1", Shown())
                   ' In the clone-folder-1 view, the three copy-selected buttons stay hidden even
                   ' with a row selected, while delete, remove and cancel still show.
                   Main.vmCloneFolder1.PerformClick()
                   SelectRows(Main.lst1, "a")
                   Assert.Equal("-,-,-,cmdDeleteSelected1,cmdRemove1,cmdCancelSelect1", Shown())
               End Sub)
    End Sub

    ''' <summary>
    ''' keep.txt is 2 bytes and an hour newer on side 1, and 1 byte on side 2. Cloning folder 1
    ''' copies only1.txt and keep.txt to side 2 and deletes sub/only2.txt there. Cloning folder 2
    ''' copies sub/only2.txt to side 1, deletes only1.txt and overwrites the newer keep.txt with the
    ''' older 1-byte one.
    ''' </summary>
    <Theory>
    <InlineData("vmCloneFolder1", "cmdClone1", 2)>
    <InlineData("vmCloneFolder2", "cmdClone2", 1)>
    Public Sub CloneDeletesWhatOnlyTheOtherSideHasAndCopiesEveryDifference(ByVal Mode As String, ByVal Button As String, ByVal KeptSize As Integer)
        Ui.Run(Sub()
                   Settings.SubFolders = True
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "keep.txt", 2, Old.AddHours(1))
                                                       MakeFile(Folder2, "keep.txt", 1, Old)
                                                       MakeFile(Folder1, "same.txt", 1, Old)
                                                       MakeFile(Folder2, "same.txt", 1, Old)
                                                       MakeFile(Folder1, "only1.txt", 1, Old)
                                                       MakeFile(Folder2, "sub/only2.txt", 1, Old)
                                                   End Sub)
                   Main.menuViewMode.DropDownItems(Mode).PerformClick()
                   Main.tsCenter.Items(Button).PerformClick()
                   Dim Expected As String = If(Button = "cmdClone1", "keep.txt,only1.txt,same.txt", "keep.txt,same.txt,sub/only2.txt")
                   Assert.Equal({Expected, Expected}, {Files(Main.lblPath1.Text), Files(Main.lblPath2.Text)})
                   Assert.Equal(KeptSize, New FileInfo(Main.lblPath1.Text & "keep.txt").Length)
                   Assert.Equal(KeptSize, New FileInfo(Main.lblPath2.Text & "keep.txt").Length)
                   ' Side 2's sub folder remains only when side 2 is the source. Cloning folder 1
                   ' removes the folder once its one file is deleted.
                   Assert.Equal(Button = "cmdClone2", Directory.Exists(Main.lblPath2.Text & "sub"))
                   Assert.Equal({"Files in Synch!" & vbCrLf & vbCrLf & "No More Synchronizing Required"}, Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteSelectedAsksThenDeletesTheFilesAndOnlyAnEmptiedFolder()
        Ui.Run(Sub()
                   Settings.SubFolders = True
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "sub/x.txt", 1, Old)
                                                       MakeFile(Folder1, "sub2/y.txt", 1, Old)
                                                       MakeFile(Folder1, "sub2/z.txt", 1, Old)
                                                       MakeFile(Folder1, "top.txt", 1, Old)
                                                   End Sub)
                   ' Both selected files are deleted. sub is then empty and is removed, while sub2
                   ' still holds z.txt and is kept.
                   SelectRows(Main.lst1, "sub/x.txt", "sub2/y.txt")
                   Main.cmdDeleteSelected1.PerformClick()
                   ' The question is expected only once for the whole selection.
                   Assert.Equal({"Permanently DELETE The Selected Files?"}, Messages)
                   Assert.Equal("sub2/z.txt,top.txt", Files(Main.lblPath1.Text))
                   Assert.False(Directory.Exists(Main.lblPath1.Text & "sub"))
                   Assert.Equal({"sub2/z.txt", "top.txt"}, Listed(Main.lst1))
                   Assert.Equal("Selected: 0", Selection(Main.lblSelected1, Main.lst1))
               End Sub)
    End Sub

    ''' <summary>
    ''' .keep starts with a dot, so it is never listed and survives both replies. The expected list
    ''' drops .keep and a leading comma: ".keep,b,c" gives "b,c", and ".keep" gives "".
    ''' </summary>
    <Theory>
    <InlineData("No", ".keep,b,c")>
    <InlineData("Yes", ".keep")>
    Public Sub DeleteAllAsksAndDeletesEveryListedFileOnlyOnYes(ByVal Reply As String, ByVal Left As String)
        Ui.Run(Sub()
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder2, "b", 1, Old)
                                                       MakeFile(Folder2, "c", 1, Old)
                                                       MakeFile(Folder2, ".keep", 1, Old)
                                                   End Sub)
                   Answer = Reply
                   Main.cmdDeleteAll2.PerformClick()
                   ' Only the first message is checked.
                   Assert.Equal("Permanently DELETE All The Listed Files", Messages(0))
                   Assert.Equal(Left, Files(Main.lblPath2.Text))
                   Assert.Equal(Left.Replace(".keep", "").TrimStart(","c), String.Join(",", Listed(Main.lst2)))
               End Sub)
    End Sub

    <Fact>
    Public Sub RemoveTakesTheSelectedRowsOffTheListOnly()
        Ui.Run(Sub()
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "a", 1, Old)
                                                       MakeFile(Folder1, "b", 1, Old)
                                                   End Sub)
                   SelectRows(Main.lst1, "a")
                   Main.cmdRemove1.PerformClick()
                   Assert.Equal({"Remove the selected files from the list?"}, Messages)
                   Assert.Equal("Selected: 0", Selection(Main.lblSelected1, Main.lst1))
                   ' Switching to the new-files view does not bring the removed row back, and both
                   ' files are still expected on disk.
                   Main.vmNewFiles.PerformClick()
                   Assert.Equal({"b"}, Listed(Main.lst1))
                   Assert.Equal("a,b", Files(Main.lblPath1.Text))
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelSelectClearsTheSelectionOnly()
        Ui.Run(Sub()
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2) MakeFile(Folder2, "a", 1, Old))
                   SelectRows(Main.lst2, "a")
                   Main.cmdCancelSelect2.PerformClick()
                   ' A selection count of 0 and a row count of 1 show that the row stays listed.
                   Assert.Equal({0, 1}, {Main.lst2.Selected.Rows.Count, Main.lst2.Rows.Count})
                   Assert.Equal("Selected: 0", Main.lblSelected2.Text)
                   Assert.False(Main.cmdDeleteSelected2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelOnTheProgressPanelStopsACopyAtItsNextCheck()
        Ui.Run(Sub()
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       ' 400 files give the copy enough steps for the
                                                       ' cancel to land partway through.
                                                       For i As Integer = 1 To 400
                                                           MakeFile(Folder1, i & ".txt", 1, Old)
                                                       Next
                                                   End Sub)
                   ' The watch has to start before the click, since the click is what runs the
                   ' copy.
                   CancelWhenBusy(Main)
                   Main.cmdSendRight.PerformClick()
                   Dim Copied As Integer = Directory.GetFiles(Main.lblPath2.Text).Length
                   ' At least one file, and not all of them, must be copied. Each copied file's
                   ' row leaves lst1, so the rows left are 400 minus the number copied.
                   Assert.InRange(Copied, 1, 399)
                   Assert.Equal(400 - Copied, Main.lst1.Rows.Count)
                   Assert.False(Main.panelProgress.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelOnTheProgressPanelStopsAnAnalyzeWithEmptyLists()
        Ui.Run(Sub()
                   Dim Main As FormMain = ShowMain()
                   Main.lblPath1.Text = NewFolder()
                   Main.lblPath2.Text = NewFolder()
                   ' 1000 matching pairs make the analysis long enough to cancel. Cancelling
                   ' leaves both lists empty, counts no matches and does not even show the
                   ' in-synch message.
                   For i As Integer = 1 To 1000
                       MakeFile(Main.lblPath1.Text, i & ".txt", 1, Old)
                       MakeFile(Main.lblPath2.Text, i & ".txt", 1, Old)
                   Next
                   CancelWhenBusy(Main)
                   Answer = "Analyze"
                   Main.cmdAnalyze.PerformClick()
                   Assert.Equal({0, 0}, {Main.lst1.Rows.Count, Main.lst2.Rows.Count})
                   Assert.Equal("0", Main.lblTotalMatches.Text)
                   Assert.Empty(Messages)
               End Sub)
    End Sub

    ''' <summary>
    ''' Clicks Cancel on the progress panel as soon as it shows.
    ''' </summary>
    Private Shared Sub CancelWhenBusy(ByVal Main As FormMain)
        ' A Windows Forms timer ticks on the UI thread, so a tick can run only while the work
        ' behind the click lets messages be processed. Polling every 10 ms, it clicks Cancel the
        ' first time the progress panel is visible.
        Dim Watch As New Timer With {.Interval = 10}
        AddHandler Watch.Tick, Sub()
                                   If Not Main.panelProgress.Visible Then Exit Sub
                                   ' The timer is stopped first, so Cancel is pressed only once.
                                   Watch.Stop()
                                   Main.cmdCancelProgress.PerformClick()
                               End Sub
        Watch.Start()
    End Sub

    ''' <summary>
    ''' The files under a folder, relative and sorted.
    ''' </summary>
    Private Shared Function Files(ByVal Folder As String) As String
        ' Any trailing backslash is trimmed and / is added, giving a root whose length Substring
        ' cuts off. Names therefore come out relative, such as one.txt and sub/deep.txt, and
        ' ordinal order sorts them by character code.
        Dim Root As String = Folder.TrimEnd("\"c) & "/"
        Return String.Join(",", Directory.GetFiles(Root, "*", SearchOption.AllDirectories).Select(Function(Name) Name.Substring(Root.Length)).OrderBy(Function(Name) Name, StringComparer.Ordinal))
    End Function

End Class
