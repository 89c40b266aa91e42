Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        txtCredits.Top = panelCredits.Height
        txtCredits.Left = 0
        txtCredits.Width = panelCredits.Width
        ' Must fit all credit lines; it also sets how far text scrolls before wrapping.
        txtCredits.Height = 230
        txtCredits.Text = "Version " & Application.ProductVersion & vbNewLine & vbNewLine
        txtCredits.Text &= "Developed by Alex Morgan" & vbNewLine & vbNewLine & vbNewLine & "Thank you to all the music collectors" & vbNewLine & "who helped inspire this program." & vbNewLine & vbNewLine & vbNewLine & "Portions of this software under third party copyrights:" & vbNewLine & vbNewLine & ".Net Advantage® components" & vbNewLine & "©Copyright Infragistics, Inc." & vbNewLine & vbNewLine & "Microsoft® .Net Framework" & vbNewLine & "©Copyright Microsoft® Corporation"
    End Sub

    Private Sub hlLSwebsite_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles hlLSwebsite.LinkClicked
        System.Diagnostics.Process.Start("http://www.contoso.example")
    End Sub

    Private Sub timerCreditScroll_Tick(sender As System.Object, e As System.EventArgs) Handles timerCreditScroll.Tick
        ' Restart below the panel once all 230 pixels have scrolled past its top; with a 100-pixel
        ' panel, a pass is about 331 ticks, roughly 26 seconds.
        If txtCredits.Top < (0 - txtCredits.Height) Then txtCredits.Top = panelCredits.Height
        txtCredits.Top -= 1
        System.Windows.Forms.Application.DoEvents()
    End Sub

End Class
