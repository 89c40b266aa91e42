Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test the way the program runs: on a UI thread of its own (so each test gets fresh default
''' form instances), from default settings, with a timer that answers every modal dialog the code
''' opens and records what each message box said.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' How the next dialogs are answered; Yes by default.
    ''' </summary>
    Friend Answer As DialogResult
    Friend ReadOnly Messages As New List(Of String)

    Friend Sub Run(ByVal Body As Action)
        Dim Failure As Exception = Nothing
        Dim UiThread As New Thread(Sub()
                                       Dim Answerer As New Windows.Forms.Timer With {.Interval = 50}
                                       AddHandler Answerer.Tick, AddressOf AnswerDialogs
                                       Answerer.Start()
                                       Try
                                           Body()
                                       Catch ex As Exception
                                           Failure = ex
                                       End Try
                                       Answerer.Dispose()
                                       For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           Open.Dispose()
                                       Next
                                   End Sub)
        Answer = DialogResult.Yes
        Messages.Clear()
        Cancelled = False
        TempFolderPath = NewFolder() & "temp"
        Directory.CreateDirectory(TempFolderPath)
        Dim Settings As Global.FileSynchronizer.My.MySettings = Global.FileSynchronizer.My.MySettings.Default
        For Each Setting As Configuration.SettingsProperty In Settings.Properties
            If Setting.Attributes.ContainsKey(GetType(Configuration.UserScopedSettingAttribute)) Then
                Settings(Setting.Name) = Convert.ChangeType(Setting.DefaultValue, Setting.PropertyType)
            End If
        Next
        Settings.SettingsUpgraded = True
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.Start()
        UiThread.Join()
        If Failure IsNot Nothing Then ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Open.Modal AndAlso Open.Visible Then
                Dim Text As FieldInfo = Open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If Text IsNot Nothing Then Messages.Add(CStr(Text.GetValue(Open)))
                Open.DialogResult = Answer
            End If
        Next
    End Sub

    ''' <summary>
    ''' The main window loaded as the program loads it, shown.
    ''' </summary>
    Friend Function ShowMain() As FormMain
        Global.FileSynchronizer.My.MyProject.Forms.FormMain.Show()
        Application.DoEvents()
        Return Global.FileSynchronizer.My.MyProject.Forms.FormMain
    End Function

    ''' <summary>
    ''' A new empty folder under the system's temp folder, its path ending in a separator as the
    ''' folder dialog handlers leave it.
    ''' </summary>
    Friend Function NewFolder() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "fs-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Return Folder & "\"
    End Function

    ''' <summary>
    ''' Writes a file of Size bytes under Folder (a relative name may hold subfolders) with the
    ''' given write time.
    ''' </summary>
    Friend Sub MakeFile(ByVal Folder As String, ByVal Name As String, ByVal Size As Integer, ByVal Written As Date)
        Dim FullName As String = Path.Combine(Folder.TrimEnd("\"c), Name)
        Directory.CreateDirectory(Path.GetDirectoryName(FullName))
        File.WriteAllBytes(FullName, New Byte(Size - 1) {})
        File.SetLastWriteTime(FullName, Written)
    End Sub

    ''' <summary>
    ''' The names a grid lists, in order.
    ''' </summary>
    Friend Function Listed(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid) As String()
        Return Enumerable.Range(0, Grid.Rows.Count).Select(Function(i) Grid.Rows(i).Cells("Name").Text).ToArray()
    End Function

End Module
