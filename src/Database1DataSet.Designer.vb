Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database1DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Database1DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableBelonging As BelongingDataTable
    
    Private tableTypeUser As TypeUserDataTable
    
    Private tableCase As CaseDataTable
    
    Private tableNetworkPower As NetworkPowerDataTable
    
    Private tablePersonal As PersonalDataTable
    
    Private tableRoom As RoomDataTable
    
    Private tableChapter As ChapterDataTable
    
    Private relationFK_Case_Room As Global.System.Data.DataRelation
    
    Private relationFK_Personal_NetworkPower As Global.System.Data.DataRelation
    
    Private relationFK_Personal_TypeUser As Global.System.Data.DataRelation
    
    Private relationFK_Belonging_Chapter As Global.System.Data.DataRelation
    
    Private relationFK_Case_Chapter As Global.System.Data.DataRelation
    
    Private relationFK_NetworkPower_Chapter As Global.System.Data.DataRelation
    
    Private relationFK_Personal_Chapter As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            If (Not (ds.Tables("Belonging")) Is Nothing) Then
                MyBase.Tables.Add(New BelongingDataTable(ds.Tables("Belonging")))
            End If
            If (Not (ds.Tables("TypeUser")) Is Nothing) Then
                MyBase.Tables.Add(New TypeUserDataTable(ds.Tables("TypeUser")))
            End If
            If (Not (ds.Tables("Case")) Is Nothing) Then
                MyBase.Tables.Add(New CaseDataTable(ds.Tables("Case")))
            End If
            If (Not (ds.Tables("NetworkPower")) Is Nothing) Then
                MyBase.Tables.Add(New NetworkPowerDataTable(ds.Tables("NetworkPower")))
            End If
            If (Not (ds.Tables("Personal")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalDataTable(ds.Tables("Personal")))
            End If
            If (Not (ds.Tables("Room")) Is Nothing) Then
                MyBase.Tables.Add(New RoomDataTable(ds.Tables("Room")))
            End If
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Belonging() As BelongingDataTable
        Get
            Return Me.tableBelonging
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TypeUser() As TypeUserDataTable
        Get
            Return Me.tableTypeUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _Case() As CaseDataTable
        Get
            Return Me.tableCase
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NetworkPower() As NetworkPowerDataTable
        Get
            Return Me.tableNetworkPower
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Personal() As PersonalDataTable
        Get
            Return Me.tablePersonal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Room() As RoomDataTable
        Get
            Return Me.tableRoom
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Chapter() As ChapterDataTable
        Get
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
        Dim cln As Database1DataSet = CType(MyBase.Clone,Database1DataSet)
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
            If (Not (ds.Tables("Belonging")) Is Nothing) Then
                MyBase.Tables.Add(New BelongingDataTable(ds.Tables("Belonging")))
            End If
            If (Not (ds.Tables("TypeUser")) Is Nothing) Then
                MyBase.Tables.Add(New TypeUserDataTable(ds.Tables("TypeUser")))
            End If
            If (Not (ds.Tables("Case")) Is Nothing) Then
                MyBase.Tables.Add(New CaseDataTable(ds.Tables("Case")))
            End If
            If (Not (ds.Tables("NetworkPower")) Is Nothing) Then
                MyBase.Tables.Add(New NetworkPowerDataTable(ds.Tables("NetworkPower")))
            End If
            If (Not (ds.Tables("Personal")) Is Nothing) Then
                MyBase.Tables.Add(New PersonalDataTable(ds.Tables("Personal")))
            End If
            If (Not (ds.Tables("Room")) Is Nothing) Then
                MyBase.Tables.Add(New RoomDataTable(ds.Tables("Room")))
            End If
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
        Me.tableBelonging = CType(MyBase.Tables("Belonging"),BelongingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBelonging) Is Nothing) Then
                Me.tableBelonging.InitVars
            End If
        End If
        Me.tableTypeUser = CType(MyBase.Tables("TypeUser"),TypeUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTypeUser) Is Nothing) Then
                Me.tableTypeUser.InitVars
            End If
        End If
        Me.tableCase = CType(MyBase.Tables("Case"),CaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCase) Is Nothing) Then
                Me.tableCase.InitVars
            End If
        End If
        Me.tableNetworkPower = CType(MyBase.Tables("NetworkPower"),NetworkPowerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNetworkPower) Is Nothing) Then
                Me.tableNetworkPower.InitVars
            End If
        End If
        Me.tablePersonal = CType(MyBase.Tables("Personal"),PersonalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersonal) Is Nothing) Then
                Me.tablePersonal.InitVars
            End If
        End If
        Me.tableRoom = CType(MyBase.Tables("Room"),RoomDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoom) Is Nothing) Then
                Me.tableRoom.InitVars
            End If
        End If
        Me.tableChapter = CType(MyBase.Tables("Chapter"),ChapterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChapter) Is Nothing) Then
                Me.tableChapter.InitVars
            End If
        End If
        Me.relationFK_Case_Room = Me.Relations("FK_Case_Room")
        Me.relationFK_Personal_NetworkPower = Me.Relations("FK_Personal_NetworkPower")
        Me.relationFK_Personal_TypeUser = Me.Relations("FK_Personal_TypeUser")
        Me.relationFK_Belonging_Chapter = Me.Relations("FK_Belonging_Chapter")
        Me.relationFK_Case_Chapter = Me.Relations("FK_Case_Chapter")
        Me.relationFK_NetworkPower_Chapter = Me.Relations("FK_NetworkPower_Chapter")
        Me.relationFK_Personal_Chapter = Me.Relations("FK_Personal_Chapter")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Database1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database1DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBelonging = New BelongingDataTable()
        MyBase.Tables.Add(Me.tableBelonging)
        Me.tableTypeUser = New TypeUserDataTable()
        MyBase.Tables.Add(Me.tableTypeUser)
        Me.tableCase = New CaseDataTable()
        MyBase.Tables.Add(Me.tableCase)
        Me.tableNetworkPower = New NetworkPowerDataTable()
        MyBase.Tables.Add(Me.tableNetworkPower)
        Me.tablePersonal = New PersonalDataTable()
        MyBase.Tables.Add(Me.tablePersonal)
        Me.tableRoom = New RoomDataTable()
        MyBase.Tables.Add(Me.tableRoom)
        Me.tableChapter = New ChapterDataTable()
        MyBase.Tables.Add(Me.tableChapter)
        Me.relationFK_Case_Room = New Global.System.Data.DataRelation("FK_Case_Room", New Global.System.Data.DataColumn() {Me.tableRoom.idRoomColumn}, New Global.System.Data.DataColumn() {Me.tableCase.idRoomColumn}, false)
        Me.Relations.Add(Me.relationFK_Case_Room)
        Me.relationFK_Personal_NetworkPower = New Global.System.Data.DataRelation("FK_Personal_NetworkPower", New Global.System.Data.DataColumn() {Me.tableNetworkPower.idChapterColumn}, New Global.System.Data.DataColumn() {Me.tablePersonal.idChapterColumn}, false)
        Me.Relations.Add(Me.relationFK_Personal_NetworkPower)
        Me.relationFK_Personal_TypeUser = New Global.System.Data.DataRelation("FK_Personal_TypeUser", New Global.System.Data.DataColumn() {Me.tableTypeUser.idTypeUserColumn}, New Global.System.Data.DataColumn() {Me.tablePersonal.idTypeUserColumn}, false)
        Me.Relations.Add(Me.relationFK_Personal_TypeUser)
        Me.relationFK_Belonging_Chapter = New Global.System.Data.DataRelation("FK_Belonging_Chapter", New Global.System.Data.DataColumn() {Me.tableChapter.idChapterColumn}, New Global.System.Data.DataColumn() {Me.tableBelonging.idChapterColumn}, false)
        Me.Relations.Add(Me.relationFK_Belonging_Chapter)
        Me.relationFK_Case_Chapter = New Global.System.Data.DataRelation("FK_Case_Chapter", New Global.System.Data.DataColumn() {Me.tableChapter.idChapterColumn}, New Global.System.Data.DataColumn() {Me.tableCase.idChapterColumn}, false)
        Me.Relations.Add(Me.relationFK_Case_Chapter)
        Me.relationFK_NetworkPower_Chapter = New Global.System.Data.DataRelation("FK_NetworkPower_Chapter", New Global.System.Data.DataColumn() {Me.tableChapter.idChapterColumn}, New Global.System.Data.DataColumn() {Me.tableNetworkPower.idChapterColumn}, false)
        Me.Relations.Add(Me.relationFK_NetworkPower_Chapter)
        Me.relationFK_Personal_Chapter = New Global.System.Data.DataRelation("FK_Personal_Chapter", New Global.System.Data.DataColumn() {Me.tableChapter.idChapterColumn}, New Global.System.Data.DataColumn() {Me.tablePersonal.idChapterColumn}, false)
        Me.Relations.Add(Me.relationFK_Personal_Chapter)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBelonging() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTypeUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerialize_Case() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeNetworkPower() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePersonal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRoom() As Boolean
        Return false
    End Function
    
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
        Dim ds As Database1DataSet = New Database1DataSet()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class BelongingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidBelonging As Global.System.Data.DataColumn
        
        Private columnidChapter As Global.System.Data.DataColumn
        
        Private columncodeamval As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnmodel As Global.System.Data.DataColumn
        
        Private columnmark As Global.System.Data.DataColumn
        
        Private columnNoSeriyal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Belonging"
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idBelongingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidBelonging
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idChapterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidChapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codeamvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodeamval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property modelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property markColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmark
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoSeriyalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoSeriyal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BelongingRow
            Get
                Return CType(Me.Rows(index),BelongingRow)
            End Get
        End Property
        
        Public Event BelongingRowChanging As BelongingRowChangeEventHandler
        
        Public Event BelongingRowChanged As BelongingRowChangeEventHandler
        
        Public Event BelongingRowDeleting As BelongingRowChangeEventHandler
        
        Public Event BelongingRowDeleted As BelongingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBelongingRow(ByVal row As BelongingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBelongingRow(ByVal parentChapterRowByFK_Belonging_Chapter As ChapterRow, ByVal codeamval As String, ByVal type As String, ByVal model As String, ByVal mark As String, ByVal NoSeriyal As String) As BelongingRow
            Dim rowBelongingRow As BelongingRow = CType(Me.NewRow,BelongingRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, codeamval, type, model, mark, NoSeriyal}
            If (Not (parentChapterRowByFK_Belonging_Chapter) Is Nothing) Then
                columnValuesArray(1) = parentChapterRowByFK_Belonging_Chapter(0)
            End If
            rowBelongingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBelongingRow)
            Return rowBelongingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidBelonging(ByVal idBelonging As Integer) As BelongingRow
            Return CType(Me.Rows.Find(New Object() {idBelonging}),BelongingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BelongingDataTable = CType(MyBase.Clone,BelongingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BelongingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidBelonging = MyBase.Columns("idBelonging")
            Me.columnidChapter = MyBase.Columns("idChapter")
            Me.columncodeamval = MyBase.Columns("codeamval")
            Me.columntype = MyBase.Columns("type")
            Me.columnmodel = MyBase.Columns("model")
            Me.columnmark = MyBase.Columns("mark")
            Me.columnNoSeriyal = MyBase.Columns("NoSeriyal")
        End Sub
        
    End Class
    
End Class
