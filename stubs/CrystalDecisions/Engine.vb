' Stand-in for the Crystal Reports engine (CrystalDecisions.CrystalReports.Engine): a report document that
' keeps what the code hands it (file name, selection formula, formula fields, parameter values, table logon)
' and renders that as plain text. The .rpt file itself is not read.
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Public Property FileName As String = ""
        Public Property RecordSelectionFormula As String = ""
        Public ReadOnly Property Database As New Database
        Public ReadOnly Property DataDefinition As New DataDefinition

        ' A missing .rpt does not throw; the report only remembers its name.
        Public Sub Load(ByVal filename As String)
            Me.FileName = filename
        End Sub

        ' Nothing is held open, so there is nothing to release.
        Public Sub Close()
        End Sub

        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            IO.File.WriteAllText(fileName, Render())
        End Sub

        ' The report as text: the viewer shows it and ExportToDisk writes it.
        Public Function Render() As String
            Dim lines As New List(Of String) From {"Report: " & FileName, "Selection formula: " & RecordSelectionFormula, "Formula fields:"}
            For Each fld As FormulaFieldDefinition In DataDefinition.FormulaFields
                lines.Add("  " & fld.Name & " = " & fld.Text)
            Next
            lines.Add("Parameters:")
            For Each prm As ParameterFieldDefinition In DataDefinition.ParameterFields
                Dim vals As New List(Of String)
                For Each prmValue As ParameterDiscreteValue In prm.CurrentValues
                    vals.Add(CStr(prmValue.Value))
                Next
                lines.Add("  " & prm.Name & " = " & String.Join(", ", vals))
            Next
            Return String.Join(vbCrLf, lines) & vbCrLf
        End Function
    End Class

    Public Class Database
        ' The tables come from the .rpt, which is not read, so this stays empty.
        Public ReadOnly Property Tables As New List(Of Table)
    End Class

    Public Class Table
        Public Property Name As String = ""
        Public Property LogOnInfo As TableLogOnInfo

        Public Sub ApplyLogOnInfo(ByVal logOnInfo As TableLogOnInfo)
            Me.LogOnInfo = logOnInfo
        End Sub
    End Class

    Public Class DataDefinition
        Public ReadOnly Property FormulaFields As New FormulaFieldDefinitions
        Public ReadOnly Property ParameterFields As New ParameterFieldDefinitions
    End Class

    Public Class FormulaFieldDefinition
        Public Property Name As String = ""
        Public Property Text As String = ""
    End Class

    ' The report's fields can't be read from the .rpt, so a field exists once the code names it.
    Public Class FormulaFieldDefinitions
        Inherits List(Of FormulaFieldDefinition)

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As FormulaFieldDefinition
            Get
                For Each fld As FormulaFieldDefinition In Me
                    If String.Equals(fld.Name, fieldName, StringComparison.OrdinalIgnoreCase) Then Return fld
                Next
                Dim newField As New FormulaFieldDefinition With {.Name = fieldName}
                Add(newField)
                Return newField
            End Get
        End Property
    End Class

    Public Class ParameterFieldDefinition
        Public Property Name As String = ""
        Public ReadOnly Property CurrentValues As New ParameterValues

        Public Sub ApplyCurrentValues(ByVal values As ParameterValues)
            If values IsNot CurrentValues Then
                CurrentValues.Clear()
                CurrentValues.AddRange(values)
            End If
        End Sub
    End Class

    ' As with formula fields, a parameter exists once the code names it.
    Public Class ParameterFieldDefinitions
        Inherits List(Of ParameterFieldDefinition)

        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As ParameterFieldDefinition
            Get
                For Each prm As ParameterFieldDefinition In Me
                    If String.Equals(prm.Name, fieldName, StringComparison.OrdinalIgnoreCase) Then Return prm
                Next
                Dim newParam As New ParameterFieldDefinition With {.Name = fieldName}
                Add(newParam)
                Return newParam
            End Get
        End Property

        ' Without the .rpt the declared parameters are unknown and any name is accepted, so the report
        ' counts as having parameters: at least 1, or as many as have been named.
        Public Overloads ReadOnly Property Count As Integer
            Get
                Return Math.Max(1, MyBase.Count)
            End Get
        End Property
    End Class

End Namespace
