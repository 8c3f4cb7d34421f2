Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

#Region "店舗売上集計"

    ''' <summary>集計の種類(列名の頭)。各々に _12 … _01 と _TOTAL が付く。</summary>
    Private Shared ReadOnly mstr集計列() As String = {"ALL_URKEI", "ALL_KOSU", "ALL_KSUU", "MEM_URKEI", "MEM_KOSU", "MEM_KSUU", _
                                                   "NOM_URKEI", "NOM_KOSU", "NOM_KSUU", "MEMSUU", "NEWMEM"}

    ''' <summary>
    ''' Fills gdtbSelectKMF, the per-store summary ExportCsv writes: one row per store with sales or
    ''' registered members in the period, in store order, then the total row (TENPO 99999, the sum of
    ''' the store rows). Month 1 is the month of the 集計期間 From date and goes to the _12 columns,
    ''' month 12 to _01. Sales count from the From date to the To date, at most to the end of month 12.
    ''' URKEI and KOSU are sums. KSUU: members (KYAKU &gt; 0) are the distinct customers of the month,
    ''' non-members (KYAKU = 0) the sale rows, as the sales table has no receipt number.
    ''' MEMSUU: the store's undeleted customers at their current (highest) CCD who joined by the month's
    ''' end; NEWMEM: those who joined in the month. TOTAL is the sum of the twelve months, except for
    ''' MEMSUU, where it is month 12's count.
    ''' The columns are Double so that a KOSU sum writes as 3, not 3.00.
    ''' </summary>
    Private Sub sub店舗売上集計_Set()
        Dim lngFrom As Long = CLng(Val(Replace(txt集計期間F.Text, "/", "")))
        Dim lngTo As Long = CLng(Val(Replace(txt集計期間T.Text, "/", "")))
        Dim dtm開始 As New Date(CInt(lngFrom \ 10000), CInt(lngFrom \ 100 Mod 100), 1)
        Dim lng月末 As Long = CLng(Format(dtm開始.AddMonths(12).AddDays(-1), "yyyyMMdd"))
        Dim dic店舗 As New SortedDictionary(Of Integer, Decimal(,))
        Dim dec合計(10, 11) As Decimal
        Dim intM As Integer

        If gudt項目Data(C_集計期間).mintToTxtFlag <> 1 OrElse lngTo <= 0 OrElse lngTo > lng月末 Then lngTo = lng月末

        '売上：店舗・月・会員(1)／非会員(0)ごと
        Using rdr As OracleClient.OracleDataReader = fnc集計_Get( _
            "SELECT TENPO, FLOOR(URYMD / 100) YM, SIGN(KYAKU) MEM, NVL(SUM(URKEI), 0) URKEI, NVL(SUM(KOSU), 0) KOSU," & _
            " COUNT(DISTINCT KYAKU) KCNT, COUNT(*) RCNT FROM URTZM" & _
            " WHERE KAISYA = :KAISYA AND DELDATE = 0 AND URYMD BETWEEN :YMDF AND :YMDT" & _
            " GROUP BY TENPO, FLOOR(URYMD / 100), SIGN(KYAKU)", lngTo, lngFrom)
            Do While rdr.Read()
                Dim dec店舗集計(,) As Decimal = fnc店舗集計_Get(dic店舗, CInt(rdr("TENPO")))
                Dim intG As Integer = If(CInt(rdr("MEM")) > 0, 3, 6)
                intM = fnc月番号(dtm開始, CLng(rdr("YM")))
                For Each intK As Integer In New Integer() {0, intG}
                    dec店舗集計(intK, intM) += CDec(rdr("URKEI"))
                    dec店舗集計(intK + 1, intM) += CDec(rdr("KOSU"))
                    dec店舗集計(intK + 2, intM) += CDec(rdr(If(intG = 3, "KCNT", "RCNT")))
                Next
            Loop
        End Using

        '会員：店舗・入会月ごと（月初より前の入会は第1月から数える）
        Using rdr As OracleClient.OracleDataReader = fnc集計_Get( _
            "SELECT NVL(A.TENPO, 0) TENPO, FLOOR(NVL(A.NYUKAI, 0) / 100) YM, COUNT(*) CNT FROM KMF A" & _
            " WHERE A.KAISYA = :KAISYA AND A.DELDATE = 0 AND NVL(A.NYUKAI, 0) <= :YMDT" & _
            " AND A.CCD = (SELECT MAX(W.CCD) FROM KMF W WHERE W.KAISYA = A.KAISYA AND W.CD = A.CD AND W.DELDATE = 0)" & _
            " GROUP BY NVL(A.TENPO, 0), FLOOR(NVL(A.NYUKAI, 0) / 100)", lng月末)
            Do While rdr.Read()
                Dim dec店舗集計(,) As Decimal = fnc店舗集計_Get(dic店舗, CInt(rdr("TENPO")))
                intM = fnc月番号(dtm開始, CLng(rdr("YM")))
                For intJ As Integer = Math.Max(intM, 0) To 11
                    dec店舗集計(9, intJ) += CDec(rdr("CNT"))
                Next
                If intM >= 0 Then dec店舗集計(10, intM) += CDec(rdr("CNT"))
            Loop
        End Using

        For Each dec店舗集計 As Decimal(,) In dic店舗.Values
            For intK As Integer = 0 To 10
                For intM = 0 To 11
                    dec合計(intK, intM) += dec店舗集計(intK, intM)
                Next
            Next
        Next
        dic店舗(99999) = dec合計

        gdtbSelectKMF = New DataTable
        gdtbSelectKMF.Columns.Add("TENPO", GetType(Integer))
        For Each str列 As String In mstr集計列
            For intM = 0 To 12
                gdtbSelectKMF.Columns.Add(str列 & "_" & If(intM = 12, "TOTAL", Format(12 - intM, "00")), GetType(Double))
            Next
        Next
        For Each kvp As KeyValuePair(Of Integer, Decimal(,)) In dic店舗
            Dim drow As DataRow = gdtbSelectKMF.NewRow()
            drow("TENPO") = kvp.Key
            For intK As Integer = 0 To 10
                Dim dec計 As Decimal = 0
                For intM = 0 To 11
                    drow(intK * 13 + intM + 1) = CDbl(kvp.Value(intK, intM))
                    dec計 += kvp.Value(intK, intM)
                Next
                drow(intK * 13 + 13) = CDbl(If(intK = 9, kvp.Value(9, 11), dec計))
            Next
            gdtbSelectKMF.Rows.Add(drow)
        Next
    End Sub

    ''' <summary>集計SQLを会社(:KAISYA)と期間(:YMDT、指定があれば :YMDF)で実行する。</summary>
    Private Function fnc集計_Get(ByVal strSQL As String, ByVal lngYmdT As Long, Optional ByVal lngYmdF As Long = 0) As OracleClient.OracleDataReader
        Dim cmd As New OracleClient.OracleCommand(strSQL, gcnnMate)
        cmd.Parameters.AddWithValue("KAISYA", gintIni会社)
        cmd.Parameters.AddWithValue("YMDT", lngYmdT)
        If lngYmdF > 0 Then cmd.Parameters.AddWithValue("YMDF", lngYmdF)
        Return cmd.ExecuteReader()
    End Function

    ''' <summary>店舗の集計表(種類 0-10, 月 0-11)。無ければ作る。</summary>
    Private Function fnc店舗集計_Get(ByVal dic店舗 As SortedDictionary(Of Integer, Decimal(,)), ByVal intTenpo As Integer) As Decimal(,)
        If Not dic店舗.ContainsKey(intTenpo) Then dic店舗(intTenpo) = New Decimal(10, 11) {}
        Return dic店舗(intTenpo)
    End Function

    ''' <summary>年月(yyyymm)の、開始月からの月番号(0 が第1月)。</summary>
    Private Function fnc月番号(ByVal dtm開始 As Date, ByVal lngYM As Long) As Integer
        Return CInt((lngYM \ 100 - dtm開始.Year) * 12 + lngYM Mod 100 - dtm開始.Month)
    End Function

#End Region

End Class
