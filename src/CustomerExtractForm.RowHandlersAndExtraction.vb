' Manages the From/To range fields of a customer extraction screen (sales date, sales department,
' sales amount and effective date) plus a single issuing-store field, and runs the extraction
' query. A From field's KeyDown handler can set gblnFromTo on Enter. For the department and
' effective-date fields, the From LostFocus handler then fills an empty box with its configured
' initial value, copies From into To and clears the flag. Each To LostFocus handler fills an empty
' box, compares From against To and shows a range message through CntFP. The handlers share the
' gblnERR_On, gconCONTROL, gblnChk_Cancel and gblnFromTo flags. Sub検索実行処理 disables the execute
' key, clears the NEW marks, builds mode-specific SQL, executes it and loads the result.
Partial Public Class CustomerExtractForm

    Inherits System.Windows.Forms.Form

#Region "フォーム項目定義"

#End Region


#Region "イベント制御"

#Region "売上日付"

    ''' <summary>
    ''' Validates the upper sales date. When the cancel flag or the box's NnsErrValue is set, every
    ''' check is skipped. Otherwise an empty box gets the initial To value, and a From later than To
    ''' shows a message and pulls focus back.
    ''' </summary>
    Private Sub txt売上日付T_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt売上日付T.LostFocus

        ' The error flag is reset on every exit. gconCONTROL records whatever Me.ActiveControl is
        ' at the moment focus leaves this box.
        gblnERR_On = False
        gconCONTROL = Me.ActiveControl

        '「前項目へ」連打の為Dｏループを抜けた時
        If gblnChk_Cancel = True Or txt売上日付T.NnsErrValue = True Then
        Else
            ' Reached only when neither gblnChk_Cancel nor NnsErrValue is set. An empty upper
            ' bound is replaced with the default, and focus returns so the substituted value is
            ' visible.
            With txt売上日付T
                If .Text = vbNullString Then
                    .Text = gudt項目Data(EM_KTDB_PARA.p売上日付).mlngInitTo
                    .Focus()
                    gblnERR_On = True
                End If
            End With

            ' Slashes are stripped so both dates compare as plain integers; with a fixed-width
            ' year/month/day layout, numeric order then matches date order.
            If CInt(Replace(txt売上日付F.Text, "/", "")) > CInt(Replace(txt売上日付T.Text, "/", "")) Then
                With gobjCommDB
                    ' The message text is loaded only when FncGET_MSG succeeds. The function-key
                    ' panel is redisplayed either way, so on failure it shows whatever message it
                    ' already held.
                    If .FncGET_MSG(EM_KK_MSG.PM0445, EM_KINOU.PM0016) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If

                    Call CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                    txt売上日付T.Focus()
                    gblnERR_On = True
                End With

            Else
                ' A valid range clears any earlier range message from the panel.
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                gblnERR_On = False
            End If
        End If

        ' The box's NnsErrValue is carried into gblnChk_Cancel, so the next LostFocus handler in
        ' the chain skips its validation.
        gblnChk_Cancel = txt売上日付T.NnsErrValue

    End Sub


    ''' <summary>
    ''' Sets gblnFromTo only when the field's copy flag is 1, the key is Enter and the text is
    ''' non-zero. The department and effective-date From LostFocus handlers in this class read that
    ''' flag to copy From into To.
    ''' </summary>
    Private Sub txt売上日付F_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt売上日付F.KeyDown

        If gudt項目Data(EM_KTDB_PARA.p売上日付).mintCopyFlag <> 1 Then
            Exit Sub
        End If

        ' Comparison operators associate left to right, so this reads as (KeyCode = Enter) = False
        ' and exits for every key except Enter.
        If e.KeyCode = Windows.Forms.Keys.Enter = False Then
            Exit Sub
        End If

        With txt売上日付F
            If .Text = vbNullString Then

            ElseIf Val(.Text) <> 0 Then
                gblnFromTo = True
            End If
        End With
    End Sub

    ''' <summary>
    ''' Label clicks are ignored when mintToTxtFlag is 1; otherwise the shared tag processing runs.
    ''' </summary>
    Private Sub lbl売上日付_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl売上日付.MouseClick

        If gudt項目Data(EM_KTDB_PARA.p売上日付).mintToTxtFlag = 1 Then
            Exit Sub
        End If

        Call subタグ処理()
    End Sub

    '日付プルダウンのClickイベント用
    Private Sub cbo売上日付F_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo売上日付F.Click

        Call subタグ処理()
    End Sub
    Private Sub cbo売上日付T_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo売上日付T.Click

        Call subタグ処理()
    End Sub

#End Region

#Region "売上部門"
    '****入力部門ＣＤを名称に変換******************************************
    Public Function fncBUMON_Nm_Get(ByVal intCd As Integer) As String

        ' Returns the department name for a code through a primary-key Find on gdtbBumon. When
        ' mintFlag is not 1 or no row matches, the function exits without assigning and returns
        ' Nothing.
        Dim Key(0) As Object
        Dim DRow As DataRow

        If gudt項目Data(EM_KTDB_PARA.p売上部門).mintFlag = 1 Then
            'SQL発行　パラメータセット
            Key(0) = intCd
            DRow = gdtbBumon.Rows.Find(Key)

            If DRow Is Nothing Then Exit Function

            fncBUMON_Nm_Get = DRow.Item("NM").ToString
        End If

    End Function
    '****入力部門ＣＤを名称に変換******************************************

    Private Sub txt売上部門F_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt売上部門F.DoubleClick

        Call subタグ処理()
    End Sub

    ''' <summary>
    ''' Fills an empty From department with the initial From value and shows its name. If Enter was
    ''' pressed with a non-zero value, the code and name are also copied into the To pair.
    ''' </summary>
    Private Sub txt売上部門F_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt売上部門F.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl

        '「前項目へ」連打の為Dｏループを抜けた時
        If gblnChk_Cancel = True Or txt売上部門F.NnsErrValue = True Then
        Else

            With txt売上部門F
                If .Text = vbNullString Then
                    .Text = gudt項目Data(EM_KTDB_PARA.p売上部門).mlngInitFrom
                    gblnERR_On = True
                End If

                ' The name label is refreshed from the (possibly defaulted) code on every
                ' validated exit.
                lbl売上部門F.Text = fncBUMON_Nm_Get(CInt(.Text))
            End With

            If gblnFromTo = True Then
                txt売上部門T.Text = txt売上部門F.Text
                lbl売上部門T.Text = lbl売上部門F.Text
            End If
        End If

        ' gblnFromTo is cleared on every exit, whether or not validation ran, so one Enter press
        ' causes at most one copy.
        gblnFromTo = False
        gblnChk_Cancel = txt売上部門F.NnsErrValue

    End Sub

    Private Sub txt売上部門T_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt売上部門T.DoubleClick

        Call subタグ処理()
    End Sub

    ''' <summary>
    ''' Fills an empty To department with the initial To value, then checks that From does not
    ''' exceed To.
    ''' </summary>
    Private Sub txt売上部門T_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt売上部門T.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl

        '「前項目へ」連打の為Dｏループを抜けた時
        If gblnChk_Cancel = True Or txt売上部門T.NnsErrValue = True Then
        Else
            With txt売上部門T
                If .Text = vbNullString Then
                    .Text = gudt項目Data(EM_KTDB_PARA.p売上部門).mlngInitTo
                    .Focus()
                    gblnERR_On = True
                End If
            End With


            ' Codes are compared as integers, not strings: From "5" and To "12" give 5 > 12 =
            ' False, so the range is accepted.
            If CInt(txt売上部門F.Text) > CInt(txt売上部門T.Text) Then
                With gobjCommDB
                    If .FncGET_MSG(EM_KK_MSG.PM0445, EM_KINOU.PM0016) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If

                    Call CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                    txt売上部門T.Focus()
                    gblnERR_On = True
                End With

            Else
                ' The To name is refreshed only when the range is valid; on an error the label
                ' keeps its previous text.
                lbl売上部門T.Text = fncBUMON_Nm_Get(CInt(txt売上部門T.Text))
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                gblnERR_On = False
            End If
        End If
        gblnChk_Cancel = txt売上部門T.NnsErrValue

    End Sub

    Private Sub txt売上部門F_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt売上部門F.KeyDown

        If gudt項目Data(EM_KTDB_PARA.p売上部門).mintCopyFlag <> 1 Then
            Exit Sub
        End If

        If e.KeyCode = Windows.Forms.Keys.Enter = False Then
            Exit Sub
        End If

        With txt売上部門F
            If .Text = vbNullString Then

            ElseIf Val(.Text) <> 0 Then
                gblnFromTo = True
            End If
        End With

    End Sub

    Private Sub lbl売上部門_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl売上部門.MouseClick

        If gudt項目Data(EM_KTDB_PARA.p売上部門).mintToTxtFlag = 1 Then
            Exit Sub
        End If

        Call subタグ処理()
    End Sub

    ''' <summary>
    ''' While the list is open, the combo is widened and shifted by C_Left_A relative to the field's
    ''' configured position, and shows ten items at most.
    ''' </summary>
    Private Sub cbo売上部門F_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo売上部門F.DropDown

        cbo売上部門F.SetBounds((gudt項目Data(EM_KTDB_PARA.p売上部門).mintPosX + C_Left_A), gudt項目Data(EM_KTDB_PARA.p売上部門).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo売上部門F.MaxDropDownItems = 10
    End Sub

    Private Sub cbo売上部門F_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo売上部門F.DropDownClosed

        ' When the list closes, the original width and the C_Left_B offset are restored, and focus
        ' moves on to the To code box.
        cbo売上部門F.SetBounds((gudt項目Data(EM_KTDB_PARA.p売上部門).mintPosX + C_Left_B), gudt項目Data(EM_KTDB_PARA.p売上部門).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo売上部門F.Refresh()
        Me.txt売上部門T.Focus()
    End Sub

    Private Sub cbo売上部門T_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo売上部門T.DropDown

        ' The To combo uses the same widening, with its own offset C_Left_D.
        cbo売上部門T.SetBounds((gudt項目Data(EM_KTDB_PARA.p売上部門).mintPosX + C_Left_D), gudt項目Data(EM_KTDB_PARA.p売上部門).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo売上部門T.MaxDropDownItems = 10

    End Sub

    Private Sub cbo売上部門T_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo売上部門T.DropDownClosed

        cbo売上部門T.SetBounds((gudt項目Data(EM_KTDB_PARA.p売上部門).mintPosX + C_Left_E), gudt項目Data(EM_KTDB_PARA.p売上部門).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo売上部門T.Refresh()
        Me.txt売上部門T.Focus()

        ' After focus is placed on the To box, focus advances forward in tab order (tab stops
        ' only, nested controls included, wrapping at the end), leaving the To code box.
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

    End Sub

    ''' <summary>
    ''' SelectedIndex is used directly as a row index into gdtbBumon, so the combo items must be in
    ''' the same order as the table rows.
    ''' </summary>
    Private Sub cbo売上部門F_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo売上部門F.SelectionChangeCommitted

        Dim DRow As DataRow

        'SQL発行　パラメータセット
        DRow = gdtbBumon.Rows.Item(cbo売上部門F.SelectedIndex)

        ' The CD column is shown without separators or padding, so 7 becomes "7" and 0 becomes
        ' "0".
        txt売上部門F.Text = Format(CInt(DRow.Item("CD")), "####0")
        lbl売上部門F.Text = fncBUMON_Nm_Get(DRow.Item("CD"))

        ' With the copy flag set, a list selection always copies into the To pair; no Enter press
        ' is needed here.
        If gudt項目Data(EM_KTDB_PARA.p売上部門).mintCopyFlag = 1 Then
            txt売上部門T.Text = txt売上部門F.Text
            lbl売上部門T.Text = lbl売上部門F.Text
        End If

    End Sub

    ''' <summary>
    ''' Same index-to-row mapping as the From combo, but without the copy step.
    ''' </summary>
    Private Sub cbo売上部門T_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo売上部門T.SelectionChangeCommitted

        Dim DRow As DataRow

        'SQL発行　パラメータセット
        DRow = gdtbBumon.Rows.Item(cbo売上部門T.SelectedIndex)

        txt売上部門T.Text = Format(CInt(DRow.Item("CD")), "####0")
        lbl売上部門T.Text = fncBUMON_Nm_Get(DRow.Item("CD"))

    End Sub

