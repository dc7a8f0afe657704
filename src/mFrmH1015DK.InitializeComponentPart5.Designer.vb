Partial Class mFrmH1015DK
  Inherits System.Windows.Forms.Form

  '構成部品の初期化
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart5()
    '
    'TxtKEK24
    '
		Me.TxtKEK24.Size = New System.Drawing.Size(48, 26)
		Me.TxtKEK24.TabIndex = 139
		Me.TxtKEK24.Tag = "2"
		Me.TxtKEK24.Text = "2"
    Me.TxtKEK24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TxtAPP24
    '
		Me.TxtAPP24.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtAPP24.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtAPP24.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtAPP24.Location = New System.Drawing.Point(604, 304)
		Me.TxtAPP24.MaxLength = 3
		Me.TxtAPP24.Name = "TxtAPP24"
		Me.TxtAPP24.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtAPP24.NnsDecimal = 0
		Me.TxtAPP24.NnsDefault = ""
		Me.TxtAPP24.NnsErrValue = False
		Me.TxtAPP24.NnsExitCheck = True
		Me.TxtAPP24.NnsFormat = ""
		Me.TxtAPP24.NnsMaxByte = 3
		Me.TxtAPP24.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
		Me.TxtAPP24.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtAPP24.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtAPP24.NnsMsg = "入力は 1-999 です。"
		Me.TxtAPP24.NnsNextFocus = True
		Me.TxtAPP24.NnsOnlyChar = ""
		Me.TxtAPP24.NnsSelAll = True
		Me.TxtAPP24.Nnsﾏｲﾅｽ = False
		Me.TxtAPP24.Size = New System.Drawing.Size(48, 26)
		Me.TxtAPP24.TabIndex = 138
		Me.TxtAPP24.Tag = "2"
		Me.TxtAPP24.Text = "123"
    Me.TxtAPP24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblYYYYMM24
    '
		Me.lblYYYYMM24.BackColor = System.Drawing.Color.Transparent
		Me.lblYYYYMM24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblYYYYMM24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblYYYYMM24.Location = New System.Drawing.Point(532, 304)
		Me.lblYYYYMM24.Name = "lblYYYYMM24"
		Me.lblYYYYMM24.Size = New System.Drawing.Size(78, 26)
		Me.lblYYYYMM24.TabIndex = 137
		Me.lblYYYYMM24.Text = "店舗:"
    Me.lblYYYYMM24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TxtSYU23
    '
		Me.TxtSYU23.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtSYU23.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtSYU23.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtSYU23.Location = New System.Drawing.Point(656, 276)
		Me.TxtSYU23.MaxLength = 1
		Me.TxtSYU23.Name = "TxtSYU23"
		Me.TxtSYU23.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtSYU23.NnsDecimal = 0
		Me.TxtSYU23.NnsDefault = ""
		Me.TxtSYU23.NnsErrValue = False
		Me.TxtSYU23.NnsExitCheck = True
		Me.TxtSYU23.NnsFormat = ""
		Me.TxtSYU23.NnsMaxByte = 1
		Me.TxtSYU23.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
		Me.TxtSYU23.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtSYU23.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtSYU23.NnsMsg = "入力は 1-9 です。"
		Me.TxtSYU23.NnsNextFocus = True
		Me.TxtSYU23.NnsOnlyChar = ""
		Me.TxtSYU23.NnsSelAll = True
		Me.TxtSYU23.Nnsﾏｲﾅｽ = False
		Me.TxtSYU23.Size = New System.Drawing.Size(48, 26)
		Me.TxtSYU23.TabIndex = 136
		Me.TxtSYU23.Tag = "2"
		Me.TxtSYU23.Text = "1"
    Me.TxtSYU23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TxtKEK23
    '
		Me.TxtKEK23.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtKEK23.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtKEK23.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtKEK23.Location = New System.Drawing.Point(706, 276)
		Me.TxtKEK23.MaxLength = 1
		Me.TxtKEK23.Name = "TxtKEK23"
		Me.TxtKEK23.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtKEK23.NnsDecimal = 0
		Me.TxtKEK23.NnsDefault = ""
		Me.TxtKEK23.NnsErrValue = False
		Me.TxtKEK23.NnsExitCheck = True
		Me.TxtKEK23.NnsFormat = ""
		Me.TxtKEK23.NnsMaxByte = 1
		Me.TxtKEK23.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
		Me.TxtKEK23.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtKEK23.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtKEK23.NnsMsg = "入力は 1-9 です。"
		Me.TxtKEK23.NnsNextFocus = True
		Me.TxtKEK23.NnsOnlyChar = ""
		Me.TxtKEK23.NnsSelAll = True
		Me.TxtKEK23.Nnsﾏｲﾅｽ = False
		Me.TxtKEK23.Size = New System.Drawing.Size(48, 26)
		Me.TxtKEK23.TabIndex = 135
		Me.TxtKEK23.Tag = "2"
		Me.TxtKEK23.Text = "2"
    Me.TxtKEK23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TxtAPP23
    '
		Me.TxtAPP23.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtAPP23.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtAPP23.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtAPP23.Location = New System.Drawing.Point(604, 276)
		Me.TxtAPP23.MaxLength = 3
		Me.TxtAPP23.Name = "TxtAPP23"
		Me.TxtAPP23.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtAPP23.NnsDecimal = 0
		Me.TxtAPP23.NnsDefault = ""
		Me.TxtAPP23.NnsErrValue = False
		Me.TxtAPP23.NnsExitCheck = True
		Me.TxtAPP23.NnsFormat = ""
		Me.TxtAPP23.NnsMaxByte = 3
		Me.TxtAPP23.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
		Me.TxtAPP23.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtAPP23.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtAPP23.NnsMsg = "入力は 1-999 です。"
		Me.TxtAPP23.NnsNextFocus = True
		Me.TxtAPP23.NnsOnlyChar = ""
		Me.TxtAPP23.NnsSelAll = True
		Me.TxtAPP23.Nnsﾏｲﾅｽ = False
		Me.TxtAPP23.Size = New System.Drawing.Size(48, 26)
		Me.TxtAPP23.TabIndex = 134
		Me.TxtAPP23.Tag = "2"
		Me.TxtAPP23.Text = "123"
    Me.TxtAPP23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblYYYYMM23
    '
		Me.lblYYYYMM23.BackColor = System.Drawing.Color.Transparent
		Me.lblYYYYMM23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblYYYYMM23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblYYYYMM23.Location = New System.Drawing.Point(532, 276)
		Me.lblYYYYMM23.Name = "lblYYYYMM23"
		Me.lblYYYYMM23.Size = New System.Drawing.Size(78, 26)
		Me.lblYYYYMM23.TabIndex = 133
		Me.lblYYYYMM23.Text = "店舗:"
    Me.lblYYYYMM23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TxtSYU22
    '
		Me.TxtSYU22.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtSYU22.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtSYU22.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtSYU22.Location = New System.Drawing.Point(656, 249)
		Me.TxtSYU22.MaxLength = 1
		Me.TxtSYU22.Name = "TxtSYU22"
		Me.TxtSYU22.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtSYU22.NnsDecimal = 0
		Me.TxtSYU22.NnsDefault = ""
		Me.TxtSYU22.NnsErrValue = False
		Me.TxtSYU22.NnsExitCheck = True
		Me.TxtSYU22.NnsFormat = ""
		Me.TxtSYU22.NnsMaxByte = 1
		Me.TxtSYU22.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
		Me.TxtSYU22.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtSYU22.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtSYU22.NnsMsg = "入力は 1-9 です。"
		Me.TxtSYU22.NnsNextFocus = True
		Me.TxtSYU22.NnsOnlyChar = ""
		Me.TxtSYU22.NnsSelAll = True
		Me.TxtSYU22.Nnsﾏｲﾅｽ = False
		Me.TxtSYU22.Size = New System.Drawing.Size(48, 26)
		Me.TxtSYU22.TabIndex = 132
		Me.TxtSYU22.Tag = "2"
		Me.TxtSYU22.Text = "1"
    Me.TxtSYU22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TxtKEK22
    '
		Me.TxtKEK22.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtKEK22.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtKEK22.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtKEK22.Location = New System.Drawing.Point(706, 249)
		Me.TxtKEK22.MaxLength = 1
		Me.TxtKEK22.Name = "TxtKEK22"
		Me.TxtKEK22.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtKEK22.NnsDecimal = 0
		Me.TxtKEK22.NnsDefault = ""
		Me.TxtKEK22.NnsErrValue = False
		Me.TxtKEK22.NnsExitCheck = True
		Me.TxtKEK22.NnsFormat = ""
		Me.TxtKEK22.NnsMaxByte = 1
		Me.TxtKEK22.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
		Me.TxtKEK22.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtKEK22.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtKEK22.NnsMsg = "入力は 1-9 です。"
		Me.TxtKEK22.NnsNextFocus = True
		Me.TxtKEK22.NnsOnlyChar = ""
		Me.TxtKEK22.NnsSelAll = True
		Me.TxtKEK22.Nnsﾏｲﾅｽ = False
		Me.TxtKEK22.Size = New System.Drawing.Size(48, 26)
		Me.TxtKEK22.TabIndex = 131
		Me.TxtKEK22.Tag = "2"
		Me.TxtKEK22.Text = "2"
    Me.TxtKEK22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TxtAPP22
    '
		Me.TxtAPP22.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtAPP22.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtAPP22.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtAPP22.Location = New System.Drawing.Point(604, 249)
		Me.TxtAPP22.MaxLength = 3
		Me.TxtAPP22.Name = "TxtAPP22"
		Me.TxtAPP22.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtAPP22.NnsDecimal = 0
		Me.TxtAPP22.NnsDefault = ""
		Me.TxtAPP22.NnsErrValue = False
		Me.TxtAPP22.NnsExitCheck = True
		Me.TxtAPP22.NnsFormat = ""
		Me.TxtAPP22.NnsMaxByte = 3
		Me.TxtAPP22.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
		Me.TxtAPP22.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtAPP22.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtAPP22.NnsMsg = "入力は 1-999 です。"
		Me.TxtAPP22.NnsNextFocus = True
		Me.TxtAPP22.NnsOnlyChar = ""
		Me.TxtAPP22.NnsSelAll = True
		Me.TxtAPP22.Nnsﾏｲﾅｽ = False
		Me.TxtAPP22.Size = New System.Drawing.Size(48, 26)
		Me.TxtAPP22.TabIndex = 130
		Me.TxtAPP22.Tag = "2"
		Me.TxtAPP22.Text = "123"
    Me.TxtAPP22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblYYYYMM22
    '
		Me.lblYYYYMM22.BackColor = System.Drawing.Color.Transparent
		Me.lblYYYYMM22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblYYYYMM22.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblYYYYMM22.Location = New System.Drawing.Point(532, 249)
		Me.lblYYYYMM22.Name = "lblYYYYMM22"
		Me.lblYYYYMM22.Size = New System.Drawing.Size(78, 26)
		Me.lblYYYYMM22.TabIndex = 129
		Me.lblYYYYMM22.Text = "店舗:"
    Me.lblYYYYMM22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TxtSYU21
    '
		Me.TxtSYU21.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtSYU21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtSYU21.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtSYU21.Location = New System.Drawing.Point(656, 218)
		Me.TxtSYU21.MaxLength = 1
		Me.TxtSYU21.Name = "TxtSYU21"
		Me.TxtSYU21.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtSYU21.NnsDecimal = 0
		Me.TxtSYU21.NnsDefault = ""
		Me.TxtSYU21.NnsErrValue = False
		Me.TxtSYU21.NnsExitCheck = True
		Me.TxtSYU21.NnsFormat = ""
		Me.TxtSYU21.NnsMaxByte = 1
		Me.TxtSYU21.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
		Me.TxtSYU21.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtSYU21.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtSYU21.NnsMsg = "入力は 1-9 です。"
		Me.TxtSYU21.NnsNextFocus = True
		Me.TxtSYU21.NnsOnlyChar = ""
		Me.TxtSYU21.NnsSelAll = True
		Me.TxtSYU21.Nnsﾏｲﾅｽ = False
		Me.TxtSYU21.Size = New System.Drawing.Size(48, 26)
		Me.TxtSYU21.TabIndex = 128
		Me.TxtSYU21.Tag = "2"
		Me.TxtSYU21.Text = "1"
    Me.TxtSYU21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TxtKEK21
    '
		Me.TxtKEK21.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtKEK21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtKEK21.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtKEK21.Location = New System.Drawing.Point(706, 218)
		Me.TxtKEK21.MaxLength = 1
		Me.TxtKEK21.Name = "TxtKEK21"
		Me.TxtKEK21.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtKEK21.NnsDecimal = 0
		Me.TxtKEK21.NnsDefault = ""
		Me.TxtKEK21.NnsErrValue = False
		Me.TxtKEK21.NnsExitCheck = True
		Me.TxtKEK21.NnsFormat = ""
		Me.TxtKEK21.NnsMaxByte = 1
		Me.TxtKEK21.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
		Me.TxtKEK21.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtKEK21.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtKEK21.NnsMsg = "入力は 1-9 です。"
		Me.TxtKEK21.NnsNextFocus = True
		Me.TxtKEK21.NnsOnlyChar = ""
		Me.TxtKEK21.NnsSelAll = True
		Me.TxtKEK21.Nnsﾏｲﾅｽ = False
		Me.TxtKEK21.Size = New System.Drawing.Size(48, 26)
		Me.TxtKEK21.TabIndex = 127
		Me.TxtKEK21.Tag = "2"
		Me.TxtKEK21.Text = "2"
    Me.TxtKEK21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TxtAPP21
    '
		Me.TxtAPP21.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtAPP21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtAPP21.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtAPP21.Location = New System.Drawing.Point(604, 218)
		Me.TxtAPP21.MaxLength = 3
		Me.TxtAPP21.Name = "TxtAPP21"
		Me.TxtAPP21.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtAPP21.NnsDecimal = 0
		Me.TxtAPP21.NnsDefault = ""
		Me.TxtAPP21.NnsErrValue = False
		Me.TxtAPP21.NnsExitCheck = True
		Me.TxtAPP21.NnsFormat = ""
		Me.TxtAPP21.NnsMaxByte = 3
		Me.TxtAPP21.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
		Me.TxtAPP21.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtAPP21.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtAPP21.NnsMsg = "入力は 1-999 です。"
		Me.TxtAPP21.NnsNextFocus = True
		Me.TxtAPP21.NnsOnlyChar = ""
		Me.TxtAPP21.NnsSelAll = True
		Me.TxtAPP21.Nnsﾏｲﾅｽ = False
		Me.TxtAPP21.Size = New System.Drawing.Size(48, 26)
		Me.TxtAPP21.TabIndex = 126
		Me.TxtAPP21.Tag = "2"
		Me.TxtAPP21.Text = "123"
    Me.TxtAPP21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblYYYYMM21
    '
		Me.lblYYYYMM21.BackColor = System.Drawing.Color.Transparent
		Me.lblYYYYMM21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblYYYYMM21.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblYYYYMM21.Location = New System.Drawing.Point(532, 218)
		Me.lblYYYYMM21.Name = "lblYYYYMM21"
		Me.lblYYYYMM21.Size = New System.Drawing.Size(78, 26)
		Me.lblYYYYMM21.TabIndex = 125
		Me.lblYYYYMM21.Text = "店舗:"
    Me.lblYYYYMM21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHApp01
    '
		Me.lblHApp01.BackColor = System.Drawing.Color.Silver
		Me.lblHApp01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHApp01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHApp01.Location = New System.Drawing.Point(130, 184)
		Me.lblHApp01.Name = "lblHApp01"
		Me.lblHApp01.Size = New System.Drawing.Size(52, 26)
		Me.lblHApp01.TabIndex = 166
		Me.lblHApp01.Text = "ｱﾌﾟﾛｰﾁ"
    Me.lblHApp01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHSYU01
    '
		Me.lblHSYU01.BackColor = System.Drawing.Color.Silver
		Me.lblHSYU01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHSYU01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHSYU01.Location = New System.Drawing.Point(186, 184)
		Me.lblHSYU01.Name = "lblHSYU01"
		Me.lblHSYU01.Size = New System.Drawing.Size(50, 26)
		Me.lblHSYU01.TabIndex = 167
		Me.lblHSYU01.Text = "出勤"
    Me.lblHSYU01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHKEK01
    '
		Me.lblHKEK01.BackColor = System.Drawing.Color.Silver
		Me.lblHKEK01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHKEK01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHKEK01.Location = New System.Drawing.Point(238, 184)
		Me.lblHKEK01.Name = "lblHKEK01"
		Me.lblHKEK01.Size = New System.Drawing.Size(48, 26)
		Me.lblHKEK01.TabIndex = 168
		Me.lblHKEK01.Text = "遅欠"
    Me.lblHKEK01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHKEK02
    '
		Me.lblHKEK02.BackColor = System.Drawing.Color.Silver
		Me.lblHKEK02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHKEK02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHKEK02.Location = New System.Drawing.Point(474, 188)
		Me.lblHKEK02.Name = "lblHKEK02"
		Me.lblHKEK02.Size = New System.Drawing.Size(48, 26)
		Me.lblHKEK02.TabIndex = 171
		Me.lblHKEK02.Text = "遅欠"
    Me.lblHKEK02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHSYU02
    '
		Me.lblHSYU02.BackColor = System.Drawing.Color.Silver
		Me.lblHSYU02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHSYU02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHSYU02.Location = New System.Drawing.Point(422, 188)
		Me.lblHSYU02.Name = "lblHSYU02"
		Me.lblHSYU02.Size = New System.Drawing.Size(50, 26)
		Me.lblHSYU02.TabIndex = 170
		Me.lblHSYU02.Text = "出勤"
    Me.lblHSYU02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHApp02
    '
		Me.lblHApp02.BackColor = System.Drawing.Color.Silver
		Me.lblHApp02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHApp02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHApp02.Location = New System.Drawing.Point(370, 188)
		Me.lblHApp02.Name = "lblHApp02"
		Me.lblHApp02.Size = New System.Drawing.Size(50, 26)
		Me.lblHApp02.TabIndex = 169
		Me.lblHApp02.Text = "ｱﾌﾟﾛｰﾁ"
    Me.lblHApp02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHKEK03
    '
		Me.lblHKEK03.BackColor = System.Drawing.Color.Silver
		Me.lblHKEK03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHKEK03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHKEK03.Location = New System.Drawing.Point(706, 188)
		Me.lblHKEK03.Name = "lblHKEK03"
		Me.lblHKEK03.Size = New System.Drawing.Size(48, 26)
		Me.lblHKEK03.TabIndex = 174
		Me.lblHKEK03.Text = "遅欠"
    Me.lblHKEK03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHSYU03
    '
		Me.lblHSYU03.BackColor = System.Drawing.Color.Silver
		Me.lblHSYU03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHSYU03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHSYU03.Location = New System.Drawing.Point(654, 188)
		Me.lblHSYU03.Name = "lblHSYU03"
		Me.lblHSYU03.Size = New System.Drawing.Size(50, 26)
		Me.lblHSYU03.TabIndex = 173
		Me.lblHSYU03.Text = "出勤"
    Me.lblHSYU03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHApp03
    '
		Me.lblHApp03.BackColor = System.Drawing.Color.Silver
		Me.lblHApp03.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHApp03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHApp03.Location = New System.Drawing.Point(602, 188)
		Me.lblHApp03.Name = "lblHApp03"
		Me.lblHApp03.Size = New System.Drawing.Size(50, 26)
		Me.lblHApp03.TabIndex = 172
		Me.lblHApp03.Text = "ｱﾌﾟﾛｰﾁ"
    Me.lblHApp03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHKEK04
    '
		Me.lblHKEK04.BackColor = System.Drawing.Color.Silver
		Me.lblHKEK04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHKEK04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHKEK04.Location = New System.Drawing.Point(940, 188)
		Me.lblHKEK04.Name = "lblHKEK04"
		Me.lblHKEK04.Size = New System.Drawing.Size(48, 26)
		Me.lblHKEK04.TabIndex = 177
		Me.lblHKEK04.Text = "遅欠"
    Me.lblHKEK04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHSYU04
    '
		Me.lblHSYU04.BackColor = System.Drawing.Color.Silver
		Me.lblHSYU04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHSYU04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHSYU04.Location = New System.Drawing.Point(888, 188)
		Me.lblHSYU04.Name = "lblHSYU04"
		Me.lblHSYU04.Size = New System.Drawing.Size(50, 26)
		Me.lblHSYU04.TabIndex = 176
		Me.lblHSYU04.Text = "出勤"
    Me.lblHSYU04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lblHApp04
    '
		Me.lblHApp04.BackColor = System.Drawing.Color.Silver
		Me.lblHApp04.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblHApp04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblHApp04.Location = New System.Drawing.Point(836, 188)
		Me.lblHApp04.Name = "lblHApp04"
		Me.lblHApp04.Size = New System.Drawing.Size(50, 26)
		Me.lblHApp04.TabIndex = 175
		Me.lblHApp04.Text = "ｱﾌﾟﾛｰﾁ"
    Me.lblHApp04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'TxtSYU32
    '
		Me.TxtSYU32.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtSYU32.Enabled = False
		Me.TxtSYU32.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtSYU32.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtSYU32.Location = New System.Drawing.Point(894, 416)
		Me.TxtSYU32.MaxLength = 1
		Me.TxtSYU32.Name = "TxtSYU32"
		Me.TxtSYU32.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtSYU32.NnsDecimal = 0
		Me.TxtSYU32.NnsDefault = ""
		Me.TxtSYU32.NnsErrValue = False
		Me.TxtSYU32.NnsExitCheck = True
		Me.TxtSYU32.NnsFormat = ""
		Me.TxtSYU32.NnsMaxByte = 1
		Me.TxtSYU32.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
		Me.TxtSYU32.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtSYU32.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtSYU32.NnsMsg = "入力は 1-9 です。"
		Me.TxtSYU32.NnsNextFocus = True
		Me.TxtSYU32.NnsOnlyChar = ""
		Me.TxtSYU32.NnsSelAll = True
		Me.TxtSYU32.Nnsﾏｲﾅｽ = False
		Me.TxtSYU32.Size = New System.Drawing.Size(48, 26)
		Me.TxtSYU32.TabIndex = 181
		Me.TxtSYU32.Tag = "2"
		Me.TxtSYU32.Text = "1"
    Me.TxtSYU32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TxtKEK32
    '
		Me.TxtKEK32.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtKEK32.Enabled = False
		Me.TxtKEK32.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtKEK32.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtKEK32.Location = New System.Drawing.Point(944, 416)
		Me.TxtKEK32.MaxLength = 1
		Me.TxtKEK32.Name = "TxtKEK32"
		Me.TxtKEK32.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtKEK32.NnsDecimal = 0
		Me.TxtKEK32.NnsDefault = ""
		Me.TxtKEK32.NnsErrValue = False
		Me.TxtKEK32.NnsExitCheck = True
		Me.TxtKEK32.NnsFormat = ""
		Me.TxtKEK32.NnsMaxByte = 1
		Me.TxtKEK32.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
		Me.TxtKEK32.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtKEK32.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtKEK32.NnsMsg = "入力は 1-9 です。"
		Me.TxtKEK32.NnsNextFocus = True
		Me.TxtKEK32.NnsOnlyChar = ""
		Me.TxtKEK32.NnsSelAll = True
		Me.TxtKEK32.Nnsﾏｲﾅｽ = False
		Me.TxtKEK32.Size = New System.Drawing.Size(48, 26)
		Me.TxtKEK32.TabIndex = 180
		Me.TxtKEK32.Tag = "2"
		Me.TxtKEK32.Text = "2"
    Me.TxtKEK32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'TxtAPP32
    '
		Me.TxtAPP32.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.TxtAPP32.Enabled = False
		Me.TxtAPP32.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtAPP32.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TxtAPP32.Location = New System.Drawing.Point(844, 416)
		Me.TxtAPP32.MaxLength = 3
		Me.TxtAPP32.Name = "TxtAPP32"
		Me.TxtAPP32.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.hw_Null
		Me.TxtAPP32.NnsDecimal = 0
		Me.TxtAPP32.NnsDefault = ""
		Me.TxtAPP32.NnsErrValue = False
		Me.TxtAPP32.NnsExitCheck = True
		Me.TxtAPP32.NnsFormat = ""
		Me.TxtAPP32.NnsMaxByte = 3
		Me.TxtAPP32.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
		Me.TxtAPP32.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtAPP32.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.MODE_HANKAKU_NUM
		Me.TxtAPP32.NnsMsg = "入力は 1-999 です。"
		Me.TxtAPP32.NnsNextFocus = True
		Me.TxtAPP32.NnsOnlyChar = ""
		Me.TxtAPP32.NnsSelAll = True
		Me.TxtAPP32.Nnsﾏｲﾅｽ = False
		Me.TxtAPP32.Size = New System.Drawing.Size(48, 26)
		Me.TxtAPP32.TabIndex = 179
		Me.TxtAPP32.Tag = "2"
		Me.TxtAPP32.Text = "123"
    Me.TxtAPP32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'lblYYYYMM32
    '
		Me.lblYYYYMM32.BackColor = System.Drawing.Color.Transparent
		Me.lblYYYYMM32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
		Me.lblYYYYMM32.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblYYYYMM32.Location = New System.Drawing.Point(766, 416)
		Me.lblYYYYMM32.Name = "lblYYYYMM32"
		Me.lblYYYYMM32.Size = New System.Drawing.Size(78, 26)
		Me.lblYYYYMM32.TabIndex = 178
		Me.lblYYYYMM32.Text = "合計:"
    Me.lblYYYYMM32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'mFrmH1015DK
    '
    Me.AllowDrop = True
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.LightGray
		Me.ClientSize = New System.Drawing.Size(1013, 713)
    Me.ControlBox = False
    Me.Controls.Add(Me.TxtSYU32)
    Me.Controls.Add(Me.TxtKEK32)
    Me.Controls.Add(Me.TxtAPP32)
    Me.Controls.Add(Me.lblYYYYMM32)
    Me.Controls.Add(Me.lblHKEK04)
    Me.Controls.Add(Me.lblHSYU04)
    Me.Controls.Add(Me.lblHApp04)
    Me.Controls.Add(Me.lblHKEK03)
    Me.Controls.Add(Me.lblHSYU03)
    Me.Controls.Add(Me.lblHApp03)
    Me.Controls.Add(Me.lblHKEK02)
    Me.Controls.Add(Me.lblHSYU02)
    Me.Controls.Add(Me.lblHApp02)
    Me.Controls.Add(Me.lblHKEK01)
    Me.Controls.Add(Me.lblHSYU01)
    Me.Controls.Add(Me.lblHApp01)
    Me.Controls.Add(Me.TxtSYU30)
    Me.Controls.Add(Me.TxtKEK30)
    Me.Controls.Add(Me.TxtAPP30)
    Me.Controls.Add(Me.lblYYYYMM30)
    Me.Controls.Add(Me.TxtSYU29)
    Me.Controls.Add(Me.TxtKEK29)
    Me.Controls.Add(Me.TxtAPP29)
    Me.Controls.Add(Me.lblYYYYMM29)
    Me.Controls.Add(Me.TxtSYU28)
    Me.Controls.Add(Me.TxtKEK28)
    Me.Controls.Add(Me.TxtAPP28)
    Me.Controls.Add(Me.lblYYYYMM28)
    Me.Controls.Add(Me.TxtSYU27)
    Me.Controls.Add(Me.TxtKEK27)
    Me.Controls.Add(Me.TxtAPP27)
    Me.Controls.Add(Me.lblYYYYMM27)
    Me.Controls.Add(Me.TxtSYU26)
    Me.Controls.Add(Me.TxtKEK26)
    Me.Controls.Add(Me.TxtAPP26)
    Me.Controls.Add(Me.lblYYYYMM26)
    Me.Controls.Add(Me.TxtSYU25)
    Me.Controls.Add(Me.TxtKEK25)
    Me.Controls.Add(Me.TxtAPP25)
    Me.Controls.Add(Me.lblYYYYMM25)
    Me.Controls.Add(Me.TxtSYU24)
    Me.Controls.Add(Me.TxtKEK24)
    Me.Controls.Add(Me.TxtAPP24)
    Me.Controls.Add(Me.lblYYYYMM24)
    Me.Controls.Add(Me.TxtSYU23)
    Me.Controls.Add(Me.TxtKEK23)
    Me.Controls.Add(Me.TxtAPP23)
    Me.Controls.Add(Me.lblYYYYMM23)
    Me.Controls.Add(Me.TxtSYU22)
    Me.Controls.Add(Me.TxtKEK22)
    Me.Controls.Add(Me.TxtAPP22)
    Me.Controls.Add(Me.lblYYYYMM22)
    Me.Controls.Add(Me.TxtSYU21)
    Me.Controls.Add(Me.TxtKEK21)
    Me.Controls.Add(Me.TxtAPP21)
    Me.Controls.Add(Me.lblYYYYMM21)
    Me.Controls.Add(Me.TxtKEK31)
    Me.Controls.Add(Me.TxtYOSAN99)
    Me.Controls.Add(Me.lblYYYYMM99)
    Me.Controls.Add(Me.TxtSYU20)
    Me.Controls.Add(Me.TxtKEK20)
    Me.Controls.Add(Me.TxtAPP20)
    Me.Controls.Add(Me.lblYYYYMM20)
    Me.Controls.Add(Me.TxtSYU10)
    Me.Controls.Add(Me.TxtKEK10)
    Me.Controls.Add(Me.TxtAPP10)
    Me.Controls.Add(Me.lblYYYYMM10)
    Me.Controls.Add(Me.TxtSYU19)
    Me.Controls.Add(Me.TxtKEK19)
    Me.Controls.Add(Me.TxtAPP19)
    Me.Controls.Add(Me.lblYYYYMM19)
    Me.Controls.Add(Me.TxtSYU09)
    Me.Controls.Add(Me.TxtKEK09)
    Me.Controls.Add(Me.TxtAPP09)
    Me.Controls.Add(Me.lblYYYYMM09)
    Me.Controls.Add(Me.TxtSYU18)
    Me.Controls.Add(Me.TxtKEK18)
    Me.Controls.Add(Me.TxtAPP18)
    Me.Controls.Add(Me.lblYYYYMM18)
    Me.Controls.Add(Me.TxtSYU08)
    Me.Controls.Add(Me.TxtKEK08)
    Me.Controls.Add(Me.TxtAPP08)
    Me.Controls.Add(Me.lblYYYYMM08)
    Me.Controls.Add(Me.TxtSYU17)
    Me.Controls.Add(Me.TxtKEK17)
    Me.Controls.Add(Me.TxtAPP17)
    Me.Controls.Add(Me.lblYYYYMM17)
    Me.Controls.Add(Me.TxtSYU07)
    Me.Controls.Add(Me.TxtKEK07)
    Me.Controls.Add(Me.TxtAPP07)
    Me.Controls.Add(Me.lblYYYYMM07)
    Me.Controls.Add(Me.TxtSYU16)
    Me.Controls.Add(Me.TxtKEK16)
    Me.Controls.Add(Me.TxtAPP16)
    Me.Controls.Add(Me.lblYYYYMM16)
    Me.Controls.Add(Me.TxtSYU06)
    Me.Controls.Add(Me.TxtKEK06)
    Me.Controls.Add(Me.TxtAPP06)
    Me.Controls.Add(Me.lblYYYYMM06)
    Me.Controls.Add(Me.TxtSYU15)
    Me.Controls.Add(Me.TxtKEK15)
    Me.Controls.Add(Me.TxtAPP15)
    Me.Controls.Add(Me.lblYYYYMM15)
    Me.Controls.Add(Me.TxtSYU05)
    Me.Controls.Add(Me.TxtKEK05)
    Me.Controls.Add(Me.TxtAPP05)
    Me.Controls.Add(Me.lblYYYYMM05)
    Me.Controls.Add(Me.TxtSYU14)
    Me.Controls.Add(Me.TxtKEK14)
    Me.Controls.Add(Me.TxtAPP14)
    Me.Controls.Add(Me.lblYYYYMM14)
    Me.Controls.Add(Me.TxtSYU04)
    Me.Controls.Add(Me.TxtKEK04)
    Me.Controls.Add(Me.TxtAPP04)
    Me.Controls.Add(Me.lblYYYYMM04)
    Me.Controls.Add(Me.TxtSYU13)
    Me.Controls.Add(Me.TxtKEK13)
    Me.Controls.Add(Me.TxtAPP13)
    Me.Controls.Add(Me.lblYYYYMM13)
    Me.Controls.Add(Me.TxtSYU03)
    Me.Controls.Add(Me.TxtKEK03)
    Me.Controls.Add(Me.TxtAPP03)
    Me.Controls.Add(Me.lblYYYYMM03)
    Me.Controls.Add(Me.TxtSYU12)
    Me.Controls.Add(Me.TxtKEK12)
    Me.Controls.Add(Me.TxtAPP12)
    Me.Controls.Add(Me.lblYYYYMM12)
    Me.Controls.Add(Me.TxtSYU02)
    Me.Controls.Add(Me.TxtKEK02)
    Me.Controls.Add(Me.TxtAPP02)
    Me.Controls.Add(Me.lblYYYYMM02)
    Me.Controls.Add(Me.TxtSYU31)
    Me.Controls.Add(Me.TxtAPP31)
    Me.Controls.Add(Me.lblYYYYMM31)
    Me.Controls.Add(Me.TxtSYU11)
    Me.Controls.Add(Me.TxtKEK11)
    Me.Controls.Add(Me.TxtAPP11)
    Me.Controls.Add(Me.lblYYYYMM11)
    Me.Controls.Add(Me.TxtSYU01)
    Me.Controls.Add(Me.TxtKEK01)
    Me.Controls.Add(Me.TxtAPP01)
    Me.Controls.Add(Me.lblYYYYMM01)
    Me.Controls.Add(Me.lblTantoNM)
    Me.Controls.Add(Me.lblYYYYMM)
    Me.Controls.Add(Me.lbl処理区分)
    Me.Controls.Add(Me.lblTanto)
    Me.Controls.Add(Me.CntHP)
    Me.Controls.Add(Me.txtTanto)
    Me.Controls.Add(Me.lblMemo1)
    Me.Controls.Add(Me.txtYYYYMM)
    Me.Controls.Add(Me.CntFP)
    Me.KeyPreview = True
    Me.Name = "mFrmH1015DK"
		Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Tag = ""
    Me.Text = " "
    Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
