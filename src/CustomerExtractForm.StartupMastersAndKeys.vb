Imports System.IO
Imports System.Xml.Serialization

Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

#Region "起動・終了"

    ''' <summary>
    ''' Start-up: settings and connection (the caller's when gblnInFlag), the screen definition, the
    ''' masters, the layout, the header and the function keys.
    ''' </summary>
    Private Sub mFrmKT1003_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When gblnInFlag is set, the connection already held in gcnnMate is kept as is; otherwise
        ' the settings file under Data is read first and its connection taken, and mblnDBOpen is
        ' set only on this path.
        If Not gblnInFlag Then
            gobjCommDB.pfc初期設定(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "KT1003_INI.xml"))
            gcnnMate = gobjCommDB.mcnnMate
            mblnDBOpen = True
        End If
        ' The shared command gets its connection before any query, because Fnc売上_MakeSQL only adds
        ' parameters to gcmdMate and relies on this assignment.
        gcmdMate.Connection = gcnnMate

        With gobjCommDB.Xml初期設定
            ' CInt and CLng need numeric text, so an empty or non-numeric setting throws here;
            ' only CSV_WRITE_Last goes through Val, which turns such text into 0 instead.
            gintIni会社 = CInt(.Xml会社)
            gintIni店舗 = CInt(.Xml店舗)
            gintIni端末 = CInt(.Xml端末)
            glngIni担当者 = CLng(.Xml担当者)
            gintIni担当Level = CInt(.Xml担当Level)
            gintIni処理店舗 = CInt(.Xml処理店舗)
            gstrIniCSV_WRITE_PATH = .XmlCSV_WRITE_PATH
            gstrIniCSV_WRITE_PATHLast = .XmlCSV_WRITE_PATHLast
            gintIniCSV_WRITE_Last = CInt(Val(.XmlCSV_WRITE_Last))
            gstrIniLOG_PATH = .XmlLOG_PATH
        End With

        ' 画面定義
        mstrXml画面定義_File = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", gstrPGMID & ".xml")
        ' The screen definition file is named after gstrPGMID, and it must be deserialized into
        ' mXml画面定義 before subXml_to_項目Data, which reads every item from it.
        serializer = New XmlSerializer(GetType(XmlData))
        Using sr As New StreamReader(mstrXml画面定義_File)
            mXml画面定義 = serializer.Deserialize(sr)
        End Using
        Call subXml_to_項目Data()
        ' The six free-category names come from consecutive item rows, so C_自由区分1 through C_自由区分1
        ' + 5 must hold the six free-category items in order.
        For intI As Integer = 0 To 5
            gstrFreeCodeName(intI) = gudt項目Data(C_自由区分1 + intI).mstrName
        Next

        ' Order matters here: subMaster_Set reads the mintHome of the rank, trade-area and list
        ' rows filled by the definition, and subTextBox_Set writes initial values only for rows
        ' the definition flags.
        Call subMaster_Set()
        Call sub画面項目セット処理()
        Call subTextBox_Set()
        mudt抽出条件 = 抽出条件.初期値()
        ' Calling the handler directly with Nothing sets gint処理 from the radio buttons' starting
        ' state without waiting for a user change.
        Call rbn対象範囲_CheckedChanged(Nothing, Nothing)

        ' ヘッダー
        CntHP.mcntHP_NAME(1) = gstrPGMID
        CntHP.mcntHP_NAME(2) = gHeaderTitle
        CntHP.mcntHP_NAME(3) = Format(gintIni会社, "0")
        CntHP.mcntHP_NAME(4) = fncKaisya_Nm_Get()
        CntHP.mcntHP_NAME(5) = Format(gintIni店舗, "0")
        CntHP.mcntHP_NAME(6) = fncTenpo_Nm_Get(gintIni店舗)
        CntHP.mcntHP_NAME(7) = Format(gintIni端末, "0")
        CntHP.mcntHP_NAME(8) = Format(glngIni担当者, "0")
        CntHP.mcntHP_NAME(10) = Format(Now, "yyyy/MM/dd")
        ' subTANTO_Get reads header slot 8 back, so it must follow the slot assignments above;
        ' True makes it redraw the header after filling slot 9.
        Call subTANTO_Get(True)

        ' ファンクションキー
        For Each intKey As Integer In New Integer() {F終了, F確定, F出力, F検索, F実行, F担当}
            gFkey(intKey) = True
        Next
        Call subFkey_Function()

    End Sub

    Private Function fncKaisya_Nm_Get() As String
        ' Convert.ToString turns a missing row (Nothing) or DBNull into an empty string, so an
        ' unknown company code shows a blank name rather than throwing.
        Dim cmd As New OracleClient.OracleCommand("SELECT NM FROM KAISYA WHERE CD = :CD", gcnnMate)
        cmd.Parameters.AddWithValue("CD", gintIni会社)
        Return Convert.ToString(cmd.ExecuteScalar())
    End Function

