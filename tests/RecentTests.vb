''' <summary>
''' These tests cover the recent-synchs list, full screen and saving on close. Each recent entry is
''' stored as "mode|path1|path2" in one of nine settings. Each entry is shown on a menu item as
''' "mode | path1 | path2", and clicking that item restores the paths and mode. Every test starts
''' from default settings through Ui.Run, so each list begins empty unless a test fills it.
''' </summary>
Public Class RecentTests

    <Fact>
    Public Sub ACopyRecordsTheSynchAndItsMenuItemRestoresIt()
        Ui.Run(Sub()
                   Settings.ViewMode = "New Files"
                   Dim Long1 As String = ""
                   ' Analyzed answers the analyze prompt with "Analyze" and then restores Answer
                   ' to "Yes", so the copy's confirmation is accepted.
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       Long1 = Folder1
                                                       MakeFile(Folder1, "a", 1, Now)
                                                   End Sub)
                   ' The path is made long enough that the menu shortens it, and the folder is
                   ' created so the copy has a real target.
                   Main.lblPath1.Text = Main.lblPath1.Text & New String("x"c, 20) & "\"
                   IO.Directory.CreateDirectory(Main.lblPath1.Text)
                   Long1 = Main.lblPath1.Text
                   Dim Path2 As String = Main.lblPath2.Text
                   Main.cmdSendRight.PerformClick()
                   Assert.Equal("New Files|" & Long1 & "|" & Path2, Settings.RecentSynch1)
                   ' The menu keeps only the last 48 characters of the first path, after "...".
                   ' The stored setting keeps the path whole.
                   Assert.Equal("New Files | ..." & Long1.Substring(Long1.Length - 48) & " | " & Path2, Main.MenuRecentSynch1.Text)
                   Assert.True(Main.MenuRecentSynch1.Available)
                   ' Switching to Synchronize and moving the left path gives the menu item
                   ' something to restore.
                   Main.vmSynchronize.PerformClick()
                   Main.lblPath1.Text = "elsewhere"
                   Main.MenuRecentSynch1.PerformClick()
                   Assert.Equal({Long1, Path2, "New Files", "New Files"}, {Main.lblPath1.Text, Main.lblPath2.Text, Main.menuViewMode.Text, Settings.ViewMode})
               End Sub)
    End Sub

    <Fact>
    Public Sub RecentSynchsKeepNineNewestFirstWithoutDuplicates()
        Ui.Run(Sub()
                   Dim Main As FormMain = ShowMain()
                   Main.lblPath2.Text = "/q\"
                   ' Ten distinct paths fill the nine slots, so /p1 falls off. The repeated /p5
                   ' leaves the list unchanged, since it stays in its place rather than moving to
                   ' the front.
                   For Each Path As String In {"/p1\", "/p2\", "/p3\", "/p4\", "/p5\", "/p6\", "/p7\", "/p8\", "/p9\", "/p10\", "/p5\"}
                       Main.lblPath1.Text = Path
                       Main.AddRecentSynch()
                   Next
                   Dim Slots As String() = {Settings.RecentSynch1, Settings.RecentSynch2, Settings.RecentSynch3, Settings.RecentSynch4, Settings.RecentSynch5, Settings.RecentSynch6, Settings.RecentSynch7, Settings.RecentSynch8, Settings.RecentSynch9}
                   Assert.Equal("/p10,/p9,/p8,/p7,/p6,/p5,/p4,/p3,/p2", String.Join(",", Slots.Select(Function(Slot) Slot.Split("|"c)(1).TrimEnd("\"c))))
                   ' The mode is the default Synchronize, because Ui.Run resets the settings.
                   Assert.Equal("Synchronize|/p10\|/q\", Settings.RecentSynch1)
                   Assert.True(Main.MenuRecentSynch9.Available)
               End Sub)
    End Sub

    <Theory>
    <InlineData("No", True)>
    <InlineData("Yes", False)>
    Public Sub ClearAsksThenEmptiesTheList(ByVal Reply As String, ByVal Kept As Boolean)
        Ui.Run(Sub()
                   Settings.RecentSynch1 = "Synchronize|/a\|/b\"
                   Settings.RecentSynch2 = "New Files|/c\|/d\"
                   Dim Main As FormMain = ShowMain()
                   Answer = Reply
                   Main.MenuClearRecent.PerformClick()
                   ' Either reply shows the same single confirmation; only "Yes" empties the
                   ' second slot and hides its item.
                   Assert.Equal({"Are you sure you want to clear the recent synchs list?"}, Messages)
                   Assert.Equal(Kept, Settings.RecentSynch2 <> "")
                   Assert.Equal(Kept, Main.MenuRecentSynch2.Available)
               End Sub)
    End Sub

    <Fact>
    Public Sub FullScreenShowsExitAndWindowModeHidesIt()
        Ui.Run(Sub()
                   Dim Main As FormMain = ShowMain()
                   Main.MenuFullScreen.PerformClick()
                   Assert.Equal({True, True}, {Main.CmdExit.Visible, Settings.FullScreen})
                   Assert.Equal(FormBorderStyle.None, Main.FormBorderStyle)
                   Main.MenuWindowMode.PerformClick()
                   Assert.Equal({False, False}, {Main.CmdExit.Visible, Settings.FullScreen})
                   Assert.Equal(FormBorderStyle.Sizable, Main.FormBorderStyle)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingSavesThePathsAndSettingsForTheNextStart()
        Ui.Run(Sub()
                   ' As on a first start, the mode has no saved value: it holds its default when saved.
                   Settings.PropertyValues.Remove("ViewMode")
                   ' A fresh SettingsPropertyValue holds the property's default.
                   Settings.PropertyValues.Add(New Configuration.SettingsPropertyValue(Settings.Properties("ViewMode")))
                   ShowMain().Close()
                   Settings.Reload()
                   Dim Main As FormMain = ShowMain()
                   Assert.Equal("Synchronize", Main.menuViewMode.Text)
                   Main.lblPath1.Text = "/one\"
                   Main.lblPath2.Text = "/two\"
                   Main.vmOlderFiles.PerformClick()
                   Main.MenuFullScreen.PerformClick()
                   ' Exiting while in full screen saves it together with the paths and mode.
                   ' Closing also records the current pair as the newest recent synch, as the last
                   ' assert shows.
                   Main.CmdExit.PerformClick()
                   Assert.True(Main.IsDisposed)
                   Settings.Reload()
                   Main = ShowMain()
                   Assert.Equal({"/one\", "/two\", "Older Files", "Older Files | /one\ | /two\"}, {Main.lblPath1.Text, Main.lblPath2.Text, Main.menuViewMode.Text, Main.MenuRecentSynch1.Text})
                   Assert.True(Main.CmdExit.Visible)
               End Sub)
    End Sub

End Class
