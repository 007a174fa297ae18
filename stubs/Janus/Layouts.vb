' Stands in for the Janus controls' layout references (Janus.Windows.Common.Layouts): a layout keeps the objects the
' designer hands it (GridEX reads only the column list of its layout string).
Namespace Janus.Windows.Common.Layouts

    Public Class JanusLayoutReference
        Public Property Key As String
        Public Property Instance As Object

        Public Sub New(ByVal key As String)
            Me.Key = key
        End Sub
    End Class

    Public Class JanusLayoutReferenceCollection
        Inherits System.Collections.Generic.List(Of JanusLayoutReference)
    End Class

End Namespace
