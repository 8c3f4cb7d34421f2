' Drives the form's F12 extraction in each mode against fixed KMF and URTZM rows, then reads the
' flagged customers back from gdtbKMF. One test runs the form modally as a caller would: it passes
' a table in, then reads blnOutFlag and dtbTable back. The last test checks that a failing query
' is logged and that F1 returns no flags.
Imports System.IO

Public Class ExtractTests

    ''' <summary>Four customers (1004 deleted; 1002's older row, CCD 0, was born in March) and their sales; customer 0 is a non-member sale.</summary>
    Private Sub subData_Set()
        Db("DELETE FROM KMF", "DELETE FROM URTZM",
           "INSERT INTO KMF (KAISYA, CD, CCD, DELDATE, TENPO, TYMD, NYUKAI, UDATE, YUKODATE) VALUES " &
           "(1, 1001, 0, 0, 1, 19800315, 20200101, 20200101, 20200101), (1, 1002, 0, 0, 2, 19800315, 20200101, 20200101, 20200101), " &
           "(1, 1002, 1, 0, 2, 19800415, 20200101, 20200101, 20200101), " &
           "(1, 1003, 0, 0, 3, 19800320, 20200101, 20200101, 20200101), (1, 1004, 0, 20210101, 2, 19800310, 20200101, 20200101, 20200101)",
           "INSERT INTO URTZM (KAISYA, URYMD, TENPO, KYAKU, BUMON, KOSU, URKEI, HINBAN, SYOHN) VALUES " &
           "(1, 20260105, 1, 1001, 1, 1, 5000, 'A1', 2), (1, 20260210, 1, 1001, 1, 1, 3000, 'A1', 2), (1, 20260110, 2, 1002, 1, 2, 20000, 'B1', 5), " &
           "(1, 20250101, 3, 1003, 1, 1, 50000, 'B1', 5), (1, 20260110, 2, 0, 1, 1, 1000, 'A1', 2)")
    End Sub

    Private Function fncFlagged() As String
        ' Returns the codes with NEW = 1 in ascending order, joined by commas, such as
        ' "1001,1003"; it is empty when no customer is flagged.
        Return String.Join(",", gdtbKMF.Select("NEW = 1", "CD").Select(Function(r) r("CD").ToString()))
    End Function

    <Fact>
    Public Sub F12_flags_the_customers_each_mode_selects()
        subData_Set()
        Dim frm As CustomerExtractForm = OpenForm()
        Try
            ' 顧客のみ: joining store 2 to 3 and born in March
            frm.rbn顧客のみ.Checked = True
            frm.txt加入店舗F.Text = "2" : frm.txt加入店舗T.Text = "3"
            frm.txt誕生月F.Text = "3" : frm.txt誕生月T.Text = "3"
            PressKey(frm, Keys.F12)
            ' 1002 stays out because its newer row, CCD 1, is born in April. 1004 is deleted, and
            ' 1001 joined store 1.
            Assert.Equal("1003", fncFlagged())
            Assert.Equal("1", frm.lbl抽出顧客.Text)

            ' 売上のみ: sales in 2026 adding up to 10,000 or more (HAVING)
            frm.rbn売上のみ.Checked = True
            frm.txt売上日付F.Text = "2026/01/01" : frm.txt売上日付T.Text = "2026/12/31"
            frm.txt売上金額F.Text = "10,000"
            PressKey(frm, Keys.F12)
            ' 1001's two sales add up to only 8000, and 1003's sale falls in 2025. 1002 is flagged
            ' even though the store and birth-month ranges left from the step before would exclude
            ' it.
            Assert.Equal("1002", fncFlagged())

            ' 全対象: born in March with sales in 2026 of 1 or more
            frm.rbn全対象.Checked = True
            frm.txt加入店舗F.Text = "0" : frm.txt加入店舗T.Text = "99999"
            frm.txt売上金額F.Text = "1"
            PressKey(frm, Keys.F12)
            ' Both conditions must hold: 1003 is born in March but has no 2026 sales, and 1002's
            ' current row is born in April.
            Assert.Equal("1001", fncFlagged())
            Assert.Equal("1", frm.lbl抽出顧客.Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub F12_in_sales_mode_takes_an_item_number_with_letters_and_a_single_product()
        subData_Set()
        Dim frm As CustomerExtractForm = OpenForm()
        Try
            frm.rbn売上のみ.Checked = True
            frm.txt売上品番F.Text = "A1" : frm.txt売上品番T.Text = "A1"
            Assert.True(frm.txt売上品番F.NnsCheck() And frm.txt売上品番T.NnsCheck())   ' a code, not a number
            PressKey(frm, Keys.F12)
            ' Customer 0 also bought A1 but has no KMF row, and 1002 and 1003 bought B1.
            Assert.Equal("1001", fncFlagged())

            ' the item number back at its initial range, product 2 alone
            frm.txt売上品番F.Text = gudt項目Data(C_売上品番).mstrInitFrom : frm.txt売上品番T.Text = gudt項目Data(C_売上品番).mstrInitTo
            frm.txt売上商品F.Text = "2"
            PressKey(frm, Keys.F12)
            ' Product 2 was bought only by 1001 and customer 0; 1002 and 1003 bought product 5.
            Assert.Equal("1001", fncFlagged())
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub A_caller_gets_the_flags_back_through_the_public_properties()
        subData_Set()
        ' The README's caller example, as written.
        Dim objCommDB As New clsCommDB.mclsCommDB
        objCommDB.pfc初期設定(IniFile)
        Dim dtbKMF As New DataTable
        dtbKMF.Columns.Add("CD", GetType(Long))
        dtbKMF.Columns.Add("NEW", GetType(Integer))
        dtbKMF.Rows.Add(1002, 1)
        Reset()
        Dim frm As New CustomerExtractForm
        frm.blnInFlag = True
        frm.objCOMMDB = objCommDB
        frm.cnnMate = objCommDB.mcnnMate
        frm.dtbTable = dtbKMF
        ' The timer ticks on the UI thread while ShowDialog waits. It skips ticks until the form
        ' is modal and stops before pressing keys, so they are sent once; the dialog returns after
        ' F2.
        Dim tmrKey As New Timer With {.Interval = 200}
        AddHandler tmrKey.Tick, Sub()
                                    If Not frm.Modal Then Exit Sub
                                    tmrKey.Stop()
                                    frm.txt誕生月F.Text = "3" : frm.txt誕生月T.Text = "3"
                                    PressKey(frm, Keys.F12)
                                    PressKey(frm, Keys.F2)
                                End Sub
        tmrKey.Start()
        frm.ShowDialog()
        Assert.True(frm.blnOutFlag)
        ' The row passed in, 1002, stays first, and the March-born 1001 and 1003 follow it. 1002
        ' is not among the flagged, since its current row is born in April.
        Assert.Equal("1002,1001,1003", String.Join(",", frm.dtbTable.Rows.Cast(Of DataRow).Select(Function(r) r("CD").ToString())))
        Assert.Equal("1001,1003", fncFlagged())
        ' The form leaves the caller's connection open, so the test closes it itself.
        Assert.Equal(Data.ConnectionState.Open, objCommDB.mcnnMate.State)
        objCommDB.mcnnMate.Close()
    End Sub

    <Fact>
    Public Sub The_end_key_hands_back_no_flags_and_a_failing_query_is_logged()
        Dim frm As CustomerExtractForm = OpenForm()
        Dim strLog As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Ini().XmlLOG_PATH, "KT1003_ERR.log")
        File.Delete(strLog)
        ' The query returns False and appends the program id and the SQL to the log file that
        ' psbログ出力ERR names after the program id, under XmlLOG_PATH.
        Assert.False(frm.fncSQL_EXEC(gstrPGMID, "SELECT CD FROM NO_SUCH_TABLE"))
        Assert.Contains("NO_SUCH_TABLE", File.ReadAllText(strLog))
        Assert.Contains("KT1003", File.ReadAllText(strLog))
        PressKey(frm, Keys.F1)
        Assert.False(frm.blnOutFlag)
    End Sub

End Class