#End Region

#Region "売上金額"
    ''' <summary>
    ''' Fills an empty lower amount with the initial From value and always redisplays the amount
    ''' with thousands separators, so 1234567 becomes "1,234,567".
    ''' </summary>
    Private Sub txt売上金額F_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt売上金額F.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl

        '「前項目へ」連打の為Dｏループを抜けた時
        If gblnChk_Cancel = True Or txt売上金額F.NnsErrValue = True Then
        Else

            With txt売上金額F
                If .Text = vbNullString Then
                    .Text = Format(gudt項目Data(EM_KTDB_PARA.p売上金額).mlngInitFrom, "#,##0")
                    gblnERR_On = True
                End If

                .Text = Format(CInt(.Text), "#,##0")
            End With
        End If

        ' gblnFromTo is cleared here too, so a flag set by another field's Enter press cannot
        ' carry over.
        gblnFromTo = False
        gblnChk_Cancel = txt売上金額F.NnsErrValue

    End Sub

    ''' <summary>
    ''' Formats the upper amount the same way as the lower one, then compares the two amounts as
    ''' integers.
    ''' </summary>
    Private Sub txt売上金額T_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt売上金額T.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl

        '「前項目へ」連打の為Dｏループを抜けた時
        If gblnChk_Cancel = True Or txt売上金額T.NnsErrValue = True Then
        Else

            With txt売上金額T
                If .Text = vbNullString Then
                    .Text = Format(gudt項目Data(EM_KTDB_PARA.p売上金額).mlngInitTo, "#,##0")
                    .Focus()
                    gblnERR_On = True
                End If

                .Text = Format(CInt(.Text), "#,##0")
            End With

            ' Both boxes hold separator-formatted text at this point, and CInt converts them back
            ' to numbers for the comparison.
            If CInt(txt売上金額F.Text) > CInt(txt売上金額T.Text) Then
                With gobjCommDB
                    If .FncGET_MSG(EM_KK_MSG.PM0445, EM_KINOU.PM0016) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If

                    Call CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                    txt売上金額T.Focus()
                    gblnERR_On = True
                End With
            Else
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
            End If
        End If

        gblnChk_Cancel = txt売上金額T.NnsErrValue

    End Sub
