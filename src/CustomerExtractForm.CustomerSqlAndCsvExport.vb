' Builds and runs an Oracle query that picks customers by their sales totals and their own
' attributes, checks the customer-number range boxes on the form, and drives the CSV export.
' Fnc顧客売上_MakeSQL assembles the statement from the From/To pairs in mudt抽出条件 and the company
' number gintIni会社, and takes text from Fnc売上_Where, Fnc売上_Having and Fnc顧客_Where. fncSQL_EXEC
' runs any statement on the shared gcmdMate/gcnnMate and refills the shared gDBTable. ExportCsv
' has gobjCommDB pick the file, then writes the title line, the column titles and the items in
' that order. Every status message goes through CntFP.
Option Strict Off
Option Explicit On

Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each criterion is a From/To pair. A pair counts as "no filter" only when From is 0 and To is
    ''' at or above that field's ceiling, and the ceiling differs per field (9999999 here, 99999 for
    ''' stores, 12 for month). Equal bounds give "=", otherwise BETWEEN. Every clause starts with "
    ''' AND" and ends with CRLF, so the result can be appended to a WHERE that already has
    ''' conditions. With no filters the result is "". Example: zip From=1000001, To=1000001 gives "
    ''' AND A.ZIPCD = '100-0001'".
    ''' </summary>
    Private Function Fnc顧客_Where() As String
        Dim strWork As String
        strWork = ""

        '顧客情報
        If (mudt抽出条件.郵便番号.FromData = 0) And mudt抽出条件.郵便番号.ToData >= 9999999 Then
        Else
            If mudt抽出条件.郵便番号.FromData = mudt抽出条件.郵便番号.ToData Then
                ' The zip is compared as quoted text in the form 000-0000. Because every value is
                ' zero-padded to the same width, the BETWEEN ordering in the next branch matches
                ' numeric order.
                strWork = strWork & " AND A.ZIPCD = '" & Format(mudt抽出条件.郵便番号.FromData, "000-0000") & "'"
            Else
                strWork = strWork & " AND A.ZIPCD BETWEEN '" & Format(mudt抽出条件.郵便番号.FromData, "000-0000") & "' AND '" & Format(mudt抽出条件.郵便番号.ToData, "000-0000") & "'"
            End If
            strWork = strWork & vbCrLf
        End If

        ' Both halves of the test must hold to skip. From=0 with To=500 still adds " AND A.TENPO
        ' BETWEEN 0 AND 500".
        If (mudt抽出条件.加入店舗.FromData = 0) And mudt抽出条件.加入店舗.ToData >= 99999 Then
        Else
            If mudt抽出条件.加入店舗.FromData = mudt抽出条件.加入店舗.ToData Then
                strWork = strWork & " AND A.TENPO = " & mudt抽出条件.加入店舗.FromData
            Else
                strWork = strWork & " AND A.TENPO BETWEEN " & mudt抽出条件.加入店舗.FromData & " AND " & mudt抽出条件.加入店舗.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        '顧客情報
        If (mudt抽出条件.担当者.FromData = 0) And mudt抽出条件.担当者.ToData >= 999999999999 Then
        Else
            If mudt抽出条件.担当者.FromData = mudt抽出条件.担当者.ToData Then
                strWork = strWork & " AND A.TANTO = " & mudt抽出条件.担当者.FromData
            Else
                strWork = strWork & " AND A.TANTO BETWEEN " & mudt抽出条件.担当者.FromData & " AND " & mudt抽出条件.担当者.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.地区.FromData = 0) And mudt抽出条件.地区.ToData >= 99999 Then
        Else
            If mudt抽出条件.地区.FromData = mudt抽出条件.地区.ToData Then
                strWork = strWork & " AND A.CHIKU = " & mudt抽出条件.地区.FromData
            Else
                strWork = strWork & " AND A.CHIKU BETWEEN " & mudt抽出条件.地区.FromData & " AND " & mudt抽出条件.地区.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.ランク.FromData = 0) And mudt抽出条件.ランク.ToData >= 99 Then
        Else
            If mudt抽出条件.ランク.FromData = mudt抽出条件.ランク.ToData Then
                strWork = strWork & " AND A.RANK = " & mudt抽出条件.ランク.FromData
            Else
                strWork = strWork & " AND A.RANK BETWEEN " & mudt抽出条件.ランク.FromData & " AND " & mudt抽出条件.ランク.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        ' Compares the two characters of TYMD starting at position 5 against a bare number, so
        ' Oracle converts the substring to a number. Example: From=3, To=5 gives BETWEEN 3 AND 5.
        If (mudt抽出条件.誕生月.FromData = 0) And mudt抽出条件.誕生月.ToData >= 12 Then
        Else
            If mudt抽出条件.誕生月.FromData = mudt抽出条件.誕生月.ToData Then
                strWork = strWork & " AND SUBSTR(A.TYMD,5,2) = " & mudt抽出条件.誕生月.FromData
            Else
                strWork = strWork & " AND SUBSTR(A.TYMD,5,2) BETWEEN " & mudt抽出条件.誕生月.FromData & " AND " & mudt抽出条件.誕生月.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.性別.FromData = 0) And mudt抽出条件.性別.ToData >= 9 Then
        Else
            If mudt抽出条件.性別.FromData = mudt抽出条件.性別.ToData Then
                strWork = strWork & " AND A.SEX = " & mudt抽出条件.性別.FromData
            Else
                strWork = strWork & " AND A.SEX BETWEEN " & mudt抽出条件.性別.FromData & " AND " & mudt抽出条件.性別.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.結婚.FromData = 0) And mudt抽出条件.結婚.ToData >= 9 Then
        Else
            If mudt抽出条件.結婚.FromData = mudt抽出条件.結婚.ToData Then
                strWork = strWork & " AND A.MARR = " & mudt抽出条件.結婚.FromData
            Else
                strWork = strWork & " AND A.MARR BETWEEN " & mudt抽出条件.結婚.FromData & " AND " & mudt抽出条件.結婚.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.職業.FromData = 0) And mudt抽出条件.職業.ToData >= 9999 Then
        Else
            If mudt抽出条件.職業.FromData = mudt抽出条件.職業.ToData Then
                strWork = strWork & " AND A.SYKGYO = " & mudt抽出条件.職業.FromData
            Else
                strWork = strWork & " AND A.SYKGYO BETWEEN " & mudt抽出条件.職業.FromData & " AND " & mudt抽出条件.職業.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.DM発行.FromData = 0) And mudt抽出条件.DM発行.ToData >= 9 Then
        Else
            If mudt抽出条件.DM発行.FromData = mudt抽出条件.DM発行.ToData Then
                strWork = strWork & " AND A.DMFLG = " & mudt抽出条件.DM発行.FromData
            Else
                strWork = strWork & " AND A.DMFLG BETWEEN " & mudt抽出条件.DM発行.FromData & " AND " & mudt抽出条件.DM発行.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.入会日付.FromData = 0) And mudt抽出条件.入会日付.ToData >= 99999999 Then
        Else
            If mudt抽出条件.入会日付.FromData = mudt抽出条件.入会日付.ToData Then
                strWork = strWork & " AND A.NYUKAI = " & mudt抽出条件.入会日付.FromData
            Else
                strWork = strWork & " AND A.NYUKAI BETWEEN " & mudt抽出条件.入会日付.FromData & " AND " & mudt抽出条件.入会日付.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.有効日付.FromData = 0) And mudt抽出条件.有効日付.ToData >= 99999999 Then
        Else
            If mudt抽出条件.有効日付.FromData = mudt抽出条件.有効日付.ToData Then
                strWork = strWork & " AND A.YUKODATE = " & mudt抽出条件.有効日付.FromData
            Else
                strWork = strWork & " AND A.YUKODATE BETWEEN " & mudt抽出条件.有効日付.FromData & " AND " & mudt抽出条件.有効日付.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.最終来店日.FromData = 0) And mudt抽出条件.最終来店日.ToData >= 99999999 Then
        Else
            If mudt抽出条件.最終来店日.FromData = mudt抽出条件.最終来店日.ToData Then
                strWork = strWork & " AND A.UDATE = " & mudt抽出条件.最終来店日.FromData
            Else
                strWork = strWork & " AND A.UDATE BETWEEN " & mudt抽出条件.最終来店日.FromData & " AND " & mudt抽出条件.最終来店日.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.自由区分1.FromData = 0) And mudt抽出条件.自由区分1.ToData >= 9999 Then
        Else
            If mudt抽出条件.自由区分1.FromData = mudt抽出条件.自由区分1.ToData Then
                strWork = strWork & " AND A.SKUBN1 = " & mudt抽出条件.自由区分1.FromData
            Else
                strWork = strWork & " AND A.SKUBN1 BETWEEN " & mudt抽出条件.自由区分1.FromData & " AND " & mudt抽出条件.自由区分1.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.自由区分2.FromData = 0) And mudt抽出条件.自由区分2.ToData >= 9999 Then
        Else
            If mudt抽出条件.自由区分2.FromData = mudt抽出条件.自由区分2.ToData Then
                strWork = strWork & " AND A.SKUBN2 = " & mudt抽出条件.自由区分2.FromData
            Else
                strWork = strWork & " AND A.SKUBN2 BETWEEN " & mudt抽出条件.自由区分2.FromData & " AND " & mudt抽出条件.自由区分2.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.自由区分3.FromData = 0) And mudt抽出条件.自由区分3.ToData >= 9999 Then
        Else
            If mudt抽出条件.自由区分3.FromData = mudt抽出条件.自由区分3.ToData Then
                strWork = strWork & " AND A.SKUBN3 = " & mudt抽出条件.自由区分3.FromData
            Else
                strWork = strWork & " AND A.SKUBN3 BETWEEN " & mudt抽出条件.自由区分3.FromData & " AND " & mudt抽出条件.自由区分3.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.自由区分4.FromData = 0) And mudt抽出条件.自由区分4.ToData >= 9999 Then
        Else
            If mudt抽出条件.自由区分4.FromData = mudt抽出条件.自由区分4.ToData Then
                strWork = strWork & " AND A.SKUBN4 = " & mudt抽出条件.自由区分4.FromData
            Else
                strWork = strWork & " AND A.SKUBN4 BETWEEN " & mudt抽出条件.自由区分4.FromData & " AND " & mudt抽出条件.自由区分4.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.自由区分5.FromData = 0) And mudt抽出条件.自由区分5.ToData >= 9999 Then
        Else
            If mudt抽出条件.自由区分5.FromData = mudt抽出条件.自由区分5.ToData Then
                strWork = strWork & " AND A.SKUBN5 = " & mudt抽出条件.自由区分5.FromData
            Else
                strWork = strWork & " AND A.SKUBN5 BETWEEN " & mudt抽出条件.自由区分5.FromData & " AND " & mudt抽出条件.自由区分5.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.自由区分6.FromData = 0) And mudt抽出条件.自由区分6.ToData >= 9999 Then
        Else
            If mudt抽出条件.自由区分6.FromData = mudt抽出条件.自由区分6.ToData Then
                strWork = strWork & " AND A.SKUBN6 = " & mudt抽出条件.自由区分6.FromData
            Else
                strWork = strWork & " AND A.SKUBN6 BETWEEN " & mudt抽出条件.自由区分6.FromData & " AND " & mudt抽出条件.自由区分6.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        If (mudt抽出条件.ポイント.FromData = 0) And mudt抽出条件.ポイント.ToData >= 99999999 Then
        Else
            If mudt抽出条件.ポイント.FromData = mudt抽出条件.ポイント.ToData Then
                strWork = strWork & " AND A.POINT = " & mudt抽出条件.ポイント.FromData
            Else
                strWork = strWork & " AND A.POINT BETWEEN " & mudt抽出条件.ポイント.FromData & " AND " & mudt抽出条件.ポイント.ToData
            End If
            strWork = strWork & vbCrLf
        End If
        ' The customer-number ceiling is 13 digits. Like the other numeric fields, the values go
        ' into the SQL text unquoted.
        If (mudt抽出条件.顧客番号.FromData = 0) And mudt抽出条件.顧客番号.ToData >= 9999999999999 Then
        Else
            If mudt抽出条件.顧客番号.FromData = mudt抽出条件.顧客番号.ToData Then
                strWork = strWork & " AND A.CD = " & mudt抽出条件.顧客番号.FromData
            Else
                strWork = strWork & " AND A.CD BETWEEN " & mudt抽出条件.顧客番号.FromData & " AND " & mudt抽出条件.顧客番号.ToData
            End If
            strWork = strWork & vbCrLf
        End If

        ' Is "" when every pair is left at its full range.
        Return strWork

    End Function

    ''' <summary>
    ''' Returns True only when execution and loading both finish. Any exception is logged through
    ''' psbログ出力ERR with strPROGID and the SQL text, and the function then returns False.
    ''' </summary>
    Public Function fncSQL_EXEC(ByVal strPROGID As String, ByVal strSQL As String) As Boolean

        ' Set first so that an exception at any later step leaves the result False.
        fncSQL_EXEC = False

        Try
            'SQL設定
            With gcmdMate
                .CommandText = strSQL
                .Connection = gcnnMate
            End With

            'SQL実行()
            Dim rdrMate As OracleClient.OracleDataReader
            ' The command object and connection are shared, so this overwrites whatever
            ' CommandText an earlier caller left on gcmdMate.
            rdrMate = gcmdMate.ExecuteReader()

            'データテーブルカラ
            gDBTable.Clear()

            'データテーブル読み込み
            gDBTable.Load(rdrMate, LoadOption.OverwriteChanges)

            ' Reached only after gDBTable has been cleared and reloaded. A failure during the load
            ' can leave the table empty.
            fncSQL_EXEC = True

        Catch ex As Exception

            Call gobjCommDB.psbログ出力ERR(strPROGID, strSQL, Nothing)

        End Try

    End Function
    ''' <summary>
    ''' The finished statement reads: SELECT CD FROM KMF A, V (the highest CCD per CD), and Z (per
    ''' customer, the sum of URKEI from URTZM under the sales conditions, grouped and filtered by
    ''' HAVING). The WHERE that follows ties A to Z and to V, then adds the customer conditions. The
    ''' concatenation order used for strSQL is what makes this valid.
    ''' </summary>
    Public Function Fnc顧客売上_MakeSQL() As String

        Dim strSQL As String
        strSQL = ""


        Dim strSELECT As String
        Dim strGROUPBY As String
        Dim strHAVING As String
        Dim strFROM As String
        Dim strWHERE As String

        strSELECT = ""
        strGROUPBY = ""
        strHAVING = ""
        strFROM = ""
        strWHERE = ""

        ' V holds the highest CCD (null as 0) for each CD in this company's live rows. Rows of A
        ' are kept only when their CCD equals their own CD's value (see V.WCD = A.CD below).
        strSELECT = " SELECT NVL(A.CD , 0 ) CD FROM KMF A ,"
        strSELECT = strSELECT & "  ( SELECT W.CD AS WCD, MAX(NVL(W.CCD, 0)) AS WCCD FROM KMF W "
        strSELECT = strSELECT & " WHERE W.KAISYA= " & gintIni会社
        strSELECT = strSELECT & "   AND W.DELDATE =  0 "
        strSELECT = strSELECT & "   GROUP BY W.CD ) V , "

        strFROM = ""


        strGROUPBY = ""

        strHAVING = ""

        ' Groups by the column KYAKU rather than its alias ZCD, since Oracle GROUP BY cannot refer
        ' to select-list aliases. It is placed after the subquery's WHERE and before its HAVING.
        strGROUPBY = " GROUP BY KYAKU "


        Dim strSELECT補助 As String
        Dim strGROUPBY補助 As String
        Dim strHAVING補助 As String
        Dim strWHERE補助 As String

        strSELECT補助 = ""
        strGROUPBY補助 = ""
        strHAVING補助 = ""
        strWHERE補助 = ""

        ' Opens the Z subquery. strSELECT ends with "V ," so this text becomes the third FROM
        ' source.
        strSELECT補助 = strSELECT補助 & "( SELECT "
        strSELECT補助 = strSELECT補助 & "　　　  NVL(Y.KYAKU , 0 )  AS ZCD "
        strSELECT補助 = strSELECT補助 & " 　　　,SUM(NVL(Y.URKEI , 0 )) AS ZURKEIS "
        strSELECT補助 = strSELECT補助 & "　　FROM URTZM Y "
        ' Being a LEFT JOIN, a sales row whose BUMON has no match is still counted. No column of B
        ' is selected here.
        strSELECT補助 = strSELECT補助 & "         LEFT JOIN BUMON B ON (B.KAISYA=Y.KAISYA AND B.CD=Y.BUMON) "


        strWHERE補助 = "   WHERE Y.KAISYA=" & gintIni会社
        strWHERE補助 = strWHERE補助 & "     AND Y.DELDATE =  0 "

        ' Rows with customer 0 are dropped here. This means the NVL to 0 on ZCD never yields a
        ' real match to a customer 0.
        strWHERE補助 = strWHERE補助 & "     AND Y.KYAKU > 0 "

        ' This text is appended directly after the conditions above, so it must be empty or begin
        ' with AND, as Fnc顧客_Where does.
        strWHERE補助 = strWHERE補助 & Fnc売上_Where()          '売上情報
        ' Held back so that it lands after strGROUPBY when strSQL is assembled.
        strHAVING補助 = Fnc売上_Having()


        ' The leading ")" closes the subquery opened by strSELECT補助.
        strFROM = strFROM & " ) Z "
        strFROM = strFROM & " WHERE A.KAISYA = " & gintIni会社
        strFROM = strFROM & "   AND A.DELDATE = 0 "
        strFROM = strFROM & "   AND A.CD  = Z.ZCD "
        ' Keeps only the KMF row whose CCD equals that CD's highest value. Example: CD 5 with rows
        ' CCD 1 and 3 gives WCCD 3, so only the CCD=3 row survives. A.CCD has no NVL, so a null
        ' CCD never equals WCCD.
        strFROM = strFROM & " AND V.WCD = A.CD AND V.WCCD = A.CCD "

        strSQL = strSELECT & strSELECT補助 & strWHERE補助 & strGROUPBY & strHAVING補助 & strFROM
        ' Appended last, so its " AND A..." clauses attach to the outer WHERE, where alias A
        ' refers to KMF.
        strSQL = strSQL & Fnc顧客_Where()

        Return strSQL
    End Function

    ''' <summary>
    ''' Runs only when checks are not cancelled and the box is not in error. Empty text is replaced
    ''' by the item's initial From value and marks gblnERR_On. The text is then rewritten in plain
    ''' digits, for example "0012" becomes "12". gblnChk_Cancel is read at the start and set from
    ''' this box's error state at the end, so it governs the next LostFocus handler.
    ''' </summary>
    Private Sub txt顧客F_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt顧客F.LostFocus

        Dim lngFromValue As Long

        'ERRフラグ初期化
        gblnERR_On = False
        'フォーカスセット用
        gconCONTROL = Me.ActiveControl
        'チェック中止、またはエラー中（抽出条件　チェック）ならば処理しない
        If gblnChk_Cancel Or Me.txt顧客F.NnsErrValue Then
        Else
            ' In VB, comparing a string to Nothing is also true for "", so an emptied box takes
            ' this branch.
            If (Me.txt顧客F.Text) = Nothing Then
                Me.txt顧客F.Text = Format(gudt項目Data(C_顧客番号).mlngInitFrom, "#0")
                gblnERR_On = True
            End If
            lngFromValue = CLng(Me.txt顧客F.Text)
            Me.txt顧客F.Text = Format(lngFromValue, "#0")
        End If
        'FromTo同じフラグセット
        gblnFromTo = False          '同じではない  0  2009/11/10
        'チェック中止判定用
        gblnChk_Cancel = Me.txt顧客F.NnsErrValue

    End Sub

    ''' <summary>
    ''' Same defaulting and normalising as the From box, plus an order check. Example: From 500 and
    ''' To 120 shows message 16, returns focus to this box and sets gblnERR_On.
    ''' </summary>
    Private Sub txt顧客T_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt顧客T.LostFocus

        Dim lngTOValue As Long

        'ERRフラグ初期化
        gblnERR_On = False
        'フォーカスセット用
        gconCONTROL = Me.ActiveControl
        'チェック中止、またはエラー中ならば処理しない
        If gblnChk_Cancel Or Me.txt顧客T.NnsErrValue Then
        Else
            '値なしならば自動セット
            If (Me.txt顧客T.Text) = Nothing Then
                Me.txt顧客T.Text = Format(gudt項目Data(C_顧客番号).mlngInitTo, "#0")
                ' Focus is pulled back here so the user sees the value that was filled in
                ' automatically.
                Me.txt顧客T.Focus()
                gblnERR_On = True
            End If
            lngTOValue = CLng(Me.txt顧客T.Text)
            Me.txt顧客T.Text = Format(lngTOValue, "#0")
            ' Parses the From box's text again, so this check depends on that text already being
            ' numeric.
            If CLng(Me.txt顧客F.Text) > CLng(Me.txt顧客T.Text) Then
                '開始>終了はエラー　0  2008/08/29
                With gobjCommDB
                    '開始～終了　エラー
                    If .FncGET_MSG(16, 16) Then Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                End With
                Me.CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                Me.txt顧客T.Focus()
                gblnERR_On = True
            End If
        End If
        'チェック中止判定用
        gblnChk_Cancel = Me.txt顧客T.NnsErrValue

    End Sub

    ''' <summary>
    ''' Shows prompt 26, then loads gobjCommDB with the dialog title, starting path, file name and
    ''' filter before calling pfcCSV_Write_Main. The resulting mintCSV_Write_Status decides the
    ''' branch: 0 writes the file, 1 reports a cancel (21), 2 reports a bad name (22), and any other
    ''' value reports message 20.
    ''' </summary>
    Private Sub ExportCsv()

        Dim intCSV_WRITE_Status As Integer

        'ＣＳＶ書出処理をする？　"はい(6)"はい  "いいえ(7)"いいえ
        With gobjCommDB
            If .FncGET_MSG(26, 26) Then Me.CntFP.mcntFPstrMsg = .mstrMsg_1
        End With
        Me.CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)

        'ＣＳＶファイルタイトル--保存先を開くタイトル
        gobjCommDB.mstrCSV_Write_Title = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & "ＣＳＶ書出し"
        'ＣＳＶファイル初期ＰＡＴＨ＆ファイル名--パスとファイル名"
        If gintIniCSV_WRITE_Last = 1 Then
            ' When gintIniCSV_WRITE_Last is 1, the dialog starts from the path remembered after
            ' the last successful export.
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATHLast
        Else
            gobjCommDB.mstrCSV_Write_Path = gstrIniCSV_WRITE_PATH
        End If

        ' Half- and full-width spaces are removed from the title. Example: title "Sales List" with
        ' program id P1 gives "SalesList_P1.csv".
        gobjCommDB.mstrCSV_Write_Name = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & _
                                        "_" & gstrPGMID & ".csv"
        'ＣＳＶファイル　名称
        gobjCommDB.mstrCSV_Write_Filter = "CSVファイル(*.csv)|*.CSV"
        ' Set alongside the filter; pfcCSV_Write_Main receives both values.
        gobjCommDB.mstrCSV_Write_Filter_Chk = ".CSV"

        'ＣＳＶ書出処理実行
        gobjCommDB.pfcCSV_Write_Main()

        intCSV_WRITE_Status = gobjCommDB.mintCSV_Write_Status

        'ファイル　選択結果ならば
        If intCSV_WRITE_Status = 0 Then

            ' Items are written only after the title line and the column titles succeed. Message
            ' 27 and the remembered path follow only when both steps return True.
            If fncCSV_Write_Head() Then

                If fncCSV_Write_Item() Then

                    'CSV書出処理　ＯＫ
                    With gobjCommDB
                        If .FncGET_MSG(27, 27) Then Me.CntFP.mcntFPstrMsg = .mstrMsg_1
                    End With
                    Call Me.CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                    ' Stored so that the next export can start here when gintIniCSV_WRITE_Last is
                    ' 1.
                    gstrIniCSV_WRITE_PATHLast = gobjCommDB.mstrCSV_Write_Path

                End If

            End If

        ElseIf intCSV_WRITE_Status = 1 Then

            '選択がキャンセルならば
            'キャンセル
            With gobjCommDB
                If .FncGET_MSG(21, 21) Then Me.CntFP.mcntFPstrMsg = .mstrMsg_1
            End With
            Call Me.CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)

        ElseIf intCSV_WRITE_Status = 2 Then

            'ファイル名称エラー
            With gobjCommDB
                If .FncGET_MSG(22, 22) Then Me.CntFP.mcntFPstrMsg = .mstrMsg_1
            End With
            Call Me.CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)

        Else

            'その他エラー
            With gobjCommDB
                If .FncGET_MSG(20, 20) Then Me.CntFP.mcntFPstrMsg = .mstrMsg_1
            End With
            Call Me.CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)

        End If

    End Sub

    ''' <summary>
    ''' Writes the line "Title(PGMID)" and then the column titles. Returns True only if both
    ''' succeed. A failed title line shows message 20 here. A failed column-title write falls
    ''' through and returns the default False, because fncCSV_Write_Title has already shown its own
    ''' message.
    ''' </summary>
    Private Function fncCSV_Write_Head() As Boolean
        'ＣＳＶタイトル＆項目出力
        Dim strCSV_HEAD As String

        strCSV_HEAD = Replace(Replace(gHeaderTitle, "　", ""), " ", "") & _
                      "(" & gstrPGMID & ")" & vbCrLf
        ' The flag is passed as False here, and as True with a Nothing record in
        ' fncCSV_Write_Title. Those two arguments are the only differences between the calls.
        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, False, strCSV_HEAD) Then

            If fncCSV_Write_Title() Then

                fncCSV_Write_Head = True

                Exit Function
            End If
        Else

            'CSV書出処理　ＮＧ
            With gobjCommDB
                'その他エラー
                If .FncGET_MSG(20, 20) Then MsgBox(.mstrMsg_1)
            End With

            fncCSV_Write_Head = False

            Exit Function

        End If

    End Function
    '項目は先に全て書込みます
    Private Function fncCSV_Write_Title() As Boolean
        'ＣＳＶ項目
        Dim strCSV_RECORD As String = Nothing

        ' strCSV_RECORD is Nothing, so this call supplies no text of its own, unlike the title
        ' line.
        If gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strCSV_RECORD) Then

            fncCSV_Write_Title = True

        Else

            'CSV書出処理　ＮＧ
            With gobjCommDB
                'その他エラー
                If .FncGET_MSG(20, 20) Then MsgBox(.mstrMsg_1)
            End With

            ' Returning False stops ExportCsv before the items are written.
            fncCSV_Write_Title = False

        End If

    End Function

End Class
