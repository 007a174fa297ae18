Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APVENRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenGlNoNull()
            Me(Me.tableAPVEN.VenGlNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenLRatNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenLRatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenLRatNull()
            Me(Me.tableAPVEN.VenLRatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenGlCoNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenGlCoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenGlCoNull()
            Me(Me.tableAPVEN.VenGlCoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenPNoNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenPNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenPNoNull()
            Me(Me.tableAPVEN.VenPNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenWholdNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenWholdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenWholdNull()
            Me(Me.tableAPVEN.VenWholdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenCompInsNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenCompInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenCompInsNull()
            Me(Me.tableAPVEN.VenCompInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenClassNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenClassNull()
            Me(Me.tableAPVEN.VenClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenPoNoNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenPoNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenPoNoNull()
            Me(Me.tableAPVEN.VenPoNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenInsCoNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenInsCoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenInsCoNull()
            Me(Me.tableAPVEN.VenInsCoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenEfdNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenEfdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenEfdNull()
            Me(Me.tableAPVEN.VenEfdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenExpNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenExpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenExpNull()
            Me(Me.tableAPVEN.VenExpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenFdNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenFdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenFdNull()
            Me(Me.tableAPVEN.VenFdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenXDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenXDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenXDNull()
            Me(Me.tableAPVEN.VenXDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenP1099Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenP1099Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenP1099Null()
            Me(Me.tableAPVEN.VenP1099Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_VenRet_Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN._VenRet_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_VenRet_Null()
            Me(Me.tableAPVEN._VenRet_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenFNumNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenFNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenFNumNull()
            Me(Me.tableAPVEN.VenFNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenFNamNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenFNamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenFNamNull()
            Me(Me.tableAPVEN.VenFNamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenComtNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenComtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenComtNull()
            Me(Me.tableAPVEN.VenComtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenLabMTDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenLabMTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenLabMTDNull()
            Me(Me.tableAPVEN.VenLabMTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenWithMTDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenWithMTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenWithMTDNull()
            Me(Me.tableAPVEN.VenWithMTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenWithYTDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenWithYTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenWithYTDNull()
            Me(Me.tableAPVEN.VenWithYTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenLabYTDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenLabYTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenLabYTDNull()
            Me(Me.tableAPVEN.VenLabYTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenPurYTDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenPurYTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenPurYTDNull()
            Me(Me.tableAPVEN.VenPurYTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenShipViaNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenShipViaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenShipViaNull()
            Me(Me.tableAPVEN.VenShipViaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenShipInsNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenShipInsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenShipInsNull()
            Me(Me.tableAPVEN.VenShipInsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenTaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenTaxRateNull()
            Me(Me.tableAPVEN.VenTaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenReqPrnPONull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenReqPrnPOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenReqPrnPONull()
            Me(Me.tableAPVEN.VenReqPrnPOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenReqLineWavNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenReqLineWavColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenReqLineWavNull()
            Me(Me.tableAPVEN.VenReqLineWavColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenIntComtNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenIntComtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenIntComtNull()
            Me(Me.tableAPVEN.VenIntComtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenPOComtNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenPOComtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenPOComtNull()
            Me(Me.tableAPVEN.VenPOComtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenNextelNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenNextelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenNextelNull()
            Me(Me.tableAPVEN.VenNextelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenMemo2Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenMemo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenMemo2Null()
            Me(Me.tableAPVEN.VenMemo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenGLWHoldNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenGLWHoldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenGLWHoldNull()
            Me(Me.tableAPVEN.VenGLWHoldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenGLWithMTDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenGLWithMTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenGLWithMTDNull()
            Me(Me.tableAPVEN.VenGLWithMTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenGLWithYTDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenGLWithYTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenGLWithYTDNull()
            Me(Me.tableAPVEN.VenGLWithYTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenGLLabMTDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenGLLabMTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenGLLabMTDNull()
            Me(Me.tableAPVEN.VenGLLabMTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenGLLabYTDNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenGLLabYTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenGLLabYTDNull()
            Me(Me.tableAPVEN.VenGLLabYTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenAPRetainageNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenAPRetainageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenAPRetainageNull()
            Me(Me.tableAPVEN.VenAPRetainageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenAPRetnPcntNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenAPRetnPcntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenAPRetnPcntNull()
            Me(Me.tableAPVEN.VenAPRetnPcntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetJCJTDRows() As JCJTDRow()
            If (Me.Table.ChildRelations("APVEN_JCJTD") Is Nothing) Then
                Return New JCJTDRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("APVEN_JCJTD")),JCJTDRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class APWCLRow
        Inherits Global.System.Data.DataRow
        
        Private tableAPWCL As APWCLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAPWCL = CType(Me.Table,APWCLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WclClas() As Byte
            Get
                Return CType(Me(Me.tableAPWCL.WclClasColumn),Byte)
            End Get
            Set
                Me(Me.tableAPWCL.WclClasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WclDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPWCL.WclDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WclDesc' in table 'APWCL' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableAPWCL.WclDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWclDescNull() As Boolean
            Return Me.IsNull(Me.tableAPWCL.WclDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWclDescNull()
            Me(Me.tableAPWCL.WclDescColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ArCountytaxRow
        Inherits Global.System.Data.DataRow
        
        Private tableArCountytax As ArCountytaxDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArCountytax = CType(Me.Table,ArCountytaxDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateNo() As Short
            Get
                Return CType(Me(Me.tableArCountytax.StateNoColumn),Short)
            End Get
            Set
                Me(Me.tableArCountytax.StateNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CntyNo() As Short
            Get
                Return CType(Me(Me.tableArCountytax.CntyNoColumn),Short)
            End Get
            Set
                Me(Me.tableArCountytax.CntyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CntyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.CntyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CntyName' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.CntyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax1Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax1DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1Desc' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax1DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax1rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax1rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax1rate' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax1rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax2Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax2DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2Desc' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax2DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax2rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax2rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax2rate' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax2rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax3Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax3DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax3Desc' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax3DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax3rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax3rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax3rate' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax3rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax4Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax4DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax4Desc' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax4DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax4rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax4rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax4rate' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax4rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax5Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax5DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax5Desc' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax5DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax5rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax5rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax5rate' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax5rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax6Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax6DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax6Desc' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax6DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax6rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax6rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax6rate' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax6rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax7Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax7DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax7Desc' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax7DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax7rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax7rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax7rate' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax7rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax8Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tableArCountytax.Tax8DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tax8Desc' in table 'ArCountytax' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableArCountytax.Tax8DescColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
