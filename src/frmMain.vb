Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrepareDatabase()

        ' The stored passwords can only be read once the master password has been given.
        If Not String.IsNullOrEmpty(My.Settings.MasterPassword) Then
            frmMasterPassword.ShowDialog()
            ' Under Mono a dialog shown while the window loads leaves the window disabled.
            Me.Enabled = True
        End If

        If My.Settings.FormState <> String.Empty Then
            Dim state As New FormState(My.Settings.FormState)
            state.UpdateForm(Me)
        End If
        splitMain.SplitterDistance = My.Settings.ExpandedNavWidth

        RefreshTree()
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.FormState = New FormState(Me).Serialize()
        My.Settings.ExpandedNavWidth = splitMain.SplitterDistance
    End Sub

    ' The tables of the tree's node kinds, by the ImageIndex that UpdateConnectionsList gives
    ' them: 0 RDP, 1 ICA, 2 VNC, 3 folder. A node's Tag is its row's ID.
    Private ReadOnly nodeTables() As String = {"RDPConnections", "ICAConnections", "VNCConnections", "Folder"}

    ''' <summary>The selected folder's ID, or 0 (the top) when no folder is selected.</summary>
    Private Function SelectedFolderID() As Integer
        Dim node As TreeNode = treeConnections.SelectedNode
        If node IsNot Nothing AndAlso node.ImageIndex = 3 Then Return node.Tag
        Return 0
    End Function

    Private refreshingTree As Boolean

    ''' <summary>Rebuilds the tree. The folders it collapses and expands on the way are not the
    ''' user's doing, so AfterExpand and AfterCollapse leave their rows alone meanwhile.</summary>
    Private Sub RefreshTree()
        refreshingTree = True
        UpdateConnectionsList(treeConnections)
        refreshingTree = False
    End Sub

    ''' <summary>Saves the data file and rebuilds the tree after a change that was confirmed.</summary>
    Private Sub ApplyChange(ByVal result As DialogResult)
        If result = System.Windows.Forms.DialogResult.OK Then
            SaveDatabase()
            RefreshTree()
        End If
    End Sub

    Private Sub tsbNewRDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewRDP.Click
        ApplyChange(New frmRDPConnection(frmRDPConnection.FormTask.NewConnection, 0, SelectedFolderID()).ShowDialog())
    End Sub

    Private Sub tsbNewICA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewICA.Click
        ApplyChange(New frmICAConnection(frmICAConnection.FormTask.NewConnection, -1, SelectedFolderID()).ShowDialog())
    End Sub

    Private Sub tsbNewVNC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewVNC.Click
        ApplyChange(New frmVNCConnection(frmVNCConnection.FormTask.NewConnection, 0, SelectedFolderID()).ShowDialog())
    End Sub

    Private Sub tsbNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbNewFolder.Click
        ApplyChange(New frmFolder(frmFolder.FormTask.NewFolder, 0, SelectedFolderID()).ShowDialog())
    End Sub

    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        Dim node As TreeNode = treeConnections.SelectedNode
        If node Is Nothing Then Exit Sub
        Select Case node.ImageIndex
            Case 0
                ApplyChange(New frmRDPConnection(frmRDPConnection.FormTask.EditConnection, node.Tag).ShowDialog())
            Case 1
                ApplyChange(New frmICAConnection(frmICAConnection.FormTask.EditConnection, node.Tag).ShowDialog())
            Case 2
                ApplyChange(New frmVNCConnection(frmVNCConnection.FormTask.EditConnection, node.Tag).ShowDialog())
            Case 3
                ApplyChange(New frmFolder(frmFolder.FormTask.EditFolder, node.Tag).ShowDialog())
        End Select
    End Sub

    Private Sub tsbCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCopy.Click
        Dim node As TreeNode = treeConnections.SelectedNode
        If node Is Nothing OrElse node.ImageIndex = 3 Then Exit Sub

        ' The forms copy nothing themselves: they edit a copy that is made here, and remove it on
        ' Cancel. Nothing in the key's place lets the table give the copy a new ID.
        Dim table As DataTable = connectionsDB.Tables(nodeTables(node.ImageIndex))
        Dim values() As Object = table.Rows.Find(node.Tag).ItemArray
        values(0) = Nothing
        Dim copyID As Integer = table.Rows.Add(values)(0)

        Select Case node.ImageIndex
            Case 0
                ApplyChange(New frmRDPConnection(frmRDPConnection.FormTask.CopyConnection, copyID).ShowDialog())
            Case 1
                ApplyChange(New frmICAConnection(frmICAConnection.FormTask.CopyConnection, copyID).ShowDialog())
            Case 2
                ApplyChange(New frmVNCConnection(frmVNCConnection.FormTask.CopyConnection, copyID).ShowDialog())
        End Select
    End Sub

    Private Sub tsbDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDelete.Click
        Dim node As TreeNode = treeConnections.SelectedNode
        If node Is Nothing Then Exit Sub
        If node.Nodes.Count > 0 Then
            MsgBox("The folder """ & node.Text & """ is not empty. Delete what it holds first.", MsgBoxStyle.Exclamation, "Universal Desktop Client")
            Exit Sub
        End If
        If MsgBox("Do you wish to delete """ & node.Text & """?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Universal Desktop Client") = MsgBoxResult.Yes Then
            Dim table As DataTable = connectionsDB.Tables(nodeTables(node.ImageIndex))
            table.Rows.Remove(table.Rows.Find(node.Tag))
            ApplyChange(System.Windows.Forms.DialogResult.OK)
        End If
    End Sub

    Private Sub treeConnections_AfterExpandOrCollapse(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeConnections.AfterExpand, treeConnections.AfterCollapse
        If refreshingTree OrElse e.Node.ImageIndex <> 3 Then Exit Sub
        Dim folder As dataConnections.FolderRow = connectionsDB.Tables("Folder").Rows.Find(e.Node.Tag)
        folder.isExpanded = e.Node.IsExpanded
        SaveDatabase()
    End Sub

    Private Sub tsbMasterPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbMasterPassword.Click
        Dim wizard As New frmSetMasterPassword
        wizard.ShowDialog()
    End Sub

    Private Sub tsbConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbConnect.Click
        Connect(treeConnections.SelectedNode)
    End Sub

    Private Sub treeConnections_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles treeConnections.NodeMouseDoubleClick
        Connect(e.Node)
    End Sub

    ''' <summary>Opens a tab, named after the connection, with a session window of its kind.</summary>
    Private Sub Connect(ByVal node As TreeNode)
        If node Is Nothing OrElse node.ImageIndex = 3 Then Exit Sub
        Dim session As Object = Nothing
        Select Case node.ImageIndex
            Case 0
                session = New RDPWindow(node.Tag)
            Case 1
                session = New ICAWindow(node.Tag)
            Case 2
                session = New VNCWindow(node.Tag)
        End Select
        Dim page As New TabPage(node.Text)
        tabSessions.TabPages.Add(page)
        tabSessions.SelectedTab = page
        page.Controls.Add(session)
        session.Connect()
    End Sub

    ''' <summary>The session window of the selected tab, or Nothing when no session is open.</summary>
    Private Function SelectedSession() As Control
        If tabSessions.SelectedTab Is Nothing Then Return Nothing
        Return tabSessions.SelectedTab.Controls(0)
    End Function

    Private Sub tsbScreenshotFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbScreenshotFile.Click
        Dim session As Control = SelectedSession()
        If session IsNot Nothing Then
            Dim capture As New ImageCapture
            capture.ScreenToFile(session)
        End If
    End Sub

    Private Sub tsbScreenshotClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbScreenshotClipboard.Click
        Dim session As Control = SelectedSession()
        If session IsNot Nothing Then
            Dim capture As New ImageCapture
            capture.ScreenToClipboard(session)
        End If
    End Sub

    Private Sub tsbPing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPing.Click
        Dim node As TreeNode = treeConnections.SelectedNode
        If node Is Nothing OrElse node.ImageIndex = 3 Then Exit Sub
        Dim row As DataRow = connectionsDB.Tables(nodeTables(node.ImageIndex)).Rows.Find(node.Tag)
        Dim server As String = row("Server").ToString
        ' A published application has no server: its session goes to the browser of its protocol.
        If node.ImageIndex = 1 AndAlso row("IsPublishedApp") Then
            Dim app As New ICAConnectionProperties With {.connectionID = node.Tag}
            LoadICAConnectionProperties(app)
            server = If(app.BrowserProtocol = "HTTPonTCP", app.httpBrowserAddress, app.tcpBrowserAddress)
        End If
        Dim result As PingHost.PingResult = New PingHost(server).Result
        MsgBox("Address: " & result.Address & vbCrLf & "Status: " & result.Status & vbCrLf & "Time: " & result.Time & " ms", MsgBoxStyle.Information, "Universal Desktop Client")
    End Sub

End Class
