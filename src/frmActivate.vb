Imports FileSynchronizer.modWebServices
''' <summary>
''' Runs the license dialog. On load it shows the shared license state from modWebServices and sets
''' the fields and buttons to match. Activate and Remove License pass the trimmed name and numeric
''' key to DoActivation or DoDeActivation. Each of these tests the web service connection first,
''' then steps through a fixed order, logs every step to the progress box through AddMessage, and
''' returns False at the first step that fails or throws. On success the dialog disposes itself; on
''' failure it re-enables so the log can be read and the action retried.
''' </summary>
Friend Class frmActivate

    Private Sub frmActivate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the fields from the saved license before the form is first shown.
        CheckLicenseStatus()
    End Sub
    Private Sub frmActivate_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus, so the cursor returns to the name box
        ' each time.
        txtName.Focus()
        txtName.DeselectAll()
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Disposing closes the dialog, so a caller using ShowDialog gets the button's Cancel
        ' result.
        Me.Dispose()
    End Sub
    Private Sub llWebSite_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llWebSite.LinkClicked
        ' The hidden cmd window only runs start, which opens the page in the default browser.
        Shell("cmd /C start http://www.Calletix.example/Products.aspx", AppWinStyle.Hide)
    End Sub
    Private Sub llSLA_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llSLA.LinkClicked
        Shell("cmd /C start http://www.Calletix.example/SoftwareLicenseAgreement.aspx", AppWinStyle.Hide)
    End Sub
    Private Sub cmdActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdActivate.Click
        Dim Name As String
        Dim Key As Integer

        Name = Trim(txtName.Text)
        ' Val reads only the leading number, so "1234abc" gives 1234 and an empty box gives 0.
        Key = Val(Trim(txtKey.Text))

        ' No network call happens unless ValidateKey accepts the name and key.
        If ValidateKey(Name, Key) Then
            ' Disabling the whole form blocks repeat clicks while the web calls run.
            Me.Enabled = False
            If DoActivation(Name, Key) Then
                MsgBox("Activation Complete", MsgBoxStyle.Information, "Success")
                Me.Dispose()
            Else
                MsgBox("Activation failed" & vbNewLine & vbNewLine & _
                    "Click OK for error details.  If you don't understand the error, copy the contents of the error details and send them to Calletix to learn how to resolve the problem.", MsgBoxStyle.Critical, "Error")
                ' The progress box stays visible, so the error details remain readable after OK.
                Me.Enabled = True
            End If
        Else
            MsgBox("Activation Failed" & vbLf & vbLf & _
                "Invalid license information entered.  Make sure the license key is entered exactly as shown.  You can view your corect license key from the customer menu on our web site.", _
                    MsgBoxStyle.Exclamation)
        End If

    End Sub
    Private Sub cmdRemoveLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveLicense.Click
        Dim Name As String
        Dim Key As Integer

        ' Any answer but Yes leaves everything unchanged.
        If MsgBox("Are you sure you want to remove the software license?" & vbNewLine & vbNewLine & _
        "Removing the license will free up one license for use on another computer, but return this copy of the software back to trial mode.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Confirm") = MsgBoxResult.Yes Then

            ' When licensed, CheckLicenseStatus has filled these read-only boxes from the saved
            ' license.
            Name = Trim(txtName.Text)
            Key = Val(Trim(txtKey.Text))

            Me.Enabled = False

            If DoDeActivation(Name, Key) Then
                MsgBox("DeActivation Complete" & vbNewLine & vbNewLine & _
                    "License is now available for activation on another machine.", MsgBoxStyle.Information, "Success")
                Me.Dispose()
            Else
                MsgBox("DeActivation failed" & vbNewLine & vbNewLine & _
                    "Click OK for details.  Copy the contents of the error details and send them to Calletix for review to help resolve the problem.", MsgBoxStyle.Critical, "Error")
                Me.Enabled = True
                ' The local key file may already be deleted even though this step failed, so the
                ' controls are redrawn from the shared license state.
                CheckLicenseStatus()
            End If
        End If
    End Sub
    Private Sub AddMessage(ByVal Text As String)
        ' A blank line before and after each message keeps the steps apart in the log.
        txtProgress.AppendText(vbNewLine & Text & vbNewLine)
    End Sub
    Private Sub CheckLicenseStatus()

        ' Licensed locks the saved name and key and allows only removal; unlicensed clears both
        ' boxes and allows only activation.
        If modWebServices.Licensed Then
            txtName.Text = LicenseName
            txtName.ReadOnly = True
            txtKey.Text = LicenseKey
            txtKey.ReadOnly = True
            lblNotPaidForLicense.Visible = False
            llWebSite.Visible = False
            lblAlreadyActivated.Visible = True
            cmdActivate.Enabled = False
            cmdRemoveLicense.Enabled = True
        Else
            txtName.Text = ""
            txtName.ReadOnly = False
            txtKey.Text = ""
            txtKey.ReadOnly = False
            lblNotPaidForLicense.Visible = True
            llWebSite.Visible = True
            lblAlreadyActivated.Visible = False
            cmdActivate.Enabled = True
            cmdRemoveLicense.Enabled = False
        End If

    End Sub
    Private Function DoActivation(ByVal Name As String, ByVal Key As Integer) As Boolean

        txtProgress.Text = ""
        txtProgress.Visible = True
        txtProgress.Refresh()
        ' Refresh and DoEvents paint the empty log before the blocking web calls begin.
        Application.DoEvents()

        ' Only the typed name is put on the request object; the key is used later only for the
        ' local file.
        Dim OAL As com.calletix.objActivateLicenseV3 = modWebServices.GetOAL
        OAL.KeyName = Name
        Dim Result As New com.calletix.ReturnMessageV3
        Dim WS As New com.calletix.WebServices

        ' The timeout is in milliseconds, so each call waits at most 20 seconds.
        WS.Timeout = 20000

        'Check web connection to Calletix
        Try
            AddMessage("Testing Connection to web service...")
            ' A failed connection test returns before anything is activated on the server.
            Result = WS.ConnectionTestV3()
            AddMessage(Result.Message)
            If Not Result.Succeeded Then
                Return False
            End If
        Catch ex As Exception
            AddMessage(ex.Message)
            Return False
        End Try

        'Do activation
        Try
            AddMessage("Activating via web service...")
            Result = WS.ActivateLicenseV3(OAL)
            AddMessage(Result.Message)
            If Not Result.Succeeded Then
                Return False
            End If
        Catch ex As Exception
            AddMessage(ex.Message)
            Return False
        End Try

        'Create local keys
        AddMessage("Creating License Key file...")
        ' CreateKey uses the expiry returned by the activation call, so it must come after that
        ' call succeeds.
        If CreateKey(Name, Key, Result.ExpDateBin) Then
            AddMessage("License key created")
            ' The shared license values are set as soon as the file is written, before the
            ' confirmation step runs.
            Licensed = True
            LicenseName = Name
            LicenseKey = Key
        Else
            AddMessage("License key creation failure - " & _
                "Close the program and make sure UAC (User Account Control) is turned OFF in Windows.  " & _
                "Also make sure you're not running any third party (non-Microsoft) antivirus apps.  " & _
                "If all else fails, reloading windows from scratch will fix the problem.")
            Return False
        End If

        'Check to see if local keys were created properly 
        AddMessage("Confirming license key..")
        ' The file just written is read back to prove it can be used.
        If IsKeyFileValid() Then
            AddMessage("Local key is valid")
            'Inform Calletix of local key confirmation
            Try
                AddMessage("Informing activation server of confirmation...")
                ' Confirmation sends the same computer name as the activation request.
                Result = WS.ActivateLicenseConfirmV3("FS5", Name, OAL.ComputerName)
                AddMessage(Result.Message)
                If Not Result.Succeeded Then
                    Return False
                End If
            Catch ex As Exception
                AddMessage(ex.Message)
                Return False
            End Try

        Else
            AddMessage("Error reading key file")
            'Deactivate from Calletix if key file is invalid
            AddMessage("Deactivating from license server...")
            Try
                ' This undoes the server activation. Its result is only logged, and this branch
                ' always returns False.
                Result = WS.DeActivateLicenseV3("FS5", Name, OAL.ComputerName)
                AddMessage(Result.Message)
            Catch ex As Exception
                AddMessage(ex.Message)
            End Try

            Return False
        End If

        ' Reached only after connection, activation, key creation and confirmation have all
        ' succeeded.
        Return True

    End Function
    Private Function DoDeActivation(ByVal Name As String, ByVal Key As Integer) As Boolean

        txtProgress.Text = ""
        txtProgress.Visible = True
        txtProgress.Refresh()
        Application.DoEvents()

        Dim OAL As com.calletix.objActivateLicenseV3 = modWebServices.GetOAL
        OAL.KeyName = Name
        Dim Result As New com.calletix.ReturnMessageV3
        Dim WS As New com.calletix.WebServices

        WS.Timeout = 20000

        'Check Internet Connection
        Try
            AddMessage("Testing Connection to web service...")
            Result = WS.ConnectionTestV3()
            AddMessage(Result.Message)
            If Not Result.Succeeded Then
                Return False
            End If
        Catch ex As Exception
            AddMessage(ex.Message)
            Return False
        End Try

        'Delete Local Keys
        AddMessage("Deleting license key file...")
        ' The local file is removed before the server is told, so if the server call fails this
        ' machine is already unlicensed locally.
        System.IO.File.Delete(modWebServices.KeyFilePath)

        ' Success is judged by IsKeyFileValid no longer finding a valid key, not by the delete
        ' call itself.
        If Not IsKeyFileValid() Then
            AddMessage("Key file deleted")
        Else
            AddMessage("Key file failed to delete")
            Return False
        End If

        AddMessage("Deactivating from license server...")
        Try
            Result = WS.DeActivateLicenseV3("FS5", Name, OAL.ComputerName)
            AddMessage(Result.Message)
            ' The server's answer alone decides the result, since the local file is already gone.
            Return Result.Succeeded
        Catch ex As Exception
            AddMessage(ex.Message)
            Return False
        End Try

    End Function

End Class
