Option Strict Off
Option Explicit On

Partial Public Class MainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SHACTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt2Null()
            Me(Me.tableSHACT.ActBugt2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt3Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt3Null()
            Me(Me.tableSHACT.ActBugt3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt4Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt4Null()
            Me(Me.tableSHACT.ActBugt4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt5Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt5Null()
            Me(Me.tableSHACT.ActBugt5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt6Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt6Null()
            Me(Me.tableSHACT.ActBugt6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt7Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt7Null()
            Me(Me.tableSHACT.ActBugt7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt8Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt8Null()
            Me(Me.tableSHACT.ActBugt8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt9Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt9Null()
            Me(Me.tableSHACT.ActBugt9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt10Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt10Null()
            Me(Me.tableSHACT.ActBugt10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt11Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt11Null()
            Me(Me.tableSHACT.ActBugt11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt12Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt12Null()
            Me(Me.tableSHACT.ActBugt12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt13Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt13Null()
            Me(Me.tableSHACT.ActBugt13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBegNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBegNull()
            Me(Me.tableSHACT.ActBegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln1Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln1Null()
            Me(Me.tableSHACT.ActBaln1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln2Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln2Null()
            Me(Me.tableSHACT.ActBaln2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln3Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln3Null()
            Me(Me.tableSHACT.ActBaln3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln4Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln4Null()
            Me(Me.tableSHACT.ActBaln4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln5Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln5Null()
            Me(Me.tableSHACT.ActBaln5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln6Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln6Null()
            Me(Me.tableSHACT.ActBaln6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln7Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln7Null()
            Me(Me.tableSHACT.ActBaln7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln8Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln8Null()
            Me(Me.tableSHACT.ActBaln8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln9Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln9Null()
            Me(Me.tableSHACT.ActBaln9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln10Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln10Null()
            Me(Me.tableSHACT.ActBaln10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln11Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln11Null()
            Me(Me.tableSHACT.ActBaln11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln12Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln12Null()
            Me(Me.tableSHACT.ActBaln12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBaln13Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBaln13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBaln13Null()
            Me(Me.tableSHACT.ActBaln13Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SHMODRow
        Inherits Global.System.Data.DataRow
        
        Private tableSHMOD As SHMODDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHMOD = CType(Me.Table,SHMODDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModCode() As String
            Get
                Return CType(Me(Me.tableSHMOD.ModCodeColumn),String)
            End Get
            Set
                Me(Me.tableSHMOD.ModCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModSeqNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSHMOD.ModSeqNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModSeqNo' in table 'SHMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHMOD.ModSeqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHMOD.ModNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModName' in table 'SHMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHMOD.ModNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModInstalled() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSHMOD.ModInstalledColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModInstalled' in table 'SHMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHMOD.ModInstalledColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModInstallDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSHMOD.ModInstallDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModInstallDate' in table 'SHMOD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHMOD.ModInstallDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModSeqNoNull() As Boolean
            Return Me.IsNull(Me.tableSHMOD.ModSeqNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModSeqNoNull()
            Me(Me.tableSHMOD.ModSeqNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModNameNull() As Boolean
            Return Me.IsNull(Me.tableSHMOD.ModNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModNameNull()
            Me(Me.tableSHMOD.ModNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModInstalledNull() As Boolean
            Return Me.IsNull(Me.tableSHMOD.ModInstalledColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModInstalledNull()
            Me(Me.tableSHMOD.ModInstalledColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModInstallDateNull() As Boolean
            Return Me.IsNull(Me.tableSHMOD.ModInstallDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModInstallDateNull()
            Me(Me.tableSHMOD.ModInstallDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SHMSGRow
        Inherits Global.System.Data.DataRow
        
        Private tableSHMSG As SHMSGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHMSG = CType(Me.Table,SHMSGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property msgID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSHMSG.msgIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'msgID' in table 'SHMSG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHMSG.msgIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property msgDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHMSG.msgDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'msgDesc' in table 'SHMSG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHMSG.msgDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property msgTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHMSG.msgTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'msgTitle' in table 'SHMSG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHMSG.msgTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property msgButtonsIcons() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHMSG.msgButtonsIconsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'msgButtonsIcons' in table 'SHMSG' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHMSG.msgButtonsIconsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmsgIDNull() As Boolean
            Return Me.IsNull(Me.tableSHMSG.msgIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmsgIDNull()
            Me(Me.tableSHMSG.msgIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmsgDescNull() As Boolean
            Return Me.IsNull(Me.tableSHMSG.msgDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmsgDescNull()
            Me(Me.tableSHMSG.msgDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmsgTitleNull() As Boolean
            Return Me.IsNull(Me.tableSHMSG.msgTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmsgTitleNull()
            Me(Me.tableSHMSG.msgTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmsgButtonsIconsNull() As Boolean
            Return Me.IsNull(Me.tableSHMSG.msgButtonsIconsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmsgButtonsIconsNull()
            Me(Me.tableSHMSG.msgButtonsIconsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SHCMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableSHCMP As SHCMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHCMP = CType(Me.Table,SHCMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpNo() As Integer
            Get
                Return CType(Me(Me.tableSHCMP.CmpNoColumn),Integer)
            End Get
            Set
                Me(Me.tableSHCMP.CmpNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpName' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpAdd1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpAdd1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpAdd1' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpAdd1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpAdd2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpAdd2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpAdd2' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpAdd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpAdd3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpAdd3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpAdd3' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpAdd3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpDBName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpDBNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpDBName' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpDBNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpCity' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpSt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpStColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpSt' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpStColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpZip' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpPhon() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpPhonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpPhon' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpPhonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpFax' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpEMal() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpEMalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpEMal' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpEMalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cmpStateID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.cmpStateIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cmpStateID' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.cmpStateIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpWeb() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpWebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpWeb' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpWebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CmpFedId() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHCMP.CmpFedIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CmpFedId' in table 'SHCMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHCMP.CmpFedIdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
