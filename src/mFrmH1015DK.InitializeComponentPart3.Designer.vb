Partial Class mFrmH1015DK
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャはフォーム デザイナーで必要です。
    'フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TxtAPP10
        '
        Me.TxtAPP10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtAPP10.NnsDecimal = 0
        Me.TxtAPP10.NnsDefault = ""
        Me.TxtAPP10.NnsErrValue = False
        Me.TxtAPP10.NnsExitCheck = True
        Me.TxtAPP10.NnsFormat = ""
        Me.TxtAPP10.NnsMaxByte = 3
        Me.TxtAPP10.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtAPP10.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP10.NnsNextFocus = True
        Me.TxtAPP10.NnsOnlyChar = ""
        Me.TxtAPP10.NnsSelAll = True
        Me.TxtAPP10.Nnsﾏｲﾅｽ = False
        Me.TxtAPP10.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP10.TabIndex = 110
        Me.TxtAPP10.Tag = "2"
        Me.TxtAPP10.Text = "123"
        Me.TxtAPP10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM10
        '
        Me.lblYYYYMM10.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM10.Location = New System.Drawing.Point(60, 478)
        Me.lblYYYYMM10.Name = "lblYYYYMM10"
        Me.lblYYYYMM10.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM10.TabIndex = 109
        Me.lblYYYYMM10.Text = "店舗:"
        Me.lblYYYYMM10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU19
        '
        Me.TxtSYU19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU19.Location = New System.Drawing.Point(424, 449)
        Me.TxtSYU19.MaxLength = 1
        Me.TxtSYU19.Name = "TxtSYU19"
        Me.TxtSYU19.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtSYU19.NnsDecimal = 0
        Me.TxtSYU19.NnsDefault = ""
        Me.TxtSYU19.NnsErrValue = False
        Me.TxtSYU19.NnsExitCheck = True
        Me.TxtSYU19.NnsFormat = ""
        Me.TxtSYU19.NnsMaxByte = 1
        Me.TxtSYU19.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU19.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU19.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtSYU19.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU19.NnsNextFocus = True
        Me.TxtSYU19.NnsOnlyChar = ""
        Me.TxtSYU19.NnsSelAll = True
        Me.TxtSYU19.Nnsﾏｲﾅｽ = False
        Me.TxtSYU19.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU19.TabIndex = 105
        Me.TxtSYU19.Tag = "2"
        Me.TxtSYU19.Text = "1"
        Me.TxtSYU19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK19
        '
        Me.TxtKEK19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK19.Location = New System.Drawing.Point(474, 449)
        Me.TxtKEK19.MaxLength = 1
        Me.TxtKEK19.Name = "TxtKEK19"
        Me.TxtKEK19.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtKEK19.NnsDecimal = 0
        Me.TxtKEK19.NnsDefault = ""
        Me.TxtKEK19.NnsErrValue = False
        Me.TxtKEK19.NnsExitCheck = True
        Me.TxtKEK19.NnsFormat = ""
        Me.TxtKEK19.NnsMaxByte = 1
        Me.TxtKEK19.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK19.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK19.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtKEK19.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK19.NnsNextFocus = True
        Me.TxtKEK19.NnsOnlyChar = ""
        Me.TxtKEK19.NnsSelAll = True
        Me.TxtKEK19.Nnsﾏｲﾅｽ = False
        Me.TxtKEK19.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK19.TabIndex = 104
        Me.TxtKEK19.Tag = "2"
        Me.TxtKEK19.Text = "2"
        Me.TxtKEK19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP19
        '
        Me.TxtAPP19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP19.Location = New System.Drawing.Point(372, 449)
        Me.TxtAPP19.MaxLength = 3
        Me.TxtAPP19.Name = "TxtAPP19"
        Me.TxtAPP19.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtAPP19.NnsDecimal = 0
        Me.TxtAPP19.NnsDefault = ""
        Me.TxtAPP19.NnsErrValue = False
        Me.TxtAPP19.NnsExitCheck = True
        Me.TxtAPP19.NnsFormat = ""
        Me.TxtAPP19.NnsMaxByte = 3
        Me.TxtAPP19.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP19.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP19.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtAPP19.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP19.NnsNextFocus = True
        Me.TxtAPP19.NnsOnlyChar = ""
        Me.TxtAPP19.NnsSelAll = True
        Me.TxtAPP19.Nnsﾏｲﾅｽ = False
        Me.TxtAPP19.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP19.TabIndex = 103
        Me.TxtAPP19.Tag = "2"
        Me.TxtAPP19.Text = "123"
        Me.TxtAPP19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM19
        '
        Me.lblYYYYMM19.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM19.Location = New System.Drawing.Point(294, 449)
        Me.lblYYYYMM19.Name = "lblYYYYMM19"
        Me.lblYYYYMM19.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM19.TabIndex = 102
        Me.lblYYYYMM19.Text = "店舗:"
        Me.lblYYYYMM19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU09
        '
        Me.TxtSYU09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU09.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU09.Location = New System.Drawing.Point(188, 451)
        Me.TxtSYU09.MaxLength = 1
        Me.TxtSYU09.Name = "TxtSYU09"
        Me.TxtSYU09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtSYU09.NnsDecimal = 0
        Me.TxtSYU09.NnsDefault = ""
        Me.TxtSYU09.NnsErrValue = False
        Me.TxtSYU09.NnsExitCheck = True
        Me.TxtSYU09.NnsFormat = ""
        Me.TxtSYU09.NnsMaxByte = 1
        Me.TxtSYU09.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtSYU09.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU09.NnsNextFocus = True
        Me.TxtSYU09.NnsOnlyChar = ""
        Me.TxtSYU09.NnsSelAll = True
        Me.TxtSYU09.Nnsﾏｲﾅｽ = False
        Me.TxtSYU09.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU09.TabIndex = 101
        Me.TxtSYU09.Tag = "2"
        Me.TxtSYU09.Text = "1"
        Me.TxtSYU09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK09
        '
        Me.TxtKEK09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK09.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK09.Location = New System.Drawing.Point(238, 451)
        Me.TxtKEK09.MaxLength = 1
        Me.TxtKEK09.Name = "TxtKEK09"
        Me.TxtKEK09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtKEK09.NnsDecimal = 0
        Me.TxtKEK09.NnsDefault = ""
        Me.TxtKEK09.NnsErrValue = False
        Me.TxtKEK09.NnsExitCheck = True
        Me.TxtKEK09.NnsFormat = ""
        Me.TxtKEK09.NnsMaxByte = 1
        Me.TxtKEK09.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtKEK09.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK09.NnsNextFocus = True
        Me.TxtKEK09.NnsOnlyChar = ""
        Me.TxtKEK09.NnsSelAll = True
        Me.TxtKEK09.Nnsﾏｲﾅｽ = False
        Me.TxtKEK09.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK09.TabIndex = 100
        Me.TxtKEK09.Tag = "2"
        Me.TxtKEK09.Text = "2"
        Me.TxtKEK09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP09
        '
        Me.TxtAPP09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP09.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP09.Location = New System.Drawing.Point(136, 451)
        Me.TxtAPP09.MaxLength = 3
        Me.TxtAPP09.Name = "TxtAPP09"
        Me.TxtAPP09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtAPP09.NnsDecimal = 0
        Me.TxtAPP09.NnsDefault = ""
        Me.TxtAPP09.NnsErrValue = False
        Me.TxtAPP09.NnsExitCheck = True
        Me.TxtAPP09.NnsFormat = ""
        Me.TxtAPP09.NnsMaxByte = 3
        Me.TxtAPP09.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtAPP09.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP09.NnsNextFocus = True
        Me.TxtAPP09.NnsOnlyChar = ""
        Me.TxtAPP09.NnsSelAll = True
        Me.TxtAPP09.Nnsﾏｲﾅｽ = False
        Me.TxtAPP09.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP09.TabIndex = 99
        Me.TxtAPP09.Tag = "2"
        Me.TxtAPP09.Text = "123"
        Me.TxtAPP09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM09
        '
        Me.lblYYYYMM09.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM09.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM09.Location = New System.Drawing.Point(60, 451)
        Me.lblYYYYMM09.Name = "lblYYYYMM09"
        Me.lblYYYYMM09.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM09.TabIndex = 98
        Me.lblYYYYMM09.Text = "店舗:"
        Me.lblYYYYMM09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU18
        '
        Me.TxtSYU18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU18.Location = New System.Drawing.Point(424, 421)
        Me.TxtSYU18.MaxLength = 1
        Me.TxtSYU18.Name = "TxtSYU18"
        Me.TxtSYU18.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtSYU18.NnsDecimal = 0
        Me.TxtSYU18.NnsDefault = ""
        Me.TxtSYU18.NnsErrValue = False
        Me.TxtSYU18.NnsExitCheck = True
        Me.TxtSYU18.NnsFormat = ""
        Me.TxtSYU18.NnsMaxByte = 1
        Me.TxtSYU18.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU18.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU18.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtSYU18.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU18.NnsNextFocus = True
        Me.TxtSYU18.NnsOnlyChar = ""
        Me.TxtSYU18.NnsSelAll = True
        Me.TxtSYU18.Nnsﾏｲﾅｽ = False
        Me.TxtSYU18.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU18.TabIndex = 94
        Me.TxtSYU18.Tag = "2"
        Me.TxtSYU18.Text = "1"
        Me.TxtSYU18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK18
        '
        Me.TxtKEK18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK18.Location = New System.Drawing.Point(474, 421)
        Me.TxtKEK18.MaxLength = 1
        Me.TxtKEK18.Name = "TxtKEK18"
        Me.TxtKEK18.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtKEK18.NnsDecimal = 0
        Me.TxtKEK18.NnsDefault = ""
        Me.TxtKEK18.NnsErrValue = False
        Me.TxtKEK18.NnsExitCheck = True
        Me.TxtKEK18.NnsFormat = ""
        Me.TxtKEK18.NnsMaxByte = 1
        Me.TxtKEK18.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK18.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK18.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtKEK18.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK18.NnsNextFocus = True
        Me.TxtKEK18.NnsOnlyChar = ""
        Me.TxtKEK18.NnsSelAll = True
        Me.TxtKEK18.Nnsﾏｲﾅｽ = False
        Me.TxtKEK18.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK18.TabIndex = 93
        Me.TxtKEK18.Tag = "2"
        Me.TxtKEK18.Text = "2"
        Me.TxtKEK18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP18
        '
        Me.TxtAPP18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP18.Location = New System.Drawing.Point(372, 421)
        Me.TxtAPP18.MaxLength = 3
        Me.TxtAPP18.Name = "TxtAPP18"
        Me.TxtAPP18.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtAPP18.NnsDecimal = 0
        Me.TxtAPP18.NnsDefault = ""
        Me.TxtAPP18.NnsErrValue = False
        Me.TxtAPP18.NnsExitCheck = True
        Me.TxtAPP18.NnsFormat = ""
        Me.TxtAPP18.NnsMaxByte = 3
        Me.TxtAPP18.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP18.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP18.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtAPP18.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP18.NnsNextFocus = True
        Me.TxtAPP18.NnsOnlyChar = ""
        Me.TxtAPP18.NnsSelAll = True
        Me.TxtAPP18.Nnsﾏｲﾅｽ = False
        Me.TxtAPP18.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP18.TabIndex = 92
        Me.TxtAPP18.Tag = "2"
        Me.TxtAPP18.Text = "123"
        Me.TxtAPP18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM18
        '
        Me.lblYYYYMM18.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM18.Location = New System.Drawing.Point(294, 421)
        Me.lblYYYYMM18.Name = "lblYYYYMM18"
        Me.lblYYYYMM18.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM18.TabIndex = 91
        Me.lblYYYYMM18.Text = "店舗:"
        Me.lblYYYYMM18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU08
        '
        Me.TxtSYU08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU08.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU08.Location = New System.Drawing.Point(188, 423)
        Me.TxtSYU08.MaxLength = 1
        Me.TxtSYU08.Name = "TxtSYU08"
        Me.TxtSYU08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtSYU08.NnsDecimal = 0
        Me.TxtSYU08.NnsDefault = ""
        Me.TxtSYU08.NnsErrValue = False
        Me.TxtSYU08.NnsExitCheck = True
        Me.TxtSYU08.NnsFormat = ""
        Me.TxtSYU08.NnsMaxByte = 1
        Me.TxtSYU08.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtSYU08.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU08.NnsNextFocus = True
        Me.TxtSYU08.NnsOnlyChar = ""
        Me.TxtSYU08.NnsSelAll = True
        Me.TxtSYU08.Nnsﾏｲﾅｽ = False
        Me.TxtSYU08.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU08.TabIndex = 90
        Me.TxtSYU08.Tag = "2"
        Me.TxtSYU08.Text = "1"
        Me.TxtSYU08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK08
        '
        Me.TxtKEK08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK08.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK08.Location = New System.Drawing.Point(238, 423)
        Me.TxtKEK08.MaxLength = 1
        Me.TxtKEK08.Name = "TxtKEK08"
        Me.TxtKEK08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtKEK08.NnsDecimal = 0
        Me.TxtKEK08.NnsDefault = ""
        Me.TxtKEK08.NnsErrValue = False
        Me.TxtKEK08.NnsExitCheck = True
        Me.TxtKEK08.NnsFormat = ""
        Me.TxtKEK08.NnsMaxByte = 1
        Me.TxtKEK08.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtKEK08.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK08.NnsNextFocus = True
        Me.TxtKEK08.NnsOnlyChar = ""
        Me.TxtKEK08.NnsSelAll = True
        Me.TxtKEK08.Nnsﾏｲﾅｽ = False
        Me.TxtKEK08.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK08.TabIndex = 89
        Me.TxtKEK08.Tag = "2"
        Me.TxtKEK08.Text = "2"
        Me.TxtKEK08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP08
        '
        Me.TxtAPP08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP08.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP08.Location = New System.Drawing.Point(136, 423)
        Me.TxtAPP08.MaxLength = 3
        Me.TxtAPP08.Name = "TxtAPP08"
        Me.TxtAPP08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtAPP08.NnsDecimal = 0
        Me.TxtAPP08.NnsDefault = ""
        Me.TxtAPP08.NnsErrValue = False
        Me.TxtAPP08.NnsExitCheck = True
        Me.TxtAPP08.NnsFormat = ""
        Me.TxtAPP08.NnsMaxByte = 3
        Me.TxtAPP08.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtAPP08.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP08.NnsNextFocus = True
        Me.TxtAPP08.NnsOnlyChar = ""
        Me.TxtAPP08.NnsSelAll = True
        Me.TxtAPP08.Nnsﾏｲﾅｽ = False
        Me.TxtAPP08.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP08.TabIndex = 88
        Me.TxtAPP08.Tag = "2"
        Me.TxtAPP08.Text = "123"
        Me.TxtAPP08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM08
        '
        Me.lblYYYYMM08.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM08.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM08.Location = New System.Drawing.Point(60, 423)
        Me.lblYYYYMM08.Name = "lblYYYYMM08"
        Me.lblYYYYMM08.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM08.TabIndex = 87
        Me.lblYYYYMM08.Text = "店舗:"
        Me.lblYYYYMM08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU17
        '
        Me.TxtSYU17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU17.Location = New System.Drawing.Point(424, 394)
        Me.TxtSYU17.MaxLength = 1
        Me.TxtSYU17.Name = "TxtSYU17"
        Me.TxtSYU17.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtSYU17.NnsDecimal = 0
        Me.TxtSYU17.NnsDefault = ""
        Me.TxtSYU17.NnsErrValue = False
        Me.TxtSYU17.NnsExitCheck = True
        Me.TxtSYU17.NnsFormat = ""
        Me.TxtSYU17.NnsMaxByte = 1
        Me.TxtSYU17.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU17.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU17.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtSYU17.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU17.NnsNextFocus = True
        Me.TxtSYU17.NnsOnlyChar = ""
        Me.TxtSYU17.NnsSelAll = True
        Me.TxtSYU17.Nnsﾏｲﾅｽ = False
        Me.TxtSYU17.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU17.TabIndex = 83
        Me.TxtSYU17.Tag = "2"
        Me.TxtSYU17.Text = "1"
        Me.TxtSYU17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK17
        '
        Me.TxtKEK17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK17.Location = New System.Drawing.Point(474, 394)
        Me.TxtKEK17.MaxLength = 1
        Me.TxtKEK17.Name = "TxtKEK17"
        Me.TxtKEK17.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtKEK17.NnsDecimal = 0
        Me.TxtKEK17.NnsDefault = ""
        Me.TxtKEK17.NnsErrValue = False
        Me.TxtKEK17.NnsExitCheck = True
        Me.TxtKEK17.NnsFormat = ""
        Me.TxtKEK17.NnsMaxByte = 1
        Me.TxtKEK17.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK17.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK17.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtKEK17.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK17.NnsNextFocus = True
        Me.TxtKEK17.NnsOnlyChar = ""
        Me.TxtKEK17.NnsSelAll = True
        Me.TxtKEK17.Nnsﾏｲﾅｽ = False
        Me.TxtKEK17.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK17.TabIndex = 82
        Me.TxtKEK17.Tag = "2"
        Me.TxtKEK17.Text = "2"
        Me.TxtKEK17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP17
        '
        Me.TxtAPP17.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP17.Location = New System.Drawing.Point(372, 394)
        Me.TxtAPP17.MaxLength = 3
        Me.TxtAPP17.Name = "TxtAPP17"
        Me.TxtAPP17.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtAPP17.NnsDecimal = 0
        Me.TxtAPP17.NnsDefault = ""
        Me.TxtAPP17.NnsErrValue = False
        Me.TxtAPP17.NnsExitCheck = True
        Me.TxtAPP17.NnsFormat = ""
        Me.TxtAPP17.NnsMaxByte = 3
        Me.TxtAPP17.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP17.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP17.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtAPP17.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP17.NnsNextFocus = True
        Me.TxtAPP17.NnsOnlyChar = ""
        Me.TxtAPP17.NnsSelAll = True
        Me.TxtAPP17.Nnsﾏｲﾅｽ = False
        Me.TxtAPP17.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP17.TabIndex = 81
        Me.TxtAPP17.Tag = "2"
        Me.TxtAPP17.Text = "123"
        Me.TxtAPP17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM17
        '
        Me.lblYYYYMM17.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM17.Location = New System.Drawing.Point(294, 394)
        Me.lblYYYYMM17.Name = "lblYYYYMM17"
        Me.lblYYYYMM17.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM17.TabIndex = 80
        Me.lblYYYYMM17.Text = "店舗:"
        Me.lblYYYYMM17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU07
        '
        Me.TxtSYU07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU07.Location = New System.Drawing.Point(188, 396)
        Me.TxtSYU07.MaxLength = 1
        Me.TxtSYU07.Name = "TxtSYU07"
        Me.TxtSYU07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtSYU07.NnsDecimal = 0
        Me.TxtSYU07.NnsDefault = ""
        Me.TxtSYU07.NnsErrValue = False
        Me.TxtSYU07.NnsExitCheck = True
        Me.TxtSYU07.NnsFormat = ""
        Me.TxtSYU07.NnsMaxByte = 1
        Me.TxtSYU07.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtSYU07.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU07.NnsNextFocus = True
        Me.TxtSYU07.NnsOnlyChar = ""
        Me.TxtSYU07.NnsSelAll = True
        Me.TxtSYU07.Nnsﾏｲﾅｽ = False
        Me.TxtSYU07.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU07.TabIndex = 79
        Me.TxtSYU07.Tag = "2"
        Me.TxtSYU07.Text = "1"
        Me.TxtSYU07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK07
        '
        Me.TxtKEK07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK07.Location = New System.Drawing.Point(238, 396)
        Me.TxtKEK07.MaxLength = 1
        Me.TxtKEK07.Name = "TxtKEK07"
        Me.TxtKEK07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtKEK07.NnsDecimal = 0
        Me.TxtKEK07.NnsDefault = ""
        Me.TxtKEK07.NnsErrValue = False
        Me.TxtKEK07.NnsExitCheck = True
        Me.TxtKEK07.NnsFormat = ""
        Me.TxtKEK07.NnsMaxByte = 1
        Me.TxtKEK07.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtKEK07.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK07.NnsNextFocus = True
        Me.TxtKEK07.NnsOnlyChar = ""
        Me.TxtKEK07.NnsSelAll = True
        Me.TxtKEK07.Nnsﾏｲﾅｽ = False
        Me.TxtKEK07.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK07.TabIndex = 78
        Me.TxtKEK07.Tag = "2"
        Me.TxtKEK07.Text = "2"
        Me.TxtKEK07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP07
        '
        Me.TxtAPP07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP07.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP07.Location = New System.Drawing.Point(136, 396)
        Me.TxtAPP07.MaxLength = 3
        Me.TxtAPP07.Name = "TxtAPP07"
        Me.TxtAPP07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtAPP07.NnsDecimal = 0
        Me.TxtAPP07.NnsDefault = ""
        Me.TxtAPP07.NnsErrValue = False
        Me.TxtAPP07.NnsExitCheck = True
        Me.TxtAPP07.NnsFormat = ""
        Me.TxtAPP07.NnsMaxByte = 3
        Me.TxtAPP07.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtAPP07.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP07.NnsNextFocus = True
        Me.TxtAPP07.NnsOnlyChar = ""
        Me.TxtAPP07.NnsSelAll = True
        Me.TxtAPP07.Nnsﾏｲﾅｽ = False
        Me.TxtAPP07.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP07.TabIndex = 77
        Me.TxtAPP07.Tag = "2"
        Me.TxtAPP07.Text = "123"
        Me.TxtAPP07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM07
        '
        Me.lblYYYYMM07.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM07.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM07.Location = New System.Drawing.Point(60, 396)
        Me.lblYYYYMM07.Name = "lblYYYYMM07"
        Me.lblYYYYMM07.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM07.TabIndex = 76
        Me.lblYYYYMM07.Text = "店舗:"
        Me.lblYYYYMM07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU16
        '
        Me.TxtSYU16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU16.Location = New System.Drawing.Point(424, 363)
        Me.TxtSYU16.MaxLength = 1
        Me.TxtSYU16.Name = "TxtSYU16"
        Me.TxtSYU16.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtSYU16.NnsDecimal = 0
        Me.TxtSYU16.NnsDefault = ""
        Me.TxtSYU16.NnsErrValue = False
        Me.TxtSYU16.NnsExitCheck = True
        Me.TxtSYU16.NnsFormat = ""
        Me.TxtSYU16.NnsMaxByte = 1
        Me.TxtSYU16.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU16.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU16.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtSYU16.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU16.NnsNextFocus = True
        Me.TxtSYU16.NnsOnlyChar = ""
        Me.TxtSYU16.NnsSelAll = True
        Me.TxtSYU16.Nnsﾏｲﾅｽ = False
        Me.TxtSYU16.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU16.TabIndex = 71
        Me.TxtSYU16.Tag = "2"
        Me.TxtSYU16.Text = "1"
        Me.TxtSYU16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK16
        '
        Me.TxtKEK16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK16.Location = New System.Drawing.Point(474, 363)
        Me.TxtKEK16.MaxLength = 1
        Me.TxtKEK16.Name = "TxtKEK16"
        Me.TxtKEK16.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtKEK16.NnsDecimal = 0
        Me.TxtKEK16.NnsDefault = ""
        Me.TxtKEK16.NnsErrValue = False
        Me.TxtKEK16.NnsExitCheck = True
        Me.TxtKEK16.NnsFormat = ""
        Me.TxtKEK16.NnsMaxByte = 1
        Me.TxtKEK16.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK16.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK16.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtKEK16.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK16.NnsNextFocus = True
        Me.TxtKEK16.NnsOnlyChar = ""
        Me.TxtKEK16.NnsSelAll = True
        Me.TxtKEK16.Nnsﾏｲﾅｽ = False
        Me.TxtKEK16.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK16.TabIndex = 70
        Me.TxtKEK16.Tag = "2"
        Me.TxtKEK16.Text = "2"
        Me.TxtKEK16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP16
        '
        Me.TxtAPP16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP16.Location = New System.Drawing.Point(372, 363)
        Me.TxtAPP16.MaxLength = 3
        Me.TxtAPP16.Name = "TxtAPP16"
        Me.TxtAPP16.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtAPP16.NnsDecimal = 0
        Me.TxtAPP16.NnsDefault = ""
        Me.TxtAPP16.NnsErrValue = False
        Me.TxtAPP16.NnsExitCheck = True
        Me.TxtAPP16.NnsFormat = ""
        Me.TxtAPP16.NnsMaxByte = 3
        Me.TxtAPP16.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP16.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP16.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtAPP16.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP16.NnsNextFocus = True
        Me.TxtAPP16.NnsOnlyChar = ""
        Me.TxtAPP16.NnsSelAll = True
        Me.TxtAPP16.Nnsﾏｲﾅｽ = False
        Me.TxtAPP16.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP16.TabIndex = 69
        Me.TxtAPP16.Tag = "2"
        Me.TxtAPP16.Text = "123"
        Me.TxtAPP16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM16
        '
        Me.lblYYYYMM16.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM16.Location = New System.Drawing.Point(294, 363)
        Me.lblYYYYMM16.Name = "lblYYYYMM16"
        Me.lblYYYYMM16.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM16.TabIndex = 68
        Me.lblYYYYMM16.Text = "店舗:"
        Me.lblYYYYMM16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU06
        '
        Me.TxtSYU06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU06.Location = New System.Drawing.Point(188, 365)
        Me.TxtSYU06.MaxLength = 1
        Me.TxtSYU06.Name = "TxtSYU06"
        Me.TxtSYU06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.NUMERIC_ONLY
        Me.TxtSYU06.NnsDecimal = 0
        Me.TxtSYU06.NnsDefault = ""
        Me.TxtSYU06.NnsErrValue = False
        Me.TxtSYU06.NnsExitCheck = True
        Me.TxtSYU06.NnsFormat = ""
        Me.TxtSYU06.NnsMaxByte = 1
        Me.TxtSYU06.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.NORMAL
        Me.TxtSYU06.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU06.NnsNextFocus = True
        Me.TxtSYU06.NnsOnlyChar = ""
        Me.TxtSYU06.NnsSelAll = True
        Me.TxtSYU06.Nnsﾏｲﾅｽ = False
        Me.TxtSYU06.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU06.TabIndex = 67

    End Sub

End Class
