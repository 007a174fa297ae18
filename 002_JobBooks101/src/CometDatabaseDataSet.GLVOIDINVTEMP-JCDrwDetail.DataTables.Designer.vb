Option Strict Off
Option Explicit On

Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GLVOIDINVTEMPDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GLVOIDINVTEMPRow
            Get
                Return CType(Me.Rows(index),GLVOIDINVTEMPRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGLVOIDINVTEMPRow(ByVal row As GLVOIDINVTEMPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGLVOIDINVTEMPRow(ByVal DatSor As String, ByVal DatDate As Date, ByVal DatDist As Single, ByVal DatRefr As String, ByVal DatAcct As String, ByVal DatDbit As Decimal, ByVal DatCrdt As Decimal, ByVal DatComnt As String, ByVal DatPost As Boolean, ByVal DatOptrID As String) As GLVOIDINVTEMPRow
            Dim rowGLVOIDINVTEMPRow As GLVOIDINVTEMPRow = CType(Me.NewRow,GLVOIDINVTEMPRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DatSor, DatDate, DatDist, DatRefr, DatAcct, DatDbit, DatCrdt, DatComnt, DatPost, DatOptrID}
            rowGLVOIDINVTEMPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGLVOIDINVTEMPRow)
            Return rowGLVOIDINVTEMPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDatSqNo(ByVal DatSqNo As Integer) As GLVOIDINVTEMPRow
            Return CType(Me.Rows.Find(New Object() {DatSqNo}),GLVOIDINVTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLVOIDINVTEMPDataTable = CType(MyBase.Clone,GLVOIDINVTEMPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLVOIDINVTEMPDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDatSqNo = MyBase.Columns("DatSqNo")
            Me.columnDatSor = MyBase.Columns("DatSor")
            Me.columnDatDate = MyBase.Columns("DatDate")
            Me.columnDatDist = MyBase.Columns("DatDist")
            Me.columnDatRefr = MyBase.Columns("DatRefr")
            Me.columnDatAcct = MyBase.Columns("DatAcct")
            Me.columnDatDbit = MyBase.Columns("DatDbit")
            Me.columnDatCrdt = MyBase.Columns("DatCrdt")
            Me.columnDatComnt = MyBase.Columns("DatComnt")
            Me.columnDatPost = MyBase.Columns("DatPost")
            Me.columnDatOptrID = MyBase.Columns("DatOptrID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDatSqNo = New Global.System.Data.DataColumn("DatSqNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSqNo)
            Me.columnDatSor = New Global.System.Data.DataColumn("DatSor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSor)
            Me.columnDatDate = New Global.System.Data.DataColumn("DatDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDate)
            Me.columnDatDist = New Global.System.Data.DataColumn("DatDist", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDist)
            Me.columnDatRefr = New Global.System.Data.DataColumn("DatRefr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatRefr)
            Me.columnDatAcct = New Global.System.Data.DataColumn("DatAcct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatAcct)
            Me.columnDatDbit = New Global.System.Data.DataColumn("DatDbit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatDbit)
            Me.columnDatCrdt = New Global.System.Data.DataColumn("DatCrdt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatCrdt)
            Me.columnDatComnt = New Global.System.Data.DataColumn("DatComnt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatComnt)
            Me.columnDatPost = New Global.System.Data.DataColumn("DatPost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatPost)
            Me.columnDatOptrID = New Global.System.Data.DataColumn("DatOptrID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatOptrID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatSqNo}, true))
            Me.columnDatSqNo.AutoIncrement = true
            Me.columnDatSqNo.AllowDBNull = false
            Me.columnDatSqNo.Unique = true
            Me.columnDatSor.MaxLength = 2
            Me.columnDatRefr.MaxLength = 15
            Me.columnDatAcct.MaxLength = 13
            Me.columnDatComnt.MaxLength = 50
            Me.columnDatOptrID.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGLVOIDINVTEMPRow() As GLVOIDINVTEMPRow
            Return CType(Me.NewRow,GLVOIDINVTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLVOIDINVTEMPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLVOIDINVTEMPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GLVOIDINVTEMPRowChangedEvent) Is Nothing) Then
                RaiseEvent GLVOIDINVTEMPRowChanged(Me, New GLVOIDINVTEMPRowChangeEvent(CType(e.Row,GLVOIDINVTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GLVOIDINVTEMPRowChangingEvent) Is Nothing) Then
                RaiseEvent GLVOIDINVTEMPRowChanging(Me, New GLVOIDINVTEMPRowChangeEvent(CType(e.Row,GLVOIDINVTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GLVOIDINVTEMPRowDeletedEvent) Is Nothing) Then
                RaiseEvent GLVOIDINVTEMPRowDeleted(Me, New GLVOIDINVTEMPRowChangeEvent(CType(e.Row,GLVOIDINVTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GLVOIDINVTEMPRowDeletingEvent) Is Nothing) Then
                RaiseEvent GLVOIDINVTEMPRowDeleting(Me, New GLVOIDINVTEMPRowChangeEvent(CType(e.Row,GLVOIDINVTEMPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGLVOIDINVTEMPRow(ByVal row As GLVOIDINVTEMPRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CometDatabaseDataSet = New CometDatabaseDataSet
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
            attribute2.FixedValue = "GLVOIDINVTEMPDataTable"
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
    Partial Public Class JCDrwDetailDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDtlPrjNo As Global.System.Data.DataColumn
        
        Private columnDtlJobNo As Global.System.Data.DataColumn
        
        Private columnDtlPhaseID As Global.System.Data.DataColumn
        
        Private columnDtlPhase As Global.System.Data.DataColumn
        
        Private columnDtlPercent As Global.System.Data.DataColumn
        
        Private columnDtlDraw01 As Global.System.Data.DataColumn
        
        Private columnDtlDraw02 As Global.System.Data.DataColumn
        
        Private columnDtlDraw03 As Global.System.Data.DataColumn
        
        Private columnDtlDraw04 As Global.System.Data.DataColumn
        
        Private columnDtlDraw05 As Global.System.Data.DataColumn
        
        Private columnDtlDraw06 As Global.System.Data.DataColumn
        
        Private columnDtlDraw07 As Global.System.Data.DataColumn
        
        Private columnDtlDraw08 As Global.System.Data.DataColumn
        
        Private columnDtlDraw09 As Global.System.Data.DataColumn
        
        Private columnDtlDraw10 As Global.System.Data.DataColumn
        
        Private columnDtlDraw11 As Global.System.Data.DataColumn
        
        Private columnDtlDraw12 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JCDrwDetail"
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
        Public ReadOnly Property DtlPrjNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlPrjNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlJobNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlJobNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlPhaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlPhaseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlPhaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlPhase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtlDraw12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDtlDraw12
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JCDrwDetailRow
            Get
                Return CType(Me.Rows(index),JCDrwDetailRow)
            End Get
        End Property
        
        Public Event JCDrwDetailRowChanging As JCDrwDetailRowChangeEventHandler
        
        Public Event JCDrwDetailRowChanged As JCDrwDetailRowChangeEventHandler
        
        Public Event JCDrwDetailRowDeleting As JCDrwDetailRowChangeEventHandler
        
        Public Event JCDrwDetailRowDeleted As JCDrwDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJCDrwDetailRow(ByVal row As JCDrwDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJCDrwDetailRow( _
                    ByVal DtlPrjNo As Short,  _
                    ByVal DtlJobNo As Integer,  _
                    ByVal DtlPhaseID As Integer,  _
                    ByVal DtlPhase As String,  _
                    ByVal DtlPercent As Short,  _
                    ByVal DtlDraw01 As Decimal,  _
                    ByVal DtlDraw02 As Decimal,  _
                    ByVal DtlDraw03 As Decimal,  _
                    ByVal DtlDraw04 As Decimal,  _
                    ByVal DtlDraw05 As Decimal,  _
                    ByVal DtlDraw06 As Decimal,  _
                    ByVal DtlDraw07 As Decimal,  _
                    ByVal DtlDraw08 As Decimal,  _
                    ByVal DtlDraw09 As Decimal,  _
                    ByVal DtlDraw10 As Decimal,  _
                    ByVal DtlDraw11 As Decimal,  _
                    ByVal DtlDraw12 As Decimal) As JCDrwDetailRow
            Dim rowJCDrwDetailRow As JCDrwDetailRow = CType(Me.NewRow,JCDrwDetailRow)
            Dim columnValuesArray() As Object = New Object() {DtlPrjNo, DtlJobNo, DtlPhaseID, DtlPhase, DtlPercent, DtlDraw01, DtlDraw02, DtlDraw03, DtlDraw04, DtlDraw05, DtlDraw06, DtlDraw07, DtlDraw08, DtlDraw09, DtlDraw10, DtlDraw11, DtlDraw12}
            rowJCDrwDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJCDrwDetailRow)
            Return rowJCDrwDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDtlPrjNoDtlJobNoDtlPhaseID(ByVal DtlPrjNo As Short, ByVal DtlJobNo As Integer, ByVal DtlPhaseID As Integer) As JCDrwDetailRow
            Return CType(Me.Rows.Find(New Object() {DtlPrjNo, DtlJobNo, DtlPhaseID}),JCDrwDetailRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JCDrwDetailDataTable = CType(MyBase.Clone,JCDrwDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JCDrwDetailDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDtlPrjNo = MyBase.Columns("DtlPrjNo")
            Me.columnDtlJobNo = MyBase.Columns("DtlJobNo")
            Me.columnDtlPhaseID = MyBase.Columns("DtlPhaseID")
            Me.columnDtlPhase = MyBase.Columns("DtlPhase")
            Me.columnDtlPercent = MyBase.Columns("DtlPercent")
            Me.columnDtlDraw01 = MyBase.Columns("DtlDraw01")
            Me.columnDtlDraw02 = MyBase.Columns("DtlDraw02")
            Me.columnDtlDraw03 = MyBase.Columns("DtlDraw03")
            Me.columnDtlDraw04 = MyBase.Columns("DtlDraw04")
            Me.columnDtlDraw05 = MyBase.Columns("DtlDraw05")
            Me.columnDtlDraw06 = MyBase.Columns("DtlDraw06")
            Me.columnDtlDraw07 = MyBase.Columns("DtlDraw07")
            Me.columnDtlDraw08 = MyBase.Columns("DtlDraw08")
            Me.columnDtlDraw09 = MyBase.Columns("DtlDraw09")
            Me.columnDtlDraw10 = MyBase.Columns("DtlDraw10")
            Me.columnDtlDraw11 = MyBase.Columns("DtlDraw11")
            Me.columnDtlDraw12 = MyBase.Columns("DtlDraw12")
        End Sub
        
    End Class
    
End Class
