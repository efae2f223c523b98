' A typed DataSet holding one table, "Chapter", with an auto-numbered integer key and three string
' columns, plus typed row access, typed row events and XML/binary serialization support. Each
' constructor either builds the schema itself through InitClass or rebuilds it from serialized
' data, then calls InitVars so the cached table and column fields point at the objects the DataSet
' really holds. ChapterDataTable creates every row as a ChapterRow through NewRowFromBuilder, and
' rows read their values through the column fields cached in their table. Row changes raise the
' base events first and then typed events carrying a ChapterRowChangeEvent. The two shared schema
' functions register the dataset schema in an XmlSchemaSet, skipping it when the byte comparison
' finds an equal schema already there.
Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsRP"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsRP
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the Chapter table. InitVars reassigns it after every operation that can
    ''' replace tables, so it is Nothing when no table named "Chapter" is present.
    ''' </summary>
    Private tableChapter As ChapterDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. InitClass sets it again and Clone
    ''' copies it, so it does not depend on the base DataSet keeping its own value.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup, so the table is finished before use.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the Tables and Relations collections, and SchemaChanged reacts
        ' only to removals, so adding tables or relations never re-binds the cached fields.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary payload: the base has already restored the tables as their own types, and
        ' ChapterDataTable's serialization constructor has bound its columns, so only the table
        ' field needs re-binding (InitVars(False)).
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML payload: the schema travels as a string under the "XmlSchema" key and is parsed
        ' before any row data is loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is read into a plain DataSet and its Chapter table is
        ' wrapped in a typed ChapterDataTable. The wrapper copies only table settings, so the
        ' Merge below is what supplies the columns.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The typed table is added only when the schema defines a "Chapter" table; otherwise
            ' InitVars leaves tableChapter as Nothing.
            If (Not (ds.Tables("Chapter")) Is Nothing) Then
                MyBase.Tables.Add(New ChapterDataTable(ds.Tables("Chapter")))
            End If
            ' Dataset-level settings come from the serialized schema copy, so this instance
            ' matches what was written rather than its defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies every column, constraint and relation that ds has and
            ' Me lacks into Me. For the freshly wrapped, column-less Chapter table that means all
            ' four columns arrive here.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because GetSerializationData fills the
        ' tables that are already present.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handler is attached only after loading, so the schema work above never triggers a
        ' re-bind.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Chapter() As ChapterDataTable
        Get
            ' Returns whatever InitVars last cached. It can be Nothing after the table is removed
            ' or when a deserialized schema had no Chapter table.
            Return Me.tableChapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' InitVars points the clone's cached fields at the Chapter table and columns in the
        ' clone's own Tables collection. The mode is copied explicitly so the clone keeps this
        ' instance's setting.
        Dim cln As dsRP = CType(MyBase.Clone,dsRP)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Chapter")) Is Nothing) Then
                MyBase.Tables.Add(New ChapterDataTable(ds.Tables("Chapter")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Round-trips the schema through memory: write it as XML, rewind, then parse it back as an
        ' XmlSchema object. Without resetting Position to 0 the reader would start at the end and
        ' parse nothing.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup by name returns Nothing when no such table exists. A table named "Chapter"
        ' that is not a ChapterDataTable makes this cast throw InvalidCastException.
        Me.tableChapter = CType(MyBase.Tables("Chapter"),ChapterDataTable)
        ' initTable is False only on the binary deserialization path, where the table has already
        ' bound its own columns.
        If (initTable = true) Then
            If (Not (Me.tableChapter) Is Nothing) Then
                Me.tableChapter.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' Default schema: a fresh dsRP holds exactly one table (Tables.Count = 1), and Chapter
        ' returns it.
        Me.DataSetName = "dsRP"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsRP.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableChapter = New ChapterDataTable()
        MyBase.Tables.Add(Me.tableChapter)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeChapter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsRP = New dsRP()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The incoming set is scanned only when it already holds schemas for our target namespace;
        ' otherwise our schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Our schema is written to s1 once. Each candidate is then written into s2, which
                ' is cleared first with SetLength(0) so bytes from earlier candidates do not
                ' remain.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' The length check skips the byte scan for candidates that cannot match. Only
                    ' equal-length streams are compared byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per test, and the loop stops at the first
                        ' unequal pair. For example, with two 900-byte streams that differ at
                        ' index 400, Position ends at 401, which is not the length, so the next
                        ' candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When the scan reaches the end of s1, the candidate counts as already
                        ' present and the type is returned without adding anything.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on every exit, including the early Return inside the loop, so both memory
                ' streams are closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no candidate matched, so the dataset schema is
        ' registered exactly here.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of ChapterDataTable.
    ''' </summary>
    Public Delegate Sub ChapterRowChangeEventHandler(ByVal sender As Object, ByVal e As ChapterRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ChapterDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references. InitClass sets them when the table builds its own columns, and
        ''' InitVars sets them by name when the columns come from elsewhere. ChapterRow reads every
        ''' value through these fields.
        ''' </summary>
        Private columnidChapter As Global.System.Data.DataColumn
        
        Private columnnameChapter As Global.System.Data.DataColumn
        
        Private columnNP As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass so the columns are created on a table already
            ' called "Chapter", the name dsRP looks up.
            Me.TableName = "Chapter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base restores columns and rows from info, then InitVars binds the column fields
            ' by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idChapterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidChapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameChapterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnameChapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ChapterRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row a ChapterRow. An
                ' out-of-range index throws from the Rows collection.
                Return CType(Me.Rows(index),ChapterRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of these events is raised by the matching On* override below, after the base event
        ''' has fired.
        ''' </summary>
        Public Event ChapterRowChanging As ChapterRowChangeEventHandler
        
        Public Event ChapterRowChanged As ChapterRowChangeEventHandler
        
        Public Event ChapterRowDeleting As ChapterRowChangeEventHandler
        
        Public Event ChapterRowDeleted As ChapterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddChapterRow(ByVal row As ChapterRow)
            ' The row should come from NewChapterRow on this table; DataRowCollection.Add rejects
            ' a row that belongs to another table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddChapterRow(ByVal nameChapter As String, ByVal NP As String, ByVal Comment As String) As ChapterRow
            Dim rowChapterRow As ChapterRow = CType(Me.NewRow,ChapterRow)
            ' Nothing in the idChapter slot leaves that field unchanged when ItemArray is
            ' assigned, so it keeps the value the auto-increment counter gave it in NewRow. With
            ' the default seed 0 and step 1, the first row added to an empty table gets idChapter
            ' 0 and the second gets 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, nameChapter, NP, Comment}
            ' MaxLength is enforced here, so a nameChapter longer than 500 characters or an NP
            ' longer than 50 throws, and no row is added.
            rowChapterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowChapterRow)
            Return rowChapterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidChapter(ByVal idChapter As Integer) As ChapterRow
            ' The table has no primary key, since a branch has a row for each of its
            ' personnel, so Find throws MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {idChapter}),ChapterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars points the clone's column fields at the clone's own columns, so they do not
            ' refer to this table's columns.
            Dim cln As ChapterDataTable = CType(MyBase.Clone,ChapterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base cloning and copying machinery calls this to get a new instance, so copies
            ' are typed ChapterDataTables rather than plain DataTables.
            Return New ChapterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookups by name; a column that is missing leaves its field Nothing, and the matching
            ' ChapterRow accessor then fails.
            Me.columnidChapter = MyBase.Columns("idChapter")
            Me.columnnameChapter = MyBase.Columns("nameChapter")
            Me.columnNP = MyBase.Columns("NP")
            Me.columnComment = MyBase.Columns("Comment")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The four columns are added in the order idChapter, nameChapter, NP, Comment.
            ' AddChapterRow's value array relies on this order.
            Me.columnidChapter = New Global.System.Data.DataColumn("idChapter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidChapter)
            Me.columnnameChapter = New Global.System.Data.DataColumn("nameChapter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnameChapter)
            Me.columnNP = New Global.System.Data.DataColumn("NP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNP)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            ' Auto-increment, non-null and read-only together mean idChapter values come from the
            ' table's counter rather than from callers.
            Me.columnidChapter.AutoIncrement = true
            Me.columnidChapter.AllowDBNull = false
            Me.columnidChapter.ReadOnly = true
            ' String length limits checked on every assignment: 500 for nameChapter, 50 for NP,
            ' and a much larger cap for Comment.
            Me.columnnameChapter.MaxLength = 500
            Me.columnNP.MaxLength = 50
            Me.columnComment.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewChapterRow() As ChapterRow
            ' Returns a detached row with its auto-increment id already assigned. It joins the
            ' table only through AddChapterRow or Rows.Add.
            Return CType(Me.NewRow,ChapterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates goes through here, which is what makes the ChapterRow
            ' casts elsewhere succeed.
            Return New ChapterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base which element type to use when it creates row arrays for this table.
            Return GetType(ChapterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first means plain RowChanged handlers run before typed
            ' ChapterRowChanged handlers. The other three overrides follow the same order.
            MyBase.OnRowChanged(e)
            RaiseEvent ChapterRowChanged(Me, New ChapterRowChangeEvent(CType(e.Row,ChapterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ChapterRowChanging(Me, New ChapterRowChangeEvent(CType(e.Row,ChapterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ChapterRowDeleted(Me, New ChapterRowChangeEvent(CType(e.Row,ChapterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ChapterRowDeleting(Me, New ChapterRowChangeEvent(CType(e.Row,ChapterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveChapterRow(ByVal row As ChapterRow)
            ' Rows.Remove removes the row outright, so unlike row.Delete it leaves no Deleted row
            ' behind for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsRP = New dsRP()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaParticle represents an unbounded maxOccurs.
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
            ' The fixed namespace is taken from a fresh dsRP, so it tracks what InitClass sets.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ChapterDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ChapterRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning table, cached at construction. Every accessor reads and writes through its
        ''' column fields.
        ''' </summary>
        Private tableChapter As ChapterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Table is assigned by the DataRowBuilder. The cast holds because only
            ' ChapterDataTable.NewRowFromBuilder creates rows of this type.
            Me.tableChapter = CType(Me.Table,ChapterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idChapter() As Integer
            Get
                ' Unlike the string getters, this one does not turn a conversion failure into
                ' StrongTypingException; the column disallows DBNull and gets its value from the
                ' counter.
                Return CType(Me(Me.tableChapter.idChapterColumn),Integer)
            End Get
            Set
                Me(Me.tableChapter.idChapterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nameChapter() As String
            Get
                ' Converting DBNull to String throws InvalidCastException, which is rethrown as
                ' StrongTypingException. Callers should check IsnameChapterNull first. NP and
                ' Comment below behave the same way.
                Try 
                    Return CType(Me(Me.tableChapter.nameChapterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nameChapter' in table 'Chapter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChapter.nameChapterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NP() As String
            Get
                Try 
                    Return CType(Me(Me.tableChapter.NPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NP' in table 'Chapter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChapter.NPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableChapter.CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comment' in table 'Chapter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableChapter.CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameChapterNull() As Boolean
            ' True when the current value is DBNull, the state in which the nameChapter getter
            ' throws.
            Return Me.IsNull(Me.tableChapter.nameChapterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameChapterNull()
            ' Writing DBNull makes IsnameChapterNull return True and the nameChapter getter throw
            ' StrongTypingException until a string is assigned again.
            Me(Me.tableChapter.nameChapterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPNull() As Boolean
            Return Me.IsNull(Me.tableChapter.NPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPNull()
            ' After SetNPNull, IsNPNull returns True and the NP getter throws
            ' StrongTypingException.
            Me(Me.tableChapter.NPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentNull() As Boolean
            Return Me.IsNull(Me.tableChapter.CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentNull()
            ' After SetCommentNull, IsCommentNull returns True and the Comment getter throws
            ' StrongTypingException.
            Me(Me.tableChapter.CommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ChapterRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed at construction. The table passes the row from the base
        ''' event args, cast to ChapterRow, and the base action unchanged.
        ''' </summary>
        Private eventRow As ChapterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ChapterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ChapterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
