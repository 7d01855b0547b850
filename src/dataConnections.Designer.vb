'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dataConnections"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dataConnections
    Inherits Global.System.Data.DataSet
    
    Private tableRDPConnections As RDPConnectionsDataTable
    
    Private tableRDPResolution As RDPResolutionDataTable
    
    Private tableRDPColourDepth As RDPColourDepthDataTable
    
    Private tableRDPSound As RDPSoundDataTable
    
    Private tableICASoundQuality As ICASoundQualityDataTable
    
    Private tableBrowserProtocol As BrowserProtocolDataTable
    
    Private tableFolder As FolderDataTable
    
    Private tableICAConnections As ICAConnectionsDataTable
    
    Private tableICAColourDepth As ICAColourDepthDataTable
    
    Private tableICAResolution As ICAResolutionDataTable
    
    Private tableVNCConnections As VNCConnectionsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("RDPConnections")) Is Nothing) Then
                MyBase.Tables.Add(New RDPConnectionsDataTable(ds.Tables("RDPConnections")))
            End If
            If (Not (ds.Tables("RDPResolution")) Is Nothing) Then
                MyBase.Tables.Add(New RDPResolutionDataTable(ds.Tables("RDPResolution")))
            End If
            If (Not (ds.Tables("RDPColourDepth")) Is Nothing) Then
                MyBase.Tables.Add(New RDPColourDepthDataTable(ds.Tables("RDPColourDepth")))
            End If
            If (Not (ds.Tables("RDPSound")) Is Nothing) Then
                MyBase.Tables.Add(New RDPSoundDataTable(ds.Tables("RDPSound")))
            End If
            If (Not (ds.Tables("ICASoundQuality")) Is Nothing) Then
                MyBase.Tables.Add(New ICASoundQualityDataTable(ds.Tables("ICASoundQuality")))
            End If
            If (Not (ds.Tables("BrowserProtocol")) Is Nothing) Then
                MyBase.Tables.Add(New BrowserProtocolDataTable(ds.Tables("BrowserProtocol")))
            End If
            If (Not (ds.Tables("Folder")) Is Nothing) Then
                MyBase.Tables.Add(New FolderDataTable(ds.Tables("Folder")))
            End If
            If (Not (ds.Tables("ICAConnections")) Is Nothing) Then
                MyBase.Tables.Add(New ICAConnectionsDataTable(ds.Tables("ICAConnections")))
            End If
            If (Not (ds.Tables("ICAColourDepth")) Is Nothing) Then
                MyBase.Tables.Add(New ICAColourDepthDataTable(ds.Tables("ICAColourDepth")))
            End If
            If (Not (ds.Tables("ICAResolution")) Is Nothing) Then
                MyBase.Tables.Add(New ICAResolutionDataTable(ds.Tables("ICAResolution")))
            End If
            If (Not (ds.Tables("VNCConnections")) Is Nothing) Then
                MyBase.Tables.Add(New VNCConnectionsDataTable(ds.Tables("VNCConnections")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDPConnections() As RDPConnectionsDataTable
        Get
            Return Me.tableRDPConnections
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDPResolution() As RDPResolutionDataTable
        Get
            Return Me.tableRDPResolution
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDPColourDepth() As RDPColourDepthDataTable
        Get
            Return Me.tableRDPColourDepth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RDPSound() As RDPSoundDataTable
        Get
            Return Me.tableRDPSound
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ICASoundQuality() As ICASoundQualityDataTable
        Get
            Return Me.tableICASoundQuality
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BrowserProtocol() As BrowserProtocolDataTable
        Get
            Return Me.tableBrowserProtocol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Folder() As FolderDataTable
        Get
            Return Me.tableFolder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ICAConnections() As ICAConnectionsDataTable
        Get
            Return Me.tableICAConnections
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ICAColourDepth() As ICAColourDepthDataTable
        Get
            Return Me.tableICAColourDepth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ICAResolution() As ICAResolutionDataTable
        Get
            Return Me.tableICAResolution
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VNCConnections() As VNCConnectionsDataTable
        Get
            Return Me.tableVNCConnections
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dataConnections = CType(MyBase.Clone,dataConnections)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("RDPConnections")) Is Nothing) Then
                MyBase.Tables.Add(New RDPConnectionsDataTable(ds.Tables("RDPConnections")))
            End If
            If (Not (ds.Tables("RDPResolution")) Is Nothing) Then
                MyBase.Tables.Add(New RDPResolutionDataTable(ds.Tables("RDPResolution")))
            End If
            If (Not (ds.Tables("RDPColourDepth")) Is Nothing) Then
                MyBase.Tables.Add(New RDPColourDepthDataTable(ds.Tables("RDPColourDepth")))
            End If
            If (Not (ds.Tables("RDPSound")) Is Nothing) Then
                MyBase.Tables.Add(New RDPSoundDataTable(ds.Tables("RDPSound")))
            End If
            If (Not (ds.Tables("ICASoundQuality")) Is Nothing) Then
                MyBase.Tables.Add(New ICASoundQualityDataTable(ds.Tables("ICASoundQuality")))
            End If
            If (Not (ds.Tables("BrowserProtocol")) Is Nothing) Then
                MyBase.Tables.Add(New BrowserProtocolDataTable(ds.Tables("BrowserProtocol")))
            End If
            If (Not (ds.Tables("Folder")) Is Nothing) Then
                MyBase.Tables.Add(New FolderDataTable(ds.Tables("Folder")))
            End If
            If (Not (ds.Tables("ICAConnections")) Is Nothing) Then
                MyBase.Tables.Add(New ICAConnectionsDataTable(ds.Tables("ICAConnections")))
            End If
            If (Not (ds.Tables("ICAColourDepth")) Is Nothing) Then
                MyBase.Tables.Add(New ICAColourDepthDataTable(ds.Tables("ICAColourDepth")))
            End If
            If (Not (ds.Tables("ICAResolution")) Is Nothing) Then
                MyBase.Tables.Add(New ICAResolutionDataTable(ds.Tables("ICAResolution")))
            End If
            If (Not (ds.Tables("VNCConnections")) Is Nothing) Then
                MyBase.Tables.Add(New VNCConnectionsDataTable(ds.Tables("VNCConnections")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRDPConnections = CType(MyBase.Tables("RDPConnections"),RDPConnectionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDPConnections) Is Nothing) Then
                Me.tableRDPConnections.InitVars
            End If
        End If
        Me.tableRDPResolution = CType(MyBase.Tables("RDPResolution"),RDPResolutionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDPResolution) Is Nothing) Then
                Me.tableRDPResolution.InitVars
            End If
        End If
        Me.tableRDPColourDepth = CType(MyBase.Tables("RDPColourDepth"),RDPColourDepthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDPColourDepth) Is Nothing) Then
                Me.tableRDPColourDepth.InitVars
            End If
        End If
        Me.tableRDPSound = CType(MyBase.Tables("RDPSound"),RDPSoundDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRDPSound) Is Nothing) Then
                Me.tableRDPSound.InitVars
            End If
        End If
        Me.tableICASoundQuality = CType(MyBase.Tables("ICASoundQuality"),ICASoundQualityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableICASoundQuality) Is Nothing) Then
                Me.tableICASoundQuality.InitVars
            End If
        End If
        Me.tableBrowserProtocol = CType(MyBase.Tables("BrowserProtocol"),BrowserProtocolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrowserProtocol) Is Nothing) Then
                Me.tableBrowserProtocol.InitVars
            End If
        End If
        Me.tableFolder = CType(MyBase.Tables("Folder"),FolderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFolder) Is Nothing) Then
                Me.tableFolder.InitVars
            End If
        End If
        Me.tableICAConnections = CType(MyBase.Tables("ICAConnections"),ICAConnectionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableICAConnections) Is Nothing) Then
                Me.tableICAConnections.InitVars
            End If
        End If
        Me.tableICAColourDepth = CType(MyBase.Tables("ICAColourDepth"),ICAColourDepthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableICAColourDepth) Is Nothing) Then
                Me.tableICAColourDepth.InitVars
            End If
        End If
        Me.tableICAResolution = CType(MyBase.Tables("ICAResolution"),ICAResolutionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableICAResolution) Is Nothing) Then
                Me.tableICAResolution.InitVars
            End If
        End If
        Me.tableVNCConnections = CType(MyBase.Tables("VNCConnections"),VNCConnectionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVNCConnections) Is Nothing) Then
                Me.tableVNCConnections.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dataConnections"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dataConnections.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableRDPConnections = New RDPConnectionsDataTable()
        MyBase.Tables.Add(Me.tableRDPConnections)
        Me.tableRDPResolution = New RDPResolutionDataTable()
        MyBase.Tables.Add(Me.tableRDPResolution)
        Me.tableRDPColourDepth = New RDPColourDepthDataTable()
        MyBase.Tables.Add(Me.tableRDPColourDepth)
        Me.tableRDPSound = New RDPSoundDataTable()
        MyBase.Tables.Add(Me.tableRDPSound)
        Me.tableICASoundQuality = New ICASoundQualityDataTable()
        MyBase.Tables.Add(Me.tableICASoundQuality)
        Me.tableBrowserProtocol = New BrowserProtocolDataTable()
        MyBase.Tables.Add(Me.tableBrowserProtocol)
        Me.tableFolder = New FolderDataTable()
        MyBase.Tables.Add(Me.tableFolder)
        Me.tableICAConnections = New ICAConnectionsDataTable()
        MyBase.Tables.Add(Me.tableICAConnections)
        Me.tableICAColourDepth = New ICAColourDepthDataTable()
        MyBase.Tables.Add(Me.tableICAColourDepth)
        Me.tableICAResolution = New ICAResolutionDataTable()
        MyBase.Tables.Add(Me.tableICAResolution)
        Me.tableVNCConnections = New VNCConnectionsDataTable()
        MyBase.Tables.Add(Me.tableVNCConnections)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRDPConnections() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRDPResolution() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRDPColourDepth() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRDPSound() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeICASoundQuality() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBrowserProtocol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFolder() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeICAConnections() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeICAColourDepth() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeICAResolution() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVNCConnections() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dataConnections = New dataConnections()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RDPConnectionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RDPConnectionsRow)
        
        Private columnID_RDPConnections As Global.System.Data.DataColumn
        
        Private columnID_Folder As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnServer As Global.System.Data.DataColumn
        
        Private columnPort As Global.System.Data.DataColumn
        
        Private columnConsole As Global.System.Data.DataColumn
        
        Private columninheritCredentials As Global.System.Data.DataColumn
        
        Private columnUsername As Global.System.Data.DataColumn
        
        Private columnDomain As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnsavePassword As Global.System.Data.DataColumn
        
        Private columnID_RDPColourDepth As Global.System.Data.DataColumn
        
        Private columnID_RDPResolution As Global.System.Data.DataColumn
        
        Private columnuseSmartSizing As Global.System.Data.DataColumn
        
        Private columnID_RDPSound As Global.System.Data.DataColumn
        
        Private columnlocalDrives As Global.System.Data.DataColumn
        
        Private columnlocalPrinters As Global.System.Data.DataColumn
        
        Private columnClipboard As Global.System.Data.DataColumn
        
        Private columnreconnectOnDrop As Global.System.Data.DataColumn
        
        Private columndisableCursorBlink As Global.System.Data.DataColumn
        
        Private columndisableCursorShadow As Global.System.Data.DataColumn
        
        Private columndisableFullWindowDrag As Global.System.Data.DataColumn
        
        Private columndisableMenuAnimation As Global.System.Data.DataColumn
        
        Private columndisableThemes As Global.System.Data.DataColumn
        
        Private columndisableWallpaper As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RDPConnections"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        
        Private Sub RDPConnectionsDataTable_RDPConnectionsRowChanging(ByVal sender As Object, ByVal e As RDPConnectionsRowChangeEvent) Handles Me.RDPConnectionsRowChanging
        End Sub
        
    End Class
    
End Class
