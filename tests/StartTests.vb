' These tests start the program through ModMain.Main against the products file shipped with the
' tests, and check that the main window opens with the saved paths, mode, recent list and full
' screen. They also check that the temp folder is emptied and that the version check asks only
' when the service reports another version.
Imports System.IO

Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMainWindowWithTheSavedStateAndEmptiesTheTempFolder()
        Ui.Run(Sub()
                   StartService(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Products.txt")))
                   Settings.Path1 = "/saved/one\"
                   Settings.Path2 = "/saved/two\"
                   Settings.ViewMode = "Newer Files"
                   Settings.FullScreen = True
                   Settings.RecentSynch1 = "New Files|/a\|/b\"
                   File.WriteAllText(Path.Combine(TempFolderPath, "left.tmp"), "x")
                   LicenseName = Nothing
                   Dim Seen As String = ""
                   Dim Check As New Timer With {.Interval = 100}
                   ' ModMain.Main runs on this thread, so the state is read from a timer tick once
                   ' the main window is visible. Closing the window there lets the call return to
                   ' the asserts.
                   AddHandler Check.Tick, Sub()
                                              If Not Forms.FormMain.Visible Then Exit Sub
                                              Check.Stop()
                                              With Forms.FormMain
                                                  Seen = String.Join("|", .lblPath1.Text, .lblPath2.Text, .menuViewMode.Text, .MenuRecentSynch1.Text, .CmdExit.Visible, Forms.frmSplash.Timer1.Enabled, Directory.GetFiles(TempFolderPath).Length, LicenseName)
                                                  .Close()
                                              End With
                                          End Sub
                   Check.Start()
                   ModMain.Main()
                   ' The splash timer is still enabled, the leftover temp file is gone, and the
                   ' unset licence name became "Trial Mode" with no message shown.
                   Assert.Equal("/saved/one\|/saved/two\|Newer Files|New Files | /a\ | /b\|True|True|0|Trial Mode", Seen)
                   Assert.Empty(Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub VersionCheckAsksWhenTheServiceHasAnotherVersion()
        Ui.Run(Sub()
                   ' This products text differs from the activation test's only in its second
                   ' field. Answering "No" lets the question be recorded without installing
                   ' anything.
                   StartService("FS5|9.9.9|http://x/d|http://x/p")
                   Answer = "No"
                   VersionCheck()
                   Assert.Equal({"There is a newer version available." & vbNewLine & vbNewLine & "Would you like to install it?"}, Messages)
               End Sub)
    End Sub

End Class
