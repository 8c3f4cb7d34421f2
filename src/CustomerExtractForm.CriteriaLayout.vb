' Lays out the customer extraction criteria controls from layout tables held in shared arrays that
' must be filled before this code runs: gudt項目Data drives the text-field rows, gudtラジオボックス項目Data
' drives the target-range radio group, and the title entry feeds gHeaderTitle. A single routine
' walks the first half of the item table and matches each index against the criterion constants.
' For each enabled row it copies the caption, tab order, input length, coordinates and visibility
' onto that row's controls. Each row is placed from its own X and Y plus the shared offsets
' C_Left_A to C_Left_E and C_Top_A, so all rows line up in the same columns. Apart from a few
' buttons and the rank note labels, the code only turns controls on, so controls of rows that are
' not enabled keep whatever visibility they already had.
Option Explicit On

Imports clsCommDB
Imports NnsTextBox

Partial Public Class CustomerExtractForm
    Inherits Form

#Region "項目画面セット処理"

    ''' <summary>
    ''' Applies the layout tables to the form in a fixed order: first the title, then every
    ''' criterion row in the loop, then the radio group. It returns nothing and catches nothing. A
    ''' constant that points past the end of an array, or a table value a control property cannot
    ''' accept, surfaces as an exception from the array access or the property setter, and the steps
    ''' that come after it do not run.
    ''' </summary>
    Private Sub sub画面項目セット処理()

        '===============================================================================
        '   機能：週間顧客情報観変換マスタの情報を取ってくる(画面項目関連)
        '   引数：無し
        '   戻値：無し

        Dim i As Integer
        ' j first holds the start index of the row loop. Later it is reused to hold whichever
        ' check-box or radio table index is being read.
        Dim j As Integer
        ' Upper bound of the row loop, taken as half of gintMax項目.
        Dim lngWk As Integer

        ' The title comes from the memo column of the title entry. RTrim removes trailing spaces
        ' only, so any leading spaces in the stored memo stay in gHeaderTitle.
        gHeaderTitle = RTrim(gudt項目Data(C_タイトル).mstrMemo1)

        '------------------------------------------------------------------
        '画面項目をセット

        lngWk = gintMax項目 / 2

        ' The preceding division uses /, which yields a Double. Storing that in the Integer lngWk
        ' rounds half to even: gintMax項目 = 7 gives 3.5 and then 4, 5 gives 2.5 and then 2, and 1
        ' gives 0.5 and then 0. When the result is 0 the loop below never runs and no row is laid
        ' out.
        j = 1
        ' Only indices 1 through lngWk are examined. Index 0, and any entry above half the table
        ' count, is never laid out here even when its flag is set.
        For i = j To lngWk
            ' Each index runs at most one Case, and VB takes the first Case whose constant
            ' matches. If two criterion constants shared a value, the later Case would never run
            ' for that index.
            Select Case i
                ' In the 郵便番号 row both dropdowns are positioned, but none of them is made visible
                ' here. Only the caption, the from box, the from note label and, for a range, the
                ' から label and the to box are switched on.
                Case C_郵便番号
                    ' mintFlag = 1 is the only value that makes this row do anything. For any
                    ' other value none of its controls are touched, so their text, position and
                    ' visibility stay as they were.
                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl郵便番号.Text = gudt項目Data(i).mstrName
                        ' Tab order gives each row an adjacent odd/even pair: mintIndex 3 yields
                        ' TabIndex 5 for the from box and 6 for the to box, so from precedes to
                        ' and rows follow mintIndex order. mintIndex must be at least 1, because 0
                        ' yields -1 and the TabIndex setter rejects negative values with an
                        ' exception.
                        txt郵便番号F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        ' Both boxes get the same stop setting. If mintTabStop is numeric, 0
                        ' converts to False and any other value to True when it is assigned to the
                        ' Boolean property.
                        txt郵便番号F.TabStop = gudt項目Data(i).mintTabStop
                        txt郵便番号T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt郵便番号T.TabStop = gudt項目Data(i).mintTabStop
                        ' A single length value limits both boxes. It is fed both to the custom
                        ' byte limit and to the standard character MaxLength, and MaxLength throws
                        ' on a negative value.
                        txt郵便番号F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt郵便番号T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt郵便番号F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt郵便番号T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        ' Every control of the row takes mintPosY as its Top, so the caption,
                        ' boxes, dropdowns and から label sit on one line.
                        lbl郵便番号.Top = gudt項目Data(i).mintPosY
                        txt郵便番号F.Top = gudt項目Data(i).mintPosY
                        cbo郵便番号F.Top = gudt項目Data(i).mintPosY
                        lbl郵便番号から.Top = gudt項目Data(i).mintPosY
                        txt郵便番号T.Top = gudt項目Data(i).mintPosY
                        cbo郵便番号T.Top = gudt項目Data(i).mintPosY

                        ' The caption sits at mintPosX and the other controls sit at fixed offsets
                        ' from it. With mintPosX = 100, the from box is at 100 + C_Left_A and the
                        ' to box at 100 + C_Left_D. These are the same columns every other row
                        ' uses.
                        lbl郵便番号.Left = gudt項目Data(i).mintPosX
                        txt郵便番号F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo郵便番号F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl郵便番号から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt郵便番号T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo郵便番号T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels sit C_Top_A below the row. Because they reuse the left
                        ' offsets of the boxes, the from note lies under the from box and the to
                        ' note under the to box.
                        lbl郵便番号F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl郵便番号T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl郵便番号F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl郵便番号T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        ' Both note labels are emptied on every call, so text left by an earlier
                        ' run is gone until something fills them again.
                        lbl郵便番号F.Text = vbNullString
                        lbl郵便番号T.Text = vbNullString


                        lbl郵便番号.Visible = True
                        txt郵便番号F.Visible = True
                        lbl郵便番号F.Visible = True
                        ' mintNoteFlag values 1 and 2 leave the note labels as set above. Any
                        ' other value, for example 0, also shows lbl郵便番号T when the row is a range.
                        ' With NoteFlag 0 and mintToTxtFlag 1 both note labels are visible. With
                        ' NoteFlag 1 and the same to flag only the from note is switched on, and
                        ' the to note keeps its prior visibility.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else

                                lbl郵便番号F.Visible = True

                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl郵便番号T.Visible = True
                                End If
                            End If
                        End If

                        ' mintToTxtFlag = 1 makes the row a range with a visible から label and to
                        ' box. Any other value leaves both with their prior visibility, while
                        ' their tab index, length and position are still set above.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl郵便番号から.Visible = True
                            txt郵便番号T.Visible = True
                        End If

                    End If

                ' The 加入店舗 row lays out dropdowns and note labels on both sides. The from side is
                ' always shown. The whole to side, including its dropdown and note label, depends
                ' only on mintToTxtFlag, and mintNoteFlag is never read.
                Case C_加入店舗 '加入コード

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl加入店舗.Text = gudt項目Data(i).mstrName
                        ' Same odd/even tab scheme as the 郵便番号 row. Two rows configured with the
                        ' same mintIndex would get identical TabIndex values, and the form would
                        ' then order them itself.
                        txt加入店舗F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt加入店舗F.TabStop = gudt項目Data(i).mintTabStop
                        txt加入店舗T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt加入店舗T.TabStop = gudt項目Data(i).mintTabStop
                        ' As in every row, the byte limit and MaxLength receive the same number,
                        ' so a change to mintNoteMaxByte semantics affects both limits at once.
                        txt加入店舗F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt加入店舗F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt加入店舗T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt加入店舗T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        ' The row height comes from mintPosY alone. Moving a row means changing
                        ' its table entry, because no offset is applied to the caption or the
                        ' boxes vertically.
                        lbl加入店舗.Top = gudt項目Data(i).mintPosY
                        txt加入店舗F.Top = gudt項目Data(i).mintPosY
                        cbo加入店舗F.Top = gudt項目Data(i).mintPosY
                        lbl加入店舗から.Top = gudt項目Data(i).mintPosY
                        txt加入店舗T.Top = gudt項目Data(i).mintPosY
                        cbo加入店舗T.Top = gudt項目Data(i).mintPosY

                        lbl加入店舗.Left = gudt項目Data(i).mintPosX
                        txt加入店舗F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo加入店舗F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl加入店舗から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt加入店舗T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo加入店舗T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note label positions mirror the 郵便番号 row: C_Top_A below the row,
                        ' under the from and to boxes.
                        lbl加入店舗F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl加入店舗T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl加入店舗F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl加入店舗T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        ' Both descriptions are cleared before the row is shown, so it starts with
                        ' empty note text.
                        lbl加入店舗F.Text = vbNullString
                        lbl加入店舗T.Text = vbNullString

                        ' The from dropdown and from note label are shown unconditionally for this
                        ' row, unlike the postal-code row, which leaves its dropdowns alone.
                        lbl加入店舗.Visible = True
                        txt加入店舗F.Visible = True
                        cbo加入店舗F.Visible = True
                        lbl加入店舗F.Visible = True
                        ' A range row always shows both note labels here, whatever mintNoteFlag
                        ' holds, because the to note depends only on mintToTxtFlag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl加入店舗から.Visible = True
                            txt加入店舗T.Visible = True
                            cbo加入店舗T.Visible = True
                            lbl加入店舗T.Visible = True
                        End If

                    End If

                ' The 担当者 row follows the 加入店舗 pattern exactly: dropdowns and note labels on both
                ' sides, with the to side gated only by mintToTxtFlag.
                Case C_担当者

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl担当者.Text = gudt項目Data(i).mstrName
                        ' mintIndex 1 gives this row's boxes TabIndex 1 and 2. The same formula is
                        ' used for every row, so the relative tab order of all criteria is decided
                        ' by the table.
                        txt担当者F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt担当者F.TabStop = gudt項目Data(i).mintTabStop
                        txt担当者T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt担当者T.TabStop = gudt項目Data(i).mintTabStop
                        txt担当者F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt担当者F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt担当者T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt担当者T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        ' Six controls share the row's Y: the caption, both boxes, both dropdowns
                        ' and the から label. The note labels are placed separately below.
                        lbl担当者.Top = gudt項目Data(i).mintPosY
                        txt担当者F.Top = gudt項目Data(i).mintPosY
                        cbo担当者F.Top = gudt項目Data(i).mintPosY
                        lbl担当者から.Top = gudt項目Data(i).mintPosY
                        txt担当者T.Top = gudt項目Data(i).mintPosY
                        cbo担当者T.Top = gudt項目Data(i).mintPosY

                        lbl担当者.Left = gudt項目Data(i).mintPosX
                        txt担当者F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo担当者F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl担当者から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt担当者T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo担当者T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        lbl担当者F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl担当者T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl担当者F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl担当者T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl担当者F.Text = vbNullString
                        lbl担当者T.Text = vbNullString

                        lbl担当者.Visible = True
                        txt担当者F.Visible = True
                        cbo担当者F.Visible = True
                        lbl担当者F.Visible = True
                        ' When the row is not a range, the から label, to box, to dropdown and to
                        ' note label all keep their previous visibility.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl担当者から.Visible = True
                            txt担当者T.Visible = True
                            cbo担当者T.Visible = True
                            lbl担当者T.Visible = True
                        End If

                    End If

                ' The 地区 row uses the same layout and visibility rules as 加入店舗 and 担当者.
                Case C_地区

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl地区.Text = gudt項目Data(i).mstrName
                        ' Odd slot for the from box and even slot for the to box. With mintIndex 5
                        ' that is 9 and 10.
                        txt地区F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt地区F.TabStop = gudt項目Data(i).mintTabStop
                        txt地区T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt地区T.TabStop = gudt項目Data(i).mintTabStop
                        txt地区F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt地区F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt地区T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt地区T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl地区.Top = gudt項目Data(i).mintPosY
                        txt地区F.Top = gudt項目Data(i).mintPosY
                        cbo地区F.Top = gudt項目Data(i).mintPosY
                        lbl地区から.Top = gudt項目Data(i).mintPosY
                        txt地区T.Top = gudt項目Data(i).mintPosY
                        cbo地区T.Top = gudt項目Data(i).mintPosY

                        lbl地区.Left = gudt項目Data(i).mintPosX
                        txt地区F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo地区F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl地区から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt地区T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo地区T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels go C_Top_A below the row, aligned with the from and to
                        ' boxes.
                        lbl地区F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl地区T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl地区F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl地区T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl地区F.Text = vbNullString
                        lbl地区T.Text = vbNullString

                        lbl地区.Visible = True
                        txt地区F.Visible = True
                        cbo地区F.Visible = True
                        lbl地区F.Visible = True
                        ' As with 担当者, the range flag alone reveals the to-side controls and the
                        ' to note label.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl地区から.Visible = True
                            txt地区T.Visible = True
                            cbo地区T.Visible = True
                            lbl地区T.Visible = True
                        End If

                    End If

                ' The ランク row has no dropdowns. Its note labels lblランクF and lblランクT are neither
                ' positioned nor cleared here, and the only thing done to them is hiding both when
                ' mintNoteFlag is 1.
                Case C_ランク

                    If gudt項目Data(i).mintFlag = 1 Then

                        lblランク.Text = gudt項目Data(i).mstrName
                        txtランクF.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txtランクF.TabStop = gudt項目Data(i).mintTabStop
                        txtランクT.TabIndex = gudt項目Data(i).mintIndex * 2
                        txtランクT.TabStop = gudt項目Data(i).mintTabStop
                        txtランクF.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txtランクT.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txtランクF.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txtランクT.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        ' Only four controls take the row's Y here, because this row has no
                        ' dropdowns.
                        lblランク.Top = gudt項目Data(i).mintPosY
                        txtランクF.Top = gudt項目Data(i).mintPosY
                        lblランクから.Top = gudt項目Data(i).mintPosY
                        txtランクT.Top = gudt項目Data(i).mintPosY

                        ' The から label and the to box use C_Left_C and C_Left_D like the other
                        ' rows, so a row without dropdowns still lines up with its neighbours.
                        lblランク.Left = gudt項目Data(i).mintPosX
                        txtランクF.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lblランクから.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txtランクT.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lblランク.Visible = True
                        txtランクF.Visible = True
                        ' Range rows reveal the から label and the to box. Single-value rows leave
                        ' them as they were.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lblランクから.Visible = True
                            txtランクT.Visible = True
                        End If
                        ' Only mintNoteFlag = 1 has an effect here: it hides both rank note
                        ' labels. For any other value they keep their prior visibility.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then 'ラベルがない
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                                lblランクF.Visible = False
                                lblランクT.Visible = False
                            Else
                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                End If
                            End If
                        End If
                    End If

                ' The 商圏 row is a plain range of two text boxes and a から label, with no dropdowns
                ' and no note labels.
                Case C_商圏

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl商圏.Text = gudt項目Data(i).mstrName
                        ' The usual tab pair: mintIndex 2 gives TabIndex 3 for the from box and 4
                        ' for the to box.
                        txt商圏F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt商圏F.TabStop = gudt項目Data(i).mintTabStop
                        txt商圏T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt商圏T.TabStop = gudt項目Data(i).mintTabStop
                        txt商圏F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt商圏F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt商圏T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt商圏T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl商圏.Top = gudt項目Data(i).mintPosY
                        txt商圏F.Top = gudt項目Data(i).mintPosY
                        lbl商圏から.Top = gudt項目Data(i).mintPosY
                        txt商圏T.Top = gudt項目Data(i).mintPosY

                        ' The caption sits at mintPosX and the boxes at the shared column offsets.
                        lbl商圏.Left = gudt項目Data(i).mintPosX
                        txt商圏F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl商圏から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt商圏T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl商圏.Visible = True
                        txt商圏F.Visible = True
                        ' The to side appears only for a range row.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl商圏から.Visible = True
                            txt商圏T.Visible = True
                        End If

                    End If

                ' The 抽出リスト row has the same plain range layout as 商圏.
                Case C_抽出リスト

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl抽出リスト.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex as in every other row.
                        txt抽出リストF.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt抽出リストF.TabStop = gudt項目Data(i).mintTabStop
                        txt抽出リストT.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt抽出リストT.TabStop = gudt項目Data(i).mintTabStop
                        txt抽出リストF.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt抽出リストT.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt抽出リストF.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt抽出リストT.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        ' All four controls sit on the row's Y. No note labels are placed for this
                        ' row.
                        lbl抽出リスト.Top = gudt項目Data(i).mintPosY
                        txt抽出リストF.Top = gudt項目Data(i).mintPosY
                        lbl抽出リストから.Top = gudt項目Data(i).mintPosY
                        txt抽出リストT.Top = gudt項目Data(i).mintPosY

                        lbl抽出リスト.Left = gudt項目Data(i).mintPosX
                        txt抽出リストF.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl抽出リストから.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt抽出リストT.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl抽出リスト.Visible = True
                        txt抽出リストF.Visible = True
                        ' When mintToTxtFlag is not 1 the から label and the to box keep their
                        ' earlier visibility.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl抽出リストから.Visible = True
                            txt抽出リストT.Visible = True
                        End If

                    End If

                ' The 誕生月 row is another plain range row with no dropdowns and no note labels.
                Case C_誕生月

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl誕生月.Text = gudt項目Data(i).mstrName
                        ' With mintIndex 6 the from box gets TabIndex 11 and the to box 12.
                        txt誕生月F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt誕生月F.TabStop = gudt項目Data(i).mintTabStop
                        txt誕生月T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt誕生月T.TabStop = gudt項目Data(i).mintTabStop
                        txt誕生月F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt誕生月T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt誕生月F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt誕生月T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl誕生月.Top = gudt項目Data(i).mintPosY
                        txt誕生月F.Top = gudt項目Data(i).mintPosY
                        lbl誕生月から.Top = gudt項目Data(i).mintPosY
                        txt誕生月T.Top = gudt項目Data(i).mintPosY

                        ' The horizontal layout follows the shared offsets, so this row aligns
                        ' with the rows above and below it.
                        lbl誕生月.Left = gudt項目Data(i).mintPosX
                        txt誕生月F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl誕生月から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt誕生月T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl誕生月.Visible = True
                        txt誕生月F.Visible = True
                        ' The to side is revealed only when the row is configured as a range.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl誕生月から.Visible = True
                            txt誕生月T.Visible = True
                        End If

                    End If

                ' The 性別 row adds a single note label, lbl性別Note, placed under the from box. It
                ' shows mstrNoteContents only when mintNoteFlag is 1.
                Case C_性別

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl性別.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex as in the other rows.
                        txt性別F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt性別F.TabStop = gudt項目Data(i).mintTabStop
                        txt性別T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt性別T.TabStop = gudt項目Data(i).mintTabStop
                        txt性別F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt性別T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt性別F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt性別T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl性別.Top = gudt項目Data(i).mintPosY
                        txt性別F.Top = gudt項目Data(i).mintPosY
                        lbl性別から.Top = gudt項目Data(i).mintPosY
                        txt性別T.Top = gudt項目Data(i).mintPosY

                        lbl性別.Left = gudt項目Data(i).mintPosX
                        txt性別F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl性別から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt性別T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        ' The note label goes C_Top_A below the row at the from box's column.
                        ' Unlike the paired F/T labels of other rows, there is no to-side note.
                        lbl性別Note.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl性別Note.Left = gudt項目Data(i).mintPosX + C_Left_A
                        ' The label is cleared first. When the note flag is not 1 it then carries
                        ' no text, even if it was already visible from earlier.
                        lbl性別Note.Text = vbNullString

                        lbl性別.Visible = True
                        txt性別F.Visible = True
                        ' The range flag controls only the から label and the to box for this row.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl性別から.Visible = True
                            txt性別T.Visible = True
                        End If
                        ' mintNoteFlag 1 both reveals the note and fills it with mstrNoteContents.
                        ' A value of 0, 2 or anything else leaves it empty with its visibility
                        ' unchanged.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                                lbl性別Note.Visible = True
                                lbl性別Note.Text = gudt項目Data(i).mstrNoteContents
                            End If
                        End If

                    End If

                ' The 結婚 row follows the 性別 pattern: one note label under the from box, filled
                ' from mstrNoteContents when mintNoteFlag is 1.
                Case C_結婚

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl結婚.Text = gudt項目Data(i).mstrName
                        ' The usual odd/even tab slots come from mintIndex.
                        txt結婚F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt結婚F.TabStop = gudt項目Data(i).mintTabStop
                        txt結婚T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt結婚T.TabStop = gudt項目Data(i).mintTabStop
                        txt結婚F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt結婚T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt結婚F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt結婚T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl結婚.Top = gudt項目Data(i).mintPosY
                        txt結婚F.Top = gudt項目Data(i).mintPosY
                        lbl結婚から.Top = gudt項目Data(i).mintPosY
                        txt結婚T.Top = gudt項目Data(i).mintPosY

                        lbl結婚.Left = gudt項目Data(i).mintPosX
                        txt結婚F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl結婚から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt結婚T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        ' The note is positioned and cleared on every call, so a row whose note
                        ' flag was switched off shows no stale text.
                        lbl結婚Note.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl結婚Note.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl結婚Note.Text = vbNullString


                        lbl結婚.Visible = True
                        txt結婚F.Visible = True
                        ' The to side depends on mintToTxtFlag alone.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl結婚から.Visible = True
                            txt結婚T.Visible = True
                        End If
                        ' Only NoteFlag 1 shows and fills lbl結婚Note. For example, NoteFlag 0
                        ' leaves it blank, with whatever visibility it had.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                                lbl結婚Note.Visible = True
                                lbl結婚Note.Text = gudt項目Data(i).mstrNoteContents
                            End If
                        End If

                    End If

                ' The 職業 row is a plain range layout. Its note flag changes nothing here, and no
                ' note label is placed.
                Case C_職業

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl職業.Text = gudt項目Data(i).mstrName
                        ' Tab slots are mintIndex*2-1 and mintIndex*2, as in every row.
                        txt職業F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt職業F.TabStop = gudt項目Data(i).mintTabStop
                        txt職業T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt職業T.TabStop = gudt項目Data(i).mintTabStop
                        txt職業F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt職業T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt職業F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt職業T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl職業.Top = gudt項目Data(i).mintPosY
                        txt職業F.Top = gudt項目Data(i).mintPosY
                        lbl職業から.Top = gudt項目Data(i).mintPosY
                        txt職業T.Top = gudt項目Data(i).mintPosY

                        ' The caption and boxes follow the shared column offsets.
                        lbl職業.Left = gudt項目Data(i).mintPosX
                        txt職業F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl職業から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt職業T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl職業.Visible = True
                        txt職業F.Visible = True
                        ' The から label and the to box appear only for a range row.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl職業から.Visible = True
                            txt職業T.Visible = True
                        End If
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                End If
                            End If
                        End If

                    End If

                ' The DM発行 row uses the single-note pattern of 性別 and 結婚, with lblDM発行Note under
                ' the from box.
                Case C_DM発行

                    If gudt項目Data(i).mintFlag = 1 Then

                        lblDM発行.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex.
                        txtDM発行F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txtDM発行F.TabStop = gudt項目Data(i).mintTabStop
                        txtDM発行T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txtDM発行T.TabStop = gudt項目Data(i).mintTabStop
                        txtDM発行F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txtDM発行T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txtDM発行F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txtDM発行T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lblDM発行.Top = gudt項目Data(i).mintPosY
                        txtDM発行F.Top = gudt項目Data(i).mintPosY
                        lblDM発行から.Top = gudt項目Data(i).mintPosY
                        txtDM発行T.Top = gudt項目Data(i).mintPosY

                        lblDM発行.Left = gudt項目Data(i).mintPosX
                        txtDM発行F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lblDM発行から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txtDM発行T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        ' The note sits C_Top_A below the row at the from column and is emptied
                        ' before any decision about its contents.
                        lblDM発行Note.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lblDM発行Note.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lblDM発行Note.Text = vbNullString

                        lblDM発行.Visible = True
                        txtDM発行F.Visible = True
                        ' Range rows show the から label and the to box.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lblDM発行から.Visible = True
                            txtDM発行T.Visible = True
                        End If
                        ' The note becomes visible and takes mstrNoteContents only for
                        ' mintNoteFlag 1. Otherwise it stays empty.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                                lblDM発行Note.Visible = True
                                lblDM発行Note.Text = gudt項目Data(i).mstrNoteContents
                            End If
                        End If

                    End If

                ' The 入会日付 row has dropdowns on both sides but no note labels. The from dropdown
                ' is always shown, and the to dropdown appears together with the to box when the
                ' row is a range.
                Case C_入会日付

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl入会日付.Text = gudt項目Data(i).mstrName
                        ' The usual tab slots: mintIndex 7 gives 13 and 14.
                        txt入会日付F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt入会日付F.TabStop = gudt項目Data(i).mintTabStop
                        txt入会日付T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt入会日付T.TabStop = gudt項目Data(i).mintTabStop
                        txt入会日付F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt入会日付T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt入会日付F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt入会日付T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        ' All six row controls share mintPosY. The dropdowns use columns B and E
                        ' beside their boxes.
                        lbl入会日付.Top = gudt項目Data(i).mintPosY
                        txt入会日付F.Top = gudt項目Data(i).mintPosY
                        cbo入会日付F.Top = gudt項目Data(i).mintPosY
                        lbl入会日付から.Top = gudt項目Data(i).mintPosY
                        txt入会日付T.Top = gudt項目Data(i).mintPosY
                        cbo入会日付T.Top = gudt項目Data(i).mintPosY

                        lbl入会日付.Left = gudt項目Data(i).mintPosX
                        txt入会日付F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo入会日付F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl入会日付から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt入会日付T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo入会日付T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' Caption, from box and from dropdown are switched on together, so a
                        ' single-value date row still offers its dropdown.
                        lbl入会日付.Visible = True
                        txt入会日付F.Visible = True
                        cbo入会日付F.Visible = True
                        ' The to box and the to dropdown are revealed together with the から label.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl入会日付から.Visible = True
                            txt入会日付T.Visible = True
                            cbo入会日付T.Visible = True
                        End If

                    End If

                ' The 有効日付 row has the same layout as 入会日付: dropdowns on both sides and no note
                ' labels.
                Case C_有効日付

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl有効日付.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex.
                        txt有効日付F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt有効日付F.TabStop = gudt項目Data(i).mintTabStop
                        txt有効日付T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt有効日付T.TabStop = gudt項目Data(i).mintTabStop
                        txt有効日付F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt有効日付T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt有効日付F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt有効日付T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl有効日付.Top = gudt項目Data(i).mintPosY
                        txt有効日付F.Top = gudt項目Data(i).mintPosY
                        cbo有効日付F.Top = gudt項目Data(i).mintPosY
                        lbl有効日付から.Top = gudt項目Data(i).mintPosY
                        txt有効日付T.Top = gudt項目Data(i).mintPosY
                        cbo有効日付T.Top = gudt項目Data(i).mintPosY

                        ' The columns match the other dropdown rows, so the dropdowns line up
                        ' vertically across rows.
                        lbl有効日付.Left = gudt項目Data(i).mintPosX
                        txt有効日付F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo有効日付F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl有効日付から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt有効日付T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo有効日付T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        lbl有効日付.Visible = True
                        txt有効日付F.Visible = True
                        cbo有効日付F.Visible = True
                        ' The to side, including its dropdown, follows mintToTxtFlag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl有効日付から.Visible = True
                            txt有効日付T.Visible = True
                            cbo有効日付T.Visible = True
                        End If

                    End If

                ' The 集計期間 row uses the 入会日付 pattern.
                Case C_集計期間

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl集計期間.Text = gudt項目Data(i).mstrName
                        ' Tab slots are mintIndex*2-1 and mintIndex*2.
                        txt集計期間F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt集計期間F.TabStop = gudt項目Data(i).mintTabStop
                        txt集計期間T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt集計期間T.TabStop = gudt項目Data(i).mintTabStop
                        txt集計期間F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt集計期間T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt集計期間F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt集計期間T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl集計期間.Top = gudt項目Data(i).mintPosY
                        txt集計期間F.Top = gudt項目Data(i).mintPosY
                        cbo集計期間F.Top = gudt項目Data(i).mintPosY
                        lbl集計期間から.Top = gudt項目Data(i).mintPosY
                        txt集計期間T.Top = gudt項目Data(i).mintPosY
                        cbo集計期間T.Top = gudt項目Data(i).mintPosY

                        ' The caption is at mintPosX, and the boxes and dropdowns are at the
                        ' shared offsets.
                        lbl集計期間.Left = gudt項目Data(i).mintPosX
                        txt集計期間F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo集計期間F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl集計期間から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt集計期間T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo集計期間T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        lbl集計期間.Visible = True
                        txt集計期間F.Visible = True
                        cbo集計期間F.Visible = True
                        ' The to box and the to dropdown appear only for a range row.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl集計期間から.Visible = True
                            txt集計期間T.Visible = True
                            cbo集計期間T.Visible = True
                        End If

                    End If

                ' The 最終来店日 row uses the 入会日付 pattern: dropdowns on both sides and no note labels.
                Case C_最終来店日

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl最終来店日.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex.
                        txt最終来店日F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt最終来店日F.TabStop = gudt項目Data(i).mintTabStop
                        txt最終来店日T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt最終来店日T.TabStop = gudt項目Data(i).mintTabStop
                        txt最終来店日F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt最終来店日T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt最終来店日F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt最終来店日T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl最終来店日.Top = gudt項目Data(i).mintPosY
                        txt最終来店日F.Top = gudt項目Data(i).mintPosY
                        cbo最終来店日F.Top = gudt項目Data(i).mintPosY
                        lbl最終来店日から.Top = gudt項目Data(i).mintPosY
                        txt最終来店日T.Top = gudt項目Data(i).mintPosY
                        cbo最終来店日T.Top = gudt項目Data(i).mintPosY

                        ' The shared column offsets are used here too.
                        lbl最終来店日.Left = gudt項目Data(i).mintPosX
                        txt最終来店日F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo最終来店日F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl最終来店日から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt最終来店日T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo最終来店日T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        lbl最終来店日.Visible = True
                        txt最終来店日F.Visible = True
                        cbo最終来店日F.Visible = True
                        ' Range rows show the から label, the to box and the to dropdown.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl最終来店日から.Visible = True
                            txt最終来店日T.Visible = True
                            cbo最終来店日T.Visible = True
                        End If

                    End If

                ' The 期間買上額 row is a plain two-box range with no dropdowns or note labels.
                Case C_期間買上額

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl期間買上額.Text = gudt項目Data(i).mstrName
                        ' The usual odd/even tab slots.
                        txt期間買上額F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt期間買上額F.TabStop = gudt項目Data(i).mintTabStop
                        txt期間買上額T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt期間買上額T.TabStop = gudt項目Data(i).mintTabStop
                        txt期間買上額F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt期間買上額T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt期間買上額F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt期間買上額T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl期間買上額.Top = gudt項目Data(i).mintPosY
                        txt期間買上額F.Top = gudt項目Data(i).mintPosY
                        lbl期間買上額から.Top = gudt項目Data(i).mintPosY
                        txt期間買上額T.Top = gudt項目Data(i).mintPosY

                        ' The boxes are placed at columns A and D from the row's X.
                        lbl期間買上額.Left = gudt項目Data(i).mintPosX
                        txt期間買上額F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl期間買上額から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt期間買上額T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl期間買上額.Visible = True
                        txt期間買上額F.Visible = True
                        ' The to side appears only when mintToTxtFlag is 1.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl期間買上額から.Visible = True
                            txt期間買上額T.Visible = True

                        End If

                    End If

                ' The 自由区分1 row has dropdowns and note labels on both sides. The to dropdown
                ' follows mintToTxtFlag alone, while the to note label also needs mintNoteFlag to
                ' be neither 1 nor 2.
                Case C_自由区分1

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl自由区分1.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex as in the other rows.
                        txt自由区分1F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt自由区分1F.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分1T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt自由区分1T.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分1F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分1T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分1F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分1T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl自由区分1.Top = gudt項目Data(i).mintPosY
                        txt自由区分1F.Top = gudt項目Data(i).mintPosY
                        cbo自由区分1F.Top = gudt項目Data(i).mintPosY
                        lbl自由区分1から.Top = gudt項目Data(i).mintPosY
                        txt自由区分1T.Top = gudt項目Data(i).mintPosY
                        cbo自由区分1T.Top = gudt項目Data(i).mintPosY

                        lbl自由区分1.Left = gudt項目Data(i).mintPosX
                        txt自由区分1F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo自由区分1F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl自由区分1から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt自由区分1T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo自由区分1T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels sit C_Top_A below the row, under the from and to boxes.
                        lbl自由区分1F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分1T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分1F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl自由区分1T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        ' Both notes are cleared on every call.
                        lbl自由区分1F.Text = vbNullString
                        lbl自由区分1T.Text = vbNullString

                        ' The from side, including its dropdown and note label, is always shown
                        ' for an enabled row.
                        lbl自由区分1.Visible = True
                        txt自由区分1F.Visible = True
                        cbo自由区分1F.Visible = True
                        lbl自由区分1F.Visible = True
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl自由区分1から.Visible = True
                            txt自由区分1T.Visible = True
                            cbo自由区分1T.Visible = True
                        End If
                        ' With NoteFlag 0 and ToTxtFlag 1, lbl自由区分1T is shown. With NoteFlag 1 or
                        ' 2, the from note stays shown from above and the to note keeps its prior
                        ' visibility.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then

                            Else

                                lbl自由区分1F.Visible = True

                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl自由区分1T.Visible = True
                                End If

                            End If

                        End If

                    End If

                ' The 自由区分2 row repeats the 自由区分1 layout and note rules.
                Case C_自由区分2

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl自由区分2.Text = gudt項目Data(i).mstrName
                        ' The usual tab slots from mintIndex.
                        txt自由区分2F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt自由区分2F.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分2T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt自由区分2T.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分2F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分2T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分2F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分2T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl自由区分2.Top = gudt項目Data(i).mintPosY
                        txt自由区分2F.Top = gudt項目Data(i).mintPosY
                        cbo自由区分2F.Top = gudt項目Data(i).mintPosY
                        lbl自由区分2から.Top = gudt項目Data(i).mintPosY
                        txt自由区分2T.Top = gudt項目Data(i).mintPosY
                        cbo自由区分2T.Top = gudt項目Data(i).mintPosY

                        lbl自由区分2.Left = gudt項目Data(i).mintPosX
                        txt自由区分2F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo自由区分2F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl自由区分2から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt自由区分2T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo自由区分2T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels are positioned under the boxes, C_Top_A below the row.
                        lbl自由区分2F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分2T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分2F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl自由区分2T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl自由区分2F.Text = vbNullString
                        lbl自由区分2T.Text = vbNullString

                        lbl自由区分2.Visible = True
                        txt自由区分2F.Visible = True
                        cbo自由区分2F.Visible = True
                        lbl自由区分2F.Visible = True
                        ' The to box and the to dropdown depend on mintToTxtFlag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl自由区分2から.Visible = True
                            txt自由区分2T.Visible = True
                            cbo自由区分2T.Visible = True
                        End If
                        ' The to note appears only when mintNoteFlag is not 1 or 2 and the row is
                        ' a range.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                lbl自由区分2F.Visible = True

                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl自由区分2T.Visible = True
                                End If
                            End If

                        End If

                    End If

                ' The 自由区分3 row repeats the 自由区分1 layout and note rules.
                Case C_自由区分3

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl自由区分3.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex.
                        txt自由区分3F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt自由区分3F.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分3T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt自由区分3T.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分3F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分3T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分3F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分3T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl自由区分3.Top = gudt項目Data(i).mintPosY
                        txt自由区分3F.Top = gudt項目Data(i).mintPosY
                        cbo自由区分3F.Top = gudt項目Data(i).mintPosY
                        lbl自由区分3から.Top = gudt項目Data(i).mintPosY
                        txt自由区分3T.Top = gudt項目Data(i).mintPosY
                        cbo自由区分3T.Top = gudt項目Data(i).mintPosY

                        lbl自由区分3.Left = gudt項目Data(i).mintPosX
                        txt自由区分3F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo自由区分3F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl自由区分3から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt自由区分3T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo自由区分3T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' Note positions mirror the other 自由区分 rows.
                        lbl自由区分3F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分3T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分3F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl自由区分3T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl自由区分3F.Text = vbNullString
                        lbl自由区分3T.Text = vbNullString

                        lbl自由区分3.Visible = True
                        txt自由区分3F.Visible = True
                        cbo自由区分3F.Visible = True
                        lbl自由区分3F.Visible = True
                        ' The to side follows the range flag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl自由区分3から.Visible = True
                            txt自由区分3T.Visible = True
                            cbo自由区分3T.Visible = True
                        End If
                        ' The to note needs both a note flag other than 1 and 2 and a range row.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then

                            Else

                                lbl自由区分3F.Visible = True

                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl自由区分3T.Visible = True
                                End If

                            End If

                        End If

                    End If

                ' The 自由区分4 row repeats the 自由区分1 layout and note rules.
                Case C_自由区分4

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl自由区分4.Text = gudt項目Data(i).mstrName
                        ' Tab slots as in every row.
                        txt自由区分4F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt自由区分4F.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分4T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt自由区分4T.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分4F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分4T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分4F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分4T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl自由区分4.Top = gudt項目Data(i).mintPosY
                        txt自由区分4F.Top = gudt項目Data(i).mintPosY
                        cbo自由区分4F.Top = gudt項目Data(i).mintPosY
                        lbl自由区分4から.Top = gudt項目Data(i).mintPosY
                        txt自由区分4T.Top = gudt項目Data(i).mintPosY
                        cbo自由区分4T.Top = gudt項目Data(i).mintPosY

                        lbl自由区分4.Left = gudt項目Data(i).mintPosX
                        txt自由区分4F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo自由区分4F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl自由区分4から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt自由区分4T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo自由区分4T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels are placed C_Top_A below the row.
                        lbl自由区分4F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分4T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分4F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl自由区分4T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl自由区分4F.Text = vbNullString
                        lbl自由区分4T.Text = vbNullString

                        lbl自由区分4.Visible = True
                        txt自由区分4F.Visible = True
                        cbo自由区分4F.Visible = True
                        lbl自由区分4F.Visible = True
                        ' The to-side controls follow mintToTxtFlag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl自由区分4から.Visible = True
                            txt自由区分4T.Visible = True
                            cbo自由区分4T.Visible = True
                        End If
                        ' The to note is shown only for a note flag other than 1 and 2 on a range
                        ' row.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then

                            Else

                                lbl自由区分4F.Visible = True

                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl自由区分4T.Visible = True
                                End If

                            End If

                        End If


                    End If

                ' The 自由区分5 row repeats the 自由区分1 layout and note rules.
                Case C_自由区分5

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl自由区分5.Text = gudt項目Data(i).mstrName
                        ' The usual odd/even tab slots.
                        txt自由区分5F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt自由区分5F.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分5T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt自由区分5T.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分5F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分5T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分5F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分5T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl自由区分5.Top = gudt項目Data(i).mintPosY
                        txt自由区分5F.Top = gudt項目Data(i).mintPosY
                        cbo自由区分5F.Top = gudt項目Data(i).mintPosY
                        lbl自由区分5から.Top = gudt項目Data(i).mintPosY
                        txt自由区分5T.Top = gudt項目Data(i).mintPosY
                        cbo自由区分5T.Top = gudt項目Data(i).mintPosY

                        lbl自由区分5.Left = gudt項目Data(i).mintPosX
                        txt自由区分5F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo自由区分5F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl自由区分5から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt自由区分5T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo自由区分5T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels sit under the from and to boxes.
                        lbl自由区分5F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分5T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分5F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl自由区分5T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl自由区分5F.Text = vbNullString
                        lbl自由区分5T.Text = vbNullString

                        lbl自由区分5.Visible = True
                        txt自由区分5F.Visible = True
                        cbo自由区分5F.Visible = True
                        lbl自由区分5F.Visible = True
                        ' The to box and the to dropdown depend on the range flag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl自由区分5から.Visible = True
                            txt自由区分5T.Visible = True
                            cbo自由区分5T.Visible = True
                        End If
                        ' Same rule for the to note as in the other 自由区分 rows.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then

                            Else

                                lbl自由区分5F.Visible = True

                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl自由区分5T.Visible = True
                                End If

                            End If

                        End If

                    End If

                ' The 自由区分6 row repeats the 自由区分1 layout and note rules.
                Case C_自由区分6

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl自由区分6.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex.
                        txt自由区分6F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt自由区分6F.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分6T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt自由区分6T.TabStop = gudt項目Data(i).mintTabStop
                        txt自由区分6F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分6T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分6F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt自由区分6T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl自由区分6.Top = gudt項目Data(i).mintPosY
                        txt自由区分6F.Top = gudt項目Data(i).mintPosY
                        cbo自由区分6F.Top = gudt項目Data(i).mintPosY
                        lbl自由区分6から.Top = gudt項目Data(i).mintPosY
                        txt自由区分6T.Top = gudt項目Data(i).mintPosY
                        cbo自由区分6T.Top = gudt項目Data(i).mintPosY

                        lbl自由区分6.Left = gudt項目Data(i).mintPosX
                        txt自由区分6F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo自由区分6F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl自由区分6から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt自由区分6T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo自由区分6T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels are placed C_Top_A below the row.
                        lbl自由区分6F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分6T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl自由区分6F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl自由区分6T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl自由区分6F.Text = vbNullString
                        lbl自由区分6T.Text = vbNullString

                        lbl自由区分6.Visible = True
                        txt自由区分6F.Visible = True
                        cbo自由区分6F.Visible = True
                        lbl自由区分6F.Visible = True
                        ' The to side follows mintToTxtFlag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl自由区分6から.Visible = True
                            txt自由区分6T.Visible = True
                            cbo自由区分6T.Visible = True
                        End If
                        ' The to note needs mintNoteFlag other than 1 and 2 together with a range
                        ' row.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then

                            Else

                                lbl自由区分6F.Visible = True

                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl自由区分6T.Visible = True
                                End If

                            End If

                        End If

                    End If

                ' The 売上日付 row has dropdowns on both sides and no note labels. Its note flag
                ' changes nothing.
                Case C_売上日付

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上日付.Text = gudt項目Data(i).mstrName
                        ' Tab slots come from mintIndex.
                        txt売上日付F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上日付F.TabStop = gudt項目Data(i).mintTabStop
                        txt売上日付T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上日付T.TabStop = gudt項目Data(i).mintTabStop
                        txt売上日付F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上日付T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上日付F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上日付T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上日付.Top = gudt項目Data(i).mintPosY
                        txt売上日付F.Top = gudt項目Data(i).mintPosY
                        cbo売上日付F.Top = gudt項目Data(i).mintPosY
                        lbl売上日付から.Top = gudt項目Data(i).mintPosY
                        txt売上日付T.Top = gudt項目Data(i).mintPosY
                        cbo売上日付T.Top = gudt項目Data(i).mintPosY

                        ' The dropdowns use columns B and E like the other date rows.
                        lbl売上日付.Left = gudt項目Data(i).mintPosX
                        txt売上日付F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo売上日付F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl売上日付から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上日付T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo売上日付T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        lbl売上日付.Visible = True
                        txt売上日付F.Visible = True
                        cbo売上日付F.Visible = True
                        ' Range rows add the から label, the to box and the to dropdown.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上日付から.Visible = True
                            txt売上日付T.Visible = True
                            cbo売上日付T.Visible = True
                        End If
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                End If
                            End If
                        End If

                    End If

                ' The 売上店舗 row supports two modes. mintFlag 1 lays it out like the 自由区分 rows and
                ' hides its button. mintFlag 10 or 11 skips that block entirely and passes the row
                ' to sub画面項目セット売上店舗_SUb instead.
                Case C_売上店舗

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上店舗.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex as in the other rows.
                        txt売上店舗F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上店舗F.TabStop = gudt項目Data(i).mintTabStop
                        txt売上店舗T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上店舗T.TabStop = gudt項目Data(i).mintTabStop
                        txt売上店舗F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上店舗T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上店舗F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上店舗T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上店舗.Top = gudt項目Data(i).mintPosY
                        txt売上店舗F.Top = gudt項目Data(i).mintPosY
                        cbo売上店舗F.Top = gudt項目Data(i).mintPosY
                        lbl売上店舗から.Top = gudt項目Data(i).mintPosY
                        txt売上店舗T.Top = gudt項目Data(i).mintPosY
                        cbo売上店舗T.Top = gudt項目Data(i).mintPosY

                        lbl売上店舗.Left = gudt項目Data(i).mintPosX
                        txt売上店舗F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo売上店舗F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl売上店舗から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上店舗T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo売上店舗T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels sit under the from and to boxes, C_Top_A below the row.
                        lbl売上店舗F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上店舗T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上店舗F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上店舗T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上店舗F.Text = vbNullString
                        lbl売上店舗T.Text = vbNullString

                        lbl売上店舗.Visible = True
                        txt売上店舗F.Visible = True
                        cbo売上店舗F.Visible = True
                        lbl売上店舗F.Visible = True
                        ' In the mintFlag 1 layout, btn売上店舗 is always hidden. Under other flags
                        ' this code does not touch it.
                        btn売上店舗.Visible = False
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上店舗から.Visible = True
                            txt売上店舗T.Visible = True
                            cbo売上店舗T.Visible = True
                        End If
                        ' The to note label follows the 自由区分 rule.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then

                            Else

                                lbl売上店舗F.Visible = True

                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl売上店舗T.Visible = True
                                End If

                            End If

                        End If

                    End If
                    ' This check runs after the flag-1 block. Because mintFlag cannot be both 1
                    ' and 10 or 11, at most one path runs, and any other flag value leaves the row
                    ' untouched.
                    If gudt項目Data(i).mintFlag = 10 Or gudt項目Data(i).mintFlag = 11 Then

                        Call sub画面項目セット売上店舗_SUb()
                    End If

                ' The 売上部門 row uses the same two modes as 売上店舗. The alternative path calls
                ' sub画面項目セット部門_SUb.
                Case C_売上部門

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上部門.Text = gudt項目Data(i).mstrName
                        ' The usual tab slots.
                        txt売上部門F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上部門F.TabStop = gudt項目Data(i).mintTabStop
                        txt売上部門T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上部門T.TabStop = gudt項目Data(i).mintTabStop
                        txt売上部門F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上部門T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上部門F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上部門T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上部門.Top = gudt項目Data(i).mintPosY
                        txt売上部門F.Top = gudt項目Data(i).mintPosY
                        cbo売上部門F.Top = gudt項目Data(i).mintPosY
                        lbl売上部門から.Top = gudt項目Data(i).mintPosY
                        txt売上部門T.Top = gudt項目Data(i).mintPosY
                        cbo売上部門T.Top = gudt項目Data(i).mintPosY

                        lbl売上部門.Left = gudt項目Data(i).mintPosX
                        txt売上部門F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo売上部門F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl売上部門から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上部門T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo売上部門T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels are placed under the boxes.
                        lbl売上部門F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上部門T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上部門F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上部門T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上部門F.Text = vbNullString
                        lbl売上部門T.Text = vbNullString

                        ' btn売上部門 is hidden whenever the row takes the mintFlag 1 layout.
                        btn売上部門.Visible = False
                        lbl売上部門.Visible = True
                        txt売上部門F.Visible = True
                        cbo売上部門F.Visible = True
                        lbl売上部門F.Visible = True
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上部門から.Visible = True
                            txt売上部門T.Visible = True
                            cbo売上部門T.Visible = True
                        End If
                        ' The to note appears only for a range row whose note flag is neither 1
                        ' nor 2.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                lbl売上部門F.Visible = True

                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl売上部門T.Visible = True
                                End If
                            End If
                        End If
                    End If
                    ' mintFlag 10 or 11 hands the row to the separate routine instead of the
                    ' layout above.
                    If gudt項目Data(i).mintFlag = 10 Or gudt項目Data(i).mintFlag = 11 Then

                        Call sub画面項目セット部門_SUb()
                    End If

                ' The caption, the from field and the from-side note label are switched on; the to
                ' field and the "から" label follow mintToTxtFlag. Both dropdowns are positioned, but
                ' their visibility is left as it was.
                Case C_売上商品

                    ' Tab order, length and position follow the shared scheme. The note labels use
                    ' the 自由区分 rule, so the to note needs mintNoteFlag other than 1 and 2.
                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上商品.Text = gudt項目Data(i).mstrName
                        txt売上商品F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上商品F.TabStop = gudt項目Data(i).mintTabStop
                        txt売上商品T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上商品T.TabStop = gudt項目Data(i).mintTabStop
                        txt売上商品F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上商品T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上商品F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上商品T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上商品.Top = gudt項目Data(i).mintPosY
                        txt売上商品F.Top = gudt項目Data(i).mintPosY
                        cbo売上商品F.Top = gudt項目Data(i).mintPosY
                        lbl売上商品から.Top = gudt項目Data(i).mintPosY
                        txt売上商品T.Top = gudt項目Data(i).mintPosY
                        cbo売上商品T.Top = gudt項目Data(i).mintPosY

                        lbl売上商品.Left = gudt項目Data(i).mintPosX
                        txt売上商品F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo売上商品F.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl売上商品から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上商品T.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo売上商品T.Left = gudt項目Data(i).mintPosX + C_Left_E

                        lbl売上商品F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上商品T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上商品F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上商品T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上商品F.Text = vbNullString
                        lbl売上商品T.Text = vbNullString

                        lbl売上商品.Visible = True
                        txt売上商品F.Visible = True
                        lbl売上商品F.Visible = True
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上商品から.Visible = True
                            txt売上商品T.Visible = True
                        End If
                        If gudt項目Data(i).mintNoteFlag <> 2 Then  'ラベルがない
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                lbl売上商品F.Visible = True
                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl売上商品T.Visible = True
                                End If
                            End If
                        End If
                    End If

                ' The 売上金額 row is a plain two-box range. Its note flag has no effect here, and no
                ' note label is placed.
                Case C_売上金額

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上金額.Text = gudt項目Data(i).mstrName
                        ' Tab slots from mintIndex.
                        txt売上金額F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上金額F.TabStop = gudt項目Data(i).mintTabStop
                        txt売上金額T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上金額T.TabStop = gudt項目Data(i).mintTabStop
                        txt売上金額F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上金額T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上金額F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上金額T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上金額.Top = gudt項目Data(i).mintPosY
                        txt売上金額F.Top = gudt項目Data(i).mintPosY
                        lbl売上金額から.Top = gudt項目Data(i).mintPosY
                        txt売上金額T.Top = gudt項目Data(i).mintPosY

                        ' The boxes are placed at columns A and D.
                        lbl売上金額.Left = gudt項目Data(i).mintPosX
                        txt売上金額F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上金額から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上金額T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上金額.Visible = True
                        txt売上金額F.Visible = True
                        ' The to side is shown only for a range row.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上金額から.Visible = True
                            txt売上金額T.Visible = True
                        End If
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                End If
                            End If
                        End If
                    End If

                ' The 売上回数 row is a plain two-box range with no note handling.
                Case C_売上回数

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上回数.Text = gudt項目Data(i).mstrName
                        ' The usual tab pair.
                        txt売上回数F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上回数F.TabStop = gudt項目Data(i).mintTabStop
                        txt売上回数T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上回数T.TabStop = gudt項目Data(i).mintTabStop
                        txt売上回数F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上回数T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上回数F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上回数T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上回数.Top = gudt項目Data(i).mintPosY
                        txt売上回数F.Top = gudt項目Data(i).mintPosY
                        lbl売上回数から.Top = gudt項目Data(i).mintPosY
                        txt売上回数T.Top = gudt項目Data(i).mintPosY

                        lbl売上回数.Left = gudt項目Data(i).mintPosX
                        txt売上回数F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上回数から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上回数T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上回数.Visible = True
                        txt売上回数F.Visible = True
                        ' The から label and the to box follow mintToTxtFlag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上回数から.Visible = True
                            txt売上回数T.Visible = True
                        End If
                    End If
                ' The 売上PS row is a plain two-box range.
                Case C_売上PS

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上PS.Text = gudt項目Data(i).mstrName
                        ' Tab slots as in every row.
                        txt売上PSF.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上PSF.TabStop = gudt項目Data(i).mintTabStop
                        txt売上PST.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上PST.TabStop = gudt項目Data(i).mintTabStop
                        txt売上PSF.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上PST.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上PSF.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上PST.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上PS.Top = gudt項目Data(i).mintPosY
                        txt売上PSF.Top = gudt項目Data(i).mintPosY
                        lbl売上PSから.Top = gudt項目Data(i).mintPosY
                        txt売上PST.Top = gudt項目Data(i).mintPosY

                        lbl売上PS.Left = gudt項目Data(i).mintPosX
                        txt売上PSF.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上PSから.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上PST.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上PS.Visible = True
                        txt売上PSF.Visible = True
                        ' The to side appears only for a range row.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上PSから.Visible = True
                            txt売上PST.Visible = True
                        End If
                    End If
                ' The 売上属性 row is a plain two-box range.
                Case C_売上属性

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上属性.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex.
                        txt売上属性F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上属性F.TabStop = gudt項目Data(i).mintTabStop
                        txt売上属性T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上属性T.TabStop = gudt項目Data(i).mintTabStop
                        txt売上属性F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上属性T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上属性F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上属性T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上属性.Top = gudt項目Data(i).mintPosY
                        txt売上属性F.Top = gudt項目Data(i).mintPosY
                        lbl売上属性から.Top = gudt項目Data(i).mintPosY
                        txt売上属性T.Top = gudt項目Data(i).mintPosY

                        lbl売上属性.Left = gudt項目Data(i).mintPosX
                        txt売上属性F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上属性から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上属性T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上属性.Visible = True
                        txt売上属性F.Visible = True
                        ' Range rows show the から label and the to box.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上属性から.Visible = True
                            txt売上属性T.Visible = True

                        End If
                    End If
                ' The 売上ゾーン row has dropdowns and note labels on both sides, with the same note
                ' rule as the 自由区分 rows.
                Case C_売上ゾーン

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上ゾーン.Text = gudt項目Data(i).mstrName
                        ' The usual odd/even tab slots.
                        txt売上ゾーンF.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上ゾーンF.TabStop = gudt項目Data(i).mintTabStop
                        txt売上ゾーンT.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上ゾーンT.TabStop = gudt項目Data(i).mintTabStop
                        txt売上ゾーンF.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上ゾーンT.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上ゾーンF.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上ゾーンT.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上ゾーン.Top = gudt項目Data(i).mintPosY
                        txt売上ゾーンF.Top = gudt項目Data(i).mintPosY
                        cbo売上ゾーンF.Top = gudt項目Data(i).mintPosY
                        lbl売上ゾーンから.Top = gudt項目Data(i).mintPosY
                        txt売上ゾーンT.Top = gudt項目Data(i).mintPosY
                        cbo売上ゾーンT.Top = gudt項目Data(i).mintPosY
                        lbl売上ゾーン.Left = gudt項目Data(i).mintPosX
                        txt売上ゾーンF.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo売上ゾーンF.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl売上ゾーンから.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上ゾーンT.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo売上ゾーンT.Left = gudt項目Data(i).mintPosX + C_Left_E
                        ' The note labels go C_Top_A below the row, under the boxes.
                        lbl売上ゾーンF.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上ゾーンT.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上ゾーンF.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上ゾーンT.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上ゾーンF.Text = vbNullString
                        lbl売上ゾーンT.Text = vbNullString

                        lbl売上ゾーン.Visible = True
                        txt売上ゾーンF.Visible = True
                        cbo売上ゾーンF.Visible = True
                        lbl売上ゾーンF.Visible = True
                        ' The to box and the to dropdown follow the range flag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上ゾーンから.Visible = True
                            txt売上ゾーンT.Visible = True
                            cbo売上ゾーンT.Visible = True
                        End If
                        ' The to note needs mintNoteFlag other than 1 and 2 on a range row.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                lbl売上ゾーンF.Visible = True
                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl売上ゾーンT.Visible = True
                                End If
                            End If
                        End If
                    End If

                ' The ポイント row is a plain two-box range, and its note flag changes nothing.
                Case C_ポイント

                    If gudt項目Data(i).mintFlag = 1 Then

                        lblポイント.Text = gudt項目Data(i).mstrName
                        ' Tab slots from mintIndex.
                        txtポイントF.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txtポイントF.TabStop = gudt項目Data(i).mintTabStop
                        txtポイントT.TabIndex = gudt項目Data(i).mintIndex * 2
                        txtポイントT.TabStop = gudt項目Data(i).mintTabStop
                        txtポイントF.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txtポイントT.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txtポイントF.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txtポイントT.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lblポイント.Top = gudt項目Data(i).mintPosY
                        txtポイントF.Top = gudt項目Data(i).mintPosY
                        lblポイントから.Top = gudt項目Data(i).mintPosY
                        txtポイントT.Top = gudt項目Data(i).mintPosY

                        lblポイント.Left = gudt項目Data(i).mintPosX
                        txtポイントF.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lblポイントから.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txtポイントT.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lblポイント.Visible = True
                        txtポイントF.Visible = True
                        ' The to side appears only when mintToTxtFlag is 1.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lblポイントから.Visible = True
                            txtポイントT.Visible = True
                        End If
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                End If
                            End If
                        End If


                    End If

                ' The row selected by C_顧客番号 drives the controls named 顧客. It is a plain two-box
                ' range with no dropdowns or note labels.
                Case C_顧客番号 '顧客

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl顧客.Text = gudt項目Data(i).mstrName
                        ' The tab pair is derived from mintIndex.
                        txt顧客F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt顧客F.TabStop = gudt項目Data(i).mintTabStop
                        txt顧客T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt顧客T.TabStop = gudt項目Data(i).mintTabStop
                        txt顧客F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt顧客T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt顧客F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt顧客T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl顧客.Top = gudt項目Data(i).mintPosY
                        txt顧客F.Top = gudt項目Data(i).mintPosY
                        lbl顧客から.Top = gudt項目Data(i).mintPosY
                        txt顧客T.Top = gudt項目Data(i).mintPosY

                        lbl顧客.Left = gudt項目Data(i).mintPosX
                        txt顧客F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl顧客から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt顧客T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl顧客.Visible = True
                        txt顧客F.Visible = True
                        ' The から label and the to box are shown only for a range row.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then

                            lbl顧客から.Visible = True
                            txt顧客T.Visible = True


                        End If
                    End If

                ' The 売上品番 row has no dropdowns but does have note labels. The to note follows the
                ' 自由区分 rule.
                Case C_売上品番

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上品番.Text = gudt項目Data(i).mstrName
                        ' The usual tab slots.
                        txt売上品番F.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上品番F.TabStop = gudt項目Data(i).mintTabStop
                        txt売上品番T.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上品番T.TabStop = gudt項目Data(i).mintTabStop
                        txt売上品番F.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上品番T.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上品番F.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上品番T.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上品番.Top = gudt項目Data(i).mintPosY
                        txt売上品番F.Top = gudt項目Data(i).mintPosY
                        lbl売上品番から.Top = gudt項目Data(i).mintPosY
                        txt売上品番T.Top = gudt項目Data(i).mintPosY

                        lbl売上品番.Left = gudt項目Data(i).mintPosX
                        txt売上品番F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上品番から.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上品番T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        ' The note labels sit C_Top_A below the row, under the from and to boxes.
                        lbl売上品番F.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上品番T.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上品番F.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上品番T.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上品番F.Text = vbNullString
                        lbl売上品番T.Text = vbNullString

                        lbl売上品番.Visible = True
                        txt売上品番F.Visible = True
                        lbl売上品番F.Visible = True
                        ' The to side depends on mintToTxtFlag.
                        If gudt項目Data(i).mintToTxtFlag = 1 Then

                            lbl売上品番から.Visible = True
                            txt売上品番T.Visible = True


                        End If
                        ' With NoteFlag 0 and ToTxtFlag 1 both notes are visible. With NoteFlag 1
                        ' or 2 only the from note is switched on.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then  'ラベルがない
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                lbl売上品番F.Visible = True
                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl売上品番T.Visible = True
                                End If
                            End If
                        End If
                    End If

                ' The 発行店舗 row is single-valued: one text box, one dropdown and a name label. It
                ' has no to side, so mintToTxtFlag is not consulted.
                Case C_発行店舗

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl発行店舗.Text = gudt項目Data(i).mstrName
                        ' Only the odd slot is used, so mintIndex 4 gives TabIndex 7, and slot 8
                        ' is taken by no control from this row.
                        txt発行店舗.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt発行店舗.TabStop = gudt項目Data(i).mintTabStop

                        ' As elsewhere, the byte limit and MaxLength share one value.
                        txt発行店舗.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt発行店舗.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl発行店舗.Top = gudt項目Data(i).mintPosY
                        txt発行店舗.Top = gudt項目Data(i).mintPosY
                        cbo発行店舗.Top = gudt項目Data(i).mintPosY

                        lbl発行店舗.Left = gudt項目Data(i).mintPosX
                        txt発行店舗.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo発行店舗.Left = gudt項目Data(i).mintPosX + C_Left_B
                        ' The name label takes column C_Left_C on the row's own line, where range
                        ' rows put their から label, rather than the C_Top_A note position.
                        lbl発行店舗名.Top = gudt項目Data(i).mintPosY
                        lbl発行店舗名.Left = gudt項目Data(i).mintPosX + C_Left_C

                        ' The name text is emptied on each call.
                        lbl発行店舗名.Text = vbNullString

                        ' All four controls of this row are shown together whenever its flag is 1.
                        lbl発行店舗.Visible = True
                        txt発行店舗.Visible = True
                        cbo発行店舗.Visible = True
                        lbl発行店舗名.Visible = True

                    End If

                ' The 売上メーカー row uses the two-mode pattern of 売上店舗 and 売上部門. The alternative path
                ' calls sub画面項目セットメーカー_SUb.
                Case C_売上メーカー

                    If gudt項目Data(i).mintFlag = 1 Then

                        lbl売上メーカー.Text = gudt項目Data(i).mstrName
                        ' Tab slots from mintIndex.
                        txt売上メーカーF.TabIndex = gudt項目Data(i).mintIndex * 2 - 1
                        txt売上メーカーF.TabStop = gudt項目Data(i).mintTabStop
                        txt売上メーカーT.TabIndex = gudt項目Data(i).mintIndex * 2
                        txt売上メーカーT.TabStop = gudt項目Data(i).mintTabStop
                        txt売上メーカーF.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上メーカーT.NnsMaxByte = gudt項目Data(i).mintNnsMaxByte
                        txt売上メーカーF.MaxLength = gudt項目Data(i).mintNnsMaxByte
                        txt売上メーカーT.MaxLength = gudt項目Data(i).mintNnsMaxByte

                        lbl売上メーカー.Top = gudt項目Data(i).mintPosY
                        txt売上メーカーF.Top = gudt項目Data(i).mintPosY
                        cbo売上メーカーF.Top = gudt項目Data(i).mintPosY
                        lbl売上メーカーから.Top = gudt項目Data(i).mintPosY
                        txt売上メーカーT.Top = gudt項目Data(i).mintPosY
                        cbo売上メーカーT.Top = gudt項目Data(i).mintPosY

                        lbl売上メーカー.Left = gudt項目Data(i).mintPosX
                        txt売上メーカーF.Left = gudt項目Data(i).mintPosX + C_Left_A
                        cbo売上メーカーF.Left = gudt項目Data(i).mintPosX + C_Left_B
                        lbl売上メーカーから.Left = gudt項目Data(i).mintPosX + C_Left_C
                        txt売上メーカーT.Left = gudt項目Data(i).mintPosX + C_Left_D
                        cbo売上メーカーT.Left = gudt項目Data(i).mintPosX + C_Left_E

                        ' The note labels are placed under the from and to boxes.
                        lbl売上メーカーF.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上メーカーT.Top = gudt項目Data(i).mintPosY + C_Top_A
                        lbl売上メーカーF.Left = gudt項目Data(i).mintPosX + C_Left_A
                        lbl売上メーカーT.Left = gudt項目Data(i).mintPosX + C_Left_D

                        lbl売上メーカーF.Text = vbNullString
                        lbl売上メーカーT.Text = vbNullString

                        ' The button is hidden in the mintFlag 1 layout.
                        btn売上メーカー.Visible = False
                        lbl売上メーカー.Visible = True
                        txt売上メーカーF.Visible = True
                        cbo売上メーカーF.Visible = True
                        lbl売上メーカーF.Visible = True
                        If gudt項目Data(i).mintToTxtFlag = 1 Then
                            lbl売上メーカーから.Visible = True
                            txt売上メーカーT.Visible = True
                            cbo売上メーカーT.Visible = True
                        End If
                        ' The to note follows the 自由区分 rule.
                        If gudt項目Data(i).mintNoteFlag <> 2 Then
                            If gudt項目Data(i).mintNoteFlag = 1 Then
                            Else
                                lbl売上メーカーF.Visible = True
                                If gudt項目Data(i).mintToTxtFlag = 1 Then
                                    lbl売上メーカーT.Visible = True
                                End If
                            End If
                        End If
                    End If
                    ' mintFlag 10 or 11 passes the row to the separate routine. Any other flag
                    ' apart from 1 leaves it untouched.
                    If gudt項目Data(i).mintFlag = 10 Or gudt項目Data(i).mintFlag = 11 Then
                        Call sub画面項目セットメーカー_SUb()
                    End If


                ' Any other index is skipped, including the title entry if its value falls within
                ' the loop range.
                Case Else

            End Select

        Next i

        ' Reading mintFlag requires gudtチェックボックス項目Data to have entries at C_チェック1 and, further
        ' down, at C_チェック2. Otherwise the access throws.
        j = C_チェック1
        'チェックボックス項目セット

        If gudtチェックボックス項目Data(j).mintFlag = 1 Then

            If gudtチェックボックス項目Data(j).mblnchkNm1Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm2Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm3Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm4Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm5Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm6Flag = True Then

            End If

        End If
        j = C_チェック2
        'チェックボックスグループ内のチェックボックス

        If gudtチェックボックス項目Data(j).mintFlag = 1 Then

            If gudtチェックボックス項目Data(j).mblnchkNm1Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm2Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm3Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm4Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm5Flag = True Then

            End If

            If gudtチェックボックス項目Data(j).mblnchkNm6Flag = True Then

            End If
        End If

        ' The C_ラジオ1 entry configures the target-range group box and up to three of its buttons.
        ' Each button is revealed, captioned and placed only when its own chkNm flag is True.
        j = C_ラジオ1
        'ラジオボタン項目のグループボックスセット


        If gudtラジオボックス項目Data(j).mintFlag = 1 Then
            ' Visible and Enabled are both turned on so the group and its buttons can be used.
            ' When mintFlag is not 1, both keep their prior values.
            Me.gbx対象範囲.Visible = True
            Me.gbx対象範囲.Enabled = True
            ' The group caption is taken from mstrGbxNm.
            Me.gbx対象範囲.Text = gudtラジオボックス項目Data(j).mstrGbxNm

            ' Slot 1 of the entry drives rbn全対象: its text from mstrchkNm1 and its position from
            ' mintchkNm1_X and mintchkNm1_Y.
            If gudtラジオボックス項目Data(j).mblnchkNm1Flag = True Then
                Me.rbn全対象.Visible = True
                Me.rbn全対象.Text = gudtラジオボックス項目Data(j).mstrchkNm1
                Me.rbn全対象.Top = gudtラジオボックス項目Data(j).mintchkNm1_Y
                Me.rbn全対象.Left = gudtラジオボックス項目Data(j).mintchkNm1_X

            End If

            ' Slot 2 drives rbn顧客のみ in the same way.
            If gudtラジオボックス項目Data(j).mblnchkNm2Flag = True Then
                Me.rbn顧客のみ.Visible = True
                Me.rbn顧客のみ.Text = gudtラジオボックス項目Data(j).mstrchkNm2
                Me.rbn顧客のみ.Top = gudtラジオボックス項目Data(j).mintchkNm2_Y
                Me.rbn顧客のみ.Left = gudtラジオボックス項目Data(j).mintchkNm2_X


            End If

            ' Slot 3 drives rbn売上のみ in the same way.
            If gudtラジオボックス項目Data(j).mblnchkNm3Flag = True Then
                Me.rbn売上のみ.Visible = True
                Me.rbn売上のみ.Text = gudtラジオボックス項目Data(j).mstrchkNm3
                Me.rbn売上のみ.Top = gudtラジオボックス項目Data(j).mintchkNm3_Y
                Me.rbn売上のみ.Left = gudtラジオボックス項目Data(j).mintchkNm3_X

            End If

            If gudtラジオボックス項目Data(j).mblnchkNm4Flag = True Then


            End If

            If gudtラジオボックス項目Data(j).mblnchkNm5Flag = True Then
            End If

            If gudtラジオボックス項目Data(j).mblnchkNm6Flag = True Then
            End If

        End If

        ' SetBounds is outside the flag check, so the location and size from the C_ラジオ1 entry are
        ' applied even when the group is not enabled. The arguments are X, Y, width and height, in
        ' that order.
        Me.gbx対象範囲.SetBounds(gudtラジオボックス項目Data(j).mintLocationX, gudtラジオボックス項目Data(j).mintLocationY, gudtラジオボックス項目Data(j).mintSizeWidth, gudtラジオボックス項目Data(j).mintSizeHeight)

        ' Reading this entry also requires the radio table to have an element at C_ラジオ2.
        j = C_ラジオ2
        'ラジオボタン項目の表示/非表示

        If gudtラジオボックス項目Data(j).mintFlag = 1 Then


            If gudtラジオボックス項目Data(j).mblnchkNm1Flag = True Then
            End If

            If gudtラジオボックス項目Data(j).mblnchkNm2Flag = True Then
            End If

            If gudtラジオボックス項目Data(j).mblnchkNm3Flag = True Then
            End If

            If gudtラジオボックス項目Data(j).mblnchkNm4Flag = True Then
            End If

            If gudtラジオボックス項目Data(j).mblnchkNm5Flag = True Then
            End If

            If gudtラジオボックス項目Data(j).mblnchkNm6Flag = True Then
            End If

        End If

        ' C_ラジオ3 is read only when the radio table has exactly four elements, which keeps the
        ' access from running against a shorter array. A table of any other length skips this
        ' block as well.
        If gudtラジオボックス項目Data.Length = 4 Then
            j = C_ラジオ3
            If gudtラジオボックス項目Data(j).mintFlag = 1 Then


                If gudtラジオボックス項目Data(j).mblnchkNm1Flag = True Then
                End If

                If gudtラジオボックス項目Data(j).mblnchkNm2Flag = True Then
                End If

                If gudtラジオボックス項目Data(j).mblnchkNm3Flag = True Then
                End If

                If gudtラジオボックス項目Data(j).mblnchkNm4Flag = True Then
                End If

                If gudtラジオボックス項目Data(j).mblnchkNm5Flag = True Then
                End If

                If gudtラジオボックス項目Data(j).mblnchkNm6Flag = True Then
                End If
            End If

        End If

    End Sub

#End Region


End Class
