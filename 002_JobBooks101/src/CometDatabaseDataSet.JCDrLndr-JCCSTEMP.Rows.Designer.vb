Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JCDrLndrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ST() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.STColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ST' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.STColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDrLndr.ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip' in table 'JCDrLndr' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDrLndr.ZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLenderNameNull() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.LenderNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLenderNameNull()
            Me(Me.tableJCDrLndr.LenderNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNameNull() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.ContactNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNameNull()
            Me(Me.tableJCDrLndr.ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tableJCDrLndr.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactFaxNull() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.ContactFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactFaxNull()
            Me(Me.tableJCDrLndr.ContactFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddr1Null() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.Addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddr1Null()
            Me(Me.tableJCDrLndr.Addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddr2Null() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.Addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddr2Null()
            Me(Me.tableJCDrLndr.Addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddr3Null() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.Addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddr3Null()
            Me(Me.tableJCDrLndr.Addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableJCDrLndr.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTNull() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.STColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTNull()
            Me(Me.tableJCDrLndr.STColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipNull() As Boolean
            Return Me.IsNull(Me.tableJCDrLndr.ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipNull()
            Me(Me.tableJCDrLndr.ZipColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JCDATTEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCDATTEMP As JCDATTEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCDATTEMP = CType(Me.Table,JCDATTEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSqNo() As Integer
            Get
                Return CType(Me(Me.tableJCDATTEMP.DatSqNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatSqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSorc() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatSorcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSorc' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatSorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatUpdat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatUpdatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatUpdat' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatUpdatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDate' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPrNo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatPrNoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPrNo' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatPrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatJbNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatJbNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatJbNo' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatJbNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPhNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatPhNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPhNo' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatPhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatVnNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatVnNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatVnNo' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatVnNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatRefr() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatRefrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatRefr' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatRefrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatQnty() As Double
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatQntyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatQnty' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatQntyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAmnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatAmntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAmnt' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatComt() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatComtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatComt' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatComtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDebit() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatDebitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDebit' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCredit() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatCreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCredit' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatCreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPost' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatOptrID() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCDATTEMP.DatOptrIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatOptrID' in table 'JCDATTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCDATTEMP.DatOptrIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatSorcNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatSorcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatSorcNull()
            Me(Me.tableJCDATTEMP.DatSorcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatUpdatNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatUpdatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatUpdatNull()
            Me(Me.tableJCDATTEMP.DatUpdatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDateNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDateNull()
            Me(Me.tableJCDATTEMP.DatDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPrNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatPrNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPrNoNull()
            Me(Me.tableJCDATTEMP.DatPrNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatJbNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatJbNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatJbNoNull()
            Me(Me.tableJCDATTEMP.DatJbNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPhNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatPhNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPhNoNull()
            Me(Me.tableJCDATTEMP.DatPhNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatVnNoNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatVnNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatVnNoNull()
            Me(Me.tableJCDATTEMP.DatVnNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatRefrNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatRefrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatRefrNull()
            Me(Me.tableJCDATTEMP.DatRefrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatQntyNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatQntyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatQntyNull()
            Me(Me.tableJCDATTEMP.DatQntyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatAmntNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatAmntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatAmntNull()
            Me(Me.tableJCDATTEMP.DatAmntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatComtNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatComtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatComtNull()
            Me(Me.tableJCDATTEMP.DatComtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatDebitNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatDebitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatDebitNull()
            Me(Me.tableJCDATTEMP.DatDebitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatCreditNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatCreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatCreditNull()
            Me(Me.tableJCDATTEMP.DatCreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatPostNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatPostNull()
            Me(Me.tableJCDATTEMP.DatPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatOptrIDNull() As Boolean
            Return Me.IsNull(Me.tableJCDATTEMP.DatOptrIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatOptrIDNull()
            Me(Me.tableJCDATTEMP.DatOptrIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class JCCSTEMPRow
        Inherits Global.System.Data.DataRow
        
        Private tableJCCSTEMP As JCCSTEMPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJCCSTEMP = CType(Me.Table,JCCSTEMPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPrNo() As Byte
            Get
                Return CType(Me(Me.tableJCCSTEMP.DatPrNoColumn),Byte)
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatPrNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatJbNo() As Integer
            Get
                Return CType(Me(Me.tableJCCSTEMP.DatJbNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatJbNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSqNo() As Integer
            Get
                Return CType(Me(Me.tableJCCSTEMP.DatSqNoColumn),Integer)
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatSqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatSorc() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatSorcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatSorc' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatSorcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDate' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatPhNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatPhNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatPhNo' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatPhNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatRefr() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatRefrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatRefr' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatRefrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatAmnt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatAmntColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatAmnt' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatAmntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatComt() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatComtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatComt' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatComtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatDebit() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatDebitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatDebit' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatDebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatCredit() As String
            Get
                Try 
                    Return CType(Me(Me.tableJCCSTEMP.DatCreditColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatCredit' in table 'JCCSTEMP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJCCSTEMP.DatCreditColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
