Partial Class mFrmMT0210
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'rbn2_1
        '
        Me.rbn2_1.Visible = False
        '
        'rbn1_1
        '
        Me.rbn1_1.AutoSize = True
        Me.rbn1_1.Enabled = False
        Me.rbn1_1.Location = New System.Drawing.Point(33, 26)
        Me.rbn1_1.Name = "rbn1_1"
        Me.rbn1_1.Size = New System.Drawing.Size(172, 25)
        Me.rbn1_1.TabIndex = 201
        Me.rbn1_1.TabStop = True
        Me.rbn1_1.Text = "RadioButton1"
        Me.rbn1_1.UseVisualStyleBackColor = True
        Me.rbn1_1.Visible = False
        '
        'gbxMain2
        '
        Me.gbxMain2.Controls.Add(Me.rbn4_2)
        Me.gbxMain2.Controls.Add(Me.rbn3_2)
        Me.gbxMain2.Controls.Add(Me.rbn2_2)
        Me.gbxMain2.Controls.Add(Me.rbn1_2)
        Me.gbxMain2.Enabled = False
        Me.gbxMain2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gbxMain2.Location = New System.Drawing.Point(109, 430)
        Me.gbxMain2.Name = "gbxMain2"
        Me.gbxMain2.Size = New System.Drawing.Size(720, 62)
        Me.gbxMain2.TabIndex = 249
        Me.gbxMain2.TabStop = False
        Me.gbxMain2.Text = "GroupBox1"
        Me.gbxMain2.Visible = False
        '
        'rbn4_2
        '
        Me.rbn4_2.AutoSize = True
        Me.rbn4_2.Enabled = False
        Me.rbn4_2.Location = New System.Drawing.Point(531, 26)
        Me.rbn4_2.Name = "rbn4_2"
        Me.rbn4_2.Size = New System.Drawing.Size(172, 25)
        Me.rbn4_2.TabIndex = 204
        Me.rbn4_2.TabStop = True
        Me.rbn4_2.Text = "RadioButton4"
        Me.rbn4_2.UseVisualStyleBackColor = True
        Me.rbn4_2.Visible = False
        '
        'rbn3_2
        '
        Me.rbn3_2.AutoSize = True
        Me.rbn3_2.Enabled = False
        Me.rbn3_2.Location = New System.Drawing.Point(365, 26)
        Me.rbn3_2.Name = "rbn3_2"
        Me.rbn3_2.Size = New System.Drawing.Size(172, 25)
        Me.rbn3_2.TabIndex = 203
        Me.rbn3_2.TabStop = True
        Me.rbn3_2.Text = "RadioButton3"
        Me.rbn3_2.UseVisualStyleBackColor = True
        Me.rbn3_2.Visible = False
        '
        'rbn2_2
        '
        Me.rbn2_2.AutoSize = True
        Me.rbn2_2.Enabled = False
        Me.rbn2_2.Location = New System.Drawing.Point(199, 26)
        Me.rbn2_2.Name = "rbn2_2"
        Me.rbn2_2.Size = New System.Drawing.Size(172, 25)
        Me.rbn2_2.TabIndex = 202
        Me.rbn2_2.TabStop = True
        Me.rbn2_2.Text = "RadioButton2"
        Me.rbn2_2.UseVisualStyleBackColor = True
        Me.rbn2_2.Visible = False
        '
        'rbn1_2
        '
        Me.rbn1_2.AutoSize = True
        Me.rbn1_2.Enabled = False
        Me.rbn1_2.Location = New System.Drawing.Point(33, 26)
        Me.rbn1_2.Name = "rbn1_2"
        Me.rbn1_2.Size = New System.Drawing.Size(172, 25)
        Me.rbn1_2.TabIndex = 201
        Me.rbn1_2.TabStop = True
        Me.rbn1_2.Text = "RadioButton1"
        Me.rbn1_2.UseVisualStyleBackColor = True
        Me.rbn1_2.Visible = False
        '
        'mclMCalenderFrom
        '
        Me.mclMCalenderFrom.Enabled = False
        Me.mclMCalenderFrom.Location = New System.Drawing.Point(340, 284)
        Me.mclMCalenderFrom.Name = "mclMCalenderFrom"
        Me.mclMCalenderFrom.TabIndex = 280
        Me.mclMCalenderFrom.Visible = False
        '
        'mclMCalenderTo
        '
        Me.mclMCalenderTo.Enabled = False
        Me.mclMCalenderTo.Location = New System.Drawing.Point(536, 284)
        Me.mclMCalenderTo.Name = "mclMCalenderTo"
        Me.mclMCalenderTo.TabIndex = 281
        Me.mclMCalenderTo.Visible = False
        '
        'cbo移動先店舗From
        '
        Me.cbo移動先店舗From.Enabled = False
        Me.cbo移動先店舗From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo移動先店舗From.FormattingEnabled = True
        Me.cbo移動先店舗From.IntegralHeight = False
        Me.cbo移動先店舗From.Location = New System.Drawing.Point(508, 240)
        Me.cbo移動先店舗From.Name = "cbo移動先店舗From"
        Me.cbo移動先店舗From.Size = New System.Drawing.Size(20, 28)
        Me.cbo移動先店舗From.TabIndex = 342
        Me.cbo移動先店舗From.Visible = False
        '
        'cbo特売From
        '
        Me.cbo特売From.Enabled = False
        Me.cbo特売From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo特売From.FormattingEnabled = True
        Me.cbo特売From.IntegralHeight = False
        Me.cbo特売From.Location = New System.Drawing.Point(533, 220)
        Me.cbo特売From.Name = "cbo特売From"
        Me.cbo特売From.Size = New System.Drawing.Size(20, 28)
        Me.cbo特売From.TabIndex = 341
        Me.cbo特売From.Visible = False
        '
        'cboレジ番号From
        '
        Me.cboレジ番号From.Enabled = False
        Me.cboレジ番号From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboレジ番号From.FormattingEnabled = True
        Me.cboレジ番号From.IntegralHeight = False
        Me.cboレジ番号From.Location = New System.Drawing.Point(508, 220)
        Me.cboレジ番号From.Name = "cboレジ番号From"
        Me.cboレジ番号From.Size = New System.Drawing.Size(20, 28)
        Me.cboレジ番号From.TabIndex = 340
        Me.cboレジ番号From.Visible = False
        '
        'cbo顧客From
        '
        Me.cbo顧客From.Enabled = False
        Me.cbo顧客From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo顧客From.FormattingEnabled = True
        Me.cbo顧客From.IntegralHeight = False
        Me.cbo顧客From.Location = New System.Drawing.Point(535, 204)
        Me.cbo顧客From.Name = "cbo顧客From"
        Me.cbo顧客From.Size = New System.Drawing.Size(20, 28)
        Me.cbo顧客From.TabIndex = 339
        Me.cbo顧客From.Visible = False
        '
        'cbo担当From
        '
        Me.cbo担当From.Enabled = False
        Me.cbo担当From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo担当From.FormattingEnabled = True
        Me.cbo担当From.IntegralHeight = False
        Me.cbo担当From.Location = New System.Drawing.Point(508, 205)
        Me.cbo担当From.Name = "cbo担当From"
        Me.cbo担当From.Size = New System.Drawing.Size(20, 28)
        Me.cbo担当From.TabIndex = 338
        Me.cbo担当From.Visible = False
        '
        'cbo商品From
        '
        Me.cbo商品From.Enabled = False
        Me.cbo商品From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo商品From.FormattingEnabled = True
        Me.cbo商品From.IntegralHeight = False
        Me.cbo商品From.Location = New System.Drawing.Point(533, 187)
        Me.cbo商品From.Name = "cbo商品From"
        Me.cbo商品From.Size = New System.Drawing.Size(20, 28)
        Me.cbo商品From.TabIndex = 337
        Me.cbo商品From.Visible = False
        '
        'cboクラスFrom
        '
        Me.cboクラスFrom.Enabled = False
        Me.cboクラスFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboクラスFrom.FormattingEnabled = True
        Me.cboクラスFrom.IntegralHeight = False
        Me.cboクラスFrom.Location = New System.Drawing.Point(510, 187)
        Me.cboクラスFrom.Name = "cboクラスFrom"
        Me.cboクラスFrom.Size = New System.Drawing.Size(20, 28)
        Me.cboクラスFrom.TabIndex = 336
        Me.cboクラスFrom.Visible = False
        '
        'cboメーカーFrom
        '
        Me.cboメーカーFrom.Enabled = False
        Me.cboメーカーFrom.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboメーカーFrom.FormattingEnabled = True
        Me.cboメーカーFrom.IntegralHeight = False
        Me.cboメーカーFrom.Location = New System.Drawing.Point(533, 164)
        Me.cboメーカーFrom.Name = "cboメーカーFrom"
        Me.cboメーカーFrom.Size = New System.Drawing.Size(20, 28)
        Me.cboメーカーFrom.TabIndex = 335
        Me.cboメーカーFrom.Visible = False
        '
        'cbo仕入From
        '
        Me.cbo仕入From.Enabled = False
        Me.cbo仕入From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo仕入From.FormattingEnabled = True
        Me.cbo仕入From.IntegralHeight = False
        Me.cbo仕入From.Location = New System.Drawing.Point(508, 164)
        Me.cbo仕入From.Name = "cbo仕入From"
        Me.cbo仕入From.Size = New System.Drawing.Size(20, 28)
        Me.cbo仕入From.TabIndex = 334
        Me.cbo仕入From.Visible = False
        '
        'cbo部門From
        '
        Me.cbo部門From.Enabled = False
        Me.cbo部門From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo部門From.FormattingEnabled = True
        Me.cbo部門From.IntegralHeight = False
        Me.cbo部門From.Location = New System.Drawing.Point(533, 139)
        Me.cbo部門From.Name = "cbo部門From"
        Me.cbo部門From.Size = New System.Drawing.Size(20, 28)
        Me.cbo部門From.TabIndex = 333
        Me.cbo部門From.Visible = False
        '
        'cbo分類From
        '
        Me.cbo分類From.Enabled = False
        Me.cbo分類From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo分類From.FormattingEnabled = True
        Me.cbo分類From.IntegralHeight = False
        Me.cbo分類From.Location = New System.Drawing.Point(508, 139)
        Me.cbo分類From.Name = "cbo分類From"
        Me.cbo分類From.Size = New System.Drawing.Size(20, 28)
        Me.cbo分類From.TabIndex = 332
        Me.cbo分類From.Visible = False
        '
        'cbo大分類From
        '
        Me.cbo大分類From.Enabled = False
        Me.cbo大分類From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo大分類From.FormattingEnabled = True
        Me.cbo大分類From.IntegralHeight = False
        Me.cbo大分類From.Location = New System.Drawing.Point(533, 116)
        Me.cbo大分類From.Name = "cbo大分類From"
        Me.cbo大分類From.Size = New System.Drawing.Size(20, 28)
        Me.cbo大分類From.TabIndex = 331
        Me.cbo大分類From.Visible = False
        '
        'cbo店舗From
        '
        Me.cbo店舗From.Enabled = False
        Me.cbo店舗From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗From.FormattingEnabled = True
        Me.cbo店舗From.IntegralHeight = False
        Me.cbo店舗From.Location = New System.Drawing.Point(510, 116)
        Me.cbo店舗From.Name = "cbo店舗From"
        Me.cbo店舗From.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗From.TabIndex = 330
        Me.cbo店舗From.Visible = False
        '
        'cbo年月From
        '
        Me.cbo年月From.Enabled = False
        Me.cbo年月From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月From.FormattingEnabled = True
        Me.cbo年月From.IntegralHeight = False
        Me.cbo年月From.Location = New System.Drawing.Point(459, 285)
        Me.cbo年月From.Name = "cbo年月From"
        Me.cbo年月From.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月From.TabIndex = 372
        Me.cbo年月From.Visible = False
        '
        'cboダミー3From
        '
        Me.cboダミー3From.Enabled = False
        Me.cboダミー3From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboダミー3From.FormattingEnabled = True
        Me.cboダミー3From.IntegralHeight = False
        Me.cboダミー3From.Location = New System.Drawing.Point(484, 265)
        Me.cboダミー3From.Name = "cboダミー3From"
        Me.cboダミー3From.Size = New System.Drawing.Size(20, 28)
        Me.cboダミー3From.TabIndex = 371
        Me.cboダミー3From.Visible = False
        '
        'cboダミー2From
        '
        Me.cboダミー2From.Enabled = False
        Me.cboダミー2From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboダミー2From.FormattingEnabled = True
        Me.cboダミー2From.IntegralHeight = False
        Me.cboダミー2From.Location = New System.Drawing.Point(462, 258)
        Me.cboダミー2From.Name = "cboダミー2From"
        Me.cboダミー2From.Size = New System.Drawing.Size(20, 28)
        Me.cboダミー2From.TabIndex = 370
        Me.cboダミー2From.Visible = False
        '
        'cboダミー1From
        '
        Me.cboダミー1From.Enabled = False
        Me.cboダミー1From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboダミー1From.FormattingEnabled = True
        Me.cboダミー1From.IntegralHeight = False
        Me.cboダミー1From.Location = New System.Drawing.Point(486, 247)
        Me.cboダミー1From.Name = "cboダミー1From"
        Me.cboダミー1From.Size = New System.Drawing.Size(20, 28)
        Me.cboダミー1From.TabIndex = 369
        Me.cboダミー1From.Visible = False
        '
        'cbo発注日付From
        '
        Me.cbo発注日付From.Enabled = False
        Me.cbo発注日付From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo発注日付From.FormattingEnabled = True
        Me.cbo発注日付From.IntegralHeight = False
        Me.cbo発注日付From.Location = New System.Drawing.Point(461, 240)
        Me.cbo発注日付From.Name = "cbo発注日付From"
        Me.cbo発注日付From.Size = New System.Drawing.Size(20, 28)
        Me.cbo発注日付From.TabIndex = 368
        Me.cbo発注日付From.Visible = False
        '
        'cbo入荷日付From
        '
        Me.cbo入荷日付From.Enabled = False
        Me.cbo入荷日付From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo入荷日付From.FormattingEnabled = True
        Me.cbo入荷日付From.IntegralHeight = False
        Me.cbo入荷日付From.Location = New System.Drawing.Point(486, 222)
        Me.cbo入荷日付From.Name = "cbo入荷日付From"
        Me.cbo入荷日付From.Size = New System.Drawing.Size(20, 28)
        Me.cbo入荷日付From.TabIndex = 367
        Me.cbo入荷日付From.Visible = False
        '
        'cbo伝票日付From
        '
        Me.cbo伝票日付From.Enabled = False
        Me.cbo伝票日付From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo伝票日付From.FormattingEnabled = True
        Me.cbo伝票日付From.IntegralHeight = False
        Me.cbo伝票日付From.Location = New System.Drawing.Point(462, 224)
        Me.cbo伝票日付From.Name = "cbo伝票日付From"
        Me.cbo伝票日付From.Size = New System.Drawing.Size(20, 28)
        Me.cbo伝票日付From.TabIndex = 366
        Me.cbo伝票日付From.Visible = False
        '
        'cbo委託From
        '
        Me.cbo委託From.Enabled = False
        Me.cbo委託From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo委託From.FormattingEnabled = True
        Me.cbo委託From.IntegralHeight = False
        Me.cbo委託From.Location = New System.Drawing.Point(488, 204)
        Me.cbo委託From.Name = "cbo委託From"
        Me.cbo委託From.Size = New System.Drawing.Size(20, 28)
        Me.cbo委託From.TabIndex = 365
        Me.cbo委託From.Visible = False
        '
        'cbo伝票番号From
        '
        Me.cbo伝票番号From.Enabled = False
        Me.cbo伝票番号From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo伝票番号From.FormattingEnabled = True
        Me.cbo伝票番号From.IntegralHeight = False
        Me.cbo伝票番号From.Location = New System.Drawing.Point(461, 205)
        Me.cbo伝票番号From.Name = "cbo伝票番号From"
        Me.cbo伝票番号From.Size = New System.Drawing.Size(20, 28)
        Me.cbo伝票番号From.TabIndex = 364
        Me.cbo伝票番号From.Visible = False
        '
        'cbo振替区分From
        '
        Me.cbo振替区分From.Enabled = False
        Me.cbo振替区分From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo振替区分From.FormattingEnabled = True
        Me.cbo振替区分From.IntegralHeight = False
        Me.cbo振替区分From.Location = New System.Drawing.Point(486, 187)
        Me.cbo振替区分From.Name = "cbo振替区分From"
        Me.cbo振替区分From.Size = New System.Drawing.Size(20, 28)
        Me.cbo振替区分From.TabIndex = 363
        Me.cbo振替区分From.Visible = False
        '
        'cbo区分From
        '
        Me.cbo区分From.Enabled = False
        Me.cbo区分From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo区分From.FormattingEnabled = True
        Me.cbo区分From.IntegralHeight = False
        Me.cbo区分From.Location = New System.Drawing.Point(463, 187)
        Me.cbo区分From.Name = "cbo区分From"
        Me.cbo区分From.Size = New System.Drawing.Size(20, 28)
        Me.cbo区分From.TabIndex = 362
        Me.cbo区分From.Visible = False
        '
        'cbo端末番号From
        '
        Me.cbo端末番号From.Enabled = False
        Me.cbo端末番号From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo端末番号From.FormattingEnabled = True
        Me.cbo端末番号From.IntegralHeight = False
        Me.cbo端末番号From.Location = New System.Drawing.Point(486, 164)
        Me.cbo端末番号From.Name = "cbo端末番号From"
        Me.cbo端末番号From.Size = New System.Drawing.Size(20, 28)
        Me.cbo端末番号From.TabIndex = 361
        Me.cbo端末番号From.Visible = False
        '
        'cbo棚番号From
        '
        Me.cbo棚番号From.Enabled = False
        Me.cbo棚番号From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo棚番号From.FormattingEnabled = True
        Me.cbo棚番号From.IntegralHeight = False
        Me.cbo棚番号From.Location = New System.Drawing.Point(461, 164)
        Me.cbo棚番号From.Name = "cbo棚番号From"
        Me.cbo棚番号From.Size = New System.Drawing.Size(20, 28)
        Me.cbo棚番号From.TabIndex = 360
        Me.cbo棚番号From.Visible = False
        '
        'cbo酒級From
        '
        Me.cbo酒級From.Enabled = False
        Me.cbo酒級From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo酒級From.FormattingEnabled = True
        Me.cbo酒級From.IntegralHeight = False
        Me.cbo酒級From.Location = New System.Drawing.Point(486, 139)
        Me.cbo酒級From.Name = "cbo酒級From"
        Me.cbo酒級From.Size = New System.Drawing.Size(20, 28)
        Me.cbo酒級From.TabIndex = 359
        Me.cbo酒級From.Visible = False
        '
        'cbo客層From
        '
        Me.cbo客層From.Enabled = False
        Me.cbo客層From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo客層From.FormattingEnabled = True
        Me.cbo客層From.IntegralHeight = False
        Me.cbo客層From.Location = New System.Drawing.Point(461, 139)
        Me.cbo客層From.Name = "cbo客層From"
        Me.cbo客層From.Size = New System.Drawing.Size(20, 28)
        Me.cbo客層From.TabIndex = 358
        Me.cbo客層From.Visible = False
        '
        'cbo時間From
        '
        Me.cbo時間From.Enabled = False
        Me.cbo時間From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo時間From.FormattingEnabled = True
        Me.cbo時間From.IntegralHeight = False
        Me.cbo時間From.Location = New System.Drawing.Point(486, 115)
        Me.cbo時間From.Name = "cbo時間From"
        Me.cbo時間From.Size = New System.Drawing.Size(20, 28)
        Me.cbo時間From.TabIndex = 357
        Me.cbo時間From.Visible = False
        '
        'cbo日付From
        '
        Me.cbo日付From.DropDownWidth = 19
        Me.cbo日付From.Enabled = False
        Me.cbo日付From.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo日付From.FormattingEnabled = True
        Me.cbo日付From.IntegralHeight = False
        Me.cbo日付From.Location = New System.Drawing.Point(461, 115)
        Me.cbo日付From.Name = "cbo日付From"
        Me.cbo日付From.Size = New System.Drawing.Size(20, 28)
        Me.cbo日付From.TabIndex = 356
        Me.cbo日付From.Visible = False
        '
        'cbo年月To
        '
        Me.cbo年月To.Enabled = False
        Me.cbo年月To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo年月To.FormattingEnabled = True
        Me.cbo年月To.IntegralHeight = False
        Me.cbo年月To.Location = New System.Drawing.Point(506, 570)
        Me.cbo年月To.Name = "cbo年月To"
        Me.cbo年月To.Size = New System.Drawing.Size(20, 28)
        Me.cbo年月To.TabIndex = 389
        Me.cbo年月To.Visible = False
        '
        'cboダミー3To
        '
        Me.cboダミー3To.Enabled = False
        Me.cboダミー3To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboダミー3To.FormattingEnabled = True
        Me.cboダミー3To.IntegralHeight = False
        Me.cboダミー3To.Location = New System.Drawing.Point(531, 552)
        Me.cboダミー3To.Name = "cboダミー3To"
        Me.cboダミー3To.Size = New System.Drawing.Size(20, 28)
        Me.cboダミー3To.TabIndex = 388
        Me.cboダミー3To.Visible = False
        '
        'cboダミー2To
        '
        Me.cboダミー2To.Enabled = False
        Me.cboダミー2To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboダミー2To.FormattingEnabled = True
        Me.cboダミー2To.IntegralHeight = False
        Me.cboダミー2To.Location = New System.Drawing.Point(507, 547)
        Me.cboダミー2To.Name = "cboダミー2To"
        Me.cboダミー2To.Size = New System.Drawing.Size(20, 28)
        Me.cboダミー2To.TabIndex = 387
        Me.cboダミー2To.Visible = False
        '
        'cboダミー1To
        '
        Me.cboダミー1To.Enabled = False
        Me.cboダミー1To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboダミー1To.FormattingEnabled = True
        Me.cboダミー1To.IntegralHeight = False
        Me.cboダミー1To.Location = New System.Drawing.Point(533, 534)
        Me.cboダミー1To.Name = "cboダミー1To"
        Me.cboダミー1To.Size = New System.Drawing.Size(20, 28)
        Me.cboダミー1To.TabIndex = 386
        Me.cboダミー1To.Visible = False
        '
        'cbo発注日付To
        '
        Me.cbo発注日付To.Enabled = False
        Me.cbo発注日付To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo発注日付To.FormattingEnabled = True
        Me.cbo発注日付To.IntegralHeight = False
        Me.cbo発注日付To.Location = New System.Drawing.Point(508, 527)
        Me.cbo発注日付To.Name = "cbo発注日付To"
        Me.cbo発注日付To.Size = New System.Drawing.Size(20, 28)
        Me.cbo発注日付To.TabIndex = 385
        Me.cbo発注日付To.Visible = False
        '
        'cbo入荷日付To
        '
        Me.cbo入荷日付To.Enabled = False
        Me.cbo入荷日付To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo入荷日付To.FormattingEnabled = True
        Me.cbo入荷日付To.IntegralHeight = False
        Me.cbo入荷日付To.Location = New System.Drawing.Point(533, 509)
        Me.cbo入荷日付To.Name = "cbo入荷日付To"
        Me.cbo入荷日付To.Size = New System.Drawing.Size(20, 28)
        Me.cbo入荷日付To.TabIndex = 384
        Me.cbo入荷日付To.Visible = False
        '
        'cbo伝票日付To
        '
        Me.cbo伝票日付To.Enabled = False
        Me.cbo伝票日付To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo伝票日付To.FormattingEnabled = True
        Me.cbo伝票日付To.IntegralHeight = False
        Me.cbo伝票日付To.Location = New System.Drawing.Point(507, 509)
        Me.cbo伝票日付To.Name = "cbo伝票日付To"
        Me.cbo伝票日付To.Size = New System.Drawing.Size(20, 28)
        Me.cbo伝票日付To.TabIndex = 383
        Me.cbo伝票日付To.Visible = False
        '
        'cbo委託To
        '
        Me.cbo委託To.Enabled = False
        Me.cbo委託To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo委託To.FormattingEnabled = True
        Me.cbo委託To.IntegralHeight = False
        Me.cbo委託To.Location = New System.Drawing.Point(535, 491)
        Me.cbo委託To.Name = "cbo委託To"
        Me.cbo委託To.Size = New System.Drawing.Size(20, 28)
        Me.cbo委託To.TabIndex = 382
        Me.cbo委託To.Visible = False
        '
        'cbo伝票番号To
        '
        Me.cbo伝票番号To.Enabled = False
        Me.cbo伝票番号To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo伝票番号To.FormattingEnabled = True
        Me.cbo伝票番号To.IntegralHeight = False
        Me.cbo伝票番号To.Location = New System.Drawing.Point(508, 492)
        Me.cbo伝票番号To.Name = "cbo伝票番号To"
        Me.cbo伝票番号To.Size = New System.Drawing.Size(20, 28)
        Me.cbo伝票番号To.TabIndex = 381
        Me.cbo伝票番号To.Visible = False
        '
        'cbo振替区分To
        '
        Me.cbo振替区分To.Enabled = False
        Me.cbo振替区分To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo振替区分To.FormattingEnabled = True
        Me.cbo振替区分To.IntegralHeight = False
        Me.cbo振替区分To.Location = New System.Drawing.Point(533, 474)
        Me.cbo振替区分To.Name = "cbo振替区分To"
        Me.cbo振替区分To.Size = New System.Drawing.Size(20, 28)
        Me.cbo振替区分To.TabIndex = 380
        Me.cbo振替区分To.Visible = False
        '
        'cbo区分To
        '
        Me.cbo区分To.Enabled = False
        Me.cbo区分To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo区分To.FormattingEnabled = True
        Me.cbo区分To.IntegralHeight = False
        Me.cbo区分To.Location = New System.Drawing.Point(510, 474)
        Me.cbo区分To.Name = "cbo区分To"
        Me.cbo区分To.Size = New System.Drawing.Size(20, 28)
        Me.cbo区分To.TabIndex = 379
        Me.cbo区分To.Visible = False
        '
        'cbo端末番号To
        '
        Me.cbo端末番号To.Enabled = False
        Me.cbo端末番号To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo端末番号To.FormattingEnabled = True
        Me.cbo端末番号To.IntegralHeight = False
        Me.cbo端末番号To.Location = New System.Drawing.Point(533, 451)
        Me.cbo端末番号To.Name = "cbo端末番号To"
        Me.cbo端末番号To.Size = New System.Drawing.Size(20, 28)
        Me.cbo端末番号To.TabIndex = 378
        Me.cbo端末番号To.Visible = False
        '
        'cbo棚番号To
        '
        Me.cbo棚番号To.Enabled = False
        Me.cbo棚番号To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo棚番号To.FormattingEnabled = True
        Me.cbo棚番号To.IntegralHeight = False
        Me.cbo棚番号To.Location = New System.Drawing.Point(508, 451)
        Me.cbo棚番号To.Name = "cbo棚番号To"
        Me.cbo棚番号To.Size = New System.Drawing.Size(20, 28)
        Me.cbo棚番号To.TabIndex = 377
        Me.cbo棚番号To.Visible = False
        '
        'cbo酒級To
        '
        Me.cbo酒級To.Enabled = False
        Me.cbo酒級To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo酒級To.FormattingEnabled = True
        Me.cbo酒級To.IntegralHeight = False
        Me.cbo酒級To.Location = New System.Drawing.Point(533, 426)
        Me.cbo酒級To.Name = "cbo酒級To"
        Me.cbo酒級To.Size = New System.Drawing.Size(20, 28)
        Me.cbo酒級To.TabIndex = 376
        Me.cbo酒級To.Visible = False
        '
        'cbo客層To
        '
        Me.cbo客層To.Enabled = False
        Me.cbo客層To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo客層To.FormattingEnabled = True
        Me.cbo客層To.IntegralHeight = False
        Me.cbo客層To.Location = New System.Drawing.Point(508, 426)
        Me.cbo客層To.Name = "cbo客層To"
        Me.cbo客層To.Size = New System.Drawing.Size(20, 28)
        Me.cbo客層To.TabIndex = 375
        Me.cbo客層To.Visible = False
        '
        'cbo時間To
        '
        Me.cbo時間To.Enabled = False
        Me.cbo時間To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo時間To.FormattingEnabled = True
        Me.cbo時間To.IntegralHeight = False
        Me.cbo時間To.Location = New System.Drawing.Point(533, 403)
        Me.cbo時間To.Name = "cbo時間To"
        Me.cbo時間To.Size = New System.Drawing.Size(20, 28)
        Me.cbo時間To.TabIndex = 374
        Me.cbo時間To.Visible = False
        '
        'cbo日付To
        '
        Me.cbo日付To.Enabled = False
        Me.cbo日付To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo日付To.FormattingEnabled = True
        Me.cbo日付To.IntegralHeight = False
        Me.cbo日付To.Location = New System.Drawing.Point(510, 403)
        Me.cbo日付To.Name = "cbo日付To"
        Me.cbo日付To.Size = New System.Drawing.Size(20, 28)
        Me.cbo日付To.TabIndex = 373
        Me.cbo日付To.Visible = False
        '
        'cbo移動先店舗To
        '
        Me.cbo移動先店舗To.Enabled = False
        Me.cbo移動先店舗To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo移動先店舗To.FormattingEnabled = True
        Me.cbo移動先店舗To.IntegralHeight = False
        Me.cbo移動先店舗To.Location = New System.Drawing.Point(461, 551)
        Me.cbo移動先店舗To.Name = "cbo移動先店舗To"
        Me.cbo移動先店舗To.Size = New System.Drawing.Size(20, 28)
        Me.cbo移動先店舗To.TabIndex = 355
        Me.cbo移動先店舗To.Visible = False
        '
        'cbo特売To
        '
        Me.cbo特売To.Enabled = False
        Me.cbo特売To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo特売To.FormattingEnabled = True
        Me.cbo特売To.IntegralHeight = False
        Me.cbo特売To.Location = New System.Drawing.Point(487, 526)
        Me.cbo特売To.Name = "cbo特売To"
        Me.cbo特売To.Size = New System.Drawing.Size(20, 28)
        Me.cbo特売To.TabIndex = 354
        Me.cbo特売To.Visible = False
        '
        'cboレジ番号To
        '
        Me.cboレジ番号To.Enabled = False
        Me.cboレジ番号To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboレジ番号To.FormattingEnabled = True
        Me.cboレジ番号To.IntegralHeight = False
        Me.cboレジ番号To.Location = New System.Drawing.Point(461, 526)
        Me.cboレジ番号To.Name = "cboレジ番号To"
        Me.cboレジ番号To.Size = New System.Drawing.Size(20, 28)
        Me.cboレジ番号To.TabIndex = 353
        Me.cboレジ番号To.Visible = False
        '
        'cbo顧客To
        '
        Me.cbo顧客To.Enabled = False
        Me.cbo顧客To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo顧客To.FormattingEnabled = True
        Me.cbo顧客To.IntegralHeight = False
        Me.cbo顧客To.Location = New System.Drawing.Point(487, 500)
        Me.cbo顧客To.Name = "cbo顧客To"
        Me.cbo顧客To.Size = New System.Drawing.Size(20, 28)
        Me.cbo顧客To.TabIndex = 352
        Me.cbo顧客To.Visible = False
        '
        'cbo担当To
        '
        Me.cbo担当To.Enabled = False
        Me.cbo担当To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo担当To.FormattingEnabled = True
        Me.cbo担当To.IntegralHeight = False
        Me.cbo担当To.Location = New System.Drawing.Point(461, 500)
        Me.cbo担当To.Name = "cbo担当To"
        Me.cbo担当To.Size = New System.Drawing.Size(20, 28)
        Me.cbo担当To.TabIndex = 351
        Me.cbo担当To.Visible = False
        '
        'cbo商品To
        '
        Me.cbo商品To.Enabled = False
        Me.cbo商品To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo商品To.FormattingEnabled = True
        Me.cbo商品To.IntegralHeight = False
        Me.cbo商品To.Location = New System.Drawing.Point(487, 477)
        Me.cbo商品To.Name = "cbo商品To"
        Me.cbo商品To.Size = New System.Drawing.Size(20, 28)
        Me.cbo商品To.TabIndex = 350
        Me.cbo商品To.Visible = False
        '
        'cboクラスTo
        '
        Me.cboクラスTo.Enabled = False
        Me.cboクラスTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboクラスTo.FormattingEnabled = True
        Me.cboクラスTo.IntegralHeight = False
        Me.cboクラスTo.Location = New System.Drawing.Point(462, 477)
        Me.cboクラスTo.Name = "cboクラスTo"
        Me.cboクラスTo.Size = New System.Drawing.Size(20, 28)
        Me.cboクラスTo.TabIndex = 349
        Me.cboクラスTo.Visible = False
        '
        'cboメーカーTo
        '
        Me.cboメーカーTo.Enabled = False
        Me.cboメーカーTo.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboメーカーTo.FormattingEnabled = True
        Me.cboメーカーTo.IntegralHeight = False
        Me.cboメーカーTo.Location = New System.Drawing.Point(487, 456)
        Me.cboメーカーTo.Name = "cboメーカーTo"
        Me.cboメーカーTo.Size = New System.Drawing.Size(20, 28)
        Me.cboメーカーTo.TabIndex = 348
        Me.cboメーカーTo.Visible = False
        '
        'cbo仕入To
        '
        Me.cbo仕入To.Enabled = False
        Me.cbo仕入To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo仕入To.FormattingEnabled = True
        Me.cbo仕入To.IntegralHeight = False
        Me.cbo仕入To.Location = New System.Drawing.Point(461, 456)
        Me.cbo仕入To.Name = "cbo仕入To"
        Me.cbo仕入To.Size = New System.Drawing.Size(20, 28)
        Me.cbo仕入To.TabIndex = 347
        Me.cbo仕入To.Visible = False
        '
        'cbo部門To
        '
        Me.cbo部門To.Enabled = False
        Me.cbo部門To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo部門To.FormattingEnabled = True
        Me.cbo部門To.IntegralHeight = False
        Me.cbo部門To.Location = New System.Drawing.Point(486, 437)
        Me.cbo部門To.Name = "cbo部門To"
        Me.cbo部門To.Size = New System.Drawing.Size(20, 28)
        Me.cbo部門To.TabIndex = 346
        Me.cbo部門To.Visible = False
        '
        'cbo分類To
        '
        Me.cbo分類To.Enabled = False
        Me.cbo分類To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo分類To.FormattingEnabled = True
        Me.cbo分類To.IntegralHeight = False
        Me.cbo分類To.Location = New System.Drawing.Point(462, 437)
        Me.cbo分類To.Name = "cbo分類To"
        Me.cbo分類To.Size = New System.Drawing.Size(20, 28)
        Me.cbo分類To.TabIndex = 345
        Me.cbo分類To.Visible = False
        '
        'cbo大分類To
        '
        Me.cbo大分類To.Enabled = False
        Me.cbo大分類To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo大分類To.FormattingEnabled = True
        Me.cbo大分類To.IntegralHeight = False
        Me.cbo大分類To.Location = New System.Drawing.Point(486, 412)
        Me.cbo大分類To.Name = "cbo大分類To"
        Me.cbo大分類To.Size = New System.Drawing.Size(20, 28)
        Me.cbo大分類To.TabIndex = 344
        Me.cbo大分類To.Visible = False
        '
        'cbo店舗To
        '
        Me.cbo店舗To.Enabled = False
        Me.cbo店舗To.Font = New System.Drawing.Font("MS UI Gothic", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbo店舗To.FormattingEnabled = True
        Me.cbo店舗To.IntegralHeight = False
        Me.cbo店舗To.Location = New System.Drawing.Point(462, 412)
        Me.cbo店舗To.Name = "cbo店舗To"
        Me.cbo店舗To.Size = New System.Drawing.Size(20, 28)
        Me.cbo店舗To.TabIndex = 343
        Me.cbo店舗To.Visible = False
        '
        'mFrmMT0210
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.cbo移動先店舗From)
        Me.Controls.Add(Me.cbo特売From)
        Me.Controls.Add(Me.cboレジ番号From)
        Me.Controls.Add(Me.cbo顧客From)
        Me.Controls.Add(Me.cbo担当From)
        Me.Controls.Add(Me.cbo商品From)
        Me.Controls.Add(Me.cboクラスFrom)
        Me.Controls.Add(Me.cboメーカーFrom)
        Me.Controls.Add(Me.cbo仕入From)
        Me.Controls.Add(Me.cbo部門From)
        Me.Controls.Add(Me.cbo分類From)
        Me.Controls.Add(Me.cbo大分類From)
        Me.Controls.Add(Me.cbo店舗From)
        Me.Controls.Add(Me.cbo年月From)
        Me.Controls.Add(Me.cboダミー3From)
        Me.Controls.Add(Me.cboダミー2From)
        Me.Controls.Add(Me.cboダミー1From)
        Me.Controls.Add(Me.cbo発注日付From)
        Me.Controls.Add(Me.cbo入荷日付From)
        Me.Controls.Add(Me.cbo伝票日付From)
        Me.Controls.Add(Me.cbo委託From)
        Me.Controls.Add(Me.cbo伝票番号From)
        Me.Controls.Add(Me.cbo振替区分From)
        Me.Controls.Add(Me.cbo区分From)
        Me.Controls.Add(Me.cbo端末番号From)
        Me.Controls.Add(Me.cbo棚番号From)
        Me.Controls.Add(Me.cbo酒級From)
        Me.Controls.Add(Me.cbo客層From)
        Me.Controls.Add(Me.cbo時間From)
        Me.Controls.Add(Me.cbo日付From)
        Me.Controls.Add(Me.cbo年月To)
        Me.Controls.Add(Me.cboダミー3To)
        Me.Controls.Add(Me.cboダミー2To)
        Me.Controls.Add(Me.cboダミー1To)
        Me.Controls.Add(Me.cbo発注日付To)
        Me.Controls.Add(Me.cbo入荷日付To)
        Me.Controls.Add(Me.cbo伝票日付To)
        Me.Controls.Add(Me.cbo委託To)
        Me.Controls.Add(Me.cbo伝票番号To)
        Me.Controls.Add(Me.cbo振替区分To)
        Me.Controls.Add(Me.cbo区分To)
        Me.Controls.Add(Me.cbo端末番号To)
        Me.Controls.Add(Me.cbo棚番号To)
        Me.Controls.Add(Me.cbo酒級To)
        Me.Controls.Add(Me.cbo客層To)
        Me.Controls.Add(Me.cbo時間To)
        Me.Controls.Add(Me.cbo日付To)
        Me.Controls.Add(Me.cbo移動先店舗To)
        Me.Controls.Add(Me.cbo特売To)
        Me.Controls.Add(Me.cboレジ番号To)
        Me.Controls.Add(Me.cbo顧客To)
        Me.Controls.Add(Me.cbo担当To)
        Me.Controls.Add(Me.cbo商品To)
        Me.Controls.Add(Me.cboクラスTo)
        Me.Controls.Add(Me.cboメーカーTo)
        Me.Controls.Add(Me.cbo仕入To)
        Me.Controls.Add(Me.cbo部門To)
        Me.Controls.Add(Me.cbo分類To)
        Me.Controls.Add(Me.cbo大分類To)
        Me.Controls.Add(Me.cbo店舗To)
        Me.Controls.Add(Me.mclMCalenderFrom)
        Me.Controls.Add(Me.mclMCalenderTo)
        Me.Controls.Add(Me.lbl店舗Note)
        Me.Controls.Add(Me.lblダミー3Note)
        Me.Controls.Add(Me.gbxMain2)
        Me.Controls.Add(Me.gbxMain1)
        Me.Controls.Add(Me.lblダミー2Note)
        Me.Controls.Add(Me.lblダミー1Note)
        Me.Controls.Add(Me.lbl発注日付Note)
        Me.Controls.Add(Me.lbl入荷日付Note)
        Me.Controls.Add(Me.lbl伝票日付Note)
        Me.Controls.Add(Me.lbl年月Note)
        Me.Controls.Add(Me.lbl移動先店舗Note)
        Me.Controls.Add(Me.lbl委託Note)
        Me.Controls.Add(Me.lbl特売Note)
        Me.Controls.Add(Me.lblダミー3NmTo)
        Me.Controls.Add(Me.lblダミー2NmTo)
        Me.Controls.Add(Me.lblダミー1NmTo)
        Me.Controls.Add(Me.lbl発注日付NmTo)
        Me.Controls.Add(Me.lbl入荷日付NmTo)
        Me.Controls.Add(Me.lbl伝票日付NmTo)
        Me.Controls.Add(Me.lbl年月NmTo)
        Me.Controls.Add(Me.lbl移動先店舗NmTo)
        Me.Controls.Add(Me.lbl委託NmTo)

    End Sub

End Class
