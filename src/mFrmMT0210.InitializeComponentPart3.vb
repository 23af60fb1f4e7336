Partial Class mFrmMT0210
    Inherits System.Windows.Forms.Form

    'メモリ削減のための必要なサブルーチン
    'Ḣ *** Windows フォーム デザイナで必要です ******************* Ḣ
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txt端末番号From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt端末番号From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SCREEN
        Me.txt端末番号From.NnsMsg = "入力は 0-9999 です。"
        Me.txt端末番号From.NnsNextFocus = True
        Me.txt端末番号From.NnsOnlyChar = ""
        Me.txt端末番号From.NnsSelAll = True
        Me.txt端末番号From.Nnsﾏｲﾅｽ = False
        Me.txt端末番号From.Size = New System.Drawing.Size(183, 28)
        Me.txt端末番号From.TabIndex = 124
        Me.txt端末番号From.Tag = "33"
        Me.txt端末番号From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt端末番号From.Visible = False
        '
        'lblレジ番号から
        '
        Me.lblレジ番号から.BackColor = System.Drawing.Color.Transparent
        Me.lblレジ番号から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblレジ番号から.Enabled = False
        Me.lblレジ番号から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレジ番号から.Location = New System.Drawing.Point(436, 570)
        Me.lblレジ番号から.Name = "lblレジ番号から"
        Me.lblレジ番号から.Size = New System.Drawing.Size(30, 28)
        Me.lblレジ番号から.TabIndex = 131
        Me.lblレジ番号から.Text = "～"
        Me.lblレジ番号から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblレジ番号から.Visible = False
        '
        'txtレジ番号To
        '
        Me.txtレジ番号To.Enabled = False
        Me.txtレジ番号To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtレジ番号To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtレジ番号To.Location = New System.Drawing.Point(515, 570)
        Me.txtレジ番号To.MaxLength = 5
        Me.txtレジ番号To.Name = "txtレジ番号To"
        Me.txtレジ番号To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HALF_CHAR_ONLY
        Me.txtレジ番号To.NnsDecimal = 0
        Me.txtレジ番号To.NnsDefault = ""
        Me.txtレジ番号To.NnsErrValue = False
        Me.txtレジ番号To.NnsExitCheck = True
        Me.txtレジ番号To.NnsFormat = "###0"
        Me.txtレジ番号To.NnsMaxByte = 4
        Me.txtレジ番号To.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtレジ番号To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtレジ番号To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SCREEN
        Me.txtレジ番号To.NnsMsg = "入力は 0-9999 です。"
        Me.txtレジ番号To.NnsNextFocus = True
        Me.txtレジ番号To.NnsOnlyChar = ""
        Me.txtレジ番号To.NnsSelAll = True
        Me.txtレジ番号To.Nnsﾏｲﾅｽ = False
        Me.txtレジ番号To.Size = New System.Drawing.Size(183, 28)
        Me.txtレジ番号To.TabIndex = 130
        Me.txtレジ番号To.Tag = "30"
        Me.txtレジ番号To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtレジ番号To.Visible = False
        '
        'txtレジ番号From
        '
        Me.txtレジ番号From.Enabled = False
        Me.txtレジ番号From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtレジ番号From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtレジ番号From.Location = New System.Drawing.Point(168, 570)
        Me.txtレジ番号From.MaxLength = 4
        Me.txtレジ番号From.Name = "txtレジ番号From"
        Me.txtレジ番号From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HALF_CHAR_ONLY
        Me.txtレジ番号From.NnsDecimal = 0
        Me.txtレジ番号From.NnsDefault = ""
        Me.txtレジ番号From.NnsErrValue = False
        Me.txtレジ番号From.NnsExitCheck = True
        Me.txtレジ番号From.NnsFormat = "###0"
        Me.txtレジ番号From.NnsMaxByte = 4
        Me.txtレジ番号From.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtレジ番号From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtレジ番号From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SCREEN
        Me.txtレジ番号From.NnsMsg = "入力は 0-9999 です。"
        Me.txtレジ番号From.NnsNextFocus = True
        Me.txtレジ番号From.NnsOnlyChar = ""
        Me.txtレジ番号From.NnsSelAll = True
        Me.txtレジ番号From.Nnsﾏｲﾅｽ = False
        Me.txtレジ番号From.Size = New System.Drawing.Size(183, 28)
        Me.txtレジ番号From.TabIndex = 129
        Me.txtレジ番号From.Tag = "29"
        Me.txtレジ番号From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtレジ番号From.Visible = False
        '
        'lblレジ番号
        '
        Me.lblレジ番号.BackColor = System.Drawing.Color.Transparent
        Me.lblレジ番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblレジ番号.Enabled = False
        Me.lblレジ番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblレジ番号.Location = New System.Drawing.Point(58, 576)
        Me.lblレジ番号.Name = "lblレジ番号"
        Me.lblレジ番号.Size = New System.Drawing.Size(150, 28)
        Me.lblレジ番号.TabIndex = 128
        Me.lblレジ番号.Text = "端末番号:"
        Me.lblレジ番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblレジ番号.Visible = False
        '
        'lbl区分から
        '
        Me.lbl区分から.BackColor = System.Drawing.Color.Transparent
        Me.lbl区分から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl区分から.Enabled = False
        Me.lbl区分から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl区分から.Location = New System.Drawing.Point(436, 570)
        Me.lbl区分から.Name = "lbl区分から"
        Me.lbl区分から.Size = New System.Drawing.Size(30, 28)
        Me.lbl区分から.TabIndex = 136
        Me.lbl区分から.Text = "～"
        Me.lbl区分から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl区分から.Visible = False
        '
        'txt区分To
        '
        Me.txt区分To.Enabled = False
        Me.txt区分To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt区分To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt区分To.Location = New System.Drawing.Point(515, 570)
        Me.txt区分To.MaxLength = 2
        Me.txt区分To.Name = "txt区分To"
        Me.txt区分To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HALF_CHAR_ONLY
        Me.txt区分To.NnsDecimal = 0
        Me.txt区分To.NnsDefault = ""
        Me.txt区分To.NnsErrValue = False
        Me.txt区分To.NnsExitCheck = True
        Me.txt区分To.NnsFormat = "#0"
        Me.txt区分To.NnsMaxByte = 2
        Me.txt区分To.NnsMaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txt区分To.NnsMinValue = New Decimal(New Integer() {11, 0, 0, 0})
        Me.txt区分To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SCREEN
        Me.txt区分To.NnsMsg = "入力は 11-12 です。"
        Me.txt区分To.NnsNextFocus = True
        Me.txt区分To.NnsOnlyChar = "11,12"
        Me.txt区分To.NnsSelAll = True
        Me.txt区分To.Nnsﾏｲﾅｽ = False
        Me.txt区分To.Size = New System.Drawing.Size(183, 28)
        Me.txt区分To.TabIndex = 135
        Me.txt区分To.Tag = "36"
        Me.txt区分To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt区分To.Visible = False
        '
        'txt区分From
        '
        Me.txt区分From.Enabled = False
        Me.txt区分From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt区分From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt区分From.Location = New System.Drawing.Point(168, 570)
        Me.txt区分From.MaxLength = 2
        Me.txt区分From.Name = "txt区分From"
        Me.txt区分From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HALF_CHAR_ONLY
        Me.txt区分From.NnsDecimal = 0
        Me.txt区分From.NnsDefault = ""
        Me.txt区分From.NnsErrValue = False
        Me.txt区分From.NnsExitCheck = True
        Me.txt区分From.NnsFormat = "#0"
        Me.txt区分From.NnsMaxByte = 2
        Me.txt区分From.NnsMaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txt区分From.NnsMinValue = New Decimal(New Integer() {11, 0, 0, 0})
        Me.txt区分From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SCREEN
        Me.txt区分From.NnsMsg = "入力は 11-12 です。"
        Me.txt区分From.NnsNextFocus = True
        Me.txt区分From.NnsOnlyChar = "11,12"
        Me.txt区分From.NnsSelAll = True
        Me.txt区分From.Nnsﾏｲﾅｽ = False
        Me.txt区分From.Size = New System.Drawing.Size(183, 28)
        Me.txt区分From.TabIndex = 134
        Me.txt区分From.Tag = "35"
        Me.txt区分From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt区分From.Visible = False
        '
        'lbl区分
        '
        Me.lbl区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl区分.Enabled = False
        Me.lbl区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl区分.Location = New System.Drawing.Point(58, 576)
        Me.lbl区分.Name = "lbl区分"
        Me.lbl区分.Size = New System.Drawing.Size(150, 28)
        Me.lbl区分.TabIndex = 133
        Me.lbl区分.Text = "端末番号:"
        Me.lbl区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl区分.Visible = False
        '
        'lbl振替区分から
        '
        Me.lbl振替区分から.BackColor = System.Drawing.Color.Transparent
        Me.lbl振替区分から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl振替区分から.Enabled = False
        Me.lbl振替区分から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl振替区分から.Location = New System.Drawing.Point(436, 570)
        Me.lbl振替区分から.Name = "lbl振替区分から"
        Me.lbl振替区分から.Size = New System.Drawing.Size(30, 28)
        Me.lbl振替区分から.TabIndex = 141
        Me.lbl振替区分から.Text = "～"
        Me.lbl振替区分から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl振替区分から.Visible = False
        '
        'txt振替区分To
        '
        Me.txt振替区分To.Enabled = False
        Me.txt振替区分To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt振替区分To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt振替区分To.Location = New System.Drawing.Point(515, 570)
        Me.txt振替区分To.MaxLength = 2
        Me.txt振替区分To.Name = "txt振替区分To"
        Me.txt振替区分To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HALF_CHAR_ONLY
        Me.txt振替区分To.NnsDecimal = 0
        Me.txt振替区分To.NnsDefault = ""
        Me.txt振替区分To.NnsErrValue = False
        Me.txt振替区分To.NnsExitCheck = True
        Me.txt振替区分To.NnsFormat = "#0"
        Me.txt振替区分To.NnsMaxByte = 2
        Me.txt振替区分To.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt振替区分To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt振替区分To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SCREEN
        Me.txt振替区分To.NnsMsg = "入力は 0-99 です。"
        Me.txt振替区分To.NnsNextFocus = True
        Me.txt振替区分To.NnsOnlyChar = ""
        Me.txt振替区分To.NnsSelAll = True
        Me.txt振替区分To.Nnsﾏｲﾅｽ = False
        Me.txt振替区分To.Size = New System.Drawing.Size(183, 28)
        Me.txt振替区分To.TabIndex = 140
        Me.txt振替区分To.Tag = "38"
        Me.txt振替区分To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt振替区分To.Visible = False
        '
        'txt振替区分From
        '
        Me.txt振替区分From.Enabled = False
        Me.txt振替区分From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt振替区分From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt振替区分From.Location = New System.Drawing.Point(168, 570)
        Me.txt振替区分From.MaxLength = 2
        Me.txt振替区分From.Name = "txt振替区分From"
        Me.txt振替区分From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HALF_CHAR_ONLY
        Me.txt振替区分From.NnsDecimal = 0
        Me.txt振替区分From.NnsDefault = ""
        Me.txt振替区分From.NnsErrValue = False
        Me.txt振替区分From.NnsExitCheck = True
        Me.txt振替区分From.NnsFormat = "#0"
        Me.txt振替区分From.NnsMaxByte = 2
        Me.txt振替区分From.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt振替区分From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt振替区分From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SCREEN
        Me.txt振替区分From.NnsMsg = "入力は 0-99 です。"
        Me.txt振替区分From.NnsNextFocus = True
        Me.txt振替区分From.NnsOnlyChar = ""
        Me.txt振替区分From.NnsSelAll = True
        Me.txt振替区分From.Nnsﾏｲﾅｽ = False
        Me.txt振替区分From.Size = New System.Drawing.Size(183, 28)
        Me.txt振替区分From.TabIndex = 139
        Me.txt振替区分From.Tag = "37"
        Me.txt振替区分From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt振替区分From.Visible = False
        '
        'lbl振替区分
        '
        Me.lbl振替区分.BackColor = System.Drawing.Color.Transparent
        Me.lbl振替区分.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl振替区分.Enabled = False
        Me.lbl振替区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl振替区分.Location = New System.Drawing.Point(58, 576)
        Me.lbl振替区分.Name = "lbl振替区分"
        Me.lbl振替区分.Size = New System.Drawing.Size(150, 28)
        Me.lbl振替区分.TabIndex = 138
        Me.lbl振替区分.Text = "端末番号:"
        Me.lbl振替区分.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl振替区分.Visible = False
        '
        'lbl伝票番号から
        '
        Me.lbl伝票番号から.BackColor = System.Drawing.Color.Transparent
        Me.lbl伝票番号から.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl伝票番号から.Enabled = False
        Me.lbl伝票番号から.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl伝票番号から.Location = New System.Drawing.Point(436, 570)
        Me.lbl伝票番号から.Name = "lbl伝票番号から"
        Me.lbl伝票番号から.Size = New System.Drawing.Size(30, 28)
        Me.lbl伝票番号から.TabIndex = 146
        Me.lbl伝票番号から.Text = "～"
        Me.lbl伝票番号から.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl伝票番号から.Visible = False
        '
        'txt伝票番号To
        '
        Me.txt伝票番号To.Enabled = False
        Me.txt伝票番号To.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt伝票番号To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt伝票番号To.Location = New System.Drawing.Point(515, 570)
        Me.txt伝票番号To.MaxLength = 8
        Me.txt伝票番号To.Name = "txt伝票番号To"
        Me.txt伝票番号To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HALF_CHAR_ONLY
        Me.txt伝票番号To.NnsDecimal = 0
        Me.txt伝票番号To.NnsDefault = ""
        Me.txt伝票番号To.NnsErrValue = False
        Me.txt伝票番号To.NnsExitCheck = True
        Me.txt伝票番号To.NnsFormat = "#######0"
        Me.txt伝票番号To.NnsMaxByte = 8
        Me.txt伝票番号To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt伝票番号To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt伝票番号To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SCREEN
        Me.txt伝票番号To.NnsMsg = "入力は 0-99999999 です。"
        Me.txt伝票番号To.NnsNextFocus = True
        Me.txt伝票番号To.NnsOnlyChar = ""
        Me.txt伝票番号To.NnsSelAll = True
        Me.txt伝票番号To.Nnsﾏｲﾅｽ = False
        Me.txt伝票番号To.Size = New System.Drawing.Size(183, 28)
        Me.txt伝票番号To.TabIndex = 145
        Me.txt伝票番号To.Tag = "40"
        Me.txt伝票番号To.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt伝票番号To.Visible = False
        '
        'txt伝票番号From
        '
        Me.txt伝票番号From.Enabled = False
        Me.txt伝票番号From.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt伝票番号From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt伝票番号From.Location = New System.Drawing.Point(168, 570)
        Me.txt伝票番号From.MaxLength = 8
        Me.txt伝票番号From.Name = "txt伝票番号From"
        Me.txt伝票番号From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.HALF_CHAR_ONLY
        Me.txt伝票番号From.NnsDecimal = 0
        Me.txt伝票番号From.NnsDefault = ""
        Me.txt伝票番号From.NnsErrValue = False
        Me.txt伝票番号From.NnsExitCheck = True
        Me.txt伝票番号From.NnsFormat = "#######0"
        Me.txt伝票番号From.NnsMaxByte = 8
        Me.txt伝票番号From.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt伝票番号From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt伝票番号From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.SCREEN
        Me.txt伝票番号From.NnsMsg = "入力は 0-99999999 です。"
        Me.txt伝票番号From.NnsNextFocus = True
        Me.txt伝票番号From.NnsOnlyChar = ""
        Me.txt伝票番号From.NnsSelAll = True
        Me.txt伝票番号From.Nnsﾏｲﾅｽ = False
        Me.txt伝票番号From.Size = New System.Drawing.Size(183, 28)
        Me.txt伝票番号From.TabIndex = 144
        Me.txt伝票番号From.Tag = "39"
        Me.txt伝票番号From.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt伝票番号From.Visible = False
        '
        'lbl伝票番号
        '
        Me.lbl伝票番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl伝票番号.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl伝票番号.Enabled = False
        Me.lbl伝票番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl伝票番号.Location = New System.Drawing.Point(12, 576)
        Me.lbl伝票番号.Name = "lbl伝票番号"
        Me.lbl伝票番号.Size = New System.Drawing.Size(150, 28)
        Me.lbl伝票番号.TabIndex = 143
        Me.lbl伝票番号.Text = "端末番号:"
        Me.lbl伝票番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl伝票番号.Visible = False
        '
        'lbl日付NmFrom
        '
        Me.lbl日付NmFrom.AutoEllipsis = True
        Me.lbl日付NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl日付NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付NmFrom.Enabled = False
        Me.lbl日付NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl日付NmFrom.Location = New System.Drawing.Point(168, 121)
        Me.lbl日付NmFrom.Name = "lbl日付NmFrom"
        Me.lbl日付NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl日付NmFrom.TabIndex = 148
        Me.lbl日付NmFrom.Text = "test1"
        Me.lbl日付NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl日付NmFrom.Visible = False
        '
        'lbl時間NmFrom
        '
        Me.lbl時間NmFrom.AutoEllipsis = True
        Me.lbl時間NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl時間NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl時間NmFrom.Enabled = False
        Me.lbl時間NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl時間NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl時間NmFrom.Location = New System.Drawing.Point(168, 162)
        Me.lbl時間NmFrom.Name = "lbl時間NmFrom"
        Me.lbl時間NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl時間NmFrom.TabIndex = 149
        Me.lbl時間NmFrom.Text = "test1"
        Me.lbl時間NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl時間NmFrom.Visible = False
        '
        'lbl店舗NmFrom
        '
        Me.lbl店舗NmFrom.AutoEllipsis = True
        Me.lbl店舗NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmFrom.Enabled = False
        Me.lbl店舗NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmFrom.Location = New System.Drawing.Point(168, 209)
        Me.lbl店舗NmFrom.Name = "lbl店舗NmFrom"
        Me.lbl店舗NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl店舗NmFrom.TabIndex = 150
        Me.lbl店舗NmFrom.Text = "test1"
        Me.lbl店舗NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗NmFrom.Visible = False
        '
        'lbl大分類NmFrom
        '
        Me.lbl大分類NmFrom.AutoEllipsis = True
        Me.lbl大分類NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl大分類NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類NmFrom.Enabled = False
        Me.lbl大分類NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl大分類NmFrom.Location = New System.Drawing.Point(168, 253)
        Me.lbl大分類NmFrom.Name = "lbl大分類NmFrom"
        Me.lbl大分類NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl大分類NmFrom.TabIndex = 151
        Me.lbl大分類NmFrom.Text = "test1"
        Me.lbl大分類NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl大分類NmFrom.Visible = False
        '
        'lbl分類NmFrom
        '
        Me.lbl分類NmFrom.AutoEllipsis = True
        Me.lbl分類NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl分類NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類NmFrom.Enabled = False
        Me.lbl分類NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl分類NmFrom.Location = New System.Drawing.Point(168, 298)
        Me.lbl分類NmFrom.Name = "lbl分類NmFrom"
        Me.lbl分類NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl分類NmFrom.TabIndex = 152
        Me.lbl分類NmFrom.Text = "test1"
        Me.lbl分類NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl分類NmFrom.Visible = False
        '
        'lblメーカーNmFrom
        '
        Me.lblメーカーNmFrom.AutoEllipsis = True
        Me.lblメーカーNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblメーカーNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカーNmFrom.Enabled = False
        Me.lblメーカーNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblメーカーNmFrom.Location = New System.Drawing.Point(168, 440)
        Me.lblメーカーNmFrom.Name = "lblメーカーNmFrom"
        Me.lblメーカーNmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lblメーカーNmFrom.TabIndex = 155
        Me.lblメーカーNmFrom.Text = "test1"
        Me.lblメーカーNmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblメーカーNmFrom.Visible = False
        '
        'lbl仕入NmFrom
        '
        Me.lbl仕入NmFrom.AutoEllipsis = True
        Me.lbl仕入NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl仕入NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入NmFrom.Enabled = False
        Me.lbl仕入NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl仕入NmFrom.Location = New System.Drawing.Point(168, 395)
        Me.lbl仕入NmFrom.Name = "lbl仕入NmFrom"
        Me.lbl仕入NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl仕入NmFrom.TabIndex = 154
        Me.lbl仕入NmFrom.Text = "test1"
        Me.lbl仕入NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl仕入NmFrom.Visible = False
        '
        'lbl部門NmFrom
        '
        Me.lbl部門NmFrom.AutoEllipsis = True
        Me.lbl部門NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門NmFrom.Enabled = False
        Me.lbl部門NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl部門NmFrom.Location = New System.Drawing.Point(168, 351)
        Me.lbl部門NmFrom.Name = "lbl部門NmFrom"
        Me.lbl部門NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl部門NmFrom.TabIndex = 153
        Me.lbl部門NmFrom.Text = "test1"
        Me.lbl部門NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl部門NmFrom.Visible = False
        '
        'lblクラスNmFrom
        '
        Me.lblクラスNmFrom.AutoEllipsis = True
        Me.lblクラスNmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblクラスNmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラスNmFrom.Enabled = False
        Me.lblクラスNmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスNmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblクラスNmFrom.Location = New System.Drawing.Point(168, 489)
        Me.lblクラスNmFrom.Name = "lblクラスNmFrom"
        Me.lblクラスNmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lblクラスNmFrom.TabIndex = 156
        Me.lblクラスNmFrom.Text = "test1"
        Me.lblクラスNmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblクラスNmFrom.Visible = False
        '
        'lbl商品NmFrom
        '
        Me.lbl商品NmFrom.AutoEllipsis = True
        Me.lbl商品NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl商品NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品NmFrom.Enabled = False
        Me.lbl商品NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl商品NmFrom.Location = New System.Drawing.Point(168, 536)
        Me.lbl商品NmFrom.Name = "lbl商品NmFrom"
        Me.lbl商品NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl商品NmFrom.TabIndex = 157
        Me.lbl商品NmFrom.Text = "test1"
        Me.lbl商品NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl商品NmFrom.Visible = False
        '
        'lbl商品NmTo
        '
        Me.lbl商品NmTo.AutoEllipsis = True
        Me.lbl商品NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl商品NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl商品NmTo.Enabled = False
        Me.lbl商品NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl商品NmTo.Location = New System.Drawing.Point(524, 536)
        Me.lbl商品NmTo.Name = "lbl商品NmTo"
        Me.lbl商品NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl商品NmTo.TabIndex = 167
        Me.lbl商品NmTo.Text = "test1"
        Me.lbl商品NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl商品NmTo.Visible = False
        '
        'lblクラスNmTo
        '
        Me.lblクラスNmTo.AutoEllipsis = True
        Me.lblクラスNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblクラスNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblクラスNmTo.Enabled = False
        Me.lblクラスNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblクラスNmTo.Location = New System.Drawing.Point(524, 489)
        Me.lblクラスNmTo.Name = "lblクラスNmTo"
        Me.lblクラスNmTo.Size = New System.Drawing.Size(202, 28)
        Me.lblクラスNmTo.TabIndex = 166
        Me.lblクラスNmTo.Text = "test1"
        Me.lblクラスNmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblクラスNmTo.Visible = False
        '
        'lblメーカーNmTo
        '
        Me.lblメーカーNmTo.AutoEllipsis = True
        Me.lblメーカーNmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblメーカーNmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblメーカーNmTo.Enabled = False
        Me.lblメーカーNmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーNmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblメーカーNmTo.Location = New System.Drawing.Point(524, 440)
        Me.lblメーカーNmTo.Name = "lblメーカーNmTo"
        Me.lblメーカーNmTo.Size = New System.Drawing.Size(202, 28)
        Me.lblメーカーNmTo.TabIndex = 165
        Me.lblメーカーNmTo.Text = "test1"
        Me.lblメーカーNmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblメーカーNmTo.Visible = False
        '
        'lbl仕入NmTo
        '
        Me.lbl仕入NmTo.AutoEllipsis = True
        Me.lbl仕入NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl仕入NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl仕入NmTo.Enabled = False
        Me.lbl仕入NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl仕入NmTo.Location = New System.Drawing.Point(524, 395)
        Me.lbl仕入NmTo.Name = "lbl仕入NmTo"
        Me.lbl仕入NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl仕入NmTo.TabIndex = 164
        Me.lbl仕入NmTo.Text = "test1"
        Me.lbl仕入NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl仕入NmTo.Visible = False
        '
        'lbl部門NmTo
        '
        Me.lbl部門NmTo.AutoEllipsis = True
        Me.lbl部門NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl部門NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl部門NmTo.Enabled = False
        Me.lbl部門NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl部門NmTo.Location = New System.Drawing.Point(524, 351)
        Me.lbl部門NmTo.Name = "lbl部門NmTo"
        Me.lbl部門NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl部門NmTo.TabIndex = 163
        Me.lbl部門NmTo.Text = "test1"
        Me.lbl部門NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl部門NmTo.Visible = False
        '
        'lbl分類NmTo
        '
        Me.lbl分類NmTo.AutoEllipsis = True
        Me.lbl分類NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl分類NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl分類NmTo.Enabled = False
        Me.lbl分類NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl分類NmTo.Location = New System.Drawing.Point(524, 298)
        Me.lbl分類NmTo.Name = "lbl分類NmTo"
        Me.lbl分類NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl分類NmTo.TabIndex = 162
        Me.lbl分類NmTo.Text = "test1"
        Me.lbl分類NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl分類NmTo.Visible = False
        '
        'lbl大分類NmTo
        '
        Me.lbl大分類NmTo.AutoEllipsis = True
        Me.lbl大分類NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl大分類NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl大分類NmTo.Enabled = False
        Me.lbl大分類NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl大分類NmTo.Location = New System.Drawing.Point(524, 253)
        Me.lbl大分類NmTo.Name = "lbl大分類NmTo"
        Me.lbl大分類NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl大分類NmTo.TabIndex = 161
        Me.lbl大分類NmTo.Text = "test1"
        Me.lbl大分類NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl大分類NmTo.Visible = False
        '
        'lbl店舗NmTo
        '
        Me.lbl店舗NmTo.AutoEllipsis = True
        Me.lbl店舗NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl店舗NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl店舗NmTo.Enabled = False
        Me.lbl店舗NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl店舗NmTo.Location = New System.Drawing.Point(524, 209)
        Me.lbl店舗NmTo.Name = "lbl店舗NmTo"
        Me.lbl店舗NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl店舗NmTo.TabIndex = 160
        Me.lbl店舗NmTo.Text = "test1"
        Me.lbl店舗NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗NmTo.Visible = False
        '
        'lbl時間NmTo
        '
        Me.lbl時間NmTo.AutoEllipsis = True
        Me.lbl時間NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl時間NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl時間NmTo.Enabled = False
        Me.lbl時間NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl時間NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl時間NmTo.Location = New System.Drawing.Point(524, 162)
        Me.lbl時間NmTo.Name = "lbl時間NmTo"
        Me.lbl時間NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl時間NmTo.TabIndex = 159
        Me.lbl時間NmTo.Text = "test1"
        Me.lbl時間NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl時間NmTo.Visible = False
        '
        'lbl日付NmTo
        '
        Me.lbl日付NmTo.AutoEllipsis = True
        Me.lbl日付NmTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl日付NmTo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付NmTo.Enabled = False
        Me.lbl日付NmTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付NmTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl日付NmTo.Location = New System.Drawing.Point(524, 121)
        Me.lbl日付NmTo.Name = "lbl日付NmTo"
        Me.lbl日付NmTo.Size = New System.Drawing.Size(202, 28)
        Me.lbl日付NmTo.TabIndex = 158
        Me.lbl日付NmTo.Text = "test1"
        Me.lbl日付NmTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl日付NmTo.Visible = False
        '
        'lbl日付Note
        '
        Me.lbl日付Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl日付Note.Enabled = False
        Me.lbl日付Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付Note.Location = New System.Drawing.Point(168, 121)
        Me.lbl日付Note.Name = "lbl日付Note"
        Me.lbl日付Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl日付Note.TabIndex = 168
        Me.lbl日付Note.Text = "note"
        Me.lbl日付Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl日付Note.Visible = False
        '
        'lbl時間Note
        '
        Me.lbl時間Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl時間Note.Enabled = False
        Me.lbl時間Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl時間Note.Location = New System.Drawing.Point(168, 163)
        Me.lbl時間Note.Name = "lbl時間Note"
        Me.lbl時間Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl時間Note.TabIndex = 169
        Me.lbl時間Note.Text = "note"
        Me.lbl時間Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl時間Note.Visible = False
        '
        'lbl店舗Note
        '
        Me.lbl店舗Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl店舗Note.Enabled = False
        Me.lbl店舗Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl店舗Note.Location = New System.Drawing.Point(168, 206)
        Me.lbl店舗Note.Name = "lbl店舗Note"
        Me.lbl店舗Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl店舗Note.TabIndex = 170
        Me.lbl店舗Note.Text = "note"
        Me.lbl店舗Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl店舗Note.Visible = False
        '
        'lbl大分類Note
        '
        Me.lbl大分類Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl大分類Note.Enabled = False
        Me.lbl大分類Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl大分類Note.Location = New System.Drawing.Point(168, 250)
        Me.lbl大分類Note.Name = "lbl大分類Note"
        Me.lbl大分類Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl大分類Note.TabIndex = 171
        Me.lbl大分類Note.Text = "note"
        Me.lbl大分類Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl大分類Note.Visible = False
        '
        'lbl分類Note
        '
        Me.lbl分類Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl分類Note.Enabled = False
        Me.lbl分類Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl分類Note.Location = New System.Drawing.Point(168, 298)
        Me.lbl分類Note.Name = "lbl分類Note"
        Me.lbl分類Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl分類Note.TabIndex = 172
        Me.lbl分類Note.Text = "note"
        Me.lbl分類Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl分類Note.Visible = False
        '
        'lbl部門Note
        '
        Me.lbl部門Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl部門Note.Enabled = False
        Me.lbl部門Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl部門Note.Location = New System.Drawing.Point(168, 351)
        Me.lbl部門Note.Name = "lbl部門Note"
        Me.lbl部門Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl部門Note.TabIndex = 173
        Me.lbl部門Note.Text = "note"
        Me.lbl部門Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl部門Note.Visible = False
        '
        'lbl仕入Note
        '
        Me.lbl仕入Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl仕入Note.Enabled = False
        Me.lbl仕入Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl仕入Note.Location = New System.Drawing.Point(168, 394)
        Me.lbl仕入Note.Name = "lbl仕入Note"
        Me.lbl仕入Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl仕入Note.TabIndex = 174
        Me.lbl仕入Note.Text = "note"
        Me.lbl仕入Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl仕入Note.Visible = False
        '
        'lblメーカーNote
        '
        Me.lblメーカーNote.BackColor = System.Drawing.Color.Transparent
        Me.lblメーカーNote.Enabled = False
        Me.lblメーカーNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblメーカーNote.Location = New System.Drawing.Point(168, 445)
        Me.lblメーカーNote.Name = "lblメーカーNote"
        Me.lblメーカーNote.Size = New System.Drawing.Size(730, 15)
        Me.lblメーカーNote.TabIndex = 175
        Me.lblメーカーNote.Text = "note"
        Me.lblメーカーNote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblメーカーNote.Visible = False
        '
        'lblクラスNote
        '
        Me.lblクラスNote.BackColor = System.Drawing.Color.Transparent
        Me.lblクラスNote.Enabled = False
        Me.lblクラスNote.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblクラスNote.Location = New System.Drawing.Point(168, 489)
        Me.lblクラスNote.Name = "lblクラスNote"
        Me.lblクラスNote.Size = New System.Drawing.Size(730, 15)
        Me.lblクラスNote.TabIndex = 176
        Me.lblクラスNote.Text = "note"
        Me.lblクラスNote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblクラスNote.Visible = False
        '
        'lbl商品Note
        '
        Me.lbl商品Note.BackColor = System.Drawing.Color.Transparent
        Me.lbl商品Note.Enabled = False
        Me.lbl商品Note.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl商品Note.Location = New System.Drawing.Point(168, 536)
        Me.lbl商品Note.Name = "lbl商品Note"
        Me.lbl商品Note.Size = New System.Drawing.Size(730, 15)
        Me.lbl商品Note.TabIndex = 177
        Me.lbl商品Note.Text = "note"
        Me.lbl商品Note.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl商品Note.Visible = False
        '
        'lbl伝票番号NmFrom
        '
        Me.lbl伝票番号NmFrom.AutoEllipsis = True
        Me.lbl伝票番号NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl伝票番号NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl伝票番号NmFrom.Enabled = False
        Me.lbl伝票番号NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl伝票番号NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl伝票番号NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl伝票番号NmFrom.Name = "lbl伝票番号NmFrom"
        Me.lbl伝票番号NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl伝票番号NmFrom.TabIndex = 187
        Me.lbl伝票番号NmFrom.Text = "test1"
        Me.lbl伝票番号NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl伝票番号NmFrom.Visible = False
        '
        'lbl振替区分NmFrom
        '
        Me.lbl振替区分NmFrom.AutoEllipsis = True
        Me.lbl振替区分NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl振替区分NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl振替区分NmFrom.Enabled = False
        Me.lbl振替区分NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl振替区分NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl振替区分NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl振替区分NmFrom.Name = "lbl振替区分NmFrom"
        Me.lbl振替区分NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl振替区分NmFrom.TabIndex = 186
        Me.lbl振替区分NmFrom.Text = "test1"
        Me.lbl振替区分NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl振替区分NmFrom.Visible = False
        '
        'lbl区分NmFrom
        '
        Me.lbl区分NmFrom.AutoEllipsis = True
        Me.lbl区分NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl区分NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl区分NmFrom.Enabled = False
        Me.lbl区分NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl区分NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl区分NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl区分NmFrom.Name = "lbl区分NmFrom"
        Me.lbl区分NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl区分NmFrom.TabIndex = 185
        Me.lbl区分NmFrom.Text = "test1"
        Me.lbl区分NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl区分NmFrom.Visible = False
        '
        'lbl端末番号NmFrom
        '
        Me.lbl端末番号NmFrom.AutoEllipsis = True
        Me.lbl端末番号NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl端末番号NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl端末番号NmFrom.Enabled = False
        Me.lbl端末番号NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl端末番号NmFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl端末番号NmFrom.Location = New System.Drawing.Point(203, 576)
        Me.lbl端末番号NmFrom.Name = "lbl端末番号NmFrom"
        Me.lbl端末番号NmFrom.Size = New System.Drawing.Size(202, 28)
        Me.lbl端末番号NmFrom.TabIndex = 184
        Me.lbl端末番号NmFrom.Text = "test1"
        Me.lbl端末番号NmFrom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl端末番号NmFrom.Visible = False
        '
        'lbl棚番号NmFrom
        '
        Me.lbl棚番号NmFrom.AutoEllipsis = True
        Me.lbl棚番号NmFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl棚番号NmFrom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl棚番号NmFrom.Enabled = False
        Me.lbl棚番号NmFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub
End Class
