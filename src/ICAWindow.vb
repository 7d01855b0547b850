''' <summary>The session window of an ICA connection, shown in a tab of frmMain.</summary>
Public Class ICAWindow

    Private connection As ICAConnectionProperties

    Public Sub New(ByVal connectionID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        connection.connectionID = connectionID
        LoadICAConnectionProperties(connection)
    End Sub

    ''' <summary>Hands the connection's settings to the client and connects.</summary>
    Public Sub Connect()
        With icaClient
            .TransportDriver = "TCP/IP"
            If connection.isPublishedApp Then
                .BrowserProtocol = connection.BrowserProtocol
                .TCPBrowserAddress = connection.tcpBrowserAddress
                .HttpBrowserAddress = connection.httpBrowserAddress
                .Address = connection.PublishedApplication
                .InitialProgram = "#" & connection.PublishedApplication
            Else
                .Address = connection.Server
                .ICAPortNumber = connection.Port
            End If
            .Username = connection.Username
            .Domain = connection.Domain
            .Password = connection.Password
            .DesiredColor = connection.ColourDepth
            ' A sound quality of -1 is no sound at all.
            .ClientAudio = connection.Sound >= 0
            If .ClientAudio Then .AudioBandwidthLimit = connection.Sound

            Select Case connection.Resolution
                Case ICAWinType.Res640x480, ICAWinType.Res800x600, ICAWinType.Res1024x768, ICAWinType.Res1280x1024
                    .Dock = DockStyle.None
                    .Size = New Size(connection.Width, connection.Height)
                    .DesiredHRes = connection.Width
                    .DesiredVRes = connection.Height
                Case ICAWinType.FullScreen
                    .FullScreenWindow()
                Case ICAWinType.Seamless
                    .TWIMode = True
                Case Else
                    ' Client window, and Custom and Percentage, whose sizes the data file does not
                    ' hold: the session takes the window's size.
                    .DesiredHRes = ClientSize.Width
                    .DesiredVRes = ClientSize.Height
            End Select
            If connection.fitSessionToWindow Then .ScaleToFit()

            .Connect()
        End With
    End Sub

End Class
