Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

#Region "売上_SQL文編集"

    ''' <summary>Customer codes (column CD) whose sales in URTZM meet the sales rows the definition shows.</summary>
    Public Function Fnc売上_MakeSQL() As String
        Dim strWhere As String = Fnc売上_Where()
        gcmdMate.Parameters.AddWithValue("KAISYA", gintIni会社)
        Return "SELECT Y.KYAKU AS CD FROM URTZM Y " & _
               " LEFT JOIN BUMON B ON (B.KAISYA = Y.KAISYA AND B.CD = Y.BUMON) " & _
               " WHERE Y.KAISYA = :KAISYA AND Y.DELDATE = 0 AND Y.KYAKU > 0 " & strWhere & _
               " GROUP BY Y.KYAKU " & Fnc売上_Having() & " ORDER BY 1 "
    End Function

    ''' <summary>
    ''' The sales conditions on Y (URTZM) and B (BUMON), each starting with AND; their values go onto
    ''' gcmdMate as parameters, cleared first.
    ''' </summary>
    Private Function Fnc売上_Where() As String
        gcmdMate.Parameters.Clear()
        Return fnc売上_Range(C_売上日付, "Y.URYMD") & fnc売上_Range(C_売上店舗, "Y.TENPO") & _
               fnc売上_Range(C_売上部門, "Y.BUMON") & fnc売上_Range(C_売上商品, "Y.SYOHN") & _
               fnc売上_Range(C_売上品番, "Y.HINBAN") & fnc売上_Range(C_売上メーカー, "Y.MAKER") & _
               fnc売上_Range(C_売上PS, "B.PS") & fnc売上_Range(C_売上属性, "B.ZOKUSEI") & _
               fnc売上_Range(C_売上ゾーン, "B.ZONE")
    End Function

    ''' <summary>The amount (sum of URKEI) and count conditions per customer, as a HAVING clause or "".</summary>
    Private Function Fnc売上_Having() As String
        Dim strWork As String = fnc売上_Range(C_売上金額, "SUM(NVL(Y.URKEI, 0))") & fnc売上_Range(C_売上回数, "COUNT(*)")
        If strWork = "" Then Return ""
        Return " HAVING " & Mid(strWork, Len(" AND ") + 1)
    End Function

    ''' <summary>" AND column BETWEEN :Fn AND :Tn" for a shown row n (To is From where the row has no To field).</summary>
    Private Function fnc売上_Range(ByVal intItem As Integer, ByVal strColumn As String) As String
        If gudt項目Data(intItem).mintFlag = 0 Then Return ""
        Dim strFrom As String = Replace(Replace(gcntTextBox(intItem * 2 - 1).Text, "/", ""), ",", "")
        Dim strTo As String = strFrom
        If gudt項目Data(intItem).mintToTxtFlag = 1 Then strTo = Replace(Replace(gcntTextBox(intItem * 2).Text, "/", ""), ",", "")
        ' A row left at its initial range, as a customer row at 0 to its top, does not filter.
        With gudt項目Data(intItem)
            If intItem = C_売上品番 AndAlso strFrom = .mstrInitFrom AndAlso strTo = .mstrInitTo Then Return ""
            If intItem <> C_売上品番 AndAlso Val(strFrom) = .mlngInitFrom AndAlso Val(strTo) = .mlngInitTo Then Return ""
        End With
        If intItem = C_売上品番 Then
            gcmdMate.Parameters.AddWithValue("F" & intItem, strFrom)
            gcmdMate.Parameters.AddWithValue("T" & intItem, strTo)
        Else
            gcmdMate.Parameters.AddWithValue("F" & intItem, CLng(strFrom))
            gcmdMate.Parameters.AddWithValue("T" & intItem, CLng(strTo))
        End If
        Return " AND " & strColumn & " BETWEEN :F" & intItem & " AND :T" & intItem & vbCrLf
    End Function

#End Region

#Region "抽出結果"

    ''' <summary>
    ''' Flags NEW = 1 on the rows of gdtbKMF whose CD the query returned (adding a row for a customer
    ''' the table lacks) and shows how many customers are flagged.
    ''' </summary>
    Private Sub Sub顧客_DataTable_Set(ByVal dtbCD As DataTable)
        If Not gdtbKMF.Columns.Contains("CD") Then gdtbKMF.Columns.Add("CD", GetType(Long))
        If Not gdtbKMF.Columns.Contains("NEW") Then gdtbKMF.Columns.Add("NEW", GetType(Integer))
        Dim dicKMF As New Dictionary(Of Long, DataRow)
        For Each drowKMF As DataRow In gdtbKMF.Rows
            dicKMF(CLng(drowKMF("CD"))) = drowKMF
        Next
        For Each drowCD As DataRow In dtbCD.Rows
            Dim lngCD As Long = CLng(drowCD("CD"))
            If Not dicKMF.ContainsKey(lngCD) Then
                dicKMF(lngCD) = gdtbKMF.NewRow()
                dicKMF(lngCD)("CD") = lngCD
                gdtbKMF.Rows.Add(dicKMF(lngCD))
            End If
            dicKMF(lngCD)("NEW") = 1
        Next
        lbl抽出顧客.Text = Format(gdtbKMF.Select("NEW = 1").Length, "#,##0")
    End Sub

#End Region

End Class
