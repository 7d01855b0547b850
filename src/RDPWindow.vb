''' <summary>The session window of an RDP connection, shown in a tab of frmMain.</summary>
Public Class RDPWindow

    ' The RDPResolution rows that hold no size of their own.
    Private Const ClientWindow As Integer = 12
    Private Const FullScreen As Integer = 13

    Private connection As RDPConnectionProperties

    Public Sub New(ByVal connectionID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        connection.connectionID = connectionID
        LoadRDPConnectionProperties(connection)
    End Sub

    ''' <summary>Hands the connection's settings to the client and connects.</summary>
    Public Sub Connect()
        With rdpClient
            .Server = connection.Server
            .UserName = connection.Username
            .Domain = connection.Domain
            .ColorDepth = connection.ColourDepth
            .AdvancedSettings7.RDPPort = connection.Port
            .AdvancedSettings7.ClearTextPassword = connection.Password
            .AdvancedSettings7.ConnectToServerConsole = connection.Console
            .AdvancedSettings7.SmartSizing = connection.SmartSizing
            .AdvancedSettings7.RedirectDrives = connection.LocalDrives
            .AdvancedSettings7.RedirectPrinters = connection.LocalPrinters
            .AdvancedSettings7.RedirectClipboard = connection.Clipboard
            .AdvancedSettings7.EnableAutoReconnect = connection.ReconnectOnDrop
            ' The client's performance flags: what the session leaves out to go faster.
            .AdvancedSettings7.PerformanceFlags = If(connection.DisableWallpaper, &H1, 0) Or If(connection.DisableWindowDrag, &H2, 0) Or
                If(connection.DisableMenuAnimation, &H4, 0) Or If(connection.DisableThemes, &H8, 0) Or
                If(connection.DisableCursorShadow, &H20, 0) Or If(connection.DisableCursorBlinking, &H40, 0)
            .SecuredSettings2.AudioRedirectionMode = connection.Sound

            Select Case connection.Resolution
                Case FullScreen
                    .FullScreen = True
                Case ClientWindow
                    .DesktopWidth = ClientSize.Width
                    .DesktopHeight = ClientSize.Height
                Case Else
                    .Dock = DockStyle.None
                    .Size = New Size(connection.Width, connection.Height)
                    .DesktopWidth = connection.Width
                    .DesktopHeight = connection.Height
            End Select

            .Connect()
        End With
    End Sub

End Class
