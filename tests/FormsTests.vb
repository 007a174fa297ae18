''' <summary>Every form of both programs opens with its resources and controls, behind the licence check on a company.</summary>
<Collection("UI")>
Public Class FormsTests

    <Fact>
    Public Sub EveryFormOpensWithoutAnException()
        StartWithCompany()
        OnForm(Of Form)(Sub(f) f.Close())
        Dim failed As New List(Of String)
        For Each t In GetType(JobBooks101.frmMain).Assembly.GetTypes().Concat(GetType(Software_Licensing.frmMain).Assembly.GetTypes())
            If Not GetType(Form).IsAssignableFrom(t) OrElse t.IsAbstract OrElse t.GetConstructor(Type.EmptyTypes) Is Nothing OrElse t Is GetType(JobBooks101.frmMain) Then Continue For
            ' The viewer and the financial statements need a report under way; the G/L tests open them as the program does.
            If t Is GetType(JobBooks101.frmGNReportView) OrElse t Is GetType(JobBooks101.frmGLRptFinancials) Then Continue For
            Try
                Using f As Form = CType(Activator.CreateInstance(t), Form)
                    f.Show()
                    Pump(2)
                End Using
            Catch ex As Exception
                failed.Add(t.Name & ": " & If(ex.InnerException, ex).Message)
            End Try
        Next
        Assert.Empty(failed)
    End Sub

End Class