#End Region

#Region "マスタ"

    ''' <summary>Reads the masters the definition's rows use and fills each row's dropdowns in table order.</summary>
    Private Sub subMaster_Set()
        gdtbTenpo = fncMaster_Get(gobjTenpo)
        gdtbTanto = fncMaster_Get(gobjTanto)
        gdtbBumon = fncMaster_Get(gobjBumon)
        gdtbMaker = fncMaster_Get(gobjMaker)
        gdtbZipMF = fncMaster_Get(gobjZipmf)
        ' Rows of the SName master are selected by sub-kind: zone, area and the free categories
        ' use fixed constants, rank, trade area and list use the mintHome value from the
        ' definition, and gdtbSykgy uses the literal 99.
        gdtbZone = fncMaster_Get(gobjSName, C_SUB_ゾーン)
        gdtbChiku = fncMaster_Get(gobjSName, C_SUB_地区)
        gdtbRank = fncMaster_Get(gobjSName, gudt項目Data(C_ランク).mintHome)
        gdtbSyoken = fncMaster_Get(gobjSName, gudt項目Data(C_商圏).mintHome)
        gdtbLstNm = fncMaster_Get(gobjSName, gudt項目Data(C_抽出リスト).mintHome)
        gdtbSykgy = fncMaster_Get(gobjSName, 99)
        gdtbFree1 = fncMaster_Get(gobjSName, C_SUB_自由区分1)
        gdtbFree2 = fncMaster_Get(gobjSName, C_SUB_自由区分2)
        gdtbFree3 = fncMaster_Get(gobjSName, C_SUB_自由区分3)
        gdtbFree4 = fncMaster_Get(gobjSName, C_SUB_自由区分4)
        gdtbFree5 = fncMaster_Get(gobjSName, C_SUB_自由区分5)
        gdtbFree6 = fncMaster_Get(gobjSName, C_SUB_自由区分6)
        ' The product and part-number objects get only the connection here; no table is read for
        ' them.
        gobjSyohn.mcnnMate = gcnnMate
        gobjHINBAN.mcnnMate = gcnnMate

        ' One store master fills five combos, so every store dropdown lists the same codes in the
        ' same order.
        subCombo_Set(gdtbTenpo, cbo加入店舗F, cbo加入店舗T, cbo売上店舗F, cbo売上店舗T, cbo発行店舗)
        subCombo_Set(gdtbTanto, cbo担当者F, cbo担当者T)
        subCombo_Set(gdtbChiku, cbo地区F, cbo地区T)
        subCombo_Set(gdtbBumon, cbo売上部門F, cbo売上部門T)
        subCombo_Set(gdtbMaker, cbo売上メーカーF, cbo売上メーカーT)
        subCombo_Set(gdtbZone, cbo売上ゾーンF, cbo売上ゾーンT)
        subCombo_Set(gdtbFree1, cbo自由区分1F, cbo自由区分1T)
        subCombo_Set(gdtbFree2, cbo自由区分2F, cbo自由区分2T)
        subCombo_Set(gdtbFree3, cbo自由区分3F, cbo自由区分3T)
        subCombo_Set(gdtbFree4, cbo自由区分4F, cbo自由区分4T)
        subCombo_Set(gdtbFree5, cbo自由区分5F, cbo自由区分5T)
        subCombo_Set(gdtbFree6, cbo自由区分6F, cbo自由区分6T)
    End Sub

    ''' <summary>
    ''' Each master object gets the current connection before reading, and intSKBN defaults to 0 for
    ''' masters called without a sub-kind.
    ''' </summary>
    Private Function fncMaster_Get(ByVal objMaster As clsMASTER.mclsMaster, Optional ByVal intSKBN As Integer = 0) As DataTable
        objMaster.mcnnMate = gcnnMate
        Return objMaster.fncDataTable_Get(gintIni会社, intSKBN)
    End Function

    Private Sub subCombo_Set(ByVal dtbMaster As DataTable, ByVal ParamArray cboList() As ComboBox)
        For Each cbo As ComboBox In cboList
            cbo.Items.Clear()
            For Each drow As DataRow In dtbMaster.Rows
                ' Each entry is the code, a space, then the name, so code 12 appears as "12 "
                ' followed by its name.
                cbo.Items.Add(drow("CD").ToString & " " & drow("NM").ToString)
            Next
        Next
    End Sub

    ''' <summary>The name of code lngCd in a master table, Nothing when it has none.</summary>
    Private Function fncMaster_Nm_Get(ByVal dtbMaster As DataTable, ByVal lngCd As Long) As String
        ' Rows.Find searches by the table's primary key and throws if the table has none defined.
        Dim drow As DataRow = dtbMaster.Rows.Find(lngCd)
        If drow Is Nothing Then Return Nothing
        Return drow("NM").ToString
    End Function

    Public Function fncTenpo_Nm_Get(ByVal intCd As Integer) As String
        Return fncMaster_Nm_Get(gdtbTenpo, intCd)
    End Function

    Public Function fncZone_Nm_Get(ByVal intCd As Integer) As String
        ' A zone name is given only while the zone row is shown (flag 1); otherwise Nothing comes
        ' back even for a valid code.
        If gudt項目Data(C_売上ゾーン).mintFlag <> 1 Then Return Nothing
        Return fncMaster_Nm_Get(gdtbZone, intCd)
    End Function

    ''' <summary>The staff code in the header gets its name from the staff master; glngIni担当者 follows.</summary>
    Private Sub subTANTO_Get(ByVal blnDisp As Boolean)
        ' Val reads leading digits only, so an empty or non-numeric header entry gives 0, and slot
        ' 9 then gets Nothing unless the staff master has code 0.
        glngIni担当者 = CLng(Val(CntHP.mcntHP_NAME(8)))
        CntHP.mcntHP_NAME(9) = fncMaster_Nm_Get(gdtbTanto, glngIni担当者)
        If blnDisp Then CntHP.cntsubHP_Disp()
    End Sub

#End Region

#Region "項目"

    ''' <summary>gcntTextBox(Tag) holds each text box by its F/T position; shown rows get their initial values.</summary>
    Private Sub subTextBox_Set()
        ' The stack walk reaches controls nested in panels and group boxes at any depth,
        ' registering only NnsTextBox controls whose Tag is numeric, at the index given by that
        ' Tag.
        Dim stkCtl As New Stack(Of Control)(New Control() {Me})
        Do While stkCtl.Count > 0
            For Each ctl As Control In stkCtl.Pop().Controls
                stkCtl.Push(ctl)
                If TypeOf ctl Is NnsTextBox.NnsTextBox AndAlso IsNumeric(ctl.Tag) Then gcntTextBox(CInt(ctl.Tag)) = ctl
            Next
        Loop
        ' Row i owns box 2i-1 as From and box 2i as To; row 5, for example, uses boxes 9 and 10.
        For intI As Integer = 1 To gintMax項目 \ 2
            With gudt項目Data(intI)
                If .mintFlag <> 0 AndAlso gcntTextBox(intI * 2 - 1) IsNot Nothing Then
                    ' The part-number row keeps its initial values as text, while the others are
                    ' formatted with "#0", so 0 shows as "0" and 1200 as "1200".
                    gcntTextBox(intI * 2 - 1).Text = If(intI = C_売上品番, .mstrInitFrom, Format(.mlngInitFrom, "#0"))
                    If gcntTextBox(intI * 2) IsNot Nothing Then gcntTextBox(intI * 2).Text = If(intI = C_売上品番, .mstrInitTo, Format(.mlngInitTo, "#0"))
                End If
            End With
        Next
    End Sub

    ''' <summary>The focused control's Tag gives its item; the lookup (or calendar) of that item opens.</summary>
    Private Sub subタグ処理()
        ' Without a focused control carrying a numeric Tag, the search key does nothing.
        If Me.ActiveControl Is Nothing OrElse Not IsNumeric(Me.ActiveControl.Tag) Then Exit Sub
        mintTag = Me.ActiveControl.Tag
        mTxtBox = gcntTextBox(mintTag)
        ' (Tag + 1) \ 2 maps both boxes of a row to the same row; tags 9 and 10 both give row 5.
        Call subHome_Key_Down((mintTag + 1) \ 2)
    End Sub

    ''' <summary>A calendar at the C_Calendar* position for the date field in mTxtBox; the picked date goes into it.</summary>
    Private Sub subCalender_Syori()
        ' mTxtBox is set only by subタグ処理, so the calendar cannot open before a lookup has run.
        If mTxtBox Is Nothing Then Exit Sub
        Dim calPick As New MonthCalendar
        Dim txtDate As NnsTextBox.NnsTextBox = mTxtBox
        calPick.MaxSelectionCount = 1
        ' An odd Tag means a From box and picks the From X position; the top is the point just
        ' below the text box, converted to form coordinates.
        calPick.SetBounds(If(mintTag Mod 2 = 1, C_CalendarX_From, C_CalendarX_To), _
                          Me.PointToClient(txtDate.PointToScreen(New Point(0, txtDate.Height))).Y, C_CalendarWidth, C_CalendarHeight)
        ' Picking a date writes it as yyyy/MM/dd, removes the calendar and returns focus to the
        ' date box.
        AddHandler calPick.DateSelected, Sub(s As Object, ev As DateRangeEventArgs)
                                             txtDate.Text = Format(ev.Start, "yyyy/MM/dd")
                                             Me.Controls.Remove(calPick)
                                             txtDate.Focus()
                                         End Sub
        ' Leaving the calendar also removes it, so one abandoned by clicking elsewhere does not
        ' stay on the form.
        AddHandler calPick.Leave, Sub() Me.Controls.Remove(calPick)
        Me.Controls.Add(calPick)
        calPick.BringToFront()
        calPick.Focus()
    End Sub

    ''' <summary>The selection-button layout (flag 10 or 11): caption, From and To with their names, and the button.</summary>
    Private Sub sub画面項目セット選択_SUb(ByVal i As Integer, ByVal lblNm As Label, ByVal txtF As TextBox, ByVal lblKara As Label, _
                                     ByVal txtT As TextBox, ByVal lblF As Label, ByVal lblT As Label, ByVal btnSel As Button)
        With gudt項目Data(i)
            lblNm.Text = .mstrName
            lblNm.SetBounds(.mintPosX, .mintPosY, lblNm.Width, lblNm.Height)
            txtF.SetBounds(.mintPosX + C_Left_A, .mintPosY, txtF.Width, txtF.Height)
            lblKara.SetBounds(.mintPosX + C_Left_C, .mintPosY, lblKara.Width, lblKara.Height)
            txtT.SetBounds(.mintPosX + C_Left_D, .mintPosY, txtT.Width, txtT.Height)
            ' The button sits 8 pixels past the original combo width and 2 pixels higher, to line
            ' up with the text boxes.
            btnSel.SetBounds(.mintPosX + C_Left_E + C_ComboBoxWidth_Org + 8, .mintPosY - 2, btnSel.Width, btnSel.Height)
            lblF.SetBounds(.mintPosX + C_Left_A, .mintPosY + C_Top_A, lblF.Width, lblF.Height)
            lblT.SetBounds(.mintPosX + C_Left_D, .mintPosY + C_Top_A, lblT.Width, lblT.Height)
            btnSel.Text = .mstrName
        End With
        ' The name labels are cleared on every layout so names from an earlier selection do not
        ' remain.
        lblF.Text = vbNullString
        lblT.Text = vbNullString
        For Each ctl As Control In New Control() {lblNm, txtF, lblKara, txtT, lblF, lblT, btnSel}
            ctl.Visible = True
        Next
    End Sub

    Private Sub sub画面項目セット売上店舗_SUb()
        sub画面項目セット選択_SUb(C_売上店舗, lbl売上店舗, txt売上店舗F, lbl売上店舗から, txt売上店舗T, lbl売上店舗F, lbl売上店舗T, btn売上店舗)
    End Sub

    Private Sub sub画面項目セット部門_SUb()
        sub画面項目セット選択_SUb(C_売上部門, lbl売上部門, txt売上部門F, lbl売上部門から, txt売上部門T, lbl売上部門F, lbl売上部門T, btn売上部門)
    End Sub

    Private Sub sub画面項目セットメーカー_SUb()
        sub画面項目セット選択_SUb(C_売上メーカー, lbl売上メーカー, txt売上メーカーF, lbl売上メーカーから, txt売上メーカーT, lbl売上メーカーF, lbl売上メーカーT, btn売上メーカー)
    End Sub

    ''' <summary>The selection buttons: the chosen code goes into the row's From and To and their names.</summary>
    Private Sub btn売上選択_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn売上店舗.Click, btn売上部門.Click, btn売上メーカー.Click
        ' The store selector and its controls are the default; the sender switches them to the
        ' department or maker set.
        Dim frmSel As frmMASTER_GET.mfrmMASTER_GET = gFrm売上店舗選択
        Dim txtF As TextBox = txt売上店舗F, txtT As TextBox = txt売上店舗T, lblF As Label = lbl売上店舗F, lblT As Label = lbl売上店舗T
        If sender Is btn売上部門 Then
            frmSel = gFrm部門選択 : txtF = txt売上部門F : txtT = txt売上部門T : lblF = lbl売上部門F : lblT = lbl売上部門T
        ElseIf sender Is btn売上メーカー Then
            frmSel = gFrmメーカー選択 : txtF = txt売上メーカーF : txtT = txt売上メーカーT : lblF = lbl売上メーカーF : lblT = lbl売上メーカーT
        End If
        frmSel.mobjCmn = gobjCommDB
        frmSel.mcnnMate = gcnnMate
        frmSel.mintInKaisya = gintIni会社
        frmSel.ShowDialog()
        ' Only a confirmed selection changes the screen; the one code goes into both From and To,
        ' so choosing 15 gives a range of 15 to 15.
        If frmSel.mblnOutFlag Then
            txtF.Text = Format(frmSel.mlngOutCD, "#0")
            txtT.Text = txtF.Text
            lblF.Text = frmSel.mstrOutNM.Trim()
            lblT.Text = lblF.Text
        End If
    End Sub

