Imports System.Data.OracleClient
Imports Microsoft.VisualBasic

Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

#Region "コントロール初期化"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.lbl自由区分1F.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分1F.TabIndex = 280
        Me.lbl自由区分1F.Text = "自由区分1名"
        Me.lbl自由区分1F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分1F.Visible = False
        '
        'lbl自由区分1T
        '
        Me.lbl自由区分1T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分1T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分1T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分1T.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分1T.Location = New System.Drawing.Point(811, 179)
        Me.lbl自由区分1T.Name = "lbl自由区分1T"
        Me.lbl自由区分1T.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分1T.TabIndex = 281
        Me.lbl自由区分1T.Text = "自由区分1名"
        Me.lbl自由区分1T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分1T.Visible = False
        '
        'lbl自由区分2F
        '
        Me.lbl自由区分2F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分2F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分2F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分2F.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分2F.Location = New System.Drawing.Point(643, 219)
        Me.lbl自由区分2F.Name = "lbl自由区分2F"
        Me.lbl自由区分2F.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分2F.TabIndex = 282
        Me.lbl自由区分2F.Text = "自由区分2名"
        Me.lbl自由区分2F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分2F.Visible = False
        '
        'lbl自由区分2T
        '
        Me.lbl自由区分2T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分2T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分2T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分2T.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分2T.Location = New System.Drawing.Point(811, 219)
        Me.lbl自由区分2T.Name = "lbl自由区分2T"
        Me.lbl自由区分2T.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分2T.TabIndex = 283
        Me.lbl自由区分2T.Text = "自由区分2名"
        Me.lbl自由区分2T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分2T.Visible = False
        '
        'lbl自由区分3F
        '
        Me.lbl自由区分3F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分3F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分3F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分3F.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分3F.Location = New System.Drawing.Point(643, 259)
        Me.lbl自由区分3F.Name = "lbl自由区分3F"
        Me.lbl自由区分3F.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分3F.TabIndex = 284
        Me.lbl自由区分3F.Text = "自由区分3名"
        Me.lbl自由区分3F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分3F.Visible = False
        '
        'lbl自由区分3T
        '
        Me.lbl自由区分3T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分3T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分3T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分3T.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分3T.Location = New System.Drawing.Point(811, 259)
        Me.lbl自由区分3T.Name = "lbl自由区分3T"
        Me.lbl自由区分3T.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分3T.TabIndex = 285
        Me.lbl自由区分3T.Text = "自由区分3名"
        Me.lbl自由区分3T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分3T.Visible = False
        '
        'lbl自由区分4F
        '
        Me.lbl自由区分4F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分4F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分4F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分4F.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分4F.Location = New System.Drawing.Point(643, 299)
        Me.lbl自由区分4F.Name = "lbl自由区分4F"
        Me.lbl自由区分4F.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分4F.TabIndex = 286
        Me.lbl自由区分4F.Text = "自由区分4名"
        Me.lbl自由区分4F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分4F.Visible = False
        '
        'lbl自由区分4T
        '
        Me.lbl自由区分4T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分4T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分4T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分4T.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分4T.Location = New System.Drawing.Point(811, 299)
        Me.lbl自由区分4T.Name = "lbl自由区分4T"
        Me.lbl自由区分4T.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分4T.TabIndex = 287
        Me.lbl自由区分4T.Text = "自由区分4名"
        Me.lbl自由区分4T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分4T.Visible = False
        '
        'lbl自由区分5F
        '
        Me.lbl自由区分5F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分5F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分5F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分5F.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分5F.Location = New System.Drawing.Point(643, 339)
        Me.lbl自由区分5F.Name = "lbl自由区分5F"
        Me.lbl自由区分5F.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分5F.TabIndex = 288
        Me.lbl自由区分5F.Text = "自由区分5名"
        Me.lbl自由区分5F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分5F.Visible = False
        '
        'lbl自由区分5T
        '
        Me.lbl自由区分5T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分5T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分5T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分5T.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分5T.Location = New System.Drawing.Point(811, 339)
        Me.lbl自由区分5T.Name = "lbl自由区分5T"
        Me.lbl自由区分5T.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分5T.TabIndex = 289
        Me.lbl自由区分5T.Text = "自由区分5名"
        Me.lbl自由区分5T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分5T.Visible = False
        '
        'lbl自由区分6F
        '
        Me.lbl自由区分6F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分6F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分6F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分6F.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分6F.Location = New System.Drawing.Point(643, 379)
        Me.lbl自由区分6F.Name = "lbl自由区分6F"
        Me.lbl自由区分6F.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分6F.TabIndex = 290
        Me.lbl自由区分6F.Text = "自由区分6名"
        Me.lbl自由区分6F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分6F.Visible = False
        '
        'lbl自由区分6T
        '
        Me.lbl自由区分6T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl自由区分6T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl自由区分6T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl自由区分6T.ForeColor = System.Drawing.Color.Blue
        Me.lbl自由区分6T.Location = New System.Drawing.Point(811, 379)
        Me.lbl自由区分6T.Name = "lbl自由区分6T"
        Me.lbl自由区分6T.Size = New System.Drawing.Size(145, 16)
        Me.lbl自由区分6T.TabIndex = 291
        Me.lbl自由区分6T.Text = "自由区分6名"
        Me.lbl自由区分6T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl自由区分6T.Visible = False
        '
        'Tab売上選択
        '
        Me.Tab売上選択.BackColor = System.Drawing.Color.LightGray
        Me.Tab売上選択.Controls.Add(Me.lbl売上属性から)
        Me.Tab売上選択.Controls.Add(Me.txt売上属性T)
        Me.Tab売上選択.Controls.Add(Me.txt売上属性F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上属性)
        Me.Tab売上選択.Controls.Add(Me.lbl売上PSから)
        Me.Tab売上選択.Controls.Add(Me.txt売上PST)
        Me.Tab売上選択.Controls.Add(Me.txt売上PSF)
        Me.Tab売上選択.Controls.Add(Me.lbl売上PS)
        Me.Tab売上選択.Controls.Add(Me.btn売上店舗)
        Me.Tab売上選択.Controls.Add(Me.txt売上メーカーT)
        Me.Tab売上選択.Controls.Add(Me.txt売上メーカーF)
        Me.Tab売上選択.Controls.Add(Me.btn売上メーカー)
        Me.Tab売上選択.Controls.Add(Me.lbl売上メーカーから)
        Me.Tab売上選択.Controls.Add(Me.cbo売上メーカーT)
        Me.Tab売上選択.Controls.Add(Me.cbo売上メーカーF)
        Me.Tab売上選択.Controls.Add(Me.lbl売上メーカー)
        Me.Tab売上選択.Controls.Add(Me.lbl売上メーカーF)
        Me.Tab売上選択.Controls.Add(Me.lbl売上メーカーT)
        Me.Tab売上選択.Controls.Add(Me.txt売上品番T)
        Me.Tab売上選択.Controls.Add(Me.txt売上品番F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上品番から)
        Me.Tab売上選択.Controls.Add(Me.lbl売上品番)
        Me.Tab売上選択.Controls.Add(Me.lbl売上品番F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上品番T)
        Me.Tab売上選択.Controls.Add(Me.txt売上商品T)
        Me.Tab売上選択.Controls.Add(Me.txt売上商品F)
        Me.Tab売上選択.Controls.Add(Me.txt売上ゾーンT)
        Me.Tab売上選択.Controls.Add(Me.txt売上部門T)
        Me.Tab売上選択.Controls.Add(Me.txt売上ゾーンF)
        Me.Tab売上選択.Controls.Add(Me.txt売上部門F)
        Me.Tab売上選択.Controls.Add(Me.txt売上店舗T)
        Me.Tab売上選択.Controls.Add(Me.txt売上店舗F)
        Me.Tab売上選択.Controls.Add(Me.btn売上部門)
        Me.Tab売上選択.Controls.Add(Me.lbl売上回数から)
        Me.Tab売上選択.Controls.Add(Me.txt売上回数T)
        Me.Tab売上選択.Controls.Add(Me.txt売上回数F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上回数)
        Me.Tab売上選択.Controls.Add(Me.lbl売上金額から)
        Me.Tab売上選択.Controls.Add(Me.txt売上金額T)
        Me.Tab売上選択.Controls.Add(Me.txt売上金額F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上金額)
        Me.Tab売上選択.Controls.Add(Me.lbl売上商品から)
        Me.Tab売上選択.Controls.Add(Me.cbo売上商品T)
        Me.Tab売上選択.Controls.Add(Me.cbo売上商品F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上商品)
        Me.Tab売上選択.Controls.Add(Me.lbl売上商品F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上商品T)
        Me.Tab売上選択.Controls.Add(Me.lbl売上ゾーンから)
        Me.Tab売上選択.Controls.Add(Me.lbl売上部門から)
        Me.Tab売上選択.Controls.Add(Me.cbo売上ゾーンT)
        Me.Tab売上選択.Controls.Add(Me.cbo売上部門T)
        Me.Tab売上選択.Controls.Add(Me.cbo売上ゾーンF)
        Me.Tab売上選択.Controls.Add(Me.cbo売上部門F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上ゾーン)
        Me.Tab売上選択.Controls.Add(Me.lbl売上ゾーンF)
        Me.Tab売上選択.Controls.Add(Me.lbl売上部門)
        Me.Tab売上選択.Controls.Add(Me.lbl売上ゾーンT)
        Me.Tab売上選択.Controls.Add(Me.lbl売上部門F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上部門T)
        Me.Tab売上選択.Controls.Add(Me.lbl売上店舗から)
        Me.Tab売上選択.Controls.Add(Me.cbo売上店舗T)
        Me.Tab売上選択.Controls.Add(Me.cbo売上店舗F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上店舗)
        Me.Tab売上選択.Controls.Add(Me.lbl売上店舗F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上店舗T)
        Me.Tab売上選択.Controls.Add(Me.lbl売上日付から)
        Me.Tab売上選択.Controls.Add(Me.cbo売上日付T)
        Me.Tab売上選択.Controls.Add(Me.cbo売上日付F)
        Me.Tab売上選択.Controls.Add(Me.txt売上日付T)
        Me.Tab売上選択.Controls.Add(Me.txt売上日付F)
        Me.Tab売上選択.Controls.Add(Me.lbl売上日付)
        Me.Tab売上選択.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab売上選択.Location = New System.Drawing.Point(4, 34)
        Me.Tab売上選択.Name = "Tab売上選択"
        Me.Tab売上選択.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab売上選択.Size = New System.Drawing.Size(976, 394)
        Me.Tab売上選択.TabIndex = 1
        Me.Tab売上選択.Text = "売上部門"
        Me.Tab売上選択.UseVisualStyleBackColor = True
        '
        'lbl売上属性から
        '
        Me.lbl売上属性から.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上属性から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上属性から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上属性から.ForeColor = System.Drawing.Color.Black
        Me.lbl売上属性から.Location = New System.Drawing.Point(290, 357)
        Me.lbl売上属性から.Name = "lbl売上属性から"
        Me.lbl売上属性から.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上属性から.TabIndex = 330
        Me.lbl売上属性から.Text = "～"
        Me.lbl売上属性から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上属性から.Visible = False
        '
        'txt売上属性T
        '
        Me.txt売上属性T.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上属性T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上属性T.Location = New System.Drawing.Point(330, 357)
        Me.txt売上属性T.MaxLength = 1
        Me.txt売上属性T.Name = "txt売上属性T"
        Me.txt売上属性T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上属性T.NnsDecimal = 0
        Me.txt売上属性T.NnsDefault = ""
        Me.txt売上属性T.NnsErrValue = False
        Me.txt売上属性T.NnsExitCheck = True
        Me.txt売上属性T.NnsFormat = ""
        Me.txt売上属性T.NnsMaxByte = 5
        Me.txt売上属性T.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt売上属性T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上属性T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上属性T.NnsMsg = ""
        Me.txt売上属性T.NnsNextFocus = True
        Me.txt売上属性T.NnsOnlyChar = ""
        Me.txt売上属性T.NnsSelAll = True
        Me.txt売上属性T.Nnsﾏｲﾅｽ = False
        Me.txt売上属性T.Size = New System.Drawing.Size(125, 20)
        Me.txt売上属性T.TabIndex = 329
        Me.txt売上属性T.Tag = "72"
        Me.txt売上属性T.Text = "9"
        Me.txt売上属性T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上属性T.Visible = False
        '
        'txt売上属性F
        '
        Me.txt売上属性F.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上属性F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上属性F.Location = New System.Drawing.Point(162, 357)
        Me.txt売上属性F.MaxLength = 1
        Me.txt売上属性F.Name = "txt売上属性F"
        Me.txt売上属性F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上属性F.NnsDecimal = 0
        Me.txt売上属性F.NnsDefault = ""
        Me.txt売上属性F.NnsErrValue = False
        Me.txt売上属性F.NnsExitCheck = True
        Me.txt売上属性F.NnsFormat = "0"
        Me.txt売上属性F.NnsMaxByte = 8
        Me.txt売上属性F.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt売上属性F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上属性F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上属性F.NnsMsg = "範囲エラー"
        Me.txt売上属性F.NnsNextFocus = True
        Me.txt売上属性F.NnsOnlyChar = ""
        Me.txt売上属性F.NnsSelAll = True
        Me.txt売上属性F.Nnsﾏｲﾅｽ = False
        Me.txt売上属性F.Size = New System.Drawing.Size(125, 20)
        Me.txt売上属性F.TabIndex = 328
        Me.txt売上属性F.Tag = "71"
        Me.txt売上属性F.Text = "9"
        Me.txt売上属性F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上属性F.Visible = False
        '
        'lbl売上属性
        '
        Me.lbl売上属性.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上属性.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上属性.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上属性.ForeColor = System.Drawing.Color.Black
        Me.lbl売上属性.Location = New System.Drawing.Point(10, 357)
        Me.lbl売上属性.Name = "lbl売上属性"
        Me.lbl売上属性.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上属性.TabIndex = 327
        Me.lbl売上属性.Text = "売上属性："
        Me.lbl売上属性.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上属性.Visible = False
        '
        'lbl売上PSから
        '
        Me.lbl売上PSから.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上PSから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上PSから.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上PSから.ForeColor = System.Drawing.Color.Black
        Me.lbl売上PSから.Location = New System.Drawing.Point(290, 325)
        Me.lbl売上PSから.Name = "lbl売上PSから"
        Me.lbl売上PSから.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上PSから.TabIndex = 326
        Me.lbl売上PSから.Text = "～"
        Me.lbl売上PSから.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上PSから.Visible = False
        '
        'txt売上PST
        '
        Me.txt売上PST.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上PST.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上PST.Location = New System.Drawing.Point(330, 325)
        Me.txt売上PST.MaxLength = 1
        Me.txt売上PST.Name = "txt売上PST"
        Me.txt売上PST.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上PST.NnsDecimal = 0
        Me.txt売上PST.NnsDefault = ""
        Me.txt売上PST.NnsErrValue = False
        Me.txt売上PST.NnsExitCheck = True
        Me.txt売上PST.NnsFormat = ""
        Me.txt売上PST.NnsMaxByte = 5
        Me.txt売上PST.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt売上PST.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上PST.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上PST.NnsMsg = ""
        Me.txt売上PST.NnsNextFocus = True
        Me.txt売上PST.NnsOnlyChar = ""
        Me.txt売上PST.NnsSelAll = True
        Me.txt売上PST.Nnsﾏｲﾅｽ = False
        Me.txt売上PST.Size = New System.Drawing.Size(125, 20)
        Me.txt売上PST.TabIndex = 325
        Me.txt売上PST.Tag = "70"
        Me.txt売上PST.Text = "9"
        Me.txt売上PST.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上PST.Visible = False
        '
        'txt売上PSF
        '
        Me.txt売上PSF.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上PSF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上PSF.Location = New System.Drawing.Point(162, 325)
        Me.txt売上PSF.MaxLength = 1
        Me.txt売上PSF.Name = "txt売上PSF"
        Me.txt売上PSF.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上PSF.NnsDecimal = 0
        Me.txt売上PSF.NnsDefault = ""
        Me.txt売上PSF.NnsErrValue = False
        Me.txt売上PSF.NnsExitCheck = True
        Me.txt売上PSF.NnsFormat = "0"
        Me.txt売上PSF.NnsMaxByte = 8
        Me.txt売上PSF.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt売上PSF.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上PSF.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上PSF.NnsMsg = "範囲エラー"
        Me.txt売上PSF.NnsNextFocus = True
        Me.txt売上PSF.NnsOnlyChar = ""
        Me.txt売上PSF.NnsSelAll = True
        Me.txt売上PSF.Nnsﾏｲﾅｽ = False
        Me.txt売上PSF.Size = New System.Drawing.Size(125, 20)
        Me.txt売上PSF.TabIndex = 324
        Me.txt売上PSF.Tag = "69"
        Me.txt売上PSF.Text = "9"
        Me.txt売上PSF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上PSF.Visible = False
        '
        'lbl売上PS
        '
        Me.lbl売上PS.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上PS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上PS.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上PS.ForeColor = System.Drawing.Color.Black
        Me.lbl売上PS.Location = New System.Drawing.Point(10, 325)
        Me.lbl売上PS.Name = "lbl売上PS"
        Me.lbl売上PS.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上PS.TabIndex = 323
        Me.lbl売上PS.Text = "売上ＰＳ："
        Me.lbl売上PS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上PS.Visible = False
        '
        'btn売上店舗
        '
        Me.btn売上店舗.Location = New System.Drawing.Point(478, 45)
        Me.btn売上店舗.Name = "btn売上店舗"
        Me.btn売上店舗.Size = New System.Drawing.Size(150, 25)
        Me.btn売上店舗.TabIndex = 322
        Me.btn売上店舗.TabStop = False
        Me.btn売上店舗.Text = "売上店舗"
        Me.btn売上店舗.UseVisualStyleBackColor = True
        Me.btn売上店舗.Visible = False
        '
        'txt売上メーカーT
        '
        Me.txt売上メーカーT.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上メーカーT.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上メーカーT.Location = New System.Drawing.Point(326, 85)
        Me.txt売上メーカーT.MaxLength = 9
        Me.txt売上メーカーT.Name = "txt売上メーカーT"
        Me.txt売上メーカーT.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上メーカーT.NnsDecimal = 0
        Me.txt売上メーカーT.NnsDefault = ""
        Me.txt売上メーカーT.NnsErrValue = False
        Me.txt売上メーカーT.NnsExitCheck = True
        Me.txt売上メーカーT.NnsFormat = ""
        Me.txt売上メーカーT.NnsMaxByte = 9
        Me.txt売上メーカーT.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt売上メーカーT.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上メーカーT.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上メーカーT.NnsMsg = ""
        Me.txt売上メーカーT.NnsNextFocus = True
        Me.txt売上メーカーT.NnsOnlyChar = ""
        Me.txt売上メーカーT.NnsSelAll = True
        Me.txt売上メーカーT.Nnsﾏｲﾅｽ = False
        Me.txt売上メーカーT.Size = New System.Drawing.Size(125, 20)
        Me.txt売上メーカーT.TabIndex = 317
        Me.txt売上メーカーT.Tag = "68"
        Me.txt売上メーカーT.Text = "99999"
        Me.txt売上メーカーT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上メーカーT.Visible = False
        '
        'txt売上メーカーF
        '
        Me.txt売上メーカーF.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上メーカーF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上メーカーF.Location = New System.Drawing.Point(158, 85)
        Me.txt売上メーカーF.MaxLength = 9
        Me.txt売上メーカーF.Name = "txt売上メーカーF"
        Me.txt売上メーカーF.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上メーカーF.NnsDecimal = 0
        Me.txt売上メーカーF.NnsDefault = ""
        Me.txt売上メーカーF.NnsErrValue = False
        Me.txt売上メーカーF.NnsExitCheck = True
        Me.txt売上メーカーF.NnsFormat = ""
        Me.txt売上メーカーF.NnsMaxByte = 9
        Me.txt売上メーカーF.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt売上メーカーF.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上メーカーF.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上メーカーF.NnsMsg = "範囲エラー"
        Me.txt売上メーカーF.NnsNextFocus = True
        Me.txt売上メーカーF.NnsOnlyChar = ""
        Me.txt売上メーカーF.NnsSelAll = True
        Me.txt売上メーカーF.Nnsﾏｲﾅｽ = False
        Me.txt売上メーカーF.Size = New System.Drawing.Size(125, 20)
        Me.txt売上メーカーF.TabIndex = 316
        Me.txt売上メーカーF.Tag = "67"
        Me.txt売上メーカーF.Text = "99999"
        Me.txt売上メーカーF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上メーカーF.Visible = False
        '
        'btn売上メーカー
        '
        Me.btn売上メーカー.Location = New System.Drawing.Point(478, 85)
        Me.btn売上メーカー.Name = "btn売上メーカー"
        Me.btn売上メーカー.Size = New System.Drawing.Size(150, 25)
        Me.btn売上メーカー.TabIndex = 321
        Me.btn売上メーカー.TabStop = False
        Me.btn売上メーカー.Text = "売上メーカー"
        Me.btn売上メーカー.UseVisualStyleBackColor = True
        Me.btn売上メーカー.Visible = False
        '
        'lbl売上メーカーから
        '
        Me.lbl売上メーカーから.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上メーカーから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上メーカーから.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上メーカーから.ForeColor = System.Drawing.Color.Black
        Me.lbl売上メーカーから.Location = New System.Drawing.Point(303, 85)
        Me.lbl売上メーカーから.Name = "lbl売上メーカーから"
        Me.lbl売上メーカーから.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上メーカーから.TabIndex = 318
        Me.lbl売上メーカーから.Text = "～"
        Me.lbl売上メーカーから.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上メーカーから.Visible = False
        '
        'cbo売上メーカーT
        '
        Me.cbo売上メーカーT.FormattingEnabled = True
        Me.cbo売上メーカーT.Location = New System.Drawing.Point(451, 85)
        Me.cbo売上メーカーT.Name = "cbo売上メーカーT"
        Me.cbo売上メーカーT.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上メーカーT.TabIndex = 314
        Me.cbo売上メーカーT.TabStop = False
        Me.cbo売上メーカーT.Tag = "4"
        Me.cbo売上メーカーT.Visible = False
        '
        'cbo売上メーカーF
        '
        Me.cbo売上メーカーF.FormattingEnabled = True
        Me.cbo売上メーカーF.Location = New System.Drawing.Point(283, 85)
        Me.cbo売上メーカーF.Name = "cbo売上メーカーF"
        Me.cbo売上メーカーF.Size = New System.Drawing.Size(20, 20)
        Me.cbo売上メーカーF.TabIndex = 313
        Me.cbo売上メーカーF.TabStop = False
        Me.cbo売上メーカーF.Tag = "3"
        Me.cbo売上メーカーF.Visible = False
        '
        'lbl売上メーカー
        '
        Me.lbl売上メーカー.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上メーカー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上メーカー.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上メーカー.ForeColor = System.Drawing.Color.Black
        Me.lbl売上メーカー.Location = New System.Drawing.Point(6, 85)
        Me.lbl売上メーカー.Name = "lbl売上メーカー"
        Me.lbl売上メーカー.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上メーカー.TabIndex = 315
        Me.lbl売上メーカー.Text = "売上ﾒｰｶｰ："
        Me.lbl売上メーカー.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上メーカー.Visible = False
        '
        'lbl売上メーカーF
        '
        Me.lbl売上メーカーF.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上メーカーF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上メーカーF.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上メーカーF.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上メーカーF.Location = New System.Drawing.Point(158, 106)
        Me.lbl売上メーカーF.Name = "lbl売上メーカーF"
        Me.lbl売上メーカーF.Size = New System.Drawing.Size(145, 16)
        Me.lbl売上メーカーF.TabIndex = 319
        Me.lbl売上メーカーF.Text = "加入店舗名"
        Me.lbl売上メーカーF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上メーカーF.Visible = False
        '
        'lbl売上メーカーT
        '
        Me.lbl売上メーカーT.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上メーカーT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上メーカーT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上メーカーT.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上メーカーT.Location = New System.Drawing.Point(326, 106)
        Me.lbl売上メーカーT.Name = "lbl売上メーカーT"
        Me.lbl売上メーカーT.Size = New System.Drawing.Size(145, 16)
        Me.lbl売上メーカーT.TabIndex = 320
        Me.lbl売上メーカーT.Text = "加入店舗名"
        Me.lbl売上メーカーT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上メーカーT.Visible = False
        '
        'txt売上品番T
        '
        Me.txt売上品番T.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上品番T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上品番T.Location = New System.Drawing.Point(330, 277)
        Me.txt売上品番T.MaxLength = 15
        Me.txt売上品番T.Name = "txt売上品番T"
        Me.txt売上品番T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上品番T.NnsDecimal = 0
        Me.txt売上品番T.NnsDefault = ""
        Me.txt売上品番T.NnsErrValue = False
        Me.txt売上品番T.NnsExitCheck = True
        Me.txt売上品番T.NnsFormat = ""
        Me.txt売上品番T.NnsMaxByte = 15
        Me.txt売上品番T.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt売上品番T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上品番T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.負数不可
        Me.txt売上品番T.NnsMsg = ""
        Me.txt売上品番T.NnsNextFocus = True
        Me.txt売上品番T.NnsOnlyChar = ""
        Me.txt売上品番T.NnsSelAll = True
        Me.txt売上品番T.Nnsﾏｲﾅｽ = False
        Me.txt売上品番T.Size = New System.Drawing.Size(125, 20)
        Me.txt売上品番T.TabIndex = 309
        Me.txt売上品番T.Tag = "64"
        Me.txt売上品番T.Text = "99999"
        Me.txt売上品番T.Visible = False
        '
        'txt売上品番F
        '
        Me.txt売上品番F.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上品番F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上品番F.Location = New System.Drawing.Point(162, 277)
        Me.txt売上品番F.MaxLength = 15
        Me.txt売上品番F.Name = "txt売上品番F"
        Me.txt売上品番F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上品番F.NnsDecimal = 0
        Me.txt売上品番F.NnsDefault = ""
        Me.txt売上品番F.NnsErrValue = False
        Me.txt売上品番F.NnsExitCheck = True
        Me.txt売上品番F.NnsFormat = ""
        Me.txt売上品番F.NnsMaxByte = 15
        Me.txt売上品番F.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt売上品番F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上品番F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.負数不可
        Me.txt売上品番F.NnsMsg = "範囲エラー"
        Me.txt売上品番F.NnsNextFocus = True
        Me.txt売上品番F.NnsOnlyChar = ""
        Me.txt売上品番F.NnsSelAll = True
        Me.txt売上品番F.Nnsﾏｲﾅｽ = False
        Me.txt売上品番F.Size = New System.Drawing.Size(125, 20)
        Me.txt売上品番F.TabIndex = 308
        Me.txt売上品番F.Tag = "63"
        Me.txt売上品番F.Text = "123456789012345"
        Me.txt売上品番F.Visible = False
        '
        'lbl売上品番から
        '
        Me.lbl売上品番から.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上品番から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上品番から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上品番から.ForeColor = System.Drawing.Color.Black
        Me.lbl売上品番から.Location = New System.Drawing.Point(307, 277)
        Me.lbl売上品番から.Name = "lbl売上品番から"
        Me.lbl売上品番から.Size = New System.Drawing.Size(22, 20)
        Me.lbl売上品番から.TabIndex = 310
        Me.lbl売上品番から.Text = "～"
        Me.lbl売上品番から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl売上品番から.Visible = False
        '
        'lbl売上品番
        '
        Me.lbl売上品番.BackColor = System.Drawing.Color.Transparent
        Me.lbl売上品番.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上品番.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上品番.ForeColor = System.Drawing.Color.Black
        Me.lbl売上品番.Location = New System.Drawing.Point(10, 277)
        Me.lbl売上品番.Name = "lbl売上品番"
        Me.lbl売上品番.Size = New System.Drawing.Size(150, 20)
        Me.lbl売上品番.TabIndex = 307
        Me.lbl売上品番.Text = "売上品番："
        Me.lbl売上品番.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl売上品番.Visible = False
        '
        'lbl売上品番F
        '
        Me.lbl売上品番F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上品番F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上品番F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上品番F.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上品番F.Location = New System.Drawing.Point(162, 302)
        Me.lbl売上品番F.Name = "lbl売上品番F"
        Me.lbl売上品番F.Size = New System.Drawing.Size(125, 19)
        Me.lbl売上品番F.TabIndex = 311
        Me.lbl売上品番F.Text = "加入店舗名"
        Me.lbl売上品番F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上品番F.Visible = False
        '
        'lbl売上品番T
        '
        Me.lbl売上品番T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl売上品番T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl売上品番T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl売上品番T.ForeColor = System.Drawing.Color.Blue
        Me.lbl売上品番T.Location = New System.Drawing.Point(330, 301)
        Me.lbl売上品番T.Name = "lbl売上品番T"
        Me.lbl売上品番T.Size = New System.Drawing.Size(125, 16)
        Me.lbl売上品番T.TabIndex = 312
        Me.lbl売上品番T.Text = "加入店舗名"
        Me.lbl売上品番T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl売上品番T.Visible = False
        '
        'txt売上商品T
        '
        Me.txt売上商品T.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上商品T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上商品T.Location = New System.Drawing.Point(330, 165)
        Me.txt売上商品T.MaxLength = 5
        Me.txt売上商品T.Name = "txt売上商品T"
        Me.txt売上商品T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上商品T.NnsDecimal = 0
        Me.txt売上商品T.NnsDefault = ""
        Me.txt売上商品T.NnsErrValue = False
        Me.txt売上商品T.NnsExitCheck = True
        Me.txt売上商品T.NnsFormat = ""
        Me.txt売上商品T.NnsMaxByte = 5
        Me.txt売上商品T.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt売上商品T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上商品T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上商品T.NnsMsg = ""
        Me.txt売上商品T.NnsNextFocus = True
        Me.txt売上商品T.NnsOnlyChar = ""
        Me.txt売上商品T.NnsSelAll = True
        Me.txt売上商品T.Nnsﾏｲﾅｽ = False
        Me.txt売上商品T.Size = New System.Drawing.Size(125, 20)
        Me.txt売上商品T.TabIndex = 291
        Me.txt売上商品T.Tag = "52"
        Me.txt売上商品T.Text = "99999"
        Me.txt売上商品T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上商品T.Visible = False
        '
        'txt売上商品F
        '
        Me.txt売上商品F.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上商品F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上商品F.Location = New System.Drawing.Point(162, 165)
        Me.txt売上商品F.MaxLength = 5
        Me.txt売上商品F.Name = "txt売上商品F"
        Me.txt売上商品F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上商品F.NnsDecimal = 0
        Me.txt売上商品F.NnsDefault = ""
        Me.txt売上商品F.NnsErrValue = False
        Me.txt売上商品F.NnsExitCheck = True
        Me.txt売上商品F.NnsFormat = ""
        Me.txt売上商品F.NnsMaxByte = 5
        Me.txt売上商品F.NnsMaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txt売上商品F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上商品F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上商品F.NnsMsg = "範囲エラー"
        Me.txt売上商品F.NnsNextFocus = True
        Me.txt売上商品F.NnsOnlyChar = ""
        Me.txt売上商品F.NnsSelAll = True
        Me.txt売上商品F.Nnsﾏｲﾅｽ = False
        Me.txt売上商品F.Size = New System.Drawing.Size(125, 20)
        Me.txt売上商品F.TabIndex = 290
        Me.txt売上商品F.Tag = "51"
        Me.txt売上商品F.Text = "99999"
        Me.txt売上商品F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上商品F.Visible = False
        '
        'txt売上部門T
        '
        Me.txt売上部門T.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上部門T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上部門T.Location = New System.Drawing.Point(330, 121)
        Me.txt売上部門T.MaxLength = 5
        Me.txt売上部門T.Name = "txt売上部門T"
        Me.txt売上部門T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上部門T.NnsDecimal = 0
        Me.txt売上部門T.NnsDefault = ""
        Me.txt売上部門T.NnsErrValue = False
        Me.txt売上部門T.NnsExitCheck = True
        Me.txt売上部門T.NnsFormat = ""
        Me.txt売上部門T.NnsMaxByte = 5
        Me.txt売上部門T.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt売上部門T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上部門T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上部門T.NnsMsg = ""
        Me.txt売上部門T.NnsNextFocus = True
        Me.txt売上部門T.NnsOnlyChar = ""
        Me.txt売上部門T.NnsSelAll = True
        Me.txt売上部門T.Nnsﾏｲﾅｽ = False
        Me.txt売上部門T.Size = New System.Drawing.Size(125, 20)
        Me.txt売上部門T.TabIndex = 283
        Me.txt売上部門T.Tag = "50"
        Me.txt売上部門T.Text = "99999"
        Me.txt売上部門T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上部門T.Visible = False
        '
        'txt売上部門F
        '
        Me.txt売上部門F.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上部門F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上部門F.Location = New System.Drawing.Point(162, 121)
        Me.txt売上部門F.MaxLength = 5
        Me.txt売上部門F.Name = "txt売上部門F"
        Me.txt売上部門F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上部門F.NnsDecimal = 0
        Me.txt売上部門F.NnsDefault = ""
        Me.txt売上部門F.NnsErrValue = False
        Me.txt売上部門F.NnsExitCheck = True
        Me.txt売上部門F.NnsFormat = ""
        Me.txt売上部門F.NnsMaxByte = 5
        Me.txt売上部門F.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt売上部門F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上部門F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上部門F.NnsMsg = "範囲エラー"
        Me.txt売上部門F.NnsNextFocus = True
        Me.txt売上部門F.NnsOnlyChar = ""
        Me.txt売上部門F.NnsSelAll = True
        Me.txt売上部門F.Nnsﾏｲﾅｽ = False
        Me.txt売上部門F.Size = New System.Drawing.Size(125, 20)
        Me.txt売上部門F.TabIndex = 282
        Me.txt売上部門F.Tag = "49"
        Me.txt売上部門F.Text = "99999"
        Me.txt売上部門F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt売上部門F.Visible = False
        '
        'txt売上店舗T
        '
        Me.txt売上店舗T.BackColor = System.Drawing.SystemColors.Window
        Me.txt売上店舗T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt売上店舗T.Location = New System.Drawing.Point(326, 45)
        Me.txt売上店舗T.MaxLength = 5
        Me.txt売上店舗T.Name = "txt売上店舗T"
        Me.txt売上店舗T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt売上店舗T.NnsDecimal = 0
        Me.txt売上店舗T.NnsDefault = ""
        Me.txt売上店舗T.NnsErrValue = False
        Me.txt売上店舗T.NnsExitCheck = True
        Me.txt売上店舗T.NnsFormat = ""
        Me.txt売上店舗T.NnsMaxByte = 5
        Me.txt売上店舗T.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt売上店舗T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt売上店舗T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Only
        Me.txt売上店舗T.NnsMsg = ""
        Me.txt売上店舗T.NnsNextFocus = True
        Me.txt売上店舗T.NnsOnlyChar = ""
        Me.txt売上店舗T.NnsSelAll = True
        Me.txt売上店舗T.Nnsﾏｲﾅｽ = False
        Me.txt売上店舗T.Size = New System.Drawing.Size(125, 20)
        Me.txt売上店舗T.TabIndex = 275
        Me.txt売上店舗T.Tag = "48"
        Me.txt売上店舗T.Text = "99999"
        Me.txt売上店舗T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub
#End Region
End Class
