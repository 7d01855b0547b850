<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.tsbNewRDP = New System.Windows.Forms.ToolStripButton()
        Me.tsbNewICA = New System.Windows.Forms.ToolStripButton()
        Me.tsbNewVNC = New System.Windows.Forms.ToolStripButton()
        Me.tsbNewFolder = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton()
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbMasterPassword = New System.Windows.Forms.ToolStripButton()
        Me.tsSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbConnect = New System.Windows.Forms.ToolStripButton()
        Me.tsbScreenshotFile = New System.Windows.Forms.ToolStripButton()
        Me.tsbScreenshotClipboard = New System.Windows.Forms.ToolStripButton()
        Me.tsbPing = New System.Windows.Forms.ToolStripButton()
        Me.splitMain = New System.Windows.Forms.SplitContainer()
        Me.treeConnections = New System.Windows.Forms.TreeView()
        Me.imgConnections = New System.Windows.Forms.ImageList(Me.components)
        Me.tabSessions = New System.Windows.Forms.TabControl()
        Me.splitMain.Panel1.SuspendLayout()
        Me.splitMain.Panel2.SuspendLayout()
        Me.splitMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsMain
        '
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbNewRDP, Me.tsbNewICA, Me.tsbNewVNC, Me.tsbNewFolder, Me.tsSeparator1, Me.tsbEdit, Me.tsbCopy, Me.tsbDelete, Me.tsSeparator2, Me.tsbMasterPassword, Me.tsSeparator3, Me.tsbConnect, Me.tsbScreenshotFile, Me.tsbScreenshotClipboard, Me.tsbPing})
        Me.tsMain.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsMain.Location = New System.Drawing.Point(0, 0)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.Size = New System.Drawing.Size(884, 25)
        Me.tsMain.TabIndex = 0
        '
        'tsbNewRDP
        '
        Me.tsbNewRDP.Image = My.Resources.Resources._New
        Me.tsbNewRDP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewRDP.Name = "tsbNewRDP"
        Me.tsbNewRDP.Size = New System.Drawing.Size(72, 22)
        Me.tsbNewRDP.Text = "New RDP"
        '
        'tsbNewICA
        '
        Me.tsbNewICA.Image = My.Resources.Resources._New
        Me.tsbNewICA.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewICA.Name = "tsbNewICA"
        Me.tsbNewICA.Size = New System.Drawing.Size(72, 22)
        Me.tsbNewICA.Text = "New ICA"
        '
        'tsbNewVNC
        '
        Me.tsbNewVNC.Image = My.Resources.Resources._New
        Me.tsbNewVNC.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewVNC.Name = "tsbNewVNC"
        Me.tsbNewVNC.Size = New System.Drawing.Size(72, 22)
        Me.tsbNewVNC.Text = "New VNC"
        '
        'tsbNewFolder
        '
        Me.tsbNewFolder.Image = My.Resources.Resources.Folder
        Me.tsbNewFolder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbNewFolder.Name = "tsbNewFolder"
        Me.tsbNewFolder.Size = New System.Drawing.Size(93, 22)
        Me.tsbNewFolder.Text = "New folder"
        '
        'tsSeparator1
        '
        Me.tsSeparator1.Name = "tsSeparator1"
        Me.tsSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbEdit
        '
        Me.tsbEdit.Image = My.Resources.Resources.Edit
        Me.tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Size = New System.Drawing.Size(51, 22)
        Me.tsbEdit.Text = "Edit"
        '
        'tsbCopy
        '
        Me.tsbCopy.Image = My.Resources.Resources.Copy
        Me.tsbCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCopy.Name = "tsbCopy"
        Me.tsbCopy.Size = New System.Drawing.Size(51, 22)
        Me.tsbCopy.Text = "Copy"
        '
        'tsbDelete
        '
        Me.tsbDelete.Image = My.Resources.Resources.Delete
        Me.tsbDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelete.Name = "tsbDelete"
        Me.tsbDelete.Size = New System.Drawing.Size(65, 22)
        Me.tsbDelete.Text = "Delete"
        '
        'tsSeparator2
        '
        Me.tsSeparator2.Name = "tsSeparator2"
        Me.tsSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbMasterPassword
        '
        Me.tsbMasterPassword.Image = My.Resources.Resources.Security
        Me.tsbMasterPassword.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbMasterPassword.Name = "tsbMasterPassword"
        Me.tsbMasterPassword.Size = New System.Drawing.Size(128, 22)
        Me.tsbMasterPassword.Text = "Master password"
        '
        'tsSeparator3
        '
        Me.tsSeparator3.Name = "tsSeparator3"
        Me.tsSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbConnect
        '
        Me.tsbConnect.Image = My.Resources.Resources.Load
        Me.tsbConnect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbConnect.Name = "tsbConnect"
        Me.tsbConnect.Size = New System.Drawing.Size(72, 22)
        Me.tsbConnect.Text = "Connect"
        '
        'tsbScreenshotFile
        '
        Me.tsbScreenshotFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbScreenshotFile.Name = "tsbScreenshotFile"
        Me.tsbScreenshotFile.Size = New System.Drawing.Size(126, 22)
        Me.tsbScreenshotFile.Text = "Screenshot to file"
        '
        'tsbScreenshotClipboard
        '
        Me.tsbScreenshotClipboard.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbScreenshotClipboard.Name = "tsbScreenshotClipboard"
        Me.tsbScreenshotClipboard.Size = New System.Drawing.Size(161, 22)
        Me.tsbScreenshotClipboard.Text = "Screenshot to clipboard"
        '
        'tsbPing
        '
        Me.tsbPing.Image = My.Resources.Resources.Tools
        Me.tsbPing.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPing.Name = "tsbPing"
        Me.tsbPing.Size = New System.Drawing.Size(51, 22)
        Me.tsbPing.Text = "Ping"
        '
        'splitMain
        '
        Me.splitMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.splitMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.splitMain.Location = New System.Drawing.Point(0, 25)
        Me.splitMain.Name = "splitMain"
        '
        'splitMain.Panel1
        '
        Me.splitMain.Panel1.Controls.Add(Me.treeConnections)
        '
        'splitMain.Panel2
        '
        Me.splitMain.Panel2.Controls.Add(Me.tabSessions)
        Me.splitMain.Size = New System.Drawing.Size(884, 536)
        Me.splitMain.SplitterDistance = 217
        Me.splitMain.TabIndex = 1
        '
        'treeConnections
        '
        Me.treeConnections.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeConnections.HideSelection = False
        Me.treeConnections.ImageIndex = 0
        Me.treeConnections.ImageList = Me.imgConnections
        Me.treeConnections.Location = New System.Drawing.Point(0, 0)
        Me.treeConnections.Name = "treeConnections"
        Me.treeConnections.SelectedImageIndex = 0
        Me.treeConnections.ShowNodeToolTips = True
        Me.treeConnections.Size = New System.Drawing.Size(217, 536)
        Me.treeConnections.TabIndex = 0
        '
        'imgConnections
        '
        Me.imgConnections.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgConnections.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgConnections.Images.Add(My.Resources.Resources.RDPIcon)
        Me.imgConnections.Images.Add(My.Resources.Resources.ICAIcon)
        Me.imgConnections.Images.Add(My.Resources.Resources.VNCIcon)
        Me.imgConnections.Images.Add(My.Resources.Resources.Folder)
        '
        'tabSessions
        '
        Me.tabSessions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabSessions.Location = New System.Drawing.Point(0, 0)
        Me.tabSessions.Name = "tabSessions"
        Me.tabSessions.SelectedIndex = 0
        Me.tabSessions.Size = New System.Drawing.Size(663, 536)
        Me.tabSessions.TabIndex = 0
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 561)
        Me.Controls.Add(Me.splitMain)
        Me.Controls.Add(Me.tsMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "Universal Desktop Client"
        Me.splitMain.Panel1.ResumeLayout(False)
        Me.splitMain.Panel2.ResumeLayout(False)
        Me.splitMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents splitMain As System.Windows.Forms.SplitContainer
    Friend WithEvents treeConnections As System.Windows.Forms.TreeView
    Friend WithEvents imgConnections As System.Windows.Forms.ImageList
    Friend WithEvents tabSessions As System.Windows.Forms.TabControl
    Friend WithEvents tsbNewRDP As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewICA As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewVNC As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbNewFolder As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbMasterPassword As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbConnect As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbScreenshotFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbScreenshotClipboard As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPing As System.Windows.Forms.ToolStripButton
End Class
