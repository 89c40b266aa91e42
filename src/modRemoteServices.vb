''' <summary>
''' Holds one shared instance of a remote-services class whose upload routine opens the given file
''' for reading and closes it.
''' </summary>
Friend Module modRemoteServices

    Friend KRS As New CalletixRemoteServices()

    Friend Class CalletixRemoteServices
        Friend PacketSize As Integer = 0, FilePackageStack As Stack

        Friend Sub UploadFile(ByVal Path As String, ByVal Type As String)
            Dim F As IO.FileStream = IO.File.OpenRead(Path)
            F.Close()

        End Sub

    End Class

End Module
