''' <summary>The session window of a VNC connection, shown in a tab of frmMain.</summary>
Public Class VNCWindow

    Private connection As VNCConnectionOptions

    Public Sub New(ByVal connectionID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        connection.connectionID = connectionID
        LoadVNCConnectionProperties(connection)
    End Sub

    ''' <summary>Hands the connection's settings to the client and connects.</summary>
    Public Sub Connect()
        Dim password As String = connection.Password
        vncClient.VncPort = connection.Port
        vncClient.GetPassword = Function() password
        vncClient.Connect(connection.Server, connection.ViewOnly, connection.ScaleEnable)
    End Sub

End Class
