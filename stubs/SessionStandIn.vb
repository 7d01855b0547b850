' STAND-IN: the base of the stand-in client controls in this folder. Once a session is
' "connected" it paints, in its client area, what the program handed to the control. Nothing
' connects out.
Imports System.Drawing

Namespace ClientStandIns

    Public MustInherit Class SessionStandIn
        Inherits Control

        Private sessionLines As String()

        Protected Sub New()
            BackColor = Color.Navy
            ForeColor = Color.White
        End Sub

        ''' <summary>The lines that describe the session, as the control was handed it.</summary>
        Protected MustOverride Function Describe() As IEnumerable(Of String)

        ''' <summary>True once Connect was called.</summary>
        Public ReadOnly Property IsConnected As Boolean
            Get
                Return sessionLines IsNot Nothing
            End Get
        End Property

        ''' <summary>Marks the session connected and paints its description.</summary>
        Protected Sub ShowSession()
            sessionLines = Describe().ToArray()
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If sessionLines Is Nothing Then Return
            Using brush As New SolidBrush(ForeColor)
                Dim y As Single = 8
                For Each line As String In sessionLines
                    e.Graphics.DrawString(line, Font, brush, 8, y)
                    y += Font.Height + 2
                Next
            End Using
        End Sub

        Protected Shared Function OnOff(ByVal value As Boolean) As String
            Return If(value, "on", "off")
        End Function

        Protected Shared Function Given(ByVal password As String) As String
            Return If(String.IsNullOrEmpty(password), "none given", "given")
        End Function

    End Class

End Namespace
