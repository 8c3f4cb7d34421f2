' Handles the sales-related range filter rows of the customer extract form: zone, maker, part
' number, product, sales count, attribute, store and date. Most rows have a From box and a To box.
' LostFocus handlers fill an empty box with the item's configured initial value and write the
' looked-up name into the matching label. On the To side they also compare From with To and show
' message 16,16 in the CntFP panel when From is larger. Shared flags link the handlers:
' gblnChk_Cancel carries the previous box's NnsErrValue so the next LostFocus skips its checks,
' gblnERR_On marks that a default was inserted or a range error was found, and gblnFromTo, armed
' by Enter in a From box, makes that box's LostFocus copy its value into To. Combo boxes widen
' while dropped down and write the chosen row's CD code into the text box.
Option Strict On
Option Explicit On

Partial Public Class CustomerExtractForm
    Inherits Form

#Region "売上ゾーン"

    ''' <summary>
    ''' SelectedIndex is used directly as a row index, so the combo items must be in the same order
    ''' as the gdtbZone rows. The "####0" format drops leading zeros, so "007" is shown as "7". When
    ''' mintCopyFlag is 1, the To side is filled at once without waiting for the To combo.
    ''' </summary>
    Private Sub cbo売上ゾーンF_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上ゾーンF.SelectionChangeCommitted


        Dim dr As System.Data.DataRow

        dr = gdtbZone.Rows(cbo売上ゾーンF.SelectedIndex)
        txt売上ゾーンF.Text = Format(CInt(dr("CD")), "####0")
        lbl売上ゾーンF.Text = fncZone_Nm_Get(CInt(dr("CD")))

        If gudt項目Data(C_売上ゾーン).mintCopyFlag = 1 Then
            txt売上ゾーンT.Text = txt売上ゾーンF.Text
            lbl売上ゾーンT.Text = lbl売上ゾーンF.Text
        End If

    End Sub


    ''' <summary>
    ''' Only the To box and label change here. No From/To ordering check is made until a To text box
    ''' loses focus.
    ''' </summary>
    Private Sub cbo売上ゾーンT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上ゾーンT.SelectionChangeCommitted


        Dim dr As System.Data.DataRow

        dr = gdtbZone.Rows(cbo売上ゾーンT.SelectedIndex)
        txt売上ゾーンT.Text = Format(CInt(dr("CD")), "####0")
        lbl売上ゾーンT.Text = fncZone_Nm_Get(CInt(dr("CD")))


    End Sub


#End Region

#Region "売上メーカ"
    ''' <summary>
    ''' Returns Nothing, so the label is blank, when the maker item's mintFlag is not 1 or when no
    ''' gdtbMaker row matches the code. Rows.Find with a one-element key array requires gdtbMaker to
    ''' have a single-column primary key.
    ''' </summary>
    Public Function fncMaker_Nm_Get(ByVal intCd As Integer) As String
        Dim keyValue(0) As Object
        Dim dr As System.Data.DataRow

        If gudt項目Data(C_売上メーカー).mintFlag <> 1 Then Exit Function

        keyValue(0) = intCd

        dr = gdtbMaker.Rows.Find(keyValue)

        If dr Is Nothing Then
            Exit Function
        End If

        fncMaker_Nm_Get = dr("NM").ToString()

    End Function

    Private Sub txt売上メーカーF_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上メーカーF.DoubleClick
        subタグ処理()
    End Sub

    Private Sub txt売上メーカーF_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上メーカーF.LostFocus

        Dim lngMkr As Integer

        ' gblnERR_On starts each check at False. The control that is gaining focus is recorded in
        ' gconCONTROL before any validation runs.
        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        ' If the previous box ended in error (carried in gblnChk_Cancel), or this box reports
        ' NnsErrValue, the defaulting and lookup are skipped. The flags below are still updated.
        If Not (gblnChk_Cancel Or txt売上メーカーF.NnsErrValue) Then

            ' An empty box gets the configured initial From code, and gblnERR_On is raised to
            ' signal that a default was inserted.
            If txt売上メーカーF.Text = Nothing Then
                txt売上メーカーF.Text = CType(gudt項目Data(C_売上メーカー).mlngInitFrom, String)
                gblnERR_On = True
            End If

            lngMkr = CInt(txt売上メーカーF.Text)
            lbl売上メーカーF.Text = fncMaker_Nm_Get(lngMkr)

            ' The copy happens only after Enter armed gblnFromTo in the KeyDown handler below. A
            ' plain Tab out of the box leaves the To side untouched.
            If gblnFromTo = True Then
                txt売上メーカーT.Text = txt売上メーカーF.Text
                lbl売上メーカーT.Text = lbl売上メーカーF.Text
            End If
        End If
        ' The flag is cleared on every exit, so one Enter press causes at most one copy.
        gblnFromTo = False
        gblnChk_Cancel = txt売上メーカーF.NnsErrValue

    End Sub


    Private Sub txt売上メーカーT_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上メーカーT.DoubleClick
        subタグ処理()
    End Sub

    Private Sub txt売上メーカーT_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上メーカーT.LostFocus

        Dim lngMkr As Integer

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上メーカーT.NnsErrValue) Then

            ' When the box is empty, Focus keeps the user in it after the default To code is
            ' written in.
            If txt売上メーカーT.Text = Nothing Then
                txt売上メーカーT.Text = CType(gudt項目Data(C_売上メーカー).mlngInitTo, String)
                txt売上メーカーT.Focus()
                gblnERR_On = True
            End If

            ' The comparison is numeric. For example, From 120 and To 35 gives 120 > 35, so the
            ' range message is shown, focus returns to the To box, and the To label is not
            ' refreshed.
            If CInt(txt売上メーカーF.Text) > CInt(txt売上メーカーT.Text) Then
                ' When FncGET_MSG finds message 16,16, its text replaces the panel message.
                ' Otherwise the panel is redrawn with whatever message it already held.
                If gobjCommDB.FncGET_MSG(16, 16) Then
                    CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                Me.txt売上メーカーT.Focus()
                gblnERR_On = True
            Else
                lngMkr = CInt(txt売上メーカーT.Text)
                lbl売上メーカーT.Text = fncMaker_Nm_Get(lngMkr)
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                gblnERR_On = False
            End If
        End If
        gblnChk_Cancel = txt売上メーカーT.NnsErrValue

    End Sub

    ''' <summary>
    ''' Copy is armed only when all of these hold: the item's copy flag is 1, the key is Enter, and
    ''' the box is non-empty and nonzero by Val. For example, "0" or "abc" gives Val 0 and is not
    ''' armed, while "12a" gives 12 and is armed.
    ''' </summary>
    Private Sub txt売上メーカーF_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txt売上メーカーF.KeyDown

        If gudt項目Data(C_売上メーカー).mintCopyFlag <> 1 Then Exit Sub
        If e.KeyCode <> Keys.Return Then Exit Sub
        If Me.txt売上メーカーF.Text = Nothing Then Exit Sub
        If Val(txt売上メーカーF.Text) = 0 Then Exit Sub
        gblnFromTo = True

    End Sub

    ''' <summary>
    ''' A click on the row label starts subタグ処理 only when mintToTxtFlag is not 1.
    ''' </summary>
    Private Sub lbl売上メーカー_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lbl売上メーカー.MouseClick
        If gudt項目Data(C_売上メーカー).mintToTxtFlag <> 1 Then
            subタグ処理()
        End If
    End Sub

    ''' <summary>
    ''' While the list is open, the combo is moved to mintPosX + C_Left_A and widened to
    ''' C_ComboBoxWidth. DropDownClosed restores C_ComboBoxWidth_Org at the C_Left_B offset, so the
    ''' two handlers must stay paired.
    ''' </summary>
    Private Sub cbo売上メーカーF_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上メーカーF.DropDown
        cbo売上メーカーF.SetBounds(gudt項目Data(C_売上メーカー).mintPosX + C_Left_A, gudt項目Data(C_売上メーカー).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo売上メーカーF.MaxDropDownItems = 10
    End Sub

    Private Sub cbo売上メーカーF_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上メーカーF.DropDownClosed
        cbo売上メーカーF.SetBounds(gudt項目Data(C_売上メーカー).mintPosX + C_Left_B, gudt項目Data(C_売上メーカー).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo売上メーカーF.Refresh()
        ' After the From combo closes, focus moves to the To text box.
        Me.txt売上メーカーT.Focus()
    End Sub

    Private Sub cbo売上メーカーT_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上メーカーT.DropDown
        cbo売上メーカーT.SetBounds(gudt項目Data(C_売上メーカー).mintPosX + C_Left_D, gudt項目Data(C_売上メーカー).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo売上メーカーT.MaxDropDownItems = 10
    End Sub

    Private Sub cbo売上メーカーT_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上メーカーT.DropDownClosed
        cbo売上メーカーT.SetBounds(gudt項目Data(C_売上メーカー).mintPosX + C_Left_E, gudt項目Data(C_売上メーカー).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo売上メーカーT.Refresh()
        Me.txt売上メーカーT.Focus()
        ' After the To combo closes, focus is set on the To text box and then advanced forward in
        ' tab order. Only tab-stop controls count, nested controls are included, and the order
        ' wraps at the end, so focus lands on the control after txt売上メーカーT.
        SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    ''' <summary>
    ''' This mirrors the zone handler but reads gdtbMaker. The combo order must therefore match that
    ''' table's row order.
    ''' </summary>
    Private Sub cbo売上メーカーF_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上メーカーF.SelectionChangeCommitted
        Dim dr As System.Data.DataRow

        dr = gdtbMaker.Rows(cbo売上メーカーF.SelectedIndex)
        txt売上メーカーF.Text = Format(CInt(dr("CD")), "####0")
        lbl売上メーカーF.Text = fncMaker_Nm_Get(CInt(dr("CD")))


        If gudt項目Data(C_売上メーカー).mintCopyFlag = 1 Then
            txt売上メーカーT.Text = txt売上メーカーF.Text
            lbl売上メーカーT.Text = lbl売上メーカーF.Text
        End If


    End Sub


    Private Sub cbo売上メーカーT_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上メーカーT.SelectionChangeCommitted


        Dim dr As System.Data.DataRow

        dr = gdtbMaker.Rows(cbo売上メーカーT.SelectedIndex)
        txt売上メーカーT.Text = Format(CInt(dr("CD")), "####0")
        lbl売上メーカーT.Text = fncMaker_Nm_Get(CInt(dr("CD")))


    End Sub


#End Region

#Region "品番"

    ''' <summary>
    ''' Writes the company and code into the shared gobjHINBAN object, overwriting whatever it held.
    ''' It returns mstrHINBAN_NM only when Fnc品番_Check_2 succeeds, and Nothing otherwise.
    ''' </summary>
    Public Function fncHINBAN_Nm_Get(ByVal strCd As String) As String

        With gobjHINBAN
            .mintKAISYA = gintIni会社
            .mstrHINBAN = strCd
            If .Fnc品番_Check_2 = True Then
                fncHINBAN_Nm_Get = .mstrHINBAN_NM
            Else
                fncHINBAN_Nm_Get = Nothing
            End If
        End With

    End Function

    ''' <summary>
    ''' Part numbers are kept as text with no numeric conversion. Unlike the maker row, the copy to
    ''' To here depends only on mintCopyFlag, not on an Enter press.
    ''' </summary>
    Private Sub txt売上品番F_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上品番F.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上品番F.NnsErrValue) Then

            If txt売上品番F.Text = Nothing Then
                txt売上品番F.Text = gudt項目Data(C_売上品番).mstrInitFrom
                gblnERR_On = True
            End If

            lbl売上品番F.Text = fncHINBAN_Nm_Get(txt売上品番F.Text)

            If gudt項目Data(C_売上品番).mintCopyFlag = 1 Then
                txt売上品番T.Text = txt売上品番F.Text
                lbl売上品番T.Text = lbl売上品番F.Text
            End If
        End If

        gblnFromTo = False

        gblnChk_Cancel = txt売上品番F.NnsErrValue

    End Sub


    Private Sub txt売上品番T_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上品番T.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上品番T.NnsErrValue) Then

            If txt売上品番T.Text = Nothing Then
                txt売上品番T.Text = gudt項目Data(C_売上品番).mstrInitTo
                txt売上品番T.Focus()
                gblnERR_On = True
            End If

            ' This comparison is between strings, not numbers. For example, "A100" is less than
            ' "A20" because '1' sorts before '2', and "9" is greater than "10".
            If txt売上品番F.Text > txt売上品番T.Text Then
                If gobjCommDB.FncGET_MSG(16, 16) Then
                    CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                Me.txt売上品番T.Focus()
                gblnERR_On = True
            Else

                lbl売上品番T.Text = fncHINBAN_Nm_Get(txt売上品番T.Text)
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                gblnERR_On = False
            End If
        End If
        gblnChk_Cancel = txt売上品番T.NnsErrValue

    End Sub

    ''' <summary>
    ''' Val of a code that starts with a letter, such as "A12", is 0, so such codes do not arm
    ''' gblnFromTo. The LostFocus handler above clears the flag, but its copy decision reads
    ''' mintCopyFlag.
    ''' </summary>
    Private Sub txt売上品番F_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txt売上品番F.KeyDown

        If gudt項目Data(C_売上品番).mintCopyFlag <> 1 Then Exit Sub
        If e.KeyCode <> Keys.Return Then Exit Sub
        If Me.txt売上品番F.Text = Nothing Then Exit Sub
        If Val(txt売上品番F.Text) = 0 Then Exit Sub
        gblnFromTo = True

    End Sub

