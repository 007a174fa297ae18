Option Strict Off
Option Explicit On

Partial Public Class MainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SHCMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCmpNo = New Global.System.Data.DataColumn("CmpNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpNo)
            Me.columnCmpName = New Global.System.Data.DataColumn("CmpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpName)
            Me.columnCmpAdd1 = New Global.System.Data.DataColumn("CmpAdd1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpAdd1)
            Me.columnCmpAdd2 = New Global.System.Data.DataColumn("CmpAdd2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpAdd2)
            Me.columnCmpAdd3 = New Global.System.Data.DataColumn("CmpAdd3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpAdd3)
            Me.columnCmpDBName = New Global.System.Data.DataColumn("CmpDBName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpDBName)
            Me.columnCmpCity = New Global.System.Data.DataColumn("CmpCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpCity)
            Me.columnCmpSt = New Global.System.Data.DataColumn("CmpSt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpSt)
            Me.columnCmpZip = New Global.System.Data.DataColumn("CmpZip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpZip)
            Me.columnCmpPhon = New Global.System.Data.DataColumn("CmpPhon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpPhon)
            Me.columnCmpFax = New Global.System.Data.DataColumn("CmpFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpFax)
            Me.columnCmpEMal = New Global.System.Data.DataColumn("CmpEMal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpEMal)
            Me.columncmpStateID = New Global.System.Data.DataColumn("cmpStateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpStateID)
            Me.columnCmpWeb = New Global.System.Data.DataColumn("CmpWeb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpWeb)
            Me.columnCmpFedId = New Global.System.Data.DataColumn("CmpFedId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpFedId)
            Me.columnCmpJC = New Global.System.Data.DataColumn("CmpJC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpJC)
            Me.columnCmpResB = New Global.System.Data.DataColumn("CmpResB", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpResB)
            Me.columnCmpDest = New Global.System.Data.DataColumn("CmpDest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpDest)
            Me.columnCmpCopiesOfAPChk = New Global.System.Data.DataColumn("CmpCopiesOfAPChk", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpCopiesOfAPChk)
            Me.columnCmpPRPort = New Global.System.Data.DataColumn("CmpPRPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpPRPort)
            Me.columncmpW2LF = New Global.System.Data.DataColumn("cmpW2LF", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpW2LF)
            Me.columnCmpAPJnl = New Global.System.Data.DataColumn("CmpAPJnl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpAPJnl)
            Me.columnCmpJCJnl = New Global.System.Data.DataColumn("CmpJCJnl", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpJCJnl)
            Me.columnCmpBS = New Global.System.Data.DataColumn("CmpBS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpBS)
            Me.columnCmpBSL = New Global.System.Data.DataColumn("CmpBSL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpBSL)
            Me.columnCmpCsh = New Global.System.Data.DataColumn("CmpCsh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpCsh)
            Me.columnCmpCshL = New Global.System.Data.DataColumn("CmpCshL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpCshL)
            Me.columnCmpPL = New Global.System.Data.DataColumn("CmpPL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpPL)
            Me.columnCmpPLL = New Global.System.Data.DataColumn("CmpPLL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpPLL)
            Me.columnCmpSlsL = New Global.System.Data.DataColumn("CmpSlsL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpSlsL)
            Me.columnCmpCst = New Global.System.Data.DataColumn("CmpCst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpCst)
            Me.columnCmpExp = New Global.System.Data.DataColumn("CmpExp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpExp)
            Me.columnCmpDiscAcc = New Global.System.Data.DataColumn("CmpDiscAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpDiscAcc)
            Me.columnCmpCompAcc = New Global.System.Data.DataColumn("CmpCompAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpCompAcc)
            Me.columnCmpGenLiabilityAcc = New Global.System.Data.DataColumn("CmpGenLiabilityAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpGenLiabilityAcc)
            Me.columnCmpRetnAcc = New Global.System.Data.DataColumn("CmpRetnAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpRetnAcc)
            Me.columnCmpGLRetnAcc = New Global.System.Data.DataColumn("CmpGLRetnAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpGLRetnAcc)
            Me.columnCmpProfitAcc = New Global.System.Data.DataColumn("CmpProfitAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpProfitAcc)
            Me.columnCmpSerChAcc = New Global.System.Data.DataColumn("CmpSerChAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpSerChAcc)
            Me.columnCmpIntErndAcc = New Global.System.Data.DataColumn("CmpIntErndAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpIntErndAcc)
            Me.columnCmpWiPAccY = New Global.System.Data.DataColumn("CmpWiPAccY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpWiPAccY)
            Me.columnCmpWiPAcc = New Global.System.Data.DataColumn("CmpWiPAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpWiPAcc)
            Me.columnCmpConsAccY = New Global.System.Data.DataColumn("CmpConsAccY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpConsAccY)
            Me.columnCmpConsAcc = New Global.System.Data.DataColumn("CmpConsAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpConsAcc)
            Me.columnCmpBillAccY = New Global.System.Data.DataColumn("CmpBillAccY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpBillAccY)
            Me.columnCmpBillAcc = New Global.System.Data.DataColumn("CmpBillAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpBillAcc)
            Me.columnCmpRevAccY = New Global.System.Data.DataColumn("CmpRevAccY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpRevAccY)
            Me.columnCmpRevAcc = New Global.System.Data.DataColumn("CmpRevAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpRevAcc)
            Me.columnCmpEarnAccY = New Global.System.Data.DataColumn("CmpEarnAccY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpEarnAccY)
            Me.columnCmpEarnAcc = New Global.System.Data.DataColumn("CmpEarnAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpEarnAcc)
            Me.columnCmpLoanAccY = New Global.System.Data.DataColumn("CmpLoanAccY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpLoanAccY)
            Me.columnCmpLoanAcc = New Global.System.Data.DataColumn("CmpLoanAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpLoanAcc)
            Me.columncmpFYStart = New Global.System.Data.DataColumn("cmpFYStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpFYStart)
            Me.columncmpFYEnd = New Global.System.Data.DataColumn("cmpFYEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpFYEnd)
            Me.columncmpPeriod13Cutoff = New Global.System.Data.DataColumn("cmpPeriod13Cutoff", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpPeriod13Cutoff)
            Me.columncmpPONoofInvCopy = New Global.System.Data.DataColumn("cmpPONoofInvCopy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpPONoofInvCopy)
            Me.columncmpPOInvFormat = New Global.System.Data.DataColumn("cmpPOInvFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpPOInvFormat)
            Me.columncmpStInvNo = New Global.System.Data.DataColumn("cmpStInvNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpStInvNo)
            Me.columncmpNoofInvCopy = New Global.System.Data.DataColumn("cmpNoofInvCopy", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpNoofInvCopy)
            Me.columncmpSalTaxGlAcct = New Global.System.Data.DataColumn("cmpSalTaxGlAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpSalTaxGlAcct)
            Me.columncmpRetainageGlAcct = New Global.System.Data.DataColumn("cmpRetainageGlAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncmpRetainageGlAcct)
            Me.columnCmpAP = New Global.System.Data.DataColumn("CmpAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpAP)
            Me.columnCmpAPAcc = New Global.System.Data.DataColumn("CmpAPAcc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpAPAcc)
            Me.columnCmpNbrJobs = New Global.System.Data.DataColumn("CmpNbrJobs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCmpNbrJobs)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCmpNo}, true))
            Me.columnCmpNo.AllowDBNull = false
            Me.columnCmpNo.Unique = true
            Me.columnCmpName.MaxLength = 45
            Me.columnCmpAdd1.MaxLength = 45
            Me.columnCmpAdd2.MaxLength = 45
            Me.columnCmpAdd3.MaxLength = 45
            Me.columnCmpDBName.MaxLength = 15
            Me.columnCmpCity.MaxLength = 35
            Me.columnCmpSt.MaxLength = 4
            Me.columnCmpZip.MaxLength = 10
            Me.columnCmpPhon.MaxLength = 15
            Me.columnCmpFax.MaxLength = 15
            Me.columnCmpEMal.MaxLength = 50
            Me.columncmpStateID.MaxLength = 16
            Me.columnCmpWeb.MaxLength = 50
            Me.columnCmpFedId.MaxLength = 15
            Me.columnCmpJC.MaxLength = 50
            Me.columnCmpDest.MaxLength = 1
            Me.columnCmpPRPort.MaxLength = 50
            Me.columnCmpBS.MaxLength = 13
            Me.columnCmpBSL.MaxLength = 13
            Me.columnCmpCsh.MaxLength = 13
            Me.columnCmpCshL.MaxLength = 13
            Me.columnCmpPL.MaxLength = 13
            Me.columnCmpPLL.MaxLength = 13
            Me.columnCmpSlsL.MaxLength = 13
            Me.columnCmpCst.MaxLength = 13
            Me.columnCmpExp.MaxLength = 13
            Me.columnCmpDiscAcc.MaxLength = 13
            Me.columnCmpCompAcc.MaxLength = 13
            Me.columnCmpGenLiabilityAcc.MaxLength = 13
            Me.columnCmpRetnAcc.MaxLength = 13
            Me.columnCmpGLRetnAcc.MaxLength = 13
            Me.columnCmpProfitAcc.MaxLength = 13
            Me.columnCmpSerChAcc.MaxLength = 13
            Me.columnCmpIntErndAcc.MaxLength = 13
            Me.columnCmpWiPAcc.MaxLength = 13
            Me.columnCmpConsAcc.MaxLength = 13
            Me.columnCmpBillAcc.MaxLength = 13
            Me.columnCmpRevAcc.MaxLength = 13
            Me.columnCmpEarnAcc.MaxLength = 13
            Me.columnCmpLoanAcc.MaxLength = 13
            Me.columncmpPONoofInvCopy.MaxLength = 50
            Me.columncmpPOInvFormat.MaxLength = 50
            Me.columncmpStInvNo.MaxLength = 15
            Me.columncmpSalTaxGlAcct.MaxLength = 13
            Me.columncmpRetainageGlAcct.MaxLength = 13
            Me.columnCmpAP.MaxLength = 1
            Me.columnCmpAPAcc.MaxLength = 13
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSHCMPRow() As SHCMPRow
            Return CType(Me.NewRow,SHCMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SHCMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SHCMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SHCMPRowChangedEvent) Is Nothing) Then
                RaiseEvent SHCMPRowChanged(Me, New SHCMPRowChangeEvent(CType(e.Row,SHCMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SHCMPRowChangingEvent) Is Nothing) Then
                RaiseEvent SHCMPRowChanging(Me, New SHCMPRowChangeEvent(CType(e.Row,SHCMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SHCMPRowDeletedEvent) Is Nothing) Then
                RaiseEvent SHCMPRowDeleted(Me, New SHCMPRowChangeEvent(CType(e.Row,SHCMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SHCMPRowDeletingEvent) Is Nothing) Then
                RaiseEvent SHCMPRowDeleting(Me, New SHCMPRowChangeEvent(CType(e.Row,SHCMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSHCMPRow(ByVal row As SHCMPRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As MainDataSet = New MainDataSet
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
            attribute2.FixedValue = "SHCMPDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SHADMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUsrCmpNo As Global.System.Data.DataColumn
        
        Private columnUsrAccCode As Global.System.Data.DataColumn
        
        Private columnUsrAccName As Global.System.Data.DataColumn
        
        Private columnUsrEnable As Global.System.Data.DataColumn
        
        Private columnUsrPassword As Global.System.Data.DataColumn
        
        Private columnUsrAdmin As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SHADM"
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
        Public ReadOnly Property UsrCmpNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsrCmpNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsrAccCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsrAccCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsrAccNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsrAccName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsrEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsrEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsrPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsrPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UsrAdminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsrAdmin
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SHADMRow
            Get
                Return CType(Me.Rows(index),SHADMRow)
            End Get
        End Property
        
        Public Event SHADMRowChanging As SHADMRowChangeEventHandler
        
        Public Event SHADMRowChanged As SHADMRowChangeEventHandler
        
        Public Event SHADMRowDeleting As SHADMRowChangeEventHandler
        
        Public Event SHADMRowDeleted As SHADMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSHADMRow(ByVal row As SHADMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSHADMRow(ByVal UsrCmpNo As Integer, ByVal UsrAccCode As String, ByVal UsrAccName As String, ByVal UsrEnable As Boolean, ByVal UsrPassword As String, ByVal UsrAdmin As Boolean) As SHADMRow
            Dim rowSHADMRow As SHADMRow = CType(Me.NewRow,SHADMRow)
            Dim columnValuesArray() As Object = New Object() {UsrCmpNo, UsrAccCode, UsrAccName, UsrEnable, UsrPassword, UsrAdmin}
            rowSHADMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSHADMRow)
            Return rowSHADMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUsrCmpNoUsrAccCode(ByVal UsrCmpNo As Integer, ByVal UsrAccCode As String) As SHADMRow
            Return CType(Me.Rows.Find(New Object() {UsrCmpNo, UsrAccCode}),SHADMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SHADMDataTable = CType(MyBase.Clone,SHADMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SHADMDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUsrCmpNo = MyBase.Columns("UsrCmpNo")
            Me.columnUsrAccCode = MyBase.Columns("UsrAccCode")
            Me.columnUsrAccName = MyBase.Columns("UsrAccName")
            Me.columnUsrEnable = MyBase.Columns("UsrEnable")
            Me.columnUsrPassword = MyBase.Columns("UsrPassword")
            Me.columnUsrAdmin = MyBase.Columns("UsrAdmin")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUsrCmpNo = New Global.System.Data.DataColumn("UsrCmpNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrCmpNo)
            Me.columnUsrAccCode = New Global.System.Data.DataColumn("UsrAccCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrAccCode)
            Me.columnUsrAccName = New Global.System.Data.DataColumn("UsrAccName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrAccName)
            Me.columnUsrEnable = New Global.System.Data.DataColumn("UsrEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrEnable)
            Me.columnUsrPassword = New Global.System.Data.DataColumn("UsrPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrPassword)
            Me.columnUsrAdmin = New Global.System.Data.DataColumn("UsrAdmin", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrAdmin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUsrCmpNo, Me.columnUsrAccCode}, true))
            Me.columnUsrCmpNo.AllowDBNull = false
            Me.columnUsrAccCode.AllowDBNull = false
            Me.columnUsrAccCode.MaxLength = 20
            Me.columnUsrAccName.MaxLength = 30
            Me.columnUsrPassword.MaxLength = 24
        End Sub
        
    End Class
    
End Class
