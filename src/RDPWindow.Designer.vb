<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RDPWindow
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rdpClient = New AxMSTSCLib.AxMsRdpClient6NotSafeForScripting()
        Me.SuspendLayout()
        '
        'rdpClient
        '
        Me.rdpClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdpClient.Location = New System.Drawing.Point(0, 0)
        Me.rdpClient.Name = "rdpClient"
        Me.rdpClient.Size = New System.Drawing.Size(640, 480)
        Me.rdpClient.TabIndex = 0
        '
        'RDPWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.rdpClient)
        Me.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Name = "RDPWindow"
        Me.Size = New System.Drawing.Size(640, 480)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rdpClient As AxMSTSCLib.AxMsRdpClient6NotSafeForScripting
End Class