#End Region

#Region "有効日付"

    ''' <summary>
    ''' Effective-date handlers follow the same pattern as the sales-date fields.
    ''' </summary>
    Private Sub txt有効日付F_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt有効日付F.DoubleClick

        Call subタグ処理()
    End Sub
    ''' <summary>
    ''' Fills an empty From date with the initial From value. If Enter set gblnFromTo, the same text
    ''' is copied into the To date.
    ''' </summary>
    Private Sub txt有効日付F_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt有効日付F.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl

        '「前項目へ」連打の為Dｏループを抜けた時
        If gblnChk_Cancel = True Or txt有効日付F.NnsErrValue = True Then
        Else
            With txt有効日付F
                If .Text = vbNullString Then
                    .Text = gudt項目Data(EM_KTDB_PARA.p有効日付).mlngInitFrom
                    gblnERR_On = True
                End If
            End With

            If gblnFromTo = True Then
                txt有効日付T.Text = txt有効日付F.Text
            End If
        End If

        gblnFromTo = False
        gblnChk_Cancel = txt有効日付F.NnsErrValue

    End Sub

    Private Sub txt有効日付T_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt有効日付T.DoubleClick

        Call subタグ処理()
    End Sub
    ''' <summary>
    ''' Fills an empty To date, then compares the two dates as integers after stripping slashes,
    ''' just as the sales date does.
    ''' </summary>
    Private Sub txt有効日付T_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt有効日付T.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl

        '「前項目へ」連打の為Dｏループを抜けた時
        If gblnChk_Cancel = True Or txt有効日付T.NnsErrValue = True Then
        Else
            With txt有効日付T
                If .Text = vbNullString Then
                    .Text = gudt項目Data(EM_KTDB_PARA.p有効日付).mlngInitTo
                    .Focus()
                    gblnERR_On = True
                End If
            End With

            If CInt(Replace(txt有効日付F.Text, "/", "")) > CInt(Replace(txt有効日付T.Text, "/", "")) Then
                With gobjCommDB
                    If .FncGET_MSG(EM_KK_MSG.PM0445, EM_KINOU.PM0016) = True Then
                        CntFP.mcntFPstrMsg = .mstrMsg_1
                    End If

                    Call CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                    txt有効日付T.Focus()
                    gblnERR_On = True
                End With

            Else
                CntFP.mcntFPstrMsg = ""
                Call CntFP.cntsubFP_Disp(EM_FKEY_FORM.EM_FKEY_BAS)
                gblnERR_On = False
            End If
        End If

        gblnChk_Cancel = txt有効日付T.NnsErrValue

    End Sub

    ''' <summary>
    ''' Sets gblnFromTo under the same three conditions as the other From KeyDown handlers.
    ''' </summary>
    Private Sub txt有効日付F_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt有効日付F.KeyDown

        If gudt項目Data(EM_KTDB_PARA.p有効日付).mintCopyFlag <> 1 Then
            Exit Sub
        End If

        If e.KeyCode = Windows.Forms.Keys.Enter = False Then
            Exit Sub
        End If

        With txt有効日付F
            If .Text = vbNullString Then

            ElseIf Val(.Text) <> 0 Then
                gblnFromTo = True
            End If
        End With
    End Sub
    Private Sub lbl有効日付_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl有効日付.MouseClick

        If gudt項目Data(EM_KTDB_PARA.p有効日付).mintToTxtFlag = 1 Then
            Exit Sub
        End If

        Call subタグ処理()
    End Sub
    '日付プルダウンのClickイベント用
    Private Sub cbo有効日付F_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo有効日付F.Click

        Call subタグ処理()
    End Sub
    Private Sub cbo有効日付T_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo有効日付T.Click

        Call subタグ処理()
    End Sub

