''' <summary>
''' Window whose only action, Cancel, closes it without setting Cancelled.
''' </summary>
Public Class FormAnalyzeRemote

    Private Sub CmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
