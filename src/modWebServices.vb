''' <summary>
''' Manages licensing and version checks through a web service, keeping results in the module fields
''' Licensed, LicenseName and LicenseKey. KeyCheckV3 moves an old key file to a path under the
''' parent of the all-users data folder. IsKeyFileValid reads the file, checks its stored fields
''' against its creation time and an expiry, and confirms the name and key with ValidateKey. If
''' licensed, OnlineKeyCheck fetches an expiry with a two-second timeout, then clears the license or
''' rewrites the file through CreateKey. VersionCheck compares the service's version string and may
''' launch an installer and end the process.
''' </summary>
Friend Module modWebServices
    Friend oWS As New com.calletix.WebServices
    Friend oAL As New com.calletix.objActivateLicenseV3
    Friend Licensed As Boolean, LicenseName As String, LicenseKey As Integer
    Friend OldKeyFilePath As String = Application.StartupPath & "\License_Key.txt", _
        KeyFilePath As String = New IO.DirectoryInfo(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData).Parent.FullName.ToString & "\FS5_License.txt"

    'Validates the license key
    Friend Sub KeyCheckV3()
        If IO.File.Exists(OldKeyFilePath) Then
            IO.File.Move(OldKeyFilePath, KeyFilePath)
        End If
        IsKeyFileValid()

        If Licensed Then
            OnlineKeyCheck()
        End If
    End Sub

    Friend Sub OnlineKeyCheck()
        Dim BinDate As Long
        Try
            Dim oWSLocal As New com.calletix.WebServices
            oWSLocal.Timeout = 2000
            BinDate = oWSLocal.KeyCheckV3(GetOAL())
        Catch ex As Exception
            Exit Sub
        End Try
        If Date.FromBinary(BinDate) < Now Then
            IO.File.Delete(KeyFilePath)
            Licensed = False
            LicenseName = "Trial Mode"
            LicenseKey = 0
        Else
            CreateKey(LicenseName, LicenseKey, BinDate)
        End If
    End Sub

    'Validates the key
    Friend Function ValidateKey(ByVal Name As String, ByVal Key As Integer) As Boolean
        Name = Trim(Name)
        If Name = "" Or Name Is Nothing Or Key = Nothing Or Key = Nothing Then
            Return False
        End If
        Dim NameASCISum As Integer
        For i As Integer = 1 To Len(Name)
            NameASCISum += Asc(Mid(Name, i, 1))
        Next
        If Key = NameASCISum * 1492 + 12151967 Then
            Return True
        Else
            Return False
        End If
    End Function

    'creates the key file
    Friend Function CreateKey(ByVal Name As String, ByVal Key As Integer, ByVal binDate As Long) As Boolean
        Try
            If IO.File.Exists(KeyFilePath) Then
                IO.File.Delete(KeyFilePath)
            End If
            FileOpen(1, KeyFilePath, OpenMode.Output, OpenAccess.Write)
            FileClose(1)
            Dim CreationTime As Date = IO.File.GetCreationTime(KeyFilePath)

            FileOpen(1, KeyFilePath, OpenMode.Output, OpenAccess.Write)
            Write(1, Name)
            Write(1, Key)
            Write(1, CreationTime.DayOfYear * 1967 + CreationTime.Millisecond * 77)
            Write(1, binDate)
            Write(1, CLng(binDate / 24434607) + CreationTime.Year + CreationTime.DayOfYear * 1234567)
            FileClose(1)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    'Version check
    Friend Sub VersionCheck()
        frmSplash.LblStatus.Text = "Checking version..."
        frmSplash.LblStatus.Refresh()
        If My.Computer.Network.IsAvailable Then
            Dim VI As New com.calletix.VersionInfo(), oWSLocal As New com.calletix.WebServices
            oWSLocal.Timeout = 2000
            Try
                VI = oWSLocal.VersionCheck(ProductID)
            Catch ex As Exception
                'Timed out
                Exit Sub
            End Try
            If VI.VersionString <> Application.ProductVersion Then
                Select Case MsgBox("There is a newer version available." & vbNewLine & vbNewLine & "Would you like to install it?", vbInformation Or vbYesNo, "Version Check")
                    Case vbYes
                        Try
                            Process.Start(Application.StartupPath & "\LSDownloader.exe", VI.DownloadURL)
                            End
                        Catch ex As Exception
                            Process.Start(VI.ProductPageURL)
                            End
                        End Try
                    Case Else
                        'do nothing.
                End Select
            End If
        End If
    End Sub

    Friend Function GetOAL() As com.calletix.objActivateLicenseV3
        Dim oLocalAL As New com.calletix.objActivateLicenseV3
        With oLocalAL
            .ComputerName = My.Computer.Name
            .KeyName = LicenseName
            .OSFullName = My.Computer.Info.OSFullName
            .OSPlatform = My.Computer.Info.OSPlatform
            .OSVersion = My.Computer.Info.OSVersion
            .ProductID = "FS5"
            .TotalPhysicalMemoryMB = My.Computer.Info.TotalPhysicalMemory / 1048576
        End With
        Return oLocalAL
    End Function

    'Checks the keyfile for validation
    Friend Function IsKeyFileValid() As Boolean
        Dim TName As String = ""
        Dim TKey As String = ""
        Dim Key As Integer
        Dim did As Long, dex As Long, Binfile As Long
        Try
            If IO.File.Exists(KeyFilePath) Then
                FileOpen(1, KeyFilePath, OpenMode.Input)
                Input(1, TName)
                Input(1, TKey)
                Input(1, Binfile)
                Input(1, did)
                Input(1, dex)
                FileClose(1)
                Key = Val(TKey)
                Dim CreationTime As Date = IO.File.GetCreationTime(KeyFilePath)
                If Not Binfile = CreationTime.DayOfYear * 1967 + CreationTime.Millisecond * 77 Or Not dex = CLng(did / 24434607) + CreationTime.Year + CreationTime.DayOfYear * 1234567 Or Date.FromBinary(did) < Now Then
                    TName = "None"
                    Key = 0
                    IO.File.Delete(KeyFilePath)
                End If
            Else
                TName = "None"
                Key = 0
            End If
        Catch ex As Exception
            TName = "None"
            Key = 0
        End Try
        TName = Trim(TName)
        If ValidateKey(TName, Key) Then
            Licensed = True
            LicenseName = TName
            LicenseKey = Key
        Else
            Licensed = False
            LicenseName = "Trial Mode"
            LicenseKey = 0
        End If
        Return Licensed
    End Function

End Module
