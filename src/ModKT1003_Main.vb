' Holds the application-wide state for program KT1003 as Public module members, so every form and
' routine in the project reads and writes the same values without passing them around.
' Configuration fields with the Ini prefix sit beside an Oracle connection and command pair,
' shared master DataTables, and helper or form objects from the imported libraries. Integer
' constants index item arrays that are sized from gintMax項目. Layout constants and the checkbox,
' radio and item structures describe screen elements, and the colour pairs group four output
' modes. Nothing here runs logic beyond field initializers.
Imports clsCommDB.mclsCommDB
Imports clsCommDB
Imports clsTENPO.mclsTENPO
Imports clsTANTO.mclsTANTO
Imports clsZIPMF.mclsZIPMF
Imports clsSNAME.mclsSNAME
Imports clsBUMON.mclsBUMON
Imports clsSYOHN.mclsSYOHN
Imports clsKMF.mclsKMF
Imports cls共通.mFrmPassWord
Imports cls共通.mCls日付管理
Imports frmMASTER_GET.mfrmMASTER_GET
Imports Frm顧客抽出一覧.mFrm顧客抽出一覧
Imports Frm部門選択.mFrm部門選択
Imports clsHINBAN.mclsHINBAN
Imports clsMAKER.mclsMAKER
Imports Frmメーカー選択.mFrmメーカー選択
Imports Frm店舗選択.mFrm店舗選択
Module ModKT1003_Main

    Public gstrName As String = "NNS_MATE"
    Public gstrVER As String = ""
    Public gstrPGMID As String = "KT1003"
    ''' <summary>
    ''' The command and connection are created empty the first time the module is touched. No
    ''' connection string is set and nothing is opened here, so both must be done before gcmdMate
    ''' can execute anything.
    ''' </summary>
    Public gcmdMate As New OracleClient.OracleCommand
    Public gcnnMate As New OracleClient.OracleConnection
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gstrIni名称 As String
    Public gintIni端末 As Integer   '2003.01.11
    Public gstrIni端末名称 As String   '2003.01.11
    Public glngIni担当者 As Long   '2003.01.11
    Public gintInt複数起動 As Integer
    Public gstrIniオラクル As String
    Public gstrIniCSV_READ_PATH As String
    Public gstrIniCSV_READ_PATHLast As String
    Public gintIniCSV_READ_Last As Integer
    Public gstrIniCSV_WRITE_PATH As String
    Public gstrIniCSV_WRITE_PATHLast As String
    Public gintIniCSV_WRITE_Last As Integer
    Public gstrIniEXCEL_PATH As String
    Public gstrIniPDF_PATH As String
    Public gstrIniLOG_PATH As String
    Public gstrIniLOG As String
    Public gintIni端末Level As Integer
    Public gintIni担当Level As Integer
    Public gintIniメンテMode As Integer
    Public gblnIni実行chk As Boolean
    Public gintIniSuperPassWord As Integer
    Public gintIniPrintNo As Integer
    Public gintIni検索 As Integer
    Public gintIni処理店舗 As Integer
    Public gstrIniプリンター As String
    Public gintIni週開始曜日 As Integer
    Public gintIniTotalPage As Integer
    Public gintIniDMType As Integer

    'パスの設定
    Public gstrAPL_PATH As String

    Public gintSTART_Date As Integer
    Public gintSTART_Time As Integer
    Public gint期首 As Integer
    Public gint締日 As Integer
    Public gblnChk_Cancel As Boolean   '取消か確定かを判断する
    Public gblnERR_On As Boolean  'トランザクション制御用


    Public gconCONTROL As Object
    Public gintPrintType As Integer
    ''' <summary>
    ''' Function-key codes run from 1 to 17 with gaps (4, 10 and 14 to 16 are unused), and all of
    ''' them fall inside the 0..24 bounds of gFkey.
    ''' </summary>
    Public Const F終了 As Integer = 1
    Public Const F確定 As Integer = 2
    Public Const F中止 As Integer = 3
    Public Const Fフリー As Integer = 5
    Public Const F取消 As Integer = 6
    Public Const F変更 As Integer = 7
    Public Const F削除 As Integer = 8
    Public Const F出力 As Integer = 9
    Public Const F検索 As Integer = 11
    Public Const F実行 As Integer = 12
    Public Const F担当 As Integer = 13
    Public Const F設定 As Integer = 17
    ''' <summary>
    ''' This value is read when gcntTextBox and gudt項目Data are declared below, so both arrays get
    ''' bounds 0..74 (75 slots). Assigning a new value later does not resize them.
    ''' </summary>
    Public gintMax項目 As Integer = 74
    Public gblnItemTenpo As Boolean
    Public gblnAllTenpo As Boolean
    Public gItemData As UriData
    Public gblnFromTo As Boolean
    ''' <summary>
    ''' Upper bound 24 gives 25 flags, indexed 0..24.
    ''' </summary>
    Public gFkey(24) As Boolean
    Public gcntTextBox(gintMax項目) As TextBox
    ''' <summary>
    ''' Each F colour has a B partner for the same output mode whose channels are equal or higher,
    ''' which makes it paler; for example, F表示 (40,255,40) pairs with B表示 (190,255,190).
    ''' </summary>
    Public gcolF表示 As Color = Color.FromArgb(40, 255, 40)
    Public gcolF即印字 As Color = Color.FromArgb(255, 130, 0)
    Public gcolFＰＤＦ As Color = Color.FromArgb(255, 0, 130)
    Public gcolFＣＳＶ As Color = Color.FromArgb(0, 130, 255)
    Public gcolB表示 As Color = Color.FromArgb(190, 255, 190)
    Public gcolB即印字 As Color = Color.FromArgb(255, 255, 190)
    Public gcolBＰＤＦ As Color = Color.FromArgb(255, 190, 255)
    Public gcolBＣＳＶ As Color = Color.FromArgb(190, 255, 255)
    ''' <summary>
    ''' These three tables are constructed empty, unlike the gdtb tables declared next.
    ''' </summary>
    Public gdtbSelectKMF As New DataTable
    Public gdtbKMF As New DataTable
    Public gDBTable As New DataTable
    Public gcntFP As New cntFkeyPanel.cntFkeyPanel      'Fキーパネル

    ''' <summary>
    ''' Declared without New, so each of these tables is Nothing until some caller assigns it;
    ''' touching Rows before that throws NullReferenceException.
    ''' </summary>
    Public gdtbZipMF As DataTable
    Public gdtbTenpo As DataTable
    Public gdtbTanto As DataTable
    Public gdtbBumon As DataTable
    Public gdtbMaker As DataTable
    Public gdtbZone As DataTable
    Public gdtbChiku As DataTable
    Public gdtbRank As DataTable
    Public gdtbSyoken As DataTable
    Public gdtbLstNm As DataTable
    Public gdtbSykgy As DataTable

    Public gdtbFree1 As DataTable
    Public gdtbFree2 As DataTable
    Public gdtbFree3 As DataTable
    Public gdtbFree4 As DataTable
    Public gdtbFree5 As DataTable
    Public gdtbFree6 As DataTable
    Public gobjCommDB As New mclsCommDB
    Public gobjTenpo As New clsTENPO.mclsTENPO
    Public gobjTanto As New clsTANTO.mclsTANTO
    Public gobjZipmf As New clsZIPMF.mclsZIPMF
    Public gobjSName As New clsSNAME.mclsSNAME
    Public gobjBumon As New clsBUMON.mclsBUMON
    Public gobjSyohn As New clsSYOHN.mclsSYOHN
    Public gobjKmf As New clsKMF.mclsKMF

    Public gobjPassWord As New cls共通.mFrmPassWord
    ''' <summary>
    ''' gobj日付管理 and g日付管理 are separate instances of the same class, so state set on one is not seen
    ''' through the other.
    ''' </summary>
    Public gobj日付管理 As New cls共通.mCls日付管理
    Public gFrmMs_Get As New frmMASTER_GET.mfrmMASTER_GET
    Public gFrm顧客抽出一覧 As New Frm顧客抽出一覧.mFrm顧客抽出一覧
    Public gFrm部門選択 As New Frm部門選択.mFrm部門選択
    Public gobjHINBAN As New clsHINBAN.mclsHINBAN
    Public gobjMaker As New clsMAKER.mclsMAKER
    Public gFrmメーカー選択 As New Frmメーカー選択.mFrmメーカー選択
    Public gFrm売上店舗選択 As New Frm店舗選択.mFrm店舗選択
    Public g日付管理 As New cls共通.mCls日付管理

    ''' <summary>
    ''' Upper bound 5 gives six Command項目 entries, indexed 0..5.
    ''' </summary>
    Public gudtCommandData(5) As Command項目

    Public Structure Command項目
        Dim mstrCommand As String
    End Structure

    ''' <summary>
    ''' Three of the fields are Decimal, so summing them avoids binary floating-point rounding;
    ''' intTENPO is the only integer field.
    ''' </summary>
    Public Structure UriData
        Dim intTENPO As Integer
        Dim decKosu As Decimal
        Dim decUrkei As Decimal
        Dim decKyakuSuu As Decimal
    End Structure



    Public Const C_Top_A As Integer = 21

    ''' <summary>
    ''' A to B and D to E are both 125 apart, and C sits 20 past B.
    ''' </summary>
    Public Const C_Left_A As Integer = 152
    Public Const C_Left_B As Integer = 277
    Public Const C_Left_C As Integer = 297
    Public Const C_Left_D As Integer = 320
    Public Const C_Left_E As Integer = 445

    ''' <summary>
    ''' The From and To X positions are 233 apart, more than the 136 width, so calendars placed at
    ''' both positions do not overlap (535 + 136 = 671, which is less than 768).
    ''' </summary>
    Public Const C_CalendarX_From As Integer = 535
    Public Const C_CalendarX_To As Integer = 768
    Public Const C_CalendarWidth As Integer = 136
    Public Const C_CalendarHeight As Integer = 145


    ''' <summary>
    ''' Likewise 333 + 146 = 479, which is less than 568, so From and To combo boxes of
    ''' C_ComboBoxWidth do not overlap; C_ComboBoxWidth_Org is a separate, narrower width of 20.
    ''' </summary>
    Public Const C_ComboBoxX_From As Integer = 333
    Public Const C_ComboBoxX_To As Integer = 568
    Public Const C_ComboBoxWidth As Integer = 146
    Public Const C_ComboBoxWidth_Org As Integer = 20
    Public Const C_ComboBoxHeight As Integer = 20


    ''' <summary>
    ''' These are item indexes into gudt項目Data and gcntTextBox. Every value from C_タイトル through
    ''' C_売上ゾーン (0 to 37) is below gintMax項目.
    ''' </summary>
    Public Const C_タイトル As Integer = 0
    Public Const C_郵便番号 As Integer = 1
    Public Const C_加入店舗 As Integer = 2
    Public Const C_担当者 As Integer = 3
    Public Const C_地区 As Integer = 4
    Public Const C_ランク As Integer = 5
    Public Const C_商圏 As Integer = 6
    Public Const C_抽出リスト As Integer = 7
    Public Const C_誕生月 As Integer = 8
    Public Const C_性別 As Integer = 9
    Public Const C_結婚 As Integer = 10
    Public Const C_職業 As Integer = 11
    Public Const C_DM発行 As Integer = 12
    '集計期間以外
    Public Const C_入会日付 As Integer = 13
    Public Const C_集計期間 As Integer = 14
    Public Const C_最終来店日 As Integer = 15
    Public Const C_期間買上額 As Integer = 16
    Public Const C_自由区分1 As Integer = 17
    Public Const C_自由区分2 As Integer = 18
    Public Const C_自由区分3 As Integer = 19
    Public Const C_自由区分4 As Integer = 20
    Public Const C_自由区分5 As Integer = 21
    Public Const C_自由区分6 As Integer = 22

    '集計期間
    Public Const C_売上日付 As Integer = 23
    Public Const C_売上店舗 As Integer = 24
    Public Const C_売上部門 As Integer = 25
    Public Const C_売上商品 As Integer = 26
    Public Const C_売上金額 As Integer = 27
    Public Const C_売上回数 As Integer = 30
    Public Const C_顧客番号 As Integer = 31
    Public Const C_売上品番 As Integer = 32
    Public Const C_発行店舗 As Integer = 33
    Public Const C_売上メーカー As Integer = 34
    Public Const C_売上PS As Integer = 35
    Public Const C_売上属性 As Integer = 36
    Public Const C_売上ゾーン As Integer = 37

    ''' <summary>
    ''' Values 28 and 29 fill the gap between C_売上金額 (27) and C_売上回数 (30), so 0 through 37 form one
    ''' run with no unused index.
    ''' </summary>
    Public Const C_ポイント As Integer = 28
    Public Const C_有効日付 As Integer = 29

    ''' <summary>
    ''' At 91 this value is above gintMax項目 (74), so using it to index the item arrays raises
    ''' IndexOutOfRangeException. It also holds the same value as C_SUB_自由区分1.
    ''' </summary>
    Public Const C_担当者変更 As Integer = 91

    ''' <summary>
    ''' These constants start at 1 and match the upper bounds of their arrays: C_チェック1..2 for
    ''' gudtチェックボックス項目Data(2), C_ラジオ1..3 for gudtラジオボックス項目Data(3), and C_ヘッダー1..4 for
    ''' gudt帳票ヘッダー項目Data(4). No constant names index 0 of any of these arrays.
    ''' </summary>
    Public Const C_チェック1 As Integer = 1
    Public Const C_チェック2 As Integer = 2
    Public Const C_ラジオ1 As Integer = 1
    Public Const C_ラジオ2 As Integer = 2
    Public Const C_ラジオ3 As Integer = 3
    Public Const C_ヘッダー1 As Integer = 1
    Public Const C_ヘッダー2 As Integer = 2
    Public Const C_ヘッダー3 As Integer = 3
    Public Const C_ヘッダー4 As Integer = 4

    '変更用
    Public Const C_SUB_地区 As Integer = 90
    ''' <summary>
    ''' C_SUB_地区 and these constants run from 90 through 96, above the 0..74 item-array bounds.
    ''' C_SUB_ゾーン instead reuses 13, the same value as C_入会日付.
    ''' </summary>
    Public Const C_SUB_自由区分1 As Integer = 91
    Public Const C_SUB_自由区分2 As Integer = 92
    Public Const C_SUB_自由区分3 As Integer = 93
    Public Const C_SUB_自由区分4 As Integer = 94
    Public Const C_SUB_自由区分5 As Integer = 95
    Public Const C_SUB_自由区分6 As Integer = 96
    Public Const C_SUB_ゾーン As Integer = 13

    Public gstrPrinterNm As String
    Public gHandle As IntPtr

    Public gint処理 As Integer
    Public gintRbnFlag As Integer
    Public gintRbnFlag1 As Integer
    Public gintRbnFlag2 As Integer
    Public gHeaderTitle As String
    Public gudt帳票ヘッダー項目Data(4) As Frm顧客抽出一覧.mFrm顧客抽出一覧.帳票ヘッダー項目
    Public gudtチェックボックス項目Data(2) As チェックボックス項目
    Public gudtラジオボックス項目Data(3) As チェックボックス項目
    Public gudt項目Data(gintMax項目) As 項目
    ''' <summary>
    ''' Upper bound 5 gives six strings, the same count as the 自由区分1..6 constants and the
    ''' gdtbFree1..6 tables.
    ''' </summary>
    Public gstrFreeCodeName(5) As String
    Public gblnInFlag As Boolean = False
    Public gblnOutFlag As Boolean = False


    ''' <summary>
    ''' Describes one group box by flag, name, location and size, plus six option slots. Each slot
    ''' has a flag, X and Y position, caption and checked state. The slots are separate fields
    ''' rather than an array, so code must address slots 1 through 6 by name.
    ''' </summary>
    Public Structure チェックボックス項目
        Dim mintFlag As Integer
        Dim mstrGbxNm As String
        Dim mintLocationX As Integer
        Dim mintLocationY As Integer
        Dim mintSizeWidth As Integer
        Dim mintSizeHeight As Integer

        Dim mblnchkNm1Flag As Boolean
        Dim mintchkNm1_X As Integer
        Dim mintchkNm1_Y As Integer
        Dim mstrchkNm1 As String
        Dim mblnchkNm1_Chk As Boolean

        Dim mblnchkNm2Flag As Boolean
        Dim mintchkNm2_X As Integer
        Dim mintchkNm2_Y As Integer
        Dim mstrchkNm2 As String
        Dim mblnchkNm2_Chk As Boolean

        Dim mblnchkNm3Flag As Boolean
        Dim mintchkNm3_X As Integer
        Dim mintchkNm3_Y As Integer
        Dim mstrchkNm3 As String
        Dim mblnchkNm3_Chk As Boolean

        Dim mblnchkNm4Flag As Boolean
        Dim mintchkNm4_X As Integer
        Dim mintchkNm4_Y As Integer
        Dim mstrchkNm4 As String
        Dim mblnchkNm4_Chk As Boolean

        Dim mblnchkNm5Flag As Boolean
        Dim mintchkNm5_X As Integer
        Dim mintchkNm5_Y As Integer
        Dim mstrchkNm5 As String
        Dim mblnchkNm5_Chk As Boolean

        Dim mblnchkNm6Flag As Boolean
        Dim mintchkNm6_X As Integer
        Dim mintchkNm6_Y As Integer
        Dim mstrchkNm6 As String
        Dim mblnchkNm6_Chk As Boolean

    End Structure

    ''' <summary>
    ''' Holds one entry per element of gudt項目Data. Initial From/To values exist both as Long fields
    ''' (mlngInitFrom, mlngInitTo) and as String fields (mstrInitFrom, mstrInitTo).
    ''' </summary>
    Public Structure 項目
        Dim mstrName As String
        Dim mintFlag As Integer
        Dim mintKey As Integer
        Dim mintPosX As Integer
        Dim mintPosY As Integer
        Dim mintIndex As Integer
        Dim mintTabStop As Integer
        Dim mintHome As Integer
        Dim mintOrder As Integer
        Dim mintNoteFlag As Integer
        Dim mstrNoteContents As String
        Dim mintToTxtFlag As Integer
        Dim mlngInitFrom As Long
        Dim mlngInitTo As Long
        Dim mintNnsMaxByte As Integer
        Dim mintCopyFlag As Integer
        Dim mstrMemo1 As String
        Dim mstrMemo2 As String
        Dim mstrInitFrom As String
        Dim mstrInitTo As String
    End Structure

End Module
