Option Strict Off
Option Explicit On

Imports System.Data.OleDb

' The TableAdapters of the main database (see TableAdapterBase).
Namespace MainDataSetTableAdapters
    
    Partial Public Class SHACTTableAdapter
        Inherits TableAdapterBase(Of MainDataSet.SHACTDataTable)
    End Class
    
    Partial Public Class SHADMTableAdapter
        Inherits TableAdapterBase(Of MainDataSet.SHADMDataTable)
    End Class
    
    '''<summary>
    '''The body of the generated SHCMPTableAdapter (its Insert/Update methods are in its other files). Its
    '''commands keep the designer's optimistic layout, where those methods index their parameters.
    '''</summary>
    Partial Public Class SHCMPTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean = true
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = TableAdapterCommands.Build(New MainDataSet.SHCMPDataTable, true)
                    TableAdapterCommands.SetConnection(Me._adapter, Me._connection)
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Property Connection() As OleDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
                TableAdapterCommands.SetConnection(Me.Adapter, value)
            End Set
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Public Overridable Function Fill(ByVal dataTable As MainDataSet.SHCMPDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataTable As MainDataSet.SHCMPDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
