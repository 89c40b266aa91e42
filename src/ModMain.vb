''' <summary>
''' Starts the application and offers shared housekeeping routines. Main shows the splash screen
''' with the product version, then runs the online version check. While that check runs, the splash
''' is briefly not topmost so any prompt can appear above it. It then runs the license check,
''' enables the splash timer that fades the splash out, and starts the message loop on the main
''' form. LoadSettings carries settings forward once, using a saved flag, and deletes an older
''' config file, ignoring any failure. ClearTempFolder removes the read-only flag from the temp
''' folder's top-level files and then deletes them, swallowing access errors.
''' </summary>
Module ModMain
    Friend TempFolderPath As String = Application.StartupPath & "\temp"
    Friend Cancelled As Boolean

    <STAThread()>
    Public Sub Main()

        Application.EnableVisualStyles()

        'Splash
        frmSplash.lblVersion.Text = Application.ProductVersion
        frmSplash.lblVersion.Refresh()
        frmSplash.Show()
        Application.DoEvents()

        'Checking for updates
        frmSplash.LblStatus.Text = "Loading..."
        frmSplash.LblStatus.Refresh()
        If frmSplash.TopMost Then
            frmSplash.TopMost = False
            VersionCheck()
            frmSplash.TopMost = True
        Else
            VersionCheck()
        End If

        'License
        KeyCheckV3()

        frmSplash.LblStatus.Text = "Loading..."
        frmSplash.LblStatus.Refresh()

        'Main form
        frmSplash.Timer1.Enabled = True
        Application.Run(FormMain)

    End Sub

    'Loads application settings
    Friend Sub LoadSettings()
        If Not My.Settings.SettingsUpgraded Then
            My.Settings.Upgrade()
            My.Settings.SettingsUpgraded = True
            My.Settings.Save()
        End If
        Dim OldFilePath As String = Application.StartupPath & "\Config.txt"
        If IO.File.Exists(OldFilePath) Then
            Try
                IO.File.Delete(OldFilePath)
            Catch ex As Exception

            End Try
        End If
    End Sub

    'Clears the files from the temp folder
    Friend Sub ClearTempFolder()
        Dim TDIF As New IO.DirectoryInfo(TempFolderPath)
        For Each FI As IO.FileInfo In TDIF.GetFiles("*.*", IO.SearchOption.TopDirectoryOnly)
            SetAttr(FI.FullName, GetAttr(FI.FullName) And Not vbReadOnly)
        Next
        If TDIF.GetFiles.GetLength(0) > 0 Then
            Try
                Kill(TempFolderPath & "\*.*")
            Catch ex As Exception
                'Access Denied
            End Try
        End If
    End Sub

End Module
