' Tests of the main form's folder choice and its Analyze step, each run through Ui.Run. A test
' fills two new folders with files of set sizes and write times, analyzes them with Analyzed or by
' clicking cmdAnalyze, and then checks the two lists, the totals and the Messages list against the
' texts the form is expected to show. Answer and OnDialog are set before a click to choose how the
' dialog it opens is answered.
Imports System.IO

Public Class AnalyzeTests

    ''' <summary>
    ''' One write time for every made file, so that files differ in time only by the offsets a test
    ''' adds to it.
    ''' </summary>
    Private Shared ReadOnly Old As New Date(2020, 1, 1, 12, 0, 0)

    <Fact>
    Public Sub FolderButtonAndLabelShowThePathWithASeparator()
        Ui.Run(Sub()
                   Dim Main As FormMain = ShowMain()
                   ' Any trailing backslash is trimmed from the new folders, so the test shows
                   ' that the form adds the separator itself: both labels are expected to end in
                   ' "\".
                   Dim Folder1 As String = NewFolder().TrimEnd("\"c), Folder2 As String = NewFolder().TrimEnd("\"c)
                   Main.FolderBrowserDialog1.SelectedPath = Folder1
                   Main.FolderBrowserDialog2.SelectedPath = Folder2
                   Answer = "OK"
                   ' Folder 1 is chosen with its button and folder 2 by clicking its path label,
                   ' and both are expected to show the chosen path.
                   Main.cmdSelectFolder1.PerformClick()
                   Main.lblFolder2.PerformClick()
                   Assert.Equal({Folder1 & "\", Folder2 & "\"}, {Main.lblPath1.Text, Main.lblPath2.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub AnalyzeListsWhatDiffersOnEachSide()
        Ui.Run(Sub()
                   ' only1.txt exists on side 1 only, and newer1.txt is an hour newer there, so
                   ' both go in lst1. only2.txt goes in lst2. same.txt has the same size and time
                   ' on both sides, so it is the one match counted in lblTotalMatches.
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "only1.txt", 10, Old)
                                                       MakeFile(Folder2, "only2.txt", 10, Old)
                                                       MakeFile(Folder1, "newer1.txt", 10, Old.AddHours(1))
                                                       MakeFile(Folder2, "newer1.txt", 10, Old)
                                                       MakeFile(Folder1, "same.txt", 10, Old)
                                                       MakeFile(Folder2, "same.txt", 10, Old)
                                                   End Sub)
                   Assert.Equal({"newer1.txt", "only1.txt"}, Listed(Main.lst1))
                   Assert.Equal({"only2.txt"}, Listed(Main.lst2))
                   Assert.Equal({"Total: 2", "Total: 1", "1"}, {Main.lblTotal1.Text, Main.lblTotal2.Text, Main.lblTotalMatches.Text})
                   ' A run that finds differences shows no message, unlike the in-synch case at
                   ' the end of this class.
                   Assert.Empty(Messages)
               End Sub)
    End Sub

    <Theory>
    <InlineData("", "", "You must first select both folders and they must be different.")>
    <InlineData("missing", "2", "Folder 1 doesn't exist.  It may have been moved or deleted.  Select again.")>
    <InlineData("1", "missing", "Folder 2 doesn't exist.  It may have been moved or deleted.  Select again.")>
    Public Sub AnalyzeRefusesFoldersThatAreEmptyOrMissing(ByVal Path1 As String, ByVal Path2 As String, ByVal Message As String)
        Ui.Run(Sub()
                   ' The keys name the cases: "" leaves a path empty, and "missing" adds gone\ to
                   ' a new folder's path, which names a folder that is never made.
                   Dim Folders As New Dictionary(Of String, String) From {{"", ""}, {"1", NewFolder()}, {"2", NewFolder()}, {"missing", NewFolder() & "gone\"}}
                   ' Folder 1 gets a file, so when folder 2 is the missing one, the refusal cannot
                   ' come from folder 1 having nothing in it.
                   MakeFile(Folders("1"), "a.txt", 1, Old)
                   Dim Main As FormMain = ShowMain()
                   Main.lblPath1.Text = Folders(Path1)
                   Main.lblPath2.Text = Folders(Path2)
                   Answer = "Analyze"
                   Main.cmdAnalyze.PerformClick()
                   ' Each case expects exactly one message and no analysis, so lst1 stays empty.
                   Assert.Equal({Message}, Messages)
                   Assert.Equal(0, Main.lst1.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelInTheAnalyzeDialogAnalyzesNothingAndTheSubfolderChoiceIsSaved()
        Ui.Run(Sub()
                   Dim Main As FormMain = ShowMain()
                   Main.lblPath1.Text = NewFolder()
                   Main.lblPath2.Text = NewFolder()
                   MakeFile(Main.lblPath1.Text, "a.txt", 1, Old)
                   ' The handler ticks the subfolder box and then presses Cancel. The test expects
                   ' no rows, but also expects the setting to be saved as True.
                   OnDialog = Function(Dialog)
                                  CType(Dialog, FormAnalyze).CBsubfolders.Checked = True
                                  Click(Dialog, "Cancel")
                                  Return True
                              End Function
                   Main.cmdAnalyze.PerformClick()
                   Assert.Equal(0, Main.lst1.Rows.Count)
                   Assert.True(Settings.SubFolders)
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteTimesUnderThreeSecondsApartCountAsEqual()
        Ui.Run(Sub()
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       ' two.txt is 2 seconds newer on side 1 and counts as
                                                       ' equal, which makes it the single match. four.txt
                                                       ' is 4 seconds newer and is listed on side 1.
                                                       MakeFile(Folder1, "two.txt", 10, Old.AddSeconds(2))
                                                       MakeFile(Folder2, "two.txt", 10, Old)
                                                       MakeFile(Folder1, "four.txt", 10, Old.AddSeconds(4))
                                                       MakeFile(Folder2, "four.txt", 10, Old)
                                                   End Sub)
                   Assert.Equal({"four.txt"}, Listed(Main.lst1))
                   Assert.Equal("1", Main.lblTotalMatches.Text)
               End Sub)
    End Sub

    <Theory>
    <InlineData(False, "top.txt")>
    <InlineData(True, "sub/deep.txt,top.txt")>
    Public Sub AnalyzeLeavesOutHiddenFilesAndFollowsTheSubfoldersSetting(ByVal SubFolders As Boolean, ByVal Expected As String)
        Ui.Run(Sub()
                   Settings.SubFolders = SubFolders
                   ' Names starting with a dot are left out. With subfolders off, only top.txt is
                   ' listed. With them on, sub/deep.txt joins it, but .hiddendir/inside.txt stays
                   ' out because its folder's name starts with a dot.
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "top.txt", 1, Old)
                                                       MakeFile(Folder1, ".hidden.txt", 1, Old)
                                                       MakeFile(Folder1, "sub/deep.txt", 1, Old)
                                                       MakeFile(Folder1, ".hiddendir/inside.txt", 1, Old)
                                                   End Sub)
                   ' Replace lets the expected value hold whichever separator the list uses in a
                   ' subfolder path.
                   Assert.Equal(Expected, String.Join(",", Listed(Main.lst1)).Replace("\", "/"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AnalyzeOfMatchingFoldersSaysTheyAreInSynch()
        Ui.Run(Sub()
                   ' The file has the same size and time on both sides, so nothing differs and the
                   ' in-synch text is expected as the only message.
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "a.txt", 3, Old)
                                                       MakeFile(Folder2, "a.txt", 3, Old)
                                                   End Sub)
                   Assert.Equal({"Files in Synch!" & vbCrLf & vbCrLf & "No More Synchronizing Required"}, Messages)
               End Sub)
    End Sub

End Class