#End Region

#Region "商品"
    ''' <summary>
    ''' Clears the shared gobjSyohn and loads a key into entry 0: company, store 0 and the product
    ''' code. It returns "" (not Nothing) when fnc商品_get fails.
    ''' </summary>
    Private Function fncSYOHN_Nm_Get(ByVal lngSyohn As Long) As String

        fncSYOHN_Nm_Get = ""

        With gobjSyohn
            .sub商品_Clear_All()
            .mudtSYOHN(0).mintKAISYA = gintIni会社
            .mudtSYOHN(0).mintTENPO = 0
            .mudtSYOHN(0).mlngCD = lngSyohn

            If .fnc商品_get Then
                fncSYOHN_Nm_Get = .mudtSYOHN(0).mstrNM
            End If

        End With

    End Function

    ''' <summary>
    ''' The product code is converted with CLng, so the range is Long. The name is looked up for the
    ''' From box only, and nothing is copied to a To box.
    ''' </summary>
    Private Sub txt売上商品F_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上商品F.LostFocus

        Dim lngSyohn As Long

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上商品F.NnsErrValue) Then

            If txt売上商品F.Text = Nothing Then
                txt売上商品F.Text = CType(gudt項目Data(C_売上商品).mlngInitFrom, String)
                gblnERR_On = True
            End If

            lngSyohn = CLng(txt売上商品F.Text)
            lbl売上商品F.Text = fncSYOHN_Nm_Get(lngSyohn)
        End If

        gblnFromTo = False
        gblnChk_Cancel = txt売上商品F.NnsErrValue

    End Sub

