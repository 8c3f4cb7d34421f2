' Turns one DataRow of aggregated sales figures into the text of a single comma-separated report
' line, chosen by a line number from 1 to 21. Nothing is kept between calls, so a full report
' takes one call per line number with the same row, and the order of the lines comes only from the
' numbers passed in. The lines cover all sales, member sales and non-member sales. Raw amount,
' item and customer figures are copied from the row as text. Member shares of each total, and
' member and non-member average price per item and spend per customer, are computed with
' Decimal.Divide and guarded against a zero divisor. Member counts close the report, and every
' data line holds a label followed by values for the columns suffixed 12 down to 01 and then
' TOTAL.
Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

#Region " データ設定 "
    ''' <summary>
    ''' データ設定処理
    ''' </summary>
    ''' <param name="Row">データ行</param>
    ''' <param name="intLine">行数</param>
    ''' <returns>ヘッダー行</returns>
    Private Function fncSetData(ByVal Row As System.Data.DataRow, ByVal intLine As Integer) As String

        ' ret starts as Nothing and is assigned only inside a matching Case, so any intLine
        ' outside 1 to 21, including zero or a negative number, falls through the Select and the
        ' function returns Nothing rather than an empty string.
        Dim ret As String = Nothing

        ' Each Case number fixes one report line and its position: 1 to 4 hold all sales, 5 to 13
        ' member sales, 14 to 19 non-member sales, and 20 and 21 member counts. Because only the
        ' number picks the content, inserting a line means renumbering every later Case and every
        ' call that passes those numbers.
        Select Case intLine

            ' Section titles (Cases 1, 5 and 14) hold the label alone with no comma, so read as
            ' CSV they form a single-field row, and they never read the DataRow.
            Case 1
                ret = "全売上"
            Case 2
                ' Item labels start with two spaces so they sit indented under the section title
                ' in the first field; every data line puts its label first, then a comma, then the
                ' values.
                ret = "  売上金額,"
                ' Values go in from the column suffixed 12 down to 01 and then TOTAL; every data
                ' line in this method uses that same order, so the value fields line up under one
                ' another. ToString on a DBNull cell yields an empty string, so a missing value
                ' leaves an empty field here rather than throwing.
                ret += Row("ALL_URKEI_12").ToString & ","
                ret += Row("ALL_URKEI_11").ToString & ","
                ret += Row("ALL_URKEI_10").ToString & ","
                ret += Row("ALL_URKEI_09").ToString & ","
                ret += Row("ALL_URKEI_08").ToString & ","
                ret += Row("ALL_URKEI_07").ToString & ","
                ret += Row("ALL_URKEI_06").ToString & ","
                ret += Row("ALL_URKEI_05").ToString & ","
                ret += Row("ALL_URKEI_04").ToString & ","
                ret += Row("ALL_URKEI_03").ToString & ","
                ret += Row("ALL_URKEI_02").ToString & ","
                ret += Row("ALL_URKEI_01").ToString & ","
                ' TOTAL is appended without a trailing comma, giving fourteen fields: the label
                ' and thirteen values.
                ret += Row("ALL_URKEI_TOTAL").ToString
            Case 3
                ret = "  売上点数,"
                ' Item counts use the same thirteen-column layout as the amounts above, read from
                ' the ALL_KOSU columns.
                ret += Row("ALL_KOSU_12").ToString & ","
                ret += Row("ALL_KOSU_11").ToString & ","
                ret += Row("ALL_KOSU_10").ToString & ","
                ret += Row("ALL_KOSU_09").ToString & ","
                ret += Row("ALL_KOSU_08").ToString & ","
                ret += Row("ALL_KOSU_07").ToString & ","
                ret += Row("ALL_KOSU_06").ToString & ","
                ret += Row("ALL_KOSU_05").ToString & ","
                ret += Row("ALL_KOSU_04").ToString & ","
                ret += Row("ALL_KOSU_03").ToString & ","
                ret += Row("ALL_KOSU_02").ToString & ","
                ret += Row("ALL_KOSU_01").ToString & ","
                ret += Row("ALL_KOSU_TOTAL").ToString
            Case 4
                ret = "  売上客数,"
                ' Customer counts follow the same layout from the ALL_KSUU columns; the all-sales
                ' block has no derived lines, only these three raw figures.
                ret += Row("ALL_KSUU_12").ToString & ","
                ret += Row("ALL_KSUU_11").ToString & ","
                ret += Row("ALL_KSUU_10").ToString & ","
                ret += Row("ALL_KSUU_09").ToString & ","
                ret += Row("ALL_KSUU_08").ToString & ","
                ret += Row("ALL_KSUU_07").ToString & ","
                ret += Row("ALL_KSUU_06").ToString & ","
                ret += Row("ALL_KSUU_05").ToString & ","
                ret += Row("ALL_KSUU_04").ToString & ","
                ret += Row("ALL_KSUU_03").ToString & ","
                ret += Row("ALL_KSUU_02").ToString & ","
                ret += Row("ALL_KSUU_01").ToString & ","
                ret += Row("ALL_KSUU_TOTAL").ToString

            ' Cases 6 to 13 below all read MEM columns.
            Case 5
                '会員売上
                ret = "会員売上"
            ' Member amounts are printed raw here, and the same MEM_URKEI columns feed the share
            ' line in Case 7 and the divisions in Cases 12 and 13.
            Case 6
                ret = "  売上金額,"
                ret += Row("MEM_URKEI_12").ToString & ","
                ret += Row("MEM_URKEI_11").ToString & ","
                ret += Row("MEM_URKEI_10").ToString & ","
                ret += Row("MEM_URKEI_09").ToString & ","
                ret += Row("MEM_URKEI_08").ToString & ","
                ret += Row("MEM_URKEI_07").ToString & ","
                ret += Row("MEM_URKEI_06").ToString & ","
                ret += Row("MEM_URKEI_05").ToString & ","
                ret += Row("MEM_URKEI_04").ToString & ","
                ret += Row("MEM_URKEI_03").ToString & ","
                ret += Row("MEM_URKEI_02").ToString & ","
                ret += Row("MEM_URKEI_01").ToString & ","
                ret += Row("MEM_URKEI_TOTAL").ToString
            Case 7
                ' The share label is indented four spaces, one level deeper than the figure it
                ' breaks down; each value is one MEM_URKEI column divided by MEM_URKEI_TOTAL.
                ret = "    構成比,"
                ' 売上ゼロは構成比が出ないため文字化け対策必要。
                If CDec(Row("MEM_URKEI_TOTAL")) = 0 Then
                    ' One constant for each of the twelve month columns and one for the total,
                    ' matching the fields the Else branch computes.
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                Else

                    ' The % in #0.00% multiplies the quotient by 100 before rounding to two
                    ' decimals: a month of 250 against a total of 1000 gives 0.25, written as
                    ' 25.00%. Format applies the current culture, which supplies the decimal
                    ' separator and percent sign.
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_12")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_11")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_10")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_09")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_08")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_07")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_06")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_05")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_04")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_03")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_02")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_01")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%") & ","
                    ' The total divided by itself is exactly 1, so this field reads 100.00%
                    ' whenever the Else branch runs.
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_TOTAL")), CDec(Row("MEM_URKEI_TOTAL"))), "#0.00%")
                End If
            Case 8
                ' Member item counts, printed raw; MEM_KOSU_TOTAL is the divisor for the share
                ' line in Case 9, and the MEM_KOSU columns are the divisors for the average price
                ' in Case 12.
                ret = "  売上点数,"
                ret += Row("MEM_KOSU_12").ToString & ","
                ret += Row("MEM_KOSU_11").ToString & ","
                ret += Row("MEM_KOSU_10").ToString & ","
                ret += Row("MEM_KOSU_09").ToString & ","
                ret += Row("MEM_KOSU_08").ToString & ","
                ret += Row("MEM_KOSU_07").ToString & ","
                ret += Row("MEM_KOSU_06").ToString & ","
                ret += Row("MEM_KOSU_05").ToString & ","
                ret += Row("MEM_KOSU_04").ToString & ","
                ret += Row("MEM_KOSU_03").ToString & ","
                ret += Row("MEM_KOSU_02").ToString & ","
                ret += Row("MEM_KOSU_01").ToString & ","
                ret += Row("MEM_KOSU_TOTAL").ToString
            Case 9
                ret = "    構成比,"
                ' 売上点数ゼロも構成比が出ないため文字化け対策必要。
                If CDec(Row("MEM_KOSU_TOTAL")) = 0 Then
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                Else

                    ' Example: 30 items in one month out of 120 for the total gives 0.25, written
                    ' 25.00%. Nothing clamps the result, so a month larger than the total or a
                    ' negative value is written as computed, above 100% or below zero.
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_12")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_11")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_10")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_09")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_08")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_07")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_06")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_05")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_04")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_03")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_02")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_01")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KOSU_TOTAL")), CDec(Row("MEM_KOSU_TOTAL"))), "#0.00%")
                End If
            Case 10
                ' Member customer counts; MEM_KSUU_TOTAL divides the share line in Case 11, and
                ' the MEM_KSUU columns divide the spend per customer in Case 13.
                ret = "  売上客数,"
                ret += Row("MEM_KSUU_12").ToString & ","
                ret += Row("MEM_KSUU_11").ToString & ","
                ret += Row("MEM_KSUU_10").ToString & ","
                ret += Row("MEM_KSUU_09").ToString & ","
                ret += Row("MEM_KSUU_08").ToString & ","
                ret += Row("MEM_KSUU_07").ToString & ","
                ret += Row("MEM_KSUU_06").ToString & ","
                ret += Row("MEM_KSUU_05").ToString & ","
                ret += Row("MEM_KSUU_04").ToString & ","
                ret += Row("MEM_KSUU_03").ToString & ","
                ret += Row("MEM_KSUU_02").ToString & ","
                ret += Row("MEM_KSUU_01").ToString & ","
                ret += Row("MEM_KSUU_TOTAL").ToString
            Case 11
                ret = "    構成比,"
                ' 売上客数ゼロも構成比が出ないため文字化け対策必要。
                If CDec(Row("MEM_KSUU_TOTAL")) = 0 Then
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                    ret += "0.00%,"
                Else
                    ' Example: 45 customers in a month out of a total of 180 gives 0.25, written
                    ' 25.00%.
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_12")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_11")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_10")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_09")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_08")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_07")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_06")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_05")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_04")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_03")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_02")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_01")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%") & ","
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_KSUU_TOTAL")), CDec(Row("MEM_KSUU_TOTAL"))), "#0.00%")
                End If
            Case 12
                ' Average price per item divides each MEM_URKEI column by the MEM_KOSU column of
                ' the same suffix. Unlike the share lines, every column checks its own divisor, so
                ' a month with no items writes 0 there while the other months are still computed.
                ret = "  平均単価,"
                ' 売上数ゼロで平均単価が出ないため文字化け対策必要。
                If CDec(Row("MEM_KOSU_12")) = 0 Then
                    ret += "0,"
                Else
                    ' The #0 pattern rounds to a whole number with no separators: 1000 over 3
                    ' items is 333.33 and is written 333, and a quotient under one, such as 2 over
                    ' 5, still prints the single digit 0.
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_12")), CDec(Row("MEM_KOSU_12"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_11")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_11")), CDec(Row("MEM_KOSU_11"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_10")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_10")), CDec(Row("MEM_KOSU_10"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_09")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_09")), CDec(Row("MEM_KOSU_09"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_08")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_08")), CDec(Row("MEM_KOSU_08"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_07")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_07")), CDec(Row("MEM_KOSU_07"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_06")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_06")), CDec(Row("MEM_KOSU_06"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_05")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_05")), CDec(Row("MEM_KOSU_05"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_04")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_04")), CDec(Row("MEM_KOSU_04"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_03")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_03")), CDec(Row("MEM_KOSU_03"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_02")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_02")), CDec(Row("MEM_KOSU_02"))), "#0") & ","
                End If
                If CDec(Row("MEM_KOSU_01")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_01")), CDec(Row("MEM_KOSU_01"))), "#0") & ","
                End If
                ' The total column divides the two totals rather than averaging the monthly
                ' results, so it is weighted by item count: 1000 over 10 and 600 over 40 print 100
                ' and 15, yet together 1600 over 50 prints 32.
                If CDec(Row("MEM_KOSU_TOTAL")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_TOTAL")), CDec(Row("MEM_KOSU_TOTAL"))), "#0")
                End If
            Case 13
                ' Spend per customer repeats the average price pattern with the MEM_KSUU columns
                ' as divisors, each checked for zero on its own.
                ret = "  客単価,"
                ' 売上客数ゼロで客単価が出ないため文字化け対策必要。
                If CDec(Row("MEM_KSUU_12")) = 0 Then
                    ret += "0,"
                Else
                    ' Example: 12000 over 40 customers gives 300; with 0 customers that month the
                    ' guard above writes 0 instead.
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_12")), CDec(Row("MEM_KSUU_12"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_11")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_11")), CDec(Row("MEM_KSUU_11"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_10")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_10")), CDec(Row("MEM_KSUU_10"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_09")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_09")), CDec(Row("MEM_KSUU_09"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_08")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_08")), CDec(Row("MEM_KSUU_08"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_07")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_07")), CDec(Row("MEM_KSUU_07"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_06")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_06")), CDec(Row("MEM_KSUU_06"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_05")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_05")), CDec(Row("MEM_KSUU_05"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_04")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_04")), CDec(Row("MEM_KSUU_04"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_03")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_03")), CDec(Row("MEM_KSUU_03"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_02")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_02")), CDec(Row("MEM_KSUU_02"))), "#0") & ","
                End If
                If CDec(Row("MEM_KSUU_01")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_01")), CDec(Row("MEM_KSUU_01"))), "#0") & ","
                End If
                ' The total field is MEM_URKEI_TOTAL over MEM_KSUU_TOTAL, weighted by customers in
                ' the same way as the average price total.
                If CDec(Row("MEM_KSUU_TOTAL")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("MEM_URKEI_TOTAL")), CDec(Row("MEM_KSUU_TOTAL"))), "#0") & ","
                End If
            ' Cases 15 to 19 below read NOM columns.
            Case 14
                '非会員売上
                ret = "非会員売上"
            ' The non-member block repeats the member layout from the NOM columns but has no share
            ' lines, so its derived rows start directly with the average price in Case 18.
            Case 15
                ret = "  売上金額,"
                ret += Row("NOM_URKEI_12").ToString & ","
                ret += Row("NOM_URKEI_11").ToString & ","
                ret += Row("NOM_URKEI_10").ToString & ","
                ret += Row("NOM_URKEI_09").ToString & ","
                ret += Row("NOM_URKEI_08").ToString & ","
                ret += Row("NOM_URKEI_07").ToString & ","
                ret += Row("NOM_URKEI_06").ToString & ","
                ret += Row("NOM_URKEI_05").ToString & ","
                ret += Row("NOM_URKEI_04").ToString & ","
                ret += Row("NOM_URKEI_03").ToString & ","
                ret += Row("NOM_URKEI_02").ToString & ","
                ret += Row("NOM_URKEI_01").ToString & ","
                ret += Row("NOM_URKEI_TOTAL").ToString
            Case 16
                ' Non-member item counts; these NOM_KOSU columns are the divisors used in Case 18.
                ret = "  売上点数,"
                ret += Row("NOM_KOSU_12").ToString & ","
                ret += Row("NOM_KOSU_11").ToString & ","
                ret += Row("NOM_KOSU_10").ToString & ","
                ret += Row("NOM_KOSU_09").ToString & ","
                ret += Row("NOM_KOSU_08").ToString & ","
                ret += Row("NOM_KOSU_07").ToString & ","
                ret += Row("NOM_KOSU_06").ToString & ","
                ret += Row("NOM_KOSU_05").ToString & ","
                ret += Row("NOM_KOSU_04").ToString & ","
                ret += Row("NOM_KOSU_03").ToString & ","
                ret += Row("NOM_KOSU_02").ToString & ","
                ret += Row("NOM_KOSU_01").ToString & ","
                ret += Row("NOM_KOSU_TOTAL").ToString
            Case 17
                ' Non-member customer counts; these NOM_KSUU columns are the divisors used in Case
                ' 19.
                ret = "  売上客数,"
                ret += Row("NOM_KSUU_12").ToString & ","
                ret += Row("NOM_KSUU_11").ToString & ","
                ret += Row("NOM_KSUU_10").ToString & ","
                ret += Row("NOM_KSUU_09").ToString & ","
                ret += Row("NOM_KSUU_08").ToString & ","
                ret += Row("NOM_KSUU_07").ToString & ","
                ret += Row("NOM_KSUU_06").ToString & ","
                ret += Row("NOM_KSUU_05").ToString & ","
                ret += Row("NOM_KSUU_04").ToString & ","
                ret += Row("NOM_KSUU_03").ToString & ","
                ret += Row("NOM_KSUU_02").ToString & ","
                ret += Row("NOM_KSUU_01").ToString & ","
                ret += Row("NOM_KSUU_TOTAL").ToString
            Case 18
                ret = "  平均単価,"
                ' Each month checks its own NOM_KOSU divisor before dividing, so a month with no
                ' non-member items writes 0 and the rest still compute.
                If CDec(Row("NOM_KOSU_12")) = 0 Then
                    ret += "0,"
                Else
                    ' Example: 4500 over 9 items gives 500, written 500 by the #0 pattern.
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_12")), CDec(Row("NOM_KOSU_12"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_11")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_11")), CDec(Row("NOM_KOSU_11"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_10")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_10")), CDec(Row("NOM_KOSU_10"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_09")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_09")), CDec(Row("NOM_KOSU_09"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_08")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_08")), CDec(Row("NOM_KOSU_08"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_07")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_07")), CDec(Row("NOM_KOSU_07"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_06")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_06")), CDec(Row("NOM_KOSU_06"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_05")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_05")), CDec(Row("NOM_KOSU_05"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_04")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_04")), CDec(Row("NOM_KOSU_04"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_03")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_03")), CDec(Row("NOM_KOSU_03"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_02")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_02")), CDec(Row("NOM_KOSU_02"))), "#0") & ","
                End If
                If CDec(Row("NOM_KOSU_01")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_01")), CDec(Row("NOM_KOSU_01"))), "#0") & ","
                End If
                ' The total uses NOM_URKEI_TOTAL over NOM_KOSU_TOTAL, weighted by item count
                ' rather than averaging the monthly figures.
                If CDec(Row("NOM_KOSU_TOTAL")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_TOTAL")), CDec(Row("NOM_KOSU_TOTAL"))), "#0")
                End If
            Case 19
                ret = "  客単価,"
                ' 売上客数ゼロで客単価が出ないため文字化け対策必要。
                If CDec(Row("NOM_KSUU_12")) = 0 Then
                    ret += "0,"
                Else
                    ' Example: 7000 over 20 customers gives 350; a CDec failure on any non-numeric
                    ' cell stops the whole line, since nothing here catches it.
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_12")), CDec(Row("NOM_KSUU_12"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_11")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_11")), CDec(Row("NOM_KSUU_11"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_10")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_10")), CDec(Row("NOM_KSUU_10"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_09")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_09")), CDec(Row("NOM_KSUU_09"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_08")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_08")), CDec(Row("NOM_KSUU_08"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_07")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_07")), CDec(Row("NOM_KSUU_07"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_06")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_06")), CDec(Row("NOM_KSUU_06"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_05")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_05")), CDec(Row("NOM_KSUU_05"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_04")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_04")), CDec(Row("NOM_KSUU_04"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_03")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_03")), CDec(Row("NOM_KSUU_03"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_02")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_02")), CDec(Row("NOM_KSUU_02"))), "#0") & ","
                End If
                If CDec(Row("NOM_KSUU_01")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_01")), CDec(Row("NOM_KSUU_01"))), "#0") & ","
                End If
                ' The total is NOM_URKEI_TOTAL over NOM_KSUU_TOTAL, guarded like the monthly
                ' columns so a zero customer total writes 0.
                If CDec(Row("NOM_KSUU_TOTAL")) = 0 Then
                    ret += "0,"
                Else
                    ret += Format(System.Decimal.Divide(CDec(Row("NOM_URKEI_TOTAL")), CDec(Row("NOM_KSUU_TOTAL"))), "#0")
                End If
            Case 20
                ' Registered member counts are written as stored. No division happens, so there is
                ' no zero guard, and a DBNull cell becomes an empty field.
                ret = "登録会員数,"
                ret += Row("MEMSUU_12").ToString & ","
                ret += Row("MEMSUU_11").ToString & ","
                ret += Row("MEMSUU_10").ToString & ","
                ret += Row("MEMSUU_09").ToString & ","
                ret += Row("MEMSUU_08").ToString & ","
                ret += Row("MEMSUU_07").ToString & ","
                ret += Row("MEMSUU_06").ToString & ","
                ret += Row("MEMSUU_05").ToString & ","
                ret += Row("MEMSUU_04").ToString & ","
                ret += Row("MEMSUU_03").ToString & ","
                ret += Row("MEMSUU_02").ToString & ","
                ret += Row("MEMSUU_01").ToString & ","
                ret += Row("MEMSUU_TOTAL").ToString & ","
            Case 21
                ' New member counts use the same raw layout from the NEWMEM columns; this is the
                ' last Case, so 21 is the highest line number that returns text.
                ret = "新規会員数,"
                ret += Row("NEWMEM_12").ToString & ","
                ret += Row("NEWMEM_11").ToString & ","
                ret += Row("NEWMEM_10").ToString & ","
                ret += Row("NEWMEM_09").ToString & ","
                ret += Row("NEWMEM_08").ToString & ","
                ret += Row("NEWMEM_07").ToString & ","
                ret += Row("NEWMEM_06").ToString & ","
                ret += Row("NEWMEM_05").ToString & ","
                ret += Row("NEWMEM_04").ToString & ","
                ret += Row("NEWMEM_03").ToString & ","
                ret += Row("NEWMEM_02").ToString & ","
                ret += Row("NEWMEM_01").ToString & ","
                ret += Row("NEWMEM_TOTAL").ToString & ","
        End Select

        '戻り値セット
        Return ret

    End Function
#End Region


End Class
