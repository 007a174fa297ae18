' Builds a new DataTable from chosen columns of DataTable1 and of each row's parent row in
' DataTable2, found through DataRelation. The columns come from the comma-separated field list.
' The key column then becomes the primary key. Each row of DataTable1 that passes Filter adds at
' most one joined row.
Option Explicit On

Module modGNJoinTables

    Public Function JoinTables(ByVal DataTable1 As DataTable, ByVal DataTable2 As DataTable, ByVal DataRelation As DataRelation, ByVal NewFieldList As String, ByVal PrimaryKey As String, Optional ByVal Filter As String = "") As DataTable


        Dim dr1 As DataRow
        Dim JoinedTable As New DataTable()
        Dim strColumn As String
        Dim dWantedCols(1) As DataColumn
        Dim dr2 As DataRow
        Dim dr As DataRow

        ' Split does not trim, so the list must have no spaces after commas. A name found in
        ' DataTable1 takes its type from there. A name found in neither table fails on
        ' DataTable2.Columns.
        For Each strColumn In Split(NewFieldList, ",")
            If DataTable1.Columns.Contains(strColumn) Then
                JoinedTable.Columns.Add(strColumn, DataTable1.Columns(strColumn).DataType)
            Else
                JoinedTable.Columns.Add(strColumn, DataTable2.Columns(strColumn).DataType)
            End If
        Next
        ' PrimaryKey must be one of the listed fields, because it is looked up in JoinedTable.
        dWantedCols(0) = JoinedTable.Columns(PrimaryKey)
        JoinedTable.PrimaryKey = dWantedCols

        For Each dr1 In DataTable1.Select(Filter)
            ' If two rows share a key, only the first row that Select returns is kept. An empty
            ' Filter selects every row.
            If Not JoinedTable.Rows.Contains(dr1(PrimaryKey)) Then
                ' A child row without a parent gives Nothing, so fields that come from DataTable2
                ' are left empty.
                dr2 = dr1.GetParentRow(DataRelation)
                dr = JoinedTable.NewRow()
                For Each strColumn In Split(NewFieldList, ",")
                    If DataTable1.Columns.Contains(strColumn) Then
                        dr(strColumn) = dr1(strColumn)
                    ElseIf dr2 IsNot Nothing Then
                        dr(strColumn) = dr2(strColumn)
                    End If
                Next
                JoinedTable.Rows.Add(dr)
            End If

        Next
        Return JoinedTable

    End Function
End Module
