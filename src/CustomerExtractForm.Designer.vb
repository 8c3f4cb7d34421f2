Partial Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbx対象範囲 = New System.Windows.Forms.GroupBox()
        Me.rbn売上のみ = New System.Windows.Forms.RadioButton()
        Me.lbl抽出顧客 = New System.Windows.Forms.Label()
        Me.rbn顧客のみ = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbn全対象 = New System.Windows.Forms.RadioButton()
        Me.lbl郵便番号 = New System.Windows.Forms.Label()
        Me.lblDM発行 = New System.Windows.Forms.Label()
        Me.txt郵便番号F = New NnsTextBox.NnsTextBox()
        Me.txt郵便番号T = New NnsTextBox.NnsTextBox()
        Me.cbo郵便番号F = New System.Windows.Forms.ComboBox()
        Me.lbl郵便番号から = New System.Windows.Forms.Label()
        Me.cbo郵便番号T = New System.Windows.Forms.ComboBox()
        Me.txtDM発行F = New NnsTextBox.NnsTextBox()
        Me.txtDM発行T = New NnsTextBox.NnsTextBox()
        Me.lblDM発行から = New System.Windows.Forms.Label()
        Me.lblDM発行Note = New System.Windows.Forms.Label()
        Me.lbl郵便番号F = New System.Windows.Forms.Label()
        Me.lbl郵便番号T = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel()
        Me.lblMemo1 = New System.Windows.Forms.Label()
        Me.Tab選択 = New System.Windows.Forms.TabControl()
        Me.Tab顧客選択 = New System.Windows.Forms.TabPage()
        Me.lbl発行店舗名 = New System.Windows.Forms.Label()
        Me.txt発行店舗 = New NnsTextBox.NnsTextBox()
        Me.cbo発行店舗 = New System.Windows.Forms.ComboBox()
        Me.lbl発行店舗 = New System.Windows.Forms.Label()
        Me.txt自由区分1T = New NnsTextBox.NnsTextBox()
        Me.txt自由区分6T = New NnsTextBox.NnsTextBox()
        Me.txt自由区分6F = New NnsTextBox.NnsTextBox()
        Me.txt自由区分5T = New NnsTextBox.NnsTextBox()
        Me.txt自由区分5F = New NnsTextBox.NnsTextBox()
        Me.txt自由区分4T = New NnsTextBox.NnsTextBox()
        Me.txt自由区分4F = New NnsTextBox.NnsTextBox()
        Me.txt自由区分3T = New NnsTextBox.NnsTextBox()
        Me.txt自由区分3F = New NnsTextBox.NnsTextBox()
        Me.txt自由区分2T = New NnsTextBox.NnsTextBox()
        Me.txt自由区分2F = New NnsTextBox.NnsTextBox()
        Me.txt自由区分1F = New NnsTextBox.NnsTextBox()
        Me.txtランクT = New NnsTextBox.NnsTextBox()
        Me.txtランクF = New NnsTextBox.NnsTextBox()
        Me.txt地区T = New NnsTextBox.NnsTextBox()
        Me.txt地区F = New NnsTextBox.NnsTextBox()
        Me.txt抽出リストT = New NnsTextBox.NnsTextBox()
        Me.txt抽出リストF = New NnsTextBox.NnsTextBox()
        Me.txt商圏T = New NnsTextBox.NnsTextBox()
        Me.txt商圏F = New NnsTextBox.NnsTextBox()
        Me.txt担当者T = New NnsTextBox.NnsTextBox()
        Me.txt担当者F = New NnsTextBox.NnsTextBox()
        Me.txt加入店舗T = New NnsTextBox.NnsTextBox()
        Me.txt加入店舗F = New NnsTextBox.NnsTextBox()
        Me.cbo自由区分1T = New System.Windows.Forms.ComboBox()
        Me.lbl顧客から = New System.Windows.Forms.Label()
        Me.txt顧客T = New NnsTextBox.NnsTextBox()
        Me.txt顧客F = New NnsTextBox.NnsTextBox()
        Me.lbl顧客 = New System.Windows.Forms.Label()
        Me.lbl有効日付から = New System.Windows.Forms.Label()
        Me.cbo有効日付T = New System.Windows.Forms.ComboBox()
        Me.cbo有効日付F = New System.Windows.Forms.ComboBox()
        Me.txt有効日付T = New NnsTextBox.NnsTextBox()
        Me.txt有効日付F = New NnsTextBox.NnsTextBox()
        Me.lbl有効日付 = New System.Windows.Forms.Label()
        Me.lblポイントから = New System.Windows.Forms.Label()
        Me.txtポイントT = New NnsTextBox.NnsTextBox()
        Me.txtポイントF = New NnsTextBox.NnsTextBox()
        Me.lblポイント = New System.Windows.Forms.Label()
        Me.lbl職業F = New System.Windows.Forms.Label()
        Me.lbl職業T = New System.Windows.Forms.Label()
        Me.lbl結婚Note = New System.Windows.Forms.Label()
        Me.lbl性別Note = New System.Windows.Forms.Label()
        Me.lbl期間買上額から = New System.Windows.Forms.Label()
        Me.lbl最終来店日から = New System.Windows.Forms.Label()
        Me.lbl集計期間から = New System.Windows.Forms.Label()
        Me.lblランクから = New System.Windows.Forms.Label()
        Me.lbl地区から = New System.Windows.Forms.Label()
        Me.lbl職業から = New System.Windows.Forms.Label()
        Me.lbl結婚から = New System.Windows.Forms.Label()
        Me.lbl性別から = New System.Windows.Forms.Label()
        Me.lbl入会日付から = New System.Windows.Forms.Label()
        Me.lbl自由区分6から = New System.Windows.Forms.Label()
        Me.lbl自由区分5から = New System.Windows.Forms.Label()
        Me.lbl自由区分4から = New System.Windows.Forms.Label()
        Me.lbl自由区分3から = New System.Windows.Forms.Label()
        Me.lbl自由区分2から = New System.Windows.Forms.Label()
        Me.lbl自由区分1から = New System.Windows.Forms.Label()
        Me.lbl誕生月から = New System.Windows.Forms.Label()
        Me.lbl抽出リストから = New System.Windows.Forms.Label()
        Me.lbl商圏から = New System.Windows.Forms.Label()
        Me.lbl担当者から = New System.Windows.Forms.Label()
        Me.lbl加入店舗から = New System.Windows.Forms.Label()
        Me.cbo最終来店日T = New System.Windows.Forms.ComboBox()
        Me.cbo最終来店日F = New System.Windows.Forms.ComboBox()
        Me.cbo集計期間T = New System.Windows.Forms.ComboBox()
        Me.cbo集計期間F = New System.Windows.Forms.ComboBox()
        Me.cboランクT = New System.Windows.Forms.ComboBox()
        Me.cboランクF = New System.Windows.Forms.ComboBox()
        Me.cbo地区T = New System.Windows.Forms.ComboBox()
        Me.cbo地区F = New System.Windows.Forms.ComboBox()
        Me.cbo職業T = New System.Windows.Forms.ComboBox()
        Me.cbo職業F = New System.Windows.Forms.ComboBox()
        Me.cbo入会日付T = New System.Windows.Forms.ComboBox()
        Me.cbo入会日付F = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分6T = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分6F = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分5T = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分5F = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分4T = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分4F = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分3T = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分3F = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分2T = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分2F = New System.Windows.Forms.ComboBox()
        Me.cbo自由区分1F = New System.Windows.Forms.ComboBox()
        Me.cbo抽出リストT = New System.Windows.Forms.ComboBox()
        Me.cbo抽出リストF = New System.Windows.Forms.ComboBox()
        Me.cbo商圏T = New System.Windows.Forms.ComboBox()
        Me.cbo商圏F = New System.Windows.Forms.ComboBox()
        Me.cbo担当者T = New System.Windows.Forms.ComboBox()
        Me.cbo担当者F = New System.Windows.Forms.ComboBox()
        Me.cbo加入店舗T = New System.Windows.Forms.ComboBox()
        Me.cbo加入店舗F = New System.Windows.Forms.ComboBox()
        Me.txt期間買上額T = New NnsTextBox.NnsTextBox()
        Me.txt期間買上額F = New NnsTextBox.NnsTextBox()
        Me.txt最終来店日T = New NnsTextBox.NnsTextBox()
        Me.txt最終来店日F = New NnsTextBox.NnsTextBox()
        Me.txt集計期間T = New NnsTextBox.NnsTextBox()
        Me.txt集計期間F = New NnsTextBox.NnsTextBox()
        Me.txt結婚T = New NnsTextBox.NnsTextBox()
        Me.txt職業T = New NnsTextBox.NnsTextBox()
        Me.txt職業F = New NnsTextBox.NnsTextBox()
        Me.txt結婚F = New NnsTextBox.NnsTextBox()
        Me.txt性別T = New NnsTextBox.NnsTextBox()
        Me.txt性別F = New NnsTextBox.NnsTextBox()
        Me.txt入会日付T = New NnsTextBox.NnsTextBox()
        Me.txt入会日付F = New NnsTextBox.NnsTextBox()
        Me.txt誕生月T = New NnsTextBox.NnsTextBox()
        Me.txt誕生月F = New NnsTextBox.NnsTextBox()
        Me.lbl期間買上額 = New System.Windows.Forms.Label()
        Me.lbl最終来店日 = New System.Windows.Forms.Label()
        Me.lbl集計期間 = New System.Windows.Forms.Label()
        Me.lblランク = New System.Windows.Forms.Label()
        Me.lbl地区 = New System.Windows.Forms.Label()
        Me.lbl職業 = New System.Windows.Forms.Label()
        Me.lbl結婚 = New System.Windows.Forms.Label()
        Me.lbl性別 = New System.Windows.Forms.Label()
        Me.lbl入会日付 = New System.Windows.Forms.Label()
        Me.lbl自由区分6 = New System.Windows.Forms.Label()
        Me.lbl自由区分5 = New System.Windows.Forms.Label()
        Me.lbl自由区分4 = New System.Windows.Forms.Label()
        Me.lbl自由区分3 = New System.Windows.Forms.Label()
        Me.lbl自由区分2 = New System.Windows.Forms.Label()
        Me.lbl自由区分1 = New System.Windows.Forms.Label()
        Me.lbl誕生月 = New System.Windows.Forms.Label()
        Me.lbl抽出リスト = New System.Windows.Forms.Label()
        Me.lbl商圏 = New System.Windows.Forms.Label()
        Me.lbl担当者 = New System.Windows.Forms.Label()
        Me.lbl加入店舗 = New System.Windows.Forms.Label()
        Me.lbl加入店舗F = New System.Windows.Forms.Label()
        Me.lbl加入店舗T = New System.Windows.Forms.Label()
        Me.lbl担当者F = New System.Windows.Forms.Label()
        Me.lbl担当者T = New System.Windows.Forms.Label()
        Me.lbl地区F = New System.Windows.Forms.Label()
        Me.lbl地区T = New System.Windows.Forms.Label()
        Me.lblランクF = New System.Windows.Forms.Label()
        Me.lblランクT = New System.Windows.Forms.Label()
        Me.lbl商圏F = New System.Windows.Forms.Label()
        Me.lbl商圏T = New System.Windows.Forms.Label()
        Me.lbl抽出リストF = New System.Windows.Forms.Label()
        Me.lbl抽出リストT = New System.Windows.Forms.Label()
        Me.lbl自由区分1F = New System.Windows.Forms.Label()
        Me.lbl自由区分1T = New System.Windows.Forms.Label()
        Me.lbl自由区分2F = New System.Windows.Forms.Label()
        Me.lbl自由区分2T = New System.Windows.Forms.Label()
        Me.lbl自由区分3F = New System.Windows.Forms.Label()
        Me.lbl自由区分3T = New System.Windows.Forms.Label()
        Me.lbl自由区分4F = New System.Windows.Forms.Label()
        Me.lbl自由区分4T = New System.Windows.Forms.Label()
        Me.lbl自由区分5F = New System.Windows.Forms.Label()
        Me.lbl自由区分5T = New System.Windows.Forms.Label()
        Me.lbl自由区分6F = New System.Windows.Forms.Label()
        Me.lbl自由区分6T = New System.Windows.Forms.Label()
        Me.Tab売上選択 = New System.Windows.Forms.TabPage()
        Me.lbl売上属性から = New System.Windows.Forms.Label()
        Me.txt売上属性T = New NnsTextBox.NnsTextBox()
        Me.txt売上属性F = New NnsTextBox.NnsTextBox()
        Me.lbl売上属性 = New System.Windows.Forms.Label()
        Me.lbl売上PSから = New System.Windows.Forms.Label()
        Me.txt売上PST = New NnsTextBox.NnsTextBox()
        Me.txt売上PSF = New NnsTextBox.NnsTextBox()
        Me.lbl売上PS = New System.Windows.Forms.Label()
        Me.btn売上店舗 = New System.Windows.Forms.Button()
        Me.txt売上メーカーT = New NnsTextBox.NnsTextBox()
        Me.txt売上メーカーF = New NnsTextBox.NnsTextBox()
        Me.btn売上メーカー = New System.Windows.Forms.Button()
        Me.lbl売上メーカーから = New System.Windows.Forms.Label()
        Me.cbo売上メーカーT = New System.Windows.Forms.ComboBox()
        Me.cbo売上メーカーF = New System.Windows.Forms.ComboBox()
        Me.lbl売上メーカー = New System.Windows.Forms.Label()
        Me.lbl売上メーカーF = New System.Windows.Forms.Label()
        Me.lbl売上メーカーT = New System.Windows.Forms.Label()
        Me.txt売上品番T = New NnsTextBox.NnsTextBox()
        Me.txt売上品番F = New NnsTextBox.NnsTextBox()
        Me.lbl売上品番から = New System.Windows.Forms.Label()
        Me.lbl売上品番 = New System.Windows.Forms.Label()
        Me.lbl売上品番F = New System.Windows.Forms.Label()
        Me.lbl売上品番T = New System.Windows.Forms.Label()
        Me.txt売上商品T = New NnsTextBox.NnsTextBox()
        Me.txt売上商品F = New NnsTextBox.NnsTextBox()
        Me.txt売上部門T = New NnsTextBox.NnsTextBox()
        Me.txt売上部門F = New NnsTextBox.NnsTextBox()
        Me.txt売上店舗T = New NnsTextBox.NnsTextBox()
        Me.txt売上店舗F = New NnsTextBox.NnsTextBox()
        Me.btn売上部門 = New System.Windows.Forms.Button()
        Me.lbl売上回数から = New System.Windows.Forms.Label()
        Me.txt売上回数T = New NnsTextBox.NnsTextBox()
        Me.txt売上回数F = New NnsTextBox.NnsTextBox()
        Me.lbl売上回数 = New System.Windows.Forms.Label()
        Me.lbl売上金額から = New System.Windows.Forms.Label()
        Me.txt売上金額T = New NnsTextBox.NnsTextBox()
        Me.txt売上金額F = New NnsTextBox.NnsTextBox()
        Me.lbl売上金額 = New System.Windows.Forms.Label()
        Me.lbl売上商品から = New System.Windows.Forms.Label()
        Me.cbo売上商品T = New System.Windows.Forms.ComboBox()
        Me.cbo売上商品F = New System.Windows.Forms.ComboBox()
        Me.lbl売上商品 = New System.Windows.Forms.Label()
        Me.lbl売上商品F = New System.Windows.Forms.Label()
        Me.lbl売上商品T = New System.Windows.Forms.Label()
        Me.lbl売上部門から = New System.Windows.Forms.Label()
        Me.cbo売上部門T = New System.Windows.Forms.ComboBox()
        Me.cbo売上部門F = New System.Windows.Forms.ComboBox()
        Me.lbl売上部門 = New System.Windows.Forms.Label()
        Me.lbl売上部門F = New System.Windows.Forms.Label()
        Me.lbl売上部門T = New System.Windows.Forms.Label()
        Me.lbl売上店舗から = New System.Windows.Forms.Label()
        Me.cbo売上店舗T = New System.Windows.Forms.ComboBox()
        Me.cbo売上店舗F = New System.Windows.Forms.ComboBox()
        Me.lbl売上店舗 = New System.Windows.Forms.Label()
        Me.lbl売上店舗F = New System.Windows.Forms.Label()
        Me.lbl売上店舗T = New System.Windows.Forms.Label()
        Me.lbl売上日付から = New System.Windows.Forms.Label()
        Me.cbo売上日付T = New System.Windows.Forms.ComboBox()
        Me.cbo売上日付F = New System.Windows.Forms.ComboBox()
        Me.txt売上日付T = New NnsTextBox.NnsTextBox()
        Me.txt売上日付F = New NnsTextBox.NnsTextBox()
        Me.lbl売上日付 = New System.Windows.Forms.Label()
        Me.lbl売上ゾーンT = New System.Windows.Forms.Label()
        Me.lbl売上ゾーンF = New System.Windows.Forms.Label()
        Me.lbl売上ゾーン = New System.Windows.Forms.Label()
        Me.cbo売上ゾーンF = New System.Windows.Forms.ComboBox()
        Me.cbo売上ゾーンT = New System.Windows.Forms.ComboBox()
        Me.lbl売上ゾーンから = New System.Windows.Forms.Label()
        Me.txt売上ゾーンF = New NnsTextBox.NnsTextBox()
        Me.txt売上ゾーンT = New NnsTextBox.NnsTextBox()
        Me.gbx対象範囲.SuspendLayout()
        Me.Tab選択.SuspendLayout()
        Me.Tab顧客選択.SuspendLayout()
        Me.Tab売上選択.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbx対象範囲
        '
        Me.gbx対象範囲.BackColor = System.Drawing.Color.Transparent
        Me.gbx対象範囲.Controls.Add(Me.rbn売上のみ)
        Me.gbx対象範囲.Controls.Add(Me.lbl抽出顧客)
        Me.gbx対象範囲.Controls.Add(Me.rbn顧客のみ)
        Me.gbx対象範囲.Controls.Add(Me.Label1)
        Me.gbx対象範囲.Controls.Add(Me.rbn全対象)
        Me.gbx対象範囲.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbx対象範囲.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gbx対象範囲.Location = New System.Drawing.Point(20, 104)
        Me.gbx対象範囲.Name = "gbx対象範囲"
        Me.gbx対象範囲.Size = New System.Drawing.Size(963, 48)
        Me.gbx対象範囲.TabIndex = 2
        Me.gbx対象範囲.TabStop = False
        Me.gbx対象範囲.Text = "対象範囲"
        Me.gbx対象範囲.Visible = False
        '
        'rbn売上のみ
        '
        Me.rbn売上のみ.AutoSize = True
        Me.rbn売上のみ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn売上のみ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbn売上のみ.Location = New System.Drawing.Point(504, 20)
        Me.rbn売上のみ.Name = "rbn売上のみ"
        Me.rbn売上のみ.Size = New System.Drawing.Size(136, 19)
        Me.rbn売上のみ.TabIndex = 161
        Me.rbn売上のみ.Text = "顧客のみ 対象"
        Me.rbn売上のみ.UseVisualStyleBackColor = True
        '
        'lbl抽出顧客
        '
        Me.lbl抽出顧客.BackColor = System.Drawing.Color.Transparent
        Me.lbl抽出顧客.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl抽出顧客.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl抽出顧客.ForeColor = System.Drawing.Color.Red
        Me.lbl抽出顧客.Location = New System.Drawing.Point(888, 16)
        Me.lbl抽出顧客.Name = "lbl抽出顧客"
        Me.lbl抽出顧客.Size = New System.Drawing.Size(68, 28)
        Me.lbl抽出顧客.TabIndex = 160
        Me.lbl抽出顧客.Text = "0"
        Me.lbl抽出顧客.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rbn顧客のみ
        '
        Me.rbn顧客のみ.AutoSize = True
        Me.rbn顧客のみ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn顧客のみ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbn顧客のみ.Location = New System.Drawing.Point(176, 20)
        Me.rbn顧客のみ.Name = "rbn顧客のみ"
        Me.rbn顧客のみ.Size = New System.Drawing.Size(136, 19)
        Me.rbn顧客のみ.TabIndex = 2
        Me.rbn顧客のみ.Text = "顧客のみ 対象"
        Me.rbn顧客のみ.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(775, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 28)
        Me.Label1.TabIndex = 159
        Me.Label1.Text = "抽出顧客数："
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rbn全対象
        '
        Me.rbn全対象.AutoSize = True
        Me.rbn全対象.Checked = True
        Me.rbn全対象.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbn全対象.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbn全対象.Location = New System.Drawing.Point(314, 21)
        Me.rbn全対象.Name = "rbn全対象"
        Me.rbn全対象.Size = New System.Drawing.Size(170, 19)
        Me.rbn全対象.TabIndex = 2
        Me.rbn全対象.TabStop = True
        Me.rbn全対象.Text = "顧客・売上 全対象"
        Me.rbn全対象.UseVisualStyleBackColor = True
        Me.rbn全対象.Visible = False
        '
        'lbl郵便番号
        '
        Me.lbl郵便番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl郵便番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl郵便番号.ForeColor = System.Drawing.Color.Black
        Me.lbl郵便番号.Location = New System.Drawing.Point(4, 12)
        Me.lbl郵便番号.Name = "lbl郵便番号"
        Me.lbl郵便番号.Size = New System.Drawing.Size(150, 19)
        Me.lbl郵便番号.TabIndex = 3
        Me.lbl郵便番号.Text = "郵便番号："
        Me.lbl郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl郵便番号.Visible = False
        '
        'lblDM発行
        '
        Me.lblDM発行.BackColor = System.Drawing.Color.Transparent
        Me.lblDM発行.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDM発行.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDM発行.ForeColor = System.Drawing.Color.Black
        Me.lblDM発行.Location = New System.Drawing.Point(496, 11)
        Me.lblDM発行.Name = "lblDM発行"
        Me.lblDM発行.Size = New System.Drawing.Size(150, 20)
        Me.lblDM発行.TabIndex = 21
        Me.lblDM発行.Text = "DM発行："
        Me.lblDM発行.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDM発行.Visible = False
        '
        'txt郵便番号F
        '
        Me.txt郵便番号F.BackColor = System.Drawing.SystemColors.Window
        Me.txt郵便番号F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt郵便番号F.HideSelection = False
        Me.txt郵便番号F.Location = New System.Drawing.Point(152, 10)
        Me.txt郵便番号F.MaxLength = 8
        Me.txt郵便番号F.Name = "txt郵便番号F"
        Me.txt郵便番号F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt郵便番号F.NnsDecimal = 0
        Me.txt郵便番号F.NnsDefault = ""
        Me.txt郵便番号F.NnsErrValue = False
        Me.txt郵便番号F.NnsExitCheck = True
        Me.txt郵便番号F.NnsFormat = ""
        Me.txt郵便番号F.NnsMaxByte = 8
        Me.txt郵便番号F.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt郵便番号F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt郵便番号F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.STR
        Me.txt郵便番号F.NnsMsg = ""
        Me.txt郵便番号F.NnsNextFocus = True
        Me.txt郵便番号F.NnsOnlyChar = "0123456789-"
        Me.txt郵便番号F.NnsSelAll = True
        Me.txt郵便番号F.Nnsﾏｲﾅｽ = False
        Me.txt郵便番号F.Size = New System.Drawing.Size(125, 20)
        Me.txt郵便番号F.TabIndex = 3
        Me.txt郵便番号F.Tag = "1"
        Me.txt郵便番号F.Text = "999-9999"
        Me.txt郵便番号F.Visible = False
        '
        'txt郵便番号T
        '
        Me.txt郵便番号T.BackColor = System.Drawing.SystemColors.Window
        Me.txt郵便番号T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt郵便番号T.HideSelection = False
        Me.txt郵便番号T.Location = New System.Drawing.Point(320, 10)
        Me.txt郵便番号T.MaxLength = 8
        Me.txt郵便番号T.Name = "txt郵便番号T"
        Me.txt郵便番号T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt郵便番号T.NnsDecimal = 0
        Me.txt郵便番号T.NnsDefault = ""
        Me.txt郵便番号T.NnsErrValue = False
        Me.txt郵便番号T.NnsExitCheck = True
        Me.txt郵便番号T.NnsFormat = ""
        Me.txt郵便番号T.NnsMaxByte = 8
        Me.txt郵便番号T.NnsMaxValue = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.txt郵便番号T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt郵便番号T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.STR
        Me.txt郵便番号T.NnsMsg = ""
        Me.txt郵便番号T.NnsNextFocus = True
        Me.txt郵便番号T.NnsOnlyChar = "0123456789-"
        Me.txt郵便番号T.NnsSelAll = True
        Me.txt郵便番号T.Nnsﾏｲﾅｽ = False
        Me.txt郵便番号T.Size = New System.Drawing.Size(125, 20)
        Me.txt郵便番号T.TabIndex = 4
        Me.txt郵便番号T.Tag = "2"
        Me.txt郵便番号T.Text = "999-9999"
        Me.txt郵便番号T.Visible = False
        '
        'cbo郵便番号F
        '
        Me.cbo郵便番号F.FormattingEnabled = True
        Me.cbo郵便番号F.Location = New System.Drawing.Point(277, 10)
        Me.cbo郵便番号F.Name = "cbo郵便番号F"
        Me.cbo郵便番号F.Size = New System.Drawing.Size(20, 20)
        Me.cbo郵便番号F.TabIndex = 0
        Me.cbo郵便番号F.TabStop = False
        Me.cbo郵便番号F.Tag = "1"
        Me.cbo郵便番号F.Visible = False
        '
        'lbl郵便番号から
        '
        Me.lbl郵便番号から.BackColor = System.Drawing.Color.Transparent
        Me.lbl郵便番号から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl郵便番号から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl郵便番号から.ForeColor = System.Drawing.Color.Black
        Me.lbl郵便番号から.Location = New System.Drawing.Point(297, 10)
        Me.lbl郵便番号から.Name = "lbl郵便番号から"
        Me.lbl郵便番号から.Size = New System.Drawing.Size(22, 20)
        Me.lbl郵便番号から.TabIndex = 28
        Me.lbl郵便番号から.Text = "～"
        Me.lbl郵便番号から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl郵便番号から.Visible = False
        '
        'cbo郵便番号T
        '
        Me.cbo郵便番号T.FormattingEnabled = True
        Me.cbo郵便番号T.Location = New System.Drawing.Point(445, 10)
        Me.cbo郵便番号T.Name = "cbo郵便番号T"
        Me.cbo郵便番号T.Size = New System.Drawing.Size(20, 20)
        Me.cbo郵便番号T.TabIndex = 0
        Me.cbo郵便番号T.TabStop = False
        Me.cbo郵便番号T.Tag = "2"
        Me.cbo郵便番号T.Visible = False
        '
        'txtDM発行F
        '
        Me.txtDM発行F.BackColor = System.Drawing.SystemColors.Window
        Me.txtDM発行F.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDM発行F.Location = New System.Drawing.Point(648, 11)
        Me.txtDM発行F.MaxLength = 2
        Me.txtDM発行F.Name = "txtDM発行F"
        Me.txtDM発行F.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txtDM発行F.NnsDecimal = 0
        Me.txtDM発行F.NnsDefault = ""
        Me.txtDM発行F.NnsErrValue = False
        Me.txtDM発行F.NnsExitCheck = True
        Me.txtDM発行F.NnsFormat = ""
        Me.txtDM発行F.NnsMaxByte = 2
        Me.txtDM発行F.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtDM発行F.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDM発行F.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM
        Me.txtDM発行F.NnsMsg = ""
        Me.txtDM発行F.NnsNextFocus = True
        Me.txtDM発行F.NnsOnlyChar = ""
        Me.txtDM発行F.NnsSelAll = True
        Me.txtDM発行F.Nnsﾏｲﾅｽ = False
        Me.txtDM発行F.Size = New System.Drawing.Size(125, 20)
        Me.txtDM発行F.TabIndex = 25
        Me.txtDM発行F.Tag = "23"
        Me.txtDM発行F.Text = "99"
        Me.txtDM発行F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDM発行F.Visible = False
        '
        'txtDM発行T
        '
        Me.txtDM発行T.BackColor = System.Drawing.SystemColors.Window
        Me.txtDM発行T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDM発行T.Location = New System.Drawing.Point(816, 11)
        Me.txtDM発行T.MaxLength = 2
        Me.txtDM発行T.Name = "txtDM発行T"
        Me.txtDM発行T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txtDM発行T.NnsDecimal = 0
        Me.txtDM発行T.NnsDefault = ""
        Me.txtDM発行T.NnsErrValue = False
        Me.txtDM発行T.NnsExitCheck = True
        Me.txtDM発行T.NnsFormat = ""
        Me.txtDM発行T.NnsMaxByte = 2
        Me.txtDM発行T.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtDM発行T.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDM発行T.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM
        Me.txtDM発行T.NnsMsg = ""
        Me.txtDM発行T.NnsNextFocus = True
        Me.txtDM発行T.NnsOnlyChar = ""
        Me.txtDM発行T.NnsSelAll = True
        Me.txtDM発行T.Nnsﾏｲﾅｽ = False
        Me.txtDM発行T.Size = New System.Drawing.Size(125, 20)
        Me.txtDM発行T.TabIndex = 26
        Me.txtDM発行T.Tag = "24"
        Me.txtDM発行T.Text = "99"
        Me.txtDM発行T.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDM発行T.Visible = False
        '
        'lblDM発行から
        '
        Me.lblDM発行から.BackColor = System.Drawing.Color.Transparent
        Me.lblDM発行から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDM発行から.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDM発行から.ForeColor = System.Drawing.Color.Black
        Me.lblDM発行から.Location = New System.Drawing.Point(793, 11)
        Me.lblDM発行から.Name = "lblDM発行から"
        Me.lblDM発行から.Size = New System.Drawing.Size(22, 20)
        Me.lblDM発行から.TabIndex = 121
        Me.lblDM発行から.Text = "～"
        Me.lblDM発行から.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDM発行から.Visible = False
        '
        'lblDM発行Note
        '
        Me.lblDM発行Note.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lblDM発行Note.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDM発行Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDM発行Note.ForeColor = System.Drawing.Color.Blue
        Me.lblDM発行Note.Location = New System.Drawing.Point(648, 32)
        Me.lblDM発行Note.Name = "lblDM発行Note"
        Me.lblDM発行Note.Size = New System.Drawing.Size(293, 16)
        Me.lblDM発行Note.TabIndex = 127
        Me.lblDM発行Note.Text = "0 : する  1 : しない"
        Me.lblDM発行Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDM発行Note.Visible = False
        '
        'lbl郵便番号F
        '
        Me.lbl郵便番号F.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl郵便番号F.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl郵便番号F.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl郵便番号F.ForeColor = System.Drawing.Color.Blue
        Me.lbl郵便番号F.Location = New System.Drawing.Point(152, 31)
        Me.lbl郵便番号F.Name = "lbl郵便番号F"
        Me.lbl郵便番号F.Size = New System.Drawing.Size(145, 16)
        Me.lbl郵便番号F.TabIndex = 128
        Me.lbl郵便番号F.Text = "郵便番号名"
        Me.lbl郵便番号F.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl郵便番号F.Visible = False
        '
        'lbl郵便番号T
        '
        Me.lbl郵便番号T.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl郵便番号T.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl郵便番号T.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl郵便番号T.ForeColor = System.Drawing.Color.Blue
        Me.lbl郵便番号T.Location = New System.Drawing.Point(320, 31)
        Me.lbl郵便番号T.Name = "lbl郵便番号T"
        Me.lbl郵便番号T.Size = New System.Drawing.Size(145, 16)
        Me.lbl郵便番号T.TabIndex = 129
        Me.lbl郵便番号T.Text = "郵便番号名"
        Me.lbl郵便番号T.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl郵便番号T.Visible = False
        '
        'CntHP
        '
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1015, 100)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 613)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1015, 100)
        Me.CntFP.TabIndex = 0
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo1.Location = New System.Drawing.Point(0, 590)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(1012, 21)
        Me.lblMemo1.TabIndex = 158
        Me.lblMemo1.Text = "店舗コードを入力してください　１－９９９"
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab選択
        '
        Me.Tab選択.Controls.Add(Me.Tab顧客選択)
        Me.Tab選択.Controls.Add(Me.Tab売上選択)
        Me.Tab選択.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab選択.ItemSize = New System.Drawing.Size(490, 30)
        Me.Tab選択.Location = New System.Drawing.Point(20, 156)
        Me.Tab選択.Name = "Tab選択"
        Me.Tab選択.SelectedIndex = 0
        Me.Tab選択.Size = New System.Drawing.Size(984, 432)
        Me.Tab選択.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tab選択.TabIndex = 0
        Me.Tab選択.TabStop = False
        Me.Tab選択.Tag = "100"
        '
        'Tab顧客選択
        '
        Me.Tab顧客選択.BackColor = System.Drawing.Color.LightGray
        Me.Tab顧客選択.Controls.Add(Me.lbl発行店舗名)
        Me.Tab顧客選択.Controls.Add(Me.txt発行店舗)
        Me.Tab顧客選択.Controls.Add(Me.cbo発行店舗)
        Me.Tab顧客選択.Controls.Add(Me.lbl発行店舗)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分1T)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分6T)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分6F)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分5T)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分5F)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分4T)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分4F)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分3T)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分3F)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分2T)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分2F)
        Me.Tab顧客選択.Controls.Add(Me.txt自由区分1F)
        Me.Tab顧客選択.Controls.Add(Me.txtランクT)
        Me.Tab顧客選択.Controls.Add(Me.txtランクF)
        Me.Tab顧客選択.Controls.Add(Me.txt地区T)
        Me.Tab顧客選択.Controls.Add(Me.txt地区F)
        Me.Tab顧客選択.Controls.Add(Me.txt抽出リストT)
        Me.Tab顧客選択.Controls.Add(Me.txt抽出リストF)
        Me.Tab顧客選択.Controls.Add(Me.txt商圏T)
        Me.Tab顧客選択.Controls.Add(Me.txt商圏F)
        Me.Tab顧客選択.Controls.Add(Me.txt担当者T)
        Me.Tab顧客選択.Controls.Add(Me.txt担当者F)
        Me.Tab顧客選択.Controls.Add(Me.txt加入店舗T)
        Me.Tab顧客選択.Controls.Add(Me.txt加入店舗F)
        Me.Tab顧客選択.Controls.Add(Me.txt郵便番号F)
        Me.Tab顧客選択.Controls.Add(Me.txt郵便番号T)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分1T)
        Me.Tab顧客選択.Controls.Add(Me.lbl顧客から)
        Me.Tab顧客選択.Controls.Add(Me.txt顧客T)
        Me.Tab顧客選択.Controls.Add(Me.txt顧客F)
        Me.Tab顧客選択.Controls.Add(Me.lbl顧客)
        Me.Tab顧客選択.Controls.Add(Me.lbl有効日付から)
        Me.Tab顧客選択.Controls.Add(Me.cbo有効日付T)
        Me.Tab顧客選択.Controls.Add(Me.cbo有効日付F)
        Me.Tab顧客選択.Controls.Add(Me.txt有効日付T)
        Me.Tab顧客選択.Controls.Add(Me.txt有効日付F)
        Me.Tab顧客選択.Controls.Add(Me.lbl有効日付)
        Me.Tab顧客選択.Controls.Add(Me.lblポイントから)
        Me.Tab顧客選択.Controls.Add(Me.txtポイントT)
        Me.Tab顧客選択.Controls.Add(Me.txtポイントF)
        Me.Tab顧客選択.Controls.Add(Me.lblポイント)
        Me.Tab顧客選択.Controls.Add(Me.lbl職業F)
        Me.Tab顧客選択.Controls.Add(Me.lbl職業T)
        Me.Tab顧客選択.Controls.Add(Me.lbl結婚Note)
        Me.Tab顧客選択.Controls.Add(Me.lbl性別Note)
        Me.Tab顧客選択.Controls.Add(Me.lbl期間買上額から)
        Me.Tab顧客選択.Controls.Add(Me.lbl最終来店日から)
        Me.Tab顧客選択.Controls.Add(Me.lbl集計期間から)
        Me.Tab顧客選択.Controls.Add(Me.lblランクから)
        Me.Tab顧客選択.Controls.Add(Me.lbl地区から)
        Me.Tab顧客選択.Controls.Add(Me.lbl職業から)
        Me.Tab顧客選択.Controls.Add(Me.lbl結婚から)
        Me.Tab顧客選択.Controls.Add(Me.lbl性別から)
        Me.Tab顧客選択.Controls.Add(Me.lbl入会日付から)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分6から)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分5から)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分4から)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分3から)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分2から)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分1から)
        Me.Tab顧客選択.Controls.Add(Me.lbl誕生月から)
        Me.Tab顧客選択.Controls.Add(Me.lbl抽出リストから)
        Me.Tab顧客選択.Controls.Add(Me.lbl商圏から)
        Me.Tab顧客選択.Controls.Add(Me.lbl担当者から)
        Me.Tab顧客選択.Controls.Add(Me.lbl加入店舗から)
        Me.Tab顧客選択.Controls.Add(Me.cbo最終来店日T)
        Me.Tab顧客選択.Controls.Add(Me.cbo最終来店日F)
        Me.Tab顧客選択.Controls.Add(Me.cbo集計期間T)
        Me.Tab顧客選択.Controls.Add(Me.cbo集計期間F)
        Me.Tab顧客選択.Controls.Add(Me.cboランクT)
        Me.Tab顧客選択.Controls.Add(Me.cboランクF)
        Me.Tab顧客選択.Controls.Add(Me.cbo地区T)
        Me.Tab顧客選択.Controls.Add(Me.cbo地区F)
        Me.Tab顧客選択.Controls.Add(Me.cbo職業T)
        Me.Tab顧客選択.Controls.Add(Me.cbo職業F)
        Me.Tab顧客選択.Controls.Add(Me.cbo入会日付T)
        Me.Tab顧客選択.Controls.Add(Me.cbo入会日付F)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分6T)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分6F)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分5T)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分5F)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分4T)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分4F)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分3T)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分3F)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分2T)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分2F)
        Me.Tab顧客選択.Controls.Add(Me.cbo自由区分1F)
        Me.Tab顧客選択.Controls.Add(Me.cbo抽出リストT)
        Me.Tab顧客選択.Controls.Add(Me.cbo抽出リストF)
        Me.Tab顧客選択.Controls.Add(Me.cbo商圏T)
        Me.Tab顧客選択.Controls.Add(Me.cbo商圏F)
        Me.Tab顧客選択.Controls.Add(Me.cbo担当者T)
        Me.Tab顧客選択.Controls.Add(Me.cbo担当者F)
        Me.Tab顧客選択.Controls.Add(Me.cbo加入店舗T)
        Me.Tab顧客選択.Controls.Add(Me.cbo加入店舗F)
        Me.Tab顧客選択.Controls.Add(Me.txt期間買上額T)
        Me.Tab顧客選択.Controls.Add(Me.txt期間買上額F)
        Me.Tab顧客選択.Controls.Add(Me.txt最終来店日T)
        Me.Tab顧客選択.Controls.Add(Me.txt最終来店日F)
        Me.Tab顧客選択.Controls.Add(Me.txt集計期間T)
        Me.Tab顧客選択.Controls.Add(Me.txt集計期間F)
        Me.Tab顧客選択.Controls.Add(Me.txt結婚T)
        Me.Tab顧客選択.Controls.Add(Me.txt職業T)
        Me.Tab顧客選択.Controls.Add(Me.txt職業F)
        Me.Tab顧客選択.Controls.Add(Me.txt結婚F)
        Me.Tab顧客選択.Controls.Add(Me.txt性別T)
        Me.Tab顧客選択.Controls.Add(Me.txt性別F)
        Me.Tab顧客選択.Controls.Add(Me.txt入会日付T)
        Me.Tab顧客選択.Controls.Add(Me.txt入会日付F)
        Me.Tab顧客選択.Controls.Add(Me.txt誕生月T)
        Me.Tab顧客選択.Controls.Add(Me.txt誕生月F)
        Me.Tab顧客選択.Controls.Add(Me.lbl期間買上額)
        Me.Tab顧客選択.Controls.Add(Me.lbl最終来店日)
        Me.Tab顧客選択.Controls.Add(Me.lbl集計期間)
        Me.Tab顧客選択.Controls.Add(Me.lblランク)
        Me.Tab顧客選択.Controls.Add(Me.lbl地区)
        Me.Tab顧客選択.Controls.Add(Me.lbl職業)
        Me.Tab顧客選択.Controls.Add(Me.lbl結婚)
        Me.Tab顧客選択.Controls.Add(Me.lbl性別)
        Me.Tab顧客選択.Controls.Add(Me.lbl入会日付)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分6)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分5)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分4)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分3)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分2)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分1)
        Me.Tab顧客選択.Controls.Add(Me.lbl誕生月)
        Me.Tab顧客選択.Controls.Add(Me.lbl抽出リスト)
        Me.Tab顧客選択.Controls.Add(Me.lbl商圏)
        Me.Tab顧客選択.Controls.Add(Me.lbl担当者)
        Me.Tab顧客選択.Controls.Add(Me.lbl加入店舗)
        Me.Tab顧客選択.Controls.Add(Me.lbl加入店舗F)
        Me.Tab顧客選択.Controls.Add(Me.lbl加入店舗T)
        Me.Tab顧客選択.Controls.Add(Me.lbl担当者F)
        Me.Tab顧客選択.Controls.Add(Me.lbl担当者T)
        Me.Tab顧客選択.Controls.Add(Me.lbl地区F)
        Me.Tab顧客選択.Controls.Add(Me.lbl地区T)
        Me.Tab顧客選択.Controls.Add(Me.lblランクF)
        Me.Tab顧客選択.Controls.Add(Me.lblランクT)
        Me.Tab顧客選択.Controls.Add(Me.lbl商圏F)
        Me.Tab顧客選択.Controls.Add(Me.lbl商圏T)
        Me.Tab顧客選択.Controls.Add(Me.lbl抽出リストF)
        Me.Tab顧客選択.Controls.Add(Me.lbl抽出リストT)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分1F)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分1T)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分2F)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分2T)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分3F)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分3T)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分4F)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分4T)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分5F)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分5T)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分6F)
        Me.Tab顧客選択.Controls.Add(Me.lbl自由区分6T)
        Me.Tab顧客選択.Controls.Add(Me.lbl郵便番号)
        Me.Tab顧客選択.Controls.Add(Me.lbl郵便番号T)
        Me.Tab顧客選択.Controls.Add(Me.lbl郵便番号F)
        Me.Tab顧客選択.Controls.Add(Me.lblDM発行Note)
        Me.Tab顧客選択.Controls.Add(Me.cbo郵便番号F)
        Me.Tab顧客選択.Controls.Add(Me.lbl郵便番号から)
        Me.Tab顧客選択.Controls.Add(Me.cbo郵便番号T)
        Me.Tab顧客選択.Controls.Add(Me.lblDM発行)
        Me.Tab顧客選択.Controls.Add(Me.lblDM発行から)
        Me.Tab顧客選択.Controls.Add(Me.txtDM発行F)
        Me.Tab顧客選択.Controls.Add(Me.txtDM発行T)
        Me.Tab顧客選択.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tab顧客選択.Location = New System.Drawing.Point(4, 34)
        Me.Tab顧客選択.Name = "Tab顧客選択"
        Me.Tab顧客選択.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab顧客選択.Size = New System.Drawing.Size(976, 394)
        Me.Tab顧客選択.TabIndex = 0
        Me.Tab顧客選択.Text = "顧客選択"
        Me.Tab顧客選択.UseVisualStyleBackColor = True
        '
        'lbl発行店舗名
        '
        Me.lbl発行店舗名.BackColor = System.Drawing.Color.PaleTurquoise
        Me.lbl発行店舗名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発行店舗名.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発行店舗名.ForeColor = System.Drawing.Color.Blue
        Me.lbl発行店舗名.Location = New System.Drawing.Point(320, 488)
        Me.lbl発行店舗名.Name = "lbl発行店舗名"
        Me.lbl発行店舗名.Size = New System.Drawing.Size(145, 16)
        Me.lbl発行店舗名.TabIndex = 311
        Me.lbl発行店舗名.Text = "加入店舗名"
        Me.lbl発行店舗名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl発行店舗名.Visible = False
        '
        'txt発行店舗
        '
        Me.txt発行店舗.BackColor = System.Drawing.SystemColors.Window
        Me.txt発行店舗.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt発行店舗.Location = New System.Drawing.Point(176, 488)
        Me.txt発行店舗.MaxLength = 5
        Me.txt発行店舗.Name = "txt発行店舗"
        Me.txt発行店舗.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt発行店舗.NnsDecimal = 0
        Me.txt発行店舗.NnsDefault = ""
        Me.txt発行店舗.NnsErrValue = False
        Me.txt発行店舗.NnsExitCheck = True
        Me.txt発行店舗.NnsFormat = ""
        Me.txt発行店舗.NnsMaxByte = 5
        Me.txt発行店舗.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt発行店舗.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt発行店舗.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NUM
        Me.txt発行店舗.NnsMsg = "範囲エラー"
        Me.txt発行店舗.NnsNextFocus = True
        Me.txt発行店舗.NnsOnlyChar = ""
        Me.txt発行店舗.NnsSelAll = True
        Me.txt発行店舗.Nnsﾏｲﾅｽ = False
        Me.txt発行店舗.Size = New System.Drawing.Size(125, 20)
        Me.txt発行店舗.TabIndex = 310
        Me.txt発行店舗.Tag = "65"
        Me.txt発行店舗.Text = "99999"
        Me.txt発行店舗.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt発行店舗.Visible = False
        '
        'cbo発行店舗
        '
        Me.cbo発行店舗.FormattingEnabled = True
        Me.cbo発行店舗.Location = New System.Drawing.Point(301, 488)
        Me.cbo発行店舗.Name = "cbo発行店舗"
        Me.cbo発行店舗.Size = New System.Drawing.Size(20, 20)
        Me.cbo発行店舗.TabIndex = 308
        Me.cbo発行店舗.TabStop = False
        Me.cbo発行店舗.Tag = "3"
        Me.cbo発行店舗.Visible = False
        '
        'lbl発行店舗
        '
        Me.lbl発行店舗.BackColor = System.Drawing.Color.Transparent
        Me.lbl発行店舗.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl発行店舗.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl発行店舗.ForeColor = System.Drawing.Color.Black
        Me.lbl発行店舗.Location = New System.Drawing.Point(24, 488)
        Me.lbl発行店舗.Name = "lbl発行店舗"
        Me.lbl発行店舗.Size = New System.Drawing.Size(150, 20)
        Me.lbl発行店舗.TabIndex = 309
        Me.lbl発行店舗.Tag = "65"
        Me.lbl発行店舗.Text = "加入店舗："
        Me.lbl発行店舗.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl発行店舗.Visible = False
        '
        'txt自由区分1T
        '
        Me.txt自由区分1T.BackColor = System.Drawing.SystemColors.Window
        Me.txt自由区分1T.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt自由区分1T.Location = New System.Drawing.Point(811, 158)
        Me.txt自由区分1T.MaxLength = 4
        Me.txt自由区分1T.Name = "txt自由区分1T"
        Me.txt自由区分1T.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.英数字
        Me.txt自由区分1T.NnsDecimal = 0
        Me.txt自由区分1T.NnsDefault = ""
        Me.txt自由区分1T.NnsErrValue = False
        Me.txt自由区分1T.NnsExitCheck = True
        Me.txt自由区分1T.NnsFormat = ""
        Me.txt自由区分1T.NnsMaxByte = 4
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
