''' <summary>
''' The enums and the criteria structure the form's files use. Item codes follow the C_* constants of
''' ModKT1003_Main; check, radio and header slots count from 1 as C_チェック*, C_ラジオ* and C_ヘッダー* do.
''' </summary>
Public Enum EM_PROG_MODE
    e顧客 = 1
    e売上 = 2
    e顧客売上 = 3
End Enum

Public Enum EM_KT_FKEY_PARA
    fn実行 = F実行
End Enum

Public Enum EM_KTDB_PARA
    p売上日付 = C_売上日付
    p売上部門 = C_売上部門
    p売上金額 = C_売上金額
    p有効日付 = C_有効日付
    p発行店舗 = C_発行店舗
End Enum

Public Enum EM_KK_MSG
    PM0445 = 445
End Enum

Public Enum EM_KINOU
    PM0016 = 16
End Enum

Public Enum EM_FKEY_FORM
    EM_FKEY_BAS = 5
End Enum

Public Enum iCst_項目名
    タイトル = C_タイトル
    郵便番号 = C_郵便番号
    加入店舗 = C_加入店舗
    担当者 = C_担当者
    地区 = C_地区
    ランク = C_ランク
    商圏 = C_商圏
    抽出リスト = C_抽出リスト
    誕生月 = C_誕生月
    性別 = C_性別
    結婚 = C_結婚
    職業 = C_職業
    DM発行 = C_DM発行
    入会日付 = C_入会日付
    集計期間 = C_集計期間
    最終来店日 = C_最終来店日
    期間買上額 = C_期間買上額
    自由区分1 = C_自由区分1
    自由区分2 = C_自由区分2
    自由区分3 = C_自由区分3
    自由区分4 = C_自由区分4
    自由区分5 = C_自由区分5
    自由区分6 = C_自由区分6
    売上日付 = C_売上日付
    売上店舗 = C_売上店舗
    売上部門 = C_売上部門
    売上商品 = C_売上商品
    売上金額 = C_売上金額
    ポイント = C_ポイント
    有効日付 = C_有効日付
    売上回数 = C_売上回数
    顧客番号 = C_顧客番号
    売上品番 = C_売上品番
    発行店舗 = C_発行店舗
    売上メーカー = C_売上メーカー
    売上PS = C_売上PS
    売上属性 = C_売上属性
    売上ゾーン = C_売上ゾーン
End Enum

Public Enum iCst_帳票ヘッダー
    A_ラベル = C_ヘッダー1
    B_葉書 = C_ヘッダー2
    C_ハガキ = C_ヘッダー3
    D_用紙 = C_ヘッダー4
End Enum

Public Enum iCst_ラジオボックス
    郵便番号 = C_ラジオ1
    担当者 = C_ラジオ2
    入会日付 = C_ラジオ3
End Enum

Public Enum iCst_チェックボックス
    ポイント_当日 = C_チェック1
    誕生カード = C_チェック2
End Enum

Public Enum iCst_Command
    印刷 = 1
    印刷終了 = 2
    キーマップ登録 = 3
    キーマップ照会 = 4
    キーマップ一覧 = 5
End Enum

''' <summary>One criterion's range; Long holds the 13-digit customer number.</summary>
Public Structure 抽出範囲
    Dim FromData As Long
    Dim ToData As Long
End Structure

''' <summary>The customer criteria; 初期値 gives every range 0 to the top, which filters nothing.</summary>
Public Structure 抽出条件
    Dim 郵便番号 As 抽出範囲
    Dim 加入店舗 As 抽出範囲
    Dim 担当者 As 抽出範囲
    Dim 地区 As 抽出範囲
    Dim ランク As 抽出範囲
    Dim 商圏 As 抽出範囲
    Dim 抽出リスト As 抽出範囲
    Dim 誕生月 As 抽出範囲
    Dim 性別 As 抽出範囲
    Dim 結婚 As 抽出範囲
    Dim 職業 As 抽出範囲
    Dim DM発行 As 抽出範囲
    Dim 入会日付 As 抽出範囲
    Dim 集計期間 As 抽出範囲
    Dim 最終来店日 As 抽出範囲
    Dim 期間買上額 As 抽出範囲
    Dim 自由区分1 As 抽出範囲
    Dim 自由区分2 As 抽出範囲
    Dim 自由区分3 As 抽出範囲
    Dim 自由区分4 As 抽出範囲
    Dim 自由区分5 As 抽出範囲
    Dim 自由区分6 As 抽出範囲
    Dim ポイント As 抽出範囲
    Dim 有効日付 As 抽出範囲
    Dim 顧客番号 As 抽出範囲

    Public Shared Function 初期値() As 抽出条件
        Dim obj As Object = New 抽出条件
        For Each fld As Reflection.FieldInfo In GetType(抽出条件).GetFields()
            fld.SetValue(obj, New 抽出範囲 With {.ToData = Long.MaxValue})
        Next
        Return CType(obj, 抽出条件)
    End Function
End Structure
