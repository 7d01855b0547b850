' STAND-IN: a plain replacement for the RDP client's ActiveX control
' (AxMSTSCLib.AxMsRdpClient6NotSafeForScripting), which cannot be had here. It holds only the
' members that galrotra's RDPWindow calls, named as the real control names them, and on Connect
' paints what it was handed instead of connecting.
Namespace AxMSTSCLib

    ''' <summary>
    ''' Holds the settings RDPWindow sets. Connect makes Describe turn them into lines, decoding
    ''' PerformanceFlags bits: &amp;H28, for example, lists themes and cursor shadow.
    ''' </summary>
    Public Class AxMsRdpClient6NotSafeForScripting
        Inherits ClientStandIns.SessionStandIn

        Public Property Server As String
        Public Property UserName As String
        Public Property Domain As String
        Public Property DesktopWidth As Integer
        Public Property DesktopHeight As Integer
        Public Property ColorDepth As Integer
        Public Property FullScreen As Boolean
        Public ReadOnly Property AdvancedSettings7 As New AdvancedSettings
        Public ReadOnly Property SecuredSettings2 As New SecuredSettings

        Public Sub Connect()
            ShowSession()
        End Sub

        Protected Overrides Function Describe() As IEnumerable(Of String)
            Dim flags As Integer = AdvancedSettings7.PerformanceFlags
            Dim disabled As New List(Of String)
            For Each flag In {New With {.Bit = &H1, .Name = "wallpaper"}, New With {.Bit = &H2, .Name = "full window drag"},
                              New With {.Bit = &H4, .Name = "menu animations"}, New With {.Bit = &H8, .Name = "themes"},
                              New With {.Bit = &H20, .Name = "cursor shadow"}, New With {.Bit = &H40, .Name = "cursor blinking"}}
                If (flags And flag.Bit) <> 0 Then disabled.Add(flag.Name)
            Next
            Return {"RDP session to " & Server & ":" & AdvancedSettings7.RDPPort & If(AdvancedSettings7.ConnectToServerConsole, " (console)", ""),
                    "User: " & Domain & "\" & UserName & ", password " & Given(AdvancedSettings7.ClearTextPassword),
                    "Size: " & If(FullScreen, "full screen", DesktopWidth & " x " & DesktopHeight) & ", smart sizing " & OnOff(AdvancedSettings7.SmartSizing),
                    "Colour depth: " & ColorDepth & " bits",
                    "Sound: " & {"bring to this computer", "leave at remote computer", "do not play"}(SecuredSettings2.AudioRedirectionMode),
                    "Drives " & OnOff(AdvancedSettings7.RedirectDrives) & ", printers " & OnOff(AdvancedSettings7.RedirectPrinters) &
                        ", clipboard " & OnOff(AdvancedSettings7.RedirectClipboard) & ", reconnect " & OnOff(AdvancedSettings7.EnableAutoReconnect),
                    "Disabled: " & If(disabled.Count = 0, "nothing", String.Join(", ", disabled))}
        End Function

        Public Class AdvancedSettings
            Public Property RDPPort As Integer
            Public Property ClearTextPassword As String
            Public Property SmartSizing As Boolean
            Public Property ConnectToServerConsole As Boolean
            Public Property RedirectDrives As Boolean
            Public Property RedirectPrinters As Boolean
            Public Property RedirectClipboard As Boolean
            Public Property EnableAutoReconnect As Boolean
            Public Property PerformanceFlags As Integer
        End Class

        Public Class SecuredSettings
            Public Property AudioRedirectionMode As Integer
        End Class

    End Class

End Namespace
