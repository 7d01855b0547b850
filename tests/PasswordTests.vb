''' <summary>
''' Checks that passwords stored for connections and folders survive setting, changing and removing
''' the master password, that a password which can no longer be decrypted is dropped, and that the
''' forgotten-password link clears every stored password. UseStoredPasswords seeds five encrypted
''' passwords and saves them to the file. Each test then drives the shared mp object, wrapping its
''' calls in AnswerMessages to answer the message boxes they raise. PasswordsAfterRestart imitates a
''' fresh start: it builds a new MasterPassword, unlocks it, reloads the database and runs modMain's
''' loaders. Its results come back in the same order as Expected.
''' </summary>
Public Class PasswordTests

    ' An RDP, an ICA server, an ICA published application and a VNC connection, and the folder
    ' Lab whose credentials Lab RDP inherits, each with a stored password.
    Private Shared ReadOnly Expected() As String = {"rdp-pw", "ica-pw", "app-pw", "vnc-pw", "lab-pw"}

    Private Shared Sub UseStoredPasswords()
        ' Each password is encrypted with its server, application or folder name and saved, so
        ' PasswordsAfterRestart has to read it back from the file.
        UseDataFile("two.udc")
        connectionsDB.Tables("RDPConnections").Rows.Find(1)("Password") = Encrypt("rdp-pw", "deska")
        connectionsDB.Tables("ICAConnections").Rows.Find(1)("Password") = Encrypt("ica-pw", "ica1")
        connectionsDB.Tables("ICAConnections").Rows.Find(2)("Password") = Encrypt("app-pw", "Notepad")
        connectionsDB.Tables("VNCConnections").Rows.Find(2)("Password") = Encrypt("vnc-pw", "mac")
        connectionsDB.Tables("Folder").Rows.Find(2)("Password") = Encrypt("lab-pw", "Lab")
        SaveDatabase()
    End Sub

    ''' <summary>The stored passwords as modMain's loaders read them after the program starts
    ''' again with this master password.</summary>
    Private Shared Function PasswordsAfterRestart(ByVal master As String) As String()
        mp = New MasterPassword
        ' A master value of Nothing stands for a program with no master password, so no unlock
        ' check is made.
        If master IsNot Nothing Then Assert.True(mp.CheckPassword(master))
        connectionsDB = New dataConnections
        PrepareDatabase()
        Dim rdp As New RDPConnectionProperties With {.connectionID = 1}
        Dim ica As New ICAConnectionProperties With {.connectionID = 1}
        Dim app As New ICAConnectionProperties With {.connectionID = 2}
        Dim vnc As New VNCConnectionOptions With {.connectionID = 2}
        ' RDP connection 2 inherits from Lab, so its loaded password is the folder's "lab-pw".
        Dim inherited As New RDPConnectionProperties With {.connectionID = 2}
        LoadRDPConnectionProperties(rdp)
        LoadICAConnectionProperties(ica)
        LoadICAConnectionProperties(app)
        LoadVNCConnectionProperties(vnc)
        LoadRDPConnectionProperties(inherited)
        Return {rdp.Password, ica.Password, app.Password, vnc.Password, inherited.Password}
    End Function

    <Fact>
    Public Sub SettingTheMasterPasswordKeepsTheStoredPasswords()
        UseStoredPasswords()
        AnswerMessages(Sub() mp.SetMasterPassword("m1"))
        Assert.Equal(Expected, PasswordsAfterRestart("m1"))
    End Sub

    <Fact>
    Public Sub APasswordThatNoLongerDecryptsIsDroppedAndItsConnectionStillOpens()
        UseStoredPasswords()
        For Each row As DataRow In {connectionsDB.Tables("RDPConnections").Rows.Find(1), connectionsDB.Tables("ICAConnections").Rows.Find(1),
                                    connectionsDB.Tables("VNCConnections").Rows.Find(2), connectionsDB.Tables("Folder").Rows.Find(2)}
            ' Four of the five passwords are replaced with text that does not decrypt. ICA row 2
            ' is left untouched, so only "app-pw" comes back afterwards.
            row("Password") = "AAAAAAAAAAA="
        Next
        AnswerMessages(Sub() mp.SetMasterPassword("m1"))
        ' Re-encrypting under the new master password turns the unreadable value into DBNull
        ' rather than keeping it.
        Assert.True(IsDBNull(connectionsDB.Tables("VNCConnections").Rows.Find(2)("Password")))
        Assert.Equal({"", "", "app-pw", "", ""}, PasswordsAfterRestart("m1"))
        ' The edit forms for these rows must open normally and show an empty password box.
        For Each form As Form In {New frmICAConnection(frmICAConnection.FormTask.EditConnection, 1), New frmVNCConnection(frmVNCConnection.FormTask.EditConnection, 2), New frmFolder(frmFolder.FormTask.EditFolder, 2)}
            form.Show()
            Assert.Equal("", form.Controls.Find("txtPassword", True).Single().Text)
        Next
    End Sub

    <Fact>
    Public Sub ChangingTheMasterPasswordKeepsTheStoredPasswords()
        UseStoredPasswords()
        AnswerMessages(Sub() mp.SetMasterPassword("m1"))
        AnswerMessages(Sub() mp.ChangeMasterPassword("m2"))
        ' A new MasterPassword reads the saved setting, so the old "m1" must now be rejected.
        Assert.False(New MasterPassword().CheckPassword("m1"))
        Assert.Equal(Expected, PasswordsAfterRestart("m2"))
    End Sub

    <Fact>
    Public Sub RemovingTheMasterPasswordKeepsTheStoredPasswords()
        UseStoredPasswords()
        AnswerMessages(Sub() mp.SetMasterPassword("m1"))
        AnswerMessages(Sub() mp.ClearMasterPassword())
        ' Appending "" turns a Nothing setting into "", so an empty or a missing value both pass.
        Assert.Equal("", galrotra.My.MySettings.Default.MasterPassword & "")
        Assert.Equal(Expected, PasswordsAfterRestart(Nothing))
    End Sub

    <Fact>
    Public Sub ForgottenPasswordClearsEveryStoredPassword()
        UseStoredPasswords()
        AnswerMessages(Sub() mp.SetMasterPassword("m1"))
        mp = New MasterPassword
        Dim prompt As New frmMasterPassword
        prompt.Show()
        Dim link As LinkLabel = prompt.lnkForgotPassword
        ' OnLinkClicked is protected, so it is invoked through reflection to raise LinkClicked as
        ' a click would. Yes answers the confirmation, after which the prompt is disposed and
        ' every password is cleared.
        AnswerMessages(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}), DialogResult.Yes)
        Assert.True(prompt.IsDisposed)
        Assert.Equal("", galrotra.My.MySettings.Default.MasterPassword & "")
        Assert.Equal({"", "", "", "", ""}, PasswordsAfterRestart(Nothing))

        Dim edit As New frmICAConnection(frmICAConnection.FormTask.EditConnection, 1)
        edit.Show()
        Assert.Equal("", edit.txtPassword.Text)
    End Sub

    <Fact>
    Public Sub TheWizardRefusesPasswordsThatDifferOrAreBlankAndAWrongCurrentPassword()
        UseDataFile("two.udc")
        Dim wizard As New frmSetMasterPassword
        wizard.Show()
        wizard.txtSetPasswordMasterPassword.Text = "a"
        wizard.txtSetPasswordConfirmPassword.Text = "b"
        wizard.cmdNext.PerformClick()
        Assert.Contains("do not match", wizard.lblSetPasswordError.Text)
        ' No text is typed again before this click, so the blank-password error shows that the
        ' refused attempt left the fields empty.
        wizard.cmdNext.PerformClick()
        Assert.Contains("cannot be blank", wizard.lblSetPasswordError.Text)
        Assert.Equal("", galrotra.My.MySettings.Default.MasterPassword & "")

        AnswerMessages(Sub() mp.SetMasterPassword("m1"))
        wizard = New frmSetMasterPassword
        wizard.Show()
        wizard.radChangeMasterPassword.PerformClick()
        ' Choosing the change option and pressing Next moves the wizard to the page that asks for
        ' the current password.
        wizard.cmdNext.PerformClick()
        wizard.txtChangePasswordOldPassword.Text = "bad"
        wizard.txtChangePasswordNewPassword.Text = "m2"
        wizard.txtChangePasswordConfirmPassword.Text = "m2"
        wizard.cmdNext.PerformClick()
        Assert.Contains("current password was incorrect", wizard.lblChangePasswordError.Text)
        ' After the wrong current password, "m1" is still the master password.
        Assert.True(New MasterPassword().CheckPassword("m1"))
    End Sub

End Class
