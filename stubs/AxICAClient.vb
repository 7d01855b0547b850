' STAND-IN: a plain replacement for the ICA client's ActiveX control (AxWFICALib.AxICAClient),
' which cannot be had here. It holds only the members that galrotra calls. As the ICA browser it
' answers EnumerateApplications from the text file that the environment variable ICA_BROWSER_FILE
' names: one published application a line, written "browser address<TAB>application name".
Namespace AxWFICALib

    Public Class AxICAClient
        Inherits Control

        Private ReadOnly enumerations As New List(Of List(Of String))

        Public Property TransportDriver As String
        Public Property TCPBrowserAddress As String
        Public Property LocTCPBrowserAddress As String
        Public Property HttpBrowserAddress As String
        Public Property LocHTTPBrowserAddress As String
        Public Property BrowserProtocol As String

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