#End Region

#End Region

#Region "実行処理"

#Region "検索"

    ''' <summary>
    ''' Runs the extraction for the current mode. The execute function key is disabled first and
    ''' re-enabled at the end, whether or not the query succeeds. For a mode not listed in the
    ''' Select Case, nothing is queried.
    ''' </summary>
    Private Sub Sub検索実行処理()

        gFkey(EM_KT_FKEY_PARA.fn実行) = False
        Call subFkey_Function()

        ' NEW is cleared on every customer row before the query runs.
        Call Sub前回抽出_Reset()

        Dim strSelect As String

        Select Case gint処理

            Case EM_PROG_MODE.e顧客

                ' Customer and customer-sales modes set the customer conditions before building
                ' their SQL; sales mode skips that step.
                Call sub抽出条件_顧客_Set()
                strSelect = Fnc顧客_MakeSQL()

                If fncSQL_EXEC(gstrPGMID, strSelect) = True Then
                    ' The result is loaded only when fncSQL_EXEC returns True; on failure the
                    ' table is left untouched. All three modes load through the same routine.
                    Call Sub顧客_DataTable_Set(gDBTable)
                End If

            Case EM_PROG_MODE.e売上

                strSelect = Fnc売上_MakeSQL()

                If fncSQL_EXEC(gstrPGMID, strSelect) = True Then
                    Call Sub顧客_DataTable_Set(gDBTable)
                End If

            Case EM_PROG_MODE.e顧客売上

                Call sub抽出条件_顧客_Set()
                strSelect = Fnc顧客売上_MakeSQL()

                If fncSQL_EXEC(gstrPGMID, strSelect) = True Then
                    Call Sub顧客_DataTable_Set(gDBTable)
                End If

        End Select

        gFkey(EM_KT_FKEY_PARA.fn実行) = True
        Call subFkey_Function()

    End Sub

#End Region

#Region "今回抽出顧客のみ一旦リセット"

    ''' <summary>
    ''' Sets NEW to 0 on every row of gdtbKMF. On an empty table the loop body never runs.
    ''' </summary>
    Private Sub Sub前回抽出_Reset()
        Dim intLoop As Integer
        Dim drowKMF As DataRow

        For intLoop = 0 To gdtbKMF.Rows.Count - 1

            drowKMF = gdtbKMF.Rows(intLoop)
            drowKMF.Item("NEW") = 0

        Next intLoop
    End Sub

