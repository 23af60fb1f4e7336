Partial Class mFrmMT0210
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtクラスTo
        '
        Me.txtクラスTo.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtクラスTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtクラスTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txtクラスTo.NnsMsg = "入力は 0-9999 です。"
        Me.txtクラスTo.NnsNextFocus = True
        Me.txtクラスTo.NnsOnlyChar = ""
        Me.txtクラスTo.NnsSelAll = True
        Me.txtクラスTo.Nnsﾏｲﾅｽ = False
        Me.txtクラスTo.Size = New System.Drawing.Size(183, 28)
        Me.txtクラスTo.TabIndex = 82
        Me.txtクラスTo.Tag = "18"
        Me.txtクラスTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtクラスTo.Visible = False
        '
        'txtメーカーTo
        '
        Me.txtメーカーTo.Enabled = False
        Me.txtメーカーTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtメーカーTo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtメーカーTo.Location = New System.Drawing.Point(515, 414)
        Me.txtメーカーTo.MaxLength = 9
        Me.txtメーカーTo.Name = "txtメーカーTo"
        Me.txtメーカーTo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txtメーカーTo.NnsDecimal = 0
        Me.txtメーカーTo.NnsDefault = ""
        Me.txtメーカーTo.NnsErrValue = False
        Me.txtメーカーTo.NnsExitCheck = True
        Me.txtメーカーTo.NnsFormat = "########0"
        Me.txtメーカーTo.NnsMaxByte = 9
        Me.txtメーカーTo.NnsMaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtメーカーTo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtメーカーTo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txtメーカーTo.NnsMsg = "入力は 0-999999999 です。"
        Me.txtメーカーTo.NnsNextFocus = True
        Me.txtメーカーTo.NnsOnlyChar = ""
        Me.txtメーカーTo.NnsSelAll = True
        Me.txtメーカーTo.Nnsﾏｲﾅｽ = False
        Me.txtメーカーTo.Size = New System.Drawing.Size(183, 28)
        Me.txtメーカーTo.TabIndex = 81
        Me.txtメーカーTo.Tag = "16"
        Me.txtメーカーTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtメーカーTo.Visible = False
        '
        'txt仕入To
        '
        Me.txt仕入To.Enabled = False
        Me.txt仕入To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt仕入To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt仕入To.Location = New System.Drawing.Point(515, 367)
        Me.txt仕入To.MaxLength = 6
        Me.txt仕入To.Name = "txt仕入To"
        Me.txt仕入To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt仕入To.NnsDecimal = 0
        Me.txt仕入To.NnsDefault = ""
        Me.txt仕入To.NnsErrValue = False
        Me.txt仕入To.NnsExitCheck = True
        Me.txt仕入To.NnsFormat = "#####0"
        Me.txt仕入To.NnsMaxByte = 6
        Me.txt仕入To.NnsMaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txt仕入To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt仕入To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt仕入To.NnsMsg = "入力は 0-999999 です。"
        Me.txt仕入To.NnsNextFocus = True
        Me.txt仕入To.NnsOnlyChar = ""
        Me.txt仕入To.NnsSelAll = True
        Me.txt仕入To.Nnsﾏｲﾅｽ = False
        Me.txt仕入To.Size = New System.Drawing.Size(183, 28)
        Me.txt仕入To.TabIndex = 80
        Me.txt仕入To.Tag = "14"
        Me.txt仕入To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt仕入To.Visible = False
        '
        'txt日付To
        '
        Me.txt日付To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt日付To.Enabled = False
        Me.txt日付To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt日付To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt日付To.Location = New System.Drawing.Point(515, 96)
        Me.txt日付To.MaxLength = 8
        Me.txt日付To.Name = "txt日付To"
        Me.txt日付To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt日付To.NnsDecimal = 0
        Me.txt日付To.NnsDefault = ""
        Me.txt日付To.NnsErrValue = False
        Me.txt日付To.NnsExitCheck = True
        Me.txt日付To.NnsFormat = "0000/00/00"
        Me.txt日付To.NnsMaxByte = 8
        Me.txt日付To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt日付To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt日付To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt日付To.NnsMsg = "入力は 日付 です。"
        Me.txt日付To.NnsNextFocus = True
        Me.txt日付To.NnsOnlyChar = ""
        Me.txt日付To.NnsSelAll = True
        Me.txt日付To.Nnsﾏｲﾅｽ = False
        Me.txt日付To.Size = New System.Drawing.Size(183, 28)
        Me.txt日付To.TabIndex = 74
        Me.txt日付To.Tag = "2"
        Me.txt日付To.Text = "12345678901234"
        Me.txt日付To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt日付To.Visible = False
        '
        'txt部門To
        '
        Me.txt部門To.Enabled = False
        Me.txt部門To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt部門To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt部門To.Location = New System.Drawing.Point(515, 326)
        Me.txt部門To.MaxLength = 5
        Me.txt部門To.Name = "txt部門To"
        Me.txt部門To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt部門To.NnsDecimal = 0
        Me.txt部門To.NnsDefault = ""
        Me.txt部門To.NnsErrValue = False
        Me.txt部門To.NnsExitCheck = True
        Me.txt部門To.NnsFormat = "###0"
        Me.txt部門To.NnsMaxByte = 4
        Me.txt部門To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt部門To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt部門To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt部門To.NnsMsg = "入力は 0-9999 です。"
        Me.txt部門To.NnsNextFocus = True
        Me.txt部門To.NnsOnlyChar = ""
        Me.txt部門To.NnsSelAll = True
        Me.txt部門To.Nnsﾏｲﾅｽ = False
        Me.txt部門To.Size = New System.Drawing.Size(183, 28)
        Me.txt部門To.TabIndex = 79
        Me.txt部門To.Tag = "12"
        Me.txt部門To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt部門To.Visible = False
        '
        'txt分類To
        '
        Me.txt分類To.Enabled = False
        Me.txt分類To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt分類To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt分類To.Location = New System.Drawing.Point(515, 273)
        Me.txt分類To.MaxLength = 4
        Me.txt分類To.Name = "txt分類To"
        Me.txt分類To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt分類To.NnsDecimal = 0
        Me.txt分類To.NnsDefault = ""
        Me.txt分類To.NnsErrValue = False
        Me.txt分類To.NnsExitCheck = True
        Me.txt分類To.NnsFormat = "###0"
        Me.txt分類To.NnsMaxByte = 4
        Me.txt分類To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt分類To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt分類To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt分類To.NnsMsg = "入力は 0-9999 です。"
        Me.txt分類To.NnsNextFocus = True
        Me.txt分類To.NnsOnlyChar = ""
        Me.txt分類To.NnsSelAll = True
        Me.txt分類To.Nnsﾏｲﾅｽ = False
        Me.txt分類To.Size = New System.Drawing.Size(183, 28)
        Me.txt分類To.TabIndex = 78
        Me.txt分類To.Tag = "10"
        Me.txt分類To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt分類To.Visible = False
        '
        'txt大分類To
        '
        Me.txt大分類To.Enabled = False
        Me.txt大分類To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt大分類To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt大分類To.Location = New System.Drawing.Point(515, 228)
        Me.txt大分類To.MaxLength = 5
        Me.txt大分類To.Name = "txt大分類To"
        Me.txt大分類To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt大分類To.NnsDecimal = 0
        Me.txt大分類To.NnsDefault = ""
        Me.txt大分類To.NnsErrValue = False
        Me.txt大分類To.NnsExitCheck = True
        Me.txt大分類To.NnsFormat = "###0"
        Me.txt大分類To.NnsMaxByte = 4
        Me.txt大分類To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt大分類To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt大分類To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt大分類To.NnsMsg = "入力は 0-9999 です。"
        Me.txt大分類To.NnsNextFocus = True
        Me.txt大分類To.NnsOnlyChar = ""
        Me.txt大分類To.NnsSelAll = True
        Me.txt大分類To.Nnsﾏｲﾅｽ = False
        Me.txt大分類To.Size = New System.Drawing.Size(183, 28)
        Me.txt大分類To.TabIndex = 77
        Me.txt大分類To.Tag = "8"
        Me.txt大分類To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt大分類To.Visible = False
        '
        'txt店舗To
        '
        Me.txt店舗To.Enabled = False
        Me.txt店舗To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt店舗To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt店舗To.Location = New System.Drawing.Point(515, 181)
        Me.txt店舗To.MaxLength = 5
        Me.txt店舗To.Name = "txt店舗To"
        Me.txt店舗To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt店舗To.NnsDecimal = 0
        Me.txt店舗To.NnsDefault = ""
        Me.txt店舗To.NnsErrValue = False
        Me.txt店舗To.NnsExitCheck = True
        Me.txt店舗To.NnsFormat = "####0"
        Me.txt店舗To.NnsMaxByte = 5
        Me.txt店舗To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt店舗To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt店舗To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt店舗To.NnsMsg = "入力は 0-99999 です。"
        Me.txt店舗To.NnsNextFocus = True
        Me.txt店舗To.NnsOnlyChar = ""
        Me.txt店舗To.NnsSelAll = True
        Me.txt店舗To.Nnsﾏｲﾅｽ = False
        Me.txt店舗To.Size = New System.Drawing.Size(183, 28)
        Me.txt店舗To.TabIndex = 76
        Me.txt店舗To.Tag = "6"
        Me.txt店舗To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt店舗To.Visible = False
        '
        'txt時間To
        '
        Me.txt時間To.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt時間To.Enabled = False
        Me.txt時間To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt時間To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt時間To.Location = New System.Drawing.Point(515, 140)
        Me.txt時間To.MaxLength = 4
        Me.txt時間To.Name = "txt時間To"
        Me.txt時間To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt時間To.NnsDecimal = 0
        Me.txt時間To.NnsDefault = ""
        Me.txt時間To.NnsErrValue = False
        Me.txt時間To.NnsExitCheck = True
        Me.txt時間To.NnsFormat = "00:00"
        Me.txt時間To.NnsMaxByte = 4
        Me.txt時間To.NnsMaxValue = New Decimal(New Integer() {2359, 0, 0, 0})
        Me.txt時間To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt時間To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.時分
        Me.txt時間To.NnsMsg = "入力は 時分　です。"
        Me.txt時間To.NnsNextFocus = True
        Me.txt時間To.NnsOnlyChar = ""
        Me.txt時間To.NnsSelAll = True
        Me.txt時間To.Nnsﾏｲﾅｽ = False
        Me.txt時間To.Size = New System.Drawing.Size(183, 28)
        Me.txt時間To.TabIndex = 75
        Me.txt時間To.Tag = "4"
        Me.txt時間To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txt時間To.Visible = False
        '
        'lbl商品から
        '
        Me.lbl商品から.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品から.Enabled = False
        Me.lbl商品から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品から.Location = New System.Drawing.Point(436, 512)
        Me.lbl商品から.Name = "lbl商品から"
        Me.lbl商品から.Size = New System.Drawing.Size(30, 28)
        Me.lbl商品から.TabIndex = 93
        Me.lbl商品から.Text = "～"
        Me.lbl商品から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl商品から.Visible = False
        '
        'lblクラスから
        '
        Me.lblクラスから.BackColor = System.Drawing.Color.Transparent
        Me.lblクラスから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラスから.Enabled = False
        Me.lblクラスから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスから.Location = New System.Drawing.Point(436, 465)
        Me.lblクラスから.Name = "lblクラスから"
        Me.lblクラスから.Size = New System.Drawing.Size(30, 28)
        Me.lblクラスから.TabIndex = 92
        Me.lblクラスから.Text = "～"
        Me.lblクラスから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblクラスから.Visible = False
        '
        'lblメーカーから
        '
        Me.lblメーカーから.BackColor = System.Drawing.Color.Transparent
        Me.lblメーカーから.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカーから.Enabled = False
        Me.lblメーカーから.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーから.Location = New System.Drawing.Point(436, 415)
        Me.lblメーカーから.Name = "lblメーカーから"
        Me.lblメーカーから.Size = New System.Drawing.Size(30, 28)
        Me.lblメーカーから.TabIndex = 91
        Me.lblメーカーから.Text = "～"
        Me.lblメーカーから.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblメーカーから.Visible = False
        '
        'lbl仕入から
        '
        Me.lbl仕入から.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入から.Enabled = False
        Me.lbl仕入から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入から.Location = New System.Drawing.Point(436, 372)
        Me.lbl仕入から.Name = "lbl仕入から"
        Me.lbl仕入から.Size = New System.Drawing.Size(30, 28)
        Me.lbl仕入から.TabIndex = 90
        Me.lbl仕入から.Text = "～"
        Me.lbl仕入から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl仕入から.Visible = False
        '
        'lbl日付から
        '
        Me.lbl日付から.BackColor = System.Drawing.Color.Transparent
        Me.lbl日付から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付から.Enabled = False
        Me.lbl日付から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付から.Location = New System.Drawing.Point(436, 95)
        Me.lbl日付から.Name = "lbl日付から"
        Me.lbl日付から.Size = New System.Drawing.Size(30, 28)
        Me.lbl日付から.TabIndex = 89
        Me.lbl日付から.Text = "～"
        Me.lbl日付から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl日付から.Visible = False
        '
        'lbl部門から
        '
        Me.lbl部門から.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門から.Enabled = False
        Me.lbl部門から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門から.Location = New System.Drawing.Point(436, 327)
        Me.lbl部門から.Name = "lbl部門から"
        Me.lbl部門から.Size = New System.Drawing.Size(30, 28)
        Me.lbl部門から.TabIndex = 88
        Me.lbl部門から.Text = "～"
        Me.lbl部門から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl部門から.Visible = False
        '
        'lbl分類から
        '
        Me.lbl分類から.BackColor = System.Drawing.Color.Transparent
        Me.lbl分類から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類から.Enabled = False
        Me.lbl分類から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類から.Location = New System.Drawing.Point(436, 274)
        Me.lbl分類から.Name = "lbl分類から"
        Me.lbl分類から.Size = New System.Drawing.Size(30, 28)
        Me.lbl分類から.TabIndex = 85
        Me.lbl分類から.Text = "～"
        Me.lbl分類から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl分類から.Visible = False
        '
        'lbl大分類から
        '
        Me.lbl大分類から.BackColor = System.Drawing.Color.Transparent
        Me.lbl大分類から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類から.Enabled = False
        Me.lbl大分類から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類から.Location = New System.Drawing.Point(436, 229)
        Me.lbl大分類から.Name = "lbl大分類から"
        Me.lbl大分類から.Size = New System.Drawing.Size(30, 28)
        Me.lbl大分類から.TabIndex = 84
        Me.lbl大分類から.Text = "～"
        Me.lbl大分類から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl大分類から.Visible = False
        '
        'lbl店舗から
        '
        Me.lbl店舗から.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗から.Enabled = False
        Me.lbl店舗から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗から.Location = New System.Drawing.Point(436, 182)
        Me.lbl店舗から.Name = "lbl店舗から"
        Me.lbl店舗から.Size = New System.Drawing.Size(30, 28)
        Me.lbl店舗から.TabIndex = 87
        Me.lbl店舗から.Text = "～"
        Me.lbl店舗から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗から.Visible = False
        '
        'lbl時間から
        '
        Me.lbl時間から.BackColor = System.Drawing.Color.Transparent
        Me.lbl時間から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl時間から.Enabled = False
        Me.lbl時間から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl時間から.Location = New System.Drawing.Point(436, 141)
        Me.lbl時間から.Name = "lbl時間から"
        Me.lbl時間から.Size = New System.Drawing.Size(30, 28)
        Me.lbl時間から.TabIndex = 86
        Me.lbl時間から.Text = "～"
        Me.lbl時間から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl時間から.Visible = False
        '
        'lbl担当から
        '
        Me.lbl担当から.BackColor = System.Drawing.Color.Transparent
        Me.lbl担当から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl担当から.Enabled = False
        Me.lbl担当から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl担当から.Location = New System.Drawing.Point(436, 570)
        Me.lbl担当から.Name = "lbl担当から"
        Me.lbl担当から.Size = New System.Drawing.Size(30, 28)
        Me.lbl担当から.TabIndex = 106
        Me.lbl担当から.Text = "～"
        Me.lbl担当から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl担当から.Visible = False
        '
        'txt担当To
        '
        Me.txt担当To.Enabled = False
        Me.txt担当To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt担当To.Location = New System.Drawing.Point(515, 570)
        Me.txt担当To.MaxLength = 5
        Me.txt担当To.Name = "txt担当To"
        Me.txt担当To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt担当To.NnsDecimal = 0
        Me.txt担当To.NnsDefault = ""
        Me.txt担当To.NnsErrValue = False
        Me.txt担当To.NnsExitCheck = True
        Me.txt担当To.NnsFormat = "####0"
        Me.txt担当To.NnsMaxByte = 5
        Me.txt担当To.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt担当To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt担当To.NnsMsg = "入力は 0-99999 です。"
        Me.txt担当To.NnsNextFocus = True
        Me.txt担当To.NnsOnlyChar = ""
        Me.txt担当To.NnsSelAll = True
        Me.txt担当To.Nnsﾏｲﾅｽ = False
        Me.txt担当To.Size = New System.Drawing.Size(183, 28)
        Me.txt担当To.TabIndex = 105
        Me.txt担当To.Tag = "22"
        Me.txt担当To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt担当To.Visible = False
        '
        'txt担当From
        '
        Me.txt担当From.Enabled = False
        Me.txt担当From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt担当From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt担当From.Location = New System.Drawing.Point(168, 570)
        Me.txt担当From.MaxLength = 5
        Me.txt担当From.Name = "txt担当From"
        Me.txt担当From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt担当From.NnsDecimal = 0
        Me.txt担当From.NnsDefault = ""
        Me.txt担当From.NnsErrValue = False
        Me.txt担当From.NnsExitCheck = True
        Me.txt担当From.NnsFormat = "####0"
        Me.txt担当From.NnsMaxByte = 5
        Me.txt担当From.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txt担当From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt担当From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt担当From.NnsMsg = "入力は 0-99999 です。"
        Me.txt担当From.NnsNextFocus = True
        Me.txt担当From.NnsOnlyChar = ""
        Me.txt担当From.NnsSelAll = True
        Me.txt担当From.Nnsﾏｲﾅｽ = False
        Me.txt担当From.Size = New System.Drawing.Size(183, 28)
        Me.txt担当From.TabIndex = 104
        Me.txt担当From.Tag = "21"
        Me.txt担当From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt担当From.Visible = False
        '
        'lbl顧客から
        '
        Me.lbl顧客から.BackColor = System.Drawing.Color.Transparent
        Me.lbl顧客から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl顧客から.Enabled = False
        Me.lbl顧客から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl顧客から.Location = New System.Drawing.Point(436, 570)
        Me.lbl顧客から.Name = "lbl顧客から"
        Me.lbl顧客から.Size = New System.Drawing.Size(30, 28)
        Me.lbl顧客から.TabIndex = 110
        Me.lbl顧客から.Text = "～"
        Me.lbl顧客から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl顧客から.Visible = False
        '
        'txt顧客To
        '
        Me.txt顧客To.Enabled = False
        Me.txt顧客To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客To.Location = New System.Drawing.Point(515, 570)
        Me.txt顧客To.MaxLength = 13
        Me.txt顧客To.Name = "txt顧客To"
        Me.txt顧客To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt顧客To.NnsDecimal = 0
        Me.txt顧客To.NnsDefault = ""
        Me.txt顧客To.NnsErrValue = False
        Me.txt顧客To.NnsExitCheck = True
        Me.txt顧客To.NnsFormat = "############0"
        Me.txt顧客To.NnsMaxByte = 13
        Me.txt顧客To.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt顧客To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt顧客To.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt顧客To.NnsNextFocus = True
        Me.txt顧客To.NnsOnlyChar = ""
        Me.txt顧客To.NnsSelAll = True
        Me.txt顧客To.Nnsﾏｲﾅｽ = False
        Me.txt顧客To.Size = New System.Drawing.Size(183, 28)
        Me.txt顧客To.TabIndex = 109
        Me.txt顧客To.Tag = "24"
        Me.txt顧客To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客To.Visible = False
        '
        'txt顧客From
        '
        Me.txt顧客From.Enabled = False
        Me.txt顧客From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt顧客From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt顧客From.Location = New System.Drawing.Point(168, 570)
        Me.txt顧客From.MaxLength = 13
        Me.txt顧客From.Name = "txt顧客From"
        Me.txt顧客From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt顧客From.NnsDecimal = 0
        Me.txt顧客From.NnsDefault = ""
        Me.txt顧客From.NnsErrValue = False
        Me.txt顧客From.NnsExitCheck = True
        Me.txt顧客From.NnsFormat = "############0"
        Me.txt顧客From.NnsMaxByte = 13
        Me.txt顧客From.NnsMaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txt顧客From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt顧客From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt顧客From.NnsMsg = "入力は 0-9999999999999 です。"
        Me.txt顧客From.NnsNextFocus = True
        Me.txt顧客From.NnsOnlyChar = ""
        Me.txt顧客From.NnsSelAll = True
        Me.txt顧客From.Nnsﾏｲﾅｽ = False
        Me.txt顧客From.Size = New System.Drawing.Size(183, 28)
        Me.txt顧客From.TabIndex = 108
        Me.txt顧客From.Tag = "23"
        Me.txt顧客From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt顧客From.Visible = False
        '
        'lbl客層から
        '
        Me.lbl客層から.BackColor = System.Drawing.Color.Transparent
        Me.lbl客層から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl客層から.Enabled = False
        Me.lbl客層から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl客層から.Location = New System.Drawing.Point(436, 570)
        Me.lbl客層から.Name = "lbl客層から"
        Me.lbl客層から.Size = New System.Drawing.Size(30, 28)
        Me.lbl客層から.TabIndex = 114
        Me.lbl客層から.Text = "～"
        Me.lbl客層から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl客層から.Visible = False
        '
        'txt客層To
        '
        Me.txt客層To.Enabled = False
        Me.txt客層To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt客層To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt客層To.Location = New System.Drawing.Point(515, 570)
        Me.txt客層To.MaxLength = 3
        Me.txt客層To.Name = "txt客層To"
        Me.txt客層To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt客層To.NnsDecimal = 0
        Me.txt客層To.NnsDefault = ""
        Me.txt客層To.NnsErrValue = False
        Me.txt客層To.NnsExitCheck = True
        Me.txt客層To.NnsFormat = "##0"
        Me.txt客層To.NnsMaxByte = 3
        Me.txt客層To.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt客層To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt客層To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt客層To.NnsMsg = "入力は 0-999 です。"
        Me.txt客層To.NnsNextFocus = True
        Me.txt客層To.NnsOnlyChar = ""
        Me.txt客層To.NnsSelAll = True
        Me.txt客層To.Nnsﾏｲﾅｽ = False
        Me.txt客層To.Size = New System.Drawing.Size(183, 28)
        Me.txt客層To.TabIndex = 113
        Me.txt客層To.Tag = "26"
        Me.txt客層To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt客層To.Visible = False
        '
        'txt客層From
        '
        Me.txt客層From.Enabled = False
        Me.txt客層From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt客層From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt客層From.Location = New System.Drawing.Point(168, 570)
        Me.txt客層From.MaxLength = 3
        Me.txt客層From.Name = "txt客層From"
        Me.txt客層From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt客層From.NnsDecimal = 0
        Me.txt客層From.NnsDefault = ""
        Me.txt客層From.NnsErrValue = False
        Me.txt客層From.NnsExitCheck = True
        Me.txt客層From.NnsFormat = "##0"
        Me.txt客層From.NnsMaxByte = 3
        Me.txt客層From.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt客層From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt客層From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt客層From.NnsMsg = "入力は 0-999 です。"
        Me.txt客層From.NnsNextFocus = True
        Me.txt客層From.NnsOnlyChar = ""
        Me.txt客層From.NnsSelAll = True
        Me.txt客層From.Nnsﾏｲﾅｽ = False
        Me.txt客層From.Size = New System.Drawing.Size(183, 28)
        Me.txt客層From.TabIndex = 112
        Me.txt客層From.Tag = "25"
        Me.txt客層From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt客層From.Visible = False
        '
        'lbl酒級から
        '
        Me.lbl酒級から.BackColor = System.Drawing.Color.Transparent
        Me.lbl酒級から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl酒級から.Enabled = False
        Me.lbl酒級から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl酒級から.Location = New System.Drawing.Point(436, 570)
        Me.lbl酒級から.Name = "lbl酒級から"
        Me.lbl酒級から.Size = New System.Drawing.Size(30, 28)
        Me.lbl酒級から.TabIndex = 118
        Me.lbl酒級から.Text = "～"
        Me.lbl酒級から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl酒級から.Visible = False
        '
        'txt酒級To
        '
        Me.txt酒級To.Enabled = False
        Me.txt酒級To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt酒級To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt酒級To.Location = New System.Drawing.Point(515, 570)
        Me.txt酒級To.MaxLength = 2
        Me.txt酒級To.Name = "txt酒級To"
        Me.txt酒級To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt酒級To.NnsDecimal = 0
        Me.txt酒級To.NnsDefault = ""
        Me.txt酒級To.NnsErrValue = False
        Me.txt酒級To.NnsExitCheck = True
        Me.txt酒級To.NnsFormat = "#0"
        Me.txt酒級To.NnsMaxByte = 2
        Me.txt酒級To.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt酒級To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt酒級To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt酒級To.NnsMsg = "入力は 0-99 です。"
        Me.txt酒級To.NnsNextFocus = True
        Me.txt酒級To.NnsOnlyChar = ""
        Me.txt酒級To.NnsSelAll = True
        Me.txt酒級To.Nnsﾏｲﾅｽ = False
        Me.txt酒級To.Size = New System.Drawing.Size(183, 28)
        Me.txt酒級To.TabIndex = 117
        Me.txt酒級To.Tag = "28"
        Me.txt酒級To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt酒級To.Visible = False
        '
        'txt酒級From
        '
        Me.txt酒級From.Enabled = False
        Me.txt酒級From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt酒級From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt酒級From.Location = New System.Drawing.Point(168, 570)
        Me.txt酒級From.MaxLength = 2
        Me.txt酒級From.Name = "txt酒級From"
        Me.txt酒級From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt酒級From.NnsDecimal = 0
        Me.txt酒級From.NnsDefault = ""
        Me.txt酒級From.NnsErrValue = False
        Me.txt酒級From.NnsExitCheck = True
        Me.txt酒級From.NnsFormat = "#0"
        Me.txt酒級From.NnsMaxByte = 2
        Me.txt酒級From.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt酒級From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt酒級From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt酒級From.NnsMsg = "入力は 0-99 です。"
        Me.txt酒級From.NnsNextFocus = True
        Me.txt酒級From.NnsOnlyChar = ""
        Me.txt酒級From.NnsSelAll = True
        Me.txt酒級From.Nnsﾏｲﾅｽ = False
        Me.txt酒級From.Size = New System.Drawing.Size(183, 28)
        Me.txt酒級From.TabIndex = 116
        Me.txt酒級From.Tag = "27"
        Me.txt酒級From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt酒級From.Visible = False
        '
        'lbl棚番号から
        '
        Me.lbl棚番号から.BackColor = System.Drawing.Color.Transparent
        Me.lbl棚番号から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl棚番号から.Enabled = False
        Me.lbl棚番号から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl棚番号から.Location = New System.Drawing.Point(436, 570)
        Me.lbl棚番号から.Name = "lbl棚番号から"
        Me.lbl棚番号から.Size = New System.Drawing.Size(30, 28)
        Me.lbl棚番号から.TabIndex = 122
        Me.lbl棚番号から.Text = "～"
        Me.lbl棚番号から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl棚番号から.Visible = False
        '
        'txt棚番号To
        '
        Me.txt棚番号To.Enabled = False
        Me.txt棚番号To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt棚番号To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt棚番号To.Location = New System.Drawing.Point(515, 570)
        Me.txt棚番号To.MaxLength = 8
        Me.txt棚番号To.Name = "txt棚番号To"
        Me.txt棚番号To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt棚番号To.NnsDecimal = 0
        Me.txt棚番号To.NnsDefault = ""
        Me.txt棚番号To.NnsErrValue = False
        Me.txt棚番号To.NnsExitCheck = True
        Me.txt棚番号To.NnsFormat = "#######0"
        Me.txt棚番号To.NnsMaxByte = 8
        Me.txt棚番号To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt棚番号To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt棚番号To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt棚番号To.NnsMsg = "入力は 0-99999999 です。"
        Me.txt棚番号To.NnsNextFocus = True
        Me.txt棚番号To.NnsOnlyChar = ""
        Me.txt棚番号To.NnsSelAll = True
        Me.txt棚番号To.Nnsﾏｲﾅｽ = False
        Me.txt棚番号To.Size = New System.Drawing.Size(183, 28)
        Me.txt棚番号To.TabIndex = 121
        Me.txt棚番号To.Tag = "32"
        Me.txt棚番号To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt棚番号To.Visible = False
        '
        'txt棚番号From
        '
        Me.txt棚番号From.Enabled = False
        Me.txt棚番号From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt棚番号From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt棚番号From.Location = New System.Drawing.Point(168, 570)
        Me.txt棚番号From.MaxLength = 8
        Me.txt棚番号From.Name = "txt棚番号From"
        Me.txt棚番号From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt棚番号From.NnsDecimal = 0
        Me.txt棚番号From.NnsDefault = ""
        Me.txt棚番号From.NnsErrValue = False
        Me.txt棚番号From.NnsExitCheck = True
        Me.txt棚番号From.NnsFormat = "#######0"
        Me.txt棚番号From.NnsMaxByte = 8
        Me.txt棚番号From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt棚番号From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt棚番号From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt棚番号From.NnsMsg = "入力は 0-99999999 です。"
        Me.txt棚番号From.NnsNextFocus = True
        Me.txt棚番号From.NnsOnlyChar = ""
        Me.txt棚番号From.NnsSelAll = True
        Me.txt棚番号From.Nnsﾏｲﾅｽ = False
        Me.txt棚番号From.Size = New System.Drawing.Size(183, 28)
        Me.txt棚番号From.TabIndex = 120
        Me.txt棚番号From.Tag = "31"
        Me.txt棚番号From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt棚番号From.Visible = False
        '
        'lbl端末番号から
        '
        Me.lbl端末番号から.BackColor = System.Drawing.Color.Transparent
        Me.lbl端末番号から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl端末番号から.Enabled = False
        Me.lbl端末番号から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl端末番号から.Location = New System.Drawing.Point(436, 570)
        Me.lbl端末番号から.Name = "lbl端末番号から"
        Me.lbl端末番号から.Size = New System.Drawing.Size(30, 28)
        Me.lbl端末番号から.TabIndex = 126
        Me.lbl端末番号から.Text = "～"
        Me.lbl端末番号から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl端末番号から.Visible = False
        '
        'txt端末番号To
        '
        Me.txt端末番号To.Enabled = False
        Me.txt端末番号To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt端末番号To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt端末番号To.Location = New System.Drawing.Point(515, 570)
        Me.txt端末番号To.MaxLength = 4
        Me.txt端末番号To.Name = "txt端末番号To"
        Me.txt端末番号To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt端末番号To.NnsDecimal = 0
        Me.txt端末番号To.NnsDefault = ""
        Me.txt端末番号To.NnsErrValue = False
        Me.txt端末番号To.NnsExitCheck = True
        Me.txt端末番号To.NnsFormat = "###0"
        Me.txt端末番号To.NnsMaxByte = 4
        Me.txt端末番号To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt端末番号To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt端末番号To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数字のみ
        Me.txt端末番号To.NnsMsg = "入力は 0-9999 です。"
        Me.txt端末番号To.NnsNextFocus = True
        Me.txt端末番号To.NnsOnlyChar = ""
        Me.txt端末番号To.NnsSelAll = True
        Me.txt端末番号To.Nnsﾏｲﾅｽ = False
        Me.txt端末番号To.Size = New System.Drawing.Size(183, 28)
        Me.txt端末番号To.TabIndex = 125
        Me.txt端末番号To.Tag = "34"
        Me.txt端末番号To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt端末番号To.Visible = False
        '
        'txt端末番号From
        '
        Me.txt端末番号From.Enabled = False
        Me.txt端末番号From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt端末番号From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt端末番号From.Location = New System.Drawing.Point(168, 570)
        Me.txt端末番号From.MaxLength = 5
        Me.txt端末番号From.Name = "txt端末番号From"
        Me.txt端末番号From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.半角英数
        Me.txt端末番号From.NnsDecimal = 0
        Me.txt端末番号From.NnsDefault = ""
        Me.txt端末番号From.NnsErrValue = False
        Me.txt端末番号From.NnsExitCheck = True
        Me.txt端末番号From.NnsFormat = "###0"
        Me.txt端末番号From.NnsMaxByte = 4
        Me.txt端末番号From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})

    End Sub

End Class
