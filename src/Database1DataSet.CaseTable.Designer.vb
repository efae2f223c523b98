Option Strict Off
Option Explicit On

Partial Public Class Database1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CaseDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event CaseRowChanging As CaseRowChangeEventHandler
        
        Public Event CaseRowChanged As CaseRowChangeEventHandler
        
        Public Event CaseRowDeleting As CaseRowChangeEventHandler
        
        Public Event CaseRowDeleted As CaseRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCaseRow(ByVal row As CaseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCaseRow(ByVal name As String, ByVal parentChapterRowByFK_Case_Chapter As ChapterRow, ByVal parentRoomRowByFK_Case_Room As RoomRow, ByVal codeAmval As String, ByVal MB As String, ByVal CPU As String, ByVal HDD As String, ByVal RAM As String, ByVal FDD As String, ByVal VGA As String, ByVal MONITOR As String, ByVal POWER As String, ByVal MOUSE As String, ByVal SOUND As String, ByVal SPEAKER As String, ByVal CDROM As String, ByVal CDRW As String, ByVal DVDROM As String, ByVal DVDRW As String, ByVal COMBO As String, ByVal other As String, ByVal Garranty As String, ByVal dateGarranty As String) As CaseRow
            Dim rowCaseRow As CaseRow = CType(Me.NewRow,CaseRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, name, Nothing, Nothing, codeAmval, MB, CPU, HDD, RAM, FDD, VGA, MONITOR, POWER, MOUSE, SOUND, SPEAKER, CDROM, CDRW, DVDROM, DVDRW, COMBO, other, Garranty, dateGarranty}
            If (Not (parentChapterRowByFK_Case_Chapter) Is Nothing) Then
                columnValuesArray(2) = parentChapterRowByFK_Case_Chapter(0)
            End If
            If (Not (parentRoomRowByFK_Case_Room) Is Nothing) Then
                columnValuesArray(3) = parentRoomRowByFK_Case_Room(0)
            End If
            rowCaseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCaseRow)
            Return rowCaseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidCase(ByVal idCase As Integer) As CaseRow
            Return CType(Me.Rows.Find(New Object() {idCase}),CaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CaseDataTable = CType(MyBase.Clone,CaseDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CaseDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidCase = MyBase.Columns("idCase")
            Me.columnname = MyBase.Columns("name")
            Me.columnidChapter = MyBase.Columns("idChapter")
            Me.columnidRoom = MyBase.Columns("idRoom")
            Me.columncodeAmval = MyBase.Columns("codeAmval")
            Me.columnMB = MyBase.Columns("MB")
            Me.columnCPU = MyBase.Columns("CPU")
            Me.columnHDD = MyBase.Columns("HDD")
            Me.columnRAM = MyBase.Columns("RAM")
            Me.columnFDD = MyBase.Columns("FDD")
            Me.columnVGA = MyBase.Columns("VGA")
            Me.columnMONITOR = MyBase.Columns("MONITOR")
            Me.columnPOWER = MyBase.Columns("POWER")
            Me.columnMOUSE = MyBase.Columns("MOUSE")
            Me.columnSOUND = MyBase.Columns("SOUND")
            Me.columnSPEAKER = MyBase.Columns("SPEAKER")
            Me.columnCDROM = MyBase.Columns("CDROM")
            Me.columnCDRW = MyBase.Columns("CDRW")
            Me.columnDVDROM = MyBase.Columns("DVDROM")
            Me.columnDVDRW = MyBase.Columns("DVDRW")
            Me.columnCOMBO = MyBase.Columns("COMBO")
            Me.columnother = MyBase.Columns("other")
            Me.columnGarranty = MyBase.Columns("Garranty")
            Me.columndateGarranty = MyBase.Columns("dateGarranty")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidCase = New Global.System.Data.DataColumn("idCase", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidCase)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnidChapter = New Global.System.Data.DataColumn("idChapter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidChapter)
            Me.columnidRoom = New Global.System.Data.DataColumn("idRoom", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidRoom)
            Me.columncodeAmval = New Global.System.Data.DataColumn("codeAmval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodeAmval)
            Me.columnMB = New Global.System.Data.DataColumn("MB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMB)
            Me.columnCPU = New Global.System.Data.DataColumn("CPU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPU)
            Me.columnHDD = New Global.System.Data.DataColumn("HDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDD)
            Me.columnRAM = New Global.System.Data.DataColumn("RAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAM)
            Me.columnFDD = New Global.System.Data.DataColumn("FDD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFDD)
            Me.columnVGA = New Global.System.Data.DataColumn("VGA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVGA)
            Me.columnMONITOR = New Global.System.Data.DataColumn("MONITOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMONITOR)
            Me.columnPOWER = New Global.System.Data.DataColumn("POWER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOWER)
            Me.columnMOUSE = New Global.System.Data.DataColumn("MOUSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMOUSE)
            Me.columnSOUND = New Global.System.Data.DataColumn("SOUND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOUND)
            Me.columnSPEAKER = New Global.System.Data.DataColumn("SPEAKER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPEAKER)
            Me.columnCDROM = New Global.System.Data.DataColumn("CDROM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDROM)
            Me.columnCDRW = New Global.System.Data.DataColumn("CDRW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCDRW)
            Me.columnDVDROM = New Global.System.Data.DataColumn("DVDROM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVDROM)
            Me.columnDVDRW = New Global.System.Data.DataColumn("DVDRW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDVDRW)
            Me.columnCOMBO = New Global.System.Data.DataColumn("COMBO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMBO)
            Me.columnother = New Global.System.Data.DataColumn("other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother)
            Me.columnGarranty = New Global.System.Data.DataColumn("Garranty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGarranty)
            Me.columndateGarranty = New Global.System.Data.DataColumn("dateGarranty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateGarranty)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidCase}, true))
            Me.columnidCase.AutoIncrement = true
            Me.columnidCase.AllowDBNull = false
            Me.columnidCase.ReadOnly = true
            Me.columnidCase.Unique = true
            Me.columnname.MaxLength = 2147483647
            Me.columncodeAmval.MaxLength = 2147483647
            Me.columnMB.MaxLength = 2147483647
            Me.columnCPU.MaxLength = 2147483647
            Me.columnHDD.MaxLength = 2147483647
            Me.columnRAM.MaxLength = 2147483647
            Me.columnFDD.MaxLength = 2147483647
            Me.columnVGA.MaxLength = 2147483647
            Me.columnMONITOR.MaxLength = 2147483647
            Me.columnPOWER.MaxLength = 2147483647
            Me.columnMOUSE.MaxLength = 2147483647
            Me.columnSOUND.MaxLength = 2147483647
            Me.columnSPEAKER.MaxLength = 2147483647
            Me.columnCDROM.MaxLength = 2147483647
            Me.columnCDRW.MaxLength = 2147483647
            Me.columnDVDROM.MaxLength = 2147483647
            Me.columnDVDRW.MaxLength = 2147483647
            Me.columnCOMBO.MaxLength = 2147483647
            Me.columnother.MaxLength = 1073741823
            Me.columnGarranty.MaxLength = 50
            Me.columndateGarranty.MaxLength = 50
            Me.ExtendedProperties.Add("Generator_RowClassName", "CaseRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "CaseRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "CaseRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "CaseDataTable")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableCase")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Case")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCaseRow() As CaseRow
            Return CType(Me.NewRow,CaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CaseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CaseRowChanged(Me, New CaseRowChangeEvent(CType(e.Row,CaseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CaseRowChanging(Me, New CaseRowChangeEvent(CType(e.Row,CaseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CaseRowDeleted(Me, New CaseRowChangeEvent(CType(e.Row,CaseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CaseRowDeleting(Me, New CaseRowChangeEvent(CType(e.Row,CaseRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCaseRow(ByVal row As CaseRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Database1DataSet = New Database1DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CaseDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NetworkPowerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidNetworkPower As Global.System.Data.DataColumn
        
        Private columnidChapter As Global.System.Data.DataColumn
        
        Private columncodeamval As Global.System.Data.DataColumn
        
        Private columnNoserial As Global.System.Data.DataColumn
        
        Private columnmodel As Global.System.Data.DataColumn
        
        Private columntypeDastgah As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "NetworkPower"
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
        Public ReadOnly Property idNetworkPowerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidNetworkPower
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
        Public ReadOnly Property NoserialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoserial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property modelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeDastgahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntypeDastgah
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NetworkPowerRow
            Get
                Return CType(Me.Rows(index),NetworkPowerRow)
            End Get
        End Property
        
        Public Event NetworkPowerRowChanging As NetworkPowerRowChangeEventHandler
        
        Public Event NetworkPowerRowChanged As NetworkPowerRowChangeEventHandler
        
        Public Event NetworkPowerRowDeleting As NetworkPowerRowChangeEventHandler
        
        Public Event NetworkPowerRowDeleted As NetworkPowerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddNetworkPowerRow(ByVal row As NetworkPowerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddNetworkPowerRow(ByVal parentChapterRowByFK_NetworkPower_Chapter As ChapterRow, ByVal codeamval As String, ByVal Noserial As String, ByVal model As String, ByVal typeDastgah As String) As NetworkPowerRow
            Dim rowNetworkPowerRow As NetworkPowerRow = CType(Me.NewRow,NetworkPowerRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, codeamval, Noserial, model, typeDastgah}
            If (Not (parentChapterRowByFK_NetworkPower_Chapter) Is Nothing) Then
                columnValuesArray(1) = parentChapterRowByFK_NetworkPower_Chapter(0)
            End If
            rowNetworkPowerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNetworkPowerRow)
            Return rowNetworkPowerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidNetworkPower(ByVal idNetworkPower As Integer) As NetworkPowerRow
            Return CType(Me.Rows.Find(New Object() {idNetworkPower}),NetworkPowerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NetworkPowerDataTable = CType(MyBase.Clone,NetworkPowerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NetworkPowerDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidNetworkPower = MyBase.Columns("idNetworkPower")
            Me.columnidChapter = MyBase.Columns("idChapter")
            Me.columncodeamval = MyBase.Columns("codeamval")
            Me.columnNoserial = MyBase.Columns("Noserial")
            Me.columnmodel = MyBase.Columns("model")
            Me.columntypeDastgah = MyBase.Columns("typeDastgah")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidNetworkPower = New Global.System.Data.DataColumn("idNetworkPower", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidNetworkPower)
            Me.columnidChapter = New Global.System.Data.DataColumn("idChapter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidChapter)
            Me.columncodeamval = New Global.System.Data.DataColumn("codeamval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodeamval)
            Me.columnNoserial = New Global.System.Data.DataColumn("Noserial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoserial)
            Me.columnmodel = New Global.System.Data.DataColumn("model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel)
            Me.columntypeDastgah = New Global.System.Data.DataColumn("typeDastgah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntypeDastgah)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidNetworkPower}, true))
            Me.columnidNetworkPower.AutoIncrement = true
            Me.columnidNetworkPower.AllowDBNull = false
            Me.columnidNetworkPower.ReadOnly = true
            Me.columnidNetworkPower.Unique = true
            Me.columncodeamval.MaxLength = 50
            Me.columnNoserial.MaxLength = 50
            Me.columnmodel.MaxLength = 50
            Me.columntypeDastgah.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewNetworkPowerRow() As NetworkPowerRow
            Return CType(Me.NewRow,NetworkPowerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NetworkPowerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NetworkPowerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NetworkPowerRowChanged(Me, New NetworkPowerRowChangeEvent(CType(e.Row,NetworkPowerRow), e.Action))
        End Sub
        
    End Class
    
End Class
