<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVNCConnection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVNCConnection))
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblHeader = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtServerName = New System.Windows.Forms.TextBox
        Me.ConnectionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataConnections = New galrotra.dataConnections
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.chkStorePassword = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkViewOnly = New System.Windows.Forms.CheckBox
        Me.chkScreenScaling = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkInheritCredentials = New System.Windows.Forms.CheckBox
        Me.pnlHeader.SuspendLayout()
        CType(Me.ConnectionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataConnections, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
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
        Me.ConnectionsBindingSource.DataMember = "VNCConnections"
        Me.ConnectionsBindingSource.DataSource = Me.DataConnections
        '
        'DataConnections
        '
        Me.DataConnections.DataSetName = "dataConnections"
        Me.DataConnections.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(150, 115)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(140, 20)
        Me.txtPassword.TabIndex = 3
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 118)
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
        Me.chkStorePassword.Location = New System.Drawing.Point(321, 117)
        Me.chkStorePassword.Name = "chkStorePassword"
        Me.chkStorePassword.Size = New System.Drawing.Size(131, 17)
        Me.chkStorePassword.TabIndex = 4
        Me.chkStorePassword.Text = "Remember password?"
        Me.chkStorePassword.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkViewOnly)
        Me.GroupBox1.Controls.Add(Me.chkScreenScaling)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 184)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(451, 70)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Options"
        '
        'chkViewOnly
        '
        Me.chkViewOnly.AutoSize = True
        Me.chkViewOnly.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "ViewOnly", True))
        Me.chkViewOnly.Location = New System.Drawing.Point(14, 45)
        Me.chkViewOnly.Name = "chkViewOnly"
        Me.chkViewOnly.Size = New System.Drawing.Size(71, 17)
        Me.chkViewOnly.TabIndex = 1
        Me.chkViewOnly.Text = "View only"
        Me.chkViewOnly.UseVisualStyleBackColor = True
        '
        'chkScreenScaling
        '
        Me.chkScreenScaling.AutoSize = True
        Me.chkScreenScaling.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ConnectionsBindingSource, "ScaleEnable", True))
        Me.chkScreenScaling.Location = New System.Drawing.Point(14, 22)
        Me.chkScreenScaling.Name = "chkScreenScaling"
        Me.chkScreenScaling.Size = New System.Drawing.Size(130, 17)
        Me.chkScreenScaling.TabIndex = 0
        Me.chkScreenScaling.Text = "Enable screen scaling"
        Me.chkScreenScaling.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ConnectionsBindingSource, "Port", True))
        Me.TextBox1.Location = New System.Drawing.Point(375, 89)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(76, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "5900"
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
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(392, 260)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 7
        Me.cmdOK.Text = "Add new"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(311, 260)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 6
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
        Me.chkInheritCredentials.Location = New System.Drawing.Point(150, 141)
        Me.chkInheritCredentials.Name = "chkInheritCredentials"
        Me.chkInheritCredentials.Size = New System.Drawing.Size(109, 17)
        Me.chkInheritCredentials.TabIndex = 5
        Me.chkInheritCredentials.Text = "Inherit credentials"
        Me.chkInheritCredentials.UseVisualStyleBackColor = True
        '
        'frmVNCConnection
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(479, 292)
        Me.Controls.Add(Me.chkInheritCredentials)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chkStorePassword)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtServerName)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pnlHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVNCConnection"
        Me.ShowInTaskbar = False
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.ConnectionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataConnections, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkStorePassword As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ConnectionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataConnections As galrotra.dataConnections
    Friend WithEvents chkScreenScaling As System.Windows.Forms.CheckBox
    Friend WithEvents chkViewOnly As System.Windows.Forms.CheckBox
    Friend WithEvents chkInheritCredentials As System.Windows.Forms.CheckBox
End Class
