Option Strict Off
Option Explicit On

Partial Public Class MainDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SHCMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCmpNo As Global.System.Data.DataColumn
        
        Private columnCmpName As Global.System.Data.DataColumn
        
        Private columnCmpAdd1 As Global.System.Data.DataColumn
        
        Private columnCmpAdd2 As Global.System.Data.DataColumn
        
        Private columnCmpAdd3 As Global.System.Data.DataColumn
        
        Private columnCmpDBName As Global.System.Data.DataColumn
        
        Private columnCmpCity As Global.System.Data.DataColumn
        
        Private columnCmpSt As Global.System.Data.DataColumn
        
        Private columnCmpZip As Global.System.Data.DataColumn
        
        Private columnCmpPhon As Global.System.Data.DataColumn
        
        Private columnCmpFax As Global.System.Data.DataColumn
        
        Private columnCmpEMal As Global.System.Data.DataColumn
        
        Private columncmpStateID As Global.System.Data.DataColumn
        
        Private columnCmpWeb As Global.System.Data.DataColumn
        
        Private columnCmpFedId As Global.System.Data.DataColumn
        
        Private columnCmpJC As Global.System.Data.DataColumn
        
        Private columnCmpResB As Global.System.Data.DataColumn
        
        Private columnCmpDest As Global.System.Data.DataColumn
        
        Private columnCmpCopiesOfAPChk As Global.System.Data.DataColumn
        
        Private columnCmpPRPort As Global.System.Data.DataColumn
        
        Private columncmpW2LF As Global.System.Data.DataColumn
        
        Private columnCmpAPJnl As Global.System.Data.DataColumn
        
        Private columnCmpJCJnl As Global.System.Data.DataColumn
        
        Private columnCmpBS As Global.System.Data.DataColumn
        
        Private columnCmpBSL As Global.System.Data.DataColumn
        
        Private columnCmpCsh As Global.System.Data.DataColumn
        
        Private columnCmpCshL As Global.System.Data.DataColumn
        
        Private columnCmpPL As Global.System.Data.DataColumn
        
        Private columnCmpPLL As Global.System.Data.DataColumn
        
        Private columnCmpSlsL As Global.System.Data.DataColumn
        
        Private columnCmpCst As Global.System.Data.DataColumn
        
        Private columnCmpExp As Global.System.Data.DataColumn
        
        Private columnCmpDiscAcc As Global.System.Data.DataColumn
        
        Private columnCmpCompAcc As Global.System.Data.DataColumn
        
        Private columnCmpGenLiabilityAcc As Global.System.Data.DataColumn
        
        Private columnCmpRetnAcc As Global.System.Data.DataColumn
        
        Private columnCmpGLRetnAcc As Global.System.Data.DataColumn
        
        Private columnCmpProfitAcc As Global.System.Data.DataColumn
        
        Private columnCmpSerChAcc As Global.System.Data.DataColumn
        
        Private columnCmpIntErndAcc As Global.System.Data.DataColumn
        
        Private columnCmpWiPAccY As Global.System.Data.DataColumn
        
        Private columnCmpWiPAcc As Global.System.Data.DataColumn
        
        Private columnCmpConsAccY As Global.System.Data.DataColumn
        
        Private columnCmpConsAcc As Global.System.Data.DataColumn
        
        Private columnCmpBillAccY As Global.System.Data.DataColumn
        
        Private columnCmpBillAcc As Global.System.Data.DataColumn
        
        Private columnCmpRevAccY As Global.System.Data.DataColumn
        
        Private columnCmpRevAcc As Global.System.Data.DataColumn
        
        Private columnCmpEarnAccY As Global.System.Data.DataColumn
        
        Private columnCmpEarnAcc As Global.System.Data.DataColumn
        
        Private columnCmpLoanAccY As Global.System.Data.DataColumn
        
        Private columnCmpLoanAcc As Global.System.Data.DataColumn
        
        Private columncmpFYStart As Global.System.Data.DataColumn
        
        Private columncmpFYEnd As Global.System.Data.DataColumn
        
        Private columncmpPeriod13Cutoff As Global.System.Data.DataColumn
        
        Private columncmpPONoofInvCopy As Global.System.Data.DataColumn
        
        Private columncmpPOInvFormat As Global.System.Data.DataColumn
        
        Private columncmpStInvNo As Global.System.Data.DataColumn
        
        Private columncmpNoofInvCopy As Global.System.Data.DataColumn
        
        Private columncmpSalTaxGlAcct As Global.System.Data.DataColumn
        
        Private columncmpRetainageGlAcct As Global.System.Data.DataColumn
        
        Private columnCmpAP As Global.System.Data.DataColumn
        
        Private columnCmpAPAcc As Global.System.Data.DataColumn
        
        Private columnCmpNbrJobs As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SHCMP"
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
        Public ReadOnly Property CmpNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpAdd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpAdd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpAdd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpAdd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpAdd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpAdd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpDBNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpDBName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpSt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpPhonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpPhon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpEMalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpEMal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpStateIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpStateID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpWebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpWeb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpFedIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpFedId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpJCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpJC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpResBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpResB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpDestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpDest
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpCopiesOfAPChkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpCopiesOfAPChk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpPRPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpPRPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpW2LFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpW2LF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpAPJnlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpAPJnl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpJCJnlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpJCJnl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpBSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpBS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpBSLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpBSL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpCshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpCsh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpCshLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpCshL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpPLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpPL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpPLLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpPLL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpSlsLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpSlsL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpCstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpCst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpExpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpExp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpDiscAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpDiscAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpCompAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpCompAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpGenLiabilityAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpGenLiabilityAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpRetnAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpRetnAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpGLRetnAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpGLRetnAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpProfitAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpProfitAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpSerChAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpSerChAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpIntErndAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpIntErndAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpWiPAccYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpWiPAccY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpWiPAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpWiPAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpConsAccYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpConsAccY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpConsAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpConsAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpBillAccYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpBillAccY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpBillAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpBillAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpRevAccYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpRevAccY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpRevAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpRevAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpEarnAccYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpEarnAccY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpEarnAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpEarnAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpLoanAccYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpLoanAccY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpLoanAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpLoanAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpFYStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpFYStart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpFYEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpFYEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpPeriod13CutoffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpPeriod13Cutoff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpPONoofInvCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpPONoofInvCopy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpPOInvFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpPOInvFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpStInvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpStInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpNoofInvCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpNoofInvCopy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpSalTaxGlAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpSalTaxGlAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmpRetainageGlAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncmpRetainageGlAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpAP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpAPAccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpAPAcc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CmpNbrJobsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCmpNbrJobs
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SHCMPRow
            Get
                Return CType(Me.Rows(index),SHCMPRow)
            End Get
        End Property
        
        Public Event SHCMPRowChanging As SHCMPRowChangeEventHandler
        
        Public Event SHCMPRowChanged As SHCMPRowChangeEventHandler
        
        Public Event SHCMPRowDeleting As SHCMPRowChangeEventHandler
        
        Public Event SHCMPRowDeleted As SHCMPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSHCMPRow(ByVal row As SHCMPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSHCMPRow( _
                    ByVal CmpNo As Integer,  _
                    ByVal CmpName As String,  _
                    ByVal CmpAdd1 As String,  _
                    ByVal CmpAdd2 As String,  _
                    ByVal CmpAdd3 As String,  _
                    ByVal CmpDBName As String,  _
                    ByVal CmpCity As String,  _
                    ByVal CmpSt As String,  _
                    ByVal CmpZip As String,  _
                    ByVal CmpPhon As String,  _
                    ByVal CmpFax As String,  _
                    ByVal CmpEMal As String,  _
                    ByVal cmpStateID As String,  _
                    ByVal CmpWeb As String,  _
                    ByVal CmpFedId As String,  _
                    ByVal CmpJC As String,  _
                    ByVal CmpResB As Boolean,  _
                    ByVal CmpDest As String,  _
                    ByVal CmpCopiesOfAPChk As Byte,  _
                    ByVal CmpPRPort As String,  _
                    ByVal cmpW2LF As Short,  _
                    ByVal CmpAPJnl As Boolean,  _
                    ByVal CmpJCJnl As Boolean,  _
                    ByVal CmpBS As String,  _
                    ByVal CmpBSL As String,  _
                    ByVal CmpCsh As String,  _
                    ByVal CmpCshL As String,  _
                    ByVal CmpPL As String,  _
                    ByVal CmpPLL As String,  _
                    ByVal CmpSlsL As String,  _
                    ByVal CmpCst As String,  _
                    ByVal CmpExp As String,  _
                    ByVal CmpDiscAcc As String,  _
                    ByVal CmpCompAcc As String,  _
                    ByVal CmpGenLiabilityAcc As String,  _
                    ByVal CmpRetnAcc As String,  _
                    ByVal CmpGLRetnAcc As String,  _
                    ByVal CmpProfitAcc As String,  _
                    ByVal CmpSerChAcc As String,  _
                    ByVal CmpIntErndAcc As String,  _
                    ByVal CmpWiPAccY As Boolean,  _
                    ByVal CmpWiPAcc As String,  _
                    ByVal CmpConsAccY As Boolean,  _
                    ByVal CmpConsAcc As String,  _
                    ByVal CmpBillAccY As Boolean,  _
                    ByVal CmpBillAcc As String,  _
                    ByVal CmpRevAccY As Boolean,  _
                    ByVal CmpRevAcc As String,  _
                    ByVal CmpEarnAccY As Boolean,  _
                    ByVal CmpEarnAcc As String,  _
                    ByVal CmpLoanAccY As Boolean,  _
                    ByVal CmpLoanAcc As String,  _
                    ByVal cmpFYStart As Date,  _
                    ByVal cmpFYEnd As Date,  _
                    ByVal cmpPeriod13Cutoff As Date,  _
                    ByVal cmpPONoofInvCopy As String,  _
                    ByVal cmpPOInvFormat As String,  _
                    ByVal cmpStInvNo As String,  _
                    ByVal cmpNoofInvCopy As Single,  _
                    ByVal cmpSalTaxGlAcct As String,  _
                    ByVal cmpRetainageGlAcct As String,  _
                    ByVal CmpAP As String,  _
                    ByVal CmpAPAcc As String,  _
                    ByVal CmpNbrJobs As Boolean) As SHCMPRow
            Dim rowSHCMPRow As SHCMPRow = CType(Me.NewRow,SHCMPRow)
            Dim columnValuesArray() As Object = New Object() {CmpNo, CmpName, CmpAdd1, CmpAdd2, CmpAdd3, CmpDBName, CmpCity, CmpSt, CmpZip, CmpPhon, CmpFax, CmpEMal, cmpStateID, CmpWeb, CmpFedId, CmpJC, CmpResB, CmpDest, CmpCopiesOfAPChk, CmpPRPort, cmpW2LF, CmpAPJnl, CmpJCJnl, CmpBS, CmpBSL, CmpCsh, CmpCshL, CmpPL, CmpPLL, CmpSlsL, CmpCst, CmpExp, CmpDiscAcc, CmpCompAcc, CmpGenLiabilityAcc, CmpRetnAcc, CmpGLRetnAcc, CmpProfitAcc, CmpSerChAcc, CmpIntErndAcc, CmpWiPAccY, CmpWiPAcc, CmpConsAccY, CmpConsAcc, CmpBillAccY, CmpBillAcc, CmpRevAccY, CmpRevAcc, CmpEarnAccY, CmpEarnAcc, CmpLoanAccY, CmpLoanAcc, cmpFYStart, cmpFYEnd, cmpPeriod13Cutoff, cmpPONoofInvCopy, cmpPOInvFormat, cmpStInvNo, cmpNoofInvCopy, cmpSalTaxGlAcct, cmpRetainageGlAcct, CmpAP, CmpAPAcc, CmpNbrJobs}
            rowSHCMPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSHCMPRow)
            Return rowSHCMPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCmpNo(ByVal CmpNo As Integer) As SHCMPRow
            Return CType(Me.Rows.Find(New Object() {CmpNo}),SHCMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SHCMPDataTable = CType(MyBase.Clone,SHCMPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SHCMPDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCmpNo = MyBase.Columns("CmpNo")
            Me.columnCmpName = MyBase.Columns("CmpName")
            Me.columnCmpAdd1 = MyBase.Columns("CmpAdd1")
            Me.columnCmpAdd2 = MyBase.Columns("CmpAdd2")
            Me.columnCmpAdd3 = MyBase.Columns("CmpAdd3")
            Me.columnCmpDBName = MyBase.Columns("CmpDBName")
            Me.columnCmpCity = MyBase.Columns("CmpCity")
            Me.columnCmpSt = MyBase.Columns("CmpSt")
            Me.columnCmpZip = MyBase.Columns("CmpZip")
            Me.columnCmpPhon = MyBase.Columns("CmpPhon")
            Me.columnCmpFax = MyBase.Columns("CmpFax")
            Me.columnCmpEMal = MyBase.Columns("CmpEMal")
            Me.columncmpStateID = MyBase.Columns("cmpStateID")
            Me.columnCmpWeb = MyBase.Columns("CmpWeb")
            Me.columnCmpFedId = MyBase.Columns("CmpFedId")
            Me.columnCmpJC = MyBase.Columns("CmpJC")
            Me.columnCmpResB = MyBase.Columns("CmpResB")
            Me.columnCmpDest = MyBase.Columns("CmpDest")
            Me.columnCmpCopiesOfAPChk = MyBase.Columns("CmpCopiesOfAPChk")
            Me.columnCmpPRPort = MyBase.Columns("CmpPRPort")
            Me.columncmpW2LF = MyBase.Columns("cmpW2LF")
            Me.columnCmpAPJnl = MyBase.Columns("CmpAPJnl")
            Me.columnCmpJCJnl = MyBase.Columns("CmpJCJnl")
            Me.columnCmpBS = MyBase.Columns("CmpBS")
            Me.columnCmpBSL = MyBase.Columns("CmpBSL")
            Me.columnCmpCsh = MyBase.Columns("CmpCsh")
            Me.columnCmpCshL = MyBase.Columns("CmpCshL")
            Me.columnCmpPL = MyBase.Columns("CmpPL")
            Me.columnCmpPLL = MyBase.Columns("CmpPLL")
            Me.columnCmpSlsL = MyBase.Columns("CmpSlsL")
            Me.columnCmpCst = MyBase.Columns("CmpCst")
            Me.columnCmpExp = MyBase.Columns("CmpExp")
            Me.columnCmpDiscAcc = MyBase.Columns("CmpDiscAcc")
            Me.columnCmpCompAcc = MyBase.Columns("CmpCompAcc")
            Me.columnCmpGenLiabilityAcc = MyBase.Columns("CmpGenLiabilityAcc")
            Me.columnCmpRetnAcc = MyBase.Columns("CmpRetnAcc")
            Me.columnCmpGLRetnAcc = MyBase.Columns("CmpGLRetnAcc")
            Me.columnCmpProfitAcc = MyBase.Columns("CmpProfitAcc")
            Me.columnCmpSerChAcc = MyBase.Columns("CmpSerChAcc")
            Me.columnCmpIntErndAcc = MyBase.Columns("CmpIntErndAcc")
            Me.columnCmpWiPAccY = MyBase.Columns("CmpWiPAccY")
            Me.columnCmpWiPAcc = MyBase.Columns("CmpWiPAcc")
            Me.columnCmpConsAccY = MyBase.Columns("CmpConsAccY")
            Me.columnCmpConsAcc = MyBase.Columns("CmpConsAcc")
            Me.columnCmpBillAccY = MyBase.Columns("CmpBillAccY")
            Me.columnCmpBillAcc = MyBase.Columns("CmpBillAcc")
            Me.columnCmpRevAccY = MyBase.Columns("CmpRevAccY")
            Me.columnCmpRevAcc = MyBase.Columns("CmpRevAcc")
            Me.columnCmpEarnAccY = MyBase.Columns("CmpEarnAccY")
            Me.columnCmpEarnAcc = MyBase.Columns("CmpEarnAcc")
            Me.columnCmpLoanAccY = MyBase.Columns("CmpLoanAccY")
            Me.columnCmpLoanAcc = MyBase.Columns("CmpLoanAcc")
            Me.columncmpFYStart = MyBase.Columns("cmpFYStart")
            Me.columncmpFYEnd = MyBase.Columns("cmpFYEnd")
            Me.columncmpPeriod13Cutoff = MyBase.Columns("cmpPeriod13Cutoff")
            Me.columncmpPONoofInvCopy = MyBase.Columns("cmpPONoofInvCopy")
            Me.columncmpPOInvFormat = MyBase.Columns("cmpPOInvFormat")
            Me.columncmpStInvNo = MyBase.Columns("cmpStInvNo")
            Me.columncmpNoofInvCopy = MyBase.Columns("cmpNoofInvCopy")
            Me.columncmpSalTaxGlAcct = MyBase.Columns("cmpSalTaxGlAcct")
            Me.columncmpRetainageGlAcct = MyBase.Columns("cmpRetainageGlAcct")
            Me.columnCmpAP = MyBase.Columns("CmpAP")
            Me.columnCmpAPAcc = MyBase.Columns("CmpAPAcc")
            Me.columnCmpNbrJobs = MyBase.Columns("CmpNbrJobs")
        End Sub
        
    End Class
    
End Class
