Option Strict Off
Option Explicit On

'''<summary>
'''Typed DataSet of the ReportRoom form: its table "Chapter" holds, for one branch, each
'''computer case with its office, main parts and the branch's personnel, as sdaChapterRoom maps them.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsChapterRoom")>  _
Public Class dsChapterRoom
    Inherits Global.System.Data.DataSet
    
    Private tableChapter As ChapterDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "dsChapterRoom"
        Me.Namespace = "http://tempuri.org/dsChapterRoom.xsd"
        Me.tableChapter = New ChapterDataTable()
        MyBase.Tables.Add(Me.tableChapter)
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Chapter() As ChapterDataTable
        Get
            Return Me.tableChapter
        End Get
    End Property
    
    '''<summary>
    '''The table "Chapter": idChapter is an int, every other column a string.
    '''</summary>
    <Global.System.Serializable()>  _
    Public Class ChapterDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New("Chapter")
            Me.Columns.Add(New Global.System.Data.DataColumn("idChapter", GetType(Integer), Nothing, Global.System.Data.MappingType.Element))
            For Each name As String In New String() {"nocom", "nameChapter", "name", "MB", "CPU", "HDD", "RAM", "FDD", "VGA", "MONITOR", "nameUser", "Comment"}
                Me.Columns.Add(New Global.System.Data.DataColumn(name, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
        End Sub
    End Class
End Class
