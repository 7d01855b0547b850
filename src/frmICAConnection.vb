' A dialog that creates, edits or copies one ICA connection row in the shared connectionsDB
' dataset, binding its controls to that table and its lookup tables. The Load handler chooses the
' current row for the task: a new row, or the row matching the given ID. The Load handler also
' fills the controls that binding does not cover, such as the decrypted password and the published
' application list. The application list is fetched live by asking the ICA browser through a
' hidden ICA client control. OK writes the mode, the protocol, the application and the encrypted
' password back to the row and then accepts every change in the dataset.
Imports vb = Microsoft.VisualBasic

Public Class frmICAConnection

#Region "    Form data variables"

    ''' <summary>
    ''' Chosen once in the constructor; Load and the Cancel handler both branch on it.
    ''' </summary>
    Private currentFormTask As FormTask
    ''' <summary>
    ''' Defaults to -1 when no ID is given, which the New task never reads.
    ''' </summary>
    Private currentConnectionID As Integer
    ''' <summary>
    ''' Zero means no folder: Load then leaves ID_Folder on the new row untouched.
    ''' </summary>
    Private currentFolderID As Integer

    ''' <summary>
    ''' Values start at 1, so an unset FormTask (0) matches no case in Load.
    ''' </summary>
    Public Enum FormTask
        NewConnection = 1
        EditConnection
        CopyConnection
    End Enum

#End Region

