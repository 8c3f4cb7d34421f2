' Writes each row of gdtbSelectKMF to CSV as 21 lines that share a store code and name prefix,
' advancing the progress display per row. It returns False at the first failed write and True
' otherwise, including for an empty table.
Imports clsCommDB
Imports cls共通処理
Imports clsZIPMF
Imports clsTENPO
Imports System.Data.OracleClient
#Region "メインフォーム"
Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    'コントロールパネル
#Region "CSV出力"
    Private Function fncCSV_Write_Item() As Boolean
        Dim rtn As Boolean
        Dim i As Integer    'ループ用

        Dim strData As String             'CSV出力データ
        Dim intRow As Integer       'データ行カウント

        Dim strBuf As String            'データ部
        Dim drData As DataRow

        intRow = 0
        'サマリー
        CntFP.mcntFPintPbar(0) = gdtbSelectKMF.Rows.Count
        ' With 40 rows, the display runs from 1/40 to 40/40.
        CntFP.mcntFPintPbar(1) = intRow

        rtn = True
        For Each drData In gdtbSelectKMF.Rows()
            '進捗バー表示（全データ数, 現在進捗状況）
            intRow += 1
            CntFP.mcntFPintPbar(1) = intRow
            CntFP.cntsubFP_Disp(6)

            'タイトル
            strBuf = Nothing
            ' Code 99999 marks the total row: its code column stays empty and the name column
            ' reads 店舗合計.
            If CInt(drData("TENPO")) = 99999 Then
                strBuf &= ","
                strBuf &= "店舗合計,"
            Else
                strBuf &= drData("TENPO").ToString & ","
                ' With no store name found, message 87's text fills the name column.
                If fncTenpo_Nm_Get(CInt(drData("TENPO"))) = "" Then
                    With gobjCommDB
                        If .FncGET_MSG(87, 87) Then
                            strBuf &= (.mstrMsg_1 & ",")
                        End If
                    End With
                Else
                    strBuf &= fncTenpo_Nm_Get(CInt(drData("TENPO"))) & ","
                End If
            End If

            ' One table row yields 21 lines, each being the prefix plus item i.
            For i = 1 To 21

                strData = strBuf & fncSetData(drData, i)

                ' The first failure shows message 20 and skips all remaining items and rows.
                If Not gobjCommDB.pfcCSV_Write_Item(gstrPGMID, True, strData) Then
                    With gobjCommDB
                        If .FncGET_MSG(20, 20) Then
                            Call MsgBox(.mstrMsg_1)
                        End If
                    End With
                    rtn = False
                    Return rtn
                End If
            Next i
        Next

        Return rtn

    End Function
#End Region
End Class
#End Region
