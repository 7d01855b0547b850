<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmICAConnection
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmICAConnection))
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblHeader = New System.Windows.Forms.Label
        Me.lblServer = New System.Windows.Forms.Label
        Me.txtServerName = New System.Windows.Forms.TextBox
        Me.ConnectionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataConnections = New galrotra.dataConnections
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtDomain = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.chkStorePassword = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkFitSessionToWindow = New System.Windows.Forms.CheckBox
        Me.lstSound = New System.Windows.Forms.ComboBox
        Me.SoundBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lstResolution = New System.Windows.Forms.ComboBox
        Me.ResolutionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lstColourDepth = New System.Windows.Forms.ComboBox
        Me.ColourDepthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtICAPort = New System.Windows.Forms.TextBox
        Me.lblICAPort = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkInheritCredentials = New System.Windows.Forms.CheckBox
        Me.txtTCPBrowser = New System.Windows.Forms.TextBox
        Me.txtHTTPBrowser = New System.Windows.Forms.TextBox
        Me.lblBrowserAddress = New System.Windows.Forms.Label
        Me.lstApplication = New System.Windows.Forms.ComboBox
        Me.lblApplication = New System.Windows.Forms.Label
        Me.cmdGetApplications = New System.Windows.Forms.Button
        Me.radServer = New System.Windows.Forms.RadioButton
        Me.radPublishedApp = New System.Windows.Forms.RadioButton
        Me.lstProtocol = New System.Windows.Forms.ComboBox
        Me.BrowserProtocolBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblProtocol = New System.Windows.Forms.Label
        Me.pnlHeader.SuspendLayout()
        CType(Me.ConnectionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataConnections, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SoundBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResolutionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColourDepthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrowserProtocolBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlHeader
        '
        Me.pnlHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pnlHeader.Controls.Add(Me.lblHeader)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Location = New System.Drawing.Point(0, 0)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Padding = New System.Windows.Forms.Padding(5)
        Me.pnlHeader.Size = New System.Drawing.Size(479, 52)
        Me.pnlHeader.TabIndex = 0
        '
        'lblHeader
        '
        Me.lblHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHeader.Font = New System.Drawing.Font("Trebuchet MS", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(5, 5)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Padding = New System.Windows.Forms.Padding(5)
        Me.lblHeader.Size = New System.Drawing.Size(469, 42)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Connection Manager"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblServer
        '
        Me.lblServer.AutoSize = True
        Me.lblServer.Enabled = False
        Me.lblServer.Location = New System.Drawing.Point(12, 121)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(103, 13)
        Me.lblServer.TabIndex = 1
        Me.lblServer.Text = "Server / IP Address:"
        '
        'txtServerName
        '
        Me.txtServerName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Server", True))
        Me.txtServerName.Enabled = False
        Me.txtServerName.Location = New System.Drawing.Point(150, 118)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(140, 20)
        Me.txtServerName.TabIndex = 1
        '
        'ConnectionsBindingSource
        '
        Me.ConnectionsBindingSource.DataSource = Me.DataConnections
        Me.ConnectionsBindingSource.Position = 0
        '
        'DataConnections
        '
        Me.DataConnections.DataSetName = "dataConnections"
        Me.DataConnections.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 269)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Username:"
        '
        'txtUsername
        '
        Me.txtUsername.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Username", True))
        Me.txtUsername.Location = New System.Drawing.Point(150, 266)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(140, 20)
        Me.txtUsername.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 295)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Domain:"
        '
        'txtDomain
        '
        Me.txtDomain.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Domain", True))
        Me.txtDomain.Location = New System.Drawing.Point(150, 292)
        Me.txtDomain.Name = "txtDomain"
        Me.txtDomain.Size = New System.Drawing.Size(140, 20)
        Me.txtDomain.TabIndex = 6
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(150, 318)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(140, 20)
        Me.txtPassword.TabIndex = 7
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 321)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Password:"
        '
        'chkStorePassword
        '
        Me.chkStorePassword.AutoSize = True
        Me.chkStorePassword.Checked = True
        Me.chkStorePassword.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStorePassword.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "savePassword", True))
        Me.chkStorePassword.Location = New System.Drawing.Point(321, 320)
        Me.chkStorePassword.Name = "chkStorePassword"
        Me.chkStorePassword.Size = New System.Drawing.Size(131, 17)
        Me.chkStorePassword.TabIndex = 8
        Me.chkStorePassword.Text = "Remember password?"
        Me.chkStorePassword.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkFitSessionToWindow)
        Me.GroupBox1.Controls.Add(Me.lstSound)
        Me.GroupBox1.Controls.Add(Me.lstResolution)
        Me.GroupBox1.Controls.Add(Me.lstColourDepth)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 344)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(451, 111)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Options"
        '
        'chkFitSessionToWindow
        '
        Me.chkFitSessionToWindow.Checked = True
        Me.chkFitSessionToWindow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFitSessionToWindow.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "fitSessionToWindow", True))
        Me.chkFitSessionToWindow.Location = New System.Drawing.Point(306, 40)
        Me.chkFitSessionToWindow.Name = "chkFitSessionToWindow"
        Me.chkFitSessionToWindow.Size = New System.Drawing.Size(132, 41)
        Me.chkFitSessionToWindow.TabIndex = 10
        Me.chkFitSessionToWindow.Text = "Fit session to client window on resize"
        Me.chkFitSessionToWindow.UseVisualStyleBackColor = True
        '
        'lstSound
        '
        Me.lstSound.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ConnectionsBindingSource, "ID_ICASoundQuality", True))
        Me.lstSound.DataSource = Me.SoundBindingSource
        Me.lstSound.DisplayMember = "ICASoundQuality"
        Me.lstSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSound.FormattingEnabled = True
        Me.lstSound.Location = New System.Drawing.Point(135, 77)
        Me.lstSound.Name = "lstSound"
        Me.lstSound.Size = New System.Drawing.Size(140, 21)
        Me.lstSound.TabIndex = 3
        Me.lstSound.ValueMember = "ID_ICASoundQuality"
        '
        'SoundBindingSource
        '
        Me.SoundBindingSource.DataSource = Me.DataConnections
        Me.SoundBindingSource.Position = 0
        '
        'lstResolution
        '
        Me.lstResolution.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ConnectionsBindingSource, "ID_ICAResolution", True))
        Me.lstResolution.DataSource = Me.ResolutionBindingSource
        Me.lstResolution.DisplayMember = "Name"
        Me.lstResolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstResolution.FormattingEnabled = True
        Me.lstResolution.Location = New System.Drawing.Point(135, 50)
        Me.lstResolution.Name = "lstResolution"
        Me.lstResolution.Size = New System.Drawing.Size(140, 21)
        Me.lstResolution.TabIndex = 1
        Me.lstResolution.ValueMember = "ID_ICAResolution"
        '
        'ResolutionBindingSource
        '
        Me.ResolutionBindingSource.DataSource = Me.DataConnections
        Me.ResolutionBindingSource.Position = 0
        '
        'lstColourDepth
        '
        Me.lstColourDepth.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ConnectionsBindingSource, "ID_ICAColourDepth", True))
        Me.lstColourDepth.DataSource = Me.ColourDepthBindingSource
        Me.lstColourDepth.DisplayMember = "Name"
        Me.lstColourDepth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstColourDepth.FormattingEnabled = True
        Me.lstColourDepth.Location = New System.Drawing.Point(135, 23)
        Me.lstColourDepth.Name = "lstColourDepth"
        Me.lstColourDepth.Size = New System.Drawing.Size(140, 21)
        Me.lstColourDepth.TabIndex = 0
        Me.lstColourDepth.ValueMember = "ID_ICAColourDepth"
        '
        'ColourDepthBindingSource
        '
        Me.ColourDepthBindingSource.DataSource = Me.DataConnections
        Me.ColourDepthBindingSource.Position = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Sounds:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Initial resolution:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Colour depth:"
        '
        'txtICAPort
        '
        Me.txtICAPort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Port", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "1494"))
        Me.txtICAPort.Enabled = False
        Me.txtICAPort.Location = New System.Drawing.Point(150, 144)
        Me.txtICAPort.Name = "txtICAPort"
        Me.txtICAPort.Size = New System.Drawing.Size(76, 20)
        Me.txtICAPort.TabIndex = 2
        Me.txtICAPort.Text = "1494"
        '
        'lblICAPort
        '
        Me.lblICAPort.AutoSize = True
        Me.lblICAPort.Enabled = False
        Me.lblICAPort.Location = New System.Drawing.Point(12, 147)
        Me.lblICAPort.Name = "lblICAPort"
        Me.lblICAPort.Size = New System.Drawing.Size(49, 13)
        Me.lblICAPort.TabIndex = 12
        Me.lblICAPort.Text = "ICA Port:"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdOK.Location = New System.Drawing.Point(391, 465)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 9
        Me.cmdOK.Text = "Add new"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(310, 465)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 10
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Name", True))
        Me.txtName.Location = New System.Drawing.Point(150, 63)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(140, 20)
        Me.txtName.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 66)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Name:"
        '
        'chkInheritCredentials
        '
        Me.chkInheritCredentials.AutoSize = True
        Me.chkInheritCredentials.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "inheritCredentials", True))
        Me.chkInheritCredentials.Location = New System.Drawing.Point(321, 268)
        Me.chkInheritCredentials.Name = "chkInheritCredentials"
        Me.chkInheritCredentials.Size = New System.Drawing.Size(115, 17)
        Me.chkInheritCredentials.TabIndex = 5
        Me.chkInheritCredentials.Text = "Inherit credentials?"
        Me.chkInheritCredentials.UseVisualStyleBackColor = True
        '
        'txtTCPBrowser
        '
        Me.txtTCPBrowser.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "tcpBrowserAddress", True))
        Me.txtTCPBrowser.Enabled = False
        Me.txtTCPBrowser.Location = New System.Drawing.Point(150, 204)
        Me.txtTCPBrowser.Name = "txtTCPBrowser"
        Me.txtTCPBrowser.Size = New System.Drawing.Size(286, 20)
        Me.txtTCPBrowser.TabIndex = 13
        '
        'txtHTTPBrowser
        '
        Me.txtHTTPBrowser.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "httpBrowserAddress", True))
        Me.txtHTTPBrowser.Location = New System.Drawing.Point(150, 204)
        Me.txtHTTPBrowser.Name = "txtHTTPBrowser"
        Me.txtHTTPBrowser.Size = New System.Drawing.Size(140, 20)
        Me.txtHTTPBrowser.TabIndex = 14
        '
        'lblBrowserAddress
        '
        Me.lblBrowserAddress.AutoSize = True
        Me.lblBrowserAddress.Enabled = False
        Me.lblBrowserAddress.Location = New System.Drawing.Point(12, 207)
        Me.lblBrowserAddress.Name = "lblBrowserAddress"
        Me.lblBrowserAddress.Size = New System.Drawing.Size(89, 13)
        Me.lblBrowserAddress.TabIndex = 16
        Me.lblBrowserAddress.Text = "Browser Address:"
        '
        'lstApplication
        '
        Me.lstApplication.DataBindings.Add(New System.Windows.Forms.Binding("SelectedItem", Me.ConnectionsBindingSource, "PublishedApplication", True))
        Me.lstApplication.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstApplication.Enabled = False
        Me.lstApplication.FormattingEnabled = True
        Me.lstApplication.Location = New System.Drawing.Point(150, 230)
        Me.lstApplication.Name = "lstApplication"
        Me.lstApplication.Size = New System.Drawing.Size(286, 21)
        Me.lstApplication.TabIndex = 17
        '
        'lblApplication
        '
        Me.lblApplication.AutoSize = True
        Me.lblApplication.Enabled = False
        Me.lblApplication.Location = New System.Drawing.Point(12, 233)
        Me.lblApplication.Name = "lblApplication"
        Me.lblApplication.Size = New System.Drawing.Size(62, 13)
        Me.lblApplication.TabIndex = 16
        Me.lblApplication.Text = "Application:"
        '
        'cmdGetApplications
        '
        Me.cmdGetApplications.Enabled = False
        Me.cmdGetApplications.Location = New System.Drawing.Point(321, 175)
        Me.cmdGetApplications.Name = "cmdGetApplications"
        Me.cmdGetApplications.Size = New System.Drawing.Size(115, 23)
        Me.cmdGetApplications.TabIndex = 18
        Me.cmdGetApplications.Text = "Get Applications"
        Me.cmdGetApplications.UseVisualStyleBackColor = True
        '
        'radServer
        '
        Me.radServer.AutoSize = True
        Me.radServer.Checked = True
        Me.radServer.Location = New System.Drawing.Point(150, 89)
        Me.radServer.Name = "radServer"
        Me.radServer.Size = New System.Drawing.Size(56, 17)
        Me.radServer.TabIndex = 19
        Me.radServer.TabStop = True
        Me.radServer.Text = "Server"
        Me.radServer.UseVisualStyleBackColor = True
        '
        'radPublishedApp
        '
        Me.radPublishedApp.AutoSize = True
        Me.radPublishedApp.Location = New System.Drawing.Point(212, 89)
        Me.radPublishedApp.Name = "radPublishedApp"
        Me.radPublishedApp.Size = New System.Drawing.Size(126, 17)
        Me.radPublishedApp.TabIndex = 19
        Me.radPublishedApp.Text = "Published Application"
        Me.radPublishedApp.UseVisualStyleBackColor = True
        '
        'lstProtocol
        '
        Me.lstProtocol.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ConnectionsBindingSource, "ID_BrowserProtocol", True))
        Me.lstProtocol.DataSource = Me.BrowserProtocolBindingSource
        Me.lstProtocol.DisplayMember = "Name"
        Me.lstProtocol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstProtocol.Enabled = False
        Me.lstProtocol.FormattingEnabled = True
        Me.lstProtocol.Location = New System.Drawing.Point(150, 177)
        Me.lstProtocol.Name = "lstProtocol"
        Me.lstProtocol.Size = New System.Drawing.Size(140, 21)
        Me.lstProtocol.TabIndex = 20
        Me.lstProtocol.ValueMember = "ID_BrowserProtocol"
        '
        'BrowserProtocolBindingSource
        '
        Me.BrowserProtocolBindingSource.DataSource = Me.DataConnections
        Me.BrowserProtocolBindingSource.Position = 0
        '
        'lblProtocol
        '
        Me.lblProtocol.AutoSize = True
        Me.lblProtocol.Enabled = False
        Me.lblProtocol.Location = New System.Drawing.Point(12, 180)
        Me.lblProtocol.Name = "lblProtocol"
        Me.lblProtocol.Size = New System.Drawing.Size(49, 13)
        Me.lblProtocol.TabIndex = 12
        Me.lblProtocol.Text = "Protocol:"
        '
        'frmICAConnection
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(479, 492)
        Me.Controls.Add(Me.lstProtocol)
        Me.Controls.Add(Me.radPublishedApp)
        Me.Controls.Add(Me.radServer)
        Me.Controls.Add(Me.cmdGetApplications)
        Me.Controls.Add(Me.txtTCPBrowser)
        Me.Controls.Add(Me.lstApplication)
        Me.Controls.Add(Me.txtHTTPBrowser)
        Me.Controls.Add(Me.chkInheritCredentials)
        Me.Controls.Add(Me.lblApplication)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.lblBrowserAddress)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblProtocol)
        Me.Controls.Add(Me.lblICAPort)
        Me.Controls.Add(Me.txtICAPort)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chkStorePassword)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtDomain)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtUsername)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtServerName)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblServer)
        Me.Controls.Add(Me.pnlHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmICAConnection"
        Me.ShowInTaskbar = False
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.ConnectionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataConnections, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SoundBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResolutionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColourDepthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrowserProtocolBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDomain As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkStorePassword As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtICAPort As System.Windows.Forms.TextBox
    Friend WithEvents lblICAPort As System.Windows.Forms.Label
    Friend WithEvents lstColourDepth As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lstResolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lstSound As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkInheritCredentials As System.Windows.Forms.CheckBox
    Friend WithEvents ConnectionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ResolutionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ColourDepthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SoundBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataConnections As galrotra.dataConnections
    Friend WithEvents txtTCPBrowser As System.Windows.Forms.TextBox
    Friend WithEvents txtHTTPBrowser As System.Windows.Forms.TextBox
    Friend WithEvents lblBrowserAddress As System.Windows.Forms.Label
    Friend WithEvents lstApplication As System.Windows.Forms.ComboBox
    Friend WithEvents lblApplication As System.Windows.Forms.Label
    Friend WithEvents cmdGetApplications As System.Windows.Forms.Button
    Friend WithEvents radServer As System.Windows.Forms.RadioButton
    Friend WithEvents radPublishedApp As System.Windows.Forms.RadioButton
    Friend WithEvents lstProtocol As System.Windows.Forms.ComboBox
    Friend WithEvents BrowserProtocolBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblProtocol As System.Windows.Forms.Label
    Friend WithEvents chkFitSessionToWindow As System.Windows.Forms.CheckBox
End Class