#End Region

#End Region

#Region "発行店舗"

    '****発行店コードを名称に変換******************************************
    Public Function fncHTenpo_Nm_Get(ByVal intCd As Integer) As String

        ' A code of 0 returns the fixed "no issuing-store condition" text before any flag or table
        ' check. Otherwise the name comes from a Find on gdtbTenpo, with the same Nothing result
        ' as the department lookup when the flag is off or no row matches.
        Dim Key(0) As Object
        Dim DRow As DataRow

        If intCd = 0 Then
            fncHTenpo_Nm_Get = "発行店条件ナシ"
        ElseIf gudt項目Data(EM_KTDB_PARA.p発行店舗).mintFlag = 1 Then
            'SQL発行　パラメータセット
            Key(0) = intCd
            DRow = gdtbTenpo.Rows.Find(Key)

            If DRow Is Nothing Then Exit Function

            fncHTenpo_Nm_Get = DRow.Item("NM").ToString
        End If

    End Function
    '****発行店コードを名称に変換******************************************

    Private Sub txt発行店舗_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt発行店舗.DoubleClick
        Call subタグ処理()
    End Sub

    ''' <summary>
    ''' Fills an empty store code with the initial From value, shows its name and runs the own-store
    ''' check.
    ''' </summary>
    Private Sub txt発行店舗_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt発行店舗.LostFocus

        gblnERR_On = False
        gconCONTROL = Me.ActiveControl

        '「前項目へ」連打の為Dｏループを抜けた時
        If gblnChk_Cancel = True Or txt発行店舗.NnsErrValue = True Then
        Else

            With txt発行店舗
                If .Text = vbNullString Then
                    .Text = gudt項目Data(EM_KTDB_PARA.p発行店舗).mlngInitFrom
                    gblnERR_On = True
                End If
                lbl発行店舗名.Text = fncHTenpo_Nm_Get(CInt(.Text))
                Call Sub発行店舗_Check()
            End With
        End If

        gblnFromTo = False
        gblnChk_Cancel = txt発行店舗.NnsErrValue

    End Sub
    Private Sub txt発行店舗_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt発行店舗.KeyDown

        If gudt項目Data(EM_KTDB_PARA.p発行店舗).mintCopyFlag <> 1 Then
            Exit Sub
        End If

        If e.KeyCode = Windows.Forms.Keys.Enter = False Then
            Exit Sub
        End If

        With txt発行店舗
            If .Text = vbNullString Then

            ElseIf Val(.Text) <> 0 Then
                gblnFromTo = True
            End If
        End With
    End Sub
    Private Sub lbl発行店舗_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl発行店舗.MouseClick

        If gudt項目Data(EM_KTDB_PARA.p発行店舗).mintToTxtFlag = 1 Then
            Exit Sub
        End If

        Call subタグ処理()
    End Sub

    Private Sub cbo発行店舗_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo発行店舗.DropDown

        cbo発行店舗.SetBounds((gudt項目Data(EM_KTDB_PARA.p発行店舗).mintPosX + C_Left_A), gudt項目Data(EM_KTDB_PARA.p発行店舗).mintPosY, C_ComboBoxWidth, C_ComboBoxHeight)
        cbo発行店舗.MaxDropDownItems = 10
    End Sub

    Private Sub cbo発行店舗_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo発行店舗.DropDownClosed

        cbo発行店舗.SetBounds((gudt項目Data(EM_KTDB_PARA.p発行店舗).mintPosX + C_Left_B), gudt項目Data(EM_KTDB_PARA.p発行店舗).mintPosY, C_ComboBoxWidth_Org, C_ComboBoxHeight)
        cbo発行店舗.Refresh()
    End Sub

    ''' <summary>
    ''' SelectedIndex is used as a row index into gdtbTenpo. After the code and name are filled, the
    ''' own-store check runs just as it does on LostFocus.
    ''' </summary>
    Private Sub cbo発行店舗_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo発行店舗.SelectionChangeCommitted

        Dim DRow As DataRow

        'SQL発行　パラメータセット
        DRow = gdtbTenpo.Rows.Item(cbo発行店舗.SelectedIndex)

        txt発行店舗.Text = Format(CInt(DRow.Item("CD")), "####0")
        lbl発行店舗名.Text = fncHTenpo_Nm_Get(DRow.Item("CD"))
        Call Sub発行店舗_Check()

    End Sub

    ''' <summary>
    ''' Warns when a non-zero store differs from gintIni処理店舗, with no warning when that setting is
    ''' 99999. For example, with own store 12, entering 15 warns, while entering 0 or 12 does not.
    ''' </summary>
    Private Sub Sub発行店舗_Check()
        Dim strMSG_dai As String = "他の店舗を選択しています。" & vbNewLine & vbNewLine
        Dim strMSG_you As String = "自店は、" & Format(gintIni処理店舗, "0") & " です。" & vbNewLine
        Dim intTenpo As Integer
        intTenpo = CInt(Me.txt発行店舗.Text)

        If intTenpo <> 0 Then
            If gintIni処理店舗 <> 99999 Then
                If gintIni処理店舗 <> intTenpo Then
                    MsgBox(strMSG_dai & strMSG_you)
                End If
            End If
        End If

    End Sub

