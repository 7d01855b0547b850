' STAND-IN: a plain replacement for the ICA client's ActiveX control (AxWFICALib.AxICAClient),
' which cannot be had here. It holds only the members that galrotra calls. As the ICA browser it
' answers EnumerateApplications from the text file that the environment variable ICA_BROWSER_FILE
' names: one published application a line, written "browser address<TAB>application name". On
' Connect it paints what it was handed instead of connecting.
Namespace AxWFICALib

    Public Class AxICAClient
        Inherits ClientStandIns.SessionStandIn

        Private ReadOnly enumerations As New List(Of List(Of String))

        Public Property TransportDriver As String
        Public Property TCPBrowserAddress As String
        Public Property LocTCPBrowserAddress As String
        Public Property HttpBrowserAddress As String
        Public Property LocHTTPBrowserAddress As String
        Public Property BrowserProtocol As String
        Public Property Address As String
        Public Property InitialProgram As String
        Public Property ICAPortNumber As Integer
        Public Property Username As String
        Public Property Domain As String
        Public Property Password As String
        Public Property DesiredHRes As Integer
        Public Property DesiredVRes As Integer
        Public Property DesiredColor As Integer
        Public Property ClientAudio As Boolean
        Public Property AudioBandwidthLimit As Integer
        Public Property TWIMode As Boolean

        Private fullScreen, scaledToFit As Boolean

        Public Sub FullScreenWindow()
            fullScreen = True
        End Sub

        Public Sub ScaleToFit()
            scaledToFit = True
        End Sub

        Public Sub Connect()
            ShowSession()
        End Sub

        Protected Overrides Function Describe() As IEnumerable(Of String)
            Dim target As String
            If InitialProgram IsNot Nothing AndAlso InitialProgram.StartsWith("#") Then
                target = "published application " & InitialProgram.Substring(1) & " from browser " &
                         If(BrowserProtocol = "HTTPonTCP", HttpBrowserAddress, TCPBrowserAddress) & " (" & BrowserProtocol & ")"
            Else
                target = Address & ":" & ICAPortNumber
            End If
            Return {"ICA session to " & target,
                    "User: " & Domain & "\" & Username & ", password " & Given(Password),
                    "Size: " & If(TWIMode, "seamless", If(fullScreen, "full screen", DesiredHRes & " x " & DesiredVRes)) & If(scaledToFit, ", scaled to fit", ""),
                    "Colour: " & {"", "16 colours", "256 colours", "", "high colour", "", "", "", "true colour"}(DesiredColor),
                    "Sound: " & If(ClientAudio, {"high", "medium", "low"}(AudioBandwidthLimit) & " quality", "none")}
        End Function

        ''' <summary>
        ''' Lists the applications that the browser set for the chosen protocol publishes, and
        ''' returns the handle of that list.
        ''' </summary>
        Public Function EnumerateApplications() As Integer
            Dim address As String = Nothing
            Select Case BrowserProtocol
                Case "UDP"
                    address = TCPBrowserAddress
                Case "HTTPonTCP"
                    address = HttpBrowserAddress
            End Select

            Dim names As New List(Of String)
            Dim browserFile As String = Environment.GetEnvironmentVariable("ICA_BROWSER_FILE")
            If address <> "" AndAlso browserFile <> "" AndAlso IO.File.Exists(browserFile) Then
                For Each line As String In IO.File.ReadAllLines(browserFile)
                    Dim fields As String() = line.Split(ControlChars.Tab)
                    If fields.Length = 2 AndAlso String.Equals(fields(0).Trim(), address.Trim(), StringComparison.OrdinalIgnoreCase) Then
                        names.Add(fields(1).Trim())
                    End If
                Next
            End If
            enumerations.Add(names)
            Return enumerations.Count - 1
        End Function

        Public Function GetEnumNameCount(ByVal enumHandle As Integer) As Integer
            Return enumerations(enumHandle).Count
        End Function

        ''' <summary>Throws ArgumentOutOfRangeException for an index outside the list.</summary>
        Public Function GetEnumNameByIndex(ByVal enumHandle As Integer, ByVal index As Integer) As String
            Return enumerations(enumHandle)(index)
        End Function

    End Class

End Namespace
