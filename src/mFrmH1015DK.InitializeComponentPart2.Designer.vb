Partial Public Class mFrmH1015DK
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。   
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TxtKEK13.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK13.TabIndex = 33
        Me.TxtKEK13.Tag = "2"
        Me.TxtKEK13.Text = "2"
        Me.TxtKEK13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP13
        '
        Me.TxtAPP13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP13.Location = New System.Drawing.Point(372, 276)
        Me.TxtAPP13.MaxLength = 3
        Me.TxtAPP13.Name = "TxtAPP13"
        Me.TxtAPP13.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtAPP13.NnsDecimal = 0
        Me.TxtAPP13.NnsDefault = ""
        Me.TxtAPP13.NnsErrValue = False
        Me.TxtAPP13.NnsExitCheck = True
        Me.TxtAPP13.NnsFormat = ""
        Me.TxtAPP13.NnsMaxByte = 3
        Me.TxtAPP13.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP13.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP13.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtAPP13.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP13.NnsNextFocus = True
        Me.TxtAPP13.NnsOnlyChar = ""
        Me.TxtAPP13.NnsSelAll = True
        Me.TxtAPP13.Nnsﾏｲﾅｽ = False
        Me.TxtAPP13.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP13.TabIndex = 32
        Me.TxtAPP13.Tag = "2"
        Me.TxtAPP13.Text = "123"
        Me.TxtAPP13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM13
        '
        Me.lblYYYYMM13.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM13.Location = New System.Drawing.Point(294, 276)
        Me.lblYYYYMM13.Name = "lblYYYYMM13"
        Me.lblYYYYMM13.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM13.TabIndex = 31
        Me.lblYYYYMM13.Text = "店舗:"
        Me.lblYYYYMM13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU03
        '
        Me.TxtSYU03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU03.Location = New System.Drawing.Point(188, 278)
        Me.TxtSYU03.MaxLength = 1
        Me.TxtSYU03.Name = "TxtSYU03"
        Me.TxtSYU03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtSYU03.NnsDecimal = 0
        Me.TxtSYU03.NnsDefault = ""
        Me.TxtSYU03.NnsErrValue = False
        Me.TxtSYU03.NnsExitCheck = True
        Me.TxtSYU03.NnsFormat = ""
        Me.TxtSYU03.NnsMaxByte = 1
        Me.TxtSYU03.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtSYU03.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU03.NnsNextFocus = True
        Me.TxtSYU03.NnsOnlyChar = ""
        Me.TxtSYU03.NnsSelAll = True
        Me.TxtSYU03.Nnsﾏｲﾅｽ = False
        Me.TxtSYU03.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU03.TabIndex = 30
        Me.TxtSYU03.Tag = "2"
        Me.TxtSYU03.Text = "1"
        Me.TxtSYU03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK03
        '
        Me.TxtKEK03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK03.Location = New System.Drawing.Point(238, 278)
        Me.TxtKEK03.MaxLength = 1
        Me.TxtKEK03.Name = "TxtKEK03"
        Me.TxtKEK03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtKEK03.NnsDecimal = 0
        Me.TxtKEK03.NnsDefault = ""
        Me.TxtKEK03.NnsErrValue = False
        Me.TxtKEK03.NnsExitCheck = True
        Me.TxtKEK03.NnsFormat = ""
        Me.TxtKEK03.NnsMaxByte = 1
        Me.TxtKEK03.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtKEK03.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK03.NnsNextFocus = True
        Me.TxtKEK03.NnsOnlyChar = ""
        Me.TxtKEK03.NnsSelAll = True
        Me.TxtKEK03.Nnsﾏｲﾅｽ = False
        Me.TxtKEK03.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK03.TabIndex = 29
        Me.TxtKEK03.Tag = "2"
        Me.TxtKEK03.Text = "2"
        Me.TxtKEK03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP03
        '
        Me.TxtAPP03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP03.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP03.Location = New System.Drawing.Point(136, 278)
        Me.TxtAPP03.MaxLength = 3
        Me.TxtAPP03.Name = "TxtAPP03"
        Me.TxtAPP03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtAPP03.NnsDecimal = 0
        Me.TxtAPP03.NnsDefault = ""
        Me.TxtAPP03.NnsErrValue = False
        Me.TxtAPP03.NnsExitCheck = True
        Me.TxtAPP03.NnsFormat = ""
        Me.TxtAPP03.NnsMaxByte = 3
        Me.TxtAPP03.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtAPP03.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP03.NnsNextFocus = True
        Me.TxtAPP03.NnsOnlyChar = ""
        Me.TxtAPP03.NnsSelAll = True
        Me.TxtAPP03.Nnsﾏｲﾅｽ = False
        Me.TxtAPP03.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP03.TabIndex = 28
        Me.TxtAPP03.Tag = "2"
        Me.TxtAPP03.Text = "123"
        Me.TxtAPP03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM03
        '
        Me.lblYYYYMM03.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM03.Location = New System.Drawing.Point(60, 278)
        Me.lblYYYYMM03.Name = "lblYYYYMM03"
        Me.lblYYYYMM03.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM03.TabIndex = 27
        Me.lblYYYYMM03.Text = "店舗:"
        Me.lblYYYYMM03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU14
        '
        Me.TxtSYU14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU14.Location = New System.Drawing.Point(424, 304)
        Me.TxtSYU14.MaxLength = 1
        Me.TxtSYU14.Name = "TxtSYU14"
        Me.TxtSYU14.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtSYU14.NnsDecimal = 0
        Me.TxtSYU14.NnsDefault = ""
        Me.TxtSYU14.NnsErrValue = False
        Me.TxtSYU14.NnsExitCheck = True
        Me.TxtSYU14.NnsFormat = ""
        Me.TxtSYU14.NnsMaxByte = 1
        Me.TxtSYU14.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU14.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU14.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtSYU14.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU14.NnsNextFocus = True
        Me.TxtSYU14.NnsOnlyChar = ""
        Me.TxtSYU14.NnsSelAll = True
        Me.TxtSYU14.Nnsﾏｲﾅｽ = False
        Me.TxtSYU14.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU14.TabIndex = 45
        Me.TxtSYU14.Tag = "2"
        Me.TxtSYU14.Text = "1"
        Me.TxtSYU14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK14
        '
        Me.TxtKEK14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK14.Location = New System.Drawing.Point(474, 304)
        Me.TxtKEK14.MaxLength = 1
        Me.TxtKEK14.Name = "TxtKEK14"
        Me.TxtKEK14.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtKEK14.NnsDecimal = 0
        Me.TxtKEK14.NnsDefault = ""
        Me.TxtKEK14.NnsErrValue = False
        Me.TxtKEK14.NnsExitCheck = True
        Me.TxtKEK14.NnsFormat = ""
        Me.TxtKEK14.NnsMaxByte = 1
        Me.TxtKEK14.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK14.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK14.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtKEK14.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK14.NnsNextFocus = True
        Me.TxtKEK14.NnsOnlyChar = ""
        Me.TxtKEK14.NnsSelAll = True
        Me.TxtKEK14.Nnsﾏｲﾅｽ = False
        Me.TxtKEK14.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK14.TabIndex = 44
        Me.TxtKEK14.Tag = "2"
        Me.TxtKEK14.Text = "2"
        Me.TxtKEK14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP14
        '
        Me.TxtAPP14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP14.Location = New System.Drawing.Point(372, 304)
        Me.TxtAPP14.MaxLength = 3
        Me.TxtAPP14.Name = "TxtAPP14"
        Me.TxtAPP14.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtAPP14.NnsDecimal = 0
        Me.TxtAPP14.NnsDefault = ""
        Me.TxtAPP14.NnsErrValue = False
        Me.TxtAPP14.NnsExitCheck = True
        Me.TxtAPP14.NnsFormat = ""
        Me.TxtAPP14.NnsMaxByte = 3
        Me.TxtAPP14.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP14.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP14.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtAPP14.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP14.NnsNextFocus = True
        Me.TxtAPP14.NnsOnlyChar = ""
        Me.TxtAPP14.NnsSelAll = True
        Me.TxtAPP14.Nnsﾏｲﾅｽ = False
        Me.TxtAPP14.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP14.TabIndex = 43
        Me.TxtAPP14.Tag = "2"
        Me.TxtAPP14.Text = "123"
        Me.TxtAPP14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM14
        '
        Me.lblYYYYMM14.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM14.Location = New System.Drawing.Point(294, 304)
        Me.lblYYYYMM14.Name = "lblYYYYMM14"
        Me.lblYYYYMM14.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM14.TabIndex = 42
        Me.lblYYYYMM14.Text = "店舗:"
        Me.lblYYYYMM14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU04
        '
        Me.TxtSYU04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU04.Location = New System.Drawing.Point(188, 306)
        Me.TxtSYU04.MaxLength = 1
        Me.TxtSYU04.Name = "TxtSYU04"
        Me.TxtSYU04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtSYU04.NnsDecimal = 0
        Me.TxtSYU04.NnsDefault = ""
        Me.TxtSYU04.NnsErrValue = False
        Me.TxtSYU04.NnsExitCheck = True
        Me.TxtSYU04.NnsFormat = ""
        Me.TxtSYU04.NnsMaxByte = 1
        Me.TxtSYU04.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtSYU04.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU04.NnsNextFocus = True
        Me.TxtSYU04.NnsOnlyChar = ""
        Me.TxtSYU04.NnsSelAll = True
        Me.TxtSYU04.Nnsﾏｲﾅｽ = False
        Me.TxtSYU04.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU04.TabIndex = 41
        Me.TxtSYU04.Tag = "2"
        Me.TxtSYU04.Text = "1"
        Me.TxtSYU04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK04
        '
        Me.TxtKEK04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK04.Location = New System.Drawing.Point(238, 306)
        Me.TxtKEK04.MaxLength = 1
        Me.TxtKEK04.Name = "TxtKEK04"
        Me.TxtKEK04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtKEK04.NnsDecimal = 0
        Me.TxtKEK04.NnsDefault = ""
        Me.TxtKEK04.NnsErrValue = False
        Me.TxtKEK04.NnsExitCheck = True
        Me.TxtKEK04.NnsFormat = ""
        Me.TxtKEK04.NnsMaxByte = 1
        Me.TxtKEK04.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtKEK04.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK04.NnsNextFocus = True
        Me.TxtKEK04.NnsOnlyChar = ""
        Me.TxtKEK04.NnsSelAll = True
        Me.TxtKEK04.Nnsﾏｲﾅｽ = False
        Me.TxtKEK04.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK04.TabIndex = 40
        Me.TxtKEK04.Tag = "2"
        Me.TxtKEK04.Text = "2"
        Me.TxtKEK04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP04
        '
        Me.TxtAPP04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP04.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP04.Location = New System.Drawing.Point(136, 306)
        Me.TxtAPP04.MaxLength = 3
        Me.TxtAPP04.Name = "TxtAPP04"
        Me.TxtAPP04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtAPP04.NnsDecimal = 0
        Me.TxtAPP04.NnsDefault = ""
        Me.TxtAPP04.NnsErrValue = False
        Me.TxtAPP04.NnsExitCheck = True
        Me.TxtAPP04.NnsFormat = ""
        Me.TxtAPP04.NnsMaxByte = 3
        Me.TxtAPP04.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtAPP04.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP04.NnsNextFocus = True
        Me.TxtAPP04.NnsOnlyChar = ""
        Me.TxtAPP04.NnsSelAll = True
        Me.TxtAPP04.Nnsﾏｲﾅｽ = False
        Me.TxtAPP04.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP04.TabIndex = 39
        Me.TxtAPP04.Tag = "2"
        Me.TxtAPP04.Text = "123"
        Me.TxtAPP04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM04
        '
        Me.lblYYYYMM04.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM04.Location = New System.Drawing.Point(60, 306)
        Me.lblYYYYMM04.Name = "lblYYYYMM04"
        Me.lblYYYYMM04.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM04.TabIndex = 38
        Me.lblYYYYMM04.Text = "店舗:"
        Me.lblYYYYMM04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU15
        '
        Me.TxtSYU15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU15.Location = New System.Drawing.Point(424, 331)
        Me.TxtSYU15.MaxLength = 1
        Me.TxtSYU15.Name = "TxtSYU15"
        Me.TxtSYU15.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtSYU15.NnsDecimal = 0
        Me.TxtSYU15.NnsDefault = ""
        Me.TxtSYU15.NnsErrValue = False
        Me.TxtSYU15.NnsExitCheck = True
        Me.TxtSYU15.NnsFormat = ""
        Me.TxtSYU15.NnsMaxByte = 1
        Me.TxtSYU15.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU15.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU15.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtSYU15.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU15.NnsNextFocus = True
        Me.TxtSYU15.NnsOnlyChar = ""
        Me.TxtSYU15.NnsSelAll = True
        Me.TxtSYU15.Nnsﾏｲﾅｽ = False
        Me.TxtSYU15.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU15.TabIndex = 56
        Me.TxtSYU15.Tag = "2"
        Me.TxtSYU15.Text = "1"
        Me.TxtSYU15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK15
        '
        Me.TxtKEK15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK15.Location = New System.Drawing.Point(474, 331)
        Me.TxtKEK15.MaxLength = 1
        Me.TxtKEK15.Name = "TxtKEK15"
        Me.TxtKEK15.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtKEK15.NnsDecimal = 0
        Me.TxtKEK15.NnsDefault = ""
        Me.TxtKEK15.NnsErrValue = False
        Me.TxtKEK15.NnsExitCheck = True
        Me.TxtKEK15.NnsFormat = ""
        Me.TxtKEK15.NnsMaxByte = 1
        Me.TxtKEK15.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK15.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK15.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtKEK15.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK15.NnsNextFocus = True
        Me.TxtKEK15.NnsOnlyChar = ""
        Me.TxtKEK15.NnsSelAll = True
        Me.TxtKEK15.Nnsﾏｲﾅｽ = False
        Me.TxtKEK15.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK15.TabIndex = 55
        Me.TxtKEK15.Tag = "2"
        Me.TxtKEK15.Text = "2"
        Me.TxtKEK15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP15
        '
        Me.TxtAPP15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP15.Location = New System.Drawing.Point(372, 331)
        Me.TxtAPP15.MaxLength = 3
        Me.TxtAPP15.Name = "TxtAPP15"
        Me.TxtAPP15.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtAPP15.NnsDecimal = 0
        Me.TxtAPP15.NnsDefault = ""
        Me.TxtAPP15.NnsErrValue = False
        Me.TxtAPP15.NnsExitCheck = True
        Me.TxtAPP15.NnsFormat = ""
        Me.TxtAPP15.NnsMaxByte = 3
        Me.TxtAPP15.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP15.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP15.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtAPP15.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP15.NnsNextFocus = True
        Me.TxtAPP15.NnsOnlyChar = ""
        Me.TxtAPP15.NnsSelAll = True
        Me.TxtAPP15.Nnsﾏｲﾅｽ = False
        Me.TxtAPP15.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP15.TabIndex = 54
        Me.TxtAPP15.Tag = "2"
        Me.TxtAPP15.Text = "123"
        Me.TxtAPP15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM15
        '
        Me.lblYYYYMM15.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM15.Location = New System.Drawing.Point(294, 331)
        Me.lblYYYYMM15.Name = "lblYYYYMM15"
        Me.lblYYYYMM15.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM15.TabIndex = 53
        Me.lblYYYYMM15.Text = "店舗:"
        Me.lblYYYYMM15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU05
        '
        Me.TxtSYU05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU05.Location = New System.Drawing.Point(188, 333)
        Me.TxtSYU05.MaxLength = 1
        Me.TxtSYU05.Name = "TxtSYU05"
        Me.TxtSYU05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtSYU05.NnsDecimal = 0
        Me.TxtSYU05.NnsDefault = ""
        Me.TxtSYU05.NnsErrValue = False
        Me.TxtSYU05.NnsExitCheck = True
        Me.TxtSYU05.NnsFormat = ""
        Me.TxtSYU05.NnsMaxByte = 1
        Me.TxtSYU05.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtSYU05.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU05.NnsNextFocus = True
        Me.TxtSYU05.NnsOnlyChar = ""
        Me.TxtSYU05.NnsSelAll = True
        Me.TxtSYU05.Nnsﾏｲﾅｽ = False
        Me.TxtSYU05.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU05.TabIndex = 52
        Me.TxtSYU05.Tag = "2"
        Me.TxtSYU05.Text = "1"
        Me.TxtSYU05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK05
        '
        Me.TxtKEK05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK05.Location = New System.Drawing.Point(238, 333)
        Me.TxtKEK05.MaxLength = 1
        Me.TxtKEK05.Name = "TxtKEK05"
        Me.TxtKEK05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtKEK05.NnsDecimal = 0
        Me.TxtKEK05.NnsDefault = ""
        Me.TxtKEK05.NnsErrValue = False
        Me.TxtKEK05.NnsExitCheck = True
        Me.TxtKEK05.NnsFormat = ""
        Me.TxtKEK05.NnsMaxByte = 1
        Me.TxtKEK05.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtKEK05.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK05.NnsNextFocus = True
        Me.TxtKEK05.NnsOnlyChar = ""
        Me.TxtKEK05.NnsSelAll = True
        Me.TxtKEK05.Nnsﾏｲﾅｽ = False
        Me.TxtKEK05.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK05.TabIndex = 51
        Me.TxtKEK05.Tag = "2"
        Me.TxtKEK05.Text = "2"
        Me.TxtKEK05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP05
        '
        Me.TxtAPP05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP05.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP05.Location = New System.Drawing.Point(136, 333)
        Me.TxtAPP05.MaxLength = 3
        Me.TxtAPP05.Name = "TxtAPP05"
        Me.TxtAPP05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtAPP05.NnsDecimal = 0
        Me.TxtAPP05.NnsDefault = ""
        Me.TxtAPP05.NnsErrValue = False
        Me.TxtAPP05.NnsExitCheck = True
        Me.TxtAPP05.NnsFormat = ""
        Me.TxtAPP05.NnsMaxByte = 3
        Me.TxtAPP05.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtAPP05.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP05.NnsNextFocus = True
        Me.TxtAPP05.NnsOnlyChar = ""
        Me.TxtAPP05.NnsSelAll = True
        Me.TxtAPP05.Nnsﾏｲﾅｽ = False
        Me.TxtAPP05.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP05.TabIndex = 50
        Me.TxtAPP05.Tag = "2"
        Me.TxtAPP05.Text = "123"
        Me.TxtAPP05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM05
        '
        Me.lblYYYYMM05.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM05.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM05.Location = New System.Drawing.Point(60, 333)
        Me.lblYYYYMM05.Name = "lblYYYYMM05"
        Me.lblYYYYMM05.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM05.TabIndex = 49
        Me.lblYYYYMM05.Text = "店舗:"
        Me.lblYYYYMM05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtYOSAN99
        '
        Me.TxtYOSAN99.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtYOSAN99.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtYOSAN99.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtYOSAN99.Location = New System.Drawing.Point(860, 476)
        Me.TxtYOSAN99.MaxLength = 8
        Me.TxtYOSAN99.Name = "TxtYOSAN99"
        Me.TxtYOSAN99.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtYOSAN99.NnsDecimal = 0
        Me.TxtYOSAN99.NnsDefault = "0"
        Me.TxtYOSAN99.NnsErrValue = False
        Me.TxtYOSAN99.NnsExitCheck = True
        Me.TxtYOSAN99.NnsFormat = "#,##0"
        Me.TxtYOSAN99.NnsMaxByte = 8
        Me.TxtYOSAN99.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.TxtYOSAN99.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtYOSAN99.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtYOSAN99.NnsMsg = "入力は 1-99999999 です。"
        Me.TxtYOSAN99.NnsNextFocus = True
        Me.TxtYOSAN99.NnsOnlyChar = ""
        Me.TxtYOSAN99.NnsSelAll = True
        Me.TxtYOSAN99.Nnsﾏｲﾅｽ = False
        Me.TxtYOSAN99.Size = New System.Drawing.Size(130, 26)
        Me.TxtYOSAN99.TabIndex = 123
        Me.TxtYOSAN99.Tag = "2"
        Me.TxtYOSAN99.Text = "2"
        Me.TxtYOSAN99.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM99
        '
        Me.lblYYYYMM99.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM99.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM99.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM99.Location = New System.Drawing.Point(780, 478)
        Me.lblYYYYMM99.Name = "lblYYYYMM99"
        Me.lblYYYYMM99.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM99.TabIndex = 117
        Me.lblYYYYMM99.Text = "予算"
        Me.lblYYYYMM99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU20
        '
        Me.TxtSYU20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU20.Location = New System.Drawing.Point(424, 476)
        Me.TxtSYU20.MaxLength = 1
        Me.TxtSYU20.Name = "TxtSYU20"
        Me.TxtSYU20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtSYU20.NnsDecimal = 0
        Me.TxtSYU20.NnsDefault = ""
        Me.TxtSYU20.NnsErrValue = False
        Me.TxtSYU20.NnsExitCheck = True
        Me.TxtSYU20.NnsFormat = ""
        Me.TxtSYU20.NnsMaxByte = 1
        Me.TxtSYU20.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU20.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtSYU20.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU20.NnsNextFocus = True
        Me.TxtSYU20.NnsOnlyChar = ""
        Me.TxtSYU20.NnsSelAll = True
        Me.TxtSYU20.Nnsﾏｲﾅｽ = False
        Me.TxtSYU20.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU20.TabIndex = 116
        Me.TxtSYU20.Tag = "2"
        Me.TxtSYU20.Text = "1"
        Me.TxtSYU20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK20
        '
        Me.TxtKEK20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK20.Location = New System.Drawing.Point(474, 476)
        Me.TxtKEK20.MaxLength = 1
        Me.TxtKEK20.Name = "TxtKEK20"
        Me.TxtKEK20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtKEK20.NnsDecimal = 0
        Me.TxtKEK20.NnsDefault = ""
        Me.TxtKEK20.NnsErrValue = False
        Me.TxtKEK20.NnsExitCheck = True
        Me.TxtKEK20.NnsFormat = ""
        Me.TxtKEK20.NnsMaxByte = 1
        Me.TxtKEK20.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK20.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtKEK20.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK20.NnsNextFocus = True
        Me.TxtKEK20.NnsOnlyChar = ""
        Me.TxtKEK20.NnsSelAll = True
        Me.TxtKEK20.Nnsﾏｲﾅｽ = False
        Me.TxtKEK20.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK20.TabIndex = 115
        Me.TxtKEK20.Tag = "2"
        Me.TxtKEK20.Text = "2"
        Me.TxtKEK20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP20
        '
        Me.TxtAPP20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP20.Location = New System.Drawing.Point(372, 476)
        Me.TxtAPP20.MaxLength = 3
        Me.TxtAPP20.Name = "TxtAPP20"
        Me.TxtAPP20.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtAPP20.NnsDecimal = 0
        Me.TxtAPP20.NnsDefault = ""
        Me.TxtAPP20.NnsErrValue = False
        Me.TxtAPP20.NnsExitCheck = True
        Me.TxtAPP20.NnsFormat = ""
        Me.TxtAPP20.NnsMaxByte = 3
        Me.TxtAPP20.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP20.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP20.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtAPP20.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP20.NnsNextFocus = True
        Me.TxtAPP20.NnsOnlyChar = ""
        Me.TxtAPP20.NnsSelAll = True
        Me.TxtAPP20.Nnsﾏｲﾅｽ = False
        Me.TxtAPP20.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP20.TabIndex = 114
        Me.TxtAPP20.Tag = "2"
        Me.TxtAPP20.Text = "123"
        Me.TxtAPP20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM20
        '
        Me.lblYYYYMM20.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM20.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM20.Location = New System.Drawing.Point(294, 476)
        Me.lblYYYYMM20.Name = "lblYYYYMM20"
        Me.lblYYYYMM20.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM20.TabIndex = 113
        Me.lblYYYYMM20.Text = "店舗:"
        Me.lblYYYYMM20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU10
        '
        Me.TxtSYU10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU10.Location = New System.Drawing.Point(188, 478)
        Me.TxtSYU10.MaxLength = 1
        Me.TxtSYU10.Name = "TxtSYU10"
        Me.TxtSYU10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtSYU10.NnsDecimal = 0
        Me.TxtSYU10.NnsDefault = ""
        Me.TxtSYU10.NnsErrValue = False
        Me.TxtSYU10.NnsExitCheck = True
        Me.TxtSYU10.NnsFormat = ""
        Me.TxtSYU10.NnsMaxByte = 1
        Me.TxtSYU10.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtSYU10.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU10.NnsNextFocus = True
        Me.TxtSYU10.NnsOnlyChar = ""
        Me.TxtSYU10.NnsSelAll = True
        Me.TxtSYU10.Nnsﾏｲﾅｽ = False
        Me.TxtSYU10.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU10.TabIndex = 112
        Me.TxtSYU10.Tag = "2"
        Me.TxtSYU10.Text = "1"
        Me.TxtSYU10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK10
        '
        Me.TxtKEK10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK10.Location = New System.Drawing.Point(238, 478)
        Me.TxtKEK10.MaxLength = 1
        Me.TxtKEK10.Name = "TxtKEK10"
        Me.TxtKEK10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.全角英数字
        Me.TxtKEK10.NnsDecimal = 0
        Me.TxtKEK10.NnsDefault = ""
        Me.TxtKEK10.NnsErrValue = False
        Me.TxtKEK10.NnsExitCheck = True
        Me.TxtKEK10.NnsFormat = ""
        Me.TxtKEK10.NnsMaxByte = 1
        Me.TxtKEK10.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.整数
        Me.TxtKEK10.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK10.NnsNextFocus = True
        Me.TxtKEK10.NnsOnlyChar = ""
        Me.TxtKEK10.NnsSelAll = True
        Me.TxtKEK10.Nnsﾏｲﾅｽ = False
        Me.TxtKEK10.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK10.TabIndex = 111
        Me.TxtKEK10.Tag = "2"
        Me.TxtKEK10.Text = "2"
        Me.TxtKEK10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP10
        '
        Me.TxtAPP10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP10.Location = New System.Drawing.Point(136, 478)
        Me.TxtAPP10.MaxLength = 3
        Me.TxtAPP10.Name = "TxtAPP10"
    End Sub

End Class
