''' <summary>
''' Saves and restores a window's normal location, size and maximized state, and reports the result
''' of a single ping to a host. FormState is filled from a live form by UpdateValues or from XML by
''' its string constructor, written back to a form with UpdateForm, and turned into XML by
''' Serialize, whose element names the string constructor reads back. PingHost does all its work in
''' its constructor: it sends one ping synchronously and stores the outcome in Result, turning the
''' status into readable text through PingStatusLookup.
''' </summary>
Public Class FormState
    Private _location As Point
    Public Property Location() As Point
        Get
            Return _location
        End Get
        Set(ByVal value As Point)
            _location = value
        End Set
    End Property

    Private _size As Size
    Public Property Size() As Size
        Get
            Return _size
        End Get
        Set(ByVal value As Size)
            _size = value
        End Set
    End Property

    Private _windowState As FormWindowState
    Public Property WindowState() As FormWindowState
        Get
            Return _windowState
        End Get
        Set(ByVal value As FormWindowState)
            _windowState = value
        End Set
    End Property

    ''' <summary>
    ''' True only when the string constructor gets an empty string. The other properties then keep
    ''' their defaults (location 0,0, zero size, Normal), so callers check this before UpdateForm.
    ''' Being read-only, it is not written by XmlSerializer.
    ''' </summary>
    Private _LoadDefault As Boolean = False
    Public ReadOnly Property LoadDefault() As Boolean
        Get
            Return _LoadDefault
        End Get
    End Property

    Private Sub New()

    End Sub

    Public Sub New(ByVal _form As Form)
        UpdateValues(_form)
    End Sub

    Public Sub New(ByVal _serializedFormState As String)
        ' With VB string comparison, a Nothing string also equals String.Empty here, so a missing
        ' setting loads defaults too.
        If _serializedFormState = String.Empty Then
            _LoadDefault = True
        Else
            ' Expects the shape that Serialize writes: a FormState root holding Location with X
            ' and Y, Size with Width and Height, and WindowState. A missing element throws
            ' NullReferenceException, and non-numeric text throws FormatException from
            ' Integer.Parse.
            Dim _xmlDoc As New Xml.XmlDocument
            _xmlDoc.LoadXml(_serializedFormState)
            Dim _xmlFormState As Xml.XmlNode = _xmlDoc("FormState")
            Dim _xmlLocation As Xml.XmlNode = _xmlFormState("Location")
            Dim _xmlSize As Xml.XmlNode = _xmlFormState("Size")
            Dim _xmlWindowState As Xml.XmlNode = _xmlFormState("WindowState")
            Select Case _xmlWindowState.InnerText
                Case "Normal"
                    WindowState = FormWindowState.Normal
                    Size = New Size(Integer.Parse(_xmlSize("Width").InnerText), Integer.Parse(_xmlSize("Height").InnerText))
                    Location = New Point(Integer.Parse(_xmlLocation("X").InnerText), Integer.Parse(_xmlLocation("Y").InnerText))
                ' For a maximized window, the stored size and location are its restore bounds, and
                ' WindowState is set last. Any text other than Normal or Maximized, such as
                ' Minimized, is treated as Normal.
                Case "Maximized"
                    Size = New Size(Integer.Parse(_xmlSize("Width").InnerText), Integer.Parse(_xmlSize("Height").InnerText))
                    Location = New Point(Integer.Parse(_xmlLocation("X").InnerText), Integer.Parse(_xmlLocation("Y").InnerText))
                    WindowState = FormWindowState.Maximized
                Case Else
                    WindowState = FormWindowState.Normal
                    Size = New Size(Integer.Parse(_xmlSize("Width").InnerText), Integer.Parse(_xmlSize("Height").InnerText))
                    Location = New Point(Integer.Parse(_xmlLocation("X").InnerText), Integer.Parse(_xmlLocation("Y").InnerText))
            End Select
        End If
    End Sub

    ''' <summary>
    ''' A minimized form changes nothing, so the last normal or maximized values are kept. When the
    ''' form is maximized, RestoreBounds is read so that the saved size is the one to return to, not
    ''' the full-screen one.
    ''' </summary>
    Public Sub UpdateValues(ByRef _form As Form)
        Select Case _form.WindowState
            Case FormWindowState.Minimized
            Case Else
                If _form.WindowState = FormWindowState.Normal Then
                    Me.Location = _form.Location
                    Me.Size = _form.Size
                Else
                    Me.Size = _form.RestoreBounds.Size
                    Me.Location = _form.RestoreBounds.Location
                End If
                WindowState = _form.WindowState
        End Select
    End Sub

    Public Sub UpdateForm(ByRef _form As Form)
        ' The normal size and place are set first, so that a maximized window restores to them.
        _form.Size = Me.Size
        _form.Location = Me.Location
        _form.WindowState = Me.WindowState
    End Sub

    ''' <summary>
    ''' XmlSerializer writes the public read-write properties: Location as X/Y, Size as
    ''' Width/Height, and WindowState as its enum name. Renaming any of them breaks reading of
    ''' strings saved earlier. The bytes are decoded as UTF-8, the StreamWriter's default encoding.
    ''' </summary>
    Public Function Serialize() As String
        Using _memStream As New IO.MemoryStream
            Using _txtWriter As IO.TextWriter = New IO.StreamWriter(_memStream)
                Dim _xmlSerializer As New Xml.Serialization.XmlSerializer(Me.GetType)
                _xmlSerializer.Serialize(_txtWriter, Me)
                Return System.Text.UTF8Encoding.UTF8.GetString(_memStream.ToArray)
            End Using
        End Using
    End Function
End Class

Public Class PingHost

    ''' <summary>
    ''' Being a structure, Result returns a copy, so change it by assigning a whole new PingResult,
    ''' as the constructor does.
    ''' </summary>
    Public Structure PingResult
        Public Address As String
        Public Status As String
        Public Time As Long
    End Structure

    Private _hostname As String
    Public Property HostName() As String
        Get
            Return _hostname
        End Get
        Set(ByVal value As String)
            _hostname = value
        End Set
    End Property

    Private _result As New PingResult
    Public Property Result() As PingResult
        Get
            Return _result
        End Get
        Set(ByVal value As PingResult)
            _result = value
        End Set
    End Property

    ''' <summary>
    ''' Blocks the caller until a reply arrives or the ping times out. If Send returns Nothing,
    ''' Result keeps its default: Nothing address and status, and time 0.
    ''' </summary>
    Public Sub New(ByVal hostname As String)
        Me.HostName = hostname

        Dim pinger As New System.Net.NetworkInformation.Ping
        Try
            Dim pr As System.Net.NetworkInformation.PingReply = pinger.Send(hostname)
            If pr IsNot Nothing Then
                Dim retVal As New PingResult
                ' The round-trip time in milliseconds, as the reply reports it.
                retVal.Time = pr.RoundtripTime
                retVal.Status = PingStatusLookup(pr.Status)
                If pr.Address Is Nothing Then
                    retVal.Address = Nothing
                Else
                    retVal.Address = pr.Address.ToString
                End If
                Result = retVal
            End If
        Catch ex As Exception
            ' Errors such as an unresolvable host name are reported in Status, using the inner
            ' exception's message when there is one. Address holds the host name as given.
            Me.Result = New PingResult With {.Address = Me.HostName, .Status = If(ex.InnerException IsNot Nothing, ex.InnerException.Message, ex.Message), .Time = 0}
        End Try
        ' Reached on both paths, since the Catch handles every exception.
        pinger.Dispose()
    End Sub

    ''' <summary>
    ''' Turns IPStatus values into display text; any value without a case gets a generic message.
    ''' </summary>
    Private Function PingStatusLookup(ByVal s As System.Net.NetworkInformation.IPStatus) As String
        Select Case s
            Case System.Net.NetworkInformation.IPStatus.BadDestination
                Return "Bad Destination"
            Case System.Net.NetworkInformation.IPStatus.BadHeader
                Return "Bad Header"
            Case System.Net.NetworkInformation.IPStatus.BadOption
                Return "Bad Option"
            Case System.Net.NetworkInformation.IPStatus.BadRoute
                Return "Bad Route"
            Case System.Net.NetworkInformation.IPStatus.DestinationHostUnreachable
                Return "Destination Host Unreachable"
            Case System.Net.NetworkInformation.IPStatus.DestinationNetworkUnreachable
                Return "Destination Network Unreachable"
            Case System.Net.NetworkInformation.IPStatus.DestinationPortUnreachable
                Return "Destination Port Unreachable"
            Case System.Net.NetworkInformation.IPStatus.DestinationProhibited
                Return "Destination Prohibited"
            Case System.Net.NetworkInformation.IPStatus.DestinationProtocolUnreachable
                Return "Destination Protocol Unreachable"
            Case System.Net.NetworkInformation.IPStatus.DestinationScopeMismatch
                Return "Destination Scope Mismatch"
            Case System.Net.NetworkInformation.IPStatus.DestinationUnreachable
                Return "Destination Unreachable"
            Case System.Net.NetworkInformation.IPStatus.HardwareError
                Return "Hardware Error"
            Case System.Net.NetworkInformation.IPStatus.IcmpError
                Return "ICMP Error"
            Case System.Net.NetworkInformation.IPStatus.NoResources
                Return "No Resources"
            Case System.Net.NetworkInformation.IPStatus.PacketTooBig
                Return "Packet Too Big"
            Case System.Net.NetworkInformation.IPStatus.ParameterProblem
                Return "Parameter Problem"
            Case System.Net.NetworkInformation.IPStatus.SourceQuench
                Return "Source Quench"
            Case System.Net.NetworkInformation.IPStatus.Success
                Return "Success"
            Case System.Net.NetworkInformation.IPStatus.TimedOut
                Return "Request Timed Out"
            Case System.Net.NetworkInformation.IPStatus.TimeExceeded
                Return "Time Exceeded"
            Case System.Net.NetworkInformation.IPStatus.TtlExpired
                Return "TTL Expired In Transit"
            Case System.Net.NetworkInformation.IPStatus.TtlReassemblyTimeExceeded
                Return "TTL Reassembly Time Exceeded"
            Case System.Net.NetworkInformation.IPStatus.Unknown
                Return "Unknown Error"
            Case System.Net.NetworkInformation.IPStatus.UnrecognizedNextHeader
                Return "Unrecognised Next Header"
            Case Else
                Return "An unknown error occured"
        End Select
    End Function
End Class
