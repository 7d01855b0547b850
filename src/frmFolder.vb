''' <summary>
''' Creates or edits one row of the Folder table in connectionsDB. The constructor only records the
''' task and IDs. Load fills the fields from the row for EditFolder, and OK writes them back,
''' encrypting the password with the folder's name. OK then sets DialogResult to OK; saving is left
''' to the caller, as frmMain's ApplyChange does.
''' </summary>
Public Class frmFolder

    Public Enum FormTask
        NewFolder = 1
        EditFolder = 2
    End Enum

    Private currentFormTask As FormTask
    Private currentFolderID, currentParentID As Integer

    ''' <summary>
    ''' A new folder goes under parentID (0 is the top); EditFolder edits the folder folderID.
    ''' </summary>
    Public Sub New(ByVal task As FormTask, Optional ByVal folderID As Integer = 0, Optional ByVal parentID As Integer = 0)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        currentFormTask = task
        currentFolderID = folderID
        currentParentID = parentID
    End Sub

    Private Sub frmFolder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If currentFormTask = FormTask.EditFolder Then
            Dim folder As dataConnections.FolderRow = connectionsDB.Tables("Folder").Rows.Find(currentFolderID)
            txtName.Text = folder.Name
            txtUsername.Text = folder.Username
            txtDomain.Text = folder.Domain
            ' Going through the indexer with ToString turns a DBNull password into "", so a null
            ' or empty password leaves the box blank.
            If folder("Password").ToString.Length > 0 Then
                txtPassword.Text = Decrypt(folder.Password, folder.Name)
            End If
            lblHeader.Text = "Edit Folder"
            cmdOK.Text = "Update"
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim folders As dataConnections.FolderDataTable = connectionsDB.Tables("Folder")
        Dim folder As dataConnections.FolderRow
        If currentFormTask = FormTask.NewFolder Then
            folder = folders.NewFolderRow()
            folder.ID_Parent = currentParentID
        Else
            folder = folders.FindByID_Folder(currentFolderID)
        End If

        ' Name is written before the password below, so a renamed folder's password is encrypted
        ' under its new name.
        folder.Name = txtName.Text
        folder.Username = txtUsername.Text
        folder.Domain = txtDomain.Text
        ' The folder's name is the key that modMain's loaders decrypt the password with.
        If txtPassword.TextLength = 0 Then
            folder.Password = ""
        Else
            folder.Password = Encrypt(txtPassword.Text, folder.Name)
        End If

        ' A new row joins the table only here, after its fields are set; closing any other way
        ' adds nothing.
        If currentFormTask = FormTask.NewFolder Then folders.AddFolderRow(folder)
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