#End Region

#Region "顧客_SQL文編集_顧客"

    ''' <summary>
    ''' Builds the customer query. V holds, per customer code, the highest CCD among undeleted rows
    ''' of this company, and A keeps only each customer's row with that CCD. Company and
    ''' store values are integers joined in through CStr, so they carry no quotes.
    ''' </summary>
    Public Function Fnc顧客_MakeSQL() As String
        Dim strWkSelect As String = Nothing
        Dim bln発行店舗AriFlg As Boolean = False
        Dim int発行店舗 As Integer = 0
        bln発行店舗AriFlg = False
        int発行店舗 = 0
        ' The store filter applies only when the field is enabled (mintFlag = 1) and its code is
        ' non-zero, matching the 0 = no condition rule in fncHTenpo_Nm_Get.
        If gudt項目Data(EM_KTDB_PARA.p発行店舗).mintFlag = 1 Then
            If CInt(Me.txt発行店舗.Text) <> 0 Then
                bln発行店舗AriFlg = True
                int発行店舗 = CInt(Me.txt発行店舗.Text)
            End If
        End If
        strWkSelect = ""
        strWkSelect = strWkSelect & "SELECT "
        ' NVL maps a null CD to 0.
        strWkSelect = strWkSelect & "    NVL(A.CD , 0 )  AS CD "
        strWkSelect = strWkSelect & "  FROM KMF A "
        strWkSelect = strWkSelect & " , ( SELECT W.CD AS WCD, MAX(NVL(W.CCD, 0)) AS WCCD FROM KMF W "
        strWkSelect = strWkSelect & " WHERE W.KAISYA= " & CStr(gintIni会社)
        strWkSelect = strWkSelect & "   AND W.DELDATE =  0 "
        strWkSelect = strWkSelect & "   GROUP BY W.CD ) V "
        If bln発行店舗AriFlg = True Then
            strWkSelect = strWkSelect & " , ( SELECT Y.CD AS ZCD FROM KMF_TENPO Y WHERE Y.KAISYA= " & CStr(gintIni会社)
            strWkSelect = strWkSelect & "     AND Y.TENPO = " & CStr(int発行店舗)
            strWkSelect = strWkSelect & "     AND Y.DMFLG = 1 ) Z " & vbCrLf
        End If
        strWkSelect = strWkSelect & " WHERE A.KAISYA= " & CStr(gintIni会社)
        strWkSelect = strWkSelect & "   AND A.DELDATE =  0 "
        strWkSelect = strWkSelect & vbCrLf
        ' The Fnc顧客_Where text follows "A.DELDATE = 0" directly and is followed by " AND ...", so
        ' it must be empty or begin with a conjunction for the SQL to stay valid.
        strWkSelect = strWkSelect & Fnc顧客_Where()
        If bln発行店舗AriFlg = True Then
            strWkSelect = strWkSelect & " AND A.CD = Z.ZCD "
        End If
        ' For a customer whose undeleted rows have CCD 1, 2 and 3, V yields WCCD = 3, so only the
        ' CCD 3 row is returned.
        strWkSelect = strWkSelect & " AND V.WCD = A.CD AND V.WCCD = A.CCD "
        ' Sorts by the first selected column, the customer code.
        strWkSelect = strWkSelect & "ORDER BY 1 "
        Fnc顧客_MakeSQL = strWkSelect
    End Function
#End Region

End Class
