Option Strict Off
Option Explicit On

Imports System.Data.OleDb

' The TableAdapters of the company database. Each one takes its columns, key and commands from its
' typed DataTable (TableAdapterBase) and adds its named queries.
Namespace CometDatabaseDataSetTableAdapters
    
    Partial Public Class _000DBVersionTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet._000DBVersionDataTable)
    End Class
    
    Partial Public Class APCHKTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.APCHKDataTable)
    End Class
    
    Partial Public Class SHACTTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.SHACTDataTable)
    End Class
    
    Partial Public Class JCSPHTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCSPHDataTable)
    End Class
    
    Partial Public Class SHDATTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.SHDATDataTable)
        
        '''<summary>Transactions of one calendar month (1 to 12).</summary>
        Public Function FillByMonth(ByVal dataTable As CometDatabaseDataSet.SHDATDataTable, ByVal DatMonth As Integer) As Integer
            ' Month() ignores the year, so DatMonth 3 matches March rows of every year; a value
            ' outside 1 to 12 matches no row. SelectText has no WHERE, so the clause can be
            ' appended, and FillBy binds DatMonth to the single "?".
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE (Month([DatDate]) = ?)", DatMonth)
        End Function
        
        '''<summary>Transactions up to the fiscal year end, period 13 left out.</summary>
        Public Function FillByFiscalYear(ByVal dataTable As CometDatabaseDataSet.SHDATDataTable, ByVal FYEnd As Date) As Integer
            ' There is no lower bound, so every row dated on or before FYEnd is returned, earlier
            ' years included. A row dated exactly on FYEnd belongs here and not in FillByPeriod13.
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([DatDate] <= ?)", FYEnd)
        End Function
        
        '''<summary>Period 13: transactions dated after the fiscal year end.</summary>
        Public Function FillByPeriod13(ByVal dataTable As CometDatabaseDataSet.SHDATDataTable, ByVal FYEnd As Date) As Integer
            ' This is the complement of FillByFiscalYear at the same FYEnd: with FYEnd 12/31, a
            ' row of 12/31 goes there and a row of 1/1 of the next year comes here.
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([DatDate] > ?)", FYEnd)
        End Function
    End Class
    
    Partial Public Class GLSORTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.GLSORDataTable)
    End Class
    
    Partial Public Class SHUSRTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.SHUSRDataTable)
    End Class
    
    Partial Public Class SHACCTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.SHACCDataTable)
    End Class
    
    Partial Public Class JCPRJTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCPRJDataTable)
    End Class
    
    Partial Public Class ArCountytaxTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.ArCountytaxDataTable)
    End Class
    
    Partial Public Class ArStateTaxTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.ArStateTaxDataTable)
    End Class
    
    Partial Public Class GLDeptTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.GLDeptDataTable)
    End Class
    
    Partial Public Class GLDATTEMPTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.GLDATTEMPDataTable)
    End Class
    
    Partial Public Class GLCRTEMPTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.GLCRTEMPDataTable)
    End Class
    
    Partial Public Class JCJPHTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCJPHDataTable)
        
        ''' <summary>
        ''' OleDb parameters bind by position, not by name, so the arguments must stay in the same
        ''' order as the "?" marks: project first, then job.
        ''' </summary>
        Public Function FillByProjectJob(ByVal dataTable As CometDatabaseDataSet.JCJPHDataTable, ByVal JPhPrNo As Byte, ByVal JPhJbNo As Integer) As Integer
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([JPhPrNo] = ?) AND ([JPhJbNo] = ?)", JPhPrNo, JPhJbNo)
        End Function
    End Class
    
    Partial Public Class CODATTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.CODATDataTable)
        
        ''' <summary>
        ''' Both arguments are needed: only rows matching the project and the job together are
        ''' returned.
        ''' </summary>
        Public Function FillByProjectJob(ByVal dataTable As CometDatabaseDataSet.CODATDataTable, ByVal PrNo As Byte, ByVal JbNo As Integer) As Integer
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([PrNo] = ?) AND ([JbNo] = ?)", PrNo, JbNo)
        End Function
    End Class
    
    Partial Public Class JCDrLndrTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCDrLndrDataTable)
    End Class
    
    Partial Public Class JCDrwHeaderTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCDrwHeaderDataTable)
    End Class
    
    Partial Public Class JCDrwDetailTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCDrwDetailDataTable)
    End Class
    
    Partial Public Class JCDrwTemplateTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCDrwTemplateDataTable)
        
        '''<summary>One row per template (DrwID), holding its first phase number.</summary>
        Public Function FillByDistinct(ByVal dataTable As CometDatabaseDataSet.JCDrwTemplateDataTable) As Integer
            ' This query replaces SelectText, so only the two selected columns are filled and the
            ' table's other columns keep their default values. For example, template 5 with phases
            ' 3, 1 and 7 gives the single row (5, 1).
            Return Me.FillBy(dataTable, "SELECT [DrwID], MIN([DrwPhaseID]) AS [DrwPhaseID] FROM [JCDrwTemplate] GROUP BY [DrwID] ORDER BY [DrwID]")
        End Function
    End Class
    
    Partial Public Class BRDepositsTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.BRDepositsDataTable)
        
        '''<summary>The highest BRRecCounter, or Nothing when there are no deposits.</summary>
        Public Function GetMaxRecCounter() As Global.System.Nullable(Of Integer)
            ' Run opens the connection only if it is closed and closes it again afterwards. MAX
            ' over an empty table yields Null, which ScalarInteger turns into Nothing, so callers
            ' must check HasValue before adding to it.
            Return TableAdapterCommands.ScalarInteger(TableAdapterCommands.Command("SELECT MAX([BRRecCounter]) FROM [BRDeposits]", Me.Connection, New Object() {}))
        End Function
    End Class
    
    Partial Public Class APTRMTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.APTRMDataTable)
    End Class
    
    Partial Public Class APWCLTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.APWCLDataTable)
    End Class
    
    Partial Public Class APRECTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.APRECDataTable)
    End Class
    
    Partial Public Class APRECPAYTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.APRECPAYDataTable)
    End Class
    
    Partial Public Class JCCSTEMPTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCCSTEMPDataTable)
    End Class
    
    Partial Public Class JCDATTEMPTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCDATTEMPDataTable)
    End Class
    
    Partial Public Class JCJTDTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.JCJTDDataTable)
        
        '''<summary>Unpaid AP invoice lines, retainage lines left out.</summary>
        Public Function FillOpenInvoices(ByVal dataTable As CometDatabaseDataSet.JCJTDDataTable) As Integer
            ' This filter and FillRetainageInvoices differ only in DatAPRetn, so an unpaid AP row
            ' falls in exactly one of the two.
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([DatSource] = 'AP') AND ([DatPaidFlag] = False) AND ([DatAPRetn] = False)")
        End Function
        
        '''<summary>Unpaid AP lines of recurring charges (invoice number "RecChg-...").</summary>
        Public Function FillRecurringCharges(ByVal dataTable As CometDatabaseDataSet.JCJTDDataTable) As Integer
            ' This is a subset of FillOpenInvoices. 'RecChg-' is 7 characters long, so Left(...,
            ' 7) compares exactly that prefix.
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([DatSource] = 'AP') AND ([DatPaidFlag] = False) AND ([DatAPRetn] = False) AND (Left([DatInNo], 7) = 'RecChg-')")
        End Function
        
        '''<summary>Unpaid AP retainage lines.</summary>
        Public Function FillRetainageInvoices(ByVal dataTable As CometDatabaseDataSet.JCJTDDataTable) As Integer
            ' Paid rows and non-AP rows are excluded, as in FillOpenInvoices.
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([DatSource] = 'AP') AND ([DatPaidFlag] = False) AND ([DatAPRetn] = True)")
        End Function
    End Class
    
    Partial Public Class APDATTEMPTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.APDATTEMPDataTable)
        
        '''<summary>The unposted lines of one vendor's invoice.</summary>
        Public Function FillByVenInv(ByVal dataTable As CometDatabaseDataSet.APDATTEMPDataTable, ByVal DatVnNo As Short, ByVal DatInNo As String) As Integer
            ' The ORDER BY must follow the WHERE. It can be appended here because SelectText
            ' carries neither clause. Rows already posted (DatPost True) are left out.
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([DatVnNo] = ?) AND ([DatInNo] = ?) AND ([DatPost] = False) ORDER BY [DatIdNo]", DatVnNo, DatInNo)
        End Function
    End Class
    
    Partial Public Class ApDatInvTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.ApDatInvDataTable)
    End Class
    
    Partial Public Class APCHKREGTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.APCHKREGDataTable)
    End Class
    
    Partial Public Class CashReqTmpTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.CashReqTmpDataTable)
    End Class
    
    Partial Public Class AP1099VenTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.AP1099VenDataTable)
    End Class
    
    Partial Public Class ArBillCodTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.ArBillCodDataTable)
    End Class
    
    Partial Public Class ArTermTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.ArTermDataTable)
    End Class
    
    Partial Public Class ArCusTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.ArCusDataTable)
    End Class
    
    Partial Public Class ARDATTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.ARDATDataTable)
        
        ''' <summary>
        ''' Both the customer and the invoice number must match. The "?" marks bind in argument
        ''' order.
        ''' </summary>
        Public Function FillByCustInv(ByVal dataTable As CometDatabaseDataSet.ARDATDataTable, ByVal DatCusNo As Integer, ByVal DatInNo As String) As Integer
            ' When ClearBeforeFill is True (the core's default), the table is emptied first, so it
            ' ends up holding only this invoice's rows.
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([DatCusNo] = ?) AND ([DatInNo] = ?)", DatCusNo, DatInNo)
        End Function
    End Class
    
    Partial Public Class ArInvMasterTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.ArInvMasterDataTable)
        
        ''' <summary>
        ''' DatPaid is bound as a Boolean through AddWithValue, so False returns the customer's
        ''' unpaid invoices and True returns the paid ones.
        ''' </summary>
        Public Function FillByInvCusNoDatPaid(ByVal dataTable As CometDatabaseDataSet.ArInvMasterDataTable, ByVal InvCusNo As Integer, ByVal DatPaid As Boolean) As Integer
            Return Me.FillBy(dataTable, Me.SelectText & " WHERE ([InvCusNo] = ?) AND ([DatPaid] = ?)", InvCusNo, DatPaid)
        End Function
    End Class
    
    Partial Public Class ARJCJTDTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.ARJCJTDDataTable)
    End Class
    
    Partial Public Class AREntryTableAdapter
        Inherits TableAdapterBase(Of CometDatabaseDataSet.AREntryDataTable)
    End Class
    
    '''<summary>
    '''The body of the generated APVENTableAdapter (its Insert/Update/Delete methods are in its other files). Its
    '''commands keep the designer's optimistic layout, where those methods index their parameters.
    '''</summary>
    Partial Public Class APVENTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' True asks for the designer's optimistic layout. UPDATE and DELETE then match every
        ''' column up to 255 long, each through an IsNull_ and an Original_ parameter, so the
        ''' parameters sit where indexed callers expect them.
        ''' </summary>
        Private ReadOnly _core As New TableAdapterCore(Of CometDatabaseDataSet.APVENDataTable)(true)
        
        ''' <summary>
        ''' This exposes the core's adapter, whose Insert, Update and Delete commands carry the
        ''' parameters built by TableAdapterCommands.Build.
        ''' </summary>
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                Return Me._core.Adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Without a connection, commands built later by FillBy or TableAdapterCommands.Command
        ''' have nothing to run on.
        ''' </summary>
        Friend Property Connection() As OleDbConnection
            Get
                Return Me._core.Connection
            End Get
            Set
                ' The core passes the connection to all four adapter commands through
                ' SetConnection, so they always share it.
                Me._core.Connection = value
            End Set
        End Property
        
        ''' <summary>
        ''' FillBy builds a new SelectCommand on the current connection at each call, so a
        ''' connection set after construction is still used.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As CometDatabaseDataSet.APVENDataTable) As Integer
            Return Me._core.FillBy(dataTable, Me._core.SelectText)
        End Function
        
        ''' <summary>
        ''' If the table has an AutoIncrement column, rows are written one at a time. For example,
        ''' two added rows hold -1 and -2 until each insert, and then each takes the table's MAX
        ''' value.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataTable As CometDatabaseDataSet.APVENDataTable) As Integer
            Return Me._core.Update(dataTable)
        End Function
    End Class
    
    '''<summary>
    '''The body of the generated JCDESTableAdapter (its Insert/Update/Delete methods are in its other files). Its
    '''commands keep the designer's optimistic layout, where those methods index their parameters.
    '''</summary>
    Partial Public Class JCDESTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' As with APVEN, True gives the optimistic layout that indexed Insert, Update and Delete
        ''' callers rely on.
        ''' </summary>
        Private ReadOnly _core As New TableAdapterCore(Of CometDatabaseDataSet.JCDESDataTable)(true)
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                Return Me._core.Adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Setting the connection here reaches every adapter command through the core.
        ''' </summary>
        Friend Property Connection() As OleDbConnection
            Get
                Return Me._core.Connection
            End Get
            Set
                Me._core.Connection = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because ClearBeforeFill defaults to True, this replaces the table's rows rather than
        ''' adding to them.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As CometDatabaseDataSet.JCDESDataTable) As Integer
            Return Me._core.FillBy(dataTable, Me._core.SelectText)
        End Function
        
        ''' <summary>
        ''' Only rows whose RowState is not Unchanged are written. The return value is the number of
        ''' affected rows.
        ''' </summary>
        Public Overridable Overloads Function Update(ByVal dataTable As CometDatabaseDataSet.JCDESDataTable) As Integer
            Return Me._core.Update(dataTable)
        End Function
        
        '''<summary>The highest job number, or Nothing when there are no jobs.</summary>
        Public Function GetMaxJobNo() As Global.System.Nullable(Of Integer)
            ' MAX over no rows is Null, so this returns Nothing, not 0, for an empty table.
            Return TableAdapterCommands.ScalarInteger(TableAdapterCommands.Command("SELECT MAX([DesJbNo]) FROM [JCDES]", Me.Connection, New Object() {}))
        End Function
        
        '''<summary>The number of jobs of a project.</summary>
        Public Function ProjectCount(ByVal DesPrNo As Byte) As Global.System.Nullable(Of Integer)
            ' COUNT(*) is never Null, so this returns 0 for a project with no jobs, never Nothing.
            ' DesPrNo is bound to the single "?".
            Return TableAdapterCommands.ScalarInteger(TableAdapterCommands.Command("SELECT COUNT(*) FROM [JCDES] WHERE ([DesPrNo] = ?)", Me.Connection, New Object() {DesPrNo}))
        End Function
    End Class
    
    '''<summary>
    '''The members of the generated qrySHACTRptTableAdapter that its other files lack.
    '''</summary>
    Partial Public Class qrySHACTRptTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' This adapter builds its Update command from the qrySHACTRpt table in the optimistic
        ''' layout, which Update below fills in parameter order.
        ''' </summary>
        Private ReadOnly _core As New TableAdapterCore(Of CometDatabaseDataSet.qrySHACTRptDataTable)(true)
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' Run reads command.Connection.State, so the core must hold a connection before
                ' the adapter's UpdateCommand is executed.
                If (Me._core.Connection Is Nothing) Then
                    ' Reading Me.Connection may first call InitConnection, so this also creates
                    ' the connection on first use.
                    Me._core.Connection = Me.Connection
                End If
                Return Me._core.Adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Three holders must agree here: _connection, the core's four commands, and
        ''' CommandCollection.
        ''' </summary>
        Friend Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    ' The connection is created lazily on first read.
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                ' This updates the core's adapter commands, including the UpdateCommand that
                ' Update executes.
                Me._core.Connection = value
                ' Reading CommandCollection may call InitCommandCollection, so the collection is
                ' created before the connection is assigned to its commands.
                For Each command As OleDbCommand In Me.CommandCollection
                    command.Connection = value
                Next
            End Set
        End Property
        
        ''' <summary>
        ''' The collection is built once and then reused.
        ''' </summary>
        Protected ReadOnly Property CommandCollection() As OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' This delegates to the core, whose default is True.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._core.ClearBeforeFill
            End Get
            Set
                Me._core.ClearBeforeFill = value
            End Set
        End Property
        
        '''<summary>
        '''The full Update that the short one calls: ActAcct to UserFilter, then Original_ActAcct to
        '''Original_UserFilter, in column order.
        '''</summary>
        Public Overridable Overloads Function Update(ByVal ParamArray values() As Object) As Integer
            ' Execute walks the UpdateCommand's parameters in order. At an IsNull_ parameter it
            ' sets 1 when the current value is Nothing or DBNull, else 0, and does not advance, so
            ' the same value then fills the Original_ parameter. For example, Original_ActAcct =
            ' Nothing gives IsNull_ActAcct = 1 and Original_ActAcct = DBNull. The result is the
            ' number of rows affected.
            Return TableAdapterCommands.Execute(Me.Adapter.UpdateCommand, values)
        End Function
    End Class
    
End Namespace