#End Region

#Region "売上計上回数"

    ''' <summary>
    ''' The default count is shown with thousands separators, so 1500 becomes "1,500".
    ''' </summary>
    Private Sub txt売上回数F_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上回数F.LostFocus

        Dim lngKaisu As Integer

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上回数F.NnsErrValue) Then

            If txt売上回数F.Text = Nothing Then
                txt売上回数F.Text = Format(gudt項目Data(C_売上回数).mlngInitFrom, "#,##0")
                gblnERR_On = True
            End If

            ' CInt reads "1,500" back as 1500. Re-formatting then normalises typed input, so
            ' "1500" is shown as "1,500".
            lngKaisu = CInt(txt売上回数F.Text)
            txt売上回数F.Text = Format(lngKaisu, "#,##0")
        End If

        gblnFromTo = False
        gblnChk_Cancel = txt売上回数F.NnsErrValue

    End Sub


    Private Sub txt売上回数T_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上回数T.LostFocus

        Dim lngKaisu As Integer

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上回数T.NnsErrValue) Then

            If txt売上回数T.Text = Nothing Then
                txt売上回数T.Text = Format(gudt項目Data(C_売上回数).mlngInitTo, "#,##0")
                txt売上回数T.Focus()
                gblnERR_On = True
            End If

            lngKaisu = CInt(txt売上回数T.Text)
            txt売上回数T.Text = Format(lngKaisu, "#,##0")

            ' Both boxes have already been re-formatted, and CInt accepts the separators. "1,200"
            ' against "900" therefore compares 1200 > 900 and raises the error. No Else branch
            ' clears a previous panel message on success.
            If CInt(txt売上回数F.Text) > CInt(txt売上回数T.Text) Then
                If gobjCommDB.FncGET_MSG(16, 16) Then
                    CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                Me.txt売上回数T.Focus()
                gblnERR_On = True
            End If
        End If

        gblnChk_Cancel = txt売上回数T.NnsErrValue

    End Sub

#End Region

#Region "売上属性"

    ''' <summary>
    ''' The "0" format removes leading zeros and separators, so "007" becomes 7 and is shown as "7".
    ''' </summary>
    Private Sub txt売上属性F_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上属性F.LostFocus

        Dim lngZoku As Integer

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上属性F.NnsErrValue) Then

            If txt売上属性F.Text = Nothing Then
                txt売上属性F.Text = Format(gudt項目Data(C_売上属性).mlngInitFrom, "0")
                gblnERR_On = True
            End If

            lngZoku = CInt(txt売上属性F.Text)
            txt売上属性F.Text = Format(lngZoku, "0")
        End If

        gblnFromTo = False

        gblnChk_Cancel = txt売上属性F.NnsErrValue

    End Sub


    Private Sub txt売上属性T_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上属性T.LostFocus

        Dim lngZoku As Integer

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上属性T.NnsErrValue) Then

            If txt売上属性T.Text = Nothing Then
                txt売上属性T.Text = Format(gudt項目Data(C_売上属性).mlngInitTo, "0")
                txt売上属性T.Focus()
                gblnERR_On = True
            End If

            lngZoku = CInt(txt売上属性T.Text)

            txt売上属性T.Text = Format(lngZoku, "0")


            ' This is the same check as the count row. On success neither gblnERR_On nor the panel
            ' message is reset here.
            If CInt(txt売上属性F.Text) > CInt(txt売上属性T.Text) Then
                If gobjCommDB.FncGET_MSG(16, 16) Then
                    CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                Me.txt売上属性T.Focus()
                gblnERR_On = True
            End If
        End If
        gblnChk_Cancel = txt売上属性T.NnsErrValue

    End Sub


