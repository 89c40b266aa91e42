''' <summary>
''' Builds a credits text in a label inside a panel and scrolls it upward one pixel per timer tick,
''' wrapping it back below the panel once it has fully left the top.
''' </summary>
Public Class frmAbout
    Private Sub frmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starting at the panel's height puts the text just below the visible area; the fixed
        ' height of 300 also sets when the wrap happens.
        txtCredits.Top = panelCredits.Height
        txtCredits.Left = 0
        txtCredits.Width = panelCredits.Width
        txtCredits.Height = 300

        Dim Lic As String = ""
        If Licensed Then Lic = LicenseName

        txtCredits.Text = "Version " & Application.ProductVersion & vbCrLf & vbCrLf
        txtCredits.Text &= "Local Sync License:  Freeware" & vbCrLf & vbCrLf
        txtCredits.Text &= "─────────────────────" & vbCrLf

        txtCredits.Text &= vbCrLf & "Developed by Bob Privitra III"
        txtCredits.Text &= vbCrLf & vbCrLf & "Portions of this software under third party copyrights:"

        txtCredits.Text &= vbCrLf & vbCrLf & _
                            ".Net Advantage®" & vbCrLf & _
                            "©Copyright Infragistics, Inc."

        txtCredits.Text &= vbCrLf & vbCrLf & _
                            "Microsoft® .Net Framework" & vbCrLf & _
                            "©Copyright Microsoft® Corporation" & vbCrLf

        txtCredits.Text &= vbCrLf & "─────────────────────" & vbCrLf

        txtCredits.Text &= vbCrLf & "©Copyright " & Now.Year.ToString & " Calletix / All Rights Reserved"

    End Sub

    Private Sub hlLSwebsite_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles hlLSwebsite.LinkClicked
        System.Diagnostics.Process.Start("http://www.contoso.example")
    End Sub

    Private Sub timerCreditScroll_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timerCreditScroll.Tick
        ' With the designer sizes, Top runs from 204 down to -301, then is reset to 204 and
        ' decremented, so one pass takes about 505 ticks of 39 ms, roughly 20 seconds.
        If txtCredits.Top < 0 - txtCredits.Height Then
            txtCredits.Top = panelCredits.Height
        End If
        txtCredits.Top -= 1
        Application.DoEvents()
    End Sub

End Class
