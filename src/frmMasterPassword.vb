Public Class frmMasterPassword

    Private Sub frmMasterPassword_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' As the CancelButton, cmdCancel was given DialogResult Cancel, which closes the prompt
        ' whatever cmdCancel_Click is answered: only its Yes may end the prompt.
        cmdCancel.DialogResult = Windows.Forms.DialogResult.None
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Esc also runs this, as cmdCancel is the CancelButton.
        Dim intResult As DialogResult = MsgBox("If you do not enter the master password, Universal Desktop Client will close." & vbCrLf & "Are you sure you wish to continue?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Universal Desktop Client")

        ' End stops the process at once, skipping form closing events.
        If intResult = Windows.Forms.DialogResult.Yes Then
            'If the user has elected to exit, so be it.
            End
        End If
        txtPassword.Focus()

    End Sub

    Private Sub frmMasterPassword_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The window's own close button asks as Cancel does, and No keeps the prompt open. The
        ' prompt that OK or "Forgotten password..." has disposed is not asked again.
        If e.CloseReason = CloseReason.UserClosing AndAlso Not IsDisposed Then
            cmdCancel_Click(sender, e)
            e.Cancel = True
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        ' Enter also reaches this check, since cmdOK is the AcceptButton.
        If mp.CheckPassword(Me.txtPassword.Text) = False Then
            'The password is incorrect. Clear the password box and try again.
            txtPassword.ResetText()
            ' Nothing hides the label again, so later attempts keep showing it.
            lblError.Visible = True
            txtPassword.Focus()
        Else
            'If the password held in the textbox is correct, then we're good to go.
            Me.Dispose()
        End If

    End Sub

    Private Sub lnkForgotPassword_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkForgotPassword.LinkClicked

        Dim intResult As MsgBoxResult

        intResult = MsgBox("Universal Desktop Client protects stored credentials by encrypting passwords using the Master Password. If the Master Password has been lost, the  stored credentials are no longer usable." & vbCrLf & vbCrLf & "Do you wish to reset the Master Password and clear all stored credentials?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Universal Desktop Client")

        ' Yes closes the dialog without a password check, after clearing every stored credential.
        If intResult = MsgBoxResult.Yes Then
            'If the user has elected to reset the master password and stored credentials.
            mp.ResetConnections()
            Me.Dispose()
        End If


    End Sub
End Class
