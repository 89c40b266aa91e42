''' <summary>
''' Shows the version and a status line, and becomes topmost once shown. When Main enables Timer1,
''' one tick sets the status text and starts TimerFade. TimerFade lowers opacity by 0.1 per tick and
''' disposes the form once opacity reaches zero, about ten ticks later.
''' </summary>
Public Class frmSplash

    Private Sub frmSplash_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = Application.ProductVersion
        LblStatus.Text = "Loading..."
    End Sub

    Private Sub frmSplash_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        TopMost = True
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        LblStatus.Text = "Enjoy..."
        LblStatus.Refresh()
        Application.DoEvents()
        TimerFade.Enabled = True
    End Sub

    Private Sub TimerFade_Tick(sender As System.Object, e As System.EventArgs) Handles TimerFade.Tick
        Try
            Me.Opacity -= 0.1
        Catch ex As Exception

        End Try
        If Me.Opacity <= 0D Then
            TimerFade.Enabled = False
            Me.Dispose()
        End If
    End Sub

End Class
