Option Strict Off
Option Explicit On

Partial Public Class dataConnections
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VNCConnectionsDataTable
        Inherits Global.System.Data.TypedTableBase(Of VNCConnectionsRow)
        
        ''' <summary>
        ''' These column fields are set by InitClass when the table is built and set again by
        ''' InitVars after cloning.
        ''' </summary>
        Private columnID_VNCConnections As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ID_Folder is stored as a plain Integer with a default of 0. No constraint in this class
        ''' links it to any other column or table.
        ''' </summary>
        Private columnID_Folder As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnServer As Global.System.Data.DataColumn
        
        Private columnPort As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each of the four Boolean columns gets a DefaultValue in InitClass. A row made by NewRow
        ''' therefore starts with True or False in them, never DBNull, unless a caller assigns
        ''' DBNull itself.
        ''' </summary>
        Private columninheritCredentials As Global.System.Data.DataColumn
        
        Private columnScaleEnable As Global.System.Data.DataColumn
        
        Private columnViewOnly As Global.System.Data.DataColumn
        
        Private columnsavePassword As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, always after the base
        ''' handlers run. Each carries the typed row and the DataRowAction taken from the base event
        ''' arguments.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VNCConnectionsRowChanging As VNCConnectionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VNCConnectionsRowChanged As VNCConnectionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VNCConnectionsRowDeleting As VNCConnectionsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event VNCConnectionsRowDeleted As VNCConnectionsRowChangeEventHandler
        
        ''' <summary>
        ''' Builds a complete row in one call and adds it to the table. A caller wanting only some
        ''' fields set should use NewVNCConnectionsRow and fill the rest by property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddVNCConnectionsRow(ByVal ID_Folder As Integer, ByVal Name As String, ByVal Server As String, ByVal Port As Integer, ByVal Password As String, ByVal inheritCredentials As    _
                    Boolean, ByVal ScaleEnable As Boolean, ByVal ViewOnly As Boolean, ByVal savePassword As Boolean) As VNCConnectionsRow
            ' NewRow goes through NewRowFromBuilder, so the object returned is a VNCConnectionsRow
            ' and this cast succeeds.
            Dim rowVNCConnectionsRow As VNCConnectionsRow = CType(Me.NewRow,VNCConnectionsRow)
            ' Values go in the column order set up in InitClass. The leading Nothing lets the
            ' auto-increment supply ID_VNCConnections instead of a caller key. If the columns in
            ' InitClass are reordered, this array must be reordered to match.
            Dim columnValuesArray() As Object = New Object() {Nothing, ID_Folder, Name, Server, Port, Password, inheritCredentials, ScaleEnable, ViewOnly, savePassword}
            ' Every non-key value in the array replaces the row's default. Passing Port 3389
            ' stores 3389, not the InitClass default. Each value must convert to its column's type
            ' or the assignment throws.
            rowVNCConnectionsRow.ItemArray = columnValuesArray
            ' Adding the row raises the table's RowChanging and RowChanged with the Add action.
            ' These reach the typed events through the overrides below.
            Me.Rows.Add(rowVNCConnectionsRow)
            ' The returned row is already in the table and holds its assigned key. In a table that
            ' has received no rows since it was built, the first call returns a row whose
            ' ID_VNCConnections is -1.
            Return rowVNCConnectionsRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by its primary key. The single Integer is wrapped in a one-element array
        ''' to match the one-column key declared in InitClass. The untyped result is cast back to
        ''' VNCConnectionsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID_VNCConnections(ByVal ID_VNCConnections As Integer) As VNCConnectionsRow
            ' Returns Nothing when no row has this key.
            Return CType(Me.Rows.Find(New Object() {ID_VNCConnections}),VNCConnectionsRow)
        End Function
        
        ''' <summary>
        ''' Clone copies structure only: the columns, the key constraint, the auto-increment
        ''' settings and the defaults. The copy has no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' Base Clone builds the copy through CreateInstance. InitVars then points the column
            ' fields at the copy's own columns, so its typed accessors do not reach the source
            ' table's columns.
            Dim cln As VNCConnectionsDataTable = CType(MyBase.Clone,VNCConnectionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class create a table of this typed class when it clones or copies.
            Return New VNCConnectionsDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds the ten column fields to columns that already exist in this table's Columns
        ''' collection; it creates no columns. InitClass creates them, and Clone calls this method
        ''' so the fields refer to the copy's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so these names must match those given in InitClass. A
            ' name with no matching column leaves its field as Nothing.
            Me.columnID_VNCConnections = MyBase.Columns("ID_VNCConnections")
            Me.columnID_Folder = MyBase.Columns("ID_Folder")
            Me.columnName = MyBase.Columns("Name")
            Me.columnServer = MyBase.Columns("Server")
            Me.columnPort = MyBase.Columns("Port")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columninheritCredentials = MyBase.Columns("inheritCredentials")
            Me.columnScaleEnable = MyBase.Columns("ScaleEnable")
            Me.columnViewOnly = MyBase.Columns("ViewOnly")
            Me.columnsavePassword = MyBase.Columns("savePassword")
        End Sub
        
        ''' <summary>
        ''' Builds the schema in a fixed order: the ten columns, then the key constraint, then the
        ''' key column's settings, then the defaults. Columns get positions 0 to 9 in the order they
        ''' are added, from ID_VNCConnections at 0 to savePassword at 9. AddVNCConnectionsRow relies
        ''' on this order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialise as a child element of the row in XML
            ' rather than as an attribute.
            Me.columnID_VNCConnections = New Global.System.Data.DataColumn("ID_VNCConnections", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_VNCConnections)
            Me.columnID_Folder = New Global.System.Data.DataColumn("ID_Folder", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Folder)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnServer = New Global.System.Data.DataColumn("Server", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServer)
            Me.columnPort = New Global.System.Data.DataColumn("Port", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPort)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columninheritCredentials = New Global.System.Data.DataColumn("inheritCredentials", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninheritCredentials)
            Me.columnScaleEnable = New Global.System.Data.DataColumn("ScaleEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScaleEnable)
            Me.columnViewOnly = New Global.System.Data.DataColumn("ViewOnly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViewOnly)
            Me.columnsavePassword = New Global.System.Data.DataColumn("savePassword", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsavePassword)
            ' Marks ID_VNCConnections as the primary key through the final True argument.
            ' FindByID_VNCConnections depends on this, because Rows.Find needs a primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID_VNCConnections}, true))
            ' With AutoIncrement on, each row created by the table takes the next value of the
            ' sequence set by the seed and step below. Callers therefore never have to supply a
            ' key.
            Me.columnID_VNCConnections.AutoIncrement = true
            ' A seed of -1 and a step of -1 give rows added here the keys -1, -2, -3 and so on.
            ' These cannot clash with any positive key already loaded into the table.
            Me.columnID_VNCConnections.AutoIncrementSeed = -1
            Me.columnID_VNCConnections.AutoIncrementStep = -1
            ' These restate on the column the rules the primary key already implies. A key may not
            ' be DBNull, and adding a row whose key another row already holds throws a
            ' ConstraintException.
            Me.columnID_VNCConnections.AllowDBNull = false
            Me.columnID_VNCConnections.Unique = true
            ' These defaults fill columns a caller leaves unset after NewRow: folder 0, port 5900,
            ' an empty password, credentials not inherited, scaling and view-only off, and password
            ' saving on. Name and Server have no default and start as DBNull.
            Me.columnID_Folder.DefaultValue = CType(0,Integer)
            Me.columnPort.DefaultValue = CType(5900,Integer)
            Me.columnPassword.DefaultValue = CType("",String)
            Me.columninheritCredentials.DefaultValue = CType(false,Boolean)
            Me.columnScaleEnable.DefaultValue = CType(false,Boolean)
            Me.columnViewOnly.DefaultValue = CType(false,Boolean)
            Me.columnsavePassword.DefaultValue = CType(true,Boolean)
        End Sub
        
        ''' <summary>
        ''' Suited to callers that set only some fields by property. Anything left unset keeps the
        ''' InitClass default, and the row must still be passed to Rows.Add to join the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewVNCConnectionsRow() As VNCConnectionsRow
            ' The new row carries the column defaults but stays outside the table until it is
            ' added with Rows.Add.
            Return CType(Me.NewRow,VNCConnectionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Makes NewRow create VNCConnectionsRow instances. The casts in AddVNCConnectionsRow
            ' and NewVNCConnectionsRow rely on this.
            Return New VNCConnectionsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds. This is the same class NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VNCConnectionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Base handlers run first. The typed event is raised only when it has subscribers, so
            ' no event object is built otherwise.
            MyBase.OnRowChanged(e)
            If (Not (Me.VNCConnectionsRowChangedEvent) Is Nothing) Then
                ' The cast assumes every row in this table is a VNCConnectionsRow, which
                ' NewRowFromBuilder ensures.
                RaiseEvent VNCConnectionsRowChanged(Me, New VNCConnectionsRowChangeEvent(CType(e.Row,VNCConnectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Follows the same pattern as OnRowChanged, but for the notice raised before a change
            ' takes effect. Base handlers run first and the typed event follows only when
            ' something is subscribed.
            MyBase.OnRowChanging(e)
            If (Not (Me.VNCConnectionsRowChangingEvent) Is Nothing) Then
                RaiseEvent VNCConnectionsRowChanging(Me, New VNCConnectionsRowChangeEvent(CType(e.Row,VNCConnectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' By the time this runs the row is in the Deleted state. Reading its current values
            ' through the typed properties throws a DeletedRowInaccessibleException.
            MyBase.OnRowDeleted(e)
            If (Not (Me.VNCConnectionsRowDeletedEvent) Is Nothing) Then
                RaiseEvent VNCConnectionsRowDeleted(Me, New VNCConnectionsRowChangeEvent(CType(e.Row,VNCConnectionsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised while the row still holds its values. This is the last notice in which
            ' handlers can read them as current.
            MyBase.OnRowDeleting(e)
            If (Not (Me.VNCConnectionsRowDeletingEvent) Is Nothing) Then
                RaiseEvent VNCConnectionsRowDeleting(Me, New VNCConnectionsRowChangeEvent(CType(e.Row,VNCConnectionsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removing a row raises the deleting and deleted notices handled above. Passing a row that
        ''' is not in this table's Rows makes Rows.Remove throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveVNCConnectionsRow(ByVal row As VNCConnectionsRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted. No pending
            ' deletion is left for it.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Describes this table as an XML Schema complex type. The type holds a sequence of schema
        ''' elements followed by a diffgram element, plus two fixed attributes. The method also
        ''' makes sure the set xs holds the dataset's own schema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The sequence keeps items in the order they are added. Schema content is therefore
            ' declared before diffgram content.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataConnections instance supplies the namespace and the schema. None of the
            ' caller's data is read.
            Dim ds As dataConnections = New dataConnections()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Accepts any number of XML Schema elements, from zero (MinOccurs 0) to unbounded
            ' (Decimal.MaxValue), with lax validation.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required.
            any2.MinOccurs = New Decimal(1)
            ' MaxOccurs is left at its default of 1, so together with MinOccurs 1 the sequence
            ' allows exactly one diffgram element.
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes tie this schema type to this
            ' dataset's namespace and to this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "VNCConnectionsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Taken from the fresh instance, so it describes the dataset's structure. Its
            ' TargetNamespace decides which schemas in xs are compared below.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to the set only when no identical copy is already there.
            ' Each schema held under the same target namespace is written out and compared byte by
            ' byte with this one.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds this schema's serialised bytes and is written once. s2 is refilled for
                ' each candidate in turn.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Only schemas that xs holds under the same target namespace are candidates.
                    ' Each one is tried in turn, and the first that matches ends the method early.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Empties the buffer before each candidate so that bytes from the previous
                        ' schema do not remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot match, so the byte comparison runs
                        ' only when the lengths agree.
                        If (s1.Length = s2.Length) Then
                            ' Writing left both streams positioned at their ends, so both are
                            ' rewound before the byte-by-byte reads.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1. Reaching the
                            ' end means the two serialised schemas are identical.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already in the set, so the type is
                                ' returned without adding a duplicate. The Finally block still
                                ' closes both streams.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every path, including the early return when a
                    ' matching schema is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set holds no schema for this target namespace, or none that matched
            ' byte for byte.
            xs.Add(dsSchema)
            ' Both paths return the same complex type; only whether the dataset schema was added
            ' to xs differs.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RDPConnectionsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor and read by every property below. Each property reaches its
        ''' column through this reference rather than looking the column up by name.
        ''' </summary>
        Private tableRDPConnections As RDPConnectionsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The builder ties the row to its table, so Me.Table is already set when the next line
            ' reads it. If the owning table were not an RDPConnectionsDataTable, that cast would
            ' throw InvalidCastException.
            MyBase.New(rb)
            ' Keeps the owning table in its typed form, so each property reaches its column
            ' without a name lookup or a cast.
            Me.tableRDPConnections = CType(Me.Table,RDPConnectionsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_RDPConnections() As Integer
            Get
                ' This getter has no DBNull check. A DBNull key shows up as the
                ' InvalidCastException from CType itself, not as a StrongTypingException.
                Return CType(Me(Me.tableRDPConnections.ID_RDPConnectionsColumn),Integer)
            End Get
            Set
                ' The value is boxed and stored through the row indexer. The column's type and the
                ' table's constraints are applied there, not in this property.
                Me(Me.tableRDPConnections.ID_RDPConnectionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Folder() As Integer
            Get
                Try 
                    ' CType cannot turn DBNull into Integer. The resulting InvalidCastException is
                    ' rethrown as a StrongTypingException that names the column and keeps the
                    ' original as its inner exception. The getters below follow the same pattern.
                    Return CType(Me(Me.tableRDPConnections.ID_FolderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, so the failing field can be
                    ' found from the exception alone. The original exception is kept as the inner
                    ' exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_Folder' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setters have no Try block. The Integer is stored directly, and any conversion to
                ' the column's type happens inside the row indexer.
                Me(Me.tableRDPConnections.ID_FolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name() As String
            Get
                Try 
                    ' A DBNull Name throws here; only the Server getter below returns Nothing for
                    ' DBNull.
                    Return CType(Me(Me.tableRDPConnections.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Server() As String
            Get
                ' Unlike the other getters, this one returns Nothing for a DBNull server instead
                ' of throwing. Callers must therefore handle Nothing here.
                If Me.IsServerNull Then
                    Return Nothing
                Else
                    ' Reached only for a non-null value, so this cast needs no Try block.
                    Return CType(Me(Me.tableRDPConnections.ServerColumn),String)
                End If
            End Get
            Set
                Me(Me.tableRDPConnections.ServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Port() As Short
            Get
                ' Only InvalidCastException is caught and rethrown as a StrongTypingException. Any
                ' other exception from this cast, such as an OverflowException, passes through
                ' unchanged.
                Try 
                    ' The property is Short, which holds -32768 to 32767, while the VNC table
                    ' keeps its port as Integer.
                    Return CType(Me(Me.tableRDPConnections.PortColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Port' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a Short, so a value above 32767 cannot reach this column
                ' through this property.
                Me(Me.tableRDPConnections.PortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Console() As Boolean
            Get
                Try 
                    ' Boolean conversion of DBNull also raises InvalidCastException, so the catch
                    ' below covers a Console field that was never set.
                    Return CType(Me(Me.tableRDPConnections.ConsoleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Console' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.ConsoleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property inheritCredentials() As Boolean
            Get
                Try 
                    ' This column belongs to the RDP table's own schema and is read independently
                    ' of the VNC table's column of the same name.
                    Return CType(Me(Me.tableRDPConnections.inheritCredentialsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inheritCredentials' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.inheritCredentialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Username() As String
            Get
                Try 
                    ' A DBNull Username throws. A caller that allows a missing username should
                    ' test the column first, for example with the row's IsNull method.
                    Return CType(Me(Me.tableRDPConnections.UsernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Username' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.UsernameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Domain() As String
            Get
                Try 
                    Return CType(Me(Me.tableRDPConnections.DomainColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Domain' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.DomainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Password() As String
            Get
                Try 
                    ' The stored string is returned as it is, with no change made in this getter.
                    Return CType(Me(Me.tableRDPConnections.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.PasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property savePassword() As Boolean
            Get
                Try 
                    ' Read independently of Password; this getter does not look at the Password
                    ' column at all.
                    Return CType(Me(Me.tableRDPConnections.savePasswordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'savePassword' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.savePasswordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_RDPColourDepth() As Integer
            Get
                Try 
                    ' The Integer is returned as stored. This getter does not check whether it
                    ' matches a row in any other table.
                    Return CType(Me(Me.tableRDPConnections.ID_RDPColourDepthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_RDPColourDepth' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.ID_RDPColourDepthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_RDPResolution() As Integer
            Get
                Try 
                    ' The same DBNull rule applies as for ID_RDPColourDepth: an unset value throws
                    ' a StrongTypingException rather than returning 0.
                    Return CType(Me(Me.tableRDPConnections.ID_RDPResolutionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_RDPResolution' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.ID_RDPResolutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property useSmartSizing() As Boolean
            Get
                Try 
                    ' An unset flag throws rather than reading as False. Callers that need a False
                    ' fallback must check for DBNull first.
                    Return CType(Me(Me.tableRDPConnections.useSmartSizingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'useSmartSizing' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.useSmartSizingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_RDPSound() As Integer
            Get
                Try 
                    ' Returned as a plain Integer with no range check; any Integer stored in the
                    ' column comes back unchanged.
                    Return CType(Me(Me.tableRDPConnections.ID_RDPSoundColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_RDPSound' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.ID_RDPSoundColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property localDrives() As Boolean
            Get
                Try 
                    ' This and the flags that follow share one pattern: a Boolean read through the
                    ' cached column, with DBNull turned into a StrongTypingException naming the
                    ' column.
                    Return CType(Me(Me.tableRDPConnections.localDrivesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'localDrives' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.localDrivesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property localPrinters() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRDPConnections.localPrintersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'localPrinters' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.localPrintersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Clipboard() As Boolean
            Get
                Try 
                    ' The Boolean getters have no default fallback. Each one throws when its
                    ' column holds DBNull.
                    Return CType(Me(Me.tableRDPConnections.ClipboardColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clipboard' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.ClipboardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property reconnectOnDrop() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRDPConnections.reconnectOnDropColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reconnectOnDrop' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.reconnectOnDropColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disableCursorBlink() As Boolean
            Get
                Try 
                    ' Like the other getters, this one reads through tableRDPConnections, so it
                    ' depends on the constructor having cached the typed table.
                    Return CType(Me(Me.tableRDPConnections.disableCursorBlinkColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disableCursorBlink' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.disableCursorBlinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disableCursorShadow() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRDPConnections.disableCursorShadowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disableCursorShadow' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRDPConnections.disableCursorShadowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property disableFullWindowDrag() As Boolean
            Get
                Try 
                    ' Follows the same getter pattern as the flags above: a direct Boolean cast,
                    ' with DBNull reported as a StrongTypingException that names
                    ' disableFullWindowDrag.
                    Return CType(Me(Me.tableRDPConnections.disableFullWindowDragColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disableFullWindowDrag' in table 'RDPConnections' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning True or False stores the boxed value through the indexer. The column's
                ' change events are raised there, not in this property.
                Me(Me.tableRDPConnections.disableFullWindowDragColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
