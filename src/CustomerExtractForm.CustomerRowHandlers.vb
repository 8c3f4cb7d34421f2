Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

#Region "顧客項目"

    ''' <summary>
    ''' The master of a customer row from a control's Tag (item (Tag+1)\2); Nothing for the rows
    ''' without names (誕生月, 性別, 結婚, DM発行, the dates, 期間買上額).
    ''' </summary>
    Private Function fnc顧客Master_Get(ByVal ctl As Control) As DataTable
        Return New DataTable() {Nothing, gdtbZipMF, gdtbTenpo, gdtbTanto, gdtbChiku, gdtbRank, gdtbSyoken, gdtbLstNm, _
            Nothing, Nothing, Nothing, gdtbSykgy, Nothing, Nothing, Nothing, Nothing, Nothing, _
            gdtbFree1, gdtbFree2, gdtbFree3, gdtbFree4, gdtbFree5, gdtbFree6}((CInt(ctl.Tag) + 1) \ 2)
    End Function

    ''' <summary>The value of a customer-row box as a number: a date without "/", a postal code without "-".</summary>
    Private Function fnc顧客値(ByVal txt As Control) As Long
        Return CLng(Replace(Replace(txt.Text, "/", ""), "-", ""))
    End Function

    ''' <summary>Shows the name of the code in txt in its label lbl&lt;row&gt;F/T, where the row has a master.</summary>
    Private Sub sub顧客名称_Set(ByVal txt As Control)
        Dim dtbMaster As DataTable = fnc顧客Master_Get(txt)
        If dtbMaster IsNot Nothing Then
            Me.Controls.Find("lbl" & Mid(txt.Name, 4), True)(0).Text = fncMaster_Nm_Get(dtbMaster, fnc顧客値(txt))
        End If
    End Sub

    ''' <summary>
    ''' From of a customer row: an empty box gets the row's initial value, the name is shown, and
    ''' a copy armed by Enter fills To.
    ''' </summary>
    Private Sub txt顧客項目F_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
            txt郵便番号F.LostFocus, txt加入店舗F.LostFocus, txt担当者F.LostFocus, txt地区F.LostFocus, txtランクF.LostFocus, _
            txt商圏F.LostFocus, txt抽出リストF.LostFocus, txt誕生月F.LostFocus, txt性別F.LostFocus, txt結婚F.LostFocus, _
            txt職業F.LostFocus, txtDM発行F.LostFocus, txt入会日付F.LostFocus, txt集計期間F.LostFocus, txt最終来店日F.LostFocus, _
            txt期間買上額F.LostFocus, txt自由区分1F.LostFocus, txt自由区分2F.LostFocus, txt自由区分3F.LostFocus, _
            txt自由区分4F.LostFocus, txt自由区分5F.LostFocus, txt自由区分6F.LostFocus

        Dim txtF As NnsTextBox.NnsTextBox = sender
        Dim txtT As TextBox = gcntTextBox(CInt(txtF.Tag) + 1)

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txtF.NnsErrValue) Then

            If txtF.Text = Nothing Then
                txtF.Text = CType(gudt項目Data((CInt(txtF.Tag) + 1) \ 2).mlngInitFrom, String)
                gblnERR_On = True
            End If

            Call sub顧客名称_Set(txtF)

            If gblnFromTo = True Then
                txtT.Text = txtF.Text
                Call sub顧客名称_Set(txtT)
            End If
        End If
        gblnFromTo = False
        gblnChk_Cancel = txtF.NnsErrValue

    End Sub

    ''' <summary>
    ''' To of a customer row: an empty box gets the row's initial value and keeps focus; From &gt; To
    ''' shows message 16 (dates: the date message, as the sales dates) and keeps focus on To,
    ''' otherwise the message is cleared and the To name shown.
    ''' </summary>
    Private Sub txt顧客項目T_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles _
            txt郵便番号T.LostFocus, txt加入店舗T.LostFocus, txt担当者T.LostFocus, txt地区T.LostFocus, txtランクT.LostFocus, _
            txt商圏T.LostFocus, txt抽出リストT.LostFocus, txt誕生月T.LostFocus, txt性別T.LostFocus, txt結婚T.LostFocus, _
            txt職業T.LostFocus, txtDM発行T.LostFocus, txt入会日付T.LostFocus, txt集計期間T.LostFocus, txt最終来店日T.LostFocus, _
            txt期間買上額T.LostFocus, txt自由区分1T.LostFocus, txt自由区分2T.LostFocus, txt自由区分3T.LostFocus, _
            txt自由区分4T.LostFocus, txt自由区分5T.LostFocus, txt自由区分6T.LostFocus

        Dim txtT As NnsTextBox.NnsTextBox = sender
        Dim intItem As Integer = CInt(txtT.Tag) \ 2

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txtT.NnsErrValue) Then

            If txtT.Text = Nothing Then
                txtT.Text = CType(gudt項目Data(intItem).mlngInitTo, String)
                txtT.Focus()
                gblnERR_On = True
            End If

            If fnc顧客値(gcntTextBox(intItem * 2 - 1)) > fnc顧客値(txtT) Then
                With gobjCommDB
                    If .FncGET_MSG(If(gudt項目Data(intItem).mintHome = 900, EM_KK_MSG.PM0445, 16), EM_KINOU.PM0016) Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If
                End With
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                txtT.Focus()
                gblnERR_On = True
            Else
                Call sub顧客名称_Set(txtT)
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                gblnERR_On = False
            End If
        End If
        gblnChk_Cancel = txtT.NnsErrValue

    End Sub

    ''' <summary>Enter on a From box arms the one-shot copy to To, where the row's copy flag is set and the value is not 0.</summary>
    Private Sub txt顧客項目F_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles _
            txt郵便番号F.KeyDown, txt加入店舗F.KeyDown, txt担当者F.KeyDown, txt地区F.KeyDown, txtランクF.KeyDown, _
            txt商圏F.KeyDown, txt抽出リストF.KeyDown, txt誕生月F.KeyDown, txt性別F.KeyDown, txt結婚F.KeyDown, _
            txt職業F.KeyDown, txtDM発行F.KeyDown, txt入会日付F.KeyDown, txt集計期間F.KeyDown, txt最終来店日F.KeyDown, _
            txt期間買上額F.KeyDown, txt自由区分1F.KeyDown, txt自由区分2F.KeyDown, txt自由区分3F.KeyDown, _
            txt自由区分4F.KeyDown, txt自由区分5F.KeyDown, txt自由区分6F.KeyDown

        If gudt項目Data((CInt(sender.Tag) + 1) \ 2).mintCopyFlag <> 1 Then Exit Sub
        If e.KeyCode <> Keys.Return Then Exit Sub
        If sender.Text = Nothing Then Exit Sub
        If Val(sender.Text) = 0 Then Exit Sub
        gblnFromTo = True

    End Sub

    ''' <summary>Double-click on a box, or a click on a date row's dropdown, opens the lookup (or calendar).</summary>
    Private Sub txt顧客項目_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles _
            txt郵便番号F.DoubleClick, txt加入店舗F.DoubleClick, txt担当者F.DoubleClick, txt地区F.DoubleClick, txtランクF.DoubleClick, _
            txt商圏F.DoubleClick, txt抽出リストF.DoubleClick, txt誕生月F.DoubleClick, txt性別F.DoubleClick, txt結婚F.DoubleClick, _
            txt職業F.DoubleClick, txtDM発行F.DoubleClick, txt入会日付F.DoubleClick, txt集計期間F.DoubleClick, txt最終来店日F.DoubleClick, _
            txt期間買上額F.DoubleClick, txt自由区分1F.DoubleClick, txt自由区分2F.DoubleClick, txt自由区分3F.DoubleClick, _
            txt自由区分4F.DoubleClick, txt自由区分5F.DoubleClick, txt自由区分6F.DoubleClick, _
            txt郵便番号T.DoubleClick, txt加入店舗T.DoubleClick, txt担当者T.DoubleClick, txt地区T.DoubleClick, txtランクT.DoubleClick, _
            txt商圏T.DoubleClick, txt抽出リストT.DoubleClick, txt誕生月T.DoubleClick, txt性別T.DoubleClick, txt結婚T.DoubleClick, _
            txt職業T.DoubleClick, txtDM発行T.DoubleClick, txt入会日付T.DoubleClick, txt集計期間T.DoubleClick, txt最終来店日T.DoubleClick, _
            txt期間買上額T.DoubleClick, txt自由区分1T.DoubleClick, txt自由区分2T.DoubleClick, txt自由区分3T.DoubleClick, _
            txt自由区分4T.DoubleClick, txt自由区分5T.DoubleClick, txt自由区分6T.DoubleClick, _
            cbo入会日付F.Click, cbo入会日付T.Click, cbo集計期間F.Click, cbo集計期間T.Click, cbo最終来店日F.Click, cbo最終来店日T.Click
        Call subタグ処理()
    End Sub

    ''' <summary>The caption label opens the lookup only when its row does not use direct To entry.</summary>
    Private Sub lbl顧客項目_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _
            lbl郵便番号.MouseClick, lbl加入店舗.MouseClick, lbl担当者.MouseClick, lbl地区.MouseClick, lblランク.MouseClick, _
            lbl商圏.MouseClick, lbl抽出リスト.MouseClick, lbl誕生月.MouseClick, lbl性別.MouseClick, lbl結婚.MouseClick, _
            lbl職業.MouseClick, lblDM発行.MouseClick, lbl入会日付.MouseClick, lbl集計期間.MouseClick, lbl最終来店日.MouseClick, _
            lbl期間買上額.MouseClick, lbl自由区分1.MouseClick, lbl自由区分2.MouseClick, lbl自由区分3.MouseClick, _
            lbl自由区分4.MouseClick, lbl自由区分5.MouseClick, lbl自由区分6.MouseClick
        Dim txtF As Control = Me.Controls.Find("txt" & Mid(sender.Name, 4) & "F", True)(0)
        If gudt項目Data((CInt(txtF.Tag) + 1) \ 2).mintToTxtFlag <> 1 Then
            Call subタグ処理()
        End If
    End Sub

    ''' <summary>While its list is open a dropdown widens to 146 px over its box; closed it is a 20 px button again.</summary>
    Private Sub cbo顧客項目_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles _
            cbo加入店舗F.DropDown, cbo担当者F.DropDown, cbo地区F.DropDown, cbo自由区分1F.DropDown, cbo自由区分2F.DropDown, _
            cbo自由区分3F.DropDown, cbo自由区分4F.DropDown, cbo自由区分5F.DropDown, cbo自由区分6F.DropDown, _
            cbo加入店舗T.DropDown, cbo担当者T.DropDown, cbo地区T.DropDown, cbo自由区分1T.DropDown, cbo自由区分2T.DropDown, _
            cbo自由区分3T.DropDown, cbo自由区分4T.DropDown, cbo自由区分5T.DropDown, cbo自由区分6T.DropDown
        With gudt項目Data((CInt(sender.Tag) + 1) \ 2)
            sender.SetBounds(.mintPosX + If(CInt(sender.Tag) Mod 2 = 1, C_Left_A, C_Left_D), .mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        End With
        sender.MaxDropDownItems = 10
    End Sub

    ''' <summary>On close focus goes to the row's To box; the To dropdown moves on from there to the next field.</summary>
    Private Sub cbo顧客項目_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles _
            cbo加入店舗F.DropDownClosed, cbo担当者F.DropDownClosed, cbo地区F.DropDownClosed, cbo自由区分1F.DropDownClosed, _
            cbo自由区分2F.DropDownClosed, cbo自由区分3F.DropDownClosed, cbo自由区分4F.DropDownClosed, cbo自由区分5F.DropDownClosed, _
            cbo自由区分6F.DropDownClosed, cbo加入店舗T.DropDownClosed, cbo担当者T.DropDownClosed, cbo地区T.DropDownClosed, _
            cbo自由区分1T.DropDownClosed, cbo自由区分2T.DropDownClosed, cbo自由区分3T.DropDownClosed, cbo自由区分4T.DropDownClosed, _
            cbo自由区分5T.DropDownClosed, cbo自由区分6T.DropDownClosed
        Dim intItem As Integer = (CInt(sender.Tag) + 1) \ 2
        With gudt項目Data(intItem)
            sender.SetBounds(.mintPosX + If(CInt(sender.Tag) Mod 2 = 1, C_Left_B, C_Left_E), .mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        End With
        sender.Refresh()
        gcntTextBox(intItem * 2).Focus()
        If CInt(sender.Tag) Mod 2 = 0 Then SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    ''' <summary>
    ''' A pick takes Rows(SelectedIndex) of the row's master (the items are in table order) into the
    ''' box and its name label; a From pick also fills To where the row's copy flag is set.
    ''' </summary>
    Private Sub cbo顧客項目_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles _
            cbo加入店舗F.SelectionChangeCommitted, cbo担当者F.SelectionChangeCommitted, cbo地区F.SelectionChangeCommitted, _
            cbo自由区分1F.SelectionChangeCommitted, cbo自由区分2F.SelectionChangeCommitted, cbo自由区分3F.SelectionChangeCommitted, _
            cbo自由区分4F.SelectionChangeCommitted, cbo自由区分5F.SelectionChangeCommitted, cbo自由区分6F.SelectionChangeCommitted, _
            cbo加入店舗T.SelectionChangeCommitted, cbo担当者T.SelectionChangeCommitted, cbo地区T.SelectionChangeCommitted, _
            cbo自由区分1T.SelectionChangeCommitted, cbo自由区分2T.SelectionChangeCommitted, cbo自由区分3T.SelectionChangeCommitted, _
            cbo自由区分4T.SelectionChangeCommitted, cbo自由区分5T.SelectionChangeCommitted, cbo自由区分6T.SelectionChangeCommitted

        Dim intTag As Integer = CInt(sender.Tag)
        Dim dr As System.Data.DataRow = fnc顧客Master_Get(sender).Rows(sender.SelectedIndex)

        gcntTextBox(intTag).Text = Format(CLng(dr("CD")), "####0")
        Call sub顧客名称_Set(gcntTextBox(intTag))

        If intTag Mod 2 = 1 AndAlso gudt項目Data((intTag + 1) \ 2).mintCopyFlag = 1 Then
            gcntTextBox(intTag + 1).Text = gcntTextBox(intTag).Text
            Call sub顧客名称_Set(gcntTextBox(intTag + 1))
        End If

    End Sub

#End Region

End Class
