' Prints 1099 forms for the vendors loaded into AP1099Ven, two vendors per page, one block above
' the other. frm1099_BeforePrint resets the shared counters and loads the vendor rows.
' frm1099_PrintPage then builds each block's text through Get1099Info and draws it in bold Courier
' New. Get1099Info reads CurrentBlock and CurrentVnIndex from module state, so PrintPage sets
' CurrentBlock to 1 only around the second call. BeforePrint must run first, since PrintPage
' indexes the array it fills.
Imports System.Drawing.Printing

Module modAP1099
    ''' <summary>
    ''' Filled by frm1099_BeforePrint; each page consumes up to two of these rows.
    ''' </summary>
    Private AP1099VenRows() As CometDatabaseDataSet.AP1099VenRow
    ''' <summary>
    ''' 0 for a page's top block, 1 for its bottom block; Get1099Info picks its leading blank lines
    ''' from this value.
    ''' </summary>
    Private CurrentBlock As Integer = 0
    ''' <summary>
    ''' Get1099Info reads VenYTD at this index, so it must point at the same row whose VenNo is
    ''' passed in.
    ''' </summary>
    Private CurrentVnIndex As Integer = 0
    Public Sub frm1099_BeforePrint(ByVal sender As Object, ByVal e As PrintEventArgs)
        CurrentBlock = 0
        CurrentVnIndex = 0
        daAP1099VENAdapter.Fill(frmMain.CometDataSet.AP1099Ven)
        AP1099VenRows = DirectCast(frmMain.CometDataSet.AP1099Ven.Select, CometDatabaseDataSet.AP1099VenRow())
    End Sub
    Public Sub frm1099_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim Info1099Block1 As String = ""
        Dim Info1099Block2 As String = ""
        Dim font As Font
        '
        If AP1099VenRows.Length = 0 Then e.HasMorePages = False : Exit Sub
        '
        Info1099Block1 = Get1099Info(AP1099VenRows(CurrentVnIndex)("VenNo"))
        ' Moves to the page's second vendor. With 3 rows, page one prints rows 0 and 1, and page
        ' two prints row 2 with an empty second block.
        CurrentVnIndex += 1
        If CurrentVnIndex < AP1099VenRows.Length Then
            CurrentBlock = 1
            Info1099Block2 = Get1099Info(AP1099VenRows(CurrentVnIndex)("VenNo"))
            CurrentBlock = 0
        End If
        '
        font = New Font("Courier New", 11, FontStyle.Bold)
        e.Graphics.PageUnit = GraphicsUnit.Inch
        e.Graphics.DrawString(Info1099Block1, font, System.Drawing.Brushes.Black, 0, 0)
        ' The second block starts 0.1 inch below the measured height of the first, since PageUnit
        ' is inches.
        e.Graphics.DrawString(Info1099Block2, font, System.Drawing.Brushes.Black, 0, CSng(e.Graphics.MeasureString(Info1099Block1, font).Height + 0.1))
        font.Dispose()
        '
        CurrentVnIndex += 1
        If CurrentVnIndex < AP1099VenRows.Length Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub
    Private Function Get1099Info(ByVal VenNo As String) As String
        Dim retval As String = ""
        '
        'load the current vendor from the database
        daAPVenAdapter.Fill(frmMain.CometDataSet.APVEN)
        ' If VenNo is not found, curVenRow is Nothing and only the leading blank lines are
        ' returned.
        Dim curVenRow As CometDatabaseDataSet.APVENRow = frmMain.CometDataSet.APVEN.FindByVenNo(VenNo)
        '
        'skip a couple lines first
        If CurrentBlock = 0 Then
            ' Values -3 through 3 give 0 to 6 leading line breaks, and any other value gives 3,
            ' the same as 0. This offset applies only to the top block.
            Select Case frmMain.g_CmpW2LF
                Case -3
                    retval = ""

                Case -2
                    retval = vbCrLf
                Case -1
                    retval = vbCrLf & vbCrLf
                Case 0
                    retval = vbCrLf & vbCrLf & vbCrLf
                Case 1
                    retval = vbCrLf & vbCrLf & vbCrLf & vbCrLf
                Case 2
                    retval = vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
                Case 3
                    retval = vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
                Case Else
                    retval = vbCrLf & vbCrLf & vbCrLf
            End Select
        End If
        Select Case CurrentBlock
            Case 0
                'this is the part that changes
            Case 1
                ' The bottom block skips the offset above and gets a fixed 13 line breaks instead.
                retval &= vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf
        End Select
        If Not curVenRow Is Nothing Then
            'company info
            retval &= Space(4) & Mid(frmMain.g_CmpName, 1, 34) & vbCrLf
            retval &= Space(4) & frmMain.g_CmpAddr1 & vbCrLf
            retval &= Space(4) & frmMain.g_CmpCSZ & vbCrLf
            retval &= Space(4) & frmMain.g_CmpPhone & vbCrLf
            '
            retval &= vbCrLf & vbCrLf & vbCrLf
            '
            'vendor info
            'check whether or not a social security number is on file.
            'if so, print it, else print the federal ID number
            If (GetDBValue(curVenRow, "VenSoc") = "___-__-____") Or (GetDBValue(curVenRow, "VenSoc") = String.Empty) Then
                If (GetDBValue(curVenRow, "VenFNum") = "__-____________") Or (GetDBValue(curVenRow, "VenFNum") = String.Empty) Then
                    ' The payer ID is cut to 10 characters and padded to 20, so the recipient ID
                    ' starts in the same column on every line.
                    retval &= Space(4) & Mid(frmMain.g_CmpFedID, 1, 10).ToString().PadRight(20) & "No ID on File" & vbCrLf
                Else
                    retval &= Space(4) & Mid(frmMain.g_CmpFedID, 1, 10).ToString().PadRight(20) & GetDBValue(curVenRow, "VenFNum") & vbCrLf
                End If
            Else
                ' on the SSN
                retval &= Space(4) & Mid(frmMain.g_CmpFedID, 1, 10).ToString().PadRight(20) & Mid(GetDBValue(curVenRow, "VenSoc"), 1, 11) & vbCrLf
            End If
            retval &= vbCrLf
            retval &= vbCrLf
            ' VenFNam is used when present, otherwise VenName.
            If (GetDBValue(curVenRow, "VenFNam") = String.Empty) Then
                retval &= Space(4) & GetDBValue(curVenRow, "VenName") & vbCrLf
            Else
                retval &= Space(4) & GetDBValue(curVenRow, "VenFNam") & vbCrLf
            End If
            ' For example, a VenYTD of 1234.5 prints as "1,234.50", indented 42 spaces.
            retval &= Space(42) & Format(AP1099VenRows(CurrentVnIndex)("VenYTD"), "###,###,##0.00") & vbCrLf
            retval &= vbCrLf
            retval &= Space(4) & GetDBValue(curVenRow, "VenAdd1") & vbCrLf
            retval &= Space(4) & GetDBValue(curVenRow, "VenAdd2") & vbCrLf
            retval &= vbCrLf
            retval &= Space(4) & GetDBValue(curVenRow, "VenCity") & "  " & GetDBValue(curVenRow, "VenSt") & "  " & GetDBValue(curVenRow, "VenZip") & vbCrLf
            retval &= vbCrLf
        End If
        Return retval
    End Function
End Module
