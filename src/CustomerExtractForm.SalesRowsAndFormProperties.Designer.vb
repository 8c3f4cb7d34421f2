Partial Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '変更するには、Windows フォーム デザイナーを使用してください。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txt売上店舗T
        '
        Me.txt売上店舗T.Visible = False
        '
        'txt売上店舗F
        '
        Me.txt売上店舗F.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上店舗F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上店舗F.Location = New System.Drawing.Point(158, 45)
        Me.txt売上店舗F.MaxLength = 5
        Me.txt売上店舗F.Name = "txt売上店舗F"
        Me.txt売上店舗F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字ぜんぶ
        Me.txt売上店舗F.NnsDecimal = 0
        Me.txt売上店舗F.NnsDefault = ""
        Me.txt売上店舗F.NnsErrValue = False
        Me.txt売上店舗F.NnsExitCheck = True
        Me.txt売上店舗F.NnsFormat = ""
        Me.txt売上店舗F.NnsMaxByte = 5
        Me.txt売上店舗F.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt売上店舗F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上店舗F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.必須入力
        Me.txt売上店舗F.NnsMsg = "範囲エラー"
        Me.txt売上店舗F.NnsNextFocus = True
        Me.txt売上店舗F.NnsOnlyChar = ""
        Me.txt売上店舗F.NnsSelAll = True
        Me.txt売上店舗F.Nnsﾏｲﾅｽ = False
        Me.txt売上店舗F.Size = New System.Drawing.Size(125, 20)
        Me.txt売上店舗F.TabIndex = 274
        Me.txt売上店舗F.Tag = "47"
        Me.txt売上店舗F.Text = "99999"
        Me.txt売上店舗F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上店舗F.Visible = False
        '
        'btn売上部門
        '
        Me.btn売上部門.Location = New System.Drawing.Point(482, 121)
        Me.btn売上部門.Name = "btn売上部門"
        Me.btn売上部門.Size = New System.Drawing.Size(150, 25)
        Me.btn売上部門.TabIndex = 305
        Me.btn売上部門.TabStop = False
        Me.btn売上部門.Text = "売上部門"
        Me.btn売上部門.UseVisualStyleBackColor = True
        Me.btn売上部門.Visible = False
        '
        'lbl売上回数から
        '
        Me.lbl売上回数から.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上回数から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上回数から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上回数から.ForeColor = System.Drawing.Color.Black
        Me.lbl売上回数から.Location = New System.Drawing.Point(294, 245)
        Me.lbl売上回数から.Name = "lbl売上回数から"
        Me.lbl売上回数から.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上回数から.TabIndex = 304
        Me.lbl売上回数から.Text = "～"
        Me.lbl売上回数から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上回数から.Visible = False
        '
        'txt売上回数T
        '
        Me.txt売上回数T.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上回数T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上回数T.Location = New System.Drawing.Point(334, 245)
        Me.txt売上回数T.MaxLength = 5
        Me.txt売上回数T.Name = "txt売上回数T"
        Me.txt売上回数T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字ぜんぶ
        Me.txt売上回数T.NnsDecimal = 0
        Me.txt売上回数T.NnsDefault = ""
        Me.txt売上回数T.NnsErrValue = False
        Me.txt売上回数T.NnsExitCheck = True
        Me.txt売上回数T.NnsFormat = ""
        Me.txt売上回数T.NnsMaxByte = 5
        Me.txt売上回数T.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt売上回数T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上回数T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.必須入力
        Me.txt売上回数T.NnsMsg = ""
        Me.txt売上回数T.NnsNextFocus = True
        Me.txt売上回数T.NnsOnlyChar = ""
        Me.txt売上回数T.NnsSelAll = True
        Me.txt売上回数T.Nnsﾏｲﾅｽ = False
        Me.txt売上回数T.Size = New System.Drawing.Size(125, 20)
        Me.txt売上回数T.TabIndex = 303
        Me.txt売上回数T.Tag = "60"
        Me.txt売上回数T.Text = "99999"
        Me.txt売上回数T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上回数T.Visible = False
        '
        'txt売上回数F
        '
        Me.txt売上回数F.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上回数F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上回数F.Location = New System.Drawing.Point(166, 245)
        Me.txt売上回数F.MaxLength = 5
        Me.txt売上回数F.Name = "txt売上回数F"
        Me.txt売上回数F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字ぜんぶ
        Me.txt売上回数F.NnsDecimal = 0
        Me.txt売上回数F.NnsDefault = ""
        Me.txt売上回数F.NnsErrValue = False
        Me.txt売上回数F.NnsExitCheck = True
        Me.txt売上回数F.NnsFormat = ""
        Me.txt売上回数F.NnsMaxByte = 5
        Me.txt売上回数F.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt売上回数F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上回数F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.必須入力
        Me.txt売上回数F.NnsMsg = "範囲エラー"
        Me.txt売上回数F.NnsNextFocus = True
        Me.txt売上回数F.NnsOnlyChar = ""
        Me.txt売上回数F.NnsSelAll = True
        Me.txt売上回数F.Nnsﾏｲﾅｽ = False
        Me.txt売上回数F.Size = New System.Drawing.Size(125, 20)
        Me.txt売上回数F.TabIndex = 302
        Me.txt売上回数F.Tag = "59"
        Me.txt売上回数F.Text = "99999"
        Me.txt売上回数F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上回数F.Visible = False
        '
        'lbl売上回数
        '
        Me.lbl売上回数.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上回数.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上回数.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上回数.ForeColor = System.Drawing.Color.Black
        Me.lbl売上回数.Location = New System.Drawing.Point(14, 245)
        Me.lbl売上回数.Name = "lbl売上回数"
        Me.lbl売上回数.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上回数.TabIndex = 301
        Me.lbl売上回数.Text = "売上回数："
        Me.lbl売上回数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上回数.Visible = False
        '
        'lbl売上金額から
        '
        Me.lbl売上金額から.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上金額から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上金額から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上金額から.ForeColor = System.Drawing.Color.Black
        Me.lbl売上金額から.Location = New System.Drawing.Point(294, 213)
        Me.lbl売上金額から.Name = "lbl売上金額から"
        Me.lbl売上金額から.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上金額から.TabIndex = 300
        Me.lbl売上金額から.Text = "～"
        Me.lbl売上金額から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上金額から.Visible = False
        '
        'txt売上金額T
        '
        Me.txt売上金額T.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上金額T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上金額T.Location = New System.Drawing.Point(334, 213)
        Me.txt売上金額T.MaxLength = 8
        Me.txt売上金額T.Name = "txt売上金額T"
        Me.txt売上金額T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字ぜんぶ
        Me.txt売上金額T.NnsDecimal = 0
        Me.txt売上金額T.NnsDefault = ""
        Me.txt売上金額T.NnsErrValue = False
        Me.txt売上金額T.NnsExitCheck = True
        Me.txt売上金額T.NnsFormat = ""
        Me.txt売上金額T.NnsMaxByte = 8
        Me.txt売上金額T.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt売上金額T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上金額T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.必須入力
        Me.txt売上金額T.NnsMsg = ""
        Me.txt売上金額T.NnsNextFocus = True
        Me.txt売上金額T.NnsOnlyChar = ""
        Me.txt売上金額T.NnsSelAll = True
        Me.txt売上金額T.Nnsﾏｲﾅｽ = False
        Me.txt売上金額T.Size = New System.Drawing.Size(125, 20)
        Me.txt売上金額T.TabIndex = 299
        Me.txt売上金額T.Tag = "54"
        Me.txt売上金額T.Text = "99999"
        Me.txt売上金額T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上金額T.Visible = False
        '
        'txt売上金額F
        '
        Me.txt売上金額F.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上金額F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上金額F.Location = New System.Drawing.Point(166, 213)
        Me.txt売上金額F.MaxLength = 8
        Me.txt売上金額F.Name = "txt売上金額F"
        Me.txt売上金額F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字ぜんぶ
        Me.txt売上金額F.NnsDecimal = 0
        Me.txt売上金額F.NnsDefault = ""
        Me.txt売上金額F.NnsErrValue = False
        Me.txt売上金額F.NnsExitCheck = True
        Me.txt売上金額F.NnsFormat = "#,##0"
        Me.txt売上金額F.NnsMaxByte = 8
        Me.txt売上金額F.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt売上金額F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上金額F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.必須入力
        Me.txt売上金額F.NnsMsg = "範囲エラー"
        Me.txt売上金額F.NnsNextFocus = True
        Me.txt売上金額F.NnsOnlyChar = ""
        Me.txt売上金額F.NnsSelAll = True
        Me.txt売上金額F.Nnsﾏｲﾅｽ = False
        Me.txt売上金額F.Size = New System.Drawing.Size(125, 20)
        Me.txt売上金額F.TabIndex = 298
        Me.txt売上金額F.Tag = "53"
        Me.txt売上金額F.Text = "99999"
        Me.txt売上金額F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上金額F.Visible = False
        '
        'lbl売上金額
        '
        Me.lbl売上金額.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上金額.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上金額.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上金額.ForeColor = System.Drawing.Color.Black
        Me.lbl売上金額.Location = New System.Drawing.Point(14, 213)
        Me.lbl売上金額.Name = "lbl売上金額"
        Me.lbl売上金額.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上金額.TabIndex = 297
        Me.lbl売上金額.Text = "売上金額："
        Me.lbl売上金額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上金額.Visible = False
        '
        'lbl売上商品から
        '
        Me.lbl売上商品から.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上商品から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上商品から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上商品から.ForeColor = System.Drawing.Color.Black
        Me.lbl売上商品から.Location = New System.Drawing.Point(307, 165)
        Me.lbl売上商品から.Name = "lbl売上商品から"
        Me.lbl売上商品から.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上商品から.TabIndex = 292
        Me.lbl売上商品から.Text = "～"
        Me.lbl売上商品から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上商品から.Visible = False
        '
        'cbo売上商品T
        '
        Me.cbo売上商品T.FormattingEnabled = True
        Me.cbo売上商品T.Location = New System.Drawing.Point(455, 165)
        Me.cbo売上商品T.Name = "cbo売上商品T"
        Me.cbo売上商品T.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上商品T.TabIndex = 288
        Me.cbo売上商品T.TabStop = False
        Me.cbo売上商品T.Tag = "4"
        Me.cbo売上商品T.Visible = False
        '
        'cbo売上商品F
        '
        Me.cbo売上商品F.FormattingEnabled = True
        Me.cbo売上商品F.Location = New System.Drawing.Point(287, 165)
        Me.cbo売上商品F.Name = "cbo売上商品F"
        Me.cbo売上商品F.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上商品F.TabIndex = 287
        Me.cbo売上商品F.TabStop = False
        Me.cbo売上商品F.Tag = "3"
        Me.cbo売上商品F.Visible = False
        '
        'lbl売上商品
        '
        Me.lbl売上商品.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上商品.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上商品.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上商品.ForeColor = System.Drawing.Color.Black
        Me.lbl売上商品.Location = New System.Drawing.Point(10, 165)
        Me.lbl売上商品.Name = "lbl売上商品"
        Me.lbl売上商品.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上商品.TabIndex = 289
        Me.lbl売上商品.Text = "売上商品："
        Me.lbl売上商品.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上商品.Visible = False
        '
        'lbl売上商品F
        '
        Me.lbl売上商品F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上商品F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上商品F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上商品F.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上商品F.Location = New System.Drawing.Point(162, 186)
        Me.lbl売上商品F.Name = "lbl売上商品F"
        Me.lbl売上商品F.Size = New System.Drawing.Size(312, 19)
        Me.lbl売上商品F.TabIndex = 293
        Me.lbl売上商品F.Text = "加入店舗名"
        Me.lbl売上商品F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上商品F.Visible = False
        '
        'lbl売上商品T
        '
        Me.lbl売上商品T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上商品T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上商品T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上商品T.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上商品T.Location = New System.Drawing.Point(330, 205)
        Me.lbl売上商品T.Name = "lbl売上商品T"
        Me.lbl売上商品T.Size = New System.Drawing.Size(145, 16)
        Me.lbl売上商品T.TabIndex = 294
        Me.lbl売上商品T.Text = "加入店舗名"
        Me.lbl売上商品T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上商品T.Visible = False
        '
        'lbl売上部門から
        '
        Me.lbl売上部門から.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上部門から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上部門から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上部門から.ForeColor = System.Drawing.Color.Black
        Me.lbl売上部門から.Location = New System.Drawing.Point(307, 121)
        Me.lbl売上部門から.Name = "lbl売上部門から"
        Me.lbl売上部門から.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上部門から.TabIndex = 284
        Me.lbl売上部門から.Text = "～"
        Me.lbl売上部門から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上部門から.Visible = False
        '
        'cbo売上部門T
        '
        Me.cbo売上部門T.FormattingEnabled = True
        Me.cbo売上部門T.Location = New System.Drawing.Point(455, 121)
        Me.cbo売上部門T.Name = "cbo売上部門T"
        Me.cbo売上部門T.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上部門T.TabIndex = 280
        Me.cbo売上部門T.TabStop = False
        Me.cbo売上部門T.Tag = "4"
        Me.cbo売上部門T.Visible = False
        '
        'cbo売上部門F
        '
        Me.cbo売上部門F.FormattingEnabled = True
        Me.cbo売上部門F.Location = New System.Drawing.Point(287, 121)
        Me.cbo売上部門F.Name = "cbo売上部門F"
        Me.cbo売上部門F.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上部門F.TabIndex = 279
        Me.cbo売上部門F.TabStop = False
        Me.cbo売上部門F.Tag = "3"
        Me.cbo売上部門F.Visible = False
        '
        'lbl売上部門
        '
        Me.lbl売上部門.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上部門.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上部門.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上部門.ForeColor = System.Drawing.Color.Black
        Me.lbl売上部門.Location = New System.Drawing.Point(10, 121)
        Me.lbl売上部門.Name = "lbl売上部門"
        Me.lbl売上部門.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上部門.TabIndex = 281
        Me.lbl売上部門.Text = "売上部門："
        Me.lbl売上部門.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上部門.Visible = False
        '
        'lbl売上部門F
        '
        Me.lbl売上部門F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上部門F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上部門F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上部門F.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上部門F.Location = New System.Drawing.Point(162, 142)
        Me.lbl売上部門F.Name = "lbl売上部門F"
        Me.lbl売上部門F.Size = New System.Drawing.Size(145, 16)
        Me.lbl売上部門F.TabIndex = 285
        Me.lbl売上部門F.Text = "加入店舗名"
        Me.lbl売上部門F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上部門F.Visible = False
        '
        'lbl売上部門T
        '
        Me.lbl売上部門T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上部門T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上部門T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上部門T.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上部門T.Location = New System.Drawing.Point(330, 142)
        Me.lbl売上部門T.Name = "lbl売上部門T"
        Me.lbl売上部門T.Size = New System.Drawing.Size(145, 16)
        Me.lbl売上部門T.TabIndex = 286
        Me.lbl売上部門T.Text = "加入店舗名"
        Me.lbl売上部門T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上部門T.Visible = False
        '
        'lbl売上店舗から
        '
        Me.lbl売上店舗から.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上店舗から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上店舗から.ForeColor = System.Drawing.Color.Black
        Me.lbl売上店舗から.Location = New System.Drawing.Point(303, 45)
        Me.lbl売上店舗から.Name = "lbl売上店舗から"
        Me.lbl売上店舗から.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上店舗から.TabIndex = 276
        Me.lbl売上店舗から.Text = "～"
        Me.lbl売上店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上店舗から.Visible = False
        '
        'cbo売上店舗T
        '
        Me.cbo売上店舗T.FormattingEnabled = True
        Me.cbo売上店舗T.Location = New System.Drawing.Point(451, 45)
        Me.cbo売上店舗T.Name = "cbo売上店舗T"
        Me.cbo売上店舗T.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上店舗T.TabIndex = 272
        Me.cbo売上店舗T.TabStop = False
        Me.cbo売上店舗T.Tag = "4"
        Me.cbo売上店舗T.Visible = False
        '
        'cbo売上店舗F
        '
        Me.cbo売上店舗F.FormattingEnabled = True
        Me.cbo売上店舗F.Location = New System.Drawing.Point(283, 45)
        Me.cbo売上店舗F.Name = "cbo売上店舗F"
        Me.cbo売上店舗F.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上店舗F.TabIndex = 271
        Me.cbo売上店舗F.TabStop = False
        Me.cbo売上店舗F.Tag = "3"
        Me.cbo売上店舗F.Visible = False
        '
        'lbl売上店舗
        '
        Me.lbl売上店舗.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上店舗.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上店舗.ForeColor = System.Drawing.Color.Black
        Me.lbl売上店舗.Location = New System.Drawing.Point(6, 45)
        Me.lbl売上店舗.Name = "lbl売上店舗"
        Me.lbl売上店舗.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上店舗.TabIndex = 273
        Me.lbl売上店舗.Text = "売上店舗："
        Me.lbl売上店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上店舗.Visible = False
        '
        'lbl売上店舗F
        '
        Me.lbl売上店舗F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上店舗F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上店舗F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上店舗F.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上店舗F.Location = New System.Drawing.Point(158, 66)
        Me.lbl売上店舗F.Name = "lbl売上店舗F"
        Me.lbl売上店舗F.Size = New System.Drawing.Size(145, 16)
        Me.lbl売上店舗F.TabIndex = 277
        Me.lbl売上店舗F.Text = "加入店舗名"
        Me.lbl売上店舗F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上店舗F.Visible = False
        '
        'lbl売上店舗T
        '
        Me.lbl売上店舗T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上店舗T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上店舗T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上店舗T.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上店舗T.Location = New System.Drawing.Point(326, 66)
        Me.lbl売上店舗T.Name = "lbl売上店舗T"
        Me.lbl売上店舗T.Size = New System.Drawing.Size(145, 16)
        Me.lbl売上店舗T.TabIndex = 278
        Me.lbl売上店舗T.Text = "加入店舗名"
        Me.lbl売上店舗T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上店舗T.Visible = False
        '
        'lbl売上日付から
        '
        Me.lbl売上日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上日付から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上日付から.ForeColor = System.Drawing.Color.Black
        Me.lbl売上日付から.Location = New System.Drawing.Point(303, 17)
        Me.lbl売上日付から.Name = "lbl売上日付から"
        Me.lbl売上日付から.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上日付から.TabIndex = 270
        Me.lbl売上日付から.Text = "～"
        Me.lbl売上日付から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上日付から.Visible = False
        '
        'cbo売上日付T
        '
        Me.cbo売上日付T.FormattingEnabled = True
        Me.cbo売上日付T.Location = New System.Drawing.Point(451, 17)
        Me.cbo売上日付T.Name = "cbo売上日付T"
        Me.cbo売上日付T.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上日付T.TabIndex = 265
        Me.cbo売上日付T.TabStop = False
        Me.cbo売上日付T.Tag = "46"
        Me.cbo売上日付T.Visible = False
        '
        'cbo売上日付F
        '
        Me.cbo売上日付F.FormattingEnabled = True
        Me.cbo売上日付F.Location = New System.Drawing.Point(283, 17)
        Me.cbo売上日付F.Name = "cbo売上日付F"
        Me.cbo売上日付F.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上日付F.TabIndex = 266
        Me.cbo売上日付F.TabStop = False
        Me.cbo売上日付F.Tag = "45"
        Me.cbo売上日付F.Visible = False
        '
        'txt売上日付T
        '
        Me.txt売上日付T.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上日付T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上日付T.Location = New System.Drawing.Point(326, 17)
        Me.txt売上日付T.MaxLength = 8
        Me.txt売上日付T.Name = "txt売上日付T"
        Me.txt売上日付T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字ぜんぶ
        Me.txt売上日付T.NnsDecimal = 0
        Me.txt売上日付T.NnsDefault = ""
        Me.txt売上日付T.NnsErrValue = False
        Me.txt売上日付T.NnsExitCheck = True
        Me.txt売上日付T.NnsFormat = ""
        Me.txt売上日付T.NnsMaxByte = 8
        Me.txt売上日付T.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt売上日付T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上日付T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付入力
        Me.txt売上日付T.NnsMsg = ""
        Me.txt売上日付T.NnsNextFocus = True
        Me.txt売上日付T.NnsOnlyChar = ""
        Me.txt売上日付T.NnsSelAll = True
        Me.txt売上日付T.Nnsﾏｲﾅｽ = False
        Me.txt売上日付T.Size = New System.Drawing.Size(125, 20)
        Me.txt売上日付T.TabIndex = 269
        Me.txt売上日付T.Tag = "46"
        Me.txt売上日付T.Text = "9999/99/99"
        Me.txt売上日付T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上日付T.Visible = False
        '
        'txt売上日付F
        '
        Me.txt売上日付F.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上日付F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上日付F.Location = New System.Drawing.Point(158, 17)
        Me.txt売上日付F.MaxLength = 8
        Me.txt売上日付F.Name = "txt売上日付F"
        Me.txt売上日付F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字ぜんぶ
        Me.txt売上日付F.NnsDecimal = 0
        Me.txt売上日付F.NnsDefault = ""
        Me.txt売上日付F.NnsErrValue = False
        Me.txt売上日付F.NnsExitCheck = True
        Me.txt売上日付F.NnsFormat = ""
        Me.txt売上日付F.NnsMaxByte = 8
        Me.txt売上日付F.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt売上日付F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上日付F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付入力
        Me.txt売上日付F.NnsMsg = ""
        Me.txt売上日付F.NnsNextFocus = True
        Me.txt売上日付F.NnsOnlyChar = ""
        Me.txt売上日付F.NnsSelAll = True
        Me.txt売上日付F.Nnsﾏｲﾅｽ = False
        Me.txt売上日付F.Size = New System.Drawing.Size(125, 20)
        Me.txt売上日付F.TabIndex = 268
        Me.txt売上日付F.Tag = "45"
        Me.txt売上日付F.Text = "9999/99/99"
        Me.txt売上日付F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上日付F.Visible = False
        '
        'lbl売上日付
        '
        Me.lbl売上日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上日付.ForeColor = System.Drawing.Color.Black
        Me.lbl売上日付.Location = New System.Drawing.Point(6, 17)
        Me.lbl売上日付.Name = "lbl売上日付"
        Me.lbl売上日付.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上日付.TabIndex = 267
        Me.lbl売上日付.Text = "売上日付 ："
        Me.lbl売上日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上日付.Visible = False
        '
        'lbl売上ゾーンT
        '
        Me.lbl売上ゾーンT.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上ゾーンT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上ゾーンT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上ゾーンT.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上ゾーンT.Location = New System.Drawing.Point(801, 186)
        Me.lbl売上ゾーンT.Name = "lbl売上ゾーンT"
        Me.lbl売上ゾーンT.Size = New System.Drawing.Size(145, 16)
        Me.lbl売上ゾーンT.TabIndex = 286
        Me.lbl売上ゾーンT.Text = "加入店舗名"
        Me.lbl売上ゾーンT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上ゾーンT.Visible = False
        '
        'lbl売上ゾーンF
        '
        Me.lbl売上ゾーンF.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上ゾーンF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上ゾーンF.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上ゾーンF.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上ゾーンF.Location = New System.Drawing.Point(633, 186)
        Me.lbl売上ゾーンF.Name = "lbl売上ゾーンF"
        Me.lbl売上ゾーンF.Size = New System.Drawing.Size(145, 16)
        Me.lbl売上ゾーンF.TabIndex = 285
        Me.lbl売上ゾーンF.Text = "加入店舗名"
        Me.lbl売上ゾーンF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上ゾーンF.Visible = False
        '
        'lbl売上ゾーン
        '
        Me.lbl売上ゾーン.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上ゾーン.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上ゾーン.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上ゾーン.ForeColor = System.Drawing.Color.Black
        Me.lbl売上ゾーン.Location = New System.Drawing.Point(481, 165)
        Me.lbl売上ゾーン.Name = "lbl売上ゾーン"
        Me.lbl売上ゾーン.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上ゾーン.TabIndex = 281
        Me.lbl売上ゾーン.Text = "売上ｿﾞｰﾝ："
        Me.lbl売上ゾーン.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上ゾーン.Visible = False
        '
        'cbo売上ゾーンF
        '
        Me.cbo売上ゾーンF.FormattingEnabled = True
        Me.cbo売上ゾーンF.Location = New System.Drawing.Point(758, 165)
        Me.cbo売上ゾーンF.Name = "cbo売上ゾーンF"
        Me.cbo売上ゾーンF.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上ゾーンF.TabIndex = 279
        Me.cbo売上ゾーンF.TabStop = False
        Me.cbo売上ゾーンF.Tag = "3"
        Me.cbo売上ゾーンF.Visible = False
        '
        'cbo売上ゾーンT
        '
        Me.cbo売上ゾーンT.FormattingEnabled = True
        Me.cbo売上ゾーンT.Location = New System.Drawing.Point(926, 165)
        Me.cbo売上ゾーンT.Name = "cbo売上ゾーンT"
        Me.cbo売上ゾーンT.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上ゾーンT.TabIndex = 280
        Me.cbo売上ゾーンT.TabStop = False
        Me.cbo売上ゾーンT.Tag = "4"
        Me.cbo売上ゾーンT.Visible = False
        '
        'lbl売上ゾーンから
        '
        Me.lbl売上ゾーンから.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上ゾーンから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上ゾーンから.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上ゾーンから.ForeColor = System.Drawing.Color.Black
        Me.lbl売上ゾーンから.Location = New System.Drawing.Point(778, 165)
        Me.lbl売上ゾーンから.Name = "lbl売上ゾーンから"
        Me.lbl売上ゾーンから.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上ゾーンから.TabIndex = 284
        Me.lbl売上ゾーンから.Text = "～"
        Me.lbl売上ゾーンから.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上ゾーンから.Visible = False
        '
        'txt売上ゾーンF
        '
        Me.txt売上ゾーンF.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上ゾーンF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上ゾーンF.Location = New System.Drawing.Point(633, 165)
        Me.txt売上ゾーンF.MaxLength = 5
        Me.txt売上ゾーンF.Name = "txt売上ゾーンF"
        Me.txt売上ゾーンF.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字ぜんぶ
        Me.txt売上ゾーンF.NnsDecimal = 0
        Me.txt売上ゾーンF.NnsDefault = ""
        Me.txt売上ゾーンF.NnsErrValue = False
        Me.txt売上ゾーンF.NnsExitCheck = True
        Me.txt売上ゾーンF.NnsFormat = ""
        Me.txt売上ゾーンF.NnsMaxByte = 5
        Me.txt売上ゾーンF.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt売上ゾーンF.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上ゾーンF.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.必須入力
        Me.txt売上ゾーンF.NnsMsg = "範囲エラー"
        Me.txt売上ゾーンF.NnsNextFocus = True
        Me.txt売上ゾーンF.NnsOnlyChar = ""
        Me.txt売上ゾーンF.NnsSelAll = True
        Me.txt売上ゾーンF.Nnsﾏｲﾅｽ = False
        Me.txt売上ゾーンF.Size = New System.Drawing.Size(125, 20)
        Me.txt売上ゾーンF.TabIndex = 282
        Me.txt売上ゾーンF.Tag = "73"
        Me.txt売上ゾーンF.Text = "99999"
        Me.txt売上ゾーンF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上ゾーンF.Visible = False
        '
        'txt売上ゾーンT
        '
        Me.txt売上ゾーンT.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上ゾーンT.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上ゾーンT.Location = New System.Drawing.Point(801, 165)
        Me.txt売上ゾーンT.MaxLength = 5
        Me.txt売上ゾーンT.Name = "txt売上ゾーンT"
        Me.txt売上ゾーンT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.文字ぜんぶ
        Me.txt売上ゾーンT.NnsDecimal = 0
        Me.txt売上ゾーンT.NnsDefault = ""
        Me.txt売上ゾーンT.NnsErrValue = False
        Me.txt売上ゾーンT.NnsExitCheck = True
        Me.txt売上ゾーンT.NnsFormat = ""
        Me.txt売上ゾーンT.NnsMaxByte = 5
        Me.txt売上ゾーンT.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt売上ゾーンT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上ゾーンT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.必須入力
        Me.txt売上ゾーンT.NnsMsg = ""
        Me.txt売上ゾーンT.NnsNextFocus = True
        Me.txt売上ゾーンT.NnsOnlyChar = ""
        Me.txt売上ゾーンT.NnsSelAll = True
        Me.txt売上ゾーンT.Nnsﾏｲﾅｽ = False
        Me.txt売上ゾーンT.Size = New System.Drawing.Size(125, 20)
        Me.txt売上ゾーンT.TabIndex = 283
        Me.txt売上ゾーンT.Tag = "74"
        Me.txt売上ゾーンT.Text = "99999"
        Me.txt売上ゾーンT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上ゾーンT.Visible = False
        '
        'CustomerExtractForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.Tab選択)
        Me.Controls.Add(Me.lblMemo1)
        Me.Controls.Add(Me.CntFP)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.gbx対象範囲)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KeyPreview = True
        Me.Name = "mFrmKT1003"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "KT1003 顧客抽出"
        Me.gbx対象範囲.ResumeLayout(False)
        Me.gbx対象範囲.PerformLayout()
        Me.Tab選択.ResumeLayout(False)
        Me.Tab顧客選択.ResumeLayout(False)
        Me.Tab顧客選択.PerformLayout()
        Me.Tab売上選択.ResumeLayout(False)
        Me.Tab売上選択.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
