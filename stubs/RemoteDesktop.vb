' STAND-IN: a plain replacement for a VNC viewer control (VncSharp.RemoteDesktop), which cannot
' be had here. It holds only the members that galrotra's VNCWindow calls, named as the real
' control names them, and on Connect paints what it was handed instead of connecting.
Namespace VncSharp

    Public Delegate Function AuthenticateDelegate() As String

    Public Class RemoteDesktop
        Inherits ClientStandIns.SessionStandIn

        Private host As String
        Private viewOnly, scaled As Boolean

        Public Property VncPort As Integer
        Public Property GetPassword As AuthenticateDelegate

        Public Sub Connect(ByVal host As String, ByVal viewOnly As Boolean, ByVal scaled As Boolean)
            Me.host = host
            Me.viewOnly = viewOnly
            Me.scaled = scaled
            ShowSession()
        End Sub

        Protected Overrides Function Describe() As IEnumerable(Of String)
            Return {"VNC session to " & host & ":" & VncPort,
                    "Password " & Given(If(GetPassword Is Nothing, Nothing, GetPassword.Invoke())),
                    "View only " & OnOff(viewOnly) & ", scaling " & OnOff(scaled)}
        End Function

    End Class

End Namespace
