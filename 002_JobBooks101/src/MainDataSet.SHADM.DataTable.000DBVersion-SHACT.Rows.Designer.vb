Option Strict Off
Option Explicit On

Partial Public Class MainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SHADMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSHADMRow() As SHADMRow
            Return CType(Me.NewRow,SHADMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SHADMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SHADMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SHADMRowChangedEvent) Is Nothing) Then
                RaiseEvent SHADMRowChanged(Me, New SHADMRowChangeEvent(CType(e.Row,SHADMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SHADMRowChangingEvent) Is Nothing) Then
                RaiseEvent SHADMRowChanging(Me, New SHADMRowChangeEvent(CType(e.Row,SHADMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SHADMRowDeletedEvent) Is Nothing) Then
                RaiseEvent SHADMRowDeleted(Me, New SHADMRowChangeEvent(CType(e.Row,SHADMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SHADMRowDeletingEvent) Is Nothing) Then
                RaiseEvent SHADMRowDeleting(Me, New SHADMRowChangeEvent(CType(e.Row,SHADMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSHADMRow(ByVal row As SHADMRow)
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
            attribute2.FixedValue = "SHADMDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class _000DBVersionRow
        Inherits Global.System.Data.DataRow
        
        Private table000DBVersion As _000DBVersionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.table000DBVersion = CType(Me.Table,_000DBVersionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VersionNo() As String
            Get
                Return CType(Me(Me.table000DBVersion.VersionNoColumn),String)
            End Get
            Set
                Me(Me.table000DBVersion.VersionNoColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SHACTRow
        Inherits Global.System.Data.DataRow
        
        Private tableSHACT As SHACTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSHACT = CType(Me.Table,SHACTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActAcct() As String
            Get
                Return CType(Me(Me.tableSHACT.ActAcctColumn),String)
            End Get
            Set
                Me(Me.tableSHACT.ActAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActType' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActGroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActGroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActGroup' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActGroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActOpt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActOptColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActOpt' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActOptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActDesc' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt1' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt2' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt3' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt4' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt5' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt6' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt7' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt8' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt9' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt10' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt11' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt12' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBugt13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBugt13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBugt13' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBugt13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBeg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBegColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBeg' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln1' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln2' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln3' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln4' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln5' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln6' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln7' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln8' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln9' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln10' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln11' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln12' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActBaln13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSHACT.ActBaln13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActBaln13' in table 'SHACT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSHACT.ActBaln13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActTypeNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActTypeNull()
            Me(Me.tableSHACT.ActTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActGroupNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActGroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActGroupNull()
            Me(Me.tableSHACT.ActGroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActOptNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActOptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActOptNull()
            Me(Me.tableSHACT.ActOptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActDescNull() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActDescNull()
            Me(Me.tableSHACT.ActDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt1Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActBugt1Null()
            Me(Me.tableSHACT.ActBugt1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActBugt2Null() As Boolean
            Return Me.IsNull(Me.tableSHACT.ActBugt2Column)
        End Function
        
    End Class
    
End Class
