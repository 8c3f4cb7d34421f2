Partial Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        'txt自由区分1T
        '
        Me.txt自由区分1T.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分1T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分1T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分1T.NnsMsg = ""
        Me.txt自由区分1T.NnsNextFocus = True
        Me.txt自由区分1T.NnsOnlyChar = ""
        Me.txt自由区分1T.NnsSelAll = True
        Me.txt自由区分1T.Nnsﾏｲﾅｽ = False
        Me.txt自由区分1T.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分1T.TabIndex = 235
        Me.txt自由区分1T.Tag = "34"
        Me.txt自由区分1T.Text = "9999"
        Me.txt自由区分1T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分1T.Visible = False
        '
        'txt自由区分6T
        '
        Me.txt自由区分6T.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分6T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分6T.Location = New System.Drawing.Point(811, 358)
        Me.txt自由区分6T.MaxLength = 4
        Me.txt自由区分6T.Name = "txt自由区分6T"
        Me.txt自由区分6T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分6T.NnsDecimal = 0
        Me.txt自由区分6T.NnsDefault = ""
        Me.txt自由区分6T.NnsErrValue = False
        Me.txt自由区分6T.NnsExitCheck = True
        Me.txt自由区分6T.NnsFormat = ""
        Me.txt自由区分6T.NnsMaxByte = 4
        Me.txt自由区分6T.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分6T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分6T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分6T.NnsMsg = ""
        Me.txt自由区分6T.NnsNextFocus = True
        Me.txt自由区分6T.NnsOnlyChar = ""
        Me.txt自由区分6T.NnsSelAll = True
        Me.txt自由区分6T.Nnsﾏｲﾅｽ = False
        Me.txt自由区分6T.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分6T.TabIndex = 245
        Me.txt自由区分6T.Tag = "44"
        Me.txt自由区分6T.Text = "9999"
        Me.txt自由区分6T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分6T.Visible = False
        '
        'txt自由区分6F
        '
        Me.txt自由区分6F.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分6F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分6F.Location = New System.Drawing.Point(643, 358)
        Me.txt自由区分6F.MaxLength = 4
        Me.txt自由区分6F.Name = "txt自由区分6F"
        Me.txt自由区分6F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分6F.NnsDecimal = 0
        Me.txt自由区分6F.NnsDefault = ""
        Me.txt自由区分6F.NnsErrValue = False
        Me.txt自由区分6F.NnsExitCheck = True
        Me.txt自由区分6F.NnsFormat = ""
        Me.txt自由区分6F.NnsMaxByte = 4
        Me.txt自由区分6F.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分6F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分6F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分6F.NnsMsg = ""
        Me.txt自由区分6F.NnsNextFocus = True
        Me.txt自由区分6F.NnsOnlyChar = ""
        Me.txt自由区分6F.NnsSelAll = True
        Me.txt自由区分6F.Nnsﾏｲﾅｽ = False
        Me.txt自由区分6F.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分6F.TabIndex = 244
        Me.txt自由区分6F.Tag = "43"
        Me.txt自由区分6F.Text = "9999"
        Me.txt自由区分6F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分6F.Visible = False
        '
        'txt自由区分5T
        '
        Me.txt自由区分5T.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分5T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分5T.Location = New System.Drawing.Point(811, 318)
        Me.txt自由区分5T.MaxLength = 4
        Me.txt自由区分5T.Name = "txt自由区分5T"
        Me.txt自由区分5T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分5T.NnsDecimal = 0
        Me.txt自由区分5T.NnsDefault = ""
        Me.txt自由区分5T.NnsErrValue = False
        Me.txt自由区分5T.NnsExitCheck = True
        Me.txt自由区分5T.NnsFormat = ""
        Me.txt自由区分5T.NnsMaxByte = 4
        Me.txt自由区分5T.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分5T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分5T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分5T.NnsMsg = ""
        Me.txt自由区分5T.NnsNextFocus = True
        Me.txt自由区分5T.NnsOnlyChar = ""
        Me.txt自由区分5T.NnsSelAll = True
        Me.txt自由区分5T.Nnsﾏｲﾅｽ = False
        Me.txt自由区分5T.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分5T.TabIndex = 243
        Me.txt自由区分5T.Tag = "42"
        Me.txt自由区分5T.Text = "9999"
        Me.txt自由区分5T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分5T.Visible = False
        '
        'txt自由区分5F
        '
        Me.txt自由区分5F.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分5F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分5F.Location = New System.Drawing.Point(643, 318)
        Me.txt自由区分5F.MaxLength = 4
        Me.txt自由区分5F.Name = "txt自由区分5F"
        Me.txt自由区分5F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分5F.NnsDecimal = 0
        Me.txt自由区分5F.NnsDefault = ""
        Me.txt自由区分5F.NnsErrValue = False
        Me.txt自由区分5F.NnsExitCheck = True
        Me.txt自由区分5F.NnsFormat = ""
        Me.txt自由区分5F.NnsMaxByte = 4
        Me.txt自由区分5F.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分5F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分5F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分5F.NnsMsg = ""
        Me.txt自由区分5F.NnsNextFocus = True
        Me.txt自由区分5F.NnsOnlyChar = ""
        Me.txt自由区分5F.NnsSelAll = True
        Me.txt自由区分5F.Nnsﾏｲﾅｽ = False
        Me.txt自由区分5F.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分5F.TabIndex = 242
        Me.txt自由区分5F.Tag = "41"
        Me.txt自由区分5F.Text = "9999"
        Me.txt自由区分5F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分5F.Visible = False
        '
        'txt自由区分4T
        '
        Me.txt自由区分4T.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分4T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分4T.Location = New System.Drawing.Point(811, 278)
        Me.txt自由区分4T.MaxLength = 4
        Me.txt自由区分4T.Name = "txt自由区分4T"
        Me.txt自由区分4T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分4T.NnsDecimal = 0
        Me.txt自由区分4T.NnsDefault = ""
        Me.txt自由区分4T.NnsErrValue = False
        Me.txt自由区分4T.NnsExitCheck = True
        Me.txt自由区分4T.NnsFormat = ""
        Me.txt自由区分4T.NnsMaxByte = 4
        Me.txt自由区分4T.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分4T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分4T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分4T.NnsMsg = ""
        Me.txt自由区分4T.NnsNextFocus = True
        Me.txt自由区分4T.NnsOnlyChar = ""
        Me.txt自由区分4T.NnsSelAll = True
        Me.txt自由区分4T.Nnsﾏｲﾅｽ = False
        Me.txt自由区分4T.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分4T.TabIndex = 241
        Me.txt自由区分4T.Tag = "40"
        Me.txt自由区分4T.Text = "9999"
        Me.txt自由区分4T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分4T.Visible = False
        '
        'txt自由区分4F
        '
        Me.txt自由区分4F.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分4F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分4F.Location = New System.Drawing.Point(643, 278)
        Me.txt自由区分4F.MaxLength = 4
        Me.txt自由区分4F.Name = "txt自由区分4F"
        Me.txt自由区分4F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分4F.NnsDecimal = 0
        Me.txt自由区分4F.NnsDefault = ""
        Me.txt自由区分4F.NnsErrValue = False
        Me.txt自由区分4F.NnsExitCheck = True
        Me.txt自由区分4F.NnsFormat = ""
        Me.txt自由区分4F.NnsMaxByte = 4
        Me.txt自由区分4F.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分4F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分4F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分4F.NnsMsg = ""
        Me.txt自由区分4F.NnsNextFocus = True
        Me.txt自由区分4F.NnsOnlyChar = ""
        Me.txt自由区分4F.NnsSelAll = True
        Me.txt自由区分4F.Nnsﾏｲﾅｽ = False
        Me.txt自由区分4F.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分4F.TabIndex = 240
        Me.txt自由区分4F.Tag = "39"
        Me.txt自由区分4F.Text = "9999"
        Me.txt自由区分4F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分4F.Visible = False
        '
        'txt自由区分3T
        '
        Me.txt自由区分3T.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分3T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分3T.Location = New System.Drawing.Point(811, 238)
        Me.txt自由区分3T.MaxLength = 4
        Me.txt自由区分3T.Name = "txt自由区分3T"
        Me.txt自由区分3T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分3T.NnsDecimal = 0
        Me.txt自由区分3T.NnsDefault = ""
        Me.txt自由区分3T.NnsErrValue = False
        Me.txt自由区分3T.NnsExitCheck = True
        Me.txt自由区分3T.NnsFormat = ""
        Me.txt自由区分3T.NnsMaxByte = 4
        Me.txt自由区分3T.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分3T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分3T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分3T.NnsMsg = ""
        Me.txt自由区分3T.NnsNextFocus = True
        Me.txt自由区分3T.NnsOnlyChar = ""
        Me.txt自由区分3T.NnsSelAll = True
        Me.txt自由区分3T.Nnsﾏｲﾅｽ = False
        Me.txt自由区分3T.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分3T.TabIndex = 239
        Me.txt自由区分3T.Tag = "38"
        Me.txt自由区分3T.Text = "9999"
        Me.txt自由区分3T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分3T.Visible = False
        '
        'txt自由区分3F
        '
        Me.txt自由区分3F.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分3F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分3F.Location = New System.Drawing.Point(643, 238)
        Me.txt自由区分3F.MaxLength = 4
        Me.txt自由区分3F.Name = "txt自由区分3F"
        Me.txt自由区分3F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分3F.NnsDecimal = 0
        Me.txt自由区分3F.NnsDefault = ""
        Me.txt自由区分3F.NnsErrValue = False
        Me.txt自由区分3F.NnsExitCheck = True
        Me.txt自由区分3F.NnsFormat = ""
        Me.txt自由区分3F.NnsMaxByte = 4
        Me.txt自由区分3F.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分3F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分3F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分3F.NnsMsg = ""
        Me.txt自由区分3F.NnsNextFocus = True
        Me.txt自由区分3F.NnsOnlyChar = ""
        Me.txt自由区分3F.NnsSelAll = True
        Me.txt自由区分3F.Nnsﾏｲﾅｽ = False
        Me.txt自由区分3F.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分3F.TabIndex = 238
        Me.txt自由区分3F.Tag = "37"
        Me.txt自由区分3F.Text = "9999"
        Me.txt自由区分3F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分3F.Visible = False
        '
        'txt自由区分2T
        '
        Me.txt自由区分2T.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分2T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分2T.Location = New System.Drawing.Point(811, 198)
        Me.txt自由区分2T.MaxLength = 4
        Me.txt自由区分2T.Name = "txt自由区分2T"
        Me.txt自由区分2T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分2T.NnsDecimal = 0
        Me.txt自由区分2T.NnsDefault = ""
        Me.txt自由区分2T.NnsErrValue = False
        Me.txt自由区分2T.NnsExitCheck = True
        Me.txt自由区分2T.NnsFormat = ""
        Me.txt自由区分2T.NnsMaxByte = 4
        Me.txt自由区分2T.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分2T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分2T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分2T.NnsMsg = ""
        Me.txt自由区分2T.NnsNextFocus = True
        Me.txt自由区分2T.NnsOnlyChar = ""
        Me.txt自由区分2T.NnsSelAll = True
        Me.txt自由区分2T.Nnsﾏｲﾅｽ = False
        Me.txt自由区分2T.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分2T.TabIndex = 237
        Me.txt自由区分2T.Tag = "36"
        Me.txt自由区分2T.Text = "9999"
        Me.txt自由区分2T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分2T.Visible = False
        '
        'txt自由区分2F
        '
        Me.txt自由区分2F.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分2F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分2F.Location = New System.Drawing.Point(643, 198)
        Me.txt自由区分2F.MaxLength = 4
        Me.txt自由区分2F.Name = "txt自由区分2F"
        Me.txt自由区分2F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分2F.NnsDecimal = 0
        Me.txt自由区分2F.NnsDefault = ""
        Me.txt自由区分2F.NnsErrValue = False
        Me.txt自由区分2F.NnsExitCheck = True
        Me.txt自由区分2F.NnsFormat = ""
        Me.txt自由区分2F.NnsMaxByte = 4
        Me.txt自由区分2F.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分2F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分2F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分2F.NnsMsg = ""
        Me.txt自由区分2F.NnsNextFocus = True
        Me.txt自由区分2F.NnsOnlyChar = ""
        Me.txt自由区分2F.NnsSelAll = True
        Me.txt自由区分2F.Nnsﾏｲﾅｽ = False
        Me.txt自由区分2F.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分2F.TabIndex = 236
        Me.txt自由区分2F.Tag = "35"
        Me.txt自由区分2F.Text = "9999"
        Me.txt自由区分2F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分2F.Visible = False
        '
        'txt自由区分1F
        '
        Me.txt自由区分1F.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分1F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分1F.Location = New System.Drawing.Point(643, 158)
        Me.txt自由区分1F.MaxLength = 4
        Me.txt自由区分1F.Name = "txt自由区分1F"
        Me.txt自由区分1F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt自由区分1F.NnsDecimal = 0
        Me.txt自由区分1F.NnsDefault = ""
        Me.txt自由区分1F.NnsErrValue = False
        Me.txt自由区分1F.NnsExitCheck = True
        Me.txt自由区分1F.NnsFormat = ""
        Me.txt自由区分1F.NnsMaxByte = 4
        Me.txt自由区分1F.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt自由区分1F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt自由区分1F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt自由区分1F.NnsMsg = ""
        Me.txt自由区分1F.NnsNextFocus = True
        Me.txt自由区分1F.NnsOnlyChar = ""
        Me.txt自由区分1F.NnsSelAll = True
        Me.txt自由区分1F.Nnsﾏｲﾅｽ = False
        Me.txt自由区分1F.Size = New System.Drawing.Size(125, 20)
        Me.txt自由区分1F.TabIndex = 234
        Me.txt自由区分1F.Tag = "33"
        Me.txt自由区分1F.Text = "9999"
        Me.txt自由区分1F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt自由区分1F.Visible = False
        '
        'txtランクT
        '
        Me.txtランクT.BackColor = System.Drawing.SystemColors.Window
        Me.txtランクT.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtランクT.Location = New System.Drawing.Point(340, 175)
        Me.txtランクT.MaxLength = 2
        Me.txtランクT.Name = "txtランクT"
        Me.txtランクT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txtランクT.NnsDecimal = 0
        Me.txtランクT.NnsDefault = ""
        Me.txtランクT.NnsErrValue = False
        Me.txtランクT.NnsExitCheck = True
        Me.txtランクT.NnsFormat = ""
        Me.txtランクT.NnsMaxByte = 2
        Me.txtランクT.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtランクT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtランクT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtランクT.NnsMsg = ""
        Me.txtランクT.NnsNextFocus = True
        Me.txtランクT.NnsOnlyChar = ""
        Me.txtランクT.NnsSelAll = True
        Me.txtランクT.Nnsﾏｲﾅｽ = False
        Me.txtランクT.Size = New System.Drawing.Size(125, 20)
        Me.txtランクT.TabIndex = 202
        Me.txtランクT.Tag = "10"
        Me.txtランクT.Text = "99"
        Me.txtランクT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtランクT.Visible = False
        '
        'txtランクF
        '
        Me.txtランクF.BackColor = System.Drawing.SystemColors.Window
        Me.txtランクF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtランクF.Location = New System.Drawing.Point(172, 175)
        Me.txtランクF.MaxLength = 2
        Me.txtランクF.Name = "txtランクF"
        Me.txtランクF.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txtランクF.NnsDecimal = 0
        Me.txtランクF.NnsDefault = ""
        Me.txtランクF.NnsErrValue = False
        Me.txtランクF.NnsExitCheck = True
        Me.txtランクF.NnsFormat = ""
        Me.txtランクF.NnsMaxByte = 2
        Me.txtランクF.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtランクF.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtランクF.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtランクF.NnsMsg = ""
        Me.txtランクF.NnsNextFocus = True
        Me.txtランクF.NnsOnlyChar = ""
        Me.txtランクF.NnsSelAll = True
        Me.txtランクF.Nnsﾏｲﾅｽ = False
        Me.txtランクF.Size = New System.Drawing.Size(125, 20)
        Me.txtランクF.TabIndex = 199
        Me.txtランクF.Tag = "9"
        Me.txtランクF.Text = "99"
        Me.txtランクF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtランクF.Visible = False
        '
        'txt地区T
        '
        Me.txt地区T.BackColor = System.Drawing.SystemColors.Window
        Me.txt地区T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt地区T.Location = New System.Drawing.Point(340, 135)
        Me.txt地区T.MaxLength = 5
        Me.txt地区T.Name = "txt地区T"
        Me.txt地区T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt地区T.NnsDecimal = 0
        Me.txt地区T.NnsDefault = ""
        Me.txt地区T.NnsErrValue = False
        Me.txt地区T.NnsExitCheck = True
        Me.txt地区T.NnsFormat = ""
        Me.txt地区T.NnsMaxByte = 5
        Me.txt地区T.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt地区T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt地区T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt地区T.NnsMsg = ""
        Me.txt地区T.NnsNextFocus = True
        Me.txt地区T.NnsOnlyChar = ""
        Me.txt地区T.NnsSelAll = True
        Me.txt地区T.Nnsﾏｲﾅｽ = False
        Me.txt地区T.Size = New System.Drawing.Size(125, 20)
        Me.txt地区T.TabIndex = 197
        Me.txt地区T.Tag = "8"
        Me.txt地区T.Text = "99999"
        Me.txt地区T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt地区T.Visible = False
        '
        'txt地区F
        '
        Me.txt地区F.BackColor = System.Drawing.SystemColors.Window
        Me.txt地区F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt地区F.Location = New System.Drawing.Point(172, 135)
        Me.txt地区F.MaxLength = 5
        Me.txt地区F.Name = "txt地区F"
        Me.txt地区F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt地区F.NnsDecimal = 0
        Me.txt地区F.NnsDefault = ""
        Me.txt地区F.NnsErrValue = False
        Me.txt地区F.NnsExitCheck = True
        Me.txt地区F.NnsFormat = ""
        Me.txt地区F.NnsMaxByte = 5
        Me.txt地区F.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt地区F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt地区F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt地区F.NnsMsg = ""
        Me.txt地区F.NnsNextFocus = True
        Me.txt地区F.NnsOnlyChar = ""
        Me.txt地区F.NnsSelAll = True
        Me.txt地区F.Nnsﾏｲﾅｽ = False
        Me.txt地区F.Size = New System.Drawing.Size(125, 20)
        Me.txt地区F.TabIndex = 196
        Me.txt地区F.Tag = "7"
        Me.txt地区F.Text = "99999"
        Me.txt地区F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt地区F.Visible = False
        '
        'txt抽出リストT
        '
        Me.txt抽出リストT.BackColor = System.Drawing.SystemColors.Window
        Me.txt抽出リストT.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt抽出リストT.Location = New System.Drawing.Point(340, 255)
        Me.txt抽出リストT.MaxLength = 2
        Me.txt抽出リストT.Name = "txt抽出リストT"
        Me.txt抽出リストT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt抽出リストT.NnsDecimal = 0
        Me.txt抽出リストT.NnsDefault = ""
        Me.txt抽出リストT.NnsErrValue = False
        Me.txt抽出リストT.NnsExitCheck = True
        Me.txt抽出リストT.NnsFormat = ""
        Me.txt抽出リストT.NnsMaxByte = 2
        Me.txt抽出リストT.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt抽出リストT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt抽出リストT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt抽出リストT.NnsMsg = ""
        Me.txt抽出リストT.NnsNextFocus = True
        Me.txt抽出リストT.NnsOnlyChar = ""
        Me.txt抽出リストT.NnsSelAll = True
        Me.txt抽出リストT.Nnsﾏｲﾅｽ = False
        Me.txt抽出リストT.Size = New System.Drawing.Size(125, 20)
        Me.txt抽出リストT.TabIndex = 210
        Me.txt抽出リストT.Tag = "14"
        Me.txt抽出リストT.Text = "99"
        Me.txt抽出リストT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt抽出リストT.Visible = False
        '
        'txt抽出リストF
        '
        Me.txt抽出リストF.BackColor = System.Drawing.SystemColors.Window
        Me.txt抽出リストF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt抽出リストF.Location = New System.Drawing.Point(172, 255)
        Me.txt抽出リストF.MaxLength = 2
        Me.txt抽出リストF.Name = "txt抽出リストF"
        Me.txt抽出リストF.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt抽出リストF.NnsDecimal = 0
        Me.txt抽出リストF.NnsDefault = ""
        Me.txt抽出リストF.NnsErrValue = False
        Me.txt抽出リストF.NnsExitCheck = True
        Me.txt抽出リストF.NnsFormat = ""
        Me.txt抽出リストF.NnsMaxByte = 2
        Me.txt抽出リストF.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt抽出リストF.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt抽出リストF.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt抽出リストF.NnsMsg = ""
        Me.txt抽出リストF.NnsNextFocus = True
        Me.txt抽出リストF.NnsOnlyChar = ""
        Me.txt抽出リストF.NnsSelAll = True
        Me.txt抽出リストF.Nnsﾏｲﾅｽ = False
        Me.txt抽出リストF.Size = New System.Drawing.Size(125, 20)
        Me.txt抽出リストF.TabIndex = 208
        Me.txt抽出リストF.Tag = "13"
        Me.txt抽出リストF.Text = "99"
        Me.txt抽出リストF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt抽出リストF.Visible = False
        '
        'txt商圏T
        '
        Me.txt商圏T.BackColor = System.Drawing.SystemColors.Window
        Me.txt商圏T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商圏T.Location = New System.Drawing.Point(340, 215)
        Me.txt商圏T.MaxLength = 2
        Me.txt商圏T.Name = "txt商圏T"
        Me.txt商圏T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt商圏T.NnsDecimal = 0
        Me.txt商圏T.NnsDefault = ""
        Me.txt商圏T.NnsErrValue = False
        Me.txt商圏T.NnsExitCheck = True
        Me.txt商圏T.NnsFormat = ""
        Me.txt商圏T.NnsMaxByte = 2
        Me.txt商圏T.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt商圏T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商圏T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt商圏T.NnsMsg = ""
        Me.txt商圏T.NnsNextFocus = True
        Me.txt商圏T.NnsOnlyChar = ""
        Me.txt商圏T.NnsSelAll = True
        Me.txt商圏T.Nnsﾏｲﾅｽ = False
        Me.txt商圏T.Size = New System.Drawing.Size(125, 20)
        Me.txt商圏T.TabIndex = 205
        Me.txt商圏T.Tag = "12"
        Me.txt商圏T.Text = "99"
        Me.txt商圏T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt商圏T.Visible = False
        '
        'txt商圏F
        '
        Me.txt商圏F.BackColor = System.Drawing.SystemColors.Window
        Me.txt商圏F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt商圏F.Location = New System.Drawing.Point(172, 215)
        Me.txt商圏F.MaxLength = 2
        Me.txt商圏F.Name = "txt商圏F"
        Me.txt商圏F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt商圏F.NnsDecimal = 0
        Me.txt商圏F.NnsDefault = ""
        Me.txt商圏F.NnsErrValue = False
        Me.txt商圏F.NnsExitCheck = True
        Me.txt商圏F.NnsFormat = ""
        Me.txt商圏F.NnsMaxByte = 2
        Me.txt商圏F.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt商圏F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt商圏F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt商圏F.NnsMsg = ""
        Me.txt商圏F.NnsNextFocus = True
        Me.txt商圏F.NnsOnlyChar = ""
        Me.txt商圏F.NnsSelAll = True
        Me.txt商圏F.Nnsﾏｲﾅｽ = False
        Me.txt商圏F.Size = New System.Drawing.Size(125, 20)
        Me.txt商圏F.TabIndex = 204
        Me.txt商圏F.Tag = "11"
        Me.txt商圏F.Text = "99"
        Me.txt商圏F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt商圏F.Visible = False
        '
        'txt担当者T
        '
        Me.txt担当者T.BackColor = System.Drawing.SystemColors.Window
        Me.txt担当者T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者T.Location = New System.Drawing.Point(340, 95)
        Me.txt担当者T.MaxLength = 13
        Me.txt担当者T.Name = "txt担当者T"
        Me.txt担当者T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt担当者T.NnsDecimal = 0
        Me.txt担当者T.NnsDefault = ""
        Me.txt担当者T.NnsErrValue = False
        Me.txt担当者T.NnsExitCheck = True
        Me.txt担当者T.NnsFormat = ""
        Me.txt担当者T.NnsMaxByte = 13
        Me.txt担当者T.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt担当者T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt担当者T.NnsMsg = ""
        Me.txt担当者T.NnsNextFocus = True
        Me.txt担当者T.NnsOnlyChar = ""
        Me.txt担当者T.NnsSelAll = True
        Me.txt担当者T.Nnsﾏｲﾅｽ = False
        Me.txt担当者T.Size = New System.Drawing.Size(125, 20)
        Me.txt担当者T.TabIndex = 194
        Me.txt担当者T.Tag = "6"
        Me.txt担当者T.Text = "99999"
        Me.txt担当者T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt担当者T.Visible = False
        '
        'txt担当者F
        '
        Me.txt担当者F.BackColor = System.Drawing.SystemColors.Window
        Me.txt担当者F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当者F.Location = New System.Drawing.Point(172, 95)
        Me.txt担当者F.MaxLength = 13
        Me.txt担当者F.Name = "txt担当者F"
        Me.txt担当者F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt担当者F.NnsDecimal = 0
        Me.txt担当者F.NnsDefault = ""
        Me.txt担当者F.NnsErrValue = False
        Me.txt担当者F.NnsExitCheck = True
        Me.txt担当者F.NnsFormat = ""
        Me.txt担当者F.NnsMaxByte = 13
        Me.txt担当者F.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt担当者F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当者F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt担当者F.NnsMsg = ""
        Me.txt担当者F.NnsNextFocus = True
        Me.txt担当者F.NnsOnlyChar = ""
        Me.txt担当者F.NnsSelAll = True
        Me.txt担当者F.Nnsﾏｲﾅｽ = False
        Me.txt担当者F.Size = New System.Drawing.Size(125, 20)
        Me.txt担当者F.TabIndex = 191
        Me.txt担当者F.Tag = "5"
        Me.txt担当者F.Text = "99999"
        Me.txt担当者F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt担当者F.Visible = False
        '
        'txt加入店舗T
        '
        Me.txt加入店舗T.BackColor = System.Drawing.SystemColors.Window
        Me.txt加入店舗T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt加入店舗T.Location = New System.Drawing.Point(340, 55)
        Me.txt加入店舗T.MaxLength = 5
        Me.txt加入店舗T.Name = "txt加入店舗T"
        Me.txt加入店舗T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt加入店舗T.NnsDecimal = 0
        Me.txt加入店舗T.NnsDefault = ""
        Me.txt加入店舗T.NnsErrValue = False
        Me.txt加入店舗T.NnsExitCheck = True
        Me.txt加入店舗T.NnsFormat = ""
        Me.txt加入店舗T.NnsMaxByte = 5
        Me.txt加入店舗T.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt加入店舗T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt加入店舗T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt加入店舗T.NnsMsg = ""
        Me.txt加入店舗T.NnsNextFocus = True
        Me.txt加入店舗T.NnsOnlyChar = ""
        Me.txt加入店舗T.NnsSelAll = True
        Me.txt加入店舗T.Nnsﾏｲﾅｽ = False
        Me.txt加入店舗T.Size = New System.Drawing.Size(125, 20)
        Me.txt加入店舗T.TabIndex = 189
        Me.txt加入店舗T.Tag = "4"
        Me.txt加入店舗T.Text = "99999"
        Me.txt加入店舗T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt加入店舗T.Visible = False
        '
        'txt加入店舗F
        '
        Me.txt加入店舗F.BackColor = System.Drawing.SystemColors.Window
        Me.txt加入店舗F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt加入店舗F.Location = New System.Drawing.Point(172, 55)
        Me.txt加入店舗F.MaxLength = 5
        Me.txt加入店舗F.Name = "txt加入店舗F"
        Me.txt加入店舗F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt加入店舗F.NnsDecimal = 0
        Me.txt加入店舗F.NnsDefault = ""
        Me.txt加入店舗F.NnsErrValue = False
        Me.txt加入店舗F.NnsExitCheck = True
        Me.txt加入店舗F.NnsFormat = ""
        Me.txt加入店舗F.NnsMaxByte = 5
        Me.txt加入店舗F.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt加入店舗F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt加入店舗F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt加入店舗F.NnsMsg = "範囲エラー"
        Me.txt加入店舗F.NnsNextFocus = True
        Me.txt加入店舗F.NnsOnlyChar = ""
        Me.txt加入店舗F.NnsSelAll = True
        Me.txt加入店舗F.Nnsﾏｲﾅｽ = False
        Me.txt加入店舗F.Size = New System.Drawing.Size(125, 20)
        Me.txt加入店舗F.TabIndex = 187
        Me.txt加入店舗F.Tag = "3"
        Me.txt加入店舗F.Text = "99999"
        Me.txt加入店舗F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt加入店舗F.Visible = False
        '
        'cbo自由区分1T
        '
        Me.cbo自由区分1T.FormattingEnabled = True
        Me.cbo自由区分1T.Location = New System.Drawing.Point(936, 158)
        Me.cbo自由区分1T.Name = "cbo自由区分1T"
        Me.cbo自由区分1T.Size = New System.Drawing.Size(20, 20)
        Me.cbo自由区分1T.TabIndex = 185
        Me.cbo自由区分1T.TabStop = False
        Me.cbo自由区分1T.Tag = "34"
        '
        'lbl顧客から
        '
        Me.lbl顧客から.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客から.ForeColor = System.Drawing.Color.Black
        Me.lbl顧客から.Location = New System.Drawing.Point(797, 448)
        Me.lbl顧客から.Name = "lbl顧客から"
        Me.lbl顧客から.Size = New System.Drawing.Size(22, 20)
        Me.lbl顧客から.TabIndex = 307
        Me.lbl顧客から.Text = "～"
        Me.lbl顧客から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl顧客から.Visible = False
        '
        'txt顧客T
        '
        Me.txt顧客T.BackColor = System.Drawing.SystemColors.Window
        Me.txt顧客T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客T.Location = New System.Drawing.Point(820, 448)
        Me.txt顧客T.MaxLength = 13
        Me.txt顧客T.Name = "txt顧客T"
        Me.txt顧客T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt顧客T.NnsDecimal = 0
        Me.txt顧客T.NnsDefault = ""
        Me.txt顧客T.NnsErrValue = False
        Me.txt顧客T.NnsExitCheck = True
        Me.txt顧客T.NnsFormat = ""
        Me.txt顧客T.NnsMaxByte = 13
        Me.txt顧客T.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt顧客T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt顧客T.NnsMsg = ""
        Me.txt顧客T.NnsNextFocus = True
        Me.txt顧客T.NnsOnlyChar = ""
        Me.txt顧客T.NnsSelAll = True
        Me.txt顧客T.Nnsﾏｲﾅｽ = False
        Me.txt顧客T.Size = New System.Drawing.Size(125, 20)
        Me.txt顧客T.TabIndex = 306
        Me.txt顧客T.Tag = "62"
        Me.txt顧客T.Text = "9999999999999"
        Me.txt顧客T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客T.Visible = False
        '
        'txt顧客F
        '
        Me.txt顧客F.BackColor = System.Drawing.SystemColors.Window
        Me.txt顧客F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客F.Location = New System.Drawing.Point(652, 448)
        Me.txt顧客F.MaxLength = 13
        Me.txt顧客F.Name = "txt顧客F"
        Me.txt顧客F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.txt顧客F.NnsDecimal = 0
        Me.txt顧客F.NnsDefault = ""
        Me.txt顧客F.NnsErrValue = False
        Me.txt顧客F.NnsExitCheck = True
        Me.txt顧客F.NnsFormat = ""
        Me.txt顧客F.NnsMaxByte = 13
        Me.txt顧客F.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt顧客F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txt顧客F.NnsMsg = ""
        Me.txt顧客F.NnsNextFocus = True
        Me.txt顧客F.NnsOnlyChar = ""
        Me.txt顧客F.NnsSelAll = True
        Me.txt顧客F.Nnsﾏｲﾅｽ = False
    End Sub

End Class
