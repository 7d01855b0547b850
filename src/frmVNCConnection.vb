''' <summary>
''' Edits one row of the shared VNCConnections table in connectionsDB through
''' ConnectionsBindingSource, so the bound controls write straight into that row. The constructor
''' records the task, connection ID and folder ID, and Load uses them either to add and position a
''' new row or to filter down to the existing row. On OK the password is encrypted with the row's
''' Server as the key, and then the edit and all dataset changes are committed. On cancel the edit
''' is rolled back, and in copy mode the row with the given ID is also removed from the table.
''' </summary>
Public Class frmVNCConnection

    Public Enum FormTask
        NewConnection = 1
        EditConnection = 2
        CopyConnection = 3
    End Enum

    Private currentFormTask As FormTask
    Private currentConnectionID As Integer
    ''' <summary>
    ''' Zero means no folder, so a new row keeps the folder value it was created with.
    ''' </summary>
    Private currentFolderID As Integer

    Public Sub New(ByVal task As FormTask, Optional ByVal connectionID As Integer = 0, Optional ByVal FolderID As Integer = 0)
        ' This call is required by the Windows Form Designer. 
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call. 
        currentFormTask = task
        currentConnectionID = connectionID
        currentFolderID = FolderID
        ConnectionsBindingSource.DataSource = connectionsDB.Tables("VNCConnections")
        ' Binds the password box's Enabled state to the checkbox, so the box can only be typed in
        ' while the password is to be stored.
        txtPassword.DataBindings.Add(New Binding("Enabled", chkStorePassword, "Checked"))
    End Sub

    Private Sub frmConnection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case currentFormTask
            Case FormTask.NewConnection
                ConnectionsBindingSource.AddNew()
                ' Makes Current the added row, which the folder assignment below and cmdOK_Click
                ' both read.
                ConnectionsBindingSource.MoveLast()
                lblHeader.Text = "New VNC Connection"
                cmdOK.Text = "Add new"
                If currentFolderID <> 0 Then
                    Dim newRow As dataConnections.VNCConnectionsRow = CType(CType(ConnectionsBindingSource.Current, DataRowView).Row, dataConnections.VNCConnectionsRow)
                    newRow.ID_Folder = currentFolderID
                End If
            Case FormTask.EditConnection
                ' Narrows the source to the row with this ID, so that Current is the connection
                ' being edited.
                ConnectionsBindingSource.Filter = "ID_VNCConnections = " & currentConnectionID
                Dim currentRow As dataConnections.VNCConnectionsRow = CType(CType(ConnectionsBindingSource.Current, DataRowView).Row, dataConnections.VNCConnectionsRow)
                If currentRow("Password").ToString().Length > 0 Then
                    txtPassword.Text = Decrypt(currentRow.Password, currentRow.Server)
                End If
                lblHeader.Text = "Edit VNC Connection"
                cmdOK.Text = "Update"
            Case FormTask.CopyConnection
                ConnectionsBindingSource.Filter = "ID_VNCConnections = " & currentConnectionID
                Dim currentRow As dataConnections.VNCConnectionsRow = CType(CType(ConnectionsBindingSource.Current, DataRowView).Row, dataConnections.VNCConnectionsRow)
                If currentRow("Password").ToString().Length > 0 Then
                    txtPassword.Text = Decrypt(currentRow.Password, currentRow.Server)
                End If
                lblHeader.Text = "New VNC Connection"
                cmdOK.Text = "Add new"
        End Select
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim currentRow As dataConnections.VNCConnectionsRow = CType(CType(ConnectionsBindingSource.Current, DataRowView).Row, dataConnections.VNCConnectionsRow)
        ' An empty box, or a password that is not to be remembered, saves an empty string, which
        ' Load leaves blank rather than decrypting.
        If txtPassword.TextLength = 0 OrElse Not chkStorePassword.Checked Then
            currentRow.Password = ""
        Else
            ' The row's Server at save time is the key. Load decrypts with the stored Server, so a
            ' password and its Server stay paired.
            currentRow.Password = Encrypt(txtPassword.Text, currentRow.Server)
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        ' EndEdit pushes the bound control values into the row. AcceptChanges then marks every row
        ' in the dataset as unchanged, not only this one.
        ConnectionsBindingSource.EndEdit()
        connectionsDB.AcceptChanges()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        ConnectionsBindingSource.CancelEdit()
        If currentFormTask = FormTask.CopyConnection Then
            ' Find looks up the row by primary key, so the row whose ID equals currentConnectionID
            ' is removed, and AcceptChanges clears the record of that removal.
            connectionsDB.Tables("VNCConnections").Rows.Remove(connectionsDB.Tables("VNCConnections").Rows.Find(currentConnectionID))
            connectionsDB.Tables("VNCConnections").AcceptChanges()
        End If
    End Sub

End Class
