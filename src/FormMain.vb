Option Strict Off
Option Explicit On
Imports System
Imports System.Data.OleDb
Imports System.Web.Services

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts at zero and is never reset in this class; any code that counts into it must clear it
    ''' again before each new count.
    ''' </summary>
    Private ExactMatches As Integer = 0
    ''' <summary>
    ''' A typed table of the dsMain schema, created together with the form. It is a separate
    ''' instance from dtFilesBlank, so rows added to one never show up in the other.
    ''' </summary>
    Private dtFiles As New dsMain.FilesDataTable
    ''' <summary>
    ''' A second FilesDataTable of the same schema that starts with no rows. Because it is its own
    ''' object, filling or clearing dtFiles leaves it untouched.
    ''' </summary>
    Private dtFilesBlank As New dsMain.FilesDataTable
    ''' <summary>
    ''' Holds one row reference and is Nothing until assigned. Reading a column through it before
    ''' then throws NullReferenceException.
    ''' </summary>
    Private FR As dsMain.FilesRow
    ''' <summary>
    ''' TimeSpan is a value type, so this field starts as a zero duration rather than Nothing.
    ''' </summary>
    Private TS As TimeSpan
    ''' <summary>
    ''' Friend, so other code in the same assembly can read and set it. It starts as Nothing, not as
    ''' an empty string.
    ''' </summary>
    Friend RemoteLicenseName As String
    ''' <summary>
    ''' Friend Integer that starts at 0. RemoteFolder and SharedFolder are separate fields, so
    ''' setting one never changes the other.
    ''' </summary>
    Friend RemoteFolder As Integer = 0
    Friend SharedFolder As Integer = 0
    ''' <summary>
    ''' Both previous-folder fields start as empty strings rather than Nothing, so string methods
    ''' can be called on them before anything is assigned.
    ''' </summary>
    Friend PreviousFolder1 As String = ""
    Friend PreviousFolder2 As String = ""

    ''' <summary>
    ''' InitializeComponent runs before the constructor returns, so whatever it sets up exists
    ''' before any caller can use the form.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if components.Dispose throws, so the
        ' form's own handle is still released.
        Try
            ' disposing is False when the call comes from the finalizer. In that case other
            ' managed objects may already be finalized, so only the base class cleanup runs.
            If disposing Then
                ' components may never have been assigned, and calling Dispose on Nothing would
                ' throw.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Container whose contents are disposed by Dispose above when disposing is True.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdSynchSel As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdSendSelLeft As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblFilesInSynch As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lblTotalMatches As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmdHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdAbout As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Each progress area has its own ProgressBar and label field, so two progress values can be
    ''' shown independently.
    ''' </summary>
    Friend WithEvents panelProgress As System.Windows.Forms.Panel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents cmdCancelProgress As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents MenuOptions As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' These types are not namespace-qualified, and this file imports no System.Windows.Forms. They
    ''' resolve only because that namespace is imported at project level; removing that import
    ''' breaks these declarations.
    ''' </summary>
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ToolStripLabel3 As ToolStripLabel
    Friend WithEvents ToolStripLabel5 As ToolStripLabel
    Friend WithEvents ToolStripLabel6 As ToolStripLabel
    Friend WithEvents MenuSkin As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents MenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuFullScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuWindowMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmdLicense As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Nine recent-pair items are separate fields. The order in which they are declared here, with
    ''' 1 after 9, has no effect on the order they appear in the menu.
    ''' </summary>
    Friend WithEvents MenuRecentSynchs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentSynch2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentSynch3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentSynch4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentSynch5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentSynch6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentSynch7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentSynch8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentSynch9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRecentSynch1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuClearRecent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
End Class
