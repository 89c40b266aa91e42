Imports System.IO

Public Class AnalyzeTests

    <Fact>
    Public Sub AnalyzeListsWhatDiffersOnEachSide()
        Ui.Run(Sub()
                   Dim Folder1 As String = NewFolder(), Folder2 As String = NewFolder()
                   Dim Old As New Date(2020, 1, 1, 12, 0, 0)
                   MakeFile(Folder1, "only1.txt", 10, Old)
                   MakeFile(Folder2, "only2.txt", 10, Old)
                   MakeFile(Folder1, "newer1.txt", 10, Old.AddHours(1))
                   MakeFile(Folder2, "newer1.txt", 10, Old)
                   MakeFile(Folder1, "same.txt", 10, Old)
                   MakeFile(Folder2, "same.txt", 10, Old.AddSeconds(2))
                   Dim Main As FormMain = ShowMain()
                   Main.lblPath1.Text = Folder1
                   Main.lblPath2.Text = Folder2
                   Main.cmdAnalyze.PerformClick()
                   Assert.Equal({"newer1.txt", "only1.txt"}, Listed(Main.lst1))
                   Assert.Equal({"only2.txt"}, Listed(Main.lst2))
                   Assert.Equal("1", Main.lblTotalMatches.Text)
               End Sub)
    End Sub

End Class
