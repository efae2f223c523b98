Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the Personal form: its one table "Table" holds the next personnel number
'''in the column "name", filled by sdaPersonal with the highest idPersonal + 1.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPersonal")>  _
Public Class dsPersonal
    Inherits Global.System.Data.DataSet
    
    Private tableTable As TableDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsPersonal"
        Me.Namespace = "http://tempuri.org/dsPersonal.xsd"
        Me.tableTable = New TableDataTable()
        MyBase.Tables.Add(Me.tableTable)
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Table() As TableDataTable
        Get
            Return Me.tableTable
        End Get
    End Property
    
    '''<summary>
    '''The table "Table" with its column "name".
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class TableDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("Table")
            Me.Columns.Add(New Global.System.Data.DataColumn("name", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
        End Sub
    End Class
End Class