#End Region

#Region "ファンクションキー"

    ''' <summary>Shows each key of the panel enabled or not from gFkey.</summary>
    Private Sub subFkey_Function()
        ' Captions are indexed by key number 1 to 12; index 0 is unused, and keys with no caption
        ' show blank.
        Dim strCaption() As String = {"", "終了", "確定", "", "", "", "", "", "", "出力", "", "検索", "実行"}
        For intKey As Integer = 1 To 12
            CntFP.cntsubFP_Key(intKey, strCaption(intKey), gFkey(intKey))
        Next
    End Sub

    Private Sub mFrmKT1003_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        ' F1 to F24 map to key numbers 1 to 24, so F9 gives 9; Shift with the exit key is
        ' redirected to the staff key.
        If e.KeyCode < Keys.F1 OrElse e.KeyCode > Keys.F24 Then Exit Sub
        Dim intKey As Integer = e.KeyCode - Keys.F1 + 1
        If e.Shift AndAlso intKey = F終了 Then intKey = F担当
        ' Marking the key handled keeps it from being processed further once it is routed here.
        e.Handled = True
        Call subFkey_Exec(intKey)
    End Sub

    Private Sub CntFP_FkeyClick(ByVal intKey As Integer) Handles CntFP.FkeyClick
        Call subFkey_Exec(intKey)
    End Sub

    Private Sub subFkey_Exec(ByVal intKey As Integer)
        If Not gFkey(intKey) Then Exit Sub
        Select Case intKey
            Case F終了
                Me.Close()
            Case F確定
                gblnOutFlag = True
                Me.Close()
            Case F出力
                ' The store sales totals are set first, so ExportCsv writes data that includes
                ' them.
                Call sub店舗売上集計_Set()
                Call ExportCsv()
            Case F検索
                Call subタグ処理()
            Case F実行
                Call Sub検索実行処理()
            Case F担当
                ' The staff key passes 0 instead of a row number derived from a Tag.
                Call subHome_Key_Down(0)
        End Select
    End Sub

    Private Sub rbn対象範囲_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rbn全対象.CheckedChanged, rbn顧客のみ.CheckedChanged, rbn売上のみ.CheckedChanged
        ' If neither single-target button is checked, processing covers both customers and sales.
        If rbn顧客のみ.Checked Then
            gint処理 = EM_PROG_MODE.e顧客
        ElseIf rbn売上のみ.Checked Then
            gint処理 = EM_PROG_MODE.e売上
        Else
            gint処理 = EM_PROG_MODE.e顧客売上
        End If
    End Sub

#End Region

End Class
