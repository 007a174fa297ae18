Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APVENRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenClass() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenClassColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenClass' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenPoNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenPoNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenPoNo' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenPoNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenInsCo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenInsCoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenInsCo' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenInsCoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenEfd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenEfdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenEfd' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenEfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenExp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenExpColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenExp' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenExpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenFd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenFdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenFd' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenFdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenXD() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenXDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenXD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenXDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenP1099() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenP1099Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenP1099' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenP1099Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _VenRet_() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN._VenRet_Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenRet%' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN._VenRet_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenFNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenFNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenFNum' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenFNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenFNam() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenFNamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenFNam' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenFNamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenComt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenComtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenComt' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenComtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenLabMTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenLabMTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenLabMTD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenLabMTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenWithMTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenWithMTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenWithMTD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenWithMTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenWithYTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenWithYTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenWithYTD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenWithYTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenLabYTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenLabYTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenLabYTD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenLabYTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenPurYTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenPurYTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenPurYTD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenPurYTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenShipVia() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenShipViaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenShipVia' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenShipViaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenShipIns() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenShipInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenShipIns' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenShipInsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenTaxRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenTaxRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenTaxRate' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenTaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenReqPrnPO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenReqPrnPOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenReqPrnPO' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenReqPrnPOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenReqLineWav() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenReqLineWavColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenReqLineWav' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenReqLineWavColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenIntComt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenIntComtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenIntComt' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenIntComtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenPOComt() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenPOComtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenPOComt' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenPOComtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenNextel() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenNextelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenNextel' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenNextelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenMemo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenMemo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenMemo2' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenMemo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenGLWHold() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenGLWHoldColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenGLWHold' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenGLWHoldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenGLWithMTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenGLWithMTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenGLWithMTD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenGLWithMTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenGLWithYTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenGLWithYTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenGLWithYTD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenGLWithYTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenGLLabMTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenGLLabMTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenGLLabMTD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenGLLabMTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenGLLabYTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenGLLabYTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenGLLabYTD' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenGLLabYTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenAPRetainage() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenAPRetainageColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenAPRetainage' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenAPRetainageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VenAPRetnPcnt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAPVEN.VenAPRetnPcntColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VenAPRetnPcnt' in table 'APVEN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPVEN.VenAPRetnPcntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenSelectNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenSelectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenSelectNull()
            Me(Me.tableAPVEN.VenSelectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenNameNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenNameNull()
            Me(Me.tableAPVEN.VenNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenAdd1Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenAdd1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenAdd1Null()
            Me(Me.tableAPVEN.VenAdd1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenAdd2Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenAdd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenAdd2Null()
            Me(Me.tableAPVEN.VenAdd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenAdd3Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenAdd3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenAdd3Null()
            Me(Me.tableAPVEN.VenAdd3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenCityNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenCityNull()
            Me(Me.tableAPVEN.VenCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenStNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenStColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenStNull()
            Me(Me.tableAPVEN.VenStColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenZipNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenZipNull()
            Me(Me.tableAPVEN.VenZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenTypeNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenTypeNull()
            Me(Me.tableAPVEN.VenTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenCont1Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenCont1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenCont1Null()
            Me(Me.tableAPVEN.VenCont1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenPhNo1Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenPhNo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenPhNo1Null()
            Me(Me.tableAPVEN.VenPhNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenCont2Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenCont2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenCont2Null()
            Me(Me.tableAPVEN.VenCont2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenPhNo2Null() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenPhNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenPhNo2Null()
            Me(Me.tableAPVEN.VenPhNo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenSocNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenSocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenSocNull()
            Me(Me.tableAPVEN.VenSocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenFaxNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenFaxNull()
            Me(Me.tableAPVEN.VenFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenPagrNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenPagrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenPagrNull()
            Me(Me.tableAPVEN.VenPagrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenMoblNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenMoblColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenMoblNull()
            Me(Me.tableAPVEN.VenMoblColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenEMalNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenEMalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenEMalNull()
            Me(Me.tableAPVEN.VenEMalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenWebNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenWebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenWebNull()
            Me(Me.tableAPVEN.VenWebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenTermNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenTermColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVenTermNull()
            Me(Me.tableAPVEN.VenTermColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVenGlNoNull() As Boolean
            Return Me.IsNull(Me.tableAPVEN.VenGlNoColumn)
        End Function
        
    End Class
    
End Class
