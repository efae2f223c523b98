Option Strict Off
Option Explicit On

Partial Public Class Database1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CaseRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idChapter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCase.idChapterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idChapter' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.idChapterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRoom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCase.idRoomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idRoom' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.idRoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codeAmval() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.codeAmvalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codeAmval' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.codeAmvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.MBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MB' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.MBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CPU() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.CPUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPU' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.CPUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.HDDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDD' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.HDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAM() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.RAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAM' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.RAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FDD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.FDDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FDD' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.FDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VGA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.VGAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VGA' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.VGAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MONITOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.MONITORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MONITOR' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.MONITORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POWER() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.POWERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.POWERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOUSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.MOUSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOUSE' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.MOUSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOUND() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.SOUNDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOUND' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.SOUNDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPEAKER() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.SPEAKERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPEAKER' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.SPEAKERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CDROM() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.CDROMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CDROM' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.CDROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CDRW() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.CDRWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CDRW' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.CDRWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DVDROM() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.DVDROMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DVDROM' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.DVDROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DVDRW() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.DVDRWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DVDRW' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.DVDRWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COMBO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.COMBOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMBO' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.COMBOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property other() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.otherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'other' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.otherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Garranty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.GarrantyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Garranty' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.GarrantyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateGarranty() As String
            Get
                Try 
                    Return CType(Me(Me.tableCase.dateGarrantyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateGarranty' in table 'Case' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCase.dateGarrantyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoomRow() As RoomRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Case_Room")),RoomRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Case_Room"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChapterRow() As ChapterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Case_Chapter")),ChapterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Case_Chapter"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableCase.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tableCase.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidChapterNull() As Boolean
            Return Me.IsNull(Me.tableCase.idChapterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidChapterNull()
            Me(Me.tableCase.idChapterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidRoomNull() As Boolean
            Return Me.IsNull(Me.tableCase.idRoomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidRoomNull()
            Me(Me.tableCase.idRoomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodeAmvalNull() As Boolean
            Return Me.IsNull(Me.tableCase.codeAmvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodeAmvalNull()
            Me(Me.tableCase.codeAmvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMBNull() As Boolean
            Return Me.IsNull(Me.tableCase.MBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMBNull()
            Me(Me.tableCase.MBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCPUNull() As Boolean
            Return Me.IsNull(Me.tableCase.CPUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCPUNull()
            Me(Me.tableCase.CPUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDDNull() As Boolean
            Return Me.IsNull(Me.tableCase.HDDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHDDNull()
            Me(Me.tableCase.HDDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAMNull() As Boolean
            Return Me.IsNull(Me.tableCase.RAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAMNull()
            Me(Me.tableCase.RAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFDDNull() As Boolean
            Return Me.IsNull(Me.tableCase.FDDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFDDNull()
            Me(Me.tableCase.FDDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVGANull() As Boolean
            Return Me.IsNull(Me.tableCase.VGAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVGANull()
            Me(Me.tableCase.VGAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMONITORNull() As Boolean
            Return Me.IsNull(Me.tableCase.MONITORColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMONITORNull()
            Me(Me.tableCase.MONITORColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOWERNull() As Boolean
            Return Me.IsNull(Me.tableCase.POWERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOWERNull()
            Me(Me.tableCase.POWERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOUSENull() As Boolean
            Return Me.IsNull(Me.tableCase.MOUSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOUSENull()
            Me(Me.tableCase.MOUSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOUNDNull() As Boolean
            Return Me.IsNull(Me.tableCase.SOUNDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOUNDNull()
            Me(Me.tableCase.SOUNDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPEAKERNull() As Boolean
            Return Me.IsNull(Me.tableCase.SPEAKERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPEAKERNull()
            Me(Me.tableCase.SPEAKERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCDROMNull() As Boolean
            Return Me.IsNull(Me.tableCase.CDROMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCDROMNull()
            Me(Me.tableCase.CDROMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCDRWNull() As Boolean
            Return Me.IsNull(Me.tableCase.CDRWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCDRWNull()
            Me(Me.tableCase.CDRWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDVDROMNull() As Boolean
            Return Me.IsNull(Me.tableCase.DVDROMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDVDROMNull()
            Me(Me.tableCase.DVDROMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDVDRWNull() As Boolean
            Return Me.IsNull(Me.tableCase.DVDRWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDVDRWNull()
            Me(Me.tableCase.DVDRWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOMBONull() As Boolean
            Return Me.IsNull(Me.tableCase.COMBOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOMBONull()
            Me(Me.tableCase.COMBOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsotherNull() As Boolean
            Return Me.IsNull(Me.tableCase.otherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetotherNull()
            Me(Me.tableCase.otherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGarrantyNull() As Boolean
            Return Me.IsNull(Me.tableCase.GarrantyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGarrantyNull()
            Me(Me.tableCase.GarrantyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateGarrantyNull() As Boolean
            Return Me.IsNull(Me.tableCase.dateGarrantyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateGarrantyNull()
            Me(Me.tableCase.dateGarrantyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NetworkPowerRow
        Inherits Global.System.Data.DataRow
        
        Private tableNetworkPower As NetworkPowerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNetworkPower = CType(Me.Table,NetworkPowerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idNetworkPower() As Integer
            Get
                Return CType(Me(Me.tableNetworkPower.idNetworkPowerColumn),Integer)
            End Get
            Set
                Me(Me.tableNetworkPower.idNetworkPowerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idChapter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNetworkPower.idChapterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idChapter' in table 'NetworkPower' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetworkPower.idChapterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codeamval() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetworkPower.codeamvalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codeamval' in table 'NetworkPower' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetworkPower.codeamvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Noserial() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetworkPower.NoserialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noserial' in table 'NetworkPower' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetworkPower.NoserialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property model() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetworkPower.modelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model' in table 'NetworkPower' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetworkPower.modelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property typeDastgah() As String
            Get
                Try 
                    Return CType(Me(Me.tableNetworkPower.typeDastgahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'typeDastgah' in table 'NetworkPower' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNetworkPower.typeDastgahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChapterRow() As ChapterRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_NetworkPower_Chapter")),ChapterRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_NetworkPower_Chapter"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidChapterNull() As Boolean
            Return Me.IsNull(Me.tableNetworkPower.idChapterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidChapterNull()
            Me(Me.tableNetworkPower.idChapterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodeamvalNull() As Boolean
            Return Me.IsNull(Me.tableNetworkPower.codeamvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodeamvalNull()
            Me(Me.tableNetworkPower.codeamvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoserialNull() As Boolean
            Return Me.IsNull(Me.tableNetworkPower.NoserialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoserialNull()
            Me(Me.tableNetworkPower.NoserialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmodelNull() As Boolean
            Return Me.IsNull(Me.tableNetworkPower.modelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmodelNull()
            Me(Me.tableNetworkPower.modelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeDastgahNull() As Boolean
            Return Me.IsNull(Me.tableNetworkPower.typeDastgahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeDastgahNull()
            Me(Me.tableNetworkPower.typeDastgahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPersonalRows() As PersonalRow()
            If (Me.Table.ChildRelations("FK_Personal_NetworkPower") Is Nothing) Then
                Return New PersonalRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_Personal_NetworkPower")),PersonalRow())
            End If
        End Function
    End Class
    
End Class
