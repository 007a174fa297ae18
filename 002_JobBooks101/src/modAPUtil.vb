''' <summary>
''' Adds an invoice's amounts to one vendor row in the main form's shared dataset, first to its
''' year-to-date totals and then, if the invoice falls in today's calendar month, to its
''' month-to-date totals.
''' </summary>
Module modAPUtil
    Public Sub UpdateVendorPurchasesAndWHAmounts(ByVal Vendor As Integer, ByVal InvDate As Date, ByVal InvAmt As Double, ByVal WrkCompAmt As Double, ByVal GenLiabAmt As Double)
        ' FindByVenNo returns Nothing for an unknown vendor number, so the whole update is then
        ' skipped without error.
        Dim APRow As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(Vendor)
        If APRow IsNot Nothing Then
                'Accumulate amounts paid to vendor...
                If InvAmt <> 0.0 Then
                    With APRow
                        .VenWithYTD += InvAmt
                        .VenGLWithYTD += InvAmt
                        .VenPurYTD += InvAmt
                        ' The labour totals only grow when InvAmt is nonzero, since a zero invoice
                        ' amount skips this whole block.
                        If WrkCompAmt <> 0.0 Then
                            .VenLabYTD += WrkCompAmt
                        End If
                        If GenLiabAmt <> 0.0 Then
                            .VenGLLabYTD += GenLiabAmt
                        End If
                    End With
                End If

                'Increment purchases and work comp amounts paid to vendor if it is in the current month...
                If DatePart(DateInterval.Month, InvDate) = DatePart(DateInterval.Month, Today) AndAlso DatePart(DateInterval.Year, InvDate) = DatePart(DateInterval.Year, Today) Then
                    ' Month and year must both match today, so an invoice dated in this month last
                    ' year counts toward the year-to-date totals only.
                    If InvAmt <> 0.0 Then
                        With APRow
                            .VenWithMTD += InvAmt
                            .VenGLWithMTD += InvAmt

                            If WrkCompAmt <> 0.0 Then
                                .VenLabMTD += WrkCompAmt
                            End If
                            If GenLiabAmt <> 0.0 Then
                                .VenGLLabMTD += GenLiabAmt
                            End If
                        End With
                    End If
                End If
        End If
    End Sub

End Module
