' Stand-in for Windows' command shell (cmd), which Linux lacks. It carries out the one command the
' program gives it, "cmd /C start <url>", by handing the URL to the desktop's opener (xdg-open).

Module Cmd

    Function Main(ByVal Args() As String) As Integer
        If Args.Length = 3 AndAlso Args(0).ToUpper = "/C" AndAlso Args(1).ToLower = "start" Then
            Dim Opener As Process = Process.Start(New ProcessStartInfo("xdg-open", Args(2)) With {.UseShellExecute = False})
            Opener.WaitForExit()
            Return Opener.ExitCode
        End If
        Console.Error.WriteLine("cmd stand-in: only ""/C start <url>"" is carried out")
        Return 1
    End Function

End Module
