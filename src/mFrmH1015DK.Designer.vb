Partial Class mFrmH1015DK
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.CntFP = New cntFkeyPanel.cntFkeyPanel
        Me.lblMemo1 = New System.Windows.Forms.Label
        Me.lbl処理区分 = New System.Windows.Forms.Label
        Me.CntHP = New cntHaedPanel.cntHeadPanel
        Me.txtYYYYMM = New NnsTextBox.NnsTextBox
        Me.txtTanto = New NnsTextBox.NnsTextBox
        Me.lblTanto = New System.Windows.Forms.Label
        Me.lblYYYYMM = New System.Windows.Forms.Label
        Me.lblTantoNM = New System.Windows.Forms.Label
        Me.lblYYYYMM01 = New System.Windows.Forms.Label
        Me.TxtAPP01 = New NnsTextBox.NnsTextBox
        Me.TxtKEK01 = New NnsTextBox.NnsTextBox
        Me.TxtSYU01 = New NnsTextBox.NnsTextBox
        Me.TxtSYU11 = New NnsTextBox.NnsTextBox
        Me.TxtKEK11 = New NnsTextBox.NnsTextBox
        Me.TxtAPP11 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM11 = New System.Windows.Forms.Label
        Me.TxtSYU31 = New NnsTextBox.NnsTextBox
        Me.TxtAPP31 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM31 = New System.Windows.Forms.Label
        Me.TxtSYU12 = New NnsTextBox.NnsTextBox
        Me.TxtKEK12 = New NnsTextBox.NnsTextBox
        Me.TxtAPP12 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM12 = New System.Windows.Forms.Label
        Me.TxtSYU02 = New NnsTextBox.NnsTextBox
        Me.TxtKEK02 = New NnsTextBox.NnsTextBox
        Me.TxtAPP02 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM02 = New System.Windows.Forms.Label
        Me.TxtSYU13 = New NnsTextBox.NnsTextBox
        Me.TxtKEK13 = New NnsTextBox.NnsTextBox
        Me.TxtAPP13 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM13 = New System.Windows.Forms.Label
        Me.TxtSYU03 = New NnsTextBox.NnsTextBox
        Me.TxtKEK03 = New NnsTextBox.NnsTextBox
        Me.TxtAPP03 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM03 = New System.Windows.Forms.Label
        Me.TxtSYU14 = New NnsTextBox.NnsTextBox
        Me.TxtKEK14 = New NnsTextBox.NnsTextBox
        Me.TxtAPP14 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM14 = New System.Windows.Forms.Label
        Me.TxtSYU04 = New NnsTextBox.NnsTextBox
        Me.TxtKEK04 = New NnsTextBox.NnsTextBox
        Me.TxtAPP04 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM04 = New System.Windows.Forms.Label
        Me.TxtSYU15 = New NnsTextBox.NnsTextBox
        Me.TxtKEK15 = New NnsTextBox.NnsTextBox
        Me.TxtAPP15 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM15 = New System.Windows.Forms.Label
        Me.TxtSYU05 = New NnsTextBox.NnsTextBox
        Me.TxtKEK05 = New NnsTextBox.NnsTextBox
        Me.TxtAPP05 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM05 = New System.Windows.Forms.Label
        Me.TxtYOSAN99 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM99 = New System.Windows.Forms.Label
        Me.TxtSYU20 = New NnsTextBox.NnsTextBox
        Me.TxtKEK20 = New NnsTextBox.NnsTextBox
        Me.TxtAPP20 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM20 = New System.Windows.Forms.Label
        Me.TxtSYU10 = New NnsTextBox.NnsTextBox
        Me.TxtKEK10 = New NnsTextBox.NnsTextBox
        Me.TxtAPP10 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM10 = New System.Windows.Forms.Label
        Me.TxtSYU19 = New NnsTextBox.NnsTextBox
        Me.TxtKEK19 = New NnsTextBox.NnsTextBox
        Me.TxtAPP19 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM19 = New System.Windows.Forms.Label
        Me.TxtSYU09 = New NnsTextBox.NnsTextBox
        Me.TxtKEK09 = New NnsTextBox.NnsTextBox
        Me.TxtAPP09 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM09 = New System.Windows.Forms.Label
        Me.TxtSYU18 = New NnsTextBox.NnsTextBox
        Me.TxtKEK18 = New NnsTextBox.NnsTextBox
        Me.TxtAPP18 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM18 = New System.Windows.Forms.Label
        Me.TxtSYU08 = New NnsTextBox.NnsTextBox
        Me.TxtKEK08 = New NnsTextBox.NnsTextBox
        Me.TxtAPP08 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM08 = New System.Windows.Forms.Label
        Me.TxtSYU17 = New NnsTextBox.NnsTextBox
        Me.TxtKEK17 = New NnsTextBox.NnsTextBox
        Me.TxtAPP17 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM17 = New System.Windows.Forms.Label
        Me.TxtSYU07 = New NnsTextBox.NnsTextBox
        Me.TxtKEK07 = New NnsTextBox.NnsTextBox
        Me.TxtAPP07 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM07 = New System.Windows.Forms.Label
        Me.TxtSYU16 = New NnsTextBox.NnsTextBox
        Me.TxtKEK16 = New NnsTextBox.NnsTextBox
        Me.TxtAPP16 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM16 = New System.Windows.Forms.Label
        Me.TxtSYU06 = New NnsTextBox.NnsTextBox
        Me.TxtKEK06 = New NnsTextBox.NnsTextBox
        Me.TxtAPP06 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM06 = New System.Windows.Forms.Label
        Me.TxtKEK31 = New NnsTextBox.NnsTextBox
        Me.TxtSYU30 = New NnsTextBox.NnsTextBox
        Me.TxtKEK30 = New NnsTextBox.NnsTextBox
        Me.TxtAPP30 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM30 = New System.Windows.Forms.Label
        Me.TxtSYU29 = New NnsTextBox.NnsTextBox
        Me.TxtKEK29 = New NnsTextBox.NnsTextBox
        Me.TxtAPP29 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM29 = New System.Windows.Forms.Label
        Me.TxtSYU28 = New NnsTextBox.NnsTextBox
        Me.TxtKEK28 = New NnsTextBox.NnsTextBox
        Me.TxtAPP28 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM28 = New System.Windows.Forms.Label
        Me.TxtSYU27 = New NnsTextBox.NnsTextBox
        Me.TxtKEK27 = New NnsTextBox.NnsTextBox
        Me.TxtAPP27 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM27 = New System.Windows.Forms.Label
        Me.TxtSYU26 = New NnsTextBox.NnsTextBox
        Me.TxtKEK26 = New NnsTextBox.NnsTextBox
        Me.TxtAPP26 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM26 = New System.Windows.Forms.Label
        Me.TxtSYU25 = New NnsTextBox.NnsTextBox
        Me.TxtKEK25 = New NnsTextBox.NnsTextBox
        Me.TxtAPP25 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM25 = New System.Windows.Forms.Label
        Me.TxtSYU24 = New NnsTextBox.NnsTextBox
        Me.TxtKEK24 = New NnsTextBox.NnsTextBox
        Me.TxtAPP24 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM24 = New System.Windows.Forms.Label
        Me.TxtSYU23 = New NnsTextBox.NnsTextBox
        Me.TxtKEK23 = New NnsTextBox.NnsTextBox
        Me.TxtAPP23 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM23 = New System.Windows.Forms.Label
        Me.TxtSYU22 = New NnsTextBox.NnsTextBox
        Me.TxtKEK22 = New NnsTextBox.NnsTextBox
        Me.TxtAPP22 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM22 = New System.Windows.Forms.Label
        Me.TxtSYU21 = New NnsTextBox.NnsTextBox
        Me.TxtKEK21 = New NnsTextBox.NnsTextBox
        Me.TxtAPP21 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM21 = New System.Windows.Forms.Label
        Me.lblHApp01 = New System.Windows.Forms.Label
        Me.lblHSYU01 = New System.Windows.Forms.Label
        Me.lblHKEK01 = New System.Windows.Forms.Label
        Me.lblHKEK02 = New System.Windows.Forms.Label
        Me.lblHSYU02 = New System.Windows.Forms.Label
        Me.lblHApp02 = New System.Windows.Forms.Label
        Me.lblHKEK03 = New System.Windows.Forms.Label
        Me.lblHSYU03 = New System.Windows.Forms.Label
        Me.lblHApp03 = New System.Windows.Forms.Label
        Me.lblHKEK04 = New System.Windows.Forms.Label
        Me.lblHSYU04 = New System.Windows.Forms.Label
        Me.lblHApp04 = New System.Windows.Forms.Label
        Me.TxtSYU32 = New NnsTextBox.NnsTextBox
        Me.TxtKEK32 = New NnsTextBox.NnsTextBox
        Me.TxtAPP32 = New NnsTextBox.NnsTextBox
        Me.lblYYYYMM32 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'CntFP
        '
        Me.CntFP.Location = New System.Drawing.Point(0, 616)
        Me.CntFP.Name = "CntFP"
        Me.CntFP.Size = New System.Drawing.Size(1012, 100)
        Me.CntFP.TabIndex = 0
        Me.CntFP.TabStop = False
        '
        'lblMemo1
        '
        Me.lblMemo1.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMemo1.ForeColor = System.Drawing.Color.Blue
        Me.lblMemo1.Location = New System.Drawing.Point(8, 592)
        Me.lblMemo1.Name = "lblMemo1"
        Me.lblMemo1.Size = New System.Drawing.Size(996, 24)
        Me.lblMemo1.TabIndex = 0
        Me.lblMemo1.Text = "店舗コードを入力してください　１－９９９９９"
        Me.lblMemo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl処理区分
        '
        Me.lbl処理区分.BackColor = System.Drawing.Color.LightGreen
        Me.lbl処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl処理区分.Location = New System.Drawing.Point(4, 60)
        Me.lbl処理区分.Name = "lbl処理区分"
        Me.lbl処理区分.Size = New System.Drawing.Size(256, 32)
        Me.lbl処理区分.TabIndex = 0
        '
        'CntHP
        '
        Me.CntHP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CntHP.Location = New System.Drawing.Point(0, 1)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1012, 96)
        Me.CntHP.TabIndex = 0
        Me.CntHP.TabStop = False
        '
        'txtYYYYMM
        '
        Me.txtYYYYMM.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtYYYYMM.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYYYYMM.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtYYYYMM.Location = New System.Drawing.Point(268, 102)
        Me.txtYYYYMM.MaxLength = 7
        Me.txtYYYYMM.Name = "txtYYYYMM"
        Me.txtYYYYMM.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.txtYYYYMM.NnsDecimal = 0
        Me.txtYYYYMM.NnsDefault = ""
        Me.txtYYYYMM.NnsErrValue = False
        Me.txtYYYYMM.NnsExitCheck = True
        Me.txtYYYYMM.NnsFormat = ""
        Me.txtYYYYMM.NnsMaxByte = 7
        Me.txtYYYYMM.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtYYYYMM.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtYYYYMM.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.YYYYMM
        Me.txtYYYYMM.NnsMsg = "入力は　年月　です。"
        Me.txtYYYYMM.NnsNextFocus = True
        Me.txtYYYYMM.NnsOnlyChar = ""
        Me.txtYYYYMM.NnsSelAll = True
        Me.txtYYYYMM.Nnsﾏｲﾅｽ = False
        Me.txtYYYYMM.Size = New System.Drawing.Size(94, 26)
        Me.txtYYYYMM.TabIndex = 1
        Me.txtYYYYMM.Tag = "3"
        Me.txtYYYYMM.Text = "9999/99"
        Me.txtYYYYMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTanto
        '
        Me.txtTanto.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtTanto.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanto.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTanto.Location = New System.Drawing.Point(268, 132)
        Me.txtTanto.Name = "txtTanto"
        Me.txtTanto.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.txtTanto.NnsDecimal = 0
        Me.txtTanto.NnsDefault = ""
        Me.txtTanto.NnsErrValue = False
        Me.txtTanto.NnsExitCheck = True
        Me.txtTanto.NnsFormat = ""
        Me.txtTanto.NnsMaxByte = 5
        Me.txtTanto.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtTanto.NnsMinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtTanto.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.txtTanto.NnsMsg = "入力は 1-99999 です。"
        Me.txtTanto.NnsNextFocus = True
        Me.txtTanto.NnsOnlyChar = ""
        Me.txtTanto.NnsSelAll = True
        Me.txtTanto.Nnsﾏｲﾅｽ = False
        Me.txtTanto.Size = New System.Drawing.Size(94, 26)
        Me.txtTanto.TabIndex = 2
        Me.txtTanto.Tag = "2"
        Me.txtTanto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTanto
        '
        Me.lblTanto.BackColor = System.Drawing.Color.Silver
        Me.lblTanto.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTanto.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTanto.Location = New System.Drawing.Point(114, 132)
        Me.lblTanto.Name = "lblTanto"
        Me.lblTanto.Size = New System.Drawing.Size(152, 26)
        Me.lblTanto.TabIndex = 0
        Me.lblTanto.Text = "店舗:"
        Me.lblTanto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYYYYMM
        '
        Me.lblYYYYMM.BackColor = System.Drawing.Color.Silver
        Me.lblYYYYMM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM.Location = New System.Drawing.Point(114, 104)
        Me.lblYYYYMM.Name = "lblYYYYMM"
        Me.lblYYYYMM.Size = New System.Drawing.Size(152, 26)
        Me.lblYYYYMM.TabIndex = 0
        Me.lblYYYYMM.Text = "営業年月:"
        Me.lblYYYYMM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTantoNM
        '
        Me.lblTantoNM.BackColor = System.Drawing.Color.Gainsboro
        Me.lblTantoNM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblTantoNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTantoNM.Location = New System.Drawing.Point(364, 132)
        Me.lblTantoNM.Name = "lblTantoNM"
        Me.lblTantoNM.Size = New System.Drawing.Size(338, 26)
        Me.lblTantoNM.TabIndex = 3
        Me.lblTantoNM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblYYYYMM01
        '
        Me.lblYYYYMM01.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM01.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM01.Location = New System.Drawing.Point(60, 220)
        Me.lblYYYYMM01.Name = "lblYYYYMM01"
        Me.lblYYYYMM01.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM01.TabIndex = 4
        Me.lblYYYYMM01.Text = "店舗:"
        Me.lblYYYYMM01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtAPP01
        '
        Me.TxtAPP01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP01.Location = New System.Drawing.Point(136, 220)
        Me.TxtAPP01.MaxLength = 3
        Me.TxtAPP01.Name = "TxtAPP01"
        Me.TxtAPP01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtAPP01.NnsDecimal = 0
        Me.TxtAPP01.NnsDefault = ""
        Me.TxtAPP01.NnsErrValue = False
        Me.TxtAPP01.NnsExitCheck = True
        Me.TxtAPP01.NnsFormat = ""
        Me.TxtAPP01.NnsMaxByte = 3
        Me.TxtAPP01.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtAPP01.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP01.NnsNextFocus = True
        Me.TxtAPP01.NnsOnlyChar = ""
        Me.TxtAPP01.NnsSelAll = True
        Me.TxtAPP01.Nnsﾏｲﾅｽ = False
        Me.TxtAPP01.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP01.TabIndex = 5
        Me.TxtAPP01.Tag = "2"
        Me.TxtAPP01.Text = "123"
        Me.TxtAPP01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK01
        '
        Me.TxtKEK01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK01.Location = New System.Drawing.Point(238, 220)
        Me.TxtKEK01.MaxLength = 1
        Me.TxtKEK01.Name = "TxtKEK01"
        Me.TxtKEK01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtKEK01.NnsDecimal = 0
        Me.TxtKEK01.NnsDefault = ""
        Me.TxtKEK01.NnsErrValue = False
        Me.TxtKEK01.NnsExitCheck = True
        Me.TxtKEK01.NnsFormat = ""
        Me.TxtKEK01.NnsMaxByte = 1
        Me.TxtKEK01.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtKEK01.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK01.NnsNextFocus = True
        Me.TxtKEK01.NnsOnlyChar = ""
        Me.TxtKEK01.NnsSelAll = True
        Me.TxtKEK01.Nnsﾏｲﾅｽ = False
        Me.TxtKEK01.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK01.TabIndex = 6
        Me.TxtKEK01.Tag = "2"
        Me.TxtKEK01.Text = "2"
        Me.TxtKEK01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSYU01
        '
        Me.TxtSYU01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU01.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU01.Location = New System.Drawing.Point(188, 220)
        Me.TxtSYU01.MaxLength = 1
        Me.TxtSYU01.Name = "TxtSYU01"
        Me.TxtSYU01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtSYU01.NnsDecimal = 0
        Me.TxtSYU01.NnsDefault = ""
        Me.TxtSYU01.NnsErrValue = False
        Me.TxtSYU01.NnsExitCheck = True
        Me.TxtSYU01.NnsFormat = ""
        Me.TxtSYU01.NnsMaxByte = 1
        Me.TxtSYU01.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtSYU01.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU01.NnsNextFocus = True
        Me.TxtSYU01.NnsOnlyChar = ""
        Me.TxtSYU01.NnsSelAll = True
        Me.TxtSYU01.Nnsﾏｲﾅｽ = False
        Me.TxtSYU01.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU01.TabIndex = 7
        Me.TxtSYU01.Tag = "2"
        Me.TxtSYU01.Text = "1"
        Me.TxtSYU01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtSYU11
        '
        Me.TxtSYU11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU11.Location = New System.Drawing.Point(424, 218)
        Me.TxtSYU11.MaxLength = 1
        Me.TxtSYU11.Name = "TxtSYU11"
        Me.TxtSYU11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtSYU11.NnsDecimal = 0
        Me.TxtSYU11.NnsDefault = ""
        Me.TxtSYU11.NnsErrValue = False
        Me.TxtSYU11.NnsExitCheck = True
        Me.TxtSYU11.NnsFormat = ""
        Me.TxtSYU11.NnsMaxByte = 1
        Me.TxtSYU11.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtSYU11.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU11.NnsNextFocus = True
        Me.TxtSYU11.NnsOnlyChar = ""
        Me.TxtSYU11.NnsSelAll = True
        Me.TxtSYU11.Nnsﾏｲﾅｽ = False
        Me.TxtSYU11.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU11.TabIndex = F検索
        Me.TxtSYU11.Tag = "2"
        Me.TxtSYU11.Text = "1"
        Me.TxtSYU11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK11
        '
        Me.TxtKEK11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK11.Location = New System.Drawing.Point(474, 218)
        Me.TxtKEK11.MaxLength = 1
        Me.TxtKEK11.Name = "TxtKEK11"
        Me.TxtKEK11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtKEK11.NnsDecimal = 0
        Me.TxtKEK11.NnsDefault = ""
        Me.TxtKEK11.NnsErrValue = False
        Me.TxtKEK11.NnsExitCheck = True
        Me.TxtKEK11.NnsFormat = ""
        Me.TxtKEK11.NnsMaxByte = 1
        Me.TxtKEK11.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtKEK11.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK11.NnsNextFocus = True
        Me.TxtKEK11.NnsOnlyChar = ""
        Me.TxtKEK11.NnsSelAll = True
        Me.TxtKEK11.Nnsﾏｲﾅｽ = False
        Me.TxtKEK11.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK11.TabIndex = 10
        Me.TxtKEK11.Tag = "2"
        Me.TxtKEK11.Text = "2"
        Me.TxtKEK11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP11
        '
        Me.TxtAPP11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP11.Location = New System.Drawing.Point(372, 218)
        Me.TxtAPP11.MaxLength = 3
        Me.TxtAPP11.Name = "TxtAPP11"
        Me.TxtAPP11.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtAPP11.NnsDecimal = 0
        Me.TxtAPP11.NnsDefault = ""
        Me.TxtAPP11.NnsErrValue = False
        Me.TxtAPP11.NnsExitCheck = True
        Me.TxtAPP11.NnsFormat = ""
        Me.TxtAPP11.NnsMaxByte = 3
        Me.TxtAPP11.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP11.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP11.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtAPP11.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP11.NnsNextFocus = True
        Me.TxtAPP11.NnsOnlyChar = ""
        Me.TxtAPP11.NnsSelAll = True
        Me.TxtAPP11.Nnsﾏｲﾅｽ = False
        Me.TxtAPP11.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP11.TabIndex = 9
        Me.TxtAPP11.Tag = "2"
        Me.TxtAPP11.Text = "123"
        Me.TxtAPP11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM11
        '
        Me.lblYYYYMM11.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM11.Location = New System.Drawing.Point(294, 218)
        Me.lblYYYYMM11.Name = "lblYYYYMM11"
        Me.lblYYYYMM11.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM11.TabIndex = 8
        Me.lblYYYYMM11.Text = "店舗:"
        Me.lblYYYYMM11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU31
        '
        Me.TxtSYU31.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU31.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU31.Location = New System.Drawing.Point(896, 216)
        Me.TxtSYU31.MaxLength = 1
        Me.TxtSYU31.Name = "TxtSYU31"
        Me.TxtSYU31.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtSYU31.NnsDecimal = 0
        Me.TxtSYU31.NnsDefault = ""
        Me.TxtSYU31.NnsErrValue = False
        Me.TxtSYU31.NnsExitCheck = True
        Me.TxtSYU31.NnsFormat = ""
        Me.TxtSYU31.NnsMaxByte = 1
        Me.TxtSYU31.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU31.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU31.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtSYU31.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU31.NnsNextFocus = True
        Me.TxtSYU31.NnsOnlyChar = ""
        Me.TxtSYU31.NnsSelAll = True
        Me.TxtSYU31.Nnsﾏｲﾅｽ = False
        Me.TxtSYU31.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU31.TabIndex = 15
        Me.TxtSYU31.Tag = "2"
        Me.TxtSYU31.Text = "1"
        Me.TxtSYU31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP31
        '
        Me.TxtAPP31.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP31.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP31.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP31.Location = New System.Drawing.Point(846, 216)
        Me.TxtAPP31.MaxLength = 3
        Me.TxtAPP31.Name = "TxtAPP31"
        Me.TxtAPP31.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtAPP31.NnsDecimal = 0
        Me.TxtAPP31.NnsDefault = ""
        Me.TxtAPP31.NnsErrValue = False
        Me.TxtAPP31.NnsExitCheck = True
        Me.TxtAPP31.NnsFormat = ""
        Me.TxtAPP31.NnsMaxByte = 3
        Me.TxtAPP31.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP31.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP31.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtAPP31.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP31.NnsNextFocus = True
        Me.TxtAPP31.NnsOnlyChar = ""
        Me.TxtAPP31.NnsSelAll = True
        Me.TxtAPP31.Nnsﾏｲﾅｽ = False
        Me.TxtAPP31.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP31.TabIndex = F担当
        Me.TxtAPP31.Tag = "2"
        Me.TxtAPP31.Text = "123"
        Me.TxtAPP31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM31
        '
        Me.lblYYYYMM31.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM31.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM31.Location = New System.Drawing.Point(766, 218)
        Me.lblYYYYMM31.Name = "lblYYYYMM31"
        Me.lblYYYYMM31.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM31.TabIndex = F実行
        Me.lblYYYYMM31.Text = "店舗:"
        Me.lblYYYYMM31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU12
        '
        Me.TxtSYU12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU12.Location = New System.Drawing.Point(424, 249)
        Me.TxtSYU12.MaxLength = 1
        Me.TxtSYU12.Name = "TxtSYU12"
        Me.TxtSYU12.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtSYU12.NnsDecimal = 0
        Me.TxtSYU12.NnsDefault = ""
        Me.TxtSYU12.NnsErrValue = False
        Me.TxtSYU12.NnsExitCheck = True
        Me.TxtSYU12.NnsFormat = ""
        Me.TxtSYU12.NnsMaxByte = 1
        Me.TxtSYU12.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU12.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU12.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtSYU12.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU12.NnsNextFocus = True
        Me.TxtSYU12.NnsOnlyChar = ""
        Me.TxtSYU12.NnsSelAll = True
        Me.TxtSYU12.Nnsﾏｲﾅｽ = False
        Me.TxtSYU12.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU12.TabIndex = 23
        Me.TxtSYU12.Tag = "2"
        Me.TxtSYU12.Text = "1"
        Me.TxtSYU12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK12
        '
        Me.TxtKEK12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK12.Location = New System.Drawing.Point(474, 249)
        Me.TxtKEK12.MaxLength = 1
        Me.TxtKEK12.Name = "TxtKEK12"
        Me.TxtKEK12.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtKEK12.NnsDecimal = 0
        Me.TxtKEK12.NnsDefault = ""
        Me.TxtKEK12.NnsErrValue = False
        Me.TxtKEK12.NnsExitCheck = True
        Me.TxtKEK12.NnsFormat = ""
        Me.TxtKEK12.NnsMaxByte = 1
        Me.TxtKEK12.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK12.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK12.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtKEK12.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK12.NnsNextFocus = True
        Me.TxtKEK12.NnsOnlyChar = ""
        Me.TxtKEK12.NnsSelAll = True
        Me.TxtKEK12.Nnsﾏｲﾅｽ = False
        Me.TxtKEK12.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK12.TabIndex = 22
        Me.TxtKEK12.Tag = "2"
        Me.TxtKEK12.Text = "2"
        Me.TxtKEK12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP12
        '
        Me.TxtAPP12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP12.Location = New System.Drawing.Point(372, 249)
        Me.TxtAPP12.MaxLength = 3
        Me.TxtAPP12.Name = "TxtAPP12"
        Me.TxtAPP12.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtAPP12.NnsDecimal = 0
        Me.TxtAPP12.NnsDefault = ""
        Me.TxtAPP12.NnsErrValue = False
        Me.TxtAPP12.NnsExitCheck = True
        Me.TxtAPP12.NnsFormat = ""
        Me.TxtAPP12.NnsMaxByte = 3
        Me.TxtAPP12.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP12.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP12.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtAPP12.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP12.NnsNextFocus = True
        Me.TxtAPP12.NnsOnlyChar = ""
        Me.TxtAPP12.NnsSelAll = True
        Me.TxtAPP12.Nnsﾏｲﾅｽ = False
        Me.TxtAPP12.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP12.TabIndex = 21
        Me.TxtAPP12.Tag = "2"
        Me.TxtAPP12.Text = "123"
        Me.TxtAPP12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM12
        '
        Me.lblYYYYMM12.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM12.Location = New System.Drawing.Point(294, 249)
        Me.lblYYYYMM12.Name = "lblYYYYMM12"
        Me.lblYYYYMM12.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM12.TabIndex = 20
        Me.lblYYYYMM12.Text = "店舗:"
        Me.lblYYYYMM12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU02
        '
        Me.TxtSYU02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU02.Location = New System.Drawing.Point(188, 251)
        Me.TxtSYU02.MaxLength = 1
        Me.TxtSYU02.Name = "TxtSYU02"
        Me.TxtSYU02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtSYU02.NnsDecimal = 0
        Me.TxtSYU02.NnsDefault = ""
        Me.TxtSYU02.NnsErrValue = False
        Me.TxtSYU02.NnsExitCheck = True
        Me.TxtSYU02.NnsFormat = ""
        Me.TxtSYU02.NnsMaxByte = 1
        Me.TxtSYU02.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtSYU02.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU02.NnsNextFocus = True
        Me.TxtSYU02.NnsOnlyChar = ""
        Me.TxtSYU02.NnsSelAll = True
        Me.TxtSYU02.Nnsﾏｲﾅｽ = False
        Me.TxtSYU02.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU02.TabIndex = 19
        Me.TxtSYU02.Tag = "2"
        Me.TxtSYU02.Text = "1"
        Me.TxtSYU02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK02
        '
        Me.TxtKEK02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK02.Location = New System.Drawing.Point(238, 251)
        Me.TxtKEK02.MaxLength = 1
        Me.TxtKEK02.Name = "TxtKEK02"
        Me.TxtKEK02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtKEK02.NnsDecimal = 0
        Me.TxtKEK02.NnsDefault = ""
        Me.TxtKEK02.NnsErrValue = False
        Me.TxtKEK02.NnsExitCheck = True
        Me.TxtKEK02.NnsFormat = ""
        Me.TxtKEK02.NnsMaxByte = 1
        Me.TxtKEK02.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtKEK02.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK02.NnsNextFocus = True
        Me.TxtKEK02.NnsOnlyChar = ""
        Me.TxtKEK02.NnsSelAll = True
        Me.TxtKEK02.Nnsﾏｲﾅｽ = False
        Me.TxtKEK02.Size = New System.Drawing.Size(48, 26)
        Me.TxtKEK02.TabIndex = 18
        Me.TxtKEK02.Tag = "2"
        Me.TxtKEK02.Text = "2"
        Me.TxtKEK02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAPP02
        '
        Me.TxtAPP02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtAPP02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtAPP02.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtAPP02.Location = New System.Drawing.Point(136, 251)
        Me.TxtAPP02.MaxLength = 3
        Me.TxtAPP02.Name = "TxtAPP02"
        Me.TxtAPP02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtAPP02.NnsDecimal = 0
        Me.TxtAPP02.NnsDefault = ""
        Me.TxtAPP02.NnsErrValue = False
        Me.TxtAPP02.NnsExitCheck = True
        Me.TxtAPP02.NnsFormat = ""
        Me.TxtAPP02.NnsMaxByte = 3
        Me.TxtAPP02.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.TxtAPP02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtAPP02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtAPP02.NnsMsg = "入力は 1-999 です。"
        Me.TxtAPP02.NnsNextFocus = True
        Me.TxtAPP02.NnsOnlyChar = ""
        Me.TxtAPP02.NnsSelAll = True
        Me.TxtAPP02.Nnsﾏｲﾅｽ = False
        Me.TxtAPP02.Size = New System.Drawing.Size(48, 26)
        Me.TxtAPP02.TabIndex = F設定
        Me.TxtAPP02.Tag = "2"
        Me.TxtAPP02.Text = "123"
        Me.TxtAPP02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblYYYYMM02
        '
        Me.lblYYYYMM02.BackColor = System.Drawing.Color.Transparent
        Me.lblYYYYMM02.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lblYYYYMM02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYYYYMM02.Location = New System.Drawing.Point(60, 251)
        Me.lblYYYYMM02.Name = "lblYYYYMM02"
        Me.lblYYYYMM02.Size = New System.Drawing.Size(78, 26)
        Me.lblYYYYMM02.TabIndex = 16
        Me.lblYYYYMM02.Text = "店舗:"
        Me.lblYYYYMM02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtSYU13
        '
        Me.TxtSYU13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtSYU13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSYU13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtSYU13.Location = New System.Drawing.Point(424, 276)
        Me.TxtSYU13.MaxLength = 1
        Me.TxtSYU13.Name = "TxtSYU13"
        Me.TxtSYU13.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtSYU13.NnsDecimal = 0
        Me.TxtSYU13.NnsDefault = ""
        Me.TxtSYU13.NnsErrValue = False
        Me.TxtSYU13.NnsExitCheck = True
        Me.TxtSYU13.NnsFormat = ""
        Me.TxtSYU13.NnsMaxByte = 1
        Me.TxtSYU13.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtSYU13.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtSYU13.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtSYU13.NnsMsg = "入力は 1-9 です。"
        Me.TxtSYU13.NnsNextFocus = True
        Me.TxtSYU13.NnsOnlyChar = ""
        Me.TxtSYU13.NnsSelAll = True
        Me.TxtSYU13.Nnsﾏｲﾅｽ = False
        Me.TxtSYU13.Size = New System.Drawing.Size(48, 26)
        Me.TxtSYU13.TabIndex = 34
        Me.TxtSYU13.Tag = "2"
        Me.TxtSYU13.Text = "1"
        Me.TxtSYU13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtKEK13
        '
        Me.TxtKEK13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.TxtKEK13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtKEK13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtKEK13.Location = New System.Drawing.Point(474, 276)
        Me.TxtKEK13.MaxLength = 1
        Me.TxtKEK13.Name = "TxtKEK13"
        Me.TxtKEK13.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.[DEFAULT]
        Me.TxtKEK13.NnsDecimal = 0
        Me.TxtKEK13.NnsDefault = ""
        Me.TxtKEK13.NnsErrValue = False
        Me.TxtKEK13.NnsExitCheck = True
        Me.TxtKEK13.NnsFormat = ""
        Me.TxtKEK13.NnsMaxByte = 1
        Me.TxtKEK13.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.TxtKEK13.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TxtKEK13.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.Number
        Me.TxtKEK13.NnsMsg = "入力は 1-9 です。"
        Me.TxtKEK13.NnsNextFocus = True
        Me.TxtKEK13.NnsOnlyChar = ""
        Me.TxtKEK13.NnsSelAll = True
        Me.TxtKEK13.Nnsﾏｲﾅｽ = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

#End Region
End Class
