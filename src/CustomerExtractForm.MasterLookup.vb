' Opens a master-lookup dialog for the field identified by a tag, or runs the calendar routine
' instead when that field's master type is 900. It fills the dialog's input properties from shared
' state, shows it modally, and copies the chosen code and name back into the screen. Tag 0 is a
' key field that always looks up master 14 and stores its result in the shared CntHP name table.
' Every other tag is handled by the name of the active control, which must still be the field that
' opened the lookup when the dialog closes. Focus then moves to the next tab stop, so one keypress
' both fills a field and advances.
Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    '***************************************************************************************
    '***   顧客マスタキーのサブ処理
    '***************************************************************************************
    Private Sub subHome_Key_Down(ByVal intTag As Integer)

        ' Master type for this lookup; tag 0 replaces it with 14 below, and all other tags keep
        ' the table value.
        Dim intMaster As Integer

        ' Each tag indexes one row of the shared gudt項目Data field table, and that row's mintHome
        ' says which master the field looks up.
        intMaster = gudt項目Data(intTag).mintHome        'マスタ指定

        ' The lookup form is created before the calendar check, so the calendar branch must
        ' dispose it before leaving.
        Dim frmMaster As New frmMASTER_GET.mfrmMASTER_GET        'CALL MasterGET Form Ver-2004.02.06

        ' A master type of 900 skips the lookup dialog and its result handling entirely, and
        ' subCalender_Syori does the work instead.
        If intMaster = 900 Then                          'カレンダーの時
            Call subCalender_Syori()
            ' Disposed here because the early exit bypasses the Dispose call at the end of the
            ' method.
            frmMaster.Dispose()
            Exit Sub
        End If

        '----- CALL MasterGET Form パラメータセット -----
        With frmMaster
            ' The dialog reads through the shared database object and its connection rather than
            ' opening its own.
            .mobjCmn = gobjCommDB
            ' The connection is passed separately, even though it comes from the same shared
            ' object.
            .mcnnMate = gobjCommDB.mcnnMate

            '### 20040616 Ver-2004.02.06 ---------------------------------------------------- CALL MasterGET Form
            .mblnInCond1_Flag = False               '検索範囲_フラグ OFF
            ' Both search-range conditions are cleared on every open, so no name or From/To range
            ' from an earlier lookup carries over into this one.
            .mstrInCond1_Name = Nothing             '検索範囲_項目名
            .mlngInCond1_From = Nothing             '検索範囲_Fromコード
            .mlngInCond1_To = Nothing               '検索範囲_Toコード

            ' The second condition is reset the same way, but nothing in this method fills it
            ' again afterwards.
            .mblnInCond2_Flag = False               '検索範囲_フラグ OFF
            .mstrInCond2_Name = Nothing             '検索範囲_項目名
            .mlngInCond2_From = Nothing             '検索範囲_Fromコード
            .mlngInCond2_To = Nothing               '検索範囲_Toコード
            '--------------------------------------------------------------------------------- CALL MasterGET Form

            .mintInMaster = intMaster
            ' The company code comes from the shared gintIni会社 setting and is sent with every
            ' lookup.
            .mintInKaisya = gintIni会社             '第三会社

            ' The cancel flag is raised before the dialog opens, and only the tag 0 success path
            ' below clears it again.
            gblnChk_Cancel = True
            '----- CALL MasterGET Form パラメータセット ----- 

            If intTag = 0 Then                    'キー
                ' Tag 0 overrides the table's master type with 14 and limits the range to codes 0
                ' through 99999.
                .mintInMaster = 14                      '従業員
                .mstrInCond1_Name = "担当者コード:"     '検索範囲_項目名
                .mlngInCond1_From = 0                   '検索範囲_Fromコード
                .mlngInCond1_To = 99999                 '検索範囲_Toコード
            Else

                ' For other tags, setup depends on the active control's name. Each F/T pair
                ' (From/To) shares one branch, so both ends of a range open the same list. A
                ' control not listed here opens with the table's master type and blank range
                ' settings.
                Select Case Me.ActiveControl.Name
                    Case "txt郵便番号F", "txt郵便番号T"
                        '### 20040616 Ver-2004.02.06 ------------------------------------- 郵便番号_名称追加
                        .mstrInCond1_Name = "郵便番号:"     '検索範囲_項目名
                        ' Range 0 through 9999999 allows postal codes of up to seven digits.
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 9999999           '検索範囲_Toコード
                        '------------------------------------------------------------------------------------
                    Case "txt加入店舗F", "txt加入店舗T"
                        .mstrInCond1_Name = "加入店舗:"     '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 99999             '検索範囲_Toコード

                    Case "txt担当者F", "txt担当者T"
                        .mstrInCond1_Name = "担当者:"       '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 99999             '検索範囲_Toコード

                    Case "txt地区F", "txt地区T"
                        ' Some branches also choose a sub-master. Branches that don't, such as
                        ' postal code or rank, leave mintInMasterSub at whatever value the dialog
                        ' already holds.
                        .mintInMasterSub = C_SUB_地区
                        .mstrInCond1_Name = "地区:"         '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 99999             '検索範囲_Toコード

                    Case "txtランクF", "txtランクT"
                        .mstrInCond1_Name = "ランク:"       '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        ' Rank, trade area and extract list all use the two-digit range 0 through
                        ' 99.
                        .mlngInCond1_To = 99                '検索範囲_Toコード

                    Case "txt商圏F", "txt商圏T"
                        .mstrInCond1_Name = "商圏:"         '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 99                '検索範囲_Toコード

                    Case "txt抽出リストF", "txt抽出リストT"
                        .mstrInCond1_Name = "抽出リスト:"   '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 99                '検索範囲_Toコード

                    Case "txt職業F", "txt職業T"
                        ' Occupation uses the literal sub-master 99, where the other branches use
                        ' named constants.
                        .mintInMasterSub = 99
                        .mstrInCond1_Name = "職業:"         '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 9999              '検索範囲_Toコード

                    Case "txt自由区分1F", "txt自由区分1T"
                        .mintInMasterSub = C_SUB_自由区分1
                        ' The free-category label comes from gstrFreeCodeName with a colon added.
                        ' Index 0 is category 1, so category 6 reads index 5, and that array must
                        ' therefore hold at least six entries.
                        .mstrInCond1_Name = gstrFreeCodeName(0) & ":"   '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 9999              '検索範囲_Toコード

                    Case "txt自由区分2F", "txt自由区分2T"
                        .mintInMasterSub = C_SUB_自由区分2
                        .mstrInCond1_Name = gstrFreeCodeName(1) & ":"   '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 9999              '検索範囲_Toコード

                    Case "txt自由区分3F", "txt自由区分3T"
                        .mintInMasterSub = C_SUB_自由区分3
                        .mstrInCond1_Name = gstrFreeCodeName(2) & ":"   '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 9999              '検索範囲_Toコード

                    Case "txt自由区分4F", "txt自由区分4T"
                        .mintInMasterSub = C_SUB_自由区分4
                        .mstrInCond1_Name = gstrFreeCodeName(3) & ":"   '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 9999              '検索範囲_Toコード

                    Case "txt自由区分5F", "txt自由区分5T"
                        .mintInMasterSub = C_SUB_自由区分5
                        .mstrInCond1_Name = gstrFreeCodeName(4) & ":"   '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 9999              '検索範囲_Toコード

                    Case "txt自由区分6F", "txt自由区分6T"
                        .mintInMasterSub = C_SUB_自由区分6
                        .mstrInCond1_Name = gstrFreeCodeName(5) & ":"   '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        .mlngInCond1_To = 9999              '検索範囲_Toコード

                    Case "txt売上ゾーンF", "txt売上ゾーンT"
                        .mintInMasterSub = C_SUB_ゾーン
                        .mstrInCond1_Name = "ゾーン:"       '検索範囲_項目名
                        .mlngInCond1_From = 0               '検索範囲_Fromコード
                        ' The sales zone range is 0 through 999. Only the zone pair reaches this
                        ' branch; the other sales controls handled after the dialog have no setup
                        ' case here.
                        .mlngInCond1_To = 999               '検索範囲_Toコード

                End Select
            End If

            '### 20040616 Ver-2004.02.06 -------------------------------------------------------------- CALL MasterGET Form
            If .mblnInCond1_Flag = True Then                            'Form -> MasterGET Formサイズ変更(検索範囲入力指定あり)
                ' The dialog height changes only when a range flag is on: 500 for one condition,
                ' and 525 when the second condition is also on. Otherwise the dialog keeps its
                ' designed height.
                .Height = 500                                           '500
                If .mblnInCond2_Flag = True Then                        'Form -> MasterGET Formサイズ変更(検索範囲入力指定あり)
                    .Height = 525                                       '525
                End If
            End If
            '------------------------------------------------------------------------------------------------ CALL MasterGET Form


            gblnChk_Cancel = True

            ' ShowDialog blocks until the lookup closes. Every output read below is valid only
            ' after this returns and before Dispose.
            .ShowDialog()     'MasterGET Form CALL NEW

            ' mblnOutFlag is True only when the user picked a record. mlngOutCD and mstrOutNM are
            ' read only inside this branch.
            If .mblnOutFlag = True Then
                If intTag = 0 Then                      'キー
                    ' The chosen code is written to slot 8 of the shared CntHP name table using
                    ' the "####0" format, so 42 becomes "42" and 0 becomes "0".
                    CntHP.mcntHP_NAME(8) = Format(.mlngOutCD, "####0")

                    ' The cancel flag is lowered only after slot 8 is filled, so that subTANTO_Get
                    ' can see a completed choice.
                    gblnChk_Cancel = False

                    ' Called with True once slot 8 holds the new code. The order matters, because
                    ' moving these lines would let it run on the old code.
                    subTANTO_Get(True)

                    ' Moves focus forward among tab stops, searching nested controls and wrapping
                    ' around. subFkey_Function runs after the move, so it sees the new focus.
                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    Call subFkey_Function()                           'downに。
                Else
                    ' The active control is still the field that opened the dialog, because the
                    ' modal dialog returns focus to it. Each branch writes the code with "#0" (so
                    ' 7 becomes "7"), puts the trimmed name into the matching label, and then
                    ' advances focus.
                    Select Case Me.ActiveControl.Name
                        Case "txt加入店舗F"
                            ' The label next to each text box shows the name returned with the
                            ' code, trimmed of padding.
                            txt加入店舗F.Text = Format(.mlngOutCD, "#0")
                            lbl加入店舗F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt加入店舗T"
                            txt加入店舗T.Text = Format(.mlngOutCD, "#0")
                            lbl加入店舗T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        '### 20040616 Ver-2004.02.06 --------------------------------------------- 郵便番号_名称追加
                        Case "txt郵便番号F"
                            txt郵便番号F.Text = Format(.mlngOutCD, "#0")
                            lbl郵便番号F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt郵便番号T"
                            txt郵便番号T.Text = Format(.mlngOutCD, "#0")
                            lbl郵便番号T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        '--------------------------------------------------------------------------------------------------------------
                        '### 20100105 ADD START --------------------------------------------------------------------
                        Case "txt担当者F"
                            ' The staff F/T pair had its own setup branch above, with range 0
                            ' through 99999, separate from the tag 0 key field.
                            txt担当者F.Text = Format(.mlngOutCD, "#0")
                            lbl担当者F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt担当者T"
                            txt担当者T.Text = Format(.mlngOutCD, "#0")
                            lbl担当者T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            '### 20100105 ADD E N D --------------------------------------------------------------------
                        Case "txt地区F"
                            txt地区F.Text = Format(.mlngOutCD, "#0")
                            lbl地区F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt地区T"
                            txt地区T.Text = Format(.mlngOutCD, "#0")
                            lbl地区T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txtランクF"
                            txtランクF.Text = Format(.mlngOutCD, "#0")
                            lblランクF.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txtランクT"
                            txtランクT.Text = Format(.mlngOutCD, "#0")
                            lblランクT.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt商圏F"
                            txt商圏F.Text = Format(.mlngOutCD, "#0")
                            lbl商圏F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt商圏T"
                            txt商圏T.Text = Format(.mlngOutCD, "#0")
                            lbl商圏T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt抽出リストF"
                            txt抽出リストF.Text = Format(.mlngOutCD, "#0")
                            lbl抽出リストF.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt抽出リストT"
                            txt抽出リストT.Text = Format(.mlngOutCD, "#0")
                            lbl抽出リストT.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt職業F"
                            txt職業F.Text = Format(.mlngOutCD, "#0")
                            lbl職業F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt職業T"
                            txt職業T.Text = Format(.mlngOutCD, "#0")
                            lbl職業T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分1F"
                            ' The six free-category pairs all follow one pattern. Renaming any
                            ' text box or label requires matching changes in both Select blocks.
                            txt自由区分1F.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分1F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分1T"
                            txt自由区分1T.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分1T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分2F"
                            txt自由区分2F.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分2F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分2T"
                            txt自由区分2T.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分2T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分3F"
                            txt自由区分3F.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分3F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分3T"
                            txt自由区分3T.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分3T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分4F"
                            txt自由区分4F.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分4F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分4T"
                            txt自由区分4T.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分4T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分5F"
                            txt自由区分5F.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分5F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分5T"
                            txt自由区分5T.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分5T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分6F"
                            txt自由区分6F.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分6F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        Case "txt自由区分6T"
                            txt自由区分6T.Text = Format(.mlngOutCD, "#0")
                            lbl自由区分6T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        ' The sales store, department, issuing store and maker fields appear only
                        ' here. Their dialog opened with the table's master type and no range
                        ' label.
                        Case "txt売上店舗F"
                            txt売上店舗F.Text = Format(.mlngOutCD, "#0")
                            lbl売上店舗F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case "txt売上店舗T"
                            txt売上店舗T.Text = Format(.mlngOutCD, "#0")
                            lbl売上店舗T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case "txt売上部門F"
                            txt売上部門F.Text = Format(.mlngOutCD, "#0")
                            lbl売上部門F.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case "txt売上部門T"
                            txt売上部門T.Text = Format(.mlngOutCD, "#0")
                            lbl売上部門T.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case "txt発行店舗"
                            ' The issuing store field has no F/T pair, so it is a single value
                            ' rather than a range.
                            txt発行店舗.Text = Format(.mlngOutCD, "#0")
                            lbl発行店舗.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case "txt売上メーカーF"
                            txt売上メーカーF.Text = Format(.mlngOutCD, "#0")
                            lbl売上メーカーF.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case "txt売上メーカーT"
                            txt売上メーカーT.Text = Format(.mlngOutCD, "#0")
                            lbl売上メーカーT.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case "txt売上ゾーンF"
                            ' The sales zone pair is the only sales field that also had a setup
                            ' branch, with sub-master C_SUB_ゾーン.
                            txt売上ゾーンF.Text = Format(.mlngOutCD, "#0")
                            lbl売上ゾーンF.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

                        Case "txt売上ゾーンT"
                            txt売上ゾーンT.Text = Format(.mlngOutCD, "#0")
                            lbl売上ゾーンT.Text = .mstrOutNM.Trim()
                            Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)


                    End Select
                End If

            ElseIf intTag = 0 Then
                Call subFkey_Function()
            End If

            ' Disposed only after every output property has been read. Moving this call higher
            ' would lose the returned code and name.
            .Dispose()
            ' The local reference is cleared after disposal, while the With block still holds the
            ' form for its remaining lines.
            frmMaster = Nothing
        End With

    End Sub

End Class
