Partial Public Class dataConnections
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RDPConnectionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RDPConnectionsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_RDPConnectionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_RDPConnections
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_FolderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Folder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ServerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConsoleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsole
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property inheritCredentialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninheritCredentials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DomainColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomain
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property savePasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsavePassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_RDPColourDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_RDPColourDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_RDPResolutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_RDPResolution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property useSmartSizingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuseSmartSizing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_RDPSoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_RDPSound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property localDrivesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalDrives
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property localPrintersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalPrinters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClipboardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClipboard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property reconnectOnDropColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreconnectOnDrop
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disableCursorBlinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisableCursorBlink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disableCursorShadowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisableCursorShadow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disableFullWindowDragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisableFullWindowDrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disableMenuAnimationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisableMenuAnimation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disableThemesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisableThemes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property disableWallpaperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndisableWallpaper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As RDPConnectionsRow
            Get
                Return CType(Me.Rows(index),RDPConnectionsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RDPConnectionsRowChanging As RDPConnectionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RDPConnectionsRowChanged As RDPConnectionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RDPConnectionsRowDeleting As RDPConnectionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event RDPConnectionsRowDeleted As RDPConnectionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddRDPConnectionsRow(ByVal row As RDPConnectionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRDPConnectionsRow( _
                    ByVal ID_Folder As Integer,  _
                    ByVal Name As String,  _
                    ByVal Server As String,  _
                    ByVal Port As Short,  _
                    ByVal Console As Boolean,  _
                    ByVal inheritCredentials As Boolean,  _
                    ByVal Username As String,  _
                    ByVal Domain As String,  _
                    ByVal Password As String,  _
                    ByVal savePassword As Boolean,  _
                    ByVal ID_RDPColourDepth As Integer,  _
                    ByVal ID_RDPResolution As Integer,  _
                    ByVal useSmartSizing As Boolean,  _
                    ByVal ID_RDPSound As Integer,  _
                    ByVal localDrives As Boolean,  _
                    ByVal localPrinters As Boolean,  _
                    ByVal Clipboard As Boolean,  _
                    ByVal reconnectOnDrop As Boolean,  _
                    ByVal disableCursorBlink As Boolean,  _
                    ByVal disableCursorShadow As Boolean,  _
                    ByVal disableFullWindowDrag As Boolean,  _
                    ByVal disableMenuAnimation As Boolean,  _
                    ByVal disableThemes As Boolean,  _
                    ByVal disableWallpaper As Boolean) As RDPConnectionsRow
            Dim rowRDPConnectionsRow As RDPConnectionsRow = CType(Me.NewRow,RDPConnectionsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ID_Folder, Name, Server, Port, Console, inheritCredentials, Username, Domain, Password, savePassword, ID_RDPColourDepth, ID_RDPResolution, useSmartSizing, ID_RDPSound, localDrives, localPrinters, Clipboard, reconnectOnDrop, disableCursorBlink, disableCursorShadow, disableFullWindowDrag, disableMenuAnimation, disableThemes, disableWallpaper}
            rowRDPConnectionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRDPConnectionsRow)
            Return rowRDPConnectionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_RDPConnections(ByVal ID_RDPConnections As Integer) As RDPConnectionsRow
            Return CType(Me.Rows.Find(New Object() {ID_RDPConnections}),RDPConnectionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RDPConnectionsDataTable = CType(MyBase.Clone,RDPConnectionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RDPConnectionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID_RDPConnections = MyBase.Columns("ID_RDPConnections")
            Me.columnID_Folder = MyBase.Columns("ID_Folder")
            Me.columnName = MyBase.Columns("Name")
            Me.columnServer = MyBase.Columns("Server")
            Me.columnPort = MyBase.Columns("Port")
            Me.columnConsole = MyBase.Columns("Console")
            Me.columninheritCredentials = MyBase.Columns("inheritCredentials")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnDomain = MyBase.Columns("Domain")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnsavePassword = MyBase.Columns("savePassword")
            Me.columnID_RDPColourDepth = MyBase.Columns("ID_RDPColourDepth")
            Me.columnID_RDPResolution = MyBase.Columns("ID_RDPResolution")
            Me.columnuseSmartSizing = MyBase.Columns("useSmartSizing")
            Me.columnID_RDPSound = MyBase.Columns("ID_RDPSound")
            Me.columnlocalDrives = MyBase.Columns("localDrives")
            Me.columnlocalPrinters = MyBase.Columns("localPrinters")
            Me.columnClipboard = MyBase.Columns("Clipboard")
            Me.columnreconnectOnDrop = MyBase.Columns("reconnectOnDrop")
            Me.columndisableCursorBlink = MyBase.Columns("disableCursorBlink")
            Me.columndisableCursorShadow = MyBase.Columns("disableCursorShadow")
            Me.columndisableFullWindowDrag = MyBase.Columns("disableFullWindowDrag")
            Me.columndisableMenuAnimation = MyBase.Columns("disableMenuAnimation")
            Me.columndisableThemes = MyBase.Columns("disableThemes")
            Me.columndisableWallpaper = MyBase.Columns("disableWallpaper")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID_RDPConnections = New Global.System.Data.DataColumn("ID_RDPConnections", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_RDPConnections)
            Me.columnID_Folder = New Global.System.Data.DataColumn("ID_Folder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Folder)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnServer = New Global.System.Data.DataColumn("Server", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServer)
            Me.columnPort = New Global.System.Data.DataColumn("Port", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPort)
            Me.columnConsole = New Global.System.Data.DataColumn("Console", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsole)
            Me.columninheritCredentials = New Global.System.Data.DataColumn("inheritCredentials", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninheritCredentials)
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnDomain = New Global.System.Data.DataColumn("Domain", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDomain)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnsavePassword = New Global.System.Data.DataColumn("savePassword", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsavePassword)
            Me.columnID_RDPColourDepth = New Global.System.Data.DataColumn("ID_RDPColourDepth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_RDPColourDepth)
            Me.columnID_RDPResolution = New Global.System.Data.DataColumn("ID_RDPResolution", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_RDPResolution)
            Me.columnuseSmartSizing = New Global.System.Data.DataColumn("useSmartSizing", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuseSmartSizing)
            Me.columnID_RDPSound = New Global.System.Data.DataColumn("ID_RDPSound", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_RDPSound)
            Me.columnlocalDrives = New Global.System.Data.DataColumn("localDrives", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalDrives)
            Me.columnlocalPrinters = New Global.System.Data.DataColumn("localPrinters", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalPrinters)
            Me.columnClipboard = New Global.System.Data.DataColumn("Clipboard", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClipboard)
            Me.columnreconnectOnDrop = New Global.System.Data.DataColumn("reconnectOnDrop", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreconnectOnDrop)
            Me.columndisableCursorBlink = New Global.System.Data.DataColumn("disableCursorBlink", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisableCursorBlink)
            Me.columndisableCursorShadow = New Global.System.Data.DataColumn("disableCursorShadow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisableCursorShadow)
            Me.columndisableFullWindowDrag = New Global.System.Data.DataColumn("disableFullWindowDrag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisableFullWindowDrag)
            Me.columndisableMenuAnimation = New Global.System.Data.DataColumn("disableMenuAnimation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisableMenuAnimation)
            Me.columndisableThemes = New Global.System.Data.DataColumn("disableThemes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisableThemes)
            Me.columndisableWallpaper = New Global.System.Data.DataColumn("disableWallpaper", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndisableWallpaper)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_RDPConnections}, true))
            Me.columnID_RDPConnections.AutoIncrement = true
            Me.columnID_RDPConnections.AutoIncrementSeed = -1
            Me.columnID_RDPConnections.AutoIncrementStep = -1
            Me.columnID_RDPConnections.AllowDBNull = false
            Me.columnID_RDPConnections.Unique = true
            Me.columnID_Folder.DefaultValue = CType(0,Integer)
            Me.columnPort.DefaultValue = CType(3389,Short)
            Me.columnConsole.DefaultValue = CType(false,Boolean)
            Me.columninheritCredentials.DefaultValue = CType(false,Boolean)
            Me.columnUsername.DefaultValue = CType("",String)
            Me.columnDomain.DefaultValue = CType("",String)
            Me.columnPassword.DefaultValue = CType("",String)
            Me.columnsavePassword.DefaultValue = CType(true,Boolean)
            Me.columnID_RDPColourDepth.DefaultValue = CType(3,Integer)
            Me.columnID_RDPResolution.DefaultValue = CType(12,Integer)
            Me.columnuseSmartSizing.DefaultValue = CType(true,Boolean)
            Me.columnID_RDPSound.DefaultValue = CType(2,Integer)
            Me.columnlocalDrives.DefaultValue = CType(true,Boolean)
            Me.columnlocalPrinters.DefaultValue = CType(true,Boolean)
            Me.columnClipboard.DefaultValue = CType(true,Boolean)
            Me.columnreconnectOnDrop.DefaultValue = CType(true,Boolean)
            Me.columndisableCursorBlink.DefaultValue = CType(true,Boolean)
            Me.columndisableCursorShadow.DefaultValue = CType(true,Boolean)
            Me.columndisableFullWindowDrag.DefaultValue = CType(true,Boolean)
            Me.columndisableMenuAnimation.DefaultValue = CType(true,Boolean)
            Me.columndisableThemes.DefaultValue = CType(true,Boolean)
            Me.columndisableWallpaper.DefaultValue = CType(true,Boolean)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewRDPConnectionsRow() As RDPConnectionsRow
            Return CType(Me.NewRow,RDPConnectionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RDPConnectionsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RDPConnectionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RDPConnectionsRowChangedEvent) Is Nothing) Then
                RaiseEvent RDPConnectionsRowChanged(Me, New RDPConnectionsRowChangeEvent(CType(e.Row,RDPConnectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RDPConnectionsRowChangingEvent) Is Nothing) Then
                RaiseEvent RDPConnectionsRowChanging(Me, New RDPConnectionsRowChangeEvent(CType(e.Row,RDPConnectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RDPConnectionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent RDPConnectionsRowDeleted(Me, New RDPConnectionsRowChangeEvent(CType(e.Row,RDPConnectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RDPConnectionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent RDPConnectionsRowDeleting(Me, New RDPConnectionsRowChangeEvent(CType(e.Row,RDPConnectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRDPConnectionsRow(ByVal row As RDPConnectionsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dataConnections = New dataConnections()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RDPConnectionsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RDPResolutionDataTable
        Inherits Global.System.Data.TypedTableBase(Of RDPResolutionRow)
        
        Private columnID_RDPResolution As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnWidth As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
    End Class
    
End Class
