''' <summary>
''' The screen definition (Data/KT1003.xml), read with the form's serializer: each criterion row is
''' one comma-separated string that subXml_to_項目Data splits.
''' </summary>
Public Class XmlData

    ''' <summary>
    ''' Criterion fields take the name of their iCst_項目名 member after the Xml prefix (Xml誕生月 for
    ''' 誕生月), and all fields run in code-point order of their names.
    ''' </summary>
    Public XmlDM発行 As String
    Public Xmlタイトル As String
    ''' <summary>
    ''' Slots C_チェック1 and C_チェック2, which iCst_チェックボックス names ポイント_当日 and 誕生カード.
    ''' </summary>
    Public Xmlチェック1 As String
    Public Xmlチェック2 As String
    ''' <summary>
    ''' No member of iCst_項目名 or of the slot enums bears this name.
    ''' </summary>
    Public Xmlプリンター As String
    Public Xmlポイント As String
    ''' <summary>
    ''' Slots C_ラジオ1 to C_ラジオ3, named 郵便番号, 担当者 and 入会日付 in iCst_ラジオボックス.
    ''' </summary>
    Public Xmlラジオ1 As String
    Public Xmlラジオ2 As String
    Public Xmlラジオ3 As String
    Public Xmlランク As String
    Public Xml入会日付 As String
    Public Xml加入店舗 As String
    Public Xml商圏 As String
    Public Xml地区 As String
    Public Xml売上PS As String
    Public Xml売上ゾーン As String
    Public Xml売上メーカー As String
    Public Xml売上品番 As String
    Public Xml売上商品 As String
    Public Xml売上回数 As String
    Public Xml売上属性 As String
    Public Xml売上店舗 As String
    Public Xml売上日付 As String
    Public Xml売上部門 As String
    Public Xml売上金額 As String
    ''' <summary>
    ''' Slots C_ヘッダー1 to C_ヘッダー4, named A_ラベル to D_用紙 in iCst_帳票ヘッダー.
    ''' </summary>
    Public Xml帳票ヘッダーA As String
    Public Xml帳票ヘッダーB As String
    Public Xml帳票ヘッダーC As String
    Public Xml帳票ヘッダーD As String
    Public Xml性別 As String
    Public Xml抽出リスト As String
    Public Xml担当者 As String
    Public Xml最終来店日 As String
    Public Xml有効日付 As String
    Public Xml期間買上額 As String
    Public Xml発行店舗 As String
    Public Xml結婚 As String
    Public Xml職業 As String
    Public Xml自由区分1 As String
    Public Xml自由区分2 As String
    Public Xml自由区分3 As String
    Public Xml自由区分4 As String
    Public Xml自由区分5 As String
    Public Xml自由区分6 As String
    Public Xml誕生月 As String
    Public Xml郵便番号 As String
    Public Xml集計期間 As String
    Public Xml顧客番号 As String

End Class
