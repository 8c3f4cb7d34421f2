Partial Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'txt顧客F
        '
        Me.txt顧客F.Size = New System.Drawing.Size(125, 20)
        Me.txt顧客F.TabIndex = 305
        Me.txt顧客F.Tag = "61"
        Me.txt顧客F.Text = "0"
        Me.txt顧客F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客F.Visible = False
        '
        'lbl顧客
        '
        Me.lbl顧客.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客.ForeColor = System.Drawing.Color.Black
        Me.lbl顧客.Location = New System.Drawing.Point(500, 448)
        Me.lbl顧客.Name = "lbl顧客"
        Me.lbl顧客.Size = New System.Drawing.Size(150, 20)
        Me.lbl顧客.TabIndex = 304
        Me.lbl顧客.Text = "顧客番号："
        Me.lbl顧客.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl顧客.Visible = False
        '
        'lbl有効日付から
        '
        Me.lbl有効日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl有効日付から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl有効日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl有効日付から.ForeColor = System.Drawing.Color.Black
        Me.lbl有効日付から.Location = New System.Drawing.Point(317, 452)
        Me.lbl有効日付から.Name = "lbl有効日付から"
        Me.lbl有効日付から.Size = New System.Drawing.Size(22, 20)
        Me.lbl有効日付から.TabIndex = 303
        Me.lbl有効日付から.Text = "～"
        Me.lbl有効日付から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl有効日付から.Visible = False
        '
        'cbo有効日付T
        '
        Me.cbo有効日付T.FormattingEnabled = True
        Me.cbo有効日付T.Location = New System.Drawing.Point(465, 452)
        Me.cbo有効日付T.Name = "cbo有効日付T"
        Me.cbo有効日付T.Size = New System.Drawing.Size(20, 20)
        Me.cbo有効日付T.TabIndex = 298
        Me.cbo有効日付T.TabStop = False
        Me.cbo有効日付T.Tag = "58"
        '
        'cbo有効日付F
        '
        Me.cbo有効日付F.FormattingEnabled = True
        Me.cbo有効日付F.Location = New System.Drawing.Point(297, 452)
        Me.cbo有効日付F.Name = "cbo有効日付F"
        Me.cbo有効日付F.Size = New System.Drawing.Size(20, 20)
        Me.cbo有効日付F.TabIndex = 299
        Me.cbo有効日付F.TabStop = False
        Me.cbo有効日付F.Tag = "57"
        Me.cbo有効日付F.Visible = False
        '
        'txt有効日付T
        '
        Me.txt有効日付T.BackColor = System.Drawing.SystemColors.Window
        Me.txt有効日付T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt有効日付T.Location = New System.Drawing.Point(340, 452)
        Me.txt有効日付T.MaxLength = 8
        Me.txt有効日付T.Name = "txt有効日付T"
        Me.txt有効日付T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角OK
        Me.txt有効日付T.NnsDecimal = 0
        Me.txt有効日付T.NnsDefault = ""
        Me.txt有効日付T.NnsErrValue = False
        Me.txt有効日付T.NnsExitCheck = True
        Me.txt有効日付T.NnsFormat = ""
        Me.txt有効日付T.NnsMaxByte = 8
        Me.txt有効日付T.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt有効日付T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt有効日付T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt有効日付T.NnsMsg = ""
        Me.txt有効日付T.NnsNextFocus = True
        Me.txt有効日付T.NnsOnlyChar = ""
        Me.txt有効日付T.NnsSelAll = True
        Me.txt有効日付T.Nnsﾏｲﾅｽ = False
        Me.txt有効日付T.Size = New System.Drawing.Size(125, 20)
        Me.txt有効日付T.TabIndex = 302
        Me.txt有効日付T.Tag = "58"
        Me.txt有効日付T.Text = "9999/99/99"
        Me.txt有効日付T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt有効日付T.Visible = False
        '
        'txt有効日付F
        '
        Me.txt有効日付F.BackColor = System.Drawing.SystemColors.Window
        Me.txt有効日付F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt有効日付F.Location = New System.Drawing.Point(172, 452)
        Me.txt有効日付F.MaxLength = 8
        Me.txt有効日付F.Name = "txt有効日付F"
        Me.txt有効日付F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角OK
        Me.txt有効日付F.NnsDecimal = 0
        Me.txt有効日付F.NnsDefault = ""
        Me.txt有効日付F.NnsErrValue = False
        Me.txt有効日付F.NnsExitCheck = True
        Me.txt有効日付F.NnsFormat = ""
        Me.txt有効日付F.NnsMaxByte = 8
        Me.txt有効日付F.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt有効日付F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt有効日付F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt有効日付F.NnsMsg = ""
        Me.txt有効日付F.NnsNextFocus = True
        Me.txt有効日付F.NnsOnlyChar = ""
        Me.txt有効日付F.NnsSelAll = True
        Me.txt有効日付F.Nnsﾏｲﾅｽ = False
        Me.txt有効日付F.Size = New System.Drawing.Size(125, 20)
        Me.txt有効日付F.TabIndex = 301
        Me.txt有効日付F.Tag = "57"
        Me.txt有効日付F.Text = "9999/99/99"
        Me.txt有効日付F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt有効日付F.Visible = False
        '
        'lbl有効日付
        '
        Me.lbl有効日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl有効日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl有効日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl有効日付.ForeColor = System.Drawing.Color.Black
        Me.lbl有効日付.Location = New System.Drawing.Point(20, 452)
        Me.lbl有効日付.Name = "lbl有効日付"
        Me.lbl有効日付.Size = New System.Drawing.Size(150, 20)
        Me.lbl有効日付.TabIndex = 300
        Me.lbl有効日付.Text = "入会日付："
        Me.lbl有効日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl有効日付.Visible = False
        '
        'lblポイントから
        '
        Me.lblポイントから.BackColor = System.Drawing.Color.Transparent
        Me.lblポイントから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblポイントから.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblポイントから.ForeColor = System.Drawing.Color.Black
        Me.lblポイントから.Location = New System.Drawing.Point(793, 404)
        Me.lblポイントから.Name = "lblポイントから"
        Me.lblポイントから.Size = New System.Drawing.Size(22, 20)
        Me.lblポイントから.TabIndex = 297
        Me.lblポイントから.Text = "～"
        Me.lblポイントから.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblポイントから.Visible = False
        '
        'txtポイントT
        '
        Me.txtポイントT.BackColor = System.Drawing.SystemColors.Window
        Me.txtポイントT.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtポイントT.Location = New System.Drawing.Point(816, 404)
        Me.txtポイントT.MaxLength = 12
        Me.txtポイントT.Name = "txtポイントT"
        Me.txtポイントT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角OK
        Me.txtポイントT.NnsDecimal = 0
        Me.txtポイントT.NnsDefault = ""
        Me.txtポイントT.NnsErrValue = False
        Me.txtポイントT.NnsExitCheck = True
        Me.txtポイントT.NnsFormat = ""
        Me.txtポイントT.NnsMaxByte = 8
        Me.txtポイントT.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtポイントT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtポイントT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字Only
        Me.txtポイントT.NnsMsg = ""
        Me.txtポイントT.NnsNextFocus = True
        Me.txtポイントT.NnsOnlyChar = ""
        Me.txtポイントT.NnsSelAll = True
        Me.txtポイントT.Nnsﾏｲﾅｽ = False
        Me.txtポイントT.Size = New System.Drawing.Size(125, 20)
        Me.txtポイントT.TabIndex = 296
        Me.txtポイントT.Tag = "56"
        Me.txtポイントT.Text = "99999999"
        Me.txtポイントT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtポイントT.Visible = False
        '
        'txtポイントF
        '
        Me.txtポイントF.BackColor = System.Drawing.SystemColors.Window
        Me.txtポイントF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtポイントF.Location = New System.Drawing.Point(648, 404)
        Me.txtポイントF.MaxLength = 12
        Me.txtポイントF.Name = "txtポイントF"
        Me.txtポイントF.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角OK
        Me.txtポイントF.NnsDecimal = 0
        Me.txtポイントF.NnsDefault = ""
        Me.txtポイントF.NnsErrValue = False
        Me.txtポイントF.NnsExitCheck = True
        Me.txtポイントF.NnsFormat = ""
        Me.txtポイントF.NnsMaxByte = 8
        Me.txtポイントF.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtポイントF.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtポイントF.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字Only
        Me.txtポイントF.NnsMsg = ""
        Me.txtポイントF.NnsNextFocus = True
        Me.txtポイントF.NnsOnlyChar = ""
        Me.txtポイントF.NnsSelAll = True
        Me.txtポイントF.Nnsﾏｲﾅｽ = False
        Me.txtポイントF.Size = New System.Drawing.Size(125, 20)
        Me.txtポイントF.TabIndex = 295
        Me.txtポイントF.Tag = "55"
        Me.txtポイントF.Text = "0"
        Me.txtポイントF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtポイントF.Visible = False
        '
        'lblポイント
        '
        Me.lblポイント.BackColor = System.Drawing.Color.Transparent
        Me.lblポイント.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblポイント.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblポイント.ForeColor = System.Drawing.Color.Black
        Me.lblポイント.Location = New System.Drawing.Point(496, 404)
        Me.lblポイント.Name = "lblポイント"
        Me.lblポイント.Size = New System.Drawing.Size(150, 20)
        Me.lblポイント.TabIndex = 294
        Me.lblポイント.Text = "ポイント："
        Me.lblポイント.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblポイント.Visible = False
        '
        'lbl職業F
        '
        Me.lbl職業F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl職業F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl職業F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl職業F.ForeColor = System.Drawing.Color.Blue
        Me.lbl職業F.Location = New System.Drawing.Point(172, 420)
        Me.lbl職業F.Name = "lbl職業F"
        Me.lbl職業F.Size = New System.Drawing.Size(145, 16)
        Me.lbl職業F.TabIndex = 292
        Me.lbl職業F.Text = "職業名"
        Me.lbl職業F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl職業F.Visible = False
        '
        'lbl職業T
        '
        Me.lbl職業T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl職業T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl職業T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl職業T.ForeColor = System.Drawing.Color.Blue
        Me.lbl職業T.Location = New System.Drawing.Point(340, 420)
        Me.lbl職業T.Name = "lbl職業T"
        Me.lbl職業T.Size = New System.Drawing.Size(145, 16)
        Me.lbl職業T.TabIndex = 293
        Me.lbl職業T.Text = "職業名"
        Me.lbl職業T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl職業T.Visible = False
        '
        'lbl結婚Note
        '
        Me.lbl結婚Note.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl結婚Note.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl結婚Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl結婚Note.ForeColor = System.Drawing.Color.Blue
        Me.lbl結婚Note.Location = New System.Drawing.Point(172, 381)
        Me.lbl結婚Note.Name = "lbl結婚Note"
        Me.lbl結婚Note.Size = New System.Drawing.Size(293, 16)
        Me.lbl結婚Note.TabIndex = 267
        Me.lbl結婚Note.Text = "1 : 結婚  2 : 未婚"
        Me.lbl結婚Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl結婚Note.Visible = False
        '
        'lbl性別Note
        '
        Me.lbl性別Note.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl性別Note.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl性別Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl性別Note.ForeColor = System.Drawing.Color.Blue
        Me.lbl性別Note.Location = New System.Drawing.Point(172, 341)
        Me.lbl性別Note.Name = "lbl性別Note"
        Me.lbl性別Note.Size = New System.Drawing.Size(293, 16)
        Me.lbl性別Note.TabIndex = 266
        Me.lbl性別Note.Text = "1 : 女  2 : 男"
        Me.lbl性別Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl性別Note.Visible = False
        '
        'lbl期間買上額から
        '
        Me.lbl期間買上額から.BackColor = System.Drawing.Color.Transparent
        Me.lbl期間買上額から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl期間買上額から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl期間買上額から.ForeColor = System.Drawing.Color.Black
        Me.lbl期間買上額から.Location = New System.Drawing.Point(788, 129)
        Me.lbl期間買上額から.Name = "lbl期間買上額から"
        Me.lbl期間買上額から.Size = New System.Drawing.Size(22, 20)
        Me.lbl期間買上額から.TabIndex = 265
        Me.lbl期間買上額から.Text = "～"
        Me.lbl期間買上額から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl期間買上額から.Visible = False
        '
        'lbl最終来店日から
        '
        Me.lbl最終来店日から.BackColor = System.Drawing.Color.Transparent
        Me.lbl最終来店日から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl最終来店日から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl最終来店日から.ForeColor = System.Drawing.Color.Black
        Me.lbl最終来店日から.Location = New System.Drawing.Point(788, 104)
        Me.lbl最終来店日から.Name = "lbl最終来店日から"
        Me.lbl最終来店日から.Size = New System.Drawing.Size(22, 20)
        Me.lbl最終来店日から.TabIndex = 264
        Me.lbl最終来店日から.Text = "～"
        Me.lbl最終来店日から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl最終来店日から.Visible = False
        '
        'lbl集計期間から
        '
        Me.lbl集計期間から.BackColor = System.Drawing.Color.Transparent
        Me.lbl集計期間から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl集計期間から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl集計期間から.ForeColor = System.Drawing.Color.Black
        Me.lbl集計期間から.Location = New System.Drawing.Point(788, 79)
        Me.lbl集計期間から.Name = "lbl集計期間から"
        Me.lbl集計期間から.Size = New System.Drawing.Size(22, 20)
        Me.lbl集計期間から.TabIndex = 263
        Me.lbl集計期間から.Text = "～"
        Me.lbl集計期間から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl集計期間から.Visible = False
        '
        'lblランクから
        '
        Me.lblランクから.BackColor = System.Drawing.Color.Transparent
        Me.lblランクから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblランクから.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblランクから.ForeColor = System.Drawing.Color.Black
        Me.lblランクから.Location = New System.Drawing.Point(317, 175)
        Me.lblランクから.Name = "lblランクから"
        Me.lblランクから.Size = New System.Drawing.Size(22, 20)
        Me.lblランクから.TabIndex = 262
        Me.lblランクから.Text = "～"
        Me.lblランクから.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblランクから.Visible = False
        '
        'lbl地区から
        '
        Me.lbl地区から.BackColor = System.Drawing.Color.Transparent
        Me.lbl地区から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl地区から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl地区から.ForeColor = System.Drawing.Color.Black
        Me.lbl地区から.Location = New System.Drawing.Point(317, 135)
        Me.lbl地区から.Name = "lbl地区から"
        Me.lbl地区から.Size = New System.Drawing.Size(22, 20)
        Me.lbl地区から.TabIndex = 261
        Me.lbl地区から.Text = "～"
        Me.lbl地区から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl地区から.Visible = False
        '
        'lbl職業から
        '
        Me.lbl職業から.BackColor = System.Drawing.Color.Transparent
        Me.lbl職業から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl職業から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl職業から.ForeColor = System.Drawing.Color.Black
        Me.lbl職業から.Location = New System.Drawing.Point(317, 400)
        Me.lbl職業から.Name = "lbl職業から"
        Me.lbl職業から.Size = New System.Drawing.Size(22, 20)
        Me.lbl職業から.TabIndex = 260
        Me.lbl職業から.Text = "～"
        Me.lbl職業から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl職業から.Visible = False
        '
        'lbl結婚から
        '
        Me.lbl結婚から.BackColor = System.Drawing.Color.Transparent
        Me.lbl結婚から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl結婚から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl結婚から.ForeColor = System.Drawing.Color.Black
        Me.lbl結婚から.Location = New System.Drawing.Point(317, 360)
        Me.lbl結婚から.Name = "lbl結婚から"
        Me.lbl結婚から.Size = New System.Drawing.Size(22, 20)
        Me.lbl結婚から.TabIndex = 259
        Me.lbl結婚から.Text = "～"
        Me.lbl結婚から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl結婚から.Visible = False
        '
        'lbl性別から
        '
        Me.lbl性別から.BackColor = System.Drawing.Color.Transparent
        Me.lbl性別から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl性別から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl性別から.ForeColor = System.Drawing.Color.Black
        Me.lbl性別から.Location = New System.Drawing.Point(317, 320)
        Me.lbl性別から.Name = "lbl性別から"
        Me.lbl性別から.Size = New System.Drawing.Size(22, 20)
        Me.lbl性別から.TabIndex = 258
        Me.lbl性別から.Text = "～"
        Me.lbl性別から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl性別から.Visible = False
        '
        'lbl入会日付から
        '
        Me.lbl入会日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl入会日付から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl入会日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl入会日付から.ForeColor = System.Drawing.Color.Black
        Me.lbl入会日付から.Location = New System.Drawing.Point(788, 54)
        Me.lbl入会日付から.Name = "lbl入会日付から"
        Me.lbl入会日付から.Size = New System.Drawing.Size(22, 20)
        Me.lbl入会日付から.TabIndex = 257
        Me.lbl入会日付から.Text = "～"
        Me.lbl入会日付から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl入会日付から.Visible = False
        '
        'lbl自由区分6から
        '
        Me.lbl自由区分6から.BackColor = System.Drawing.Color.Transparent
        Me.lbl自由区分6から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分6から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分6から.ForeColor = System.Drawing.Color.Black
        Me.lbl自由区分6から.Location = New System.Drawing.Point(788, 358)
        Me.lbl自由区分6から.Name = "lbl自由区分6から"
        Me.lbl自由区分6から.Size = New System.Drawing.Size(22, 20)
        Me.lbl自由区分6から.TabIndex = 256
        Me.lbl自由区分6から.Text = "～"
        Me.lbl自由区分6から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl自由区分6から.Visible = False
        '
        'lbl自由区分5から
        '
        Me.lbl自由区分5から.BackColor = System.Drawing.Color.Transparent
        Me.lbl自由区分5から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分5から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分5から.ForeColor = System.Drawing.Color.Black
        Me.lbl自由区分5から.Location = New System.Drawing.Point(788, 318)
        Me.lbl自由区分5から.Name = "lbl自由区分5から"
        Me.lbl自由区分5から.Size = New System.Drawing.Size(22, 20)
        Me.lbl自由区分5から.TabIndex = 255
        Me.lbl自由区分5から.Text = "～"
        Me.lbl自由区分5から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl自由区分5から.Visible = False
        '
        'lbl自由区分4から
        '
        Me.lbl自由区分4から.BackColor = System.Drawing.Color.Transparent
        Me.lbl自由区分4から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分4から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分4から.ForeColor = System.Drawing.Color.Black
        Me.lbl自由区分4から.Location = New System.Drawing.Point(788, 278)
        Me.lbl自由区分4から.Name = "lbl自由区分4から"
        Me.lbl自由区分4から.Size = New System.Drawing.Size(22, 20)
        Me.lbl自由区分4から.TabIndex = 254
        Me.lbl自由区分4から.Text = "～"
        Me.lbl自由区分4から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl自由区分4から.Visible = False
        '
        'lbl自由区分3から
        '
        Me.lbl自由区分3から.BackColor = System.Drawing.Color.Transparent
        Me.lbl自由区分3から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分3から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分3から.ForeColor = System.Drawing.Color.Black
        Me.lbl自由区分3から.Location = New System.Drawing.Point(788, 238)
        Me.lbl自由区分3から.Name = "lbl自由区分3から"
        Me.lbl自由区分3から.Size = New System.Drawing.Size(22, 20)
        Me.lbl自由区分3から.TabIndex = 253
        Me.lbl自由区分3から.Text = "～"
        Me.lbl自由区分3から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl自由区分3から.Visible = False
        '
        'lbl自由区分2から
        '
        Me.lbl自由区分2から.BackColor = System.Drawing.Color.Transparent
        Me.lbl自由区分2から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分2から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分2から.ForeColor = System.Drawing.Color.Black
        Me.lbl自由区分2から.Location = New System.Drawing.Point(788, 198)
        Me.lbl自由区分2から.Name = "lbl自由区分2から"
        Me.lbl自由区分2から.Size = New System.Drawing.Size(22, 20)
        Me.lbl自由区分2から.TabIndex = 252
        Me.lbl自由区分2から.Text = "～"
        Me.lbl自由区分2から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl自由区分2から.Visible = False
        '
        'lbl自由区分1から
        '
        Me.lbl自由区分1から.BackColor = System.Drawing.Color.Transparent
        Me.lbl自由区分1から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分1から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分1から.ForeColor = System.Drawing.Color.Black
        Me.lbl自由区分1から.Location = New System.Drawing.Point(788, 158)
        Me.lbl自由区分1から.Name = "lbl自由区分1から"
        Me.lbl自由区分1から.Size = New System.Drawing.Size(22, 20)
        Me.lbl自由区分1から.TabIndex = 251
        Me.lbl自由区分1から.Text = "～"
        Me.lbl自由区分1から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl自由区分1から.Visible = False
        '
        'lbl誕生月から
        '
        Me.lbl誕生月から.BackColor = System.Drawing.Color.Transparent
        Me.lbl誕生月から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl誕生月から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl誕生月から.ForeColor = System.Drawing.Color.Black
        Me.lbl誕生月から.Location = New System.Drawing.Point(317, 295)
        Me.lbl誕生月から.Name = "lbl誕生月から"
        Me.lbl誕生月から.Size = New System.Drawing.Size(22, 20)
        Me.lbl誕生月から.TabIndex = 250
        Me.lbl誕生月から.Text = "～"
        Me.lbl誕生月から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl誕生月から.Visible = False
        '
        'lbl抽出リストから
        '
        Me.lbl抽出リストから.BackColor = System.Drawing.Color.Transparent
        Me.lbl抽出リストから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl抽出リストから.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl抽出リストから.ForeColor = System.Drawing.Color.Black
        Me.lbl抽出リストから.Location = New System.Drawing.Point(317, 255)
        Me.lbl抽出リストから.Name = "lbl抽出リストから"
        Me.lbl抽出リストから.Size = New System.Drawing.Size(22, 20)
        Me.lbl抽出リストから.TabIndex = 249
        Me.lbl抽出リストから.Text = "～"
        Me.lbl抽出リストから.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl抽出リストから.Visible = False
        '
        'lbl商圏から
        '
        Me.lbl商圏から.BackColor = System.Drawing.Color.Transparent
        Me.lbl商圏から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商圏から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商圏から.ForeColor = System.Drawing.Color.Black
        Me.lbl商圏から.Location = New System.Drawing.Point(317, 215)
        Me.lbl商圏から.Name = "lbl商圏から"
        Me.lbl商圏から.Size = New System.Drawing.Size(22, 20)
        Me.lbl商圏から.TabIndex = 248
        Me.lbl商圏から.Text = "～"
        Me.lbl商圏から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl商圏から.Visible = False
        '
        'lbl担当者から
        '
        Me.lbl担当者から.BackColor = System.Drawing.Color.Transparent
        Me.lbl担当者から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当者から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当者から.ForeColor = System.Drawing.Color.Black
        Me.lbl担当者から.Location = New System.Drawing.Point(317, 95)
        Me.lbl担当者から.Name = "lbl担当者から"
        Me.lbl担当者から.Size = New System.Drawing.Size(22, 20)
        Me.lbl担当者から.TabIndex = 247
        Me.lbl担当者から.Text = "～"
        Me.lbl担当者から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl担当者から.Visible = False
        '
        'lbl加入店舗から
        '
        Me.lbl加入店舗から.BackColor = System.Drawing.Color.Transparent
        Me.lbl加入店舗から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl加入店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl加入店舗から.ForeColor = System.Drawing.Color.Black
        Me.lbl加入店舗から.Location = New System.Drawing.Point(317, 55)
        Me.lbl加入店舗から.Name = "lbl加入店舗から"
        Me.lbl加入店舗から.Size = New System.Drawing.Size(22, 20)
        Me.lbl加入店舗から.TabIndex = 246
        Me.lbl加入店舗から.Text = "～"
        Me.lbl加入店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl加入店舗から.Visible = False
        '
        'cbo最終来店日T
        '
        Me.cbo最終来店日T.FormattingEnabled = True
        Me.cbo最終来店日T.Location = New System.Drawing.Point(936, 104)
        Me.cbo最終来店日T.Name = "cbo最終来店日T"
        Me.cbo最終来店日T.Size = New System.Drawing.Size(20, 20)
        Me.cbo最終来店日T.TabIndex = 154
        Me.cbo最終来店日T.TabStop = False
        Me.cbo最終来店日T.Tag = "30"
        '
        'cbo最終来店日F
        '
        Me.cbo最終来店日F.FormattingEnabled = True
        Me.cbo最終来店日F.Location = New System.Drawing.Point(768, 104)
        Me.cbo最終来店日F.Name = "cbo最終来店日F"
        Me.cbo最終来店日F.Size = New System.Drawing.Size(20, 20)
        Me.cbo最終来店日F.TabIndex = 157
        Me.cbo最終来店日F.TabStop = False
        Me.cbo最終来店日F.Tag = "29"
        Me.cbo最終来店日F.Visible = False
        '
        'cbo集計期間T
        '
        Me.cbo集計期間T.FormattingEnabled = True
        Me.cbo集計期間T.Location = New System.Drawing.Point(936, 79)
        Me.cbo集計期間T.Name = "cbo集計期間T"
        Me.cbo集計期間T.Size = New System.Drawing.Size(20, 20)
        Me.cbo集計期間T.TabIndex = 156
        Me.cbo集計期間T.TabStop = False
        Me.cbo集計期間T.Tag = "28"
        Me.cbo集計期間T.Visible = False
        '
        'cbo集計期間F
        '
        Me.cbo集計期間F.FormattingEnabled = True
        Me.cbo集計期間F.Location = New System.Drawing.Point(768, 79)
        Me.cbo集計期間F.Name = "cbo集計期間F"
        Me.cbo集計期間F.Size = New System.Drawing.Size(20, 20)
        Me.cbo集計期間F.TabIndex = 167
        Me.cbo集計期間F.TabStop = False
        Me.cbo集計期間F.Tag = "27"
        Me.cbo集計期間F.Visible = False
        '
        'cboランクT
        '
        Me.cboランクT.FormattingEnabled = True
        Me.cboランクT.Location = New System.Drawing.Point(465, 175)
        Me.cboランクT.Name = "cboランクT"
        Me.cboランクT.Size = New System.Drawing.Size(20, 20)
        Me.cboランクT.TabIndex = 166
        Me.cboランクT.TabStop = False
        Me.cboランクT.Tag = "10"
        Me.cboランクT.Visible = False
        '
        'cboランクF
        '
        Me.cboランクF.FormattingEnabled = True
        Me.cboランクF.Location = New System.Drawing.Point(297, 175)
        Me.cboランクF.Name = "cboランクF"
        Me.cboランクF.Size = New System.Drawing.Size(20, 20)
        Me.cboランクF.TabIndex = 169
        Me.cboランクF.TabStop = False
        Me.cboランクF.Tag = "9"
        Me.cboランクF.Visible = False
        '
        'cbo地区T
        '
        Me.cbo地区T.FormattingEnabled = True
        Me.cbo地区T.Location = New System.Drawing.Point(465, 135)
        Me.cbo地区T.Name = "cbo地区T"
        Me.cbo地区T.Size = New System.Drawing.Size(20, 20)
        Me.cbo地区T.TabIndex = 168
        Me.cbo地区T.TabStop = False
        Me.cbo地区T.Tag = "8"
        Me.cbo地区T.Visible = False
        '
        'cbo地区F
        '
        Me.cbo地区F.FormattingEnabled = True
        Me.cbo地区F.Location = New System.Drawing.Point(297, 135)
        Me.cbo地区F.Name = "cbo地区F"
        Me.cbo地区F.Size = New System.Drawing.Size(20, 20)
        Me.cbo地区F.TabIndex = 163
        Me.cbo地区F.TabStop = False
        Me.cbo地区F.Tag = "7"
        Me.cbo地区F.Visible = False
        '
        'cbo職業T
        '
        Me.cbo職業T.FormattingEnabled = True
        Me.cbo職業T.Location = New System.Drawing.Point(465, 400)
        Me.cbo職業T.Name = "cbo職業T"
        Me.cbo職業T.Size = New System.Drawing.Size(20, 20)
        Me.cbo職業T.TabIndex = 162
        Me.cbo職業T.TabStop = False
        Me.cbo職業T.Tag = "22"
        Me.cbo職業T.Visible = False
        '
        'cbo職業F
        '
        Me.cbo職業F.FormattingEnabled = True
        Me.cbo職業F.Location = New System.Drawing.Point(297, 400)
        Me.cbo職業F.Name = "cbo職業F"
        Me.cbo職業F.Size = New System.Drawing.Size(20, 20)
        Me.cbo職業F.TabIndex = 175
        Me.cbo職業F.TabStop = False
        Me.cbo職業F.Tag = "21"
        Me.cbo職業F.Visible = False
        '
        'cbo入会日付T
        '
        Me.cbo入会日付T.FormattingEnabled = True
        Me.cbo入会日付T.Location = New System.Drawing.Point(936, 54)
        Me.cbo入会日付T.Name = "cbo入会日付T"
        Me.cbo入会日付T.Size = New System.Drawing.Size(20, 20)
        Me.cbo入会日付T.TabIndex = 164
        Me.cbo入会日付T.TabStop = False
        Me.cbo入会日付T.Tag = "26"
        '
        'cbo入会日付F
        '
        Me.cbo入会日付F.FormattingEnabled = True
        Me.cbo入会日付F.Location = New System.Drawing.Point(768, 54)
        Me.cbo入会日付F.Name = "cbo入会日付F"
        Me.cbo入会日付F.Size = New System.Drawing.Size(20, 20)
        Me.cbo入会日付F.TabIndex = 165
        Me.cbo入会日付F.TabStop = False
        Me.cbo入会日付F.Tag = "25"
        Me.cbo入会日付F.Visible = False
        '
        'cbo自由区分6T
        '
        Me.cbo自由区分6T.FormattingEnabled = True
        Me.cbo自由区分6T.Location = New System.Drawing.Point(936, 358)
        Me.cbo自由区分6T.Name = "cbo自由区分6T"
        Me.cbo自由区分6T.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分6T.TabIndex = 155
        Me.cbo自由区分6T.TabStop = False
        Me.cbo自由区分6T.Tag = "44"
        Me.cbo自由区分6T.Visible = False
        '
        'cbo自由区分6F
        '
        Me.cbo自由区分6F.FormattingEnabled = True
        Me.cbo自由区分6F.Location = New System.Drawing.Point(768, 358)
        Me.cbo自由区分6F.Name = "cbo自由区分6F"
        Me.cbo自由区分6F.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分6F.TabIndex = 160
        Me.cbo自由区分6F.TabStop = False
        Me.cbo自由区分6F.Tag = "43"
        Me.cbo自由区分6F.Visible = False
        '
        'cbo自由区分5T
        '
        Me.cbo自由区分5T.FormattingEnabled = True
        Me.cbo自由区分5T.Location = New System.Drawing.Point(936, 318)
        Me.cbo自由区分5T.Name = "cbo自由区分5T"
        Me.cbo自由区分5T.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分5T.TabIndex = 161
        Me.cbo自由区分5T.TabStop = False
        Me.cbo自由区分5T.Tag = "42"
        Me.cbo自由区分5T.Visible = False
        '
        'cbo自由区分5F
        '
        Me.cbo自由区分5F.FormattingEnabled = True
        Me.cbo自由区分5F.Location = New System.Drawing.Point(768, 318)
        Me.cbo自由区分5F.Name = "cbo自由区分5F"
        Me.cbo自由区分5F.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分5F.TabIndex = 158
        Me.cbo自由区分5F.TabStop = False
        Me.cbo自由区分5F.Tag = "41"
        Me.cbo自由区分5F.Visible = False
        '
        'cbo自由区分4T
        '
        Me.cbo自由区分4T.FormattingEnabled = True
        Me.cbo自由区分4T.Location = New System.Drawing.Point(936, 278)
        Me.cbo自由区分4T.Name = "cbo自由区分4T"
        Me.cbo自由区分4T.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分4T.TabIndex = 159
        Me.cbo自由区分4T.TabStop = False
        Me.cbo自由区分4T.Tag = "40"
        Me.cbo自由区分4T.Visible = False
        '
        'cbo自由区分4F
        '
        Me.cbo自由区分4F.FormattingEnabled = True
        Me.cbo自由区分4F.Location = New System.Drawing.Point(768, 278)
        Me.cbo自由区分4F.Name = "cbo自由区分4F"
        Me.cbo自由区分4F.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分4F.TabIndex = 170
        Me.cbo自由区分4F.TabStop = False
        Me.cbo自由区分4F.Tag = "39"
        Me.cbo自由区分4F.Visible = False
        '
        'cbo自由区分3T
        '
        Me.cbo自由区分3T.FormattingEnabled = True
        Me.cbo自由区分3T.Location = New System.Drawing.Point(936, 238)
        Me.cbo自由区分3T.Name = "cbo自由区分3T"
        Me.cbo自由区分3T.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分3T.TabIndex = 181
        Me.cbo自由区分3T.TabStop = False
        Me.cbo自由区分3T.Tag = "38"
        Me.cbo自由区分3T.Visible = False
        '
        'cbo自由区分3F
        '
        Me.cbo自由区分3F.FormattingEnabled = True
        Me.cbo自由区分3F.Location = New System.Drawing.Point(768, 238)
        Me.cbo自由区分3F.Name = "cbo自由区分3F"
        Me.cbo自由区分3F.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分3F.TabIndex = 180
        Me.cbo自由区分3F.TabStop = False
        Me.cbo自由区分3F.Tag = "37"
        Me.cbo自由区分3F.Visible = False
        '
        'cbo自由区分2T
        '
        Me.cbo自由区分2T.FormattingEnabled = True
        Me.cbo自由区分2T.Location = New System.Drawing.Point(936, 198)
        Me.cbo自由区分2T.Name = "cbo自由区分2T"
        Me.cbo自由区分2T.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分2T.TabIndex = 179
        Me.cbo自由区分2T.TabStop = False
        Me.cbo自由区分2T.Tag = "36"
        Me.cbo自由区分2T.Visible = False
        '
        'cbo自由区分2F
        '
        Me.cbo自由区分2F.FormattingEnabled = True
        Me.cbo自由区分2F.Location = New System.Drawing.Point(768, 198)
        Me.cbo自由区分2F.Name = "cbo自由区分2F"
        Me.cbo自由区分2F.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分2F.TabIndex = 182
        Me.cbo自由区分2F.TabStop = False
        Me.cbo自由区分2F.Tag = "35"
        Me.cbo自由区分2F.Visible = False
        '
        'cbo自由区分1F
        '
        Me.cbo自由区分1F.FormattingEnabled = True
        Me.cbo自由区分1F.Location = New System.Drawing.Point(768, 158)
        Me.cbo自由区分1F.Name = "cbo自由区分1F"
        Me.cbo自由区分1F.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分1F.TabIndex = 184
        Me.cbo自由区分1F.TabStop = False
        Me.cbo自由区分1F.Tag = "33"
        Me.cbo自由区分1F.Visible = False
        '
        'cbo抽出リストT
        '
        Me.cbo抽出リストT.FormattingEnabled = True
        Me.cbo抽出リストT.Location = New System.Drawing.Point(465, 255)
        Me.cbo抽出リストT.Name = "cbo抽出リストT"
        Me.cbo抽出リストT.Size = New System.Drawing.Size(20, 20)
        Me.cbo抽出リストT.TabIndex = 183
        Me.cbo抽出リストT.TabStop = False
        Me.cbo抽出リストT.Tag = "14"
        Me.cbo抽出リストT.Visible = False
        '
        'cbo抽出リストF
        '
        Me.cbo抽出リストF.FormattingEnabled = True
        Me.cbo抽出リストF.Location = New System.Drawing.Point(297, 255)
        Me.cbo抽出リストF.Name = "cbo抽出リストF"
        Me.cbo抽出リストF.Size = New System.Drawing.Size(20, 20)
        Me.cbo抽出リストF.TabIndex = 178
        Me.cbo抽出リストF.TabStop = False
        Me.cbo抽出リストF.Tag = "13"
        Me.cbo抽出リストF.Visible = False
        '
        'cbo商圏T
        '
        Me.cbo商圏T.FormattingEnabled = True
        Me.cbo商圏T.Location = New System.Drawing.Point(465, 215)
        Me.cbo商圏T.Name = "cbo商圏T"
        Me.cbo商圏T.Size = New System.Drawing.Size(20, 20)
        Me.cbo商圏T.TabIndex = 173
        Me.cbo商圏T.TabStop = False
        Me.cbo商圏T.Tag = "12"
        Me.cbo商圏T.Visible = False
        '
        'cbo商圏F
        '
        Me.cbo商圏F.FormattingEnabled = True
        Me.cbo商圏F.Location = New System.Drawing.Point(297, 215)
        Me.cbo商圏F.Name = "cbo商圏F"
        Me.cbo商圏F.Size = New System.Drawing.Size(20, 20)
        Me.cbo商圏F.TabIndex = 172
        Me.cbo商圏F.TabStop = False
        Me.cbo商圏F.Tag = "11"
        Me.cbo商圏F.Visible = False
        '
        'cbo担当者T
        '
        Me.cbo担当者T.FormattingEnabled = True
        Me.cbo担当者T.Location = New System.Drawing.Point(465, 95)
        Me.cbo担当者T.Name = "cbo担当者T"
        Me.cbo担当者T.Size = New System.Drawing.Size(20, 20)
        Me.cbo担当者T.TabIndex = 171
        Me.cbo担当者T.TabStop = False
        Me.cbo担当者T.Tag = "6"
        Me.cbo担当者T.Visible = False
        '
        'cbo担当者F
        '
        Me.cbo担当者F.FormattingEnabled = True
        Me.cbo担当者F.Location = New System.Drawing.Point(297, 95)
        Me.cbo担当者F.Name = "cbo担当者F"
        Me.cbo担当者F.Size = New System.Drawing.Size(20, 20)
        Me.cbo担当者F.TabIndex = 174
        Me.cbo担当者F.TabStop = False
        Me.cbo担当者F.Tag = "5"
        Me.cbo担当者F.Visible = False
        '
        'cbo加入店舗T
        '
        Me.cbo加入店舗T.FormattingEnabled = True
        Me.cbo加入店舗T.Location = New System.Drawing.Point(465, 55)
        Me.cbo加入店舗T.Name = "cbo加入店舗T"
        Me.cbo加入店舗T.Size = New System.Drawing.Size(20, 20)
        Me.cbo加入店舗T.TabIndex = 177
        Me.cbo加入店舗T.TabStop = False
        Me.cbo加入店舗T.Tag = "4"
        Me.cbo加入店舗T.Visible = False
        '
        'cbo加入店舗F
        '
        Me.cbo加入店舗F.FormattingEnabled = True
        Me.cbo加入店舗F.Location = New System.Drawing.Point(297, 55)
        Me.cbo加入店舗F.Name = "cbo加入店舗F"
        Me.cbo加入店舗F.Size = New System.Drawing.Size(20, 20)
        Me.cbo加入店舗F.TabIndex = 176
        Me.cbo加入店舗F.TabStop = False
        Me.cbo加入店舗F.Tag = "3"
        Me.cbo加入店舗F.Visible = False
        '
        'txt期間買上額T
        '
        Me.txt期間買上額T.BackColor = System.Drawing.SystemColors.Window
        Me.txt期間買上額T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt期間買上額T.Location = New System.Drawing.Point(811, 129)
        Me.txt期間買上額T.MaxLength = 12
        Me.txt期間買上額T.Name = "txt期間買上額T"
        Me.txt期間買上額T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角OK
        Me.txt期間買上額T.NnsDecimal = 0
        Me.txt期間買上額T.NnsDefault = ""
        Me.txt期間買上額T.NnsErrValue = False
        Me.txt期間買上額T.NnsExitCheck = True
        Me.txt期間買上額T.NnsFormat = ""
        Me.txt期間買上額T.NnsMaxByte = 10
        Me.txt期間買上額T.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txt期間買上額T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt期間買上額T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字Only
        Me.txt期間買上額T.NnsMsg = ""
        Me.txt期間買上額T.NnsNextFocus = True
        Me.txt期間買上額T.NnsOnlyChar = ""
        Me.txt期間買上額T.NnsSelAll = True
        Me.txt期間買上額T.Nnsﾏｲﾅｽ = False
        Me.txt期間買上額T.Size = New System.Drawing.Size(125, 20)
        Me.txt期間買上額T.TabIndex = 233
        Me.txt期間買上額T.Tag = "32"
        Me.txt期間買上額T.Text = "9999,999,999"
        Me.txt期間買上額T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt期間買上額T.Visible = False
        '
        'txt期間買上額F
        '
        Me.txt期間買上額F.BackColor = System.Drawing.SystemColors.Window
        Me.txt期間買上額F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt期間買上額F.Location = New System.Drawing.Point(643, 129)
        Me.txt期間買上額F.MaxLength = 12
        Me.txt期間買上額F.Name = "txt期間買上額F"
        Me.txt期間買上額F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角OK
        Me.txt期間買上額F.NnsDecimal = 0
        Me.txt期間買上額F.NnsDefault = ""
        Me.txt期間買上額F.NnsErrValue = False
        Me.txt期間買上額F.NnsExitCheck = True
        Me.txt期間買上額F.NnsFormat = ""
        Me.txt期間買上額F.NnsMaxByte = 10
        Me.txt期間買上額F.NnsMaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txt期間買上額F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt期間買上額F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字Only
        Me.txt期間買上額F.NnsMsg = ""
        Me.txt期間買上額F.NnsNextFocus = True
        Me.txt期間買上額F.NnsOnlyChar = ""
        Me.txt期間買上額F.NnsSelAll = True
        Me.txt期間買上額F.Nnsﾏｲﾅｽ = False
        Me.txt期間買上額F.Size = New System.Drawing.Size(125, 20)
        Me.txt期間買上額F.TabIndex = 232
        Me.txt期間買上額F.Tag = "31"
        Me.txt期間買上額F.Text = "9999,999,999"
        Me.txt期間買上額F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt期間買上額F.Visible = False
        '
        'txt最終来店日T
        '
        Me.txt最終来店日T.BackColor = System.Drawing.SystemColors.Window
        Me.txt最終来店日T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt最終来店日T.Location = New System.Drawing.Point(811, 104)
        Me.txt最終来店日T.MaxLength = 8
        Me.txt最終来店日T.Name = "txt最終来店日T"
        Me.txt最終来店日T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角OK
        Me.txt最終来店日T.NnsDecimal = 0
        Me.txt最終来店日T.NnsDefault = ""
        Me.txt最終来店日T.NnsErrValue = False
        Me.txt最終来店日T.NnsExitCheck = True
        Me.txt最終来店日T.NnsFormat = ""
        Me.txt最終来店日T.NnsMaxByte = 8
        Me.txt最終来店日T.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
    End Sub

End Class
