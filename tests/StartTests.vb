Imports System.IO

Public Class StartTests

    <Fact>
    Public Sub PrepareDatabaseSeedsANewFileAndReadsItBack()
        ' With Nothing, a new data file is created and seeded with lookup rows: 13 RDP
        ' resolutions, 9 ICA resolutions, 6 RDP colour depths and 2 browser protocols.
        Dim path As String = UseDataFile(Nothing)
        Assert.True(File.Exists(path))
        Assert.Equal(13, connectionsDB.Tables("RDPResolution").Rows.Count)
        Assert.Equal(9, connectionsDB.Tables("ICAResolution").Rows.Count)
        Assert.Equal(6, connectionsDB.Tables("RDPColourDepth").Rows.Count)
        Assert.Equal(2, connectionsDB.Tables("BrowserProtocol").Rows.Count)

        ' Nothing for the first column leaves the ID to the table; after reloading, ID_Parent
        ' reads as 0, which marks a top-level folder.
        connectionsDB.Tables("Folder").Rows.Add(Nothing, "Saved folder")
        SaveDatabase()

        ' PrepareDatabase on an existing file reads it back instead of seeding again, so there are
        ' still 13 resolutions and not 26.
        connectionsDB = New dataConnections
        PrepareDatabase()
        Assert.Equal(13, connectionsDB.Tables("RDPResolution").Rows.Count)
        Dim folder As dataConnections.FolderRow = connectionsDB.Tables("Folder").Rows(0)
        Assert.Equal("Saved folder", folder.Name)
        Assert.Equal(0, folder.ID_Parent)
        Dim colourDepth As dataConnections.RDPColourDepthRow = connectionsDB.Tables("RDPColourDepth").Select("ID_RDPColourDepth = 5")(0)
        ' Colour depth ID 5 is the 24-bit entry.
        Assert.Equal(24, colourDepth.Bits)
    End Sub

    <Fact>
    Public Sub UpdateConnectionsListPutsEachConnectionUnderItsFolder()
        UseDataFile("two.udc")
        Dim tree As New TreeView
        ' Folder nodes are keyed "Folder" plus their ID. The image index gives the kind: 0 RDP, 1
        ' ICA, 2 VNC, 3 folder. Each folder's expanded state follows its saved isExpanded.
        UpdateConnectionsList(tree)

        Dim servers As TreeNode = tree.Nodes.Find("Folder1", False)(0)
        Dim lab As TreeNode = servers.Nodes.Find("Folder2", False)(0)
        Assert.Equal(3, lab.ImageIndex)
        Assert.True(servers.IsExpanded)
        Assert.False(lab.IsExpanded)

        Dim labNames = lab.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text & "|" & n.ImageIndex & "|" & n.ToolTipText).ToList()
        Assert.Equal({"Lab RDP|0|labrdp:3390 - LAB\labuser", "Pi VNC|2|pi:5900"}, labNames)
        Assert.Equal("Citrix Srv|1|ica1:1494 - CTX\carol", servers.Nodes(1).Text & "|" & servers.Nodes(1).ImageIndex & "|" & servers.Nodes(1).ToolTipText)

        Dim top = tree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text & "|" & n.ImageIndex).ToList()
        Assert.Equal({"Servers|3", "Desk A|0", "Notepad App|1", "Mac VNC|2"}, top)
        ' A published application's tooltip starts with the application name instead of
        ' server:port.
        Assert.Equal("Notepad - CTX\dave", tree.Nodes(2).ToolTipText)
    End Sub

    <Fact>
    Public Sub MasterPasswordPromptRefusesAWrongPasswordAndOpensTheWindowOnTheRightOne()
        UseDataFile("two.udc")
        AnswerMessages(Sub() mp.SetMasterPassword("s3cret"))
        mp = New MasterPassword
        Dim refused As Boolean
        Dim main As frmMain = Nothing
        WithDialogs(Sub() main = StartMain(),
                    Sub(f)
                        Dim prompt As frmMasterPassword = f
                        prompt.txtPassword.Text = "wrong"
                        prompt.cmdOK.PerformClick()
                        refused = prompt.lblError.Visible AndAlso Not prompt.IsDisposed AndAlso mp.Password Is Nothing
                        prompt.txtPassword.Text = "s3cret"
                        prompt.cmdOK.PerformClick()
                    End Sub)
        Assert.True(refused)
        Assert.Equal("s3cret", mp.Password)
        Assert.True(main.Enabled)
        Assert.Equal(4, main.treeConnections.Nodes.Count)
    End Sub

    <Fact>
    Public Sub CancellingThePromptAndAnsweringNoKeepsThePromptOpen()
        UseDataFile("two.udc")
        AnswerMessages(Sub() mp.SetMasterPassword("s3cret"))
        mp = New MasterPassword
        Dim asked As List(Of String) = Nothing
        Dim ready As Boolean
        WithDialogs(Sub() StartMain(),
                    Sub(f)
                        ' The question is answered by AnswerMessages.
                        Dim prompt As frmMasterPassword = TryCast(f, frmMasterPassword)
                        ' The handler is also given the question box, which AnswerMessages
                        ' answers, so any form other than the prompt is skipped.
                        If prompt Is Nothing Then Exit Sub
                        ' Each step is a message of the prompt's loop, as a click is, and a
                        ' closed prompt's loop takes no more.
                        prompt.BeginInvoke(Sub()
                                               prompt.cmdCancel.Select()
                                               asked = AnswerMessages(Sub() prompt.cmdCancel.PerformClick(), DialogResult.No)
                                               ' The window's own close button asks the same.
                                               asked.AddRange(AnswerMessages(Sub() prompt.Close(), DialogResult.No))
                                               prompt.BeginInvoke(Sub()
                                                                      ' After two No answers the prompt must still be
                                                                      ' showing, with focus back in the password box.
                                                                      ready = prompt.Visible AndAlso prompt.ActiveControl Is prompt.txtPassword
                                                                      prompt.txtPassword.Text = "s3cret"
                                                                      prompt.cmdOK.PerformClick()
                                                                  End Sub)
                                           End Sub)
                    End Sub)
        Assert.Equal(2, asked.Count)
        ' Both Cancel and closing the window ask whether the program "will close".
        Assert.All(asked, Sub(text) Assert.Contains("will close", text))
        Assert.True(ready)
        Assert.Equal("s3cret", mp.Password)
    End Sub

End Class
