' Stand-in for CrystalDecisions.Shared (Crystal Reports): the logon, parameter value and export format
' types the code hands to the report stand-in, which keeps them as given.
Namespace CrystalDecisions.Shared

    Public Enum ExportFormatType
        PortableDocFormat
        WordForWindows
        Excel
        HTML40
    End Enum

    Public Class ConnectionInfo
        Public Property ServerName As String = ""
        Public Property DatabaseName As String = ""
        Public Property UserID As String = ""
        Public Property Password As String = ""
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    Public Class ParameterDiscreteValue
        Public Property Value As Object
    End Class

    Public Class ParameterValues
        Inherits List(Of ParameterDiscreteValue)
    End Class

End Namespace
