Imports System.Math
Imports System.Net.FtpWebRequest
Imports Infragistics.Win.UltraWinGrid

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Subs and Functions"

    Friend Sub RefreshFolderBars()
        Select Case RemoteFolder
            Case 0
                lblPath1.BackColor = Color.Black
                lblPath2.BackColor = Color.Black
            Case 1
                lblPath1.BackColor = Color.Blue
                lblPath2.BackColor = Color.Black
            Case 2
                lblPath1.BackColor = Color.Black
                lblPath2.BackColor = Color.Blue
        End Select

        ' This block only blackens a label that the remote case did not make blue, so both roles
        ' stay visible. For example, RemoteFolder 1 with SharedFolder 2 leaves both bars blue.
        ' Values outside 0 to 2 leave the colours unchanged.
        Select Case SharedFolder
            Case 0
                If RemoteFolder <> 1 Then lblPath1.BackColor = Color.Black
                If RemoteFolder <> 2 Then lblPath2.BackColor = Color.Black
            Case 1
                lblPath1.BackColor = Color.Blue
                If RemoteFolder <> 2 Then lblPath2.BackColor = Color.Black
            Case 2
                If RemoteFolder <> 1 Then lblPath1.BackColor = Color.Black
                lblPath2.BackColor = Color.Blue
        End Select
    End Sub

    Friend Sub UploadFile(ByVal LocalPath As String, ByVal DestPath As String, ByVal IsFileList As Boolean)

    End Sub


    Friend Sub RequestFile(ByVal RemotePath As String)

    End Sub

    Friend Sub DownloadFile(ByVal LocalPath As String, ByVal RemotePath As String)
    End Sub

    ''' <summary>
    ''' DataBind makes each grid rebuild at once from the newly assigned source instead of keeping
    ''' its old rows.
    ''' </summary>
    Private Sub ClearLists()

        lst1.DataSource = dtFilesBlank
        lst1.DataBind()
        lst2.DataSource = dtFilesBlank
        lst2.DataBind()

    End Sub


#End Region

End Class
