Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test the way the program runs: on a UI thread of its own (so each test gets fresh default
''' form instances), from default settings, with a timer that answers every modal dialog the code
''' opens by clicking the button named Answer, and records what each message box said.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' The button clicked on the next dialogs; "Yes" by default.
    ''' </summary>
    Friend Answer As String
    ''' <summary>
    ''' Called with each modal dialog before it is answered; True means the test handled it.
    ''' </summary>
    Friend OnDialog As Func(Of Form, Boolean)
    Friend ReadOnly Messages As New List(Of String)
    Private ReadOnly Handling As New HashSet(Of Form)
    Private ReadOnly Folders As New List(Of String)
    Private Service As HttpListener

    Friend ReadOnly Property Settings As Global.FileSynchronizer.My.MySettings
        Get
            Return Global.FileSynchronizer.My.MySettings.Default
        End Get
    End Property

    Friend ReadOnly Property Forms As Global.FileSynchronizer.My.MyProject.MyForms
        Get
            Return Global.FileSynchronizer.My.MyProject.Forms
        End Get
    End Property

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
        Answer = "Yes"
        OnDialog = Nothing
        Messages.Clear()
        Cancelled = False
        TempFolderPath = NewFolder() & "temp"
        Directory.CreateDirectory(TempFolderPath)
        For Each Setting As System.Configuration.SettingsProperty In Settings.Properties
            If Setting.Attributes.ContainsKey(GetType(System.Configuration.UserScopedSettingAttribute)) Then
                Settings(Setting.Name) = Convert.ChangeType(Setting.DefaultValue, Setting.PropertyType)
            End If
        Next
        Settings.SettingsUpgraded = True
        UiThread.SetApartmentState(ApartmentState.STA)
        UiThread.Start()
        UiThread.Join()
        If Service IsNot Nothing Then Service.Stop()
        Service = Nothing
        For Each Folder As String In Folders
            If Directory.Exists(Folder) Then Directory.Delete(Folder, True)
        Next
        Folders.Clear()
        If Failure IsNot Nothing Then ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not Open.Modal OrElse Not Open.Visible OrElse Handling.Contains(Open) Then Continue For
            Handling.Add(Open)
            Open.BeginInvoke(New Action(Sub() Handle(Open)))
        Next
    End Sub

    ''' <summary>
    ''' Runs from the message queue, not inside the timer's tick, so that a dialog this opens is
    ''' answered too.
    ''' </summary>
    Private Sub Handle(ByVal Open As Form)
        Try
            If OnDialog IsNot Nothing AndAlso OnDialog(Open) Then Exit Sub
            Dim Text As FieldInfo = Open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If Text IsNot Nothing Then Messages.Add(CStr(Text.GetValue(Open)))
            If Not Click(Open, Answer) Then Open.Close()
        Finally
            Handling.Remove(Open)
        End Try
    End Sub

    ''' <summary>
    ''' Clicks the button of Owner whose caption (without its access key) is Caption; False when
    ''' there is none.
    ''' </summary>
    Friend Function Click(ByVal Owner As Control, ByVal Caption As String) As Boolean
        For Each Child As Control In Owner.Controls
            If TypeOf Child Is Button AndAlso Child.Text.Replace("&", "") = Caption Then
                CType(Child, Button).PerformClick()
                Return True
            End If
            If Click(Child, Caption) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' The main window loaded as the program loads it, shown.
    ''' </summary>
    Friend Function ShowMain() As FormMain
        Forms.FormMain.Show()
        Application.DoEvents()
        Return Forms.FormMain
    End Function

    ''' <summary>
    ''' The main window showing two new folders, Folder1 and Folder2, filled by Fill, analyzed.
    ''' </summary>
    Friend Function Analyzed(ByVal Fill As Action(Of String, String)) As FormMain
        Dim Folder1 As String = NewFolder(), Folder2 As String = NewFolder()
        Fill(Folder1, Folder2)
        Dim Main As FormMain = ShowMain()
        Main.lblPath1.Text = Folder1
        Main.lblPath2.Text = Folder2
        Answer = "Analyze"
        Main.cmdAnalyze.PerformClick()
        Answer = "Yes"
        Return Main
    End Function

    ''' <summary>
    ''' A new empty folder under the system's temp folder, its path ending in a separator as the
    ''' folder dialog handlers leave it.
    ''' </summary>
    Friend Function NewFolder() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), "fs-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Folders.Add(Folder)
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

    ''' <summary>
    ''' Selects the grid's rows with these names, as mouse clicks would: the first one a plain click
    ''' that makes it the current row, the others clicks with Ctrl held.
    ''' </summary>
    Friend Sub SelectRows(ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal ParamArray Names() As String)
        For Each Row As DataGridViewRow In CType(Grid, DataGridView).Rows
            If Not Names.Contains(Grid.Rows(Row.Index).Cells("Name").Text) Then Continue For
            If Grid.SelectedRows.Count = 0 Then Grid.CurrentCell = Row.Cells("Name")
            Row.Selected = True
        Next
    End Sub

    ''' <summary>
    ''' A folder bar's count, then the name of each row its grid shows selected.
    ''' </summary>
    Friend Function Selection(ByVal Bar As ToolStripLabel, ByVal Grid As Infragistics.Win.UltraWinGrid.UltraGrid) As String
        Selection = Bar.Text
        For Each Row As DataGridViewRow In CType(Grid, DataGridView).SelectedRows
            Selection &= " " & Grid.Rows(Row.Index).Cells("Name").Text
        Next
    End Function

    ''' <summary>
    ''' The web-service stand-in for this test, answering from a products file of its own on a port
    ''' of its own, with the program's setting pointing at it.
    ''' </summary>
    Friend Sub StartService(ByVal Products As String)
        Dim ProductsFile As String = Path.Combine(NewFolder().TrimEnd("\"c), "Products.txt")
        File.WriteAllText(ProductsFile, Products)
        Settings("File_Synchronizer_com_calletix_WebServices") = "http://localhost:18090/WebServices.asmx"
        If Service IsNot Nothing Then Service.Stop()
        Service = Global.WebServices.Server.Start("http://localhost:18090/", ProductsFile)
    End Sub

End Module
