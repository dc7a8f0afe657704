Partial Class mFrmH1015DK
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'TxtSYU06
        '
        Me.TxtSYU06.Tag = "2"
        Me.TxtSYU06.Text = "1"
        Me.TxtSYU06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK06
        '
        Me.TxtKEK06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK06.Location = New System.Drawing.Point(238, 365)
        Me.TxtKEK06.MaxLength = 1
        Me.TxtKEK06.Name = "TxtKEK06"
        Me.TxtKEK06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtKEK06.NnsDecimal = 0
        Me.TxtKEK06.NnsDefault = ""
        Me.TxtKEK06.NnsErrValue = False
        Me.TxtKEK06.NnsExitCheck = True
        Me.TxtKEK06.NnsFormat = ""
        Me.TxtKEK06.NnsMaxByte = 1
        Me.TxtKEK06.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtKEK06.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK06.NnsNextFocus = True
        Me.TxtKEK06.NnsOnlyChar = ""
        Me.TxtKEK06.NnsSelAll = True
        Me.TxtKEK06.Nnsﾏｲﾅｽ = False
        Me.TxtKEK06.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK06.TabIndex = 66
        Me.TxtKEK06.Tag = "2"
        Me.TxtKEK06.Text = "2"
        Me.TxtKEK06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP06
        '
        Me.TxtAPP06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP06.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP06.Location = New System.Drawing.Point(136, 365)
        Me.TxtAPP06.MaxLength = 3
        Me.TxtAPP06.Name = "TxtAPP06"
        Me.TxtAPP06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtAPP06.NnsDecimal = 0
        Me.TxtAPP06.NnsDefault = ""
        Me.TxtAPP06.NnsErrValue = False
        Me.TxtAPP06.NnsExitCheck = True
        Me.TxtAPP06.NnsFormat = ""
        Me.TxtAPP06.NnsMaxByte = 3
        Me.TxtAPP06.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtAPP06.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP06.NnsNextFocus = True
        Me.TxtAPP06.NnsOnlyChar = ""
        Me.TxtAPP06.NnsSelAll = True
        Me.TxtAPP06.Nnsﾏｲﾅｽ = False
        Me.TxtAPP06.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP06.TabIndex = 65
        Me.TxtAPP06.Tag = "2"
        Me.TxtAPP06.Text = "123"
        Me.TxtAPP06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM06
        '
        Me.lblYYYYMM06.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM06.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM06.Location = New System.Drawing.Point(60, 365)
        Me.lblYYYYMM06.Name = "lblYYYYMM06"
        Me.lblYYYYMM06.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM06.TabIndex = 64
        Me.lblYYYYMM06.Text = "店舗:"
        Me.lblYYYYMM06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtKEK31
        '
        Me.TxtKEK31.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK31.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK31.Location = New System.Drawing.Point(944, 216)
        Me.TxtKEK31.MaxLength = 1
        Me.TxtKEK31.Name = "TxtKEK31"
        Me.TxtKEK31.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtKEK31.NnsDecimal = 0
        Me.TxtKEK31.NnsDefault = ""
        Me.TxtKEK31.NnsErrValue = False
        Me.TxtKEK31.NnsExitCheck = True
        Me.TxtKEK31.NnsFormat = ""
        Me.TxtKEK31.NnsMaxByte = 1
        Me.TxtKEK31.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK31.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK31.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtKEK31.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK31.NnsNextFocus = True
        Me.TxtKEK31.NnsOnlyChar = ""
        Me.TxtKEK31.NnsSelAll = True
        Me.TxtKEK31.Nnsﾏｲﾅｽ = False
        Me.TxtKEK31.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK31.TabIndex = 124
        Me.TxtKEK31.Tag = "2"
        Me.TxtKEK31.Text = "2"
        Me.TxtKEK31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSYU30
        '
        Me.TxtSYU30.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU30.Location = New System.Drawing.Point(656, 476)
        Me.TxtSYU30.MaxLength = 1
        Me.TxtSYU30.Name = "TxtSYU30"
        Me.TxtSYU30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtSYU30.NnsDecimal = 0
        Me.TxtSYU30.NnsDefault = ""
        Me.TxtSYU30.NnsErrValue = False
        Me.TxtSYU30.NnsExitCheck = True
        Me.TxtSYU30.NnsFormat = ""
        Me.TxtSYU30.NnsMaxByte = 1
        Me.TxtSYU30.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU30.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtSYU30.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU30.NnsNextFocus = True
        Me.TxtSYU30.NnsOnlyChar = ""
        Me.TxtSYU30.NnsSelAll = True
        Me.TxtSYU30.Nnsﾏｲﾅｽ = False
        Me.TxtSYU30.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU30.TabIndex = 164
        Me.TxtSYU30.Tag = "2"
        Me.TxtSYU30.Text = "1"
        Me.TxtSYU30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK30
        '
        Me.TxtKEK30.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK30.Location = New System.Drawing.Point(706, 476)
        Me.TxtKEK30.MaxLength = 1
        Me.TxtKEK30.Name = "TxtKEK30"
        Me.TxtKEK30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtKEK30.NnsDecimal = 0
        Me.TxtKEK30.NnsDefault = ""
        Me.TxtKEK30.NnsErrValue = False
        Me.TxtKEK30.NnsExitCheck = True
        Me.TxtKEK30.NnsFormat = ""
        Me.TxtKEK30.NnsMaxByte = 1
        Me.TxtKEK30.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK30.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtKEK30.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK30.NnsNextFocus = True
        Me.TxtKEK30.NnsOnlyChar = ""
        Me.TxtKEK30.NnsSelAll = True
        Me.TxtKEK30.Nnsﾏｲﾅｽ = False
        Me.TxtKEK30.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK30.TabIndex = 163
        Me.TxtKEK30.Tag = "2"
        Me.TxtKEK30.Text = "2"
        Me.TxtKEK30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP30
        '
        Me.TxtAPP30.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP30.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP30.Location = New System.Drawing.Point(604, 476)
        Me.TxtAPP30.MaxLength = 3
        Me.TxtAPP30.Name = "TxtAPP30"
        Me.TxtAPP30.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtAPP30.NnsDecimal = 0
        Me.TxtAPP30.NnsDefault = ""
        Me.TxtAPP30.NnsErrValue = False
        Me.TxtAPP30.NnsExitCheck = True
        Me.TxtAPP30.NnsFormat = ""
        Me.TxtAPP30.NnsMaxByte = 3
        Me.TxtAPP30.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP30.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP30.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtAPP30.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP30.NnsNextFocus = True
        Me.TxtAPP30.NnsOnlyChar = ""
        Me.TxtAPP30.NnsSelAll = True
        Me.TxtAPP30.Nnsﾏｲﾅｽ = False
        Me.TxtAPP30.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP30.TabIndex = 162
        Me.TxtAPP30.Tag = "2"
        Me.TxtAPP30.Text = "123"
        Me.TxtAPP30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM30
        '
        Me.lblYYYYMM30.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM30.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM30.Location = New System.Drawing.Point(532, 476)
        Me.lblYYYYMM30.Name = "lblYYYYMM30"
        Me.lblYYYYMM30.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM30.TabIndex = 161
        Me.lblYYYYMM30.Text = "店舗:"
        Me.lblYYYYMM30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU29
        '
        Me.TxtSYU29.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU29.Location = New System.Drawing.Point(656, 449)
        Me.TxtSYU29.MaxLength = 1
        Me.TxtSYU29.Name = "TxtSYU29"
        Me.TxtSYU29.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtSYU29.NnsDecimal = 0
        Me.TxtSYU29.NnsDefault = ""
        Me.TxtSYU29.NnsErrValue = False
        Me.TxtSYU29.NnsExitCheck = True
        Me.TxtSYU29.NnsFormat = ""
        Me.TxtSYU29.NnsMaxByte = 1
        Me.TxtSYU29.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU29.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU29.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtSYU29.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU29.NnsNextFocus = True
        Me.TxtSYU29.NnsOnlyChar = ""
        Me.TxtSYU29.NnsSelAll = True
        Me.TxtSYU29.Nnsﾏｲﾅｽ = False
        Me.TxtSYU29.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU29.TabIndex = 160
        Me.TxtSYU29.Tag = "2"
        Me.TxtSYU29.Text = "1"
        Me.TxtSYU29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK29
        '
        Me.TxtKEK29.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK29.Location = New System.Drawing.Point(706, 449)
        Me.TxtKEK29.MaxLength = 1
        Me.TxtKEK29.Name = "TxtKEK29"
        Me.TxtKEK29.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtKEK29.NnsDecimal = 0
        Me.TxtKEK29.NnsDefault = ""
        Me.TxtKEK29.NnsErrValue = False
        Me.TxtKEK29.NnsExitCheck = True
        Me.TxtKEK29.NnsFormat = ""
        Me.TxtKEK29.NnsMaxByte = 1
        Me.TxtKEK29.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK29.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK29.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtKEK29.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK29.NnsNextFocus = True
        Me.TxtKEK29.NnsOnlyChar = ""
        Me.TxtKEK29.NnsSelAll = True
        Me.TxtKEK29.Nnsﾏｲﾅｽ = False
        Me.TxtKEK29.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK29.TabIndex = 159
        Me.TxtKEK29.Tag = "2"
        Me.TxtKEK29.Text = "2"
        Me.TxtKEK29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP29
        '
        Me.TxtAPP29.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP29.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP29.Location = New System.Drawing.Point(604, 449)
        Me.TxtAPP29.MaxLength = 3
        Me.TxtAPP29.Name = "TxtAPP29"
        Me.TxtAPP29.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtAPP29.NnsDecimal = 0
        Me.TxtAPP29.NnsDefault = ""
        Me.TxtAPP29.NnsErrValue = False
        Me.TxtAPP29.NnsExitCheck = True
        Me.TxtAPP29.NnsFormat = ""
        Me.TxtAPP29.NnsMaxByte = 3
        Me.TxtAPP29.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP29.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP29.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtAPP29.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP29.NnsNextFocus = True
        Me.TxtAPP29.NnsOnlyChar = ""
        Me.TxtAPP29.NnsSelAll = True
        Me.TxtAPP29.Nnsﾏｲﾅｽ = False
        Me.TxtAPP29.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP29.TabIndex = 158
        Me.TxtAPP29.Tag = "2"
        Me.TxtAPP29.Text = "123"
        Me.TxtAPP29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM29
        '
        Me.lblYYYYMM29.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM29.Location = New System.Drawing.Point(532, 449)
        Me.lblYYYYMM29.Name = "lblYYYYMM29"
        Me.lblYYYYMM29.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM29.TabIndex = 157
        Me.lblYYYYMM29.Text = "店舗:"
        Me.lblYYYYMM29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU28
        '
        Me.TxtSYU28.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU28.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU28.Location = New System.Drawing.Point(656, 421)
        Me.TxtSYU28.MaxLength = 1
        Me.TxtSYU28.Name = "TxtSYU28"
        Me.TxtSYU28.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtSYU28.NnsDecimal = 0
        Me.TxtSYU28.NnsDefault = ""
        Me.TxtSYU28.NnsErrValue = False
        Me.TxtSYU28.NnsExitCheck = True
        Me.TxtSYU28.NnsFormat = ""
        Me.TxtSYU28.NnsMaxByte = 1
        Me.TxtSYU28.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU28.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU28.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtSYU28.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU28.NnsNextFocus = True
        Me.TxtSYU28.NnsOnlyChar = ""
        Me.TxtSYU28.NnsSelAll = True
        Me.TxtSYU28.Nnsﾏｲﾅｽ = False
        Me.TxtSYU28.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU28.TabIndex = 156
        Me.TxtSYU28.Tag = "2"
        Me.TxtSYU28.Text = "1"
        Me.TxtSYU28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK28
        '
        Me.TxtKEK28.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK28.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK28.Location = New System.Drawing.Point(706, 421)
        Me.TxtKEK28.MaxLength = 1
        Me.TxtKEK28.Name = "TxtKEK28"
        Me.TxtKEK28.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtKEK28.NnsDecimal = 0
        Me.TxtKEK28.NnsDefault = ""
        Me.TxtKEK28.NnsErrValue = False
        Me.TxtKEK28.NnsExitCheck = True
        Me.TxtKEK28.NnsFormat = ""
        Me.TxtKEK28.NnsMaxByte = 1
        Me.TxtKEK28.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK28.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK28.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtKEK28.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK28.NnsNextFocus = True
        Me.TxtKEK28.NnsOnlyChar = ""
        Me.TxtKEK28.NnsSelAll = True
        Me.TxtKEK28.Nnsﾏｲﾅｽ = False
        Me.TxtKEK28.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK28.TabIndex = 155
        Me.TxtKEK28.Tag = "2"
        Me.TxtKEK28.Text = "2"
        Me.TxtKEK28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP28
        '
        Me.TxtAPP28.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP28.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP28.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP28.Location = New System.Drawing.Point(604, 421)
        Me.TxtAPP28.MaxLength = 3
        Me.TxtAPP28.Name = "TxtAPP28"
        Me.TxtAPP28.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtAPP28.NnsDecimal = 0
        Me.TxtAPP28.NnsDefault = ""
        Me.TxtAPP28.NnsErrValue = False
        Me.TxtAPP28.NnsExitCheck = True
        Me.TxtAPP28.NnsFormat = ""
        Me.TxtAPP28.NnsMaxByte = 3
        Me.TxtAPP28.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP28.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP28.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtAPP28.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP28.NnsNextFocus = True
        Me.TxtAPP28.NnsOnlyChar = ""
        Me.TxtAPP28.NnsSelAll = True
        Me.TxtAPP28.Nnsﾏｲﾅｽ = False
        Me.TxtAPP28.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP28.TabIndex = 154
        Me.TxtAPP28.Tag = "2"
        Me.TxtAPP28.Text = "123"
        Me.TxtAPP28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM28
        '
        Me.lblYYYYMM28.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM28.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM28.Location = New System.Drawing.Point(532, 421)
        Me.lblYYYYMM28.Name = "lblYYYYMM28"
        Me.lblYYYYMM28.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM28.TabIndex = 153
        Me.lblYYYYMM28.Text = "店舗:"
        Me.lblYYYYMM28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU27
        '
        Me.TxtSYU27.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU27.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU27.Location = New System.Drawing.Point(656, 394)
        Me.TxtSYU27.MaxLength = 1
        Me.TxtSYU27.Name = "TxtSYU27"
        Me.TxtSYU27.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtSYU27.NnsDecimal = 0
        Me.TxtSYU27.NnsDefault = ""
        Me.TxtSYU27.NnsErrValue = False
        Me.TxtSYU27.NnsExitCheck = True
        Me.TxtSYU27.NnsFormat = ""
        Me.TxtSYU27.NnsMaxByte = 1
        Me.TxtSYU27.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU27.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU27.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtSYU27.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU27.NnsNextFocus = True
        Me.TxtSYU27.NnsOnlyChar = ""
        Me.TxtSYU27.NnsSelAll = True
        Me.TxtSYU27.Nnsﾏｲﾅｽ = False
        Me.TxtSYU27.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU27.TabIndex = 152
        Me.TxtSYU27.Tag = "2"
        Me.TxtSYU27.Text = "1"
        Me.TxtSYU27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK27
        '
        Me.TxtKEK27.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK27.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK27.Location = New System.Drawing.Point(706, 394)
        Me.TxtKEK27.MaxLength = 1
        Me.TxtKEK27.Name = "TxtKEK27"
        Me.TxtKEK27.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtKEK27.NnsDecimal = 0
        Me.TxtKEK27.NnsDefault = ""
        Me.TxtKEK27.NnsErrValue = False
        Me.TxtKEK27.NnsExitCheck = True
        Me.TxtKEK27.NnsFormat = ""
        Me.TxtKEK27.NnsMaxByte = 1
        Me.TxtKEK27.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK27.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK27.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtKEK27.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK27.NnsNextFocus = True
        Me.TxtKEK27.NnsOnlyChar = ""
        Me.TxtKEK27.NnsSelAll = True
        Me.TxtKEK27.Nnsﾏｲﾅｽ = False
        Me.TxtKEK27.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK27.TabIndex = 151
        Me.TxtKEK27.Tag = "2"
        Me.TxtKEK27.Text = "2"
        Me.TxtKEK27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP27
        '
        Me.TxtAPP27.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP27.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP27.Location = New System.Drawing.Point(604, 394)
        Me.TxtAPP27.MaxLength = 3
        Me.TxtAPP27.Name = "TxtAPP27"
        Me.TxtAPP27.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtAPP27.NnsDecimal = 0
        Me.TxtAPP27.NnsDefault = ""
        Me.TxtAPP27.NnsErrValue = False
        Me.TxtAPP27.NnsExitCheck = True
        Me.TxtAPP27.NnsFormat = ""
        Me.TxtAPP27.NnsMaxByte = 3
        Me.TxtAPP27.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP27.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP27.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtAPP27.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP27.NnsNextFocus = True
        Me.TxtAPP27.NnsOnlyChar = ""
        Me.TxtAPP27.NnsSelAll = True
        Me.TxtAPP27.Nnsﾏｲﾅｽ = False
        Me.TxtAPP27.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP27.TabIndex = 150
        Me.TxtAPP27.Tag = "2"
        Me.TxtAPP27.Text = "123"
        Me.TxtAPP27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM27
        '
        Me.lblYYYYMM27.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM27.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM27.Location = New System.Drawing.Point(532, 394)
        Me.lblYYYYMM27.Name = "lblYYYYMM27"
        Me.lblYYYYMM27.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM27.TabIndex = 149
        Me.lblYYYYMM27.Text = "店舗:"
        Me.lblYYYYMM27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU26
        '
        Me.TxtSYU26.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU26.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU26.Location = New System.Drawing.Point(656, 363)
        Me.TxtSYU26.MaxLength = 1
        Me.TxtSYU26.Name = "TxtSYU26"
        Me.TxtSYU26.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtSYU26.NnsDecimal = 0
        Me.TxtSYU26.NnsDefault = ""
        Me.TxtSYU26.NnsErrValue = False
        Me.TxtSYU26.NnsExitCheck = True
        Me.TxtSYU26.NnsFormat = ""
        Me.TxtSYU26.NnsMaxByte = 1
        Me.TxtSYU26.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU26.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU26.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtSYU26.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU26.NnsNextFocus = True
        Me.TxtSYU26.NnsOnlyChar = ""
        Me.TxtSYU26.NnsSelAll = True
        Me.TxtSYU26.Nnsﾏｲﾅｽ = False
        Me.TxtSYU26.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU26.TabIndex = 148
        Me.TxtSYU26.Tag = "2"
        Me.TxtSYU26.Text = "1"
        Me.TxtSYU26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK26
        '
        Me.TxtKEK26.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK26.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK26.Location = New System.Drawing.Point(706, 363)
        Me.TxtKEK26.MaxLength = 1
        Me.TxtKEK26.Name = "TxtKEK26"
        Me.TxtKEK26.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtKEK26.NnsDecimal = 0
        Me.TxtKEK26.NnsDefault = ""
        Me.TxtKEK26.NnsErrValue = False
        Me.TxtKEK26.NnsExitCheck = True
        Me.TxtKEK26.NnsFormat = ""
        Me.TxtKEK26.NnsMaxByte = 1
        Me.TxtKEK26.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK26.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK26.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtKEK26.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK26.NnsNextFocus = True
        Me.TxtKEK26.NnsOnlyChar = ""
        Me.TxtKEK26.NnsSelAll = True
        Me.TxtKEK26.Nnsﾏｲﾅｽ = False
        Me.TxtKEK26.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK26.TabIndex = 147
        Me.TxtKEK26.Tag = "2"
        Me.TxtKEK26.Text = "2"
        Me.TxtKEK26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP26
        '
        Me.TxtAPP26.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP26.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP26.Location = New System.Drawing.Point(604, 363)
        Me.TxtAPP26.MaxLength = 3
        Me.TxtAPP26.Name = "TxtAPP26"
        Me.TxtAPP26.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtAPP26.NnsDecimal = 0
        Me.TxtAPP26.NnsDefault = ""
        Me.TxtAPP26.NnsErrValue = False
        Me.TxtAPP26.NnsExitCheck = True
        Me.TxtAPP26.NnsFormat = ""
        Me.TxtAPP26.NnsMaxByte = 3
        Me.TxtAPP26.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP26.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP26.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtAPP26.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP26.NnsNextFocus = True
        Me.TxtAPP26.NnsOnlyChar = ""
        Me.TxtAPP26.NnsSelAll = True
        Me.TxtAPP26.Nnsﾏｲﾅｽ = False
        Me.TxtAPP26.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP26.TabIndex = 146
        Me.TxtAPP26.Tag = "2"
        Me.TxtAPP26.Text = "123"
        Me.TxtAPP26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM26
        '
        Me.lblYYYYMM26.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM26.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM26.Location = New System.Drawing.Point(532, 363)
        Me.lblYYYYMM26.Name = "lblYYYYMM26"
        Me.lblYYYYMM26.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM26.TabIndex = 145
        Me.lblYYYYMM26.Text = "店舗:"
        Me.lblYYYYMM26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU25
        '
        Me.TxtSYU25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU25.Location = New System.Drawing.Point(656, 331)
        Me.TxtSYU25.MaxLength = 1
        Me.TxtSYU25.Name = "TxtSYU25"
        Me.TxtSYU25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtSYU25.NnsDecimal = 0
        Me.TxtSYU25.NnsDefault = ""
        Me.TxtSYU25.NnsErrValue = False
        Me.TxtSYU25.NnsExitCheck = True
        Me.TxtSYU25.NnsFormat = ""
        Me.TxtSYU25.NnsMaxByte = 1
        Me.TxtSYU25.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU25.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtSYU25.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU25.NnsNextFocus = True
        Me.TxtSYU25.NnsOnlyChar = ""
        Me.TxtSYU25.NnsSelAll = True
        Me.TxtSYU25.Nnsﾏｲﾅｽ = False
        Me.TxtSYU25.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU25.TabIndex = 144
        Me.TxtSYU25.Tag = "2"
        Me.TxtSYU25.Text = "1"
        Me.TxtSYU25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK25
        '
        Me.TxtKEK25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK25.Location = New System.Drawing.Point(706, 331)
        Me.TxtKEK25.MaxLength = 1
        Me.TxtKEK25.Name = "TxtKEK25"
        Me.TxtKEK25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtKEK25.NnsDecimal = 0
        Me.TxtKEK25.NnsDefault = ""
        Me.TxtKEK25.NnsErrValue = False
        Me.TxtKEK25.NnsExitCheck = True
        Me.TxtKEK25.NnsFormat = ""
        Me.TxtKEK25.NnsMaxByte = 1
        Me.TxtKEK25.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK25.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtKEK25.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK25.NnsNextFocus = True
        Me.TxtKEK25.NnsOnlyChar = ""
        Me.TxtKEK25.NnsSelAll = True
        Me.TxtKEK25.Nnsﾏｲﾅｽ = False
        Me.TxtKEK25.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK25.TabIndex = 143
        Me.TxtKEK25.Tag = "2"
        Me.TxtKEK25.Text = "2"
        Me.TxtKEK25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP25
        '
        Me.TxtAPP25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP25.Location = New System.Drawing.Point(604, 331)
        Me.TxtAPP25.MaxLength = 3
        Me.TxtAPP25.Name = "TxtAPP25"
        Me.TxtAPP25.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtAPP25.NnsDecimal = 0
        Me.TxtAPP25.NnsDefault = ""
        Me.TxtAPP25.NnsErrValue = False
        Me.TxtAPP25.NnsExitCheck = True
        Me.TxtAPP25.NnsFormat = ""
        Me.TxtAPP25.NnsMaxByte = 3
        Me.TxtAPP25.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP25.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP25.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtAPP25.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP25.NnsNextFocus = True
        Me.TxtAPP25.NnsOnlyChar = ""
        Me.TxtAPP25.NnsSelAll = True
        Me.TxtAPP25.Nnsﾏｲﾅｽ = False
        Me.TxtAPP25.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP25.TabIndex = 142
        Me.TxtAPP25.Tag = "2"
        Me.TxtAPP25.Text = "123"
        Me.TxtAPP25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM25
        '
        Me.lblYYYYMM25.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM25.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM25.Location = New System.Drawing.Point(532, 331)
        Me.lblYYYYMM25.Name = "lblYYYYMM25"
        Me.lblYYYYMM25.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM25.TabIndex = 141
        Me.lblYYYYMM25.Text = "店舗:"
        Me.lblYYYYMM25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU24
        '
        Me.TxtSYU24.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU24.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU24.Location = New System.Drawing.Point(656, 304)
        Me.TxtSYU24.MaxLength = 1
        Me.TxtSYU24.Name = "TxtSYU24"
        Me.TxtSYU24.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtSYU24.NnsDecimal = 0
        Me.TxtSYU24.NnsDefault = ""
        Me.TxtSYU24.NnsErrValue = False
        Me.TxtSYU24.NnsExitCheck = True
        Me.TxtSYU24.NnsFormat = ""
        Me.TxtSYU24.NnsMaxByte = 1
        Me.TxtSYU24.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU24.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtSYU24.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU24.NnsNextFocus = True
        Me.TxtSYU24.NnsOnlyChar = ""
        Me.TxtSYU24.NnsSelAll = True
        Me.TxtSYU24.Nnsﾏｲﾅｽ = False
        Me.TxtSYU24.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU24.TabIndex = 140
        Me.TxtSYU24.Tag = "2"
        Me.TxtSYU24.Text = "1"
        Me.TxtSYU24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK24
        '
        Me.TxtKEK24.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK24.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK24.Location = New System.Drawing.Point(706, 304)
        Me.TxtKEK24.MaxLength = 1
        Me.TxtKEK24.Name = "TxtKEK24"
        Me.TxtKEK24.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角
        Me.TxtKEK24.NnsDecimal = 0
        Me.TxtKEK24.NnsDefault = ""
        Me.TxtKEK24.NnsErrValue = False
        Me.TxtKEK24.NnsExitCheck = True
        Me.TxtKEK24.NnsFormat = ""
        Me.TxtKEK24.NnsMaxByte = 1
        Me.TxtKEK24.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK24.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.半角数字
        Me.TxtKEK24.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK24.NnsNextFocus = True
        Me.TxtKEK24.NnsOnlyChar = ""
        Me.TxtKEK24.NnsSelAll = True
        Me.TxtKEK24.Nnsﾏｲﾅｽ = False
    End Sub

End Class
