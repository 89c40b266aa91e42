Imports System.IO
Imports System.Math
Imports System.Xml

Public Class FormRemoteShare

#Region "Variables"

    ''' <summary>
    ''' Cleared at the start of each scan, filled by AssembleFileList and then written out as the
    ''' XML file list.
    ''' </summary>
    Private dtFiles As New dsMain.FilesDataTable
    Private dtFilesBlank As New dsMain.FilesDataTable
    Private FR As dsMain.FilesRow
    Private TS As TimeSpan

#End Region

#Region "Form Subs"

    Private Sub FormRemoteShare_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = "Remote Sharing Folder " + FormMain.SharedFolder.ToString

    End Sub

    Private Sub FormRemoteShare_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        LabelText.Text = "Connecting to server and validating license name..." & vbCrLf & vbCrLf
        ' The timeout is two seconds, in milliseconds. A timeout or any other exception in the
        ' call is caught below and counts as an invalid licence.
        oWS.Timeout = 2000
        Dim LicenseValid As Boolean
        Try
            LicenseValid = oWS.LS_IsLicenseNameValid(FormMain.RemoteLicenseName, "FS5")
        Catch ex As Exception
            AddLine("Error during web service connection...")
            LicenseValid = False
        End Try

        If LicenseValid Then
            AddLine("License '" & FormMain.RemoteLicenseName & "' is valid.")
            AssembleFileList()
        Else
            AddLine("License '" & FormMain.RemoteLicenseName & "' is not valid")
            AddLine(vbCrLf & "Connection Terminated...")
            ' Marks the run as cancelled. The form stays open showing the messages until Cancel is
            ' clicked, because the designer hides the control box.
            Cancelled = True
        End If

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click

        ' The scan loop checks Cancelled after each file while DoEvents pumps messages, so a click
        ' during a scan stops it at the next file. The partial list is still written to
        ' FILELIST.XML.
        Cancelled = True
        Application.DoEvents()
        Me.Close()

    End Sub

#End Region

#Region "Functions"

    Private Sub AssembleFileList()

        Cancelled = False

        Dim FileCount As Integer = 0

        AddLine(vbCrLf & vbCrLf & vbCrLf & "Reading Folder 1" & vbCrLf)
        LabelTransfer.Text = "Reading..."
        PanelTransfer.Show()

        dtFiles.Clear()
        Application.DoEvents()
        ' BeginLoadData suspends notifications, index upkeep and constraints until EndLoadData
        ' runs after the loop.
        dtFiles.BeginLoadData()

        ' Used as a queue. Collection is 1-based, the current folder is always item 1 and
        ' subfolders are added at the end, so folders are read breadth-first.
        Dim Folders As New Collection

        Dim dI As DirectoryInfo
        Dim fsi As FileSystemInfo

        Dim Folder1 As String = FormMain.lblPath1.Text

        Folders.Add(New DirectoryInfo(Folder1))

        Do
            dI = Folders(1)

            AddLine(dI.FullName)

            ProgressBarTransfer.Value = 0
            Application.DoEvents()

            ' A folder the user may not read is skipped with nothing listed.
            Dim Entries As FileSystemInfo() = New FileSystemInfo() {}
            Try
                Entries = dI.GetFileSystemInfos()
            Catch ex As UnauthorizedAccessException
            End Try

            ' The maximum counts every entry, subfolders included, while only files advance the
            ' bar.
            ProgressBarTransfer.Maximum = Entries.Length

            'FileCounter is used to control the progres bar
            FileCount = 0

            For Each fsi In Entries

                ' A subfolder is queued only when the SubFolders setting is on and the subfolder
                ' is not hidden.
                If TypeOf fsi Is DirectoryInfo And My.Settings.SubFolders Then
                    If (fsi.Attributes And FileAttributes.Hidden) = 0 Then

                        Folders.Add(fsi)

                    End If
                End If

                ' Every file advances the bar, but only files that are neither system nor hidden
                ' are listed. The stored path is relative: with Folder1 "C:\Data", the file
                ' "C:\Data\sub\a.txt" is stored as "\sub\a.txt".
                If TypeOf fsi Is FileInfo Then
                    'This is where we handle the files checked
                    If (fsi.Attributes And FileAttributes.System) = 0 And (fsi.Attributes And FileAttributes.Hidden) = 0 Then

                        'Add data for this line of text
                        dtFiles.AddFilesRow(Mid(fsi.FullName, (Folder1.Length + 1)), False, True, 0, FileLen(fsi.FullName), Now, fsi.LastWriteTime)

                    End If

                    'Iterate the progress bar
                    FileCount += 1
                    ProgressBarTransfer.Value = FileCount
                    Application.DoEvents()

                    ' Exit Do skips Folders.Remove, and EndLoadData still runs afterwards.
                    If Cancelled Then Exit Do
                End If
            Next

            Folders.Remove(1)

            'Handle subfolders here. If Available
        Loop While Folders.Count > 0

        dtFiles.EndLoadData()
        LabelTransfer.Text = "Complete"
        Application.DoEvents()

        AddLine(vbCrLf)
        AddLine("=========================================================")
        ' The total is the number of files listed from every folder read.
        AddLine("File list complete.   " & dtFiles.Rows.Count.ToString & " total files")
        AddLine("=========================================================" & vbCrLf)

        ' Overwrites any earlier list in the temp folder beside the executable.
        dtFiles.WriteXml(Application.StartupPath & "\temp\FILELIST.XML")

    End Sub


    ''' <summary>
    ''' LabelText is AutoSize, so it grows with each line. Once it is taller than PanelText, its
    ''' text is replaced by just the new line, which starts the display afresh.
    ''' </summary>
    Private Sub AddLine(ByVal S As String)
        LabelText.Text += vbCrLf & S
        If LabelText.Height > PanelText.Height Then LabelText.Text = S
    End Sub

#End Region

End Class
