Partial Public Class CustomerExtractForm
    Inherits Form

    '========================================================================================
    '　変数定義
    '========================================================================================

#Region "抽出条件設定"

    '------------------------------------------------------------------------------------
    '　機能：各項目最大最小設定処理
    '  引数：なし
    '  戻値：なし
    '------------------------------------------------------------------------------------
    Private Sub sub抽出条件_顧客_Set()

        '値型テキストの場合
        If gudt項目Data(C_郵便番号).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_郵便番号).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.郵便番号.FromData = CLng(Replace(Me.txt郵便番号F.Text, "-", ""))

                'Toに算出値セット
                mudt抽出条件.郵便番号.ToData = CLng(Replace(Me.txt郵便番号T.Text, "-", ""))

            Else

                'Fromに算出値セット
                mudt抽出条件.郵便番号.FromData = CLng(Replace(Me.txt郵便番号F.Text, "-", ""))

                'Toに算出値セット
                mudt抽出条件.郵便番号.ToData = CLng(Replace(Me.txt郵便番号F.Text, "-", ""))

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_加入店舗).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_加入店舗).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.加入店舗.FromData = CLng(Me.txt加入店舗F.Text)

                'Toに算出値セット
                mudt抽出条件.加入店舗.ToData = CLng(Me.txt加入店舗T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.加入店舗.FromData = CLng(Me.txt加入店舗F.Text)

                'Toに算出値セット
                mudt抽出条件.加入店舗.ToData = CLng(Me.txt加入店舗F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_担当者).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_担当者).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.担当者.FromData = CLng(Me.txt担当者F.Text)

                'Toに算出値セット
                mudt抽出条件.担当者.ToData = CLng(Me.txt担当者T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.担当者.FromData = CLng(Me.txt担当者F.Text)

                'Toに算出値セット
                mudt抽出条件.担当者.ToData = CLng(Me.txt担当者F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_地区).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_地区).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.地区.FromData = CLng(Me.txt地区F.Text)

                'Toに算出値セット
                mudt抽出条件.地区.ToData = CLng(Me.txt地区T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.地区.FromData = CLng(Me.txt地区F.Text)

                'Toに算出値セット
                mudt抽出条件.地区.ToData = CLng(Me.txt地区F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_ランク).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_ランク).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.ランク.FromData = CLng(Me.txtランクF.Text)

                'Toに算出値セット
                mudt抽出条件.ランク.ToData = CLng(Me.txtランクT.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.ランク.FromData = CLng(Me.txtランクF.Text)

                'Toに算出値セット
                mudt抽出条件.ランク.ToData = CLng(Me.txtランクF.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_商圏).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_商圏).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.商圏.FromData = CLng(Me.txt商圏F.Text)

                'Toに算出値セット
                mudt抽出条件.商圏.ToData = CLng(Me.txt商圏T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.商圏.FromData = CLng(Me.txt商圏F.Text)

                'Toに算出値セット
                mudt抽出条件.商圏.ToData = CLng(Me.txt商圏F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_抽出リスト).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_抽出リスト).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.抽出リスト.FromData = CLng(Me.txt抽出リストF.Text)

                'Toに算出値セット
                mudt抽出条件.抽出リスト.ToData = CLng(Me.txt抽出リストT.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.抽出リスト.FromData = CLng(Me.txt抽出リストF.Text)

                'Toに算出値セット
                mudt抽出条件.抽出リスト.ToData = CLng(Me.txt抽出リストF.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_誕生月).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_誕生月).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.誕生月.FromData = CLng(Me.txt誕生月F.Text)

                'Toに算出値セット
                mudt抽出条件.誕生月.ToData = CLng(Me.txt誕生月T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.誕生月.FromData = CLng(Me.txt誕生月F.Text)

                'Toに算出値セット
                mudt抽出条件.誕生月.ToData = CLng(Me.txt誕生月F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_性別).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_性別).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.性別.FromData = CLng(Me.txt性別F.Text)

                'Toに算出値セット
                mudt抽出条件.性別.ToData = CLng(Me.txt性別T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.性別.FromData = CLng(Me.txt性別F.Text)

                'Toに算出値セット
                mudt抽出条件.性別.ToData = CLng(Me.txt性別F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_結婚).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_結婚).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.結婚.FromData = CLng(Me.txt結婚F.Text)

                'Toに算出値セット
                mudt抽出条件.結婚.ToData = CLng(Me.txt結婚T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.結婚.FromData = CLng(Me.txt結婚F.Text)

                'Toに算出値セット
                mudt抽出条件.結婚.ToData = CLng(Me.txt結婚F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_職業).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_職業).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.職業.FromData = CLng(Me.txt職業F.Text)

                'Toに算出値セット
                mudt抽出条件.職業.ToData = CLng(Me.txt職業T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.職業.FromData = CLng(Me.txt職業F.Text)

                'Toに算出値セット
                mudt抽出条件.職業.ToData = CLng(Me.txt職業F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_DM発行).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_DM発行).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.DM発行.FromData = CLng(Me.txtDM発行F.Text)

                'Toに算出値セット
                mudt抽出条件.DM発行.ToData = CLng(Me.txtDM発行T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.DM発行.FromData = CLng(Me.txtDM発行F.Text)

                'Toに算出値セット
                mudt抽出条件.DM発行.ToData = CLng(Me.txtDM発行F.Text)

            End If

        End If

        '日付型テキストの場合
        If gudt項目Data(C_入会日付).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_入会日付).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.入会日付.FromData = CLng(Replace(Me.txt入会日付F.Text, "/", ""))

                'Toに算出値セット
                mudt抽出条件.入会日付.ToData = CLng(Replace(Me.txt入会日付T.Text, "/", ""))

            Else

                'Fromに算出値セット
                mudt抽出条件.入会日付.FromData = CLng(Replace(Me.txt入会日付F.Text, "/", ""))

                'Toに算出値セット
                mudt抽出条件.入会日付.ToData = CLng(Replace(Me.txt入会日付F.Text, "/", ""))

            End If

        End If

        '日付型テキストの場合
        If gudt項目Data(C_集計期間).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_集計期間).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.集計期間.FromData = CLng(Replace(Me.txt集計期間F.Text, "/", ""))

                'Toに算出値セット
                mudt抽出条件.集計期間.ToData = CLng(Replace(Me.txt集計期間T.Text, "/", ""))

            Else

                'Fromに算出値セット
                mudt抽出条件.集計期間.FromData = CLng(Replace(Me.txt集計期間F.Text, "/", ""))

                'Toに算出値セット
                mudt抽出条件.集計期間.ToData = CLng(Replace(Me.txt集計期間F.Text, "/", ""))

            End If

        End If

        '日付型テキストの場合
        If gudt項目Data(C_最終来店日).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_最終来店日).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.最終来店日.FromData = CLng(Replace(Me.txt最終来店日F.Text, "/", ""))

                'Toに算出値セット
                mudt抽出条件.最終来店日.ToData = CLng(Replace(Me.txt最終来店日T.Text, "/", ""))

            Else

                'Fromに算出値セット
                mudt抽出条件.最終来店日.FromData = CLng(Replace(Me.txt最終来店日F.Text, "/", ""))

                'Toに算出値セット
                mudt抽出条件.最終来店日.ToData = CLng(Replace(Me.txt最終来店日F.Text, "/", ""))

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_期間買上額).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_期間買上額).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.期間買上額.FromData = CLng(Me.txt期間買上額F.Text)

                'Toに算出値セット
                mudt抽出条件.期間買上額.ToData = CLng(Me.txt期間買上額T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.期間買上額.FromData = CLng(Me.txt期間買上額F.Text)

                'Toに算出値セット
                mudt抽出条件.期間買上額.ToData = CLng(Me.txt期間買上額F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_自由区分1).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_自由区分1).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.自由区分1.FromData = CLng(Me.txt自由区分1F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分1.ToData = CLng(Me.txt自由区分1T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.自由区分1.FromData = CLng(Me.txt自由区分1F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分1.ToData = CLng(Me.txt自由区分1F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_自由区分2).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_自由区分2).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.自由区分2.FromData = CLng(Me.txt自由区分2F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分2.ToData = CLng(Me.txt自由区分2T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.自由区分2.FromData = CLng(Me.txt自由区分2F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分2.ToData = CLng(Me.txt自由区分2F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_自由区分3).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_自由区分3).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.自由区分3.FromData = CLng(Me.txt自由区分3F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分3.ToData = CLng(Me.txt自由区分3T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.自由区分3.FromData = CLng(Me.txt自由区分3F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分3.ToData = CLng(Me.txt自由区分3F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_自由区分4).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_自由区分4).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.自由区分4.FromData = CLng(Me.txt自由区分4F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分4.ToData = CLng(Me.txt自由区分4T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.自由区分4.FromData = CLng(Me.txt自由区分4F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分4.ToData = CLng(Me.txt自由区分4F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_自由区分5).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_自由区分5).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.自由区分5.FromData = CLng(Me.txt自由区分5F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分5.ToData = CLng(Me.txt自由区分5T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.自由区分5.FromData = CLng(Me.txt自由区分5F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分5.ToData = CLng(Me.txt自由区分5F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_自由区分6).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_自由区分6).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.自由区分6.FromData = CLng(Me.txt自由区分6F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分6.ToData = CLng(Me.txt自由区分6T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.自由区分6.FromData = CLng(Me.txt自由区分6F.Text)

                'Toに算出値セット
                mudt抽出条件.自由区分6.ToData = CLng(Me.txt自由区分6F.Text)

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_ポイント).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_ポイント).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.ポイント.FromData = CLng(Me.txtポイントF.Text)

                'Toに算出値セット
                mudt抽出条件.ポイント.ToData = CLng(Me.txtポイントT.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.ポイント.FromData = CLng(Me.txtポイントF.Text)

                'Toに算出値セット
                mudt抽出条件.ポイント.ToData = CLng(Me.txtポイントF.Text)

            End If

        End If

        '日付型テキストの場合
        If gudt項目Data(C_有効日付).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_有効日付).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.有効日付.FromData = CLng(Replace(Me.txt有効日付F.Text, "/", ""))

                'Toに算出値セット
                mudt抽出条件.有効日付.ToData = CLng(Replace(Me.txt有効日付T.Text, "/", ""))

            Else

                'Fromに算出値セット
                mudt抽出条件.有効日付.FromData = CLng(Replace(Me.txt有効日付F.Text, "/", ""))

                'Toに算出値セット
                mudt抽出条件.有効日付.ToData = CLng(Replace(Me.txt有効日付F.Text, "/", ""))

            End If

        End If

        '値型テキストの場合
        If gudt項目Data(C_顧客番号).mintFlag = 1 Then

            '単一の場合
            If gudt項目Data(C_顧客番号).mintToTxtFlag = 1 Then

                'Fromに算出値セット
                mudt抽出条件.顧客番号.FromData = CLng(Me.txt顧客F.Text)

                'Toに算出値セット
                mudt抽出条件.顧客番号.ToData = CLng(Me.txt顧客T.Text)

            Else

                'Fromに算出値セット
                mudt抽出条件.顧客番号.FromData = CLng(Me.txt顧客F.Text)

                'Toに算出値セット
                mudt抽出条件.顧客番号.ToData = CLng(Me.txt顧客F.Text)

            End If

        End If

    End Sub

#End Region

End Class
