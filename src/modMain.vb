Imports System.IO
Imports System.Security.Cryptography

''' <summary>
''' Keeps the program's connection store in the shared connectionsDB data set. PrepareDatabase loads
''' it from the XML file named by My.Settings.datafile, or creates that file on first run, and seeds
''' empty lookup tables; SaveDatabase writes it back. The three Load…ConnectionProperties routines
''' take a structure that holds only a connection ID. They join the RDP, ICA or VNC row with its
''' lookup and folder rows, decrypt the stored password and fill in the rest. Encrypt and Decrypt
''' add a hash of the master password in mp to the key, so a password reads back only under the same
''' master password and key text. UpdateConnectionsList rebuilds a TreeView with folders first and
''' then each connection under its folder.
''' </summary>
Module modMain
    ''' <summary>
    ''' Master password holder read by Encrypt and Decrypt; while its Password is Nothing, keys are
    ''' used exactly as the caller passes them.
    ''' </summary>
    Public mp As New MasterPassword
    ''' <summary>
    ''' The single in-memory store that every routine here reads or changes; only SaveDatabase
    ''' writes it to disk.
    ''' </summary>
    Public connectionsDB As New dataConnections

    ''' <summary>
    ''' Writes to My.Settings.datafile. On first run PrepareDatabase sets that path and creates
    ''' Application.UserAppDataPath before calling this.
    ''' </summary>
    Public Sub SaveDatabase()
        '' Saves our connection data to an XML file
        connectionsDB.WriteXml(My.Settings.datafile)
    End Sub

    Public Sub LoadDatabase()
        '' Loads our connection data from an XML file
        connectionsDB.ReadXml(My.Settings.datafile)
    End Sub

    ''' <summary>
    ''' Each lookup table is seeded only when it has no rows, so a loaded file keeps its own values.
    ''' The method always ends by saving.
    ''' </summary>
    Public Sub PrepareDatabase()
        ' With no path configured, the default is a file in the per-user application data folder.
        If My.Settings.datafile = String.Empty Then
            My.Settings.datafile = Application.UserAppDataPath & "\" & "dataConnections.udc"
        End If

        If My.Computer.FileSystem.FileExists(My.Settings.datafile) Then
            LoadDatabase()
        Else
            ' The folder is created first so that the first save of the empty data set has
            ' somewhere to write.
            My.Computer.FileSystem.CreateDirectory(Application.UserAppDataPath)
            SaveDatabase()
        End If

        ' Each values array goes to Rows.Add in column order, and each entry is converted to its
        ' column's type. For example, row 3 becomes ID 3, label "1024 x 768", width 1024 and
        ' height 768.
        Dim RDPResolution As dataConnections.RDPResolutionDataTable = connectionsDB.Tables("RDPResolution")
        If RDPResolution.Rows.Count = 0 Then
            RDPResolution.Rows.Add(New String() {1, "640 x 480", 640, 480})
            RDPResolution.Rows.Add(New String() {2, "800 x 600", 800, 600})
            RDPResolution.Rows.Add(New String() {3, "1024 x 768", 1024, 768})
            RDPResolution.Rows.Add(New String() {4, "1280 x 1024", 1280, 1024})
            RDPResolution.Rows.Add(New String() {5, "1600 x 1200", 1600, 1200})
            RDPResolution.Rows.Add(New String() {6, "1280 x 800", 1280, 800})
            RDPResolution.Rows.Add(New String() {7, "1376 x 768", 1376, 768})
            RDPResolution.Rows.Add(New String() {8, "1440 x 900", 1440, 900})
            RDPResolution.Rows.Add(New String() {9, "1440 x 1050", 1440, 1050})
            RDPResolution.Rows.Add(New String() {10, "1650 x 1050", 1650, 1050})
            RDPResolution.Rows.Add(New String() {11, "1920 x 1200", 1920, 1200})
            ' These two choices have width and height 0, and LoadRDPConnectionProperties passes
            ' those zeros on as Width and Height.
            RDPResolution.Rows.Add(New String() {12, "Client window", 0, 0})
            RDPResolution.Rows.Add(New String() {13, "Full screen", 0, 0})
            ' AcceptChanges marks the seeded rows as Unchanged, so change tracking doesn't count
            ' them as newly added.
            RDPResolution.AcceptChanges()
        End If


        ' The IDs 1 to 9 match the ICAWinType values, so ID 5 "Custom" equals ICAWinType.Custom.
        Dim ICAResolution As dataConnections.ICAResolutionDataTable = connectionsDB.Tables("ICAResolution")
        If ICAResolution.Rows.Count = 0 Then
            ICAResolution.Rows.Add(New String() {1, "640 x 480", 640, 480})
            ICAResolution.Rows.Add(New String() {2, "800 x 600", 800, 600})
            ICAResolution.Rows.Add(New String() {3, "1024 x 768", 1024, 768})
            ICAResolution.Rows.Add(New String() {4, "1280 x 1024", 1280, 1024})
            ICAResolution.Rows.Add(New String() {5, "Custom", 0, 0})
            ICAResolution.Rows.Add(New String() {6, "Percentage", 0, 0})
            ICAResolution.Rows.Add(New String() {7, "Client window", 0, 0})
            ICAResolution.Rows.Add(New String() {8, "Full screen", 0, 0})
            ICAResolution.Rows.Add(New String() {9, "Seamless", 0, 0})
            ICAResolution.AcceptChanges()
        End If

        ' The third column is the bit count that LoadRDPConnectionProperties copies into
        ' ColourDepth. For example, ID 5 "True colour" gives 24.
        Dim RDPColourDepth As dataConnections.RDPColourDepthDataTable = connectionsDB.Tables("RDPColourDepth")
        If RDPColourDepth.Rows.Count = 0 Then
            RDPColourDepth.Rows.Add(New String() {1, "16 Colours", 4})
            RDPColourDepth.Rows.Add(New String() {2, "256 Colours", 8})
            RDPColourDepth.Rows.Add(New String() {3, "High colour (15-bit)", 15})
            RDPColourDepth.Rows.Add(New String() {4, "High colour (16-bit)", 16})
            RDPColourDepth.Rows.Add(New String() {5, "True colour", 24})
            RDPColourDepth.Rows.Add(New String() {6, "Highest (32-bit)", 32})
            RDPColourDepth.AcceptChanges()
        End If

        ' The third column becomes ICAConnectionProperties.ColourDepth. For example, ID 3 "High
        ' colour" gives 4.
        Dim ICAColourDepth As dataConnections.ICAColourDepthDataTable = connectionsDB.Tables("ICAColourDepth")
        If ICAColourDepth.Rows.Count = 0 Then
            ICAColourDepth.Rows.Add(New String() {1, "16 Colours", 1})
            ICAColourDepth.Rows.Add(New String() {2, "256 Colours", 2})
            ICAColourDepth.Rows.Add(New String() {3, "High colour", 4})
            ICAColourDepth.Rows.Add(New String() {4, "True colour", 8})
            ICAColourDepth.AcceptChanges()
        End If

        ' The third column is the AudioRedirectionMode passed on as Sound. For example, ID 2
        ' "Leave at remote computer" gives 1.
        Dim RDPSound As dataConnections.RDPSoundDataTable = connectionsDB.Tables("RDPSound")
        If RDPSound.Rows.Count = 0 Then
            RDPSound.Rows.Add(New String() {1, "Bring to this computer", 0})
            RDPSound.Rows.Add(New String() {2, "Leave at remote computer", 1})
            RDPSound.Rows.Add(New String() {3, "Do not play", 2})
            RDPSound.AcceptChanges()
        End If

        ' The IDs run from None to High, but the mode values run -1, 2, 1, 0. A connection stores
        ' the ID, and LoadICAConnectionProperties reads the mode from this row, so ID 3 "Medium"
        ' yields Sound 1.
        Dim ICASoundQuality As dataConnections.ICASoundQualityDataTable = connectionsDB.Tables("ICASoundQuality")
        If ICASoundQuality.Rows.Count = 0 Then
            ICASoundQuality.Rows.Add(New String() {1, "None", -1})
            ICASoundQuality.Rows.Add(New String() {2, "Low", 2})
            ICASoundQuality.Rows.Add(New String() {3, "Medium", 1})
            ICASoundQuality.Rows.Add(New String() {4, "High", 0})
            ICASoundQuality.AcceptChanges()
        End If
        ' LoadICAConnectionProperties reads this table only for published applications that have a
        ' protocol ID.
        Dim BrowserProtocol As dataConnections.BrowserProtocolDataTable = connectionsDB.Tables("BrowserProtocol")
        If BrowserProtocol.Rows.Count = 0 Then
            BrowserProtocol.Rows.Add(New String() {1, "UDP", "TCP/IP"})
            BrowserProtocol.Rows.Add(New String() {2, "HTTPonTCP", "HTTP"})
        End If
        ' Saving every time means seeded rows reach the file on the first run and whenever a table
        ' was found empty.
        SaveDatabase()
    End Sub

    ''' <summary>
    ''' Appends the master-password hash from the SHA1 helper to the key, builds a tripleDES
    ''' instance from the combined key and returns its encryption of value. Decrypt must later get
    ''' the same key text.
    ''' </summary>
    Friend Function Encrypt(ByVal value As String, ByVal key As String) As String
        If Not mp.Password Is Nothing Then
            Dim sha As New SHA1
            key &= sha.GenerateHash(mp.Password)
        End If
        Dim CryptoClass = New tripleDES(key)
        Return CryptoClass.Encrypt(value)
    End Function

    ''' <summary>
    ''' Mirrors Encrypt. Callers pass the row field that served as the key when the password was
    ''' stored: the folder Name, the Server or the PublishedApplication. A different master password
    ''' or key field gives a different combined key.
    ''' </summary>
    Friend Function Decrypt(ByVal value As String, ByVal key As String) As String
        If Not mp.Password Is Nothing Then
            Dim sha As New SHA1
            key &= sha.GenerateHash(mp.Password)
        End If
        Dim CryptoClass = New tripleDES(key)
        Return CryptoClass.Decrypt(value)
    End Function

    ''' <summary>
    ''' ByRef: the caller sets connectionID and this fills the other fields. Each Select takes
    ''' element (0), so a missing connection, lookup or folder row throws on the empty result.
    ''' </summary>
    Friend Sub LoadRDPConnectionProperties(ByRef ConnectionProperties As RDPConnectionProperties)
        Dim ConnectionID As String = ConnectionProperties.connectionID
        Dim RDPConnection As dataConnections.RDPConnectionsRow = connectionsDB.Tables("RDPConnections").Select("ID_RDPConnections = " & ConnectionID)(0)
        ' The resolution, sound and colour rows are found by the IDs stored on the connection row.
        Dim Resolution As dataConnections.RDPResolutionRow = connectionsDB.Tables("RDPResolution").Select("ID_RDPResolution = " & RDPConnection.ID_RDPResolution)(0)
        Dim Sound As dataConnections.RDPSoundRow = connectionsDB.Tables("RDPSound").Select("ID_RDPSound = " & RDPConnection.ID_RDPSound)(0)
        Dim ColourDepth As dataConnections.RDPColourDepthRow = connectionsDB.Tables("RDPColourDepth").Select("ID_RDPColourDepth = " & RDPConnection.ID_RDPColourDepth)(0)
        Dim inheritCredentials As Boolean = RDPConnection.inheritCredentials
        ' A null folder counts as 0, the top level of the tree.
        Dim connFolderID As Integer = If(RDPConnection.IsID_FolderNull, 0, RDPConnection.ID_Folder)
        ' A connection with no folder has nothing to inherit, so the flag is forced off, and that
        ' forced value is what goes back into the structure.
        If connFolderID = 0 Then inheritCredentials = False
        Dim connUsername As String
        Dim connPassword As String
        Dim connDomain As String
        If inheritCredentials Then
            Dim Folder As dataConnections.FolderRow = connectionsDB.Tables("Folder").Select("ID_Folder = " & connFolderID)(0)
            ' A null Username or Domain becomes Nothing. A null or empty password becomes
            ' String.Empty without calling Decrypt. A folder's password is decrypted with the
            ' folder Name as its key.
            connUsername = If(Folder.IsUsernameNull, Nothing, Folder.Username)
            connPassword = If(Folder.IsPasswordNull() OrElse Folder.Password.Length <= 0, String.Empty, Decrypt(Folder.Password, Folder.Name))
            connDomain = If(Folder.IsDomainNull, Nothing, Folder.Domain)
        Else
            connUsername = If(RDPConnection.IsUsernameNull, Nothing, RDPConnection.Username)
            ' A connection's own password is decrypted with its Server as the key.
            connPassword = If(RDPConnection.IsPasswordNull OrElse RDPConnection.Password.Length <= 0, String.Empty, Decrypt(RDPConnection.Password, RDPConnection.Server))
            connDomain = If(RDPConnection.IsDomainNull, Nothing, RDPConnection.Domain)
        End If
        ConnectionProperties.Name = RDPConnection.Name
        ConnectionProperties.folderID = connFolderID
        ConnectionProperties.Username = connUsername
        ConnectionProperties.Domain = connDomain
        ConnectionProperties.Password = connPassword
        ConnectionProperties.inheritCredentials = inheritCredentials
        ConnectionProperties.Server = RDPConnection.Server
        ConnectionProperties.Port = RDPConnection.Port
        ConnectionProperties.Console = RDPConnection.Console
        ConnectionProperties.ColourDepth = ColourDepth.Bits
        ' Resolution receives the lookup ID, while Width and Height come from the lookup row. For
        ' example, ID 12 "Client window" gives Resolution 12, Width 0 and Height 0.
        ConnectionProperties.Resolution = RDPConnection.ID_RDPResolution
        ConnectionProperties.Width = Resolution.Width
        ConnectionProperties.Height = Resolution.Height
        ConnectionProperties.SmartSizing = RDPConnection.useSmartSizing
        ConnectionProperties.LocalDrives = RDPConnection.localDrives
        ConnectionProperties.LocalPrinters = RDPConnection.localPrinters
        ConnectionProperties.Clipboard = RDPConnection.Clipboard
        ConnectionProperties.ReconnectOnDrop = RDPConnection.reconnectOnDrop
        ConnectionProperties.Sound = Sound.AudioRedirectionMode
        ' These six columns go through DBtoBoolean, so a DBNull becomes False; the flags above are
        ' read directly from their typed properties.
        ConnectionProperties.DisableCursorBlinking = DBtoBoolean(RDPConnection.disableCursorBlink)
        ConnectionProperties.DisableCursorShadow = DBtoBoolean(RDPConnection.disableCursorShadow)
        ConnectionProperties.DisableMenuAnimation = DBtoBoolean(RDPConnection.disableMenuAnimation)
        ConnectionProperties.DisableThemes = DBtoBoolean(RDPConnection.disableThemes)
        ConnectionProperties.DisableWallpaper = DBtoBoolean(RDPConnection.disableWallpaper)
        ConnectionProperties.DisableWindowDrag = DBtoBoolean(RDPConnection.disableFullWindowDrag)
    End Sub

    ''' <summary>
    ''' Works like LoadRDPConnectionProperties, but a published application fills the browser fields
    ''' instead of Server and Port.
    ''' </summary>
    Friend Sub LoadICAConnectionProperties(ByRef ConnectionProperties As ICAConnectionProperties)
        Dim ConnectionID As String = ConnectionProperties.connectionID
        Dim ICAConnection As dataConnections.ICAConnectionsRow = connectionsDB.Tables("ICAConnections").Select("ID_ICAConnections = " & ConnectionID)(0)
        ' Indexing the row by column name yields an Object, which is concatenated into the filter
        ' text.
        Dim Resolution As dataConnections.ICAResolutionRow = connectionsDB.Tables("ICAResolution").Select("ID_ICAResolution = " & ICAConnection("ID_ICAResolution"))(0)
        Dim Sound As dataConnections.ICASoundQualityRow = connectionsDB.Tables("ICASoundQuality").Select("ID_ICASoundQuality = " & ICAConnection("ID_ICASoundQuality"))(0)
        Dim ColourDepth As dataConnections.ICAColourDepthRow = connectionsDB.Tables("ICAColourDepth").Select("ID_ICAColourDepth = " & ICAConnection("ID_ICAColourDepth"))(0)
        ' A detached placeholder from NewRow keeps BrowserProtocol from being Nothing. It is
        ' replaced only when the connection is a published application with a protocol ID.
        Dim BrowserProtocol As dataConnections.BrowserProtocolRow = connectionsDB.Tables("BrowserProtocol").NewRow()
        If ICAConnection.IsPublishedApp AndAlso Not ICAConnection.IsID_BrowserProtocolNull Then BrowserProtocol = connectionsDB.Tables("BrowserProtocol").Select("ID_BrowserProtocol = " & ICAConnection("ID_BrowserProtocol"))(0)
        Dim inheritCredentials As Boolean = ICAConnection.inheritCredentials
        Dim connFolderID As Integer = If(ICAConnection.IsID_FolderNull, 0, ICAConnection.ID_Folder)
        If connFolderID = 0 Then inheritCredentials = False
        Dim connUsername As String
        Dim connPassword As String
        Dim connDomain As String
        If inheritCredentials Then
            Dim Folder As dataConnections.FolderRow = connectionsDB.Tables("Folder").Select("ID_Folder = " & connFolderID)(0)
            connUsername = If(Folder.IsUsernameNull, Nothing, Folder.Username)
            connPassword = If(Folder.IsPasswordNull() OrElse Folder.Password.Length <= 0, String.Empty, Decrypt(Folder.Password, Folder.Name))
            connDomain = If(Folder.IsDomainNull, Nothing, Folder.Domain)
        Else
            connUsername = If(ICAConnection.IsUsernameNull, Nothing, ICAConnection.Username)
            ' A published application's password is keyed by PublishedApplication and a server
            ' connection's by Server; a password inherited from a folder always uses the folder
            ' Name.
            If Not ICAConnection.IsPasswordNull() AndAlso ICAConnection.Password.Length > 0 Then
                If ICAConnection.IsPublishedApp Then
                    connPassword = Decrypt(ICAConnection.Password, ICAConnection.PublishedApplication)
                Else
                    connPassword = Decrypt(ICAConnection.Password, ICAConnection.Server)
                End If
            Else
                connPassword = ""
            End If
            connDomain = If(ICAConnection.IsDomainNull, Nothing, ICAConnection.Domain)
        End If
        ConnectionProperties.Name = ICAConnection.Name
        ConnectionProperties.isPublishedApp = ICAConnection.IsPublishedApp
        ' Only the fields for the chosen mode are written. The others keep whatever the caller's
        ' structure held, since it is passed ByRef.
        If ConnectionProperties.isPublishedApp Then
            ConnectionProperties.PublishedApplication = ICAConnection.PublishedApplication
            ConnectionProperties.httpBrowserAddress = ICAConnection.httpBrowserAddress
            ConnectionProperties.tcpBrowserAddress = ICAConnection.tcpBrowserAddress
            ConnectionProperties.BrowserProtocol = BrowserProtocol.BrowserProtocol
        Else
            ConnectionProperties.Server = ICAConnection.Server
            ConnectionProperties.Port = ICAConnection.Port
        End If
        ConnectionProperties.folderID = connFolderID
        ConnectionProperties.Username = connUsername
        ConnectionProperties.Domain = connDomain
        ConnectionProperties.Password = connPassword
        ConnectionProperties.inheritCredentials = inheritCredentials
        ' ColourDepth and Sound receive mode values from the lookup rows, while Resolution
        ' receives the lookup ID, matching ICAWinType.
        ConnectionProperties.ColourDepth = ColourDepth.Value
        ConnectionProperties.Resolution = ICAConnection.ID_ICAResolution
        ConnectionProperties.Width = Resolution.Width
        ConnectionProperties.Height = Resolution.Height
        ConnectionProperties.Sound = Sound.SoundQualityMode
        ConnectionProperties.fitSessionToWindow = ICAConnection.fitSessionToWindow
    End Sub

    ''' <summary>
    ''' Only the password is inherited from a folder, because VNC rows carry no username or domain.
    ''' The computed inheritCredentials flag is not written to the structure, so that field keeps
    ''' the caller's value.
    ''' </summary>
    Friend Sub LoadVNCConnectionProperties(ByRef ConnectionProperties As VNCConnectionOptions)
        Dim ConnID As String = ConnectionProperties.connectionID
        Dim connPassword As String
        Dim item As dataConnections.VNCConnectionsRow = connectionsDB.Tables("VNCConnections").Select("ID_VNCConnections = " & ConnID)(0)
        Dim inheritCredentials As Boolean = item.inheritCredentials
        Dim connFolderID As Integer = If(item.IsID_FolderNull, 0, item.ID_Folder)
        If connFolderID = 0 Then inheritCredentials = False
        If inheritCredentials Then
            Dim FolderRow As dataConnections.FolderRow = connectionsDB.Tables("Folder").Select("ID_Folder = " & connFolderID)(0)
            connPassword = If(FolderRow.IsPasswordNull() OrElse FolderRow.Password.Length <= 0, String.Empty, Decrypt(FolderRow.Password, FolderRow.Name))
        Else
            connPassword = If(item.IsPasswordNull() OrElse item.Password.Length <= 0, String.Empty, Decrypt(item.Password, item.Server))
        End If
        ConnectionProperties.Server = item.Server
        ConnectionProperties.Password = connPassword
        ConnectionProperties.Name = item.Name
        ConnectionProperties.folderID = connFolderID
        ConnectionProperties.Port = item.Port
        ConnectionProperties.ScaleEnable = item.ScaleEnable
        ConnectionProperties.ViewOnly = item.ViewOnly
    End Sub

    ''' <summary>
    ''' Sorted is turned off so the tree keeps insertion order. Names therefore appear
    ''' alphabetically within each parent, with folders first and then RDP, ICA and VNC nodes.
    ''' </summary>
    Friend Sub UpdateConnectionsList(ByRef treeConnections As TreeView)
        Dim MyNode As TreeNode
        treeConnections.Sorted = False
        treeConnections.Nodes.Clear()
        '' Load Folders and build Folder Structure
        BuildFolderStructure(treeConnections)
        '' Load all RDP Connections (add in the one child nodes and tooltip)
        For Each item As dataConnections.RDPConnectionsRow In connectionsDB.Tables("RDPConnections").Select(Nothing, "Name ASC")
            Dim ParentNode As TreeNode
            Dim RDPConnection As New TreeNode
            ' Tag holds the row ID. IDs from the three connection tables can coincide, so the
            ' image indexes 0, 1, 2 and 3 mark RDP, ICA, VNC and folder nodes.
            With RDPConnection
                .Text = item.Name
                .Tag = item.ID_RDPConnections
                If item.inheritCredentials AndAlso item.ID_Folder <> 0 Then
                    Dim Folder As dataConnections.FolderRow = connectionsDB.Tables("Folder").Select("ID_Folder = " & item.ID_Folder)(0)
                    .ToolTipText = item.Server & ":" & item.Port & " - " & Folder.Domain & "\" & Folder.Username
                Else
                    .ToolTipText = item.Server & ":" & item.Port & " - " & item.Domain & "\" & item.Username
                End If
                .ImageIndex = 0
                .SelectedImageIndex = 0
                .StateImageIndex = 0
            End With
            If item.ID_Folder = 0 Then
                treeConnections.Nodes.Add(RDPConnection)
            Else
                ' Find searches every level because of the True argument. If no folder has that
                ' key it returns an empty array, and (0) throws.
                ParentNode = treeConnections.Nodes.Find("Folder" & item.ID_Folder, True)(0)
                ParentNode.Nodes.Add(RDPConnection)
            End If
        Next
        '' Load all ICA connections (add in the one child nodes and tooltip)
        For Each item As dataConnections.ICAConnectionsRow In connectionsDB.Tables("ICAConnections").Select(Nothing, "Name ASC")
            Dim ParentNode As TreeNode
            Dim ICAConnection As New TreeNode
            With ICAConnection
                .Text = item.Name
                .Tag = item.ID_ICAConnections
                ' There are four cases: a published application shows its PublishedApplication in
                ' place of server:port, and credentials come from the folder when they are
                ' inherited and a folder is set.
                If item.IsPublishedApp And item.inheritCredentials And item.ID_Folder <> 0 Then
                    Dim Folder As dataConnections.FolderRow = connectionsDB.Tables("Folder").Select("ID_Folder = " & item.ID_Folder)(0)
                    .ToolTipText = item.PublishedApplication & " - " & Folder.Domain & "\" & Folder.Username
                ElseIf item.IsPublishedApp Then
                    .ToolTipText = item.PublishedApplication & " - " & item.Domain & "\" & item.Username
                ElseIf Not item.IsPublishedApp And item.inheritCredentials And item.ID_Folder <> 0 Then
                    Dim Folder As dataConnections.FolderRow = connectionsDB.Tables("Folder").Select("ID_Folder = " & item.ID_Folder)(0)
                    .ToolTipText = item.Server & ":" & item.Port & " - " & Folder.Domain & "\" & Folder.Username
                Else
                    .ToolTipText = item.Server & ":" & item.Port & " - " & item.Domain & "\" & item.Username
                End If
                .ImageIndex = 1
                .SelectedImageIndex = 1
                .StateImageIndex = 1
            End With
            If item.ID_Folder = 0 Then
                treeConnections.Nodes.Add(ICAConnection)
            Else
                ParentNode = treeConnections.Nodes.Find("Folder" & item.ID_Folder, True)(0)
                ParentNode.Nodes.Add(ICAConnection)
            End If
        Next
        '' Load all VNC connections (add in the one child nodes and tooltip)
        For Each VNCItem As dataConnections.VNCConnectionsRow In connectionsDB.Tables("VNCConnections").Select(Nothing, "Name ASC")
            Dim ParentNode As TreeNode
            Dim VNCConnection As New TreeNode
            With VNCConnection
                .Text = VNCItem.Name
                .Tag = VNCItem.ID_VNCConnections
                ' VNC tooltips show only the address, since these rows keep no username or domain.
                .ToolTipText = VNCItem.Server & ":" & VNCItem.Port
                .ImageIndex = 2
                .SelectedImageIndex = 2
                .StateImageIndex = 2
            End With
            If VNCItem.ID_Folder = 0 Then
                treeConnections.Nodes.Add(VNCConnection)
            Else
                ParentNode = treeConnections.Nodes.Find("Folder" & VNCItem.ID_Folder, True)(0)
                ParentNode.Nodes.Add(VNCConnection)
            End If
        Next
        ' Runs after every child is added, then restores each folder's saved expanded or collapsed
        ' state.
        For Each item As dataConnections.FolderRow In connectionsDB.Tables("Folder").Rows
            MyNode = treeConnections.Nodes.Find("Folder" & item.ID_Folder, True)(0)
            If item.isExpanded Then
                MyNode.Expand()
            Else
                MyNode.Collapse()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Filled by LoadICAConnectionProperties. Server and Port apply to server connections, while
    ''' PublishedApplication and the browser fields apply to published applications.
    ''' </summary>
    Public Structure ICAConnectionProperties
        Dim connectionID As Integer
        Dim folderID As Integer
        Dim Name As String
        Dim isPublishedApp As Boolean
        Dim Server As String
        Dim Port As Integer
        Dim PublishedApplication As String
        Dim BrowserProtocol As String
        Dim httpBrowserAddress As String
        Dim tcpBrowserAddress As String
        Dim inheritCredentials As Boolean
        Dim Username As String
        Dim Password As String
        Dim Domain As String
        Dim Resolution As Integer
        Dim Width As Integer
        Dim Height As Integer
        Dim Sound As Integer
        Dim ColourDepth As Integer
        Dim fitSessionToWindow As Boolean
    End Structure

    ''' <summary>
    ''' Filled by LoadRDPConnectionProperties. Resolution is a lookup ID, while Width, Height, Sound
    ''' and ColourDepth are values read from the lookup rows.
    ''' </summary>
    Public Structure RDPConnectionProperties
        Dim connectionID As Integer
        Dim folderID As Integer
        Dim Name As String
        Dim Server As String
        Dim Port As Integer
        Dim Console As Boolean
        Dim inheritCredentials As Boolean
        Dim Username As String
        Dim Password As String
        Dim Domain As String
        Dim Resolution As Integer
        Dim Width As Integer
        Dim Height As Integer
        Dim Sound As Integer
        Dim ColourDepth As Integer
        Dim SmartSizing As Boolean
        Dim LocalDrives As Boolean
        Dim LocalPrinters As Boolean
        Dim Clipboard As Boolean
        Dim ReconnectOnDrop As Boolean
        Dim DisableCursorShadow As Boolean
        Dim DisableCursorBlinking As Boolean
        Dim DisableWindowDrag As Boolean
        Dim DisableMenuAnimation As Boolean
        Dim DisableThemes As Boolean
        Dim DisableWallpaper As Boolean
    End Structure

    ''' <summary>
    ''' Filled by LoadVNCConnectionProperties; unlike the other two structures, Port is a Long.
    ''' </summary>
    Structure VNCConnectionOptions
        Dim connectionID As Integer
        Dim folderID As Integer
        Dim Name As String
        Dim Server As String
        Dim Port As Long
        Dim Password As String
        Dim inheritCredentials As Boolean
        Dim ScaleEnable As Boolean
        Dim ViewOnly As Boolean
    End Structure

    ''' <summary>
    ''' Adds folders depth-first: each call adds the children of ParentID by name and then recurses
    ''' into each one. A folder whose parent chain never reaches 0 is never selected.
    ''' </summary>
    Private Sub BuildFolderStructure(ByRef treeconnections As TreeView, Optional ByVal ParentID As Integer = 0)
        For Each item As dataConnections.FolderRow In connectionsDB.Tables("Folder").Select("ID_Parent = " & ParentID, "Name ASC")
            Dim fld As New TreeNode
            Dim ParentFld As TreeNode
            fld.Text = item.Name
            fld.Tag = item.ID_Folder
            ' The node key, for example "Folder7" for folder 7, is what every Find in this module
            ' looks up.
            fld.Name = "Folder" & fld.Tag
            fld.ImageIndex = 3
            fld.SelectedImageIndex = 3
            ' Parent 0 means top level. Otherwise the parent node was added just before the
            ' recursion that reached this folder, so Find succeeds.
            If item.ID_Parent = 0 Then
                treeconnections.Nodes.Add(fld)
            Else
                ParentFld = treeconnections.Nodes.Find("Folder" & item.ID_Parent, True)(0)
                ParentFld.Nodes.Add(fld)
            End If
            BuildFolderStructure(treeconnections, item.ID_Folder)
        Next
    End Sub


    Public Enum ICAWinType
        Res640x480 = 1
        Res800x600 = 2
        Res1024x768 = 3
        Res1280x1024 = 4
        Custom = 5
        Percent = 6
        Client = 7
        FullScreen = 8
        Seamless = 9
    End Enum

    ''' <summary>
    ''' Pushes input through the given transform via a CryptoStream over a memory buffer and returns
    ''' the output bytes, or Nothing if the write or the final block fails.
    ''' </summary>
    Friend Function Transform(ByVal input() As Byte, ByVal CryptoTransform As ICryptoTransform) As Byte()
        '' Create the necessary streams
        Dim memStream As MemoryStream = New MemoryStream
        Dim cryptStream As CryptoStream = New CryptoStream(memStream, CryptoTransform, CryptoStreamMode.Write)

        '' Transform the bytes as requested
        Try
            cryptStream.Write(input, 0, input.Length)
            ' FlushFinalBlock processes the last block; without it the final block's output would
            ' be missing from memStream.
            cryptStream.FlushFinalBlock()
        Catch ex As Exception
            Return Nothing
        End Try

        '' Read the memory stream and convert it back into a byte array
        memStream.Position = 0
        ' An upper bound of Length - 1 gives an array of exactly Length bytes; an empty output
        ' gives result(-1), an empty array.
        Dim result(CInt(memStream.Length - 1)) As Byte
        memStream.Read(result, 0, result.Length)

        '' Close
        memStream.Close()
        cryptStream.Close()

        '' Return result
        Return result
    End Function

    ''' <summary>
    ''' Turns a DBNull into False and converts any other value with CBool.
    ''' </summary>
    Private Function DBtoBoolean(ByVal value As Object) As Boolean
        Return If(value.Equals(DBNull.Value), False, CBool(value))
    End Function
End Module
