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
        
        Private ReadOnly _core As New TableAdapterCore(Of MainDataSet.SHCMPDataTable)(true)
        
        Private ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                Return Me._core.Adapter
            End Get
        End Property
        
        Friend Property Connection() As OleDbConnection
            Get
                Return Me._core.Connection
            End Get
            Set
                Me._core.Connection = value
            End Set
        End Property
        
        Public Overridable Function Fill(ByVal dataTable As MainDataSet.SHCMPDataTable) As Integer
            Return Me._core.FillBy(dataTable, Me._core.SelectText)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataTable As MainDataSet.SHCMPDataTable) As Integer
            Return Me._core.Update(dataTable)
        End Function
    End Class
    
End Namespace
