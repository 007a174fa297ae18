' Defines strongly typed ADO.NET tables inside CometDatabaseDataSet for two tables, GLDAT and
' GLDATTEMP, which share the same eleven columns apart from how the first one is named and typed.
' InitClass builds the columns in a fixed order, and that order sets the ItemArray positions the
' Add helpers fill. InitVars re-reads the cached column fields by name after Clone or
' deserialization has rebuilt the columns without running InitClass. Overridden row notifications
' call the base handler first and then raise typed events that carry the typed row. In GLDATTEMP,
' DatSqNo is an auto-increment primary key, which lets its Add helper omit the value and lets
' FindByDatSqNo work.
Option Strict Off
Option Explicit On

Imports Janus.Windows.GridEX
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.Environment
Imports io = System.IO
Imports Microsoft.Win32
Partial Public Class CometDatabaseDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class GLDATDataTable
        Inherits Global.System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Copies table-level settings from an existing table without copying its columns or rows.
        ''' CaseSensitive, Locale and Namespace are set only when they differ from the owning
        ''' DataSet, so values that match the DataSet stay inherited from it. The source table must
        ''' belong to a DataSet, because table.DataSet is dereferenced with no null check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture-name strings, so two distinct CultureInfo
            ' objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Serialization constructor: the base class restores columns and rows from the stream, and
        ''' InitVars then binds the cached column fields to them. Without InitVars, every column
        ''' property would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Column accessors return the fields set by InitClass or InitVars. They are Nothing until
        ''' one of those has run against a table that holds a column with the matching name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatSeqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSeqNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatSorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDist
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatRefrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatRefr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatAcct
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatDbitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDbit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatCrdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatCrdt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatComntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatComnt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatOptrIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatOptrID
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(False) keeps it out of designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder creates every row as GLDATRow. An index
        ''' outside 0 to Count-1 throws from the Rows indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GLDATRow
            Get
                Return CType(Me.Rows(index), GLDATRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from this table, for example from NewGLDATRow, and must not already be
        ''' attached. Otherwise Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddGLDATRow(ByVal row As GLDATRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Unlike the GLDATTEMP helper, the caller supplies the sequence number. It is a Byte, so
        ''' only 0 to 255 fit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddGLDATRow(ByVal DatSeqNo As Byte, ByVal DatSor As String, ByVal DatDate As Date, ByVal DatDist As Single, ByVal DatRefr As String, ByVal DatAcct As String, ByVal DatDbit As Decimal, ByVal DatCrdt As Decimal, ByVal DatComnt As String, ByVal DatPost As Boolean, ByVal DatOptrID As String) As GLDATRow
            Dim rowGLDATRow As GLDATRow = CType(Me.NewRow, GLDATRow)
            ' Positions must match the column order from InitClass: index 0 is DatSeqNo and index
            ' 10 is DatOptrID. If the columns are reordered, values silently land in the wrong
            ' columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {DatSeqNo, DatSor, DatDate, DatDist, DatRefr, DatAcct, DatDbit, DatCrdt, DatComnt, DatPost, DatOptrID}
            ' Assigning ItemArray checks types and MaxLength. For example, DatSor = "ABC" exceeds
            ' MaxLength 2 and throws before the row is added.
            rowGLDATRow.ItemArray = columnValuesArray
            ' Adding the row fires RowChanging and RowChanged with action Add, which reach the
            ' typed events through the overrides below.
            Me.Rows.Add(rowGLDATRow)
            Return rowGLDATRow
        End Function

        ''' <summary>
        ''' Enumerates the underlying DataRowCollection. Items are DataRow references that can be
        ''' cast to GLDATRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and copies the schema but not the
        ''' private column fields. InitVars rebinds them on the clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLDATDataTable = CType(MyBase.Clone, GLDATDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this when it needs a new empty table, for example in Clone or Copy,
        ''' so copies keep the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLDATDataTable
        End Function

        ''' <summary>
        ''' Looks up each column by name. A name that is absent leaves the field Nothing without
        ''' throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnDatSeqNo = MyBase.Columns("DatSeqNo")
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

        ''' <summary>
        ''' Creates the columns in the order that AddGLDATRow relies on. It adds no key or
        ''' constraint, so duplicate DatSeqNo values are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            ' MappingType.Element makes the column serialize as a child XML element of the row.
            Me.columnDatSeqNo = New Global.System.Data.DataColumn("DatSeqNo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatSeqNo)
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
            ' Only string columns get MaxLength. A longer value throws ArgumentException when
            ' assigned, for example a 14-character DatAcct against the limit of 13.
            Me.columnDatSor.MaxLength = 2
            Me.columnDatRefr.MaxLength = 15
            Me.columnDatAcct.MaxLength = 13
            Me.columnDatComnt.MaxLength = 50
            Me.columnDatOptrID.MaxLength = 5
        End Sub

        ''' <summary>
        ''' Returns a detached row that holds column defaults. It joins the table only after
        ''' AddGLDATRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewGLDATRow() As GLDATRow
            Return CType(Me.NewRow, GLDATRow)
        End Function

        ''' <summary>
        ''' The base NewRow uses this factory. Returning GLDATRow here is what makes the casts in
        ''' NewGLDATRow, Item and the event handlers valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLDATRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it allocates typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLDATRow)
        End Function

        ''' <summary>
        ''' Runs the base notification first so standard RowChanged handlers see the change. The
        ''' typed event is raised only when its backing delegate field shows at least one
        ''' subscriber.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GLDATRowChangedEvent) Is Nothing) Then
                RaiseEvent GLDATRowChanged(Me, New GLDATRowChangeEvent(CType(e.Row, GLDATRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for the pre-change notification. A handler that throws here stops the
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GLDATRowChangingEvent) Is Nothing) Then
                RaiseEvent GLDATRowChanging(Me, New GLDATRowChangeEvent(CType(e.Row, GLDATRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after a row is marked deleted. Reading its current values at that point throws
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GLDATRowDeletedEvent) Is Nothing) Then
                RaiseEvent GLDATRowDeleted(Me, New GLDATRowChangeEvent(CType(e.Row, GLDATRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before deletion. A handler that throws here stops the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GLDATRowDeletingEvent) Is Nothing) Then
                RaiseEvent GLDATRowDeleting(Me, New GLDATRowChangeEvent(CType(e.Row, GLDATRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes and detaches the row at once, so no pending delete remains for a
        ''' data adapter to send to the database. Use row.Delete when the deletion must be saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveGLDATRow(ByVal row As GLDATRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Supplies the XML schema type used when this table is serialized on its own. It builds a
        ''' type with two wildcard particles and two fixed attributes, then adds the DataSet's
        ''' schema to xs unless a byte-identical copy is already registered.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As CometDatabaseDataSet = New CometDatabaseDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard accepts any number of elements in the XML Schema namespace, such
            ' as an inline schema. Lax means they are validated only when their schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires at least one element in the DataSet diffgram namespace,
            ' which carries the row data.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to the DataSet's namespace, so a reader can match the
            ' element to this DataSet type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GLDATDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Gets the full DataSet schema. This table's elements are defined inside it, so it
            ' must be in xs for the wildcard type to be usable.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already holds schemas for the same target
            ' namespace. Otherwise the schema is added directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Serializes the candidate once into s1 so that each registered schema can be
                    ' compared against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 so that each registered schema is written into a
                        ' fresh buffer.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot be identical, so the byte loop runs
                        ' only when the lengths match.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads both streams in step and stops at the first differing byte or
                            ' at the end of s1. For example, with two 4-byte streams that differ
                            ' at the third byte, the loop stops with Position 3 rather than 4.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end means every byte matched, so the schema is already
                            ' registered. Returning here keeps it from being added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block closes both buffers on every exit path, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when no schema shares the target namespace or none matched byte for byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class GLDATTEMPDataTable
        Inherits Global.System.Data.DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Integer key column named DatSqNo, spelled differently from GLDATDataTable's Byte column
        ''' DatSeqNo. Code that moves rows between the two tables must map the names explicitly.
        ''' </summary>
        Private columnDatSqNo As Global.System.Data.DataColumn

        Private columnDatSor As Global.System.Data.DataColumn

        Private columnDatDate As Global.System.Data.DataColumn

        Private columnDatDist As Global.System.Data.DataColumn

        Private columnDatRefr As Global.System.Data.DataColumn

        Private columnDatAcct As Global.System.Data.DataColumn

        Private columnDatDbit As Global.System.Data.DataColumn

        Private columnDatCrdt As Global.System.Data.DataColumn

        Private columnDatComnt As Global.System.Data.DataColumn

        Private columnDatPost As Global.System.Data.DataColumn

        Private columnDatOptrID As Global.System.Data.DataColumn

        ''' <summary>
        ''' Wrapping InitClass in BeginInit and EndInit defers validation of the constraint and
        ''' column settings until every column exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "GLDATTEMP"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Same settings copy as the GLDAT constructor. The source table must also have a DataSet
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        ''' <summary>
        ''' Restores from serialized data, then rebinds the column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' Gives access to the auto-increment key column, for example to read or change its
        ''' AutoIncrementSeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatSqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSqNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatSorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatSor
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatDistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDist
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatRefrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatRefr
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatAcct
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatDbitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatDbit
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatCrdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatCrdt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatComntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatComnt
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatPostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatPost
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property DatOptrIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatOptrID
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows. Out-of-range indexes throw from the collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GLDATTEMPRow
            Get
                Return CType(Me.Rows(index), GLDATTEMPRow)
            End Get
        End Property

        ''' <summary>
        ''' Handlers receive the typed row and the DataRowAction, so they need no casting.
        ''' </summary>
        Public Event GLDATTEMPRowChanging As GLDATTEMPRowChangeEventHandler

        Public Event GLDATTEMPRowChanged As GLDATTEMPRowChangeEventHandler

        Public Event GLDATTEMPRowDeleting As GLDATTEMPRowChangeEventHandler

        Public Event GLDATTEMPRowDeleted As GLDATTEMPRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddGLDATTEMPRow(ByVal row As GLDATTEMPRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' There is no DatSqNo parameter. Nothing at position 0 makes the auto-increment column
        ''' assign the value. With the default seed 0 and step 1, rows added to an empty table get
        ''' 0, 1, 2 and so on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddGLDATTEMPRow(ByVal DatSor As String, ByVal DatDate As Date, ByVal DatDist As Single, ByVal DatRefr As String, ByVal DatAcct As String, ByVal DatDbit As Decimal, ByVal DatCrdt As Decimal, ByVal DatComnt As String, ByVal DatPost As Boolean, ByVal DatOptrID As String) As GLDATTEMPRow
            Dim rowGLDATTEMPRow As GLDATTEMPRow = CType(Me.NewRow, GLDATTEMPRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DatSor, DatDate, DatDist, DatRefr, DatAcct, DatDbit, DatCrdt, DatComnt, DatPost, DatOptrID}
            rowGLDATTEMPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGLDATTEMPRow)
            Return rowGLDATTEMPRow
        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key, which the UniqueConstraint created in InitClass supplies.
        ''' It returns Nothing when no row has that DatSqNo, for example Find(99) on a table holding
        ''' only 0 and 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByDatSqNo(ByVal DatSqNo As Integer) As GLDATTEMPRow
            Return CType(Me.Rows.Find(New Object() {DatSqNo}), GLDATTEMPRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The clone copies the primary key and auto-increment settings, and InitVars then rebinds
        ''' the cached fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLDATTEMPDataTable = CType(MyBase.Clone, GLDATTEMPDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base Clone and Copy, so copies stay GLDATTEMPDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLDATTEMPDataTable
        End Function

        ''' <summary>
        ''' Same name-based rebinding as in GLDAT, using the DatSqNo spelling for the first column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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

        ''' <summary>
        ''' Builds the same column order as GLDAT, with an Integer key in place of the Byte one,
        ''' then adds the key constraint and limits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            ' The True argument makes DatSqNo the table's PrimaryKey, which FindByDatSqNo depends
            ' on. Adding a row with an existing DatSqNo throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDatSqNo}, True))
            ' Auto-increment supplies the key whenever a row is added without one. AllowDBNull =
            ' False rejects rows whose key ends up null.
            Me.columnDatSqNo.AutoIncrement = True
            Me.columnDatSqNo.AllowDBNull = False
            Me.columnDatSqNo.Unique = True
            Me.columnDatSor.MaxLength = 2
            Me.columnDatRefr.MaxLength = 15
            Me.columnDatAcct.MaxLength = 13
            Me.columnDatComnt.MaxLength = 50
            ' DatOptrID allows 20 characters here but only 5 in GLDAT. Copying a value longer than
            ' 5 into GLDAT throws when it is assigned there.
            Me.columnDatOptrID.MaxLength = 20
        End Sub

        ''' <summary>
        ''' Returns a detached row whose DatSqNo is already filled with the next auto-increment
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewGLDATTEMPRow() As GLDATTEMPRow
            Return CType(Me.NewRow, GLDATTEMPRow)
        End Function

        ''' <summary>
        ''' Row factory used by the base NewRow, so every row in this table is a GLDATTEMPRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLDATTEMPRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for typed row arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLDATTEMPRow)
        End Function

        ''' <summary>
        ''' Calls the base handler first, then raises GLDATTEMPRowChanged only when a handler is
        ''' attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GLDATTEMPRowChangedEvent) Is Nothing) Then
                RaiseEvent GLDATTEMPRowChanged(Me, New GLDATTEMPRowChangeEvent(CType(e.Row, GLDATTEMPRow), e.Action))
            End If
        End Sub

    End Class

End Class
