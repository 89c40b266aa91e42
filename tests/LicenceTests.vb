' These tests cover the licence dialog, activation and deactivation against the local service from
' StartService, the link labels, key file checks and the About box. Dialogs are driven through
' OnDialog and Answer, and their texts are read from Messages. Private members are reached through
' Call_.
Imports System.IO
Imports System.Reflection

Public Class LicenceTests

    ''' <summary>
    ''' The refusal must match the message box exactly, including its two line feeds and double
    ''' spaces.
    ''' </summary>
    Private Const Refused As String = "Activation Failed" & vbLf & vbLf & "Invalid license information entered.  Make sure the license key is entered exactly as shown.  You can view your corect license key from the customer menu on our web site."

    <Fact>
    Public Sub LicenseDialogShowsTrialModeAndRefusesInvalidInformation()
        ' OnDialog returns False for anything but frmActivate, so the refusal box raised by the
        ' Activate click is still answered with Answer and recorded. Handle runs from the message
        ' queue, so that box is handled while the click is still running.
        Ui.Run(Sub()
                   File.Delete(KeyFilePath)
                   KeyCheckV3()
                   Dim State As String = ""
                   OnDialog = Function(Dialog)
                                  If Not TypeOf Dialog Is frmActivate Then Return False
                                  Dim Activate As frmActivate = CType(Dialog, frmActivate)
                                  ' This is captured before typing: an empty name, Activate
                                  ' enabled, Remove License disabled and the not-paid label
                                  ' visible, joined as ",True,False,True".
                                  State = String.Join(",", Activate.txtName.Text, Activate.cmdActivate.Enabled, Activate.cmdRemoveLicense.Enabled, Activate.lblNotPaidForLicense.Visible)
                                  Activate.txtName.Text = "Someone"
                                  Activate.txtKey.Text = "12345"
                                  Activate.cmdActivate.PerformClick()
                                  Activate.cmdCancel.PerformClick()
                                  Return True
                              End Function
                   Answer = "OK"
                   ShowMain().CmdLicense.PerformClick()
                   Assert.Equal(",True,False,True", State)
                   Assert.Equal({Refused}, Messages)
                   Assert.False(File.Exists(KeyFilePath))
               End Sub)
    End Sub

    <Fact>
    Public Sub ActivationLogsEachStepAndTheLicenceServiceRefuses()
        Ui.Run(Sub()
                   ' The service in this test grants no licence, so both calls below return False.
                   StartService("FS5|5.0.0|http://x/d|http://x/p")
                   File.Delete(KeyFilePath)
                   Dim Activate As frmActivate = Forms.frmActivate
                   Activate.Show()
                   Assert.False(CBool(Call_(Activate, "DoActivation", "Someone", 12345)))
                   ' Lone LFs become CRLF, and an existing CRLF first becomes CR CR LF and then
                   ' CRLF again, so the pattern holds for either ending. The anchors make the
                   ' whole log, in order, part of the check.
                   Assert.Matches("^\r\nTesting Connection to web service...\r\n\r\nConnected to the web-service stand-in on .+\r\n\r\nActivating via web service...\r\n\r\nLicense 'Someone' for FS5 refused: this licence-server stand-in grants no licences\r\n$", Activate.txtProgress.Text.Replace(vbLf, vbCrLf).Replace(vbCr & vbCr, vbCr))
                   Assert.False(File.Exists(KeyFilePath))
                   Assert.False(Licensed)
                   Assert.False(CBool(Call_(Activate, "DoDeActivation", "Someone", 12345)))
                   Assert.Contains("Key file deleted", Activate.txtProgress.Text)
                   Assert.Contains("Deactivating from license server...", Activate.txtProgress.Text)
                   Assert.EndsWith("refused: this licence-server stand-in grants no licences" & vbNewLine, Activate.txtProgress.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLinksRunCmdWithTheirPages()
        Ui.Run(Sub()
                   Dim Folder As String = NewFolder().TrimEnd("\"c), Log As String = Path.Combine(Folder, "opened.txt")
                   Dim Browser As String = Path.Combine(Folder, "browser")
                   File.WriteAllText(Browser, "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & Log & "'" & vbLf)
                   ' The script must be executable before the links run, so chmod is awaited; this
                   ' and the colon in PATH tie the test to a Unix-like system.
                   Process.Start(New ProcessStartInfo("chmod", "+x " & Browser) With {.UseShellExecute = False}).WaitForExit()
                   ' The configuration is the name of the folder above the output folder, used to
                   ' find the cmd stub built the same way.
                   Dim Configuration As String = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory).Parent.Name
                   Dim Cmd As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "cmd", "bin", Configuration, "net48"))
                   Dim OldPath As String = Environment.GetEnvironmentVariable("PATH"), OldBrowser As String = Environment.GetEnvironmentVariable("BROWSER")
                   ' With the stub folder first on PATH, the program's cmd resolves to the stub,
                   ' while BROWSER names the script whose log is read.
                   Environment.SetEnvironmentVariable("PATH", Cmd & ":" & OldPath)
                   Environment.SetEnvironmentVariable("BROWSER", Browser)
                   Try
                       Dim Activate As frmActivate = Forms.frmActivate
                       Activate.Show()
                       For Each Link As LinkLabel In {Activate.llWebSite, Activate.llSLA}
                           Call_(Link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Link.Links(0)))
                       Next
                       Dim Waited As Stopwatch = Stopwatch.StartNew()
                       ' AndAlso binds tighter than OrElse, so the wait ends when the log has two
                       ' lines or after 20 seconds, whichever comes first.
                       Do Until File.Exists(Log) AndAlso File.ReadAllLines(Log).Length = 2 OrElse Waited.ElapsedMilliseconds > 20000
                           Threading.Thread.Sleep(100)
                       Loop
                   Finally
                       Environment.SetEnvironmentVariable("PATH", OldPath)
                       Environment.SetEnvironmentVariable("BROWSER", OldBrowser)
                   End Try
                   ' Each page is opened by its own process, so lines may arrive in either order;
                   ' sorting by length puts the shorter Products page first.
                   Assert.Equal({"http://www.Calletix.example/Products.aspx", "http://www.Calletix.example/SoftwareLicenseAgreement.aspx"}, File.ReadAllLines(Log).OrderBy(Function(Line) Line.Length))
               End Sub)
    End Sub

    <Fact>
    Public Sub ValidateKeyRefusesABlankName()
        Assert.False(ValidateKey("  ", 1234))
    End Sub

    <Fact>
    Public Sub ATamperedKeyFileMeansTrialMode()
        ' A key file holding a quoted name, a key and three more numbers is rejected, which resets
        ' the licence to trial values and deletes the file.
        File.WriteAllText(KeyFilePath, """Someone"",12345,1,2,3" & vbCrLf)
        Assert.False(IsKeyFileValid())
        Assert.Equal({"Trial Mode", "0"}, {LicenseName, LicenseKey.ToString})
        Assert.False(File.Exists(KeyFilePath))
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndScrollsTheCredits()
        Ui.Run(Sub()
                   Dim Seen As String = "", Top As Integer, Moved As Integer, Opened As Stopwatch = Nothing
                   ' While the About box stays open, OnDialog is called on each answering tick,
                   ' because Handle drops it from its set after every call. The first call records
                   ' the credits, and the first call after half a second measures their rise and
                   ' closes the box.
                   OnDialog = Function(Dialog)
                                  Dim About As frmAbout = CType(Dialog, frmAbout)
                                  If Opened Is Nothing Then
                                      Seen = About.txtCredits.Text
                                      Top = About.txtCredits.Top
                                      Opened = Stopwatch.StartNew()
                                  ElseIf Opened.ElapsedMilliseconds > 500 Then
                                      Moved = Top - About.txtCredits.Top
                                      About.Close()
                                  End If
                                  Return True
                              End Function
                   ShowMain().cmdAbout.PerformClick()
                   Assert.StartsWith("Version " & FileVersionInfo.GetVersionInfo(GetType(FormMain).Assembly.Location).ProductVersion & vbCrLf, Seen)
                   ' Scrolling lowers Top, so a rise of 1 to 100 pixels passes.
                   Assert.InRange(Moved, 1, 100)
               End Sub)
    End Sub

    ''' <summary>
    ''' Calls a member that is not public, as the program's own click or timer would.
    ''' </summary>
    Private Shared Function Call_(ByVal Target As Object, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        ' GetMethod with NonPublic skips private methods declared on a base class, so the loop
        ' climbs until some type declares Name. The name must exist in the chain.
        Dim Type As Type = Target.GetType()
        Do Until Type.GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance) IsNot Nothing
            Type = Type.BaseType
        Loop
        Return Type.GetMethod(Name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, Args)
    End Function

End Class
