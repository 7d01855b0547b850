Imports System.Drawing
Imports System.IO

Public Class SessionTests

    ''' <summary>Starts the main window on the test data, with a password on the folder Lab, and
    ''' connects to the node with this text as a user does.</summary>
    Private Shared Function ConnectTo(ByVal text As String) As Control
        ' Puts a password on folder Lab and makes Pi VNC (VNC row 1) inherit credentials, then
        ' connects as a user would. The first control on the new tab is the session window.
        UseDataFile("two.udc")
        connectionsDB.Tables("Folder").Rows.Find(2)("Password") = Encrypt("lab-pw", "Lab")
        connectionsDB.Tables("VNCConnections").Rows.Find(1)("inheritCredentials") = True
        SaveDatabase()
        Dim main As frmMain = StartMain()
        SelectNode(main, text)
        main.tsbConnect.PerformClick()
        Assert.Equal(text, main.tabSessions.SelectedTab.Text)
        Return main.tabSessions.SelectedTab.Controls(0)
    End Function

    <Fact>
    Public Sub ConnectingAnRDPConnectionHandsTheClientTheRowAndTheFoldersCredentials()
        Dim client = CType(ConnectTo("Lab RDP"), RDPWindow).rdpClient
        Assert.True(client.IsConnected)
        ' Every client property comes from the Lab RDP row, except the password, which comes from
        ' folder Lab because the connection inherits credentials.
        Assert.Equal("labrdp|LAB|labuser|lab-pw|3390|24|1024|768|0|111", String.Join("|", client.Server, client.Domain, client.UserName, client.AdvancedSettings7.ClearTextPassword,
                     client.AdvancedSettings7.RDPPort, client.ColorDepth, client.DesktopWidth, client.DesktopHeight, client.SecuredSettings2.AudioRedirectionMode, client.AdvancedSettings7.PerformanceFlags))
        Assert.Equal(New Size(1024, 768), client.Size)
    End Sub

    <Fact>
    Public Sub ConnectingICAServersAndPublishedApplicationsHandsTheClientTheRow()
        Dim server = CType(ConnectTo("Citrix Srv"), ICAWindow).icaClient
        Assert.True(server.IsConnected)
        Assert.Equal("ica1|1494|CTX|carol|8|False", String.Join("|", server.Address, server.ICAPortNumber, server.Domain, server.Username, server.DesiredColor, server.ClientAudio))
        ' For this row the requested resolution follows the size of the session window.
        Assert.Equal(server.Parent.ClientSize, New Size(server.DesiredHRes, server.DesiredVRes))

        Dim app = CType(ConnectTo("Notepad App"), ICAWindow).icaClient
        ' A published application is started as "#" followed by its name, through its browser
        ' address.
        Assert.Equal("#Notepad|UDP|browser1|dave|4|2|800|600", String.Join("|", app.InitialProgram, app.BrowserProtocol, app.TCPBrowserAddress, app.Username,
                     app.DesiredColor, app.AudioBandwidthLimit, app.DesiredHRes, app.DesiredVRes))
    End Sub

    <Fact>
    Public Sub ConnectingAVNCConnectionHandsTheClientTheRowAndTheFoldersPassword()
        Dim client = CType(ConnectTo("Pi VNC"), VNCWindow).vncClient
        Assert.True(client.IsConnected)
        Assert.Equal(5900, client.VncPort)
        ' The password callback returns the folder's "lab-pw", because Pi VNC was set to inherit.
        Assert.Equal("lab-pw", client.GetPassword.Invoke())
    End Sub

    <Fact>
    Public Sub ScreenshotsOfASessionHoldItsPixels()
        Dim session As Control = ConnectTo("Mac VNC")
        Dim main As frmMain = session.FindForm()
        Settle()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        WithDialogs(Sub() main.tsbScreenshotFile.PerformClick(),
                    Sub(picker)
                        ' The first plain ComboBox whose text starts with "JPEG" is the file-type
                        ' box; index 1 selects the second type before the path is typed.
                        picker.Controls.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.Text.StartsWith("JPEG")).SelectedIndex = 1
                        picker.Controls.OfType(Of ComboBox).Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = path
                        Settle()
                        picker.Controls.OfType(Of Button).First(Function(b) b.Text = "Save").PerformClick()
                    End Sub)
        Using saved As New Bitmap(path)
            Assert.Equal(session.ClientSize, saved.Size)
            ' The centre pixel must be navy. The next check reads 6000 pixels as 300 columns by 20
            ' rows starting at y 8, and expects at least one of them to be white.
            Assert.Equal(Color.Navy.ToArgb(), saved.GetPixel(saved.Width \ 2, saved.Height \ 2).ToArgb())
            ' The stand-in's white text on its first line.
            Assert.Contains(Color.White.ToArgb(), Enumerable.Range(0, 6000).Select(Function(i) saved.GetPixel(i Mod 300, 8 + i \ 300).ToArgb()))
        End Using

        ' Mono's clipboard keeps the image but gives none back (GetImage answers Nothing).
        Clipboard.Clear()
        main.tsbScreenshotClipboard.PerformClick()
        Assert.True(Clipboard.ContainsImage())
    End Sub

    <Fact>
    Public Sub PingSucceedsOnLocalhostAndFailsOnANameThatDoesNotResolve()
        ' Status is compared as text, and a successful ping reports "Success".
        Assert.Equal("Success", New PingHost("localhost").Result.Status)
        Dim failed As PingHost.PingResult = New PingHost("no-such-host.invalid").Result
        Assert.NotEqual("Success", failed.Status)
        Assert.Equal("no-such-host.invalid", failed.Address)
    End Sub

    <Fact>
    Public Sub PingOnAPublishedApplicationPingsTheBrowserAddressOfItsProtocol()
        UseDataFile("two.udc")
        Dim main As frmMain = StartMain()
        SelectNode(main, "Notepad App")
        ' The ping message starts with the address that was pinged. With protocol 2 on the same
        ' row, the address changes from "browser1" to "ica".
        Dim udp As String = AnswerMessages(Sub() main.tsbPing.PerformClick()).Single()
        connectionsDB.Tables("ICAConnections").Rows.Find(2)("ID_BrowserProtocol") = 2
        Dim http As String = AnswerMessages(Sub() main.tsbPing.PerformClick()).Single()
        Assert.StartsWith("Address: browser1" & vbCrLf, udp)
        Assert.DoesNotContain("Success", udp)
        Assert.StartsWith("Address: ica" & vbCrLf, http)
    End Sub

End Class
