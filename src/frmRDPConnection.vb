''' <summary>
''' Edits one row of the RDPConnections table in the shared connectionsDB through data-bound
''' controls, in one of three modes chosen when the form is built. The constructor binds the
''' connection and lookup tables. Load then adds a blank row or filters to an existing one and
''' decrypts its password. OK writes the controls to the row, encrypts the password with the server
''' name as key and accepts all changes, while Cancel drops pending edits. New connections can also
''' be filled from an .rdp file, whose values go into the controls and reach the row only when OK is
''' clicked.
''' </summary>
Public Class frmRDPConnection

    Public Enum FormTask As Integer
        NewConnection = 1
        EditConnection = 2
        CopyConnection = 3
    End Enum

    ''' <summary>
    ''' Mode and IDs passed to the constructor. Load and the Cancel handler branch on them, and a
    ''' folder ID of 0 means no folder is set on a new row.
    ''' </summary>
    Private currentFormTask As FormTask
    Private currentConnectionID, currentFolderID As Integer

    Public Sub New(ByVal task As FormTask, _
    Optional ByVal connectionID As Integer = 0, _
    Optional ByVal FolderID As Integer = 0)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        currentFormTask = task
        currentConnectionID = connectionID
        currentFolderID = FolderID

        ' The binding sources get their tables before Load runs, so that AddNew, Filter and the
        ' lookup lists in Load all act on the shared dataset tables.
        ConnectionsBindingSource.DataSource = connectionsDB.Tables("RDPConnections")
        ColourDepthBindingSource.DataSource = connectionsDB.Tables("RDPColourDepth")
        ResolutionBindingSource.DataSource = connectionsDB.Tables("RDPResolution")
        SoundBindingSource.DataSource = connectionsDB.Tables("RDPSound")

    End Sub

    Private Sub frmConnection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Select Case currentFormTask
            Case FormTask.NewConnection
                ' AddNew appends a blank row at the end of the list; MoveLast makes it Current, so
                ' that the folder can be set on it below.
                ConnectionsBindingSource.AddNew()
                ConnectionsBindingSource.MoveLast()
                lblHeader.Text = "New RDP Connection"
                cmdOK.Text = "Add new"

                ' Only a nonzero folder ID is written. With 0, ID_Folder keeps whatever value the
                ' new row was given by its table.
                If currentFolderID <> 0 Then
                    Dim rowView As DataRowView = ConnectionsBindingSource.Current
                    Dim row As DataRow = rowView.Row
                    row("ID_Folder") = Me.currentFolderID
                End If

                ' Import RDP File button
                cmdImportRDP.Visible = True

            Case FormTask.EditConnection
                ' The filter leaves only the row whose ID matches, so Current is that row. The ID
                ' must exist, or Current is Nothing and reading its Row fails.
                ConnectionsBindingSource.Filter = "ID_RDPConnections = " & Me.currentConnectionID
                Dim rowView As DataRowView = ConnectionsBindingSource.Current
                Dim row As DataRow = rowView.Row

                ' Load password
                If row("Password").ToString.Length > 0 Then
                    ' The stored password is decrypted with the row's server as key, the same key
                    ' cmdOK uses to encrypt. A server changed and saved therefore re-encrypts the
                    ' password under the new name.
                    txtPassword.Text = Decrypt(row("Password"), row("server"))
                End If

                lblHeader.Text = "Edit RDP Connection"
                cmdOK.Text = "Update"

                ' Disable login textboxes if we're inheriting credentials
                If chkInheritCredentials.Checked = False And chkStorePassword.Checked = True Then
                    txtPassword.Enabled = True
                Else
                    txtPassword.Enabled = False
                End If

            ' Shows the row with currentConnectionID as Edit does, but with the new-connection
            ' captions. If the form is cancelled, this row is removed from the table.
            Case FormTask.CopyConnection
                ConnectionsBindingSource.Filter = "ID_RDPConnections = " & Me.currentConnectionID
                Dim rowView As DataRowView = ConnectionsBindingSource.Current
                Dim row As DataRow = rowView.Row

                ' Load password
                If row("Password").ToString.Length > 0 Then
                    txtPassword.Text = Decrypt(row("Password"), row("server"))
                End If

                lblHeader.Text = "New RDP Connection"
                cmdOK.Text = "Add new"

                ' Disable login textboxes if we're inheriting credentials
                If chkInheritCredentials.Checked = False And chkStorePassword.Checked = True Then
                    txtPassword.Enabled = True
                Else
                    txtPassword.Enabled = False
                End If

        End Select
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim drv As DataRowView = ConnectionsBindingSource.Current
        Dim dr As DataRow = drv.Row

        ' A binding writes its control's value to the row when the control loses the focus, so
        ' the values that ImportRDPFile put in the controls are written here, before the server
        ' is read as the password's key.
        For Each controlBinding As Binding In Me.ConnectionsBindingSource.CurrencyManager.Bindings
            controlBinding.WriteValue()
        Next

        If txtPassword.TextLength = 0 OrElse Not chkStorePassword.Checked Then
            ' An empty password, or one that is not to be remembered, is stored as an empty string,
            ' which the load path skips instead of decrypting.
            dr("Password") = ""
        Else
            ' The server value read here is the one just written from the controls, which is why
            ' the bindings are flushed first.
            dr("Password") = Encrypt(txtPassword.Text, dr("server"))
        End If

        DialogResult = System.Windows.Forms.DialogResult.OK
        ' EndEdit commits the pending row edit. AcceptChanges then marks every row of the whole
        ' dataset unchanged, so earlier edits can no longer be rolled back with RejectChanges.
        Me.ConnectionsBindingSource.EndEdit()
        connectionsDB.AcceptChanges()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel

        ' Cancel any changes in the binding source
        Me.ConnectionsBindingSource.CancelEdit()

        ' For a copy, the row under currentConnectionID is found by primary key and removed
        ' outright. Accepting the removal leaves no deleted-row state behind.
        If Me.currentFormTask = FormTask.CopyConnection Then
            connectionsDB.Tables("RDPConnections").Rows.Remove(connectionsDB.Tables("RDPConnections").Rows.Find(Me.currentConnectionID))
            connectionsDB.Tables("RDPConnections").AcceptChanges()
        End If

    End Sub

    ''' <summary>
    ''' Runs when either chkConsole or chkInheritCredentials changes. Inherited credentials disable
    ''' the domain, user name and store-password controls.
    ''' </summary>
    Private Sub chkInheritCredentials_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkConsole.CheckedChanged, chkInheritCredentials.CheckedChanged
        txtDomain.Enabled = Not chkInheritCredentials.Checked
        txtUsername.Enabled = Not chkInheritCredentials.Checked
        chkStorePassword.Enabled = Not chkInheritCredentials.Checked
        If chkInheritCredentials.Checked = False And chkStorePassword.Checked = True Then
            txtPassword.Enabled = True
        Else
            txtPassword.Enabled = False
        End If

    End Sub

    Private Sub cmdImportRDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportRDP.Click
        ImportRDPFile()
    End Sub

    Private Sub ImportRDPFile()
        Dim dlgrdptoImport As New OpenFileDialog()
        dlgrdptoImport.Filter = "RDP Connection Files (*.rdp)|*.rdp"

        Dim fileContents As String = String.Empty
        ' Nothing is read or changed if the dialog is closed without choosing a file.
        If dlgrdptoImport.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Grab .rdp file contents
                Dim fsRDPFile As System.IO.FileStream = DirectCast(dlgrdptoImport.OpenFile, System.IO.FileStream)
                Dim srRDPFile As New System.IO.StreamReader(fsRDPFile)
                fileContents = srRDPFile.ReadToEnd
                srRDPFile.Close()
                fsRDPFile.Close()
            Catch ex As Exception
                ' fileContents stays empty on failure, so no field is changed.
                MsgBox("Could not read RDP Connection file.", MsgBoxStyle.Critical, "Universal Desktop Client")
            End Try

            If fileContents.Length > 0 Then
                Dim settingsArray As String() = fileContents.Split(vbCrLf)
                For Each setting As String In settingsArray
                    ' Each .rdp line has the form name:type:value, so options(0) is the setting
                    ' name and options(2) its value. For example, "session bpp:i:16" yields "16",
                    ' which selects colour depth value 4. Lines whose name is not listed below are
                    ' ignored.
                    Dim options As String() = setting.Split(":")
                    Select Case options(0).ToLower.Trim
                        Case "full address"
                            ' The server address also becomes the connection's display name.
                            Me.txtServerName.Text = options(2)
                            Me.txtName.Text = options(2)
                        Case "username"
                            Me.txtUsername.Text = options(2)
                        Case "domain"
                            Me.txtDomain.Text = options(2)
                        Case "audiomode"
                            ' File values 0, 1 and 2 map to sound list values 1, 2 and 3. Any
                            ' other value leaves the current selection unchanged.
                            Select Case Int32.Parse(options(2))
                                Case 0
                                    lstSound.SelectedValue = 1
                                Case 1
                                    lstSound.SelectedValue = 2
                                Case 2
                                    lstSound.SelectedValue = 3
                            End Select
                        Case "session bpp"
                            ' Bit depths 4, 8, 15, 16, 24 and 32 map in order to list values 1 to
                            ' 6. Other depths leave the selection unchanged.
                            Select Case Int32.Parse(options(2))
                                Case 4
                                    Me.lstColourDepth.SelectedValue = 1
                                Case 8
                                    Me.lstColourDepth.SelectedValue = 2
                                Case 15
                                    Me.lstColourDepth.SelectedValue = 3
                                Case 16
                                    Me.lstColourDepth.SelectedValue = 4
                                Case 24
                                    Me.lstColourDepth.SelectedValue = 5
                                Case 32
                                    Me.lstColourDepth.SelectedValue = 6
                            End Select
                        Case "redirectdrives"
                            ' The value text is compared numerically with 1, so only a value of 1
                            ' checks the box. Any other number clears it.
                            Me.chkLocalDrives.Checked = IIf(options(2) = 1, True, False)
                        Case "redirectprinters"
                            Me.chkLocalPrinters.Checked = IIf(options(2) = 1, True, False)
                        Case "redirectclipboard"
                            Me.chkClipboard.Checked = IIf(options(2) = 1, True, False)
                        Case "disable wallpaper"
                            Me.chkDisableWallpaper.Checked = IIf(options(2) = 1, True, False)
                        Case "disable full window drag"
                            Me.chkDisableWindowDrag.Checked = IIf(options(2) = 1, True, False)
                        Case "disable menu anims"
                            Me.chkDisableAnimation.Checked = IIf(options(2) = 1, True, False)
                        Case "disable themes"
                            Me.chkDisableThemes.Checked = IIf(options(2) = 1, True, False)
                        Case "autoreconnection enabled"
                            Me.chkReconnect.Checked = IIf(options(2) = 1, True, False)
                    End Select
                Next
                ' Clearing inheritance fires its CheckedChanged handler, which enables the user
                ' name and domain boxes that were just filled.
                Me.chkInheritCredentials.Checked = False
            End If
        End If
    End Sub


    ''' <summary>
    ''' Keeps the password box enabled only while credentials are not inherited and the password is
    ''' to be stored.
    ''' </summary>
    Private Sub chkStorePassword_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStorePassword.CheckedChanged
        If chkInheritCredentials.Checked = False And chkStorePassword.Checked = True Then
            txtPassword.Enabled = True
        Else
            txtPassword.Enabled = False
        End If
    End Sub

End Class
