''' <summary>
''' Loads the saved subfolder choice into the checkbox, saves every change to it, and records
''' whether Analyze or Cancel closed the dialog.
''' </summary>
Public Class FormAnalyze
    Private Sub FormAnalyze_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Setting Checked here raises CheckedChanged only when the value differs, and that handler
        ' just writes the same value back.
        CBsubfolders.Checked = My.Settings.SubFolders
    End Sub

    Private Sub CBsubfolders_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBsubfolders.CheckedChanged
        My.Settings.SubFolders = CBsubfolders.Checked
    End Sub

    Private Sub CmdAnalyze_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdAnalyze.Click
        Cancelled = False
        Me.Close()
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        Cancelled = True
        Me.Close()
    End Sub
End Class
