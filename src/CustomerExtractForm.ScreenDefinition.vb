' Turns the comma-separated screen-definition strings held in mXml画面定義 into the shared layout
' structures that the form builds its controls from. subXml_to_項目Data is the entry point: it
' splits each entry and hands the pieces to one converter per kind: ordinary items, check boxes,
' radio boxes, report headers and command names. Each converter copies fields by position into an
' element of a global array (gudt項目Data, gudtチェックボックス項目Data, gudtラジオボックス項目Data, gudt帳票ヘッダー項目Data,
' gudtCommandData), so the field order in each entry must match the converter exactly. The
' LostFocus handler at the end normalises the point input box, using the initial value that the
' item conversion stored for the ポイント item.
Imports System.Data.OracleClient

Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

#Region "XML定義変換"
    ''' <summary>
    ''' Walks every definition entry in a fixed order and fills the shared arrays by index constant.
    ''' Entries that are split with no check must each hold at least as many comma fields as their
    ''' converter reads, or an IndexOutOfRangeException stops the load partway through. Entries
    ''' parsed before the failure keep their new values; those after it keep their old ones.
    ''' </summary>
    Private Sub subXml_to_項目Data()

        gudt項目Data(iCst_項目名.タイトル).mintHome = 14
        '######################
        '## タイトル
        '######################
        Dim strArgument As String() = Split(mXml画面定義.Xmlタイトル, ",")
        ' Each call reads one entry into its own slot of gudt項目Data, chosen by the iCst_項目名
        ' constant; field 0 of the split array is skipped by this converter.
        sub各項目定義変換処理(strArgument, iCst_項目名.タイトル)

        '######################
        '## 郵便番号
        '######################
        strArgument = Split(mXml画面定義.Xml郵便番号, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.郵便番号)
        '######################
        '## 加入店舗
        '######################
        strArgument = Split(mXml画面定義.Xml加入店舗, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.加入店舗)
        '######################
        '## 担当者
        '######################
        strArgument = Split(mXml画面定義.Xml担当者, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.担当者)
        '######################
        '## 地区
        '######################
        strArgument = Split(mXml画面定義.Xml地区, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.地区)
        '######################
        '## ランク
        '######################
        strArgument = Split(mXml画面定義.Xmlランク, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.ランク)
        '######################
        '## 商圏
        '######################
        strArgument = Split(mXml画面定義.Xml商圏, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.商圏)
        '######################
        '## 抽出リスト
        '######################
        strArgument = Split(mXml画面定義.Xml抽出リスト, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.抽出リスト)
        '######################
        '## 誕生月
        '######################
        strArgument = Split(mXml画面定義.Xml誕生月, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.誕生月)
        '######################
        '## 自由区分1
        '######################
        strArgument = Split(mXml画面定義.Xml自由区分1, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.自由区分1)
        '######################
        '## 自由区分2
        '######################
        strArgument = Split(mXml画面定義.Xml自由区分2, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.自由区分2)
        '######################
        '## 自由区分3
        '######################
        strArgument = Split(mXml画面定義.Xml自由区分3, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.自由区分3)
        '######################
        '## 自由区分4
        '######################
        strArgument = Split(mXml画面定義.Xml自由区分4, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.自由区分4)
        '######################
        '## 自由区分5
        '######################
        strArgument = Split(mXml画面定義.Xml自由区分5, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.自由区分5)
        '######################
        '## 自由区分6
        '######################
        strArgument = Split(mXml画面定義.Xml自由区分6, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.自由区分6)

        '######################
        '## 売上日付
        '######################
        strArgument = Split(mXml画面定義.Xml売上日付, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.売上日付)

        '######################
        '## 売上店舗
        '######################
        strArgument = Split(mXml画面定義.Xml売上店舗, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.売上店舗)

        '######################
        '## 売上メーカー
        '######################
        If mXml画面定義.Xml売上メーカー = Nothing Then
            gudt項目Data(iCst_項目名.売上メーカー).mintFlag = 0
        Else
            strArgument = Split(mXml画面定義.Xml売上メーカー, ",")
            sub各項目定義変換処理(strArgument, iCst_項目名.売上メーカー)
        End If
        '######################
        '## 売上部門
        '######################
        strArgument = Split(mXml画面定義.Xml売上部門, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.売上部門)
        '######################
        '## 売上商品
        '######################
        strArgument = Split(mXml画面定義.Xml売上商品, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.売上商品)
        '######################
        '## 売上金額
        '######################
        strArgument = Split(mXml画面定義.Xml売上金額, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.売上金額)
        '######################
        '## 売上回数
        '######################
        strArgument = Split(mXml画面定義.Xml売上回数, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.売上回数)

        '######################
        '## 売上品番
        '######################
        If mXml画面定義.Xml売上品番 = Nothing Then
            gudt項目Data(iCst_項目名.売上品番).mintFlag = 0
        Else
            strArgument = Split(mXml画面定義.Xml売上品番, ",")
            sub各項目定義変換処理(strArgument, iCst_項目名.売上品番)
        End If

        '######################
        '## 売上PS
        '######################
        If mXml画面定義.Xml売上PS = Nothing Then
            gudt項目Data(iCst_項目名.売上PS).mintFlag = 0
        Else
            strArgument = Split(mXml画面定義.Xml売上PS, ",")
            sub各項目定義変換処理(strArgument, iCst_項目名.売上PS)
        End If

        '######################
        '## 売上属性
        '######################
        If mXml画面定義.Xml売上属性 = Nothing Then
            gudt項目Data(iCst_項目名.売上属性).mintFlag = 0
        Else
            strArgument = Split(mXml画面定義.Xml売上属性, ",")
            sub各項目定義変換処理(strArgument, iCst_項目名.売上属性)
        End If

        '######################
        '## 売上ゾーン
        '######################
        If mXml画面定義.Xml売上ゾーン = Nothing Then
            gudt項目Data(iCst_項目名.売上ゾーン).mintFlag = 0
        Else
            strArgument = Split(mXml画面定義.Xml売上ゾーン, ",")
            sub各項目定義変換処理(strArgument, iCst_項目名.売上ゾーン)
        End If

        '######################
        '## 顧客番号
        '######################
        If mXml画面定義.Xml顧客番号 = Nothing Then
        Else
            strArgument = Split(mXml画面定義.Xml顧客番号, ",")
            sub各項目定義変換処理(strArgument, iCst_項目名.顧客番号)
        End If
        '######################
        '## 発行店舗
        '######################
        If mXml画面定義.Xml発行店舗 = Nothing Then
        Else
            strArgument = Split(mXml画面定義.Xml発行店舗, ",")
            sub各項目定義変換処理(strArgument, iCst_項目名.発行店舗)
        End If

        '######################
        '## 性別
        '######################
        strArgument = Split(mXml画面定義.Xml性別, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.性別)
        '######################
        '## 結婚
        '######################
        strArgument = Split(mXml画面定義.Xml結婚, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.結婚)
        '######################
        '## 職業
        '######################
        strArgument = Split(mXml画面定義.Xml職業, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.職業)
        '######################
        '## DM発行
        '######################
        strArgument = Split(mXml画面定義.XmlDM発行, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.DM発行)
        '######################
        '## 入会日付
        '######################
        strArgument = Split(mXml画面定義.Xml入会日付, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.入会日付)
        '######################
        '## 有効日付
        '######################
        strArgument = Split(mXml画面定義.Xml有効日付, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.有効日付)
        '######################
        '## 集計期間
        '######################
        strArgument = Split(mXml画面定義.Xml集計期間, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.集計期間)
        '######################
        '## 最終来店日
        '######################
        strArgument = Split(mXml画面定義.Xml最終来店日, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.最終来店日)
        '######################
        '## 期間買上額
        '######################
        strArgument = Split(mXml画面定義.Xml期間買上額, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.期間買上額)
        '######################
        '## ポイント
        '######################
        strArgument = Split(mXml画面定義.Xmlポイント, ",")
        sub各項目定義変換処理(strArgument, iCst_項目名.ポイント)

        '######################
        '## チェックボックス1
        '######################
        strArgument = Split(mXml画面定義.Xmlチェック1, ",")
        ' Check-box entries use their own converter and array; the iCst_チェックボックス constant picks
        ' which element receives the parsed group.
        subチェックボックス定義変換処理(strArgument, iCst_チェックボックス.ポイント_当日)
        '######################
        '## チェックボックス2
        '######################
        strArgument = Split(mXml画面定義.Xmlチェック2, ",")
        subチェックボックス定義変換処理(strArgument, iCst_チェックボックス.誕生カード)

        '######################
        '## ラジオボックス1
        '######################
        strArgument = Split(mXml画面定義.Xmlラジオ1, ",")
        ' Radio-box entries are parsed with the same field layout as check boxes but land in
        ' gudtラジオボックス項目Data.
        subラジオボックス定義変換処理(strArgument, iCst_ラジオボックス.郵便番号)
        '######################
        '## ラジオボックス2
        '######################
        strArgument = Split(mXml画面定義.Xmlラジオ2, ",")
        subラジオボックス定義変換処理(strArgument, iCst_ラジオボックス.担当者)
        '######################
        '## ラジオボックス3
        '######################
        strArgument = Split(mXml画面定義.Xmlラジオ3, ",")
        subラジオボックス定義変換処理(strArgument, iCst_ラジオボックス.入会日付)

        '######################
        '## 帳票ヘッダーA
        '######################
        strArgument = Split(mXml画面定義.Xml帳票ヘッダーA, ",")
        ' Each report-header entry fills thirty header names of one gudt帳票ヘッダー項目Data element,
        ' selected by its iCst_帳票ヘッダー constant.
        sub帳票ヘッダー項目定義変換処理(strArgument, iCst_帳票ヘッダー.A_ラベル)
        '######################
        '## 帳票ヘッダーB
        '######################
        strArgument = Split(mXml画面定義.Xml帳票ヘッダーB, ",")
        sub帳票ヘッダー項目定義変換処理(strArgument, iCst_帳票ヘッダー.B_葉書)
        '######################
        '## 帳票ヘッダーC
        '######################
        strArgument = Split(mXml画面定義.Xml帳票ヘッダーC, ",")
        sub帳票ヘッダー項目定義変換処理(strArgument, iCst_帳票ヘッダー.C_ハガキ)
        '######################
        '## 帳票ヘッダーD
        '######################
        strArgument = Split(mXml画面定義.Xml帳票ヘッダーD, ",")
        sub帳票ヘッダー項目定義変換処理(strArgument, iCst_帳票ヘッダー.D_用紙)
        '######################
        '## プリンター
        '######################
        gstrPrinterNm = mXml画面定義.Xmlプリンター

        ' The command list comes from mstrCommand rather than mXml画面定義. Unlike the other entries,
        ' its field 0 is used.
        strArgument = Split(mstrCommand, ",")
        subCommand項目定義変換処理(strArgument)

    End Sub
    '********************************************************************************
    '* [機能] 定義変換処理
    '* [引数] Byval strData() As String
    '*        変換データ
    '* [戻値] なし
    '*
    '* [機能説明] XML定義ファイル内のCommand項目からゼロデータにて
    '*            分割された定義情報を各構造体内に割り当てる。
    '*            戻ったデータをコントロールに渡す
    '*
    '* [備考]
    '********************************************************************************
    Private Sub subCommand項目定義変換処理(ByVal strData() As String)
        Dim intI As Integer
        ' Maps positions to commands: 0 print, 1 print end, 2 to 4 the three key-map commands.
        ' Extra fields past position 4 are ignored, and a shorter list leaves the remaining
        ' commands unchanged. For example, "A,B" sets only 印刷 to A and 印刷終了 to B.
        For intI = 0 To strData.GetUpperBound(0)
            Select Case intI
                Case 0
                    gudtCommandData(iCst_Command.印刷).mstrCommand = strData(0)
                Case 1
                    gudtCommandData(iCst_Command.印刷終了).mstrCommand = strData(1)
                Case 2
                    gudtCommandData(iCst_Command.キーマップ登録).mstrCommand = strData(2)
                Case 3
                    gudtCommandData(iCst_Command.キーマップ照会).mstrCommand = strData(3)
                Case 4
                    gudtCommandData(iCst_Command.キーマップ一覧).mstrCommand = strData(4)
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Needs at least 31 fields (indexes 0 to 30). Field 0 is skipped, and fields 1 to 30 go to
    ''' mstrHeaderNm1 to mstrHeaderNm30 in order. A shorter entry throws IndexOutOfRangeException
    ''' after the earlier names have already been assigned.
    ''' </summary>
    Private Sub sub帳票ヘッダー項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        With gudt帳票ヘッダー項目Data(intI)
            .mstrHeaderNm1 = strData(1)
            .mstrHeaderNm2 = strData(2)
            .mstrHeaderNm3 = strData(3)
            .mstrHeaderNm4 = strData(4)
            .mstrHeaderNm5 = strData(5)
            .mstrHeaderNm6 = strData(6)
            .mstrHeaderNm7 = strData(7)
            .mstrHeaderNm8 = strData(8)
            .mstrHeaderNm9 = strData(9)
            .mstrHeaderNm10 = strData(10)
            .mstrHeaderNm11 = strData(11)
            .mstrHeaderNm12 = strData(12)
            .mstrHeaderNm13 = strData(13)
            .mstrHeaderNm14 = strData(14)
            .mstrHeaderNm15 = strData(15)
            .mstrHeaderNm16 = strData(16)
            .mstrHeaderNm17 = strData(17)
            .mstrHeaderNm18 = strData(18)
            .mstrHeaderNm19 = strData(19)
            .mstrHeaderNm20 = strData(20)
            .mstrHeaderNm21 = strData(21)
            .mstrHeaderNm22 = strData(22)
            .mstrHeaderNm23 = strData(23)
            .mstrHeaderNm24 = strData(24)
            .mstrHeaderNm25 = strData(25)
            .mstrHeaderNm26 = strData(26)
            .mstrHeaderNm27 = strData(27)
            .mstrHeaderNm28 = strData(28)
            .mstrHeaderNm29 = strData(29)
            .mstrHeaderNm30 = strData(30)
        End With
    End Sub

    '********************************************************************************
    '* [機能] 定義変換処理
    '* [引数] Byval strDada() As String, ByVla intI As Integer
    '*        変換データ、変換数値
    '* [戻値] なし
    '*
    '* [機能説明] XML定義ファイル内のチェックボックス項目からゼロデータにて
    '*            分割された定義情報を各構造体内に割り当てる。
    '*            戻ったデータをコントロールに渡す
    '*
    '******************************************************************************
    Private Sub subチェックボックス定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        ' Field layout: 1 flag, 2 group-box name, 3 and 4 location, 5 and 6 size, then six blocks
        ' of four fields each: show flag, X, Y, caption. Block n starts at 7 + 4 × (n − 1); for
        ' example, block 3 uses fields 15 to 18. At least 31 fields are needed.
        With gudtチェックボックス項目Data(intI)
            ' Text goes into the numeric fields by implicit conversion, so non-numeric text here
            ' or in the X/Y fields raises InvalidCastException.
            .mintFlag = strData(1)
            .mstrGbxNm = strData(2)
            .mintLocationX = strData(3)
            .mintLocationY = strData(4)
            .mintSizeWidth = strData(5)
            .mintSizeHeight = strData(6)
            ' CBool on a string accepts "True"/"False" in any case or numeric text, where "0"
            ' gives False and any other number gives True. Any other text throws.
            .mblnchkNm1Flag = CBool(strData(7))
            .mintchkNm1_X = strData(8)
            .mintchkNm1_Y = strData(9)
            .mstrchkNm1 = strData(10)
            .mblnchkNm2Flag = CBool(strData(11))
            .mintchkNm2_X = strData(12)
            .mintchkNm2_Y = strData(13)
            .mstrchkNm2 = strData(14)
            .mblnchkNm3Flag = CBool(strData(15))
            .mintchkNm3_X = strData(16)
            .mintchkNm3_Y = strData(17)
            .mstrchkNm3 = strData(18)
            .mblnchkNm4Flag = CBool(strData(19))
            .mintchkNm4_X = strData(20)
            .mintchkNm4_Y = strData(21)
            .mstrchkNm4 = strData(22)
            .mblnchkNm5Flag = CBool(strData(23))
            .mintchkNm5_X = strData(24)
            .mintchkNm5_Y = strData(25)
            .mstrchkNm5 = strData(26)
            .mblnchkNm6Flag = CBool(strData(27))
            .mintchkNm6_X = strData(28)
            .mintchkNm6_Y = strData(29)
            .mstrchkNm6 = strData(30)
        End With
    End Sub

    '********************************************************************************
    '* [機能] 定義変換処理
    '* [引数] Byval strDada() As String, ByVla intI As Integer
    '*        変換データ、変換数値
    '* [戻値] なし
    '*
    '* [機能説明] XML定義ファイル内のラジオボックス項目からゼロデータにて
    '*            分割された定義情報を各構造体内に割り当てる。
    '*            戻ったデータをコントロールに渡す
    '********************************************************************************
    Private Sub subラジオボックス定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        ' Same 31-field layout and conversions as the check-box converter: header fields 1 to 6,
        ' then six four-field blocks from field 7. The target is the radio-box array.
        With gudtラジオボックス項目Data(intI)
            .mintFlag = strData(1)
            .mstrGbxNm = strData(2)
            .mintLocationX = strData(3)
            .mintLocationY = strData(4)
            .mintSizeWidth = strData(5)
            .mintSizeHeight = strData(6)
            .mblnchkNm1Flag = CBool(strData(7))
            .mintchkNm1_X = strData(8)
            .mintchkNm1_Y = strData(9)
            .mstrchkNm1 = strData(10)
            .mblnchkNm2Flag = CBool(strData(11))
            .mintchkNm2_X = strData(12)
            .mintchkNm2_Y = strData(13)
            .mstrchkNm2 = strData(14)
            .mblnchkNm3Flag = CBool(strData(15))
            .mintchkNm3_X = strData(16)
            .mintchkNm3_Y = strData(17)
            .mstrchkNm3 = strData(18)
            .mblnchkNm4Flag = CBool(strData(19))
            .mintchkNm4_X = strData(20)
            .mintchkNm4_Y = strData(21)
            .mstrchkNm4 = strData(22)
            .mblnchkNm5Flag = CBool(strData(23))
            .mintchkNm5_X = strData(24)
            .mintchkNm5_Y = strData(25)
            .mstrchkNm5 = strData(26)
            .mblnchkNm6Flag = CBool(strData(27))
            .mintchkNm6_X = strData(28)
            .mintchkNm6_Y = strData(29)
            .mstrchkNm6 = strData(30)
        End With
    End Sub

    '********************************************************************************
    '* [機能] 定義変換処理
    '* [引数] Byval strDada() As String, ByVla intI As Integer
    '*        変換データ、変換数値
    '* [戻値] なし
    '*
    '* [機能説明] XML定義ファイル内の各項目からゼロデータにて
    '*            分割された定義情報を各構造体内に割り当てる。
    '*            戻ったデータをコントロールに渡す
    '*
    '* [備考]
    '********************************************************************************
    Private Sub sub各項目定義変換処理(ByVal strData() As String, ByVal intI As Integer)
        ' Needs at least 19 fields (0 to 18), with field 0 ignored. Every numeric field goes
        ' through CInt or CLng, so blank or non-numeric text throws InvalidCastException. For
        ' example, fields 4 and 5 of "x,Name,1,0,120,40,…" set mintPosX to 120 and mintPosY to 40.
        ' Values with a fraction are rounded to even, so "2.5" becomes 2.
        With gudt項目Data(intI)
            .mstrName = strData(1)
            .mintFlag = CInt(strData(2))
            .mintKey = CInt(strData(3))
            .mintPosX = CInt(strData(4))
            .mintPosY = CInt(strData(5))
            .mintIndex = CInt(strData(6))
            .mintTabStop = CInt(strData(7))
            .mintHome = CInt(strData(8))
            .mintOrder = CInt(strData(9))
            .mintNoteFlag = CInt(strData(10))
            .mstrNoteContents = strData(11)
            .mintToTxtFlag = CInt(strData(12))
            ' Only for 売上品番 are the from/to initial values (fields 13 and 14) kept as text. Every
            ' other item must carry numeric text there for CLng, and its string initial fields are
            ' left untouched.
            If intI = iCst_項目名.売上品番 Then
                .mstrInitFrom = strData(13)
                .mstrInitTo = strData(14)
            Else
                .mlngInitFrom = CLng(strData(13))
                .mlngInitTo = CLng(strData(14))
            End If
            .mintNnsMaxByte = CInt(strData(15))
            .mintCopyFlag = CInt(strData(16))
            .mstrMemo1 = strData(17)
            .mstrMemo2 = strData(18)
        End With
    End Sub
#End Region

#Region "Event"



    ''' <summary>
    ''' Normalises the lower point input when it loses focus. Nothing is changed while a cancel is
    ''' pending or the box reports its own error. An empty box is refilled with the ポイント item's
    ''' initial From value, and any entered text is reparsed and rewritten without leading zeros.
    ''' </summary>
    Private Sub txtポイントF_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtポイントF.LostFocus


        Dim intPoint As Integer

        ' The shared error flag is reset at every focus loss. It is set again only when the box
        ' had to be refilled with the default value.
        gblnERR_On = False
        ' Records the form's active control at this moment in the shared gconCONTROL.
        gconCONTROL = Me.ActiveControl

        If gblnChk_Cancel = True Or txtポイントF.NnsErrValue = True Then

        Else
            ' This is true for both Nothing and an empty string, so a cleared box counts as empty.
            If txtポイントF.Text = Nothing Then
                ' mlngInitFrom comes from field 13 of the ポイント entry. "#0" prints at least one
                ' digit, so an initial value of 0 becomes "0" rather than an empty string.
                txtポイントF.Text = Format(gudt項目Data(iCst_項目名.ポイント).mlngInitFrom, "#0")
                gblnERR_On = True
            End If
            ' CInt throws on non-numeric text or on values beyond the Integer range. The round
            ' trip strips leading zeros and rounds fractions to even, so "0012" becomes "12" and
            ' "2.5" becomes "2".
            intPoint = CInt(txtポイントF.Text)
            txtポイントF.Text = Format(intPoint, "#0")

        End If
        gblnFromTo = False
        ' Copies this box's error state into the shared cancel flag, which the test at the top of
        ' this handler reads on the next focus loss.
        gblnChk_Cancel = txtポイントF.NnsErrValue


    End Sub


#End Region
End Class