#Region "    Form Initialisation and events"

    Public Sub New(ByVal task As FormTask, Optional ByVal connectionID As Integer = -1, Optional ByVal folderID As Integer = 0)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.currentFormTask = task
        Me.currentConnectionID = connectionID
        Me.currentFolderID = folderID

        ' All five sources bind to tables of the one connectionsDB dataset, so edits made through
        ' the form land directly in that shared data.
        Me.ConnectionsBindingSource.DataSource = connectionsDB.Tables("ICAConnections")
        Me.ColourDepthBindingSource.DataSource = connectionsDB.Tables("ICAColourDepth")
        Me.ResolutionBindingSource.DataSource = connectionsDB.Tables("ICAResolution")
        Me.SoundBindingSource.DataSource = connectionsDB.Tables("ICASoundQuality")
        Me.BrowserProtocolBindingSource.DataSource = connectionsDB.Tables("BrowserProtocol")

    End Sub

    Private Sub frmConnection_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Select Case currentFormTask
            Case FormTask.NewConnection

                ' AddNew appends the new row at the end; MoveLast makes it Current, which the folder
                ' assignment below relies on.
                Me.ConnectionsBindingSource.AddNew()
                Me.ConnectionsBindingSource.MoveLast()
                lblHeader.Text = "New ICA Connection"
                cmdOK.Text = "Add new"

                Me.txtICAPort.Text = "1494"
                If currentFolderID <> 0 Then
                    Dim rowView As DataRowView = CType(Me.ConnectionsBindingSource.Current, DataRowView)
                    Dim connectionRow As dataConnections.ICAConnectionsRow = CType(rowView.Row, dataConnections.ICAConnectionsRow)
                    connectionRow.ID_Folder = currentFolderID
                End If

            Case FormTask.EditConnection
                Me.ConnectionsBindingSource.Filter = "ID_ICAConnections = " & currentConnectionID

                Dim rowView As DataRowView = CType(Me.ConnectionsBindingSource.Current, DataRowView)
                Dim connectionRow As dataConnections.ICAConnectionsRow = CType(rowView.Row, dataConnections.ICAConnectionsRow)

                ' Published application mode: the list is rebuilt from the browser before the
                ' saved name can be selected.
                If connectionRow("isPublishedApp") = True Then
                    radPublishedApp.Checked = True
                    ' Called directly because the handler clears lstApplication. It must run
                    ' before cmdGetApplications_Click, or the fresh list would be wiped.
                    radPublishedApp_CheckedChanged(Me, New System.EventArgs)

                    cmdGetApplications_Click(Me, New System.EventArgs)
                    ' FindString matches by prefix and returns -1 when nothing matches, which
                    ' leaves the list with no selection. For example, a saved "Excel" would select
                    ' "Excel 2" if that were the first entry starting with it.
                    lstApplication.SelectedIndex = lstApplication.FindString(connectionRow("publishedApplication"))


                    If connectionRow("Password").ToString.Length > 0 Then
                        ' The published application name is the second argument here, which
                        ' matches what cmdOK_Click passes to Encrypt for this mode.
                        txtPassword.Text = Decrypt(connectionRow.Password, connectionRow.PublishedApplication)
                    End If

                Else
                    If connectionRow("Password").ToString.Length > 0 Then
                        ' Server connections use the server name as the second argument, which
                        ' pairs with the Encrypt call in cmdOK_Click.
                        txtPassword.Text = Decrypt(connectionRow.Password, connectionRow.Server)
                    End If
                End If

                ' Same rule as the two checkbox handlers: the password box is usable only when
                ' credentials are not inherited and the password is stored.
                If chkInheritCredentials.Checked = False And chkStorePassword.Checked = True Then
                    txtPassword.Enabled = True
                Else
                    txtPassword.Enabled = False
                End If

                lblHeader.Text = "Edit ICA Connection"
                cmdOK.Text = "Update"

            Case FormTask.CopyConnection
                ' Same steps as Edit, but the header and button read as a new connection.
                Me.ConnectionsBindingSource.Filter = "ID_ICAConnections = " & currentConnectionID

                Dim rowView As DataRowView = CType(Me.ConnectionsBindingSource.Current, DataRowView)
                Dim connectionRow As dataConnections.ICAConnectionsRow = CType(rowView.Row, dataConnections.ICAConnectionsRow)

                If connectionRow("isPublishedApp") = True Then
                    radPublishedApp.Checked = True
                    radPublishedApp_CheckedChanged(Me, New System.EventArgs)

                    cmdGetApplications_Click(Me, New System.EventArgs)
                    lstApplication.SelectedIndex = lstApplication.FindString(connectionRow("publishedApplication"))

                    If connectionRow("Password").ToString.Length > 0 Then
                        txtPassword.Text = Decrypt(connectionRow.Password, connectionRow.PublishedApplication)
                    End If

                Else
                    If connectionRow("Password").ToString.Length > 0 Then
                        txtPassword.Text = Decrypt(connectionRow.Password, connectionRow.Server)
                    End If
                End If

                If chkInheritCredentials.Checked = False And chkStorePassword.Checked = True Then
                    txtPassword.Enabled = True
                Else
                    txtPassword.Enabled = False
                End If

                lblHeader.Text = "New ICA Connection"
                cmdOK.Text = "Add new"

        End Select

        ' Load sets the enabled state itself because the radio handler may not have run yet, for
        ' example when the row is a server connection.
        lblServer.Enabled = radServer.Checked
        lblICAPort.Enabled = radServer.Checked
        txtServerName.Enabled = radServer.Checked
        txtICAPort.Enabled = radServer.Checked

        lblProtocol.Enabled = radPublishedApp.Checked
        lblApplication.Enabled = radPublishedApp.Checked
        lblBrowserAddress.Enabled = radPublishedApp.Checked

        lstProtocol.Enabled = radPublishedApp.Checked

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' A published application is chosen from the list that Get Applications fills; until one
        ' is, the form stays open.
        If radPublishedApp.Checked AndAlso lstApplication.SelectedItem Is Nothing Then
            MsgBox("Choose the published application from the list. Get Applications lists what the browser offers.", vb.MsgBoxStyle.Exclamation, "Universal Desktop Client")
            Exit Sub
        End If
        Dim rowView As DataRowView = CType(Me.ConnectionsBindingSource.Current, DataRowView)
        Dim connectionRow As dataConnections.ICAConnectionsRow = CType(rowView.Row, dataConnections.ICAConnectionsRow)

        ' The controls set below are written by hand because they are not bound.
        connectionRow.IsPublishedApp = radPublishedApp.Checked

        If radPublishedApp.Checked Then ' Published App
            ' The protocol comes from lstProtocol.SelectedValue, which the TCP/HTTP cases
            ' elsewhere compare with 1 and 2.
            connectionRow.ID_BrowserProtocol = lstProtocol.SelectedValue
            connectionRow.PublishedApplication = lstApplication.SelectedItem.ToString

            ' An empty box or an unchecked Store Password both save an empty password, so Load
            ' later skips decryption for that row.
            If txtPassword.TextLength = 0 OrElse Not chkStorePassword.Checked Then
                connectionRow.Password = ""
            Else
                connectionRow.Password = Encrypt(txtPassword.Text, connectionRow.PublishedApplication)
            End If

        Else ' Simple Server Connection

            ' A protocol of 0 marks a plain server connection that has no browser.
            connectionRow.ID_BrowserProtocol = 0
            If txtPassword.TextLength = 0 OrElse Not chkStorePassword.Checked Then
                connectionRow.Password = ""
            Else
                connectionRow.Password = Encrypt(txtPassword.Text, connectionRow.Server)
            End If

        End If

        ' With ShowDialog, setting DialogResult closes the form once this handler returns.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ConnectionsBindingSource.EndEdit()
        ' AcceptChanges runs on the whole dataset, so afterwards every row, not just this one,
        ' reports Unchanged.
        connectionsDB.AcceptChanges()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' CancelEdit throws away the pending edits on the current row.
        ConnectionsBindingSource.CancelEdit()
        If Me.currentFormTask = FormTask.CopyConnection Then
            ' For a copy, the row whose key equals currentConnectionID is removed, and the table's
            ' changes are then accepted.
            connectionsDB.Tables("ICAConnections").Rows.Remove( _
                connectionsDB.Tables("ICAConnections").Rows.Find(currentConnectionID))
            connectionsDB.Tables("ICAConnections").AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' Inheriting credentials locks the domain, user and store-password controls; the password box
    ''' follows the shared rule below.
    ''' </summary>
    Private Sub chkInheritCredentials_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkInheritCredentials.CheckedChanged
        txtDomain.Enabled = Not (chkInheritCredentials.Checked)
        txtUsername.Enabled = Not (chkInheritCredentials.Checked)
        chkStorePassword.Enabled = Not (chkInheritCredentials.Checked)
        If chkInheritCredentials.Checked = False And chkStorePassword.Checked = True Then
            txtPassword.Enabled = True
        Else
            txtPassword.Enabled = False
        End If

    End Sub

    Private Sub Browser_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTCPBrowser.TextChanged, txtHTTPBrowser.TextChanged
        ' Get Applications needs at least one browser address. For example, an empty TCP box with
        ' "host" in the HTTP box enables it.
        If txtTCPBrowser.Text = String.Empty And txtHTTPBrowser.Text = String.Empty Then
            cmdGetApplications.Enabled = False
        Else
            cmdGetApplications.Enabled = True
        End If
    End Sub

    Private Sub cmdGetApplications_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetApplications.Click
        lstApplication.Items.Clear()

        ' The client control is added to the form so that it can be created, and it sits
        ' off-screen at x = -500 so that it is never seen.
        Dim server As AxWFICALib.AxICAClient = New AxWFICALib.AxICAClient
        server.Left = -500
        server.Width = 200
        Me.Controls.Add(server)

        server.TransportDriver = "TCP/IP"
        ' Only the address box for the chosen protocol is used: 1 uses TCP with UDP browsing, and
        ' 2 uses HTTP on TCP. Any other value sets no browser.
        Select Case lstProtocol.SelectedValue
            Case 1 ' TCP
                server.LocTCPBrowserAddress = txtTCPBrowser.Text
                server.TCPBrowserAddress = txtTCPBrowser.Text
                server.BrowserProtocol = "UDP"

            Case 2 ' HTTP
                server.LocHTTPBrowserAddress = txtHTTPBrowser.Text
                server.HttpBrowserAddress = txtHTTPBrowser.Text
                server.BrowserProtocol = "HTTPonTCP"
        End Select

        ' The handle names the enumeration, and the count and name calls below read from it.
        Dim enumHandle As Integer = server.EnumerateApplications()
        Dim enumItemCount As Integer = server.GetEnumNameCount(enumHandle)

        If enumItemCount = 0 Then
            MsgBox("No applications were returned by the browser. Check the address and protocol selected.", vb.MsgBoxStyle.Exclamation Or vb.MsgBoxStyle.OkCancel, "Universal Desktop Client")
        Else

            Dim appList As New ArrayList() ' Create an Array List to temporarily store the applications returned

            Dim currentApp As String
            Dim enumIndex As Integer
            For enumIndex = 0 To enumItemCount - 1
                currentApp = server.GetEnumNameByIndex(enumHandle, enumIndex)
                ' Empty names are skipped. For example, names "Word", "" and "Excel" give a
                ' two-item list.
                If currentApp.Length > 0 Then appList.Add(currentApp)
            Next

            ' The sort is alphabetical, so the example list becomes "Excel", "Word", and "Excel"
            ' is selected first.
            appList.Sort()

            lstApplication.Enabled = Not (appList.Count = 0)
            lstApplication.Items.AddRange(appList.ToArray())
            lstApplication.SelectedItem = lstApplication.Items(0)

        End If

        ' The temporary client is disposed after each fetch, so every click builds a new one.
        server.Dispose()

    End Sub

    ''' <summary>
    ''' One handler serves both radios and the protocol list. Any change of mode or protocol runs
    ''' it.
    ''' </summary>
    Private Sub radPublishedApp_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radPublishedApp.CheckedChanged, radServer.CheckedChanged, lstProtocol.SelectedIndexChanged
        lblServer.Enabled = radServer.Checked
        lblICAPort.Enabled = radServer.Checked
        txtServerName.Enabled = radServer.Checked
        txtICAPort.Enabled = radServer.Checked

        lblProtocol.Enabled = radPublishedApp.Checked
        lblApplication.Enabled = radPublishedApp.Checked
        lblBrowserAddress.Enabled = radPublishedApp.Checked

        lstProtocol.Enabled = radPublishedApp.Checked
        ' This overrides the text-based rule in Browser_TextChanged until an address is typed
        ' again.
        cmdGetApplications.Enabled = radPublishedApp.Checked

        Select Case lstProtocol.SelectedValue
            Case 1 ' TCP
                txtHTTPBrowser.Enabled = False
                txtHTTPBrowser.Visible = False
                txtTCPBrowser.Enabled = True
                txtTCPBrowser.Visible = True

            Case 2 ' HTTP
                txtHTTPBrowser.Enabled = True
                txtHTTPBrowser.Visible = True
                txtTCPBrowser.Enabled = False
                txtTCPBrowser.Visible = False
            ' When no protocol value matches, both address boxes are disabled, but their
            ' visibility is left as it was.
            Case Else
                txtHTTPBrowser.Enabled = False
                txtTCPBrowser.Enabled = False
        End Select

        ' The old list is cleared so a list fetched for another mode or protocol is never saved.
        ' OK then asks for a new fetch and a new selection.
        lstApplication.Items.Clear()
        lstApplication.Enabled = False
    End Sub

    ''' <summary>
    ''' Re-applies the shared password rule whenever Store Password changes.
    ''' </summary>
    Private Sub chkStorePassword_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStorePassword.CheckedChanged
        If chkInheritCredentials.Checked = False And chkStorePassword.Checked = True Then
            txtPassword.Enabled = True
        Else
            txtPassword.Enabled = False
        End If
    End Sub

#End Region

End Class
