Partial Public Class frmGLChartOfAcctsDetail
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The number in each label name is the calendar month (1 is January), and SetLabelLocations
    ''' places the labels by that number. The order of these declarations has no effect on the
    ''' layout.
    ''' </summary>
    Friend WithEvents lblBal12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in the assembly reach these labels, and WithEvents lets a
    ''' Handles clause hook their events. SetLabelLocations writes only their Top and Left.
    ''' </summary>
    Friend WithEvents lblBal11 As System.Windows.Forms.Label
    Friend WithEvents lblBal7 As System.Windows.Forms.Label
    Friend WithEvents lblBal8 As System.Windows.Forms.Label
    Friend WithEvents lblBal9 As System.Windows.Forms.Label
    Friend WithEvents lblBal2 As System.Windows.Forms.Label
    Friend WithEvents lblBal3 As System.Windows.Forms.Label
    Friend WithEvents lblBal4 As System.Windows.Forms.Label
    Friend WithEvents lblBal5 As System.Windows.Forms.Label
    Friend WithEvents lblBal6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only Case 10 puts lblBal10 in the first slot, at Left 6, Top 55. Under a November start it
    ''' ends in the right column's last slot, at Left 191, Top 163.
    ''' </summary>
    Friend WithEvents lblBal10 As System.Windows.Forms.Label
    ''' <summary>
    ''' In the January case lblBal1 is the start month, so by the slot formula it would sit at i =
    ''' 0, Left 6, Top 55. Case 1 does not set it, so it stays at the designer's position.
    ''' </summary>
    Friend WithEvents lblBal1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Prior-year labels are numbered by calendar month like the balance labels and are placed at
    ''' the same coordinates.
    ''' </summary>
    Friend WithEvents lblPrior12 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblPrior11 follows lblBal11 in every case. For example, it sits at Left 6, Top 55 under a
    ''' November start and at Left 191, Top 28 under a May start.
    ''' </summary>
    Friend WithEvents lblPrior11 As System.Windows.Forms.Label
    Friend WithEvents lblPrior7 As System.Windows.Forms.Label
    Friend WithEvents lblPrior8 As System.Windows.Forms.Label
    Friend WithEvents lblPrior9 As System.Windows.Forms.Label
    Friend WithEvents lblPrior2 As System.Windows.Forms.Label
    Friend WithEvents lblPrior3 As System.Windows.Forms.Label
    Friend WithEvents lblPrior4 As System.Windows.Forms.Label
    Friend WithEvents lblPrior5 As System.Windows.Forms.Label
    Friend WithEvents lblPrior6 As System.Windows.Forms.Label
    Friend WithEvents lblPrior10 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblPrior1 moves with lblBal1. Under a January start neither is moved. Under an August start
    ''' both drop to the left column's bottom slot, at Left 6, Top 190.
    ''' </summary>
    Friend WithEvents lblPrior1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Lays out the twelve balance, prior-year and budget labels in two columns so the months read
    ''' in fiscal order from the company's fiscal year start month. The number in a label's name is
    ''' the calendar month, not its slot. Count the slot from the start month as i = (month - start
    ''' + 12) Mod 12. Slots 0 to 5 go to Left 6 at Top 55 + 27 * i. Slots 6 to 11 go to Left 191 at
    ''' Top 28 + 27 * (i - 6). For a March start, lblBal1 has i = 10 and lands at Left 191, Top 136.
    ''' </summary>
    Private Sub SetLabelLocations()
        ' DatePart with DateInterval.Month always returns 1 to 12, so every start month reaches
        ' one of the cases below. Only the month of g_CmpFYStart matters; its day and year are
        ' ignored.
        Select Case DatePart(DateInterval.Month, frmMain.g_CmpFYStart)
            ' This case moves no label and keeps the positions from the form's design. Every other
            ' case sets all 36 labels, so its result does not depend on where the labels were
            ' before.
            Case 1
                '--- Nothing to do as this is default design ---
            Case 2          'February Fiscal Year start
                ' The start month takes the first slot, Left 6 and Top 55. The left column then
                ' steps down by 27 to Top 190 for the sixth fiscal month.
                lblBal2.Top = 55 : lblBal2.Left = 6
                ' March is the second fiscal month: i = (3 - 2 + 12) Mod 12 = 1, so Top is 55 + 27
                ' * 1 = 82 in the left column.
                lblBal3.Top = 82 : lblBal3.Left = 6
                lblBal4.Top = 109 : lblBal4.Left = 6
                lblBal5.Top = 136 : lblBal5.Left = 6
                lblBal6.Top = 163 : lblBal6.Left = 6
                ' The left column starts at 55 and the right at 28, so this bottom left slot at
                ' Top 190 has no right-column label beside it.
                lblBal7.Top = 190 : lblBal7.Left = 6
                ' The seventh fiscal month opens the right column at Top 28, one row higher than
                ' the left column's first slot. That column steps down by 27 and ends at Top 163.
                lblBal8.Top = 28 : lblBal8.Left = 191
                ' September is i = 7, the second right slot, at Top 28 + 27 = 55. That is the same
                ' row as lblBal2, but 185 units further right.
                lblBal9.Top = 55 : lblBal9.Left = 191
                lblBal10.Top = 82 : lblBal10.Left = 191
                lblBal11.Top = 109 : lblBal11.Left = 191
                ' December is i = 10, so Top is 28 + 27 * 4 = 136. It lines up with lblBal5, which
                ' has the same Top in the left column.
                lblBal12.Top = 136 : lblBal12.Left = 191
                ' January takes the last slot of the right column because the year is counted from
                ' February here.
                lblBal1.Top = 163 : lblBal1.Left = 191
                ' The prior-year labels get exactly the same coordinates as the balance labels for
                ' the same month, so the groups line up row for row. Moving one slot means
                ' changing it for all three groups and in all eleven cases.
                lblPrior2.Top = 55 : lblPrior2.Left = 6
                ' Top and Left are measured from each label's parent container, so equal numbers
                ' line the groups up only when their containers are placed alike.
                lblPrior3.Top = 82 : lblPrior3.Left = 6
                lblPrior4.Top = 109 : lblPrior4.Left = 6
                lblPrior5.Top = 136 : lblPrior5.Left = 6
                lblPrior6.Top = 163 : lblPrior6.Left = 6
                lblPrior7.Top = 190 : lblPrior7.Left = 6
                ' The prior-year right column also opens at Top 28, so this group's Tops run from
                ' 28 to 190 like the balance group's.
                lblPrior8.Top = 28 : lblPrior8.Left = 191
                lblPrior9.Top = 55 : lblPrior9.Left = 191
                lblPrior10.Top = 82 : lblPrior10.Left = 191
                lblPrior11.Top = 109 : lblPrior11.Left = 191
                lblPrior12.Top = 136 : lblPrior12.Left = 191
                lblPrior1.Top = 163 : lblPrior1.Left = 191
                ' The budget labels repeat the same coordinates again, month for month.
                lblBud2.Top = 55 : lblBud2.Left = 6
                ' A budget label left out of a case would keep its previous position, perhaps the
                ' designer's one. It could then overlap the budget label that now holds that slot.
                lblBud3.Top = 82 : lblBud3.Left = 6
                lblBud4.Top = 109 : lblBud4.Left = 6
                lblBud5.Top = 136 : lblBud5.Left = 6
                lblBud6.Top = 163 : lblBud6.Left = 6
                lblBud7.Top = 190 : lblBud7.Left = 6
                lblBud8.Top = 28 : lblBud8.Left = 191
                lblBud9.Top = 55 : lblBud9.Left = 191
                lblBud10.Top = 82 : lblBud10.Left = 191
                lblBud11.Top = 109 : lblBud11.Left = 191
                lblBud12.Top = 136 : lblBud12.Left = 191
                lblBud1.Top = 163 : lblBud1.Left = 191
            ' In every case from February on, each block lists months from the start month through
            ' the month before it. So a block's first six lines form the left column and its last
            ' six form the right column.
            Case 3          'March Fiscal Year start
                ' Each later case shifts the whole sequence by one month. The start month takes
                ' the first slot, and the month before it wraps to the last slot of the right
                ' column.
                lblBal3.Top = 55 : lblBal3.Left = 6
                lblBal4.Top = 82 : lblBal4.Left = 6
                lblBal5.Top = 109 : lblBal5.Left = 6
                lblBal6.Top = 136 : lblBal6.Left = 6
                lblBal7.Top = 163 : lblBal7.Left = 6
                lblBal8.Top = 190 : lblBal8.Left = 6
                ' September is i = (9 - 3 + 12) Mod 12 = 6, the first right slot, at Left 191, Top
                ' 28.
                lblBal9.Top = 28 : lblBal9.Left = 191
                lblBal10.Top = 55 : lblBal10.Left = 191
                lblBal11.Top = 82 : lblBal11.Left = 191
                lblBal12.Top = 109 : lblBal12.Left = 191
                lblBal1.Top = 136 : lblBal1.Left = 191
                ' February is i = 11, the last slot: 28 + 27 * 5 = 163.
                lblBal2.Top = 163 : lblBal2.Left = 191
                lblPrior3.Top = 55 : lblPrior3.Left = 6
                lblPrior4.Top = 82 : lblPrior4.Left = 6
                lblPrior5.Top = 109 : lblPrior5.Left = 6
                lblPrior6.Top = 136 : lblPrior6.Left = 6
                lblPrior7.Top = 163 : lblPrior7.Left = 6
                lblPrior8.Top = 190 : lblPrior8.Left = 6
                lblPrior9.Top = 28 : lblPrior9.Left = 191
                lblPrior10.Top = 55 : lblPrior10.Left = 191
                lblPrior11.Top = 82 : lblPrior11.Left = 191
                lblPrior12.Top = 109 : lblPrior12.Left = 191
                lblPrior1.Top = 136 : lblPrior1.Left = 191
                lblPrior2.Top = 163 : lblPrior2.Left = 191
                lblBud3.Top = 55 : lblBud3.Left = 6
                lblBud4.Top = 82 : lblBud4.Left = 6
                lblBud5.Top = 109 : lblBud5.Left = 6
                lblBud6.Top = 136 : lblBud6.Left = 6
                lblBud7.Top = 163 : lblBud7.Left = 6
                lblBud8.Top = 190 : lblBud8.Left = 6
                lblBud9.Top = 28 : lblBud9.Left = 191
                lblBud10.Top = 55 : lblBud10.Left = 191
                lblBud11.Top = 82 : lblBud11.Left = 191
                lblBud12.Top = 109 : lblBud12.Left = 191
                lblBud1.Top = 136 : lblBud1.Left = 191
                lblBud2.Top = 163 : lblBud2.Left = 191
            ' With an April start the fiscal year runs from April to March. December (i = 8, Top
            ' 82) and January (i = 9, Top 109) fall in the middle of the right column, not at its
            ' ends.
            Case 4          'April Fiscal Year start
                lblBal4.Top = 55 : lblBal4.Left = 6
                lblBal5.Top = 82 : lblBal5.Left = 6
                lblBal6.Top = 109 : lblBal6.Left = 6
                lblBal7.Top = 136 : lblBal7.Left = 6
                lblBal8.Top = 163 : lblBal8.Left = 6
                ' September is i = (9 - 4 + 12) Mod 12 = 5, which closes the left column at Top
                ' 190.
                lblBal9.Top = 190 : lblBal9.Left = 6
                lblBal10.Top = 28 : lblBal10.Left = 191
                lblBal11.Top = 55 : lblBal11.Left = 191
                lblBal12.Top = 82 : lblBal12.Left = 191
                lblBal1.Top = 109 : lblBal1.Left = 191
                lblBal2.Top = 136 : lblBal2.Left = 191
                ' March, the month before the start, is i = 11, at Left 191, Top 163.
                lblBal3.Top = 163 : lblBal3.Left = 191
                lblPrior4.Top = 55 : lblPrior4.Left = 6
                lblPrior5.Top = 82 : lblPrior5.Left = 6
                lblPrior6.Top = 109 : lblPrior6.Left = 6
                lblPrior7.Top = 136 : lblPrior7.Left = 6
                lblPrior8.Top = 163 : lblPrior8.Left = 6
                lblPrior9.Top = 190 : lblPrior9.Left = 6
                lblPrior10.Top = 28 : lblPrior10.Left = 191
                lblPrior11.Top = 55 : lblPrior11.Left = 191
                lblPrior12.Top = 82 : lblPrior12.Left = 191
                lblPrior1.Top = 109 : lblPrior1.Left = 191
                lblPrior2.Top = 136 : lblPrior2.Left = 191
                lblPrior3.Top = 163 : lblPrior3.Left = 191
                lblBud4.Top = 55 : lblBud4.Left = 6
                lblBud5.Top = 82 : lblBud5.Left = 6
                lblBud6.Top = 109 : lblBud6.Left = 6
                lblBud7.Top = 136 : lblBud7.Left = 6
                lblBud8.Top = 163 : lblBud8.Left = 6
                lblBud9.Top = 190 : lblBud9.Left = 6
                lblBud10.Top = 28 : lblBud10.Left = 191
                lblBud11.Top = 55 : lblBud11.Left = 191
                lblBud12.Top = 82 : lblBud12.Left = 191
                lblBud1.Top = 109 : lblBud1.Left = 191
                lblBud2.Top = 136 : lblBud2.Left = 191
                lblBud3.Top = 163 : lblBud3.Left = 191
            ' With a May start the left column runs from May to October and the right column from
            ' November to April. December and January are neighbours inside the right column.
            Case 5          'May Fiscal Year start
                lblBal5.Top = 55 : lblBal5.Left = 6
                lblBal6.Top = 82 : lblBal6.Left = 6
                lblBal7.Top = 109 : lblBal7.Left = 6
                lblBal8.Top = 136 : lblBal8.Left = 6
                lblBal9.Top = 163 : lblBal9.Left = 6
                lblBal10.Top = 190 : lblBal10.Left = 6
                ' November is i = (11 - 5 + 12) Mod 12 = 6, which opens the right column at Top
                ' 28.
                lblBal11.Top = 28 : lblBal11.Left = 191
                lblBal12.Top = 55 : lblBal12.Left = 191
                ' January is i = 8: 28 + 27 * 2 = 82 in the right column.
                lblBal1.Top = 82 : lblBal1.Left = 191
                lblBal2.Top = 109 : lblBal2.Left = 191
                lblBal3.Top = 136 : lblBal3.Left = 191
                lblBal4.Top = 163 : lblBal4.Left = 191
                lblPrior5.Top = 55 : lblPrior5.Left = 6
                lblPrior6.Top = 82 : lblPrior6.Left = 6
                lblPrior7.Top = 109 : lblPrior7.Left = 6
                lblPrior8.Top = 136 : lblPrior8.Left = 6
                lblPrior9.Top = 163 : lblPrior9.Left = 6
                lblPrior10.Top = 190 : lblPrior10.Left = 6
                lblPrior11.Top = 28 : lblPrior11.Left = 191
                lblPrior12.Top = 55 : lblPrior12.Left = 191
                lblPrior1.Top = 82 : lblPrior1.Left = 191
                lblPrior2.Top = 109 : lblPrior2.Left = 191
                lblPrior3.Top = 136 : lblPrior3.Left = 191
                lblPrior4.Top = 163 : lblPrior4.Left = 191
                lblBud5.Top = 55 : lblBud5.Left = 6
                lblBud6.Top = 82 : lblBud6.Left = 6
                lblBud7.Top = 109 : lblBud7.Left = 6
                lblBud8.Top = 136 : lblBud8.Left = 6
                lblBud9.Top = 163 : lblBud9.Left = 6
                lblBud10.Top = 190 : lblBud10.Left = 6
                lblBud11.Top = 28 : lblBud11.Left = 191
                lblBud12.Top = 55 : lblBud12.Left = 191
                lblBud1.Top = 82 : lblBud1.Left = 191
                lblBud2.Top = 109 : lblBud2.Left = 191
                lblBud3.Top = 136 : lblBud3.Left = 191
                lblBud4.Top = 163 : lblBud4.Left = 191
            ' With a June start, December takes the first right slot and January the second. The
            ' calendar year changes right at the top of the right column.
            Case 6          'June Fiscal Year start
                lblBal6.Top = 55 : lblBal6.Left = 6
                lblBal7.Top = 82 : lblBal7.Left = 6
                lblBal8.Top = 109 : lblBal8.Left = 6
                lblBal9.Top = 136 : lblBal9.Left = 6
                lblBal10.Top = 163 : lblBal10.Left = 6
                lblBal11.Top = 190 : lblBal11.Left = 6
                lblBal12.Top = 28 : lblBal12.Left = 191
                ' January is i = (1 - 6 + 12) Mod 12 = 7, so Top is 28 + 27 = 55.
                lblBal1.Top = 55 : lblBal1.Left = 191
                lblBal2.Top = 82 : lblBal2.Left = 191
                lblBal3.Top = 109 : lblBal3.Left = 191
                lblBal4.Top = 136 : lblBal4.Left = 191
                ' May is i = 11 and takes the last slot, at Top 163.
                lblBal5.Top = 163 : lblBal5.Left = 191
                lblPrior6.Top = 55 : lblPrior6.Left = 6
                lblPrior7.Top = 82 : lblPrior7.Left = 6
                lblPrior8.Top = 109 : lblPrior8.Left = 6
                lblPrior9.Top = 136 : lblPrior9.Left = 6
                lblPrior10.Top = 163 : lblPrior10.Left = 6
                lblPrior11.Top = 190 : lblPrior11.Left = 6
                lblPrior12.Top = 28 : lblPrior12.Left = 191
                lblPrior1.Top = 55 : lblPrior1.Left = 191
                lblPrior2.Top = 82 : lblPrior2.Left = 191
                lblPrior3.Top = 109 : lblPrior3.Left = 191
                lblPrior4.Top = 136 : lblPrior4.Left = 191
                lblPrior5.Top = 163 : lblPrior5.Left = 191
                lblBud6.Top = 55 : lblBud6.Left = 6
                lblBud7.Top = 82 : lblBud7.Left = 6
                lblBud8.Top = 109 : lblBud8.Left = 6
                lblBud9.Top = 136 : lblBud9.Left = 6
                lblBud10.Top = 163 : lblBud10.Left = 6
                lblBud11.Top = 190 : lblBud11.Left = 6
                lblBud12.Top = 28 : lblBud12.Left = 191
                lblBud1.Top = 55 : lblBud1.Left = 191
                lblBud2.Top = 82 : lblBud2.Left = 191
                lblBud3.Top = 109 : lblBud3.Left = 191
                lblBud4.Top = 136 : lblBud4.Left = 191
                lblBud5.Top = 163 : lblBud5.Left = 191
            ' With a July start, July to December fill the left column and January opens the right
            ' column at Top 28.
            Case 7          'July Fiscal Year start
                lblBal7.Top = 55 : lblBal7.Left = 6
                lblBal8.Top = 82 : lblBal8.Left = 6
                lblBal9.Top = 109 : lblBal9.Left = 6
                lblBal10.Top = 136 : lblBal10.Left = 6
                lblBal11.Top = 163 : lblBal11.Left = 6
                ' December is i = 5 in a July year: 55 + 27 * 5 = 190, the end of the left column.
                lblBal12.Top = 190 : lblBal12.Left = 6
                lblBal1.Top = 28 : lblBal1.Left = 191
                lblBal2.Top = 55 : lblBal2.Left = 191
                lblBal3.Top = 82 : lblBal3.Left = 191
                lblBal4.Top = 109 : lblBal4.Left = 191
                lblBal5.Top = 136 : lblBal5.Left = 191
                ' June, the month before the start, ends the right column at Top 163.
                lblBal6.Top = 163 : lblBal6.Left = 191
                lblPrior7.Top = 55 : lblPrior7.Left = 6
                lblPrior8.Top = 82 : lblPrior8.Left = 6
                lblPrior9.Top = 109 : lblPrior9.Left = 6
                lblPrior10.Top = 136 : lblPrior10.Left = 6
                lblPrior11.Top = 163 : lblPrior11.Left = 6
                lblPrior12.Top = 190 : lblPrior12.Left = 6
                lblPrior1.Top = 28 : lblPrior1.Left = 191
                lblPrior2.Top = 55 : lblPrior2.Left = 191
                lblPrior3.Top = 82 : lblPrior3.Left = 191
                lblPrior4.Top = 109 : lblPrior4.Left = 191
                lblPrior5.Top = 136 : lblPrior5.Left = 191
                lblPrior6.Top = 163 : lblPrior6.Left = 191
                lblBud7.Top = 55 : lblBud7.Left = 6
                lblBud8.Top = 82 : lblBud8.Left = 6
                lblBud9.Top = 109 : lblBud9.Left = 6
                lblBud10.Top = 136 : lblBud10.Left = 6
                lblBud11.Top = 163 : lblBud11.Left = 6
                lblBud12.Top = 190 : lblBud12.Left = 6
                lblBud1.Top = 28 : lblBud1.Left = 191
                lblBud2.Top = 55 : lblBud2.Left = 191
                lblBud3.Top = 82 : lblBud3.Left = 191
                lblBud4.Top = 109 : lblBud4.Left = 191
                lblBud5.Top = 136 : lblBud5.Left = 191
                lblBud6.Top = 163 : lblBud6.Left = 191
            ' An August start is the first case that puts January in the left column, as its last
            ' slot.
            Case 8          'August Fiscal Year start
                lblBal8.Top = 55 : lblBal8.Left = 6
                lblBal9.Top = 82 : lblBal9.Left = 6
                lblBal10.Top = 109 : lblBal10.Left = 6
                lblBal11.Top = 136 : lblBal11.Left = 6
                lblBal12.Top = 163 : lblBal12.Left = 6
                ' January is i = (1 - 8 + 12) Mod 12 = 5, so Top is 55 + 135 = 190, at Left 6.
                lblBal1.Top = 190 : lblBal1.Left = 6
                ' February is i = 6, which opens the right column at Top 28.
                lblBal2.Top = 28 : lblBal2.Left = 191
                lblBal3.Top = 55 : lblBal3.Left = 191
                lblBal4.Top = 82 : lblBal4.Left = 191
                lblBal5.Top = 109 : lblBal5.Left = 191
                lblBal6.Top = 136 : lblBal6.Left = 191
                lblBal7.Top = 163 : lblBal7.Left = 191
                lblPrior8.Top = 55 : lblPrior8.Left = 6
                lblPrior9.Top = 82 : lblPrior9.Left = 6
                lblPrior10.Top = 109 : lblPrior10.Left = 6
                lblPrior11.Top = 136 : lblPrior11.Left = 6
                lblPrior12.Top = 163 : lblPrior12.Left = 6
                lblPrior1.Top = 190 : lblPrior1.Left = 6
                lblPrior2.Top = 28 : lblPrior2.Left = 191
                lblPrior3.Top = 55 : lblPrior3.Left = 191
                lblPrior4.Top = 82 : lblPrior4.Left = 191
                lblPrior5.Top = 109 : lblPrior5.Left = 191
                lblPrior6.Top = 136 : lblPrior6.Left = 191
                lblPrior7.Top = 163 : lblPrior7.Left = 191
                lblBud8.Top = 55 : lblBud8.Left = 6
                lblBud9.Top = 82 : lblBud9.Left = 6
                lblBud10.Top = 109 : lblBud10.Left = 6
                lblBud11.Top = 136 : lblBud11.Left = 6
                lblBud12.Top = 163 : lblBud12.Left = 6
                lblBud1.Top = 190 : lblBud1.Left = 6
                lblBud2.Top = 28 : lblBud2.Left = 191
                lblBud3.Top = 55 : lblBud3.Left = 191
                lblBud4.Top = 82 : lblBud4.Left = 191
                lblBud5.Top = 109 : lblBud5.Left = 191
                lblBud6.Top = 136 : lblBud6.Left = 191
                lblBud7.Top = 163 : lblBud7.Left = 191
            ' From September on, January moves up the left column one slot per case: i = 4 here, i
            ' = 3 for October, i = 2 for November and i = 1 for December.
            Case 9          'September Fiscal Year start
                lblBal9.Top = 55 : lblBal9.Left = 6
                lblBal10.Top = 82 : lblBal10.Left = 6
                lblBal11.Top = 109 : lblBal11.Left = 6
                lblBal12.Top = 136 : lblBal12.Left = 6
                ' January is i = 4: Top 55 + 108 = 163, at Left 6.
                lblBal1.Top = 163 : lblBal1.Left = 6
                lblBal2.Top = 190 : lblBal2.Left = 6
                ' March is i = 6, the first right slot, at Top 28.
                lblBal3.Top = 28 : lblBal3.Left = 191
                lblBal4.Top = 55 : lblBal4.Left = 191
                lblBal5.Top = 82 : lblBal5.Left = 191
                lblBal6.Top = 109 : lblBal6.Left = 191
                lblBal7.Top = 136 : lblBal7.Left = 191
                lblBal8.Top = 163 : lblBal8.Left = 191
                lblPrior9.Top = 55 : lblPrior9.Left = 6
                lblPrior10.Top = 82 : lblPrior10.Left = 6
                lblPrior11.Top = 109 : lblPrior11.Left = 6
                lblPrior12.Top = 136 : lblPrior12.Left = 6
                lblPrior1.Top = 163 : lblPrior1.Left = 6
                lblPrior2.Top = 190 : lblPrior2.Left = 6
                lblPrior3.Top = 28 : lblPrior3.Left = 191
                lblPrior4.Top = 55 : lblPrior4.Left = 191
                lblPrior5.Top = 82 : lblPrior5.Left = 191
                lblPrior6.Top = 109 : lblPrior6.Left = 191
                lblPrior7.Top = 136 : lblPrior7.Left = 191
                lblPrior8.Top = 163 : lblPrior8.Left = 191
                lblBud9.Top = 55 : lblBud9.Left = 6
                lblBud10.Top = 82 : lblBud10.Left = 6
                lblBud11.Top = 109 : lblBud11.Left = 6
                lblBud12.Top = 136 : lblBud12.Left = 6
                lblBud1.Top = 163 : lblBud1.Left = 6
                lblBud2.Top = 190 : lblBud2.Left = 6
                lblBud3.Top = 28 : lblBud3.Left = 191
                lblBud4.Top = 55 : lblBud4.Left = 191
                lblBud5.Top = 82 : lblBud5.Left = 191
                lblBud6.Top = 109 : lblBud6.Left = 191
                lblBud7.Top = 136 : lblBud7.Left = 191
                lblBud8.Top = 163 : lblBud8.Left = 191
            Case 10         'October Fiscal Year start
                lblBal10.Top = 55 : lblBal10.Left = 6
                lblBal11.Top = 82 : lblBal11.Left = 6
                lblBal12.Top = 109 : lblBal12.Left = 6
                ' January is i = (1 - 10 + 12) Mod 12 = 3, so Top is 55 + 81 = 136.
                lblBal1.Top = 136 : lblBal1.Left = 6
                lblBal2.Top = 163 : lblBal2.Left = 6
                lblBal3.Top = 190 : lblBal3.Left = 6
                ' April is i = 6 and heads the right column at Top 28. September, i = 11, ends it
                ' at Top 163.
                lblBal4.Top = 28 : lblBal4.Left = 191
                lblBal5.Top = 55 : lblBal5.Left = 191
                lblBal6.Top = 82 : lblBal6.Left = 191
                lblBal7.Top = 109 : lblBal7.Left = 191
                lblBal8.Top = 136 : lblBal8.Left = 191
                lblBal9.Top = 163 : lblBal9.Left = 191
                lblPrior10.Top = 55 : lblPrior10.Left = 6
                lblPrior11.Top = 82 : lblPrior11.Left = 6
                lblPrior12.Top = 109 : lblPrior12.Left = 6
                lblPrior1.Top = 136 : lblPrior1.Left = 6
                lblPrior2.Top = 163 : lblPrior2.Left = 6
                lblPrior3.Top = 190 : lblPrior3.Left = 6
                lblPrior4.Top = 28 : lblPrior4.Left = 191
                lblPrior5.Top = 55 : lblPrior5.Left = 191
                lblPrior6.Top = 82 : lblPrior6.Left = 191
                lblPrior7.Top = 109 : lblPrior7.Left = 191
                lblPrior8.Top = 136 : lblPrior8.Left = 191
                lblPrior9.Top = 163 : lblPrior9.Left = 191
                lblBud10.Top = 55 : lblBud10.Left = 6
                lblBud11.Top = 82 : lblBud11.Left = 6
                lblBud12.Top = 109 : lblBud12.Left = 6
                lblBud1.Top = 136 : lblBud1.Left = 6
                lblBud2.Top = 163 : lblBud2.Left = 6
                lblBud3.Top = 190 : lblBud3.Left = 6
                lblBud4.Top = 28 : lblBud4.Left = 191
                lblBud5.Top = 55 : lblBud5.Left = 191
                lblBud6.Top = 82 : lblBud6.Left = 191
                lblBud7.Top = 109 : lblBud7.Left = 191
                lblBud8.Top = 136 : lblBud8.Left = 191
                lblBud9.Top = 163 : lblBud9.Left = 191
            Case 11         'November Fiscal Year start
                lblBal11.Top = 55 : lblBal11.Left = 6
                lblBal12.Top = 82 : lblBal12.Left = 6
                ' January is i = 2: Top 55 + 54 = 109, the third slot of the left column.
                lblBal1.Top = 109 : lblBal1.Left = 6
                lblBal2.Top = 136 : lblBal2.Left = 6
                lblBal3.Top = 163 : lblBal3.Left = 6
                lblBal4.Top = 190 : lblBal4.Left = 6
                ' May is i = 6 and opens the right column. October, i = 11, closes it at Top 163.
                lblBal5.Top = 28 : lblBal5.Left = 191
                lblBal6.Top = 55 : lblBal6.Left = 191
                lblBal7.Top = 82 : lblBal7.Left = 191
                lblBal8.Top = 109 : lblBal8.Left = 191
                lblBal9.Top = 136 : lblBal9.Left = 191
                lblBal10.Top = 163 : lblBal10.Left = 191
                lblPrior11.Top = 55 : lblPrior11.Left = 6
                lblPrior12.Top = 82 : lblPrior12.Left = 6
                lblPrior1.Top = 109 : lblPrior1.Left = 6
                lblPrior2.Top = 136 : lblPrior2.Left = 6
                lblPrior3.Top = 163 : lblPrior3.Left = 6
                lblPrior4.Top = 190 : lblPrior4.Left = 6
                lblPrior5.Top = 28 : lblPrior5.Left = 191
                lblPrior6.Top = 55 : lblPrior6.Left = 191
                lblPrior7.Top = 82 : lblPrior7.Left = 191
                lblPrior8.Top = 109 : lblPrior8.Left = 191
                lblPrior9.Top = 136 : lblPrior9.Left = 191
                lblPrior10.Top = 163 : lblPrior10.Left = 191
                lblBud11.Top = 55 : lblBud11.Left = 6
                lblBud12.Top = 82 : lblBud12.Left = 6
                lblBud1.Top = 109 : lblBud1.Left = 6
                lblBud2.Top = 136 : lblBud2.Left = 6
                lblBud3.Top = 163 : lblBud3.Left = 6
                lblBud4.Top = 190 : lblBud4.Left = 6
                lblBud5.Top = 28 : lblBud5.Left = 191
                lblBud6.Top = 55 : lblBud6.Left = 191
                lblBud7.Top = 82 : lblBud7.Left = 191
                lblBud8.Top = 109 : lblBud8.Left = 191
                lblBud9.Top = 136 : lblBud9.Left = 191
                lblBud10.Top = 163 : lblBud10.Left = 191
            ' With a December start, January to May fill the rest of the left column and June to
            ' November fill the right column.
            Case 12         'December Fiscal Year start
                lblBal12.Top = 55 : lblBal12.Left = 6
                ' January is i = (1 - 12 + 12) Mod 12 = 1, so Top is 82, directly under December.
                lblBal1.Top = 82 : lblBal1.Left = 6
                lblBal2.Top = 109 : lblBal2.Left = 6
                lblBal3.Top = 136 : lblBal3.Left = 6
                lblBal4.Top = 163 : lblBal4.Left = 6
                lblBal5.Top = 190 : lblBal5.Left = 6
                lblBal6.Top = 28 : lblBal6.Left = 191
                lblBal7.Top = 55 : lblBal7.Left = 191
                lblBal8.Top = 82 : lblBal8.Left = 191
                lblBal9.Top = 109 : lblBal9.Left = 191
                lblBal10.Top = 136 : lblBal10.Left = 191
                ' November, the month before the start, is i = 11, at Top 163 in the right column.
                lblBal11.Top = 163 : lblBal11.Left = 191
                lblPrior12.Top = 55 : lblPrior12.Left = 6
                lblPrior1.Top = 82 : lblPrior1.Left = 6
                lblPrior2.Top = 109 : lblPrior2.Left = 6
                lblPrior3.Top = 136 : lblPrior3.Left = 6
                lblPrior4.Top = 163 : lblPrior4.Left = 6
                lblPrior5.Top = 190 : lblPrior5.Left = 6
                lblPrior6.Top = 28 : lblPrior6.Left = 191
                lblPrior7.Top = 55 : lblPrior7.Left = 191
                lblPrior8.Top = 82 : lblPrior8.Left = 191
                lblPrior9.Top = 109 : lblPrior9.Left = 191
                lblPrior10.Top = 136 : lblPrior10.Left = 191
                lblPrior11.Top = 163 : lblPrior11.Left = 191
                lblBud12.Top = 55 : lblBud12.Left = 6
                lblBud1.Top = 82 : lblBud1.Left = 6
                lblBud2.Top = 109 : lblBud2.Left = 6
                lblBud3.Top = 136 : lblBud3.Left = 6
                lblBud4.Top = 163 : lblBud4.Left = 6
                lblBud5.Top = 190 : lblBud5.Left = 6
                lblBud6.Top = 28 : lblBud6.Left = 191
                lblBud7.Top = 55 : lblBud7.Left = 191
                lblBud8.Top = 82 : lblBud8.Left = 191
                lblBud9.Top = 109 : lblBud9.Left = 191
                lblBud10.Top = 136 : lblBud10.Left = 191
                ' After End Select each label sits where the chosen case placed it. The method's
                ' only effect is these Top and Left values.
                lblBud11.Top = 163 : lblBud11.Left = 191

        End Select
    End Sub

    ''' <summary>
    ''' DialogResult is set before Dispose so that a caller waiting on ShowDialog gets Cancel back.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' On a form shown with ShowDialog, a DialogResult other than None ends the modal wait and
        ' becomes the value ShowDialog returns.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        ' Dispose closes the window and releases the form. This instance cannot be shown again, so
        ' reopening the detail needs a new frmGLChartOfAcctsDetail.
        Dispose()
    End Sub


End Class
