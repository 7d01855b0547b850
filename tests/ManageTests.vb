Imports System.IO

Public Class ManageTests

    ''' <summary>
    ''' Writes a tab-separated list of browser and published-application pairs to a temp file and
    ''' points the ICA_BROWSER_FILE environment variable at it. Get Applications for "browser1"
    ''' therefore finds Notepad, Calc and Excel, while Word belongs to "web1" and must not appear.
    ''' </summary>
    Private Shared Function UseBrowserFile() As String
        Dim path As String = IO.Path.GetTempFileName()
        File.WriteAllLines(path, {"browser1" & vbTab & "Notepad", "browser1" & vbTab & "Calc", "browser1" & vbTab & "Excel", "web1" & vbTab & "Word"})
        Environment.SetEnvironmentVariable("ICA_BROWSER_FILE", path)
        Return path
    End Function

    ''' <summary>
    ''' Reads the data file from disk into a fresh dataConnections rather than looking at
    ''' connectionsDB, so an assertion on its rows proves the change was saved and not merely held
    ''' in memory. A filter of Nothing returns every row of the table.
    ''' </summary>
    Private Shared Function ReadBack(ByVal table As String, ByVal filter As String) As DataRow()
        Dim saved As New dataConnections
        saved.ReadXml(galrotra.My.MySettings.Default.datafile)
        Return saved.Tables(table).Select(filter)
    End Function

    <Fact>
    Public Sub NewConnectionGoesIntoTheSelectedFolderAndCancelLeavesNothing()
        UseDataFile("two.udc")
        Dim main As frmMain = StartMain()
        ' Selecting the folder Lab before clicking New puts the new connection in that folder, and
        ' its ID_Folder is read back as 2.
        SelectNode(main, "Lab")
        WithDialogs(Sub() main.tsbNewVNC.PerformClick(),
                    Sub(f)
                        Dim form As frmVNCConnection = f
                        Enter(form.txtName, "Lab VNC 2")
                        Enter(form.txtServerName, "labvnc2")
                        form.txtPassword.Text = "vpw"
                        form.cmdOK.PerformClick()
                    End Sub)
        Dim row As DataRow = ReadBack("VNCConnections", "Name = 'Lab VNC 2'").Single()
        Assert.Equal(2, row("ID_Folder"))
        ' The stored password is encrypted with the server name as the second argument, so
        ' decrypting with "labvnc2" must give back the typed text.
        Assert.Equal("vpw", Decrypt(row("Password"), "labvnc2"))
        SelectNode(main, "Lab VNC 2")
        WithDialogs(Sub() main.tsbEdit.PerformClick(),
                    Sub(f)
                        Dim form As frmVNCConnection = f
                        ' Unchecking store-password on edit saves an empty string in place of the
                        ' encrypted password.
                        Enter(form.chkStorePassword, False)
                        form.cmdOK.PerformClick()
                    End Sub)
        Assert.Equal("", ReadBack("VNCConnections", "Name = 'Lab VNC 2'").Single()("Password"))

        ' Cancelling a new connection must add no row: the data file holds two RDP connections,
        ' and both the in-memory table and the file still count two.
        WithDialogs(Sub() main.tsbNewRDP.PerformClick(), Sub(f) CType(f, frmRDPConnection).cmdCancel.PerformClick())
        Assert.Equal(2, connectionsDB.Tables("RDPConnections").Rows.Count)
        Assert.Equal(2, ReadBack("RDPConnections", Nothing).Length)
    End Sub

    <Fact>
    Public Sub EditShowsWhatWasSavedAndSavesTheChange()
        UseDataFile("two.udc")
        UseBrowserFile()
        ' ICA row 2 is Notepad App; its password is encrypted with the application name.
        ' SaveDatabase runs before StartMain so the window loads this value from the file.
        connectionsDB.Tables("ICAConnections").Rows.Find(2)("Password") = Encrypt("apw", "Notepad")
        SaveDatabase()
        Dim main As frmMain = StartMain()
        SelectNode(main, "Notepad App")
        Dim shown As String = Nothing
        Dim said As List(Of String) = Nothing
        Dim stayed As Boolean
        WithDialogs(Sub() main.tsbEdit.PerformClick(),
                    Sub(f)
                        Dim form As frmICAConnection = f
                        shown = String.Join("|", form.lstColourDepth.Text, form.lstResolution.Text, form.lstSound.Text, form.lstProtocol.Text, form.txtTCPBrowser.Text, form.lstApplication.Text, form.txtPassword.Text, form.txtUsername.Text)
                        Enter(form.lstColourDepth, 1)
                        ' Another protocol empties the list: OK then asks for an application.
                        Enter(form.lstProtocol, 2)
                        ' The dialog's message text is collected so the test can check that OK was
                        ' refused for lack of an application.
                        said = AnswerMessages(Sub() form.cmdOK.PerformClick())
                        ' A result set by the click would close the form once the click is handled.
                        stayed = form.DialogResult = DialogResult.None
                        ' Switching back to protocol 1 and clicking Get Applications refills the
                        ' list from the browser file, so "Excel" can be selected.
                        Enter(form.lstProtocol, 1)
                        form.cmdGetApplications.PerformClick()
                        form.lstApplication.SelectedItem = "Excel"
                        form.cmdOK.PerformClick()
                    End Sub)
        Assert.Equal("High colour|800 x 600|Low|TCP/IP|browser1|Notepad|apw|dave", shown)
        Assert.Contains("Choose the published application", said.Single())
        Assert.True(stayed)
        Dim row As DataRow = ReadBack("ICAConnections", "ID_ICAConnections = 2").Single()
        Assert.Equal(1, row("ID_ICAColourDepth"))
        Assert.Equal("Excel", row("PublishedApplication"))
        ' The password is re-encrypted under the new application name, so decrypting with "Excel"
        ' yields the unchanged "apw".
        Assert.Equal("apw", Decrypt(row("Password"), "Excel"))
    End Sub

    <Fact>
    Public Sub CopyKeepsTheCopyOnOkAndRemovesItOnCancel()
        UseDataFile("two.udc")
        Dim main As frmMain = StartMain()
        SelectNode(main, "Desk A")
        WithDialogs(Sub() main.tsbCopy.PerformClick(),
                    Sub(f)
                        Dim form As frmRDPConnection = f
                        Assert.Equal("deska", form.txtServerName.Text)
                        Enter(form.txtName, "Desk B")
                        form.cmdOK.PerformClick()
                    End Sub)
        ' The copy must get a new ID, yet keep the server and domain of Desk A.
        Dim copy As DataRow = ReadBack("RDPConnections", "Name = 'Desk B'").Single()
        Assert.NotEqual(1, copy("ID_RDPConnections"))
        Assert.Equal("deska", copy("Server"))
        Assert.Equal("HOME", copy("Domain"))

        SelectNode(main, "Desk A")
        ' Cancelling a copy removes it again. The table stays at three rows (the two originals
        ' plus Desk B), and Desk A is neither duplicated nor lost.
        WithDialogs(Sub() main.tsbCopy.PerformClick(), Sub(f) CType(f, frmRDPConnection).cmdCancel.PerformClick())
        Assert.Equal(3, connectionsDB.Tables("RDPConnections").Rows.Count)
        Assert.Equal(1, connectionsDB.Tables("RDPConnections").Select("Name = 'Desk A'").Length)
    End Sub

    <Fact>
    Public Sub DeleteRemovesAConnectionOrAnEmptyFolderAfterYes()
        UseDataFile("two.udc")
        Dim main As frmMain = StartMain()
        SelectNode(main, "Mac VNC")
        ' Answering No to the delete question keeps the connection; the node is then selected
        ' again before the Yes round.
        AnswerMessages(Sub() main.tsbDelete.PerformClick(), DialogResult.No)
        SelectNode(main, "Mac VNC")
        AnswerMessages(Sub() main.tsbDelete.PerformClick(), DialogResult.Yes)
        Assert.Empty(ReadBack("VNCConnections", "Name = 'Mac VNC'"))

        SelectNode(main, "Lab")
        ' Lab still holds connections, so deleting it shows a single "is not empty" message even
        ' after Yes, and the folder row stays in the file.
        Dim said As List(Of String) = AnswerMessages(Sub() main.tsbDelete.PerformClick(), DialogResult.Yes)
        Assert.Contains("is not empty", said.Single())
        Assert.Single(ReadBack("Folder", "Name = 'Lab'"))
    End Sub

    <Fact>
    Public Sub FolderCredentialsReachTheConnectionsThatInheritThem()
        UseDataFile("two.udc")
        Dim main As frmMain = StartMain()
        SelectNode(main, "Servers")
        ' A folder created while Servers (ID 1) is selected becomes its child, so ID_Parent is
        ' read back as 1.
        WithDialogs(Sub() main.tsbNewFolder.PerformClick(),
                    Sub(f)
                        Dim form As frmFolder = f
                        form.txtName.Text = "Inner"
                        form.txtUsername.Text = "fu"
                        form.txtDomain.Text = "FD"
                        form.txtPassword.Text = "fpw"
                        form.cmdOK.PerformClick()
                    End Sub)
        Dim folder As DataRow = ReadBack("Folder", "Name = 'Inner'").Single()
        Assert.Equal(1, folder("ID_Parent"))

        SelectNode(main, "Inner")
        WithDialogs(Sub() main.tsbNewRDP.PerformClick(),
                    Sub(f)
                        Dim form As frmRDPConnection = f
                        Enter(form.txtName, "Inherits")
                        Enter(form.txtServerName, "inh")
                        Enter(form.chkInheritCredentials, True)
                        form.cmdOK.PerformClick()
                    End Sub)
        ' LoadRDPConnectionProperties takes the username, domain and password from the parent
        ' folder when inheritCredentials is set, and reports that folder's ID in folderID.
        Dim properties As New RDPConnectionProperties With {.connectionID = connectionsDB.Tables("RDPConnections").Select("Name = 'Inherits'")(0)("ID_RDPConnections")}
        LoadRDPConnectionProperties(properties)
        Assert.Equal("fu|FD|fpw|" & folder("ID_Folder").ToString, String.Join("|", properties.Username, properties.Domain, properties.Password, properties.folderID))
        SelectNode(main, "Inherits")
        Assert.Equal("inh:3389 - FD\fu", main.treeConnections.SelectedNode.ToolTipText)

        SelectNode(main, "Inner")
        ' Expanding a folder node is written to the file at once as isExpanded.
        main.treeConnections.SelectedNode.Expand()
        Assert.True(ReadBack("Folder", "Name = 'Inner'").Single()("isExpanded"))

        ' At the top there is no folder to inherit from: the connection keeps its own credentials.
        main.treeConnections.SelectedNode = Nothing
        ' With no node selected the connection is created at the top; with inherit checked it
        ' still keeps "tu", and the empty domain gives the tooltip "\tu".
        WithDialogs(Sub() main.tsbNewRDP.PerformClick(),
                    Sub(f)
                        Dim form As frmRDPConnection = f
                        Enter(form.txtName, "Top")
                        Enter(form.txtServerName, "top")
                        Enter(form.txtUsername, "tu")
                        Enter(form.chkInheritCredentials, True)
                        form.cmdOK.PerformClick()
                    End Sub)
        SelectNode(main, "Top")
        Assert.Equal("top:3389 - \tu", main.treeConnections.SelectedNode.ToolTipText)
        properties = New RDPConnectionProperties With {.connectionID = main.treeConnections.SelectedNode.Tag}
        LoadRDPConnectionProperties(properties)
        Assert.Equal("tu", properties.Username)
        ' Notepad App sits at the top level, so turning on inheritance there leaves its own
        ' username "dave" in place.
        connectionsDB.Tables("ICAConnections").Rows.Find(2)("inheritCredentials") = True
        Dim app As New ICAConnectionProperties With {.connectionID = 2}
        LoadICAConnectionProperties(app)
        Assert.Equal("dave", app.Username)
    End Sub

    <Fact>
    Public Sub ImportRDPFileFillsTheForm()
        UseDataFile("two.udc")
        Dim rdp As String = Path.GetTempFileName()
        ' An .rdp file holds one key:type:value entry per line; these lines set the server, the
        ' credentials, the colour depth, the sound and eight on/off options.
        File.WriteAllText(rdp, String.Join(vbCrLf, "full address:s:imp.example", "username:s:importer", "domain:s:IMPDOM", "session bpp:i:16", "audiomode:i:2",
                                           "redirectdrives:i:0", "redirectprinters:i:1", "redirectclipboard:i:0", "autoreconnection enabled:i:0",
                                           "disable wallpaper:i:0", "disable full window drag:i:1", "disable menu anims:i:0", "disable themes:i:1") & vbCrLf)
        Dim main As frmMain = StartMain()
        WithDialogs(Sub() main.tsbNewRDP.PerformClick(),
                    Sub(f)
                        Dim form As frmRDPConnection = f
                        WithDialogs(Sub() form.cmdImportRDP.PerformClick(),
                                    Sub(picker)
                                        ' In the file dialog, the last plain ComboBox is the
                                        ' file-name box; typing the path there and clicking Open
                                        ' imports the file.
                                        picker.Controls.OfType(Of ComboBox).Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = rdp
                                        picker.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                                    End Sub)
                        form.txtPassword.Text = "imp-pw"
                        form.cmdOK.PerformClick()
                    End Sub)
        ' No name is typed, so the imported connection is named after the full address
        ' "imp.example".
        Dim row As DataRow = ReadBack("RDPConnections", "Name = 'imp.example'").Single()
        ' Session bpp 16 is stored as ID_RDPColourDepth 4, and audiomode 2 as ID_RDPSound 3; the
        ' typed password is encrypted with the server name.
        Assert.Equal("imp.example|importer|IMPDOM|4|3|imp-pw", String.Join("|", row("Server"), row("Username"), row("Domain"), row("ID_RDPColourDepth"), row("ID_RDPSound"), Decrypt(row("Password"), "imp.example")))
        ' Each :i:0 or :i:1 option becomes a Boolean column of the same sense; for example,
        ' redirectprinters 1 gives localPrinters True and disable themes 1 gives disableThemes
        ' True.
        Assert.Equal({False, True, False, False, False, True, False, True},
                     {row("localDrives"), row("localPrinters"), row("Clipboard"), row("reconnectOnDrop"), row("disableWallpaper"), row("disableFullWindowDrag"), row("disableMenuAnimation"), row("disableThemes")})
    End Sub

    <Fact>
    Public Sub GetApplicationsListsTheBrowsersApplicationsSorted()
        UseDataFile("two.udc")
        UseBrowserFile()
        ' The ICA form is built and shown on its own, without the main window, to test Get
        ' Applications alone.
        Dim form As New frmICAConnection(frmICAConnection.FormTask.NewConnection)
        form.Show()
        form.radPublishedApp.Checked = True
        form.lstProtocol.SelectedValue = 1
        form.txtTCPBrowser.Text = "browser1"
        form.cmdGetApplications.PerformClick()
        ' Only browser1's three entries are listed, sorted by name, and the first one is selected.
        Assert.Equal({"Calc", "Excel", "Notepad"}, form.lstApplication.Items.Cast(Of String))
        Assert.Equal("Calc", form.lstApplication.SelectedItem)

        form.txtTCPBrowser.Text = "nowhere"
        ' A browser name with no entries in the file gives one "No applications were returned"
        ' message and leaves the list empty.
        Dim said As List(Of String) = AnswerMessages(Sub() form.cmdGetApplications.PerformClick())
        Assert.Contains("No applications were returned", said.Single())
        Assert.Empty(form.lstApplication.Items)
    End Sub

End Class