#End Region

#Region "売上店舗"

    Private Sub txt売上店舗F_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上店舗F.DoubleClick
        subタグ処理()
    End Sub

    ''' <summary>
    ''' This follows the maker From handler step by step, using the store item's settings and
    ''' fncTenpo_Nm_Get for the name.
    ''' </summary>
    Private Sub txt売上店舗F_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上店舗F.LostFocus

        Dim lngTPN As Integer

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上店舗F.NnsErrValue) Then

            If txt売上店舗F.Text = Nothing Then
                txt売上店舗F.Text = CType(gudt項目Data(C_売上店舗).mlngInitFrom, String)
                gblnERR_On = True
            End If

            lngTPN = CInt(txt売上店舗F.Text)
            lbl売上店舗F.Text = fncTenpo_Nm_Get(lngTPN)

            If gblnFromTo = True Then
                txt売上店舗T.Text = txt売上店舗F.Text
                lbl売上店舗T.Text = lbl売上店舗F.Text
            End If
        End If
        gblnFromTo = False
        gblnChk_Cancel = txt売上店舗F.NnsErrValue

    End Sub

    Private Sub txt売上店舗T_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上店舗T.DoubleClick
        subタグ処理()
    End Sub

    Private Sub txt売上店舗T_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上店舗T.LostFocus

        Dim lngTenpo As Integer

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上店舗T.NnsErrValue) Then

            If txt売上店舗T.Text = Nothing Then
                txt売上店舗T.Text = CType(gudt項目Data(C_売上店舗).mlngInitTo, String)
                txt売上店舗T.Focus()
                gblnERR_On = True
            End If

            ' The comparison is numeric. For example, From 30 and To 5 raises message 16,16 and
            ' keeps focus in the To box, while 5 and 30 refreshes the To store name.
            If CInt(txt売上店舗F.Text) > CInt(txt売上店舗T.Text) Then
                If gobjCommDB.FncGET_MSG(16, 16) Then
                    CntFP.mcntFPstrMsg = gobjCommDB.mstrMsg_1
                End If
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                Me.txt売上店舗T.Focus()
                gblnERR_On = True
            Else
                lngTenpo = CInt(txt売上店舗T.Text)
                lbl売上店舗T.Text = fncTenpo_Nm_Get(lngTenpo)
                CntFP.mcntFPstrMsg = ""
                CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                gblnERR_On = False
            End If
        End If
        gblnChk_Cancel = txt売上店舗T.NnsErrValue

    End Sub

    ''' <summary>
    ''' Arms the From-to-To copy for the store row under the same conditions as the maker row: copy
    ''' flag 1, Enter, non-empty and nonzero by Val.
    ''' </summary>
    Private Sub txt売上店舗F_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txt売上店舗F.KeyDown

        If gudt項目Data(C_売上店舗).mintCopyFlag <> 1 Then Exit Sub
        If e.KeyCode <> Keys.Return Then Exit Sub
        If Me.txt売上店舗F.Text = Nothing Then Exit Sub
        If Val(txt売上店舗F.Text) = 0 Then Exit Sub
        gblnFromTo = True

    End Sub

    Private Sub lbl売上店舗_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles lbl売上店舗.MouseClick
        If gudt項目Data(C_売上店舗).mintToTxtFlag <> 1 Then
            subタグ処理()
        End If
    End Sub

    ''' <summary>
    ''' This uses the same widen-and-restore pairing as the maker combos. The From combo uses
    ''' offsets C_Left_A and C_Left_B, and the To combo uses C_Left_D and C_Left_E.
    ''' </summary>
    Private Sub cbo売上店舗F_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上店舗F.DropDown
        cbo売上店舗F.SetBounds(gudt項目Data(C_売上店舗).mintPosX + C_Left_A, gudt項目Data(C_売上店舗).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo売上店舗F.MaxDropDownItems = 10
    End Sub

    Private Sub cbo売上店舗F_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上店舗F.DropDownClosed
        cbo売上店舗F.SetBounds(gudt項目Data(C_売上店舗).mintPosX + C_Left_B, gudt項目Data(C_売上店舗).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo売上店舗F.Refresh()
        Me.txt売上店舗T.Focus()
    End Sub

    Private Sub cbo売上店舗T_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上店舗T.DropDown
        cbo売上店舗T.SetBounds(gudt項目Data(C_売上店舗).mintPosX + C_Left_D, gudt項目Data(C_売上店舗).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo売上店舗T.MaxDropDownItems = 10
    End Sub

    Private Sub cbo売上店舗T_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上店舗T.DropDownClosed
        cbo売上店舗T.SetBounds(gudt項目Data(C_売上店舗).mintPosX + C_Left_E, gudt項目Data(C_売上店舗).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo売上店舗T.Refresh()
        Me.txt売上店舗T.Focus()
        SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    ''' <summary>
    ''' The row index comes from SelectedIndex, so the store combo items must be in the same order
    ''' as the gdtbTenpo rows.
    ''' </summary>
    Private Sub cbo売上店舗F_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上店舗F.SelectionChangeCommitted
        Dim dr As System.Data.DataRow

        dr = gdtbTenpo.Rows(cbo売上店舗F.SelectedIndex)
        txt売上店舗F.Text = Format(CInt(dr("CD")), "####0")
        lbl売上店舗F.Text = fncTenpo_Nm_Get(CInt(dr("CD")))


        If gudt項目Data(C_売上店舗).mintCopyFlag = 1 Then
            txt売上店舗T.Text = txt売上店舗F.Text
            lbl売上店舗T.Text = lbl売上店舗F.Text
        End If
    End Sub


    Private Sub cbo売上店舗T_SelectionChangeCommitted(ByVal sender As Object, ByVal e As EventArgs) Handles cbo売上店舗T.SelectionChangeCommitted


        Dim dr As System.Data.DataRow

        dr = gdtbTenpo.Rows(cbo売上店舗T.SelectedIndex)
        txt売上店舗T.Text = Format(CInt(dr("CD")), "####0")
        lbl売上店舗T.Text = fncTenpo_Nm_Get(CInt(dr("CD")))


    End Sub
#End Region

#Region "売上日付"

    Private Sub txt売上日付F_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上日付F.DoubleClick
        subタグ処理()
    End Sub

    ''' <summary>
    ''' The date is neither parsed nor looked up. An empty box gets mlngInitFrom as unformatted
    ''' text, and the value is copied to To only when gblnFromTo is already set.
    ''' </summary>
    Private Sub txt売上日付F_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上日付F.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl
        If Not (gblnChk_Cancel Or txt売上日付F.NnsErrValue) Then

            If txt売上日付F.Text = Nothing Then
                txt売上日付F.Text = CType(gudt項目Data(C_売上日付).mlngInitFrom, String)
                gblnERR_On = True
            End If

            If gblnFromTo Then
                txt売上日付T.Text = txt売上日付F.Text
            End If
        End If

        gblnFromTo = False
        gblnChk_Cancel = txt売上日付F.NnsErrValue

    End Sub

    Private Sub txt売上日付T_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles txt売上日付T.DoubleClick
        subタグ処理()
    End Sub

#End Region

End Class
