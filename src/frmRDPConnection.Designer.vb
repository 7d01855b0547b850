<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRDPConnection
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRDPConnection))
        Me.pnlHeader = New System.Windows.Forms.Panel()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtServerName = New System.Windows.Forms.TextBox()
        Me.ConnectionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataConnections = New galrotra.dataConnections()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtUsername = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDomain = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkStorePassword = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkReconnect = New System.Windows.Forms.CheckBox()
        Me.chkSmartSizing = New System.Windows.Forms.CheckBox()
        Me.lstSound = New System.Windows.Forms.ComboBox()
        Me.SoundBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lstResolution = New System.Windows.Forms.ComboBox()
        Me.ResolutionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lstColourDepth = New System.Windows.Forms.ComboBox()
        Me.ColourDepthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.grpLocalMappings = New System.Windows.Forms.GroupBox()
        Me.chkClipboard = New System.Windows.Forms.CheckBox()
        Me.chkLocalPrinters = New System.Windows.Forms.CheckBox()
        Me.chkLocalDrives = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkInheritCredentials = New System.Windows.Forms.CheckBox()
        Me.chkConsole = New System.Windows.Forms.CheckBox()
        Me.grpPerformanceFlags = New System.Windows.Forms.GroupBox()
        Me.chkDisableAnimation = New System.Windows.Forms.CheckBox()
        Me.chkDisableThemes = New System.Windows.Forms.CheckBox()
        Me.chkDisableWindowDrag = New System.Windows.Forms.CheckBox()
        Me.chkDisableShadow = New System.Windows.Forms.CheckBox()
        Me.chkDisableCursorBlink = New System.Windows.Forms.CheckBox()
        Me.chkDisableWallpaper = New System.Windows.Forms.CheckBox()
        Me.cmdImportRDP = New System.Windows.Forms.Button()
        Me.pnlHeader.SuspendLayout()
        CType(Me.ConnectionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataConnections, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SoundBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResolutionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColourDepthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLocalMappings.SuspendLayout()
        Me.grpPerformanceFlags.SuspendLayout()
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Server / IP Address:"
        '
        'txtServerName
        '
        Me.txtServerName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Server", True))
        Me.txtServerName.Location = New System.Drawing.Point(150, 89)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(140, 20)
        Me.txtServerName.TabIndex = 1
        '
        'ConnectionsBindingSource
        '
        Me.ConnectionsBindingSource.DataMember = "RDPConnections"
        Me.ConnectionsBindingSource.DataSource = Me.DataConnections
        '
        'DataConnections
        '
        Me.DataConnections.DataSetName = "dataConnections"
        Me.DataConnections.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Username:"
        '
        'txtUsername
        '
        Me.txtUsername.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Username", True))
        Me.txtUsername.Location = New System.Drawing.Point(150, 145)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(140, 20)
        Me.txtUsername.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 174)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Domain:"
        '
        'txtDomain
        '
        Me.txtDomain.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Domain", True))
        Me.txtDomain.Location = New System.Drawing.Point(150, 171)
        Me.txtDomain.Name = "txtDomain"
        Me.txtDomain.Size = New System.Drawing.Size(140, 20)
        Me.txtDomain.TabIndex = 6
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(150, 197)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(140, 20)
        Me.txtPassword.TabIndex = 7
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 200)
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
        Me.chkStorePassword.Location = New System.Drawing.Point(321, 199)
        Me.chkStorePassword.Name = "chkStorePassword"
        Me.chkStorePassword.Size = New System.Drawing.Size(131, 17)
        Me.chkStorePassword.TabIndex = 8
        Me.chkStorePassword.Text = "Remember password?"
        Me.chkStorePassword.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkReconnect)
        Me.GroupBox1.Controls.Add(Me.chkSmartSizing)
        Me.GroupBox1.Controls.Add(Me.lstSound)
        Me.GroupBox1.Controls.Add(Me.lstResolution)
        Me.GroupBox1.Controls.Add(Me.lstColourDepth)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 232)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(451, 128)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Options"
        '
        'chkReconnect
        '
        Me.chkReconnect.AutoSize = True
        Me.chkReconnect.Checked = True
        Me.chkReconnect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkReconnect.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "reconnectOnDrop", True))
        Me.chkReconnect.Location = New System.Drawing.Point(135, 104)
        Me.chkReconnect.Name = "chkReconnect"
        Me.chkReconnect.Size = New System.Drawing.Size(167, 17)
        Me.chkReconnect.TabIndex = 4
        Me.chkReconnect.Text = "Reconnect if session dropped"
        Me.chkReconnect.UseVisualStyleBackColor = True
        '
        'chkSmartSizing
        '
        Me.chkSmartSizing.AutoSize = True
        Me.chkSmartSizing.Checked = True
        Me.chkSmartSizing.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSmartSizing.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "useSmartSizing", True))
        Me.chkSmartSizing.Location = New System.Drawing.Point(306, 52)
        Me.chkSmartSizing.Name = "chkSmartSizing"
        Me.chkSmartSizing.Size = New System.Drawing.Size(103, 17)
        Me.chkSmartSizing.TabIndex = 2
        Me.chkSmartSizing.Text = "Use SmartSizing"
        Me.chkSmartSizing.UseVisualStyleBackColor = True
        '
        'lstSound
        '
        Me.lstSound.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ConnectionsBindingSource, "ID_RDPSound", True))
        Me.lstSound.DataSource = Me.SoundBindingSource
        Me.lstSound.DisplayMember = "Name"
        Me.lstSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSound.FormattingEnabled = True
        Me.lstSound.Location = New System.Drawing.Point(135, 77)
        Me.lstSound.Name = "lstSound"
        Me.lstSound.Size = New System.Drawing.Size(269, 21)
        Me.lstSound.TabIndex = 3
        Me.lstSound.ValueMember = "ID_RDPSound"
        '
        'SoundBindingSource
        '
        Me.SoundBindingSource.DataMember = "RDPSound"
        Me.SoundBindingSource.DataSource = Me.DataConnections
        '
        'lstResolution
        '
        Me.lstResolution.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ConnectionsBindingSource, "ID_RDPResolution", True))
        Me.lstResolution.DataSource = Me.ResolutionBindingSource
        Me.lstResolution.DisplayMember = "Name"
        Me.lstResolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstResolution.FormattingEnabled = True
        Me.lstResolution.Location = New System.Drawing.Point(135, 50)
        Me.lstResolution.Name = "lstResolution"
        Me.lstResolution.Size = New System.Drawing.Size(140, 21)
        Me.lstResolution.TabIndex = 1
        Me.lstResolution.ValueMember = "ID_RDPResolution"
        '
        'ResolutionBindingSource
        '
        Me.ResolutionBindingSource.DataMember = "RDPResolution"
        Me.ResolutionBindingSource.DataSource = Me.DataConnections
        '
        'lstColourDepth
        '
        Me.lstColourDepth.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ConnectionsBindingSource, "ID_RDPColourDepth", True))
        Me.lstColourDepth.DataSource = Me.ColourDepthBindingSource
        Me.lstColourDepth.DisplayMember = "Name"
        Me.lstColourDepth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstColourDepth.FormattingEnabled = True
        Me.lstColourDepth.Location = New System.Drawing.Point(135, 23)
        Me.lstColourDepth.Name = "lstColourDepth"
        Me.lstColourDepth.Size = New System.Drawing.Size(140, 21)
        Me.lstColourDepth.TabIndex = 0
        Me.lstColourDepth.ValueMember = "ID_RDPColourDepth"
        '
        'ColourDepthBindingSource
        '
        Me.ColourDepthBindingSource.DataMember = "RDPColourDepth"
        Me.ColourDepthBindingSource.DataSource = Me.DataConnections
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
        'grpLocalMappings
        '
        Me.grpLocalMappings.Controls.Add(Me.chkClipboard)
        Me.grpLocalMappings.Controls.Add(Me.chkLocalPrinters)
        Me.grpLocalMappings.Controls.Add(Me.chkLocalDrives)
        Me.grpLocalMappings.Location = New System.Drawing.Point(15, 366)
        Me.grpLocalMappings.Name = "grpLocalMappings"
        Me.grpLocalMappings.Size = New System.Drawing.Size(451, 48)
        Me.grpLocalMappings.TabIndex = 12
        Me.grpLocalMappings.TabStop = False
        Me.grpLocalMappings.Text = "Local devices and resources"
        '
        'chkClipboard
        '
        Me.chkClipboard.AutoSize = True
        Me.chkClipboard.Checked = True
        Me.chkClipboard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClipboard.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "Clipboard", True))
        Me.chkClipboard.Location = New System.Drawing.Point(334, 22)
        Me.chkClipboard.Name = "chkClipboard"
        Me.chkClipboard.Size = New System.Drawing.Size(70, 17)
        Me.chkClipboard.TabIndex = 2
        Me.chkClipboard.Text = "Clipboard"
        Me.chkClipboard.UseVisualStyleBackColor = True
        '
        'chkLocalPrinters
        '
        Me.chkLocalPrinters.AutoSize = True
        Me.chkLocalPrinters.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "localPrinters", True))
        Me.chkLocalPrinters.Location = New System.Drawing.Point(183, 21)
        Me.chkLocalPrinters.Name = "chkLocalPrinters"
        Me.chkLocalPrinters.Size = New System.Drawing.Size(89, 17)
        Me.chkLocalPrinters.TabIndex = 1
        Me.chkLocalPrinters.Text = "Local printers"
        Me.chkLocalPrinters.UseVisualStyleBackColor = True
        '
        'chkLocalDrives
        '
        Me.chkLocalDrives.AutoSize = True
        Me.chkLocalDrives.Checked = True
        Me.chkLocalDrives.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLocalDrives.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "localDrives", True))
        Me.chkLocalDrives.Location = New System.Drawing.Point(41, 22)
        Me.chkLocalDrives.Name = "chkLocalDrives"
        Me.chkLocalDrives.Size = New System.Drawing.Size(83, 17)
        Me.chkLocalDrives.TabIndex = 0
        Me.chkLocalDrives.Text = "Local drives"
        Me.chkLocalDrives.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Port", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "3389"))
        Me.TextBox1.Location = New System.Drawing.Point(375, 89)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(76, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "3389"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(318, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Port:"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(392, 522)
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
        Me.cmdCancel.Location = New System.Drawing.Point(311, 522)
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
        Me.chkInheritCredentials.Location = New System.Drawing.Point(321, 147)
        Me.chkInheritCredentials.Name = "chkInheritCredentials"
        Me.chkInheritCredentials.Size = New System.Drawing.Size(115, 17)
        Me.chkInheritCredentials.TabIndex = 5
        Me.chkInheritCredentials.Text = "Inherit credentials?"
        Me.chkInheritCredentials.UseVisualStyleBackColor = True
        '
        'chkConsole
        '
        Me.chkConsole.AutoSize = True
        Me.chkConsole.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "Console", True))
        Me.chkConsole.Location = New System.Drawing.Point(150, 115)
        Me.chkConsole.Name = "chkConsole"
        Me.chkConsole.Size = New System.Drawing.Size(124, 17)
        Me.chkConsole.TabIndex = 3
        Me.chkConsole.Text = "Connect to console?"
        Me.chkConsole.UseVisualStyleBackColor = True
        '
        'grpPerformanceFlags
        '
        Me.grpPerformanceFlags.Controls.Add(Me.chkDisableAnimation)
        Me.grpPerformanceFlags.Controls.Add(Me.chkDisableThemes)
        Me.grpPerformanceFlags.Controls.Add(Me.chkDisableWindowDrag)
        Me.grpPerformanceFlags.Controls.Add(Me.chkDisableShadow)
        Me.grpPerformanceFlags.Controls.Add(Me.chkDisableCursorBlink)
        Me.grpPerformanceFlags.Controls.Add(Me.chkDisableWallpaper)
        Me.grpPerformanceFlags.Location = New System.Drawing.Point(15, 421)
        Me.grpPerformanceFlags.Name = "grpPerformanceFlags"
        Me.grpPerformanceFlags.Size = New System.Drawing.Size(451, 93)
        Me.grpPerformanceFlags.TabIndex = 13
        Me.grpPerformanceFlags.TabStop = False
        Me.grpPerformanceFlags.Text = "Performance Options"
        '
        'chkDisableAnimation
        '
        Me.chkDisableAnimation.AutoSize = True
        Me.chkDisableAnimation.Checked = True
        Me.chkDisableAnimation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableAnimation.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "disableMenuAnimation", True))
        Me.chkDisableAnimation.Location = New System.Drawing.Point(250, 44)
        Me.chkDisableAnimation.Name = "chkDisableAnimation"
        Me.chkDisableAnimation.Size = New System.Drawing.Size(138, 17)
        Me.chkDisableAnimation.TabIndex = 0
        Me.chkDisableAnimation.Text = "Disable menu animation"
        Me.chkDisableAnimation.UseVisualStyleBackColor = True
        '
        'chkDisableThemes
        '
        Me.chkDisableThemes.AutoSize = True
        Me.chkDisableThemes.Checked = True
        Me.chkDisableThemes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableThemes.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "disableThemes", True))
        Me.chkDisableThemes.Location = New System.Drawing.Point(250, 21)
        Me.chkDisableThemes.Name = "chkDisableThemes"
        Me.chkDisableThemes.Size = New System.Drawing.Size(98, 17)
        Me.chkDisableThemes.TabIndex = 0
        Me.chkDisableThemes.Text = "Disable themes"
        Me.chkDisableThemes.UseVisualStyleBackColor = True
        '
        'chkDisableWindowDrag
        '
        Me.chkDisableWindowDrag.AutoSize = True
        Me.chkDisableWindowDrag.Checked = True
        Me.chkDisableWindowDrag.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableWindowDrag.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "disableFullWindowDrag", True))
        Me.chkDisableWindowDrag.Location = New System.Drawing.Point(250, 67)
        Me.chkDisableWindowDrag.Name = "chkDisableWindowDrag"
        Me.chkDisableWindowDrag.Size = New System.Drawing.Size(160, 17)
        Me.chkDisableWindowDrag.TabIndex = 0
        Me.chkDisableWindowDrag.Text = "Disable full window dragging"
        Me.chkDisableWindowDrag.UseVisualStyleBackColor = True
        '
        'chkDisableShadow
        '
        Me.chkDisableShadow.AutoSize = True
        Me.chkDisableShadow.Checked = True
        Me.chkDisableShadow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableShadow.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "disableCursorShadow", True))
        Me.chkDisableShadow.Location = New System.Drawing.Point(61, 67)
        Me.chkDisableShadow.Name = "chkDisableShadow"
        Me.chkDisableShadow.Size = New System.Drawing.Size(136, 17)
        Me.chkDisableShadow.TabIndex = 0
        Me.chkDisableShadow.Text = "Disable pointer shadow"
        Me.chkDisableShadow.UseVisualStyleBackColor = True
        '
        'chkDisableCursorBlink
        '
        Me.chkDisableCursorBlink.AutoSize = True
        Me.chkDisableCursorBlink.Checked = True
        Me.chkDisableCursorBlink.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableCursorBlink.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "disableCursorBlink", True))
        Me.chkDisableCursorBlink.Location = New System.Drawing.Point(61, 44)
        Me.chkDisableCursorBlink.Name = "chkDisableCursorBlink"
        Me.chkDisableCursorBlink.Size = New System.Drawing.Size(132, 17)
        Me.chkDisableCursorBlink.TabIndex = 0
        Me.chkDisableCursorBlink.Text = "Disable cursor blinking"
        Me.chkDisableCursorBlink.UseVisualStyleBackColor = True
        '
        'chkDisableWallpaper
        '
        Me.chkDisableWallpaper.AutoSize = True
        Me.chkDisableWallpaper.Checked = True
        Me.chkDisableWallpaper.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDisableWallpaper.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "disableWallpaper", True))
        Me.chkDisableWallpaper.Location = New System.Drawing.Point(61, 21)
        Me.chkDisableWallpaper.Name = "chkDisableWallpaper"
        Me.chkDisableWallpaper.Size = New System.Drawing.Size(109, 17)
        Me.chkDisableWallpaper.TabIndex = 0
        Me.chkDisableWallpaper.Text = "Disable wallpaper"
        Me.chkDisableWallpaper.UseVisualStyleBackColor = True
        '
        'cmdImportRDP
        '
        Me.cmdImportRDP.Location = New System.Drawing.Point(15, 522)
        Me.cmdImportRDP.Name = "cmdImportRDP"
        Me.cmdImportRDP.Size = New System.Drawing.Size(134, 23)
        Me.cmdImportRDP.TabIndex = 14
        Me.cmdImportRDP.Text = "Import RDP Connection"
        Me.cmdImportRDP.UseVisualStyleBackColor = True
        Me.cmdImportRDP.Visible = False
        '
        'frmRDPConnection
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(479, 554)
        Me.Controls.Add(Me.cmdImportRDP)
        Me.Controls.Add(Me.grpPerformanceFlags)
        Me.Controls.Add(Me.grpLocalMappings)
        Me.Controls.Add(Me.chkConsole)
        Me.Controls.Add(Me.chkInheritCredentials)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox1)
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
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pnlHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRDPConnection"
        Me.ShowInTaskbar = False
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.ConnectionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataConnections, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SoundBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResolutionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColourDepthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLocalMappings.ResumeLayout(False)
        Me.grpLocalMappings.PerformLayout()
        Me.grpPerformanceFlags.ResumeLayout(False)
        Me.grpPerformanceFlags.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDomain As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkStorePassword As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lstColourDepth As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkSmartSizing As System.Windows.Forms.CheckBox
    Friend WithEvents lstResolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lstSound As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grpLocalMappings As System.Windows.Forms.GroupBox
    Friend WithEvents chkClipboard As System.Windows.Forms.CheckBox
    Friend WithEvents chkLocalPrinters As System.Windows.Forms.CheckBox
    Friend WithEvents chkLocalDrives As System.Windows.Forms.CheckBox
    Friend WithEvents chkReconnect As System.Windows.Forms.CheckBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkInheritCredentials As System.Windows.Forms.CheckBox
    Friend WithEvents ConnectionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chkConsole As System.Windows.Forms.CheckBox
    Friend WithEvents ResolutionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ColourDepthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SoundBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataConnections As galrotra.dataConnections
    Friend WithEvents grpPerformanceFlags As System.Windows.Forms.GroupBox
    Friend WithEvents chkDisableThemes As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableWallpaper As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableAnimation As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableWindowDrag As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableShadow As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableCursorBlink As System.Windows.Forms.CheckBox
    Friend WithEvents cmdImportRDP As System.Windows.Forms.Button
End Class
