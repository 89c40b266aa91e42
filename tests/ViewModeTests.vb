''' <summary>
''' Checks that each view mode of the main form filters the two folder lists, captions them and
''' shows the matching action buttons. One theory fills two folders with files covering every
''' comparison case and builds the analyzed form. It then clicks the mode's menu item and asserts
''' the listed names, the visible column captions, which buttons are visible and the view-mode
''' menu's text. A helper reads the caption of the visible columns.
''' </summary>
Public Class ViewModeTests

    ''' <summary>
    ''' Fixed base time for every file; a "newer" file gets this plus one hour, so each time
    ''' difference is exactly one hour.
    ''' </summary>
    Private Shared ReadOnly Old As New Date(2020, 1, 1, 12, 0, 0)

    ''' <summary>
    ''' One file for each case: a only in folder 1, b only in folder 2, c newer in 1, d newer in 2,
    ''' e larger in 1, f larger in 2, g the same on both sides.
    ''' </summary>
    <Theory>
    <InlineData("vmSynchronize", "a,c", "b,d", "Files that DON'T EXIST or NEWER than counterpart", "Files that DON'T EXIST or NEWER than counterpart", False)>
    <InlineData("vmCloneFolder1", "a,c,d,e,f", "b", "Files DIFFERENT (in any way) from folder 2", "Files that DON'T EXIST in folder 1 (will be deleted)", True)>
    <InlineData("vmCloneFolder2", "a", "b,c,d,e,f", "Files that DON'T EXIST in folder 2 (will be deleted)", "Files DIFFERENT (in any way) from folder 1", True)>
    <InlineData("vmNewFiles", "a", "b", "Files that DON'T EXIST in folder 2", "Files that DON'T EXIST in folder 1", False)>
    <InlineData("vmNewerFiles", "c", "d", "Files NEWER than counterpart in folder 2", "Files NEWER than counterpart in folder 1", False)>
    <InlineData("vmOlderFiles", "d", "c", "Files OLDER than counterpart in folder 2", "Files OLDER than counterpart in folder 1", False)>
    <InlineData("vmLargerFiles", "e", "f", "Files LARGER than counterpart in folder 2", "Files LARGER than counterpart in folder 1", False)>
    <InlineData("vmSmallerFiles", "f", "e", "Files SMALLER than counterpart in folder 2", "Files SMALLER than counterpart in folder 1", False)>
    Public Sub EachModeListsItsFilesUnderItsCaptionsWithItsButtons(ByVal Item As String, ByVal Left As String, ByVal Right As String, ByVal LeftCaption As String, ByVal RightCaption As String, ByVal Clone As Boolean)
        Ui.Run(Sub()
                   ' The third MakeFile argument sets the size, so e and f differ only in size and
                   ' c and d only in time.
                   Dim Main As FormMain = Analyzed(Sub(Folder1, Folder2)
                                                       MakeFile(Folder1, "a", 1, Old)
                                                       MakeFile(Folder2, "b", 1, Old)
                                                       MakeFile(Folder1, "c", 1, Old.AddHours(1))
                                                       MakeFile(Folder2, "c", 1, Old)
                                                       MakeFile(Folder1, "d", 1, Old)
                                                       MakeFile(Folder2, "d", 1, Old.AddHours(1))
                                                       MakeFile(Folder1, "e", 2, Old)
                                                       MakeFile(Folder2, "e", 1, Old)
                                                       MakeFile(Folder1, "f", 1, Old)
                                                       MakeFile(Folder2, "f", 2, Old)
                                                       MakeFile(Folder1, "g", 1, Old)
                                                       MakeFile(Folder2, "g", 1, Old)
                                                   End Sub)
                   ' DropDownItems(Item) looks the menu item up by its Name, so each Item value
                   ' must match an item's name.
                   Main.menuViewMode.DropDownItems(Item).PerformClick()
                   ' Names are compared joined in order. For example, vmCloneFolder1 lists
                   ' everything differing from folder 2 (a,c,d,e,f) and leaves out g, which is
                   ' identical.
                   Assert.Equal(Left, String.Join(",", Listed(Main.lst1)))
                   Assert.Equal(Right, String.Join(",", Listed(Main.lst2)))
                   Assert.Equal({LeftCaption, RightCaption}, {Shown(Main.lst1), Shown(Main.lst2)})
                   ' A clone button appears only for a clone mode whose name ends in its folder
                   ' number. So vmCloneFolder1 shows cmdClone1 and hides cmdClone2.
                   Assert.Equal(Clone And Item.EndsWith("1"), Main.cmdClone1.Visible)
                   Assert.Equal(Clone And Item.EndsWith("2"), Main.cmdClone2.Visible)
                   ' Synchronize and send buttons appear exactly when no clone button does.
                   Assert.Equal(Not Clone, Main.cmdSynch.Visible)
                   Assert.Equal(Not Clone, Main.cmdSendRight.Visible)
                   ' After the click, the menu's own text must equal the stored Settings.ViewMode
                   ' value.
                   Assert.Equal(Settings.ViewMode, Main.menuViewMode.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The caption of the one column the user sees.
    ''' </summary>
    Private Shared Function Shown(ByVal Grid As DataGridView) As String
        ' Columns must be cast because the collection is not generic. If several columns are
        ' visible, their captions come back comma-joined, which would not match a single expected
        ' caption.
        Return String.Join(",", Grid.Columns.Cast(Of DataGridViewColumn).Where(Function(Column) Column.Visible).Select(Function(Column) Column.HeaderText))
    End Function

End Class
