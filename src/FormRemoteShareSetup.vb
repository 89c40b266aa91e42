''' <summary>
''' Loads the saved subfolder choice, share name and password into the dialog, and on Share copies
''' them back into My.Settings and passes the share name to FormMain. Cancelled is reset on load and
''' on Share, and set to True by Cancel, Escape or a blank password.
''' </summary>
Public Class FormRemoteShareSetup

    Private Sub FormRemoteShareSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Remote Share Folder " & FormMain.SharedFolder.ToString

        Cancelled = False
        CBsubfolders.Checked = My.Settings.SubFolders
        TextBoxShareName.Text = My.Settings.ShareName
        TextBoxPassword.Text = My.Settings.SharePassword

        TextBoxShareName.Focus()
    End Sub

    Private Sub CmdOK_Click(sender As Object, e As EventArgs) Handles CmdOK.Click
        ' Trim makes a password of only spaces count as blank; the dialog then stays open and
        ' nothing is written.
        If Trim(TextBoxPassword.Text) = "" Then
            MsgBox("Password is not optional")
            Cancelled = True
        Else
            Cancelled = False
            My.Settings.SubFolders = CBsubfolders.Checked
            My.Settings.ShareName = TextBoxShareName.Text
            My.Settings.SharePassword = TextBoxPassword.Text
            FormMain.RemoteLicenseName = TextBoxShareName.Text
            Close()
        End If
    End Sub

    Private Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles CmdCancel.Click
        Cancelled = True
        Close()
    End Sub

    Private Sub FormRemoteShareSetup_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' KeyPreview lets Enter and Escape reach the form even while a text box has focus.
        If e.KeyCode = Keys.Enter Then CmdOK_Click(Nothing, Nothing)
        If e.KeyCode = Keys.Escape Then CmdCancel_Click(Nothing, Nothing)
    End Sub
End Class
