Partial Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'txt横倍09
        '
        Me.txt横倍09.NnsFormat = "0"
        Me.txt横倍09.NnsMaxByte = 1
        Me.txt横倍09.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt横倍09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横倍09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt横倍09.NnsMsg = ""
        Me.txt横倍09.NnsNextFocus = True
        Me.txt横倍09.NnsOnlyChar = ""
        Me.txt横倍09.NnsSelAll = True
        Me.txt横倍09.Nnsﾏｲﾅｽ = False
        Me.txt横倍09.Size = New System.Drawing.Size(43, 22)
        Me.txt横倍09.TabIndex = 195
        Me.txt横倍09.Tag = "195"
        '
        'txt横倍08
        '
        Me.txt横倍08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横倍08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横倍08.HideSelection = False
        Me.txt横倍08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横倍08.Location = New System.Drawing.Point(485, 413)
        Me.txt横倍08.MaxLength = 1
        Me.txt横倍08.Name = "txt横倍08"
        Me.txt横倍08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt横倍08.NnsDecimal = 0
        Me.txt横倍08.NnsDefault = ""
        Me.txt横倍08.NnsErrValue = False
        Me.txt横倍08.NnsExitCheck = False
        Me.txt横倍08.NnsFormat = "0"
        Me.txt横倍08.NnsMaxByte = 1
        Me.txt横倍08.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt横倍08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横倍08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt横倍08.NnsMsg = ""
        Me.txt横倍08.NnsNextFocus = True
        Me.txt横倍08.NnsOnlyChar = ""
        Me.txt横倍08.NnsSelAll = True
        Me.txt横倍08.Nnsﾏｲﾅｽ = False
        Me.txt横倍08.Size = New System.Drawing.Size(43, 22)
        Me.txt横倍08.TabIndex = 185
        Me.txt横倍08.Tag = "185"
        '
        'txt横倍07
        '
        Me.txt横倍07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横倍07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横倍07.HideSelection = False
        Me.txt横倍07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横倍07.Location = New System.Drawing.Point(485, 381)
        Me.txt横倍07.MaxLength = 1
        Me.txt横倍07.Name = "txt横倍07"
        Me.txt横倍07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt横倍07.NnsDecimal = 0
        Me.txt横倍07.NnsDefault = ""
        Me.txt横倍07.NnsErrValue = False
        Me.txt横倍07.NnsExitCheck = False
        Me.txt横倍07.NnsFormat = "0"
        Me.txt横倍07.NnsMaxByte = 1
        Me.txt横倍07.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt横倍07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横倍07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt横倍07.NnsMsg = ""
        Me.txt横倍07.NnsNextFocus = True
        Me.txt横倍07.NnsOnlyChar = ""
        Me.txt横倍07.NnsSelAll = True
        Me.txt横倍07.Nnsﾏｲﾅｽ = False
        Me.txt横倍07.Size = New System.Drawing.Size(43, 22)
        Me.txt横倍07.TabIndex = 175
        Me.txt横倍07.Tag = "175"
        '
        'txt縦倍10
        '
        Me.txt縦倍10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦倍10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦倍10.HideSelection = False
        Me.txt縦倍10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦倍10.Location = New System.Drawing.Point(436, 477)
        Me.txt縦倍10.MaxLength = 1
        Me.txt縦倍10.Name = "txt縦倍10"
        Me.txt縦倍10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt縦倍10.NnsDecimal = 0
        Me.txt縦倍10.NnsDefault = ""
        Me.txt縦倍10.NnsErrValue = False
        Me.txt縦倍10.NnsExitCheck = False
        Me.txt縦倍10.NnsFormat = "0"
        Me.txt縦倍10.NnsMaxByte = 1
        Me.txt縦倍10.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt縦倍10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦倍10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt縦倍10.NnsMsg = ""
        Me.txt縦倍10.NnsNextFocus = True
        Me.txt縦倍10.NnsOnlyChar = ""
        Me.txt縦倍10.NnsSelAll = True
        Me.txt縦倍10.Nnsﾏｲﾅｽ = False
        Me.txt縦倍10.Size = New System.Drawing.Size(43, 22)
        Me.txt縦倍10.TabIndex = 204
        Me.txt縦倍10.Tag = "204"
        '
        'txt縦倍09
        '
        Me.txt縦倍09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦倍09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦倍09.HideSelection = False
        Me.txt縦倍09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦倍09.Location = New System.Drawing.Point(436, 445)
        Me.txt縦倍09.MaxLength = 1
        Me.txt縦倍09.Name = "txt縦倍09"
        Me.txt縦倍09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt縦倍09.NnsDecimal = 0
        Me.txt縦倍09.NnsDefault = ""
        Me.txt縦倍09.NnsErrValue = False
        Me.txt縦倍09.NnsExitCheck = False
        Me.txt縦倍09.NnsFormat = "0"
        Me.txt縦倍09.NnsMaxByte = 1
        Me.txt縦倍09.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt縦倍09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦倍09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt縦倍09.NnsMsg = ""
        Me.txt縦倍09.NnsNextFocus = True
        Me.txt縦倍09.NnsOnlyChar = ""
        Me.txt縦倍09.NnsSelAll = True
        Me.txt縦倍09.Nnsﾏｲﾅｽ = False
        Me.txt縦倍09.Size = New System.Drawing.Size(43, 22)
        Me.txt縦倍09.TabIndex = 194
        Me.txt縦倍09.Tag = "194"
        '
        'txt縦倍08
        '
        Me.txt縦倍08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦倍08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦倍08.HideSelection = False
        Me.txt縦倍08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦倍08.Location = New System.Drawing.Point(436, 413)
        Me.txt縦倍08.MaxLength = 1
        Me.txt縦倍08.Name = "txt縦倍08"
        Me.txt縦倍08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt縦倍08.NnsDecimal = 0
        Me.txt縦倍08.NnsDefault = ""
        Me.txt縦倍08.NnsErrValue = False
        Me.txt縦倍08.NnsExitCheck = False
        Me.txt縦倍08.NnsFormat = "0"
        Me.txt縦倍08.NnsMaxByte = 1
        Me.txt縦倍08.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt縦倍08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦倍08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt縦倍08.NnsMsg = ""
        Me.txt縦倍08.NnsNextFocus = True
        Me.txt縦倍08.NnsOnlyChar = ""
        Me.txt縦倍08.NnsSelAll = True
        Me.txt縦倍08.Nnsﾏｲﾅｽ = False
        Me.txt縦倍08.Size = New System.Drawing.Size(43, 22)
        Me.txt縦倍08.TabIndex = 184
        Me.txt縦倍08.Tag = "184"
        '
        'txt縦倍07
        '
        Me.txt縦倍07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦倍07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦倍07.HideSelection = False
        Me.txt縦倍07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦倍07.Location = New System.Drawing.Point(436, 381)
        Me.txt縦倍07.MaxLength = 1
        Me.txt縦倍07.Name = "txt縦倍07"
        Me.txt縦倍07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt縦倍07.NnsDecimal = 0
        Me.txt縦倍07.NnsDefault = ""
        Me.txt縦倍07.NnsErrValue = False
        Me.txt縦倍07.NnsExitCheck = False
        Me.txt縦倍07.NnsFormat = "0"
        Me.txt縦倍07.NnsMaxByte = 1
        Me.txt縦倍07.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt縦倍07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦倍07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt縦倍07.NnsMsg = ""
        Me.txt縦倍07.NnsNextFocus = True
        Me.txt縦倍07.NnsOnlyChar = ""
        Me.txt縦倍07.NnsSelAll = True
        Me.txt縦倍07.Nnsﾏｲﾅｽ = False
        Me.txt縦倍07.Size = New System.Drawing.Size(43, 22)
        Me.txt縦倍07.TabIndex = 174
        Me.txt縦倍07.Tag = "174"
        '
        'txt文字間10
        '
        Me.txt文字間10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字間10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字間10.HideSelection = False
        Me.txt文字間10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字間10.Location = New System.Drawing.Point(372, 477)
        Me.txt文字間10.MaxLength = 2
        Me.txt文字間10.Name = "txt文字間10"
        Me.txt文字間10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt文字間10.NnsDecimal = 0
        Me.txt文字間10.NnsDefault = ""
        Me.txt文字間10.NnsErrValue = False
        Me.txt文字間10.NnsExitCheck = False
        Me.txt文字間10.NnsFormat = "00"
        Me.txt文字間10.NnsMaxByte = 2
        Me.txt文字間10.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt文字間10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字間10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt文字間10.NnsMsg = ""
        Me.txt文字間10.NnsNextFocus = True
        Me.txt文字間10.NnsOnlyChar = ""
        Me.txt文字間10.NnsSelAll = True
        Me.txt文字間10.Nnsﾏｲﾅｽ = False
        Me.txt文字間10.Size = New System.Drawing.Size(58, 22)
        Me.txt文字間10.TabIndex = 203
        Me.txt文字間10.Tag = "203"
        '
        'txt文字間09
        '
        Me.txt文字間09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字間09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字間09.HideSelection = False
        Me.txt文字間09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字間09.Location = New System.Drawing.Point(372, 445)
        Me.txt文字間09.MaxLength = 2
        Me.txt文字間09.Name = "txt文字間09"
        Me.txt文字間09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt文字間09.NnsDecimal = 0
        Me.txt文字間09.NnsDefault = ""
        Me.txt文字間09.NnsErrValue = False
        Me.txt文字間09.NnsExitCheck = False
        Me.txt文字間09.NnsFormat = "00"
        Me.txt文字間09.NnsMaxByte = 2
        Me.txt文字間09.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt文字間09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字間09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt文字間09.NnsMsg = ""
        Me.txt文字間09.NnsNextFocus = True
        Me.txt文字間09.NnsOnlyChar = ""
        Me.txt文字間09.NnsSelAll = True
        Me.txt文字間09.Nnsﾏｲﾅｽ = False
        Me.txt文字間09.Size = New System.Drawing.Size(58, 22)
        Me.txt文字間09.TabIndex = 193
        Me.txt文字間09.Tag = "193"
        '
        'txt文字間08
        '
        Me.txt文字間08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字間08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字間08.HideSelection = False
        Me.txt文字間08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字間08.Location = New System.Drawing.Point(372, 413)
        Me.txt文字間08.MaxLength = 2
        Me.txt文字間08.Name = "txt文字間08"
        Me.txt文字間08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt文字間08.NnsDecimal = 0
        Me.txt文字間08.NnsDefault = ""
        Me.txt文字間08.NnsErrValue = False
        Me.txt文字間08.NnsExitCheck = False
        Me.txt文字間08.NnsFormat = "00"
        Me.txt文字間08.NnsMaxByte = 2
        Me.txt文字間08.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt文字間08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字間08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt文字間08.NnsMsg = ""
        Me.txt文字間08.NnsNextFocus = True
        Me.txt文字間08.NnsOnlyChar = ""
        Me.txt文字間08.NnsSelAll = True
        Me.txt文字間08.Nnsﾏｲﾅｽ = False
        Me.txt文字間08.Size = New System.Drawing.Size(58, 22)
        Me.txt文字間08.TabIndex = 183
        Me.txt文字間08.Tag = "183"
        '
        'txt文字間07
        '
        Me.txt文字間07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字間07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字間07.HideSelection = False
        Me.txt文字間07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字間07.Location = New System.Drawing.Point(372, 381)
        Me.txt文字間07.MaxLength = 2
        Me.txt文字間07.Name = "txt文字間07"
        Me.txt文字間07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt文字間07.NnsDecimal = 0
        Me.txt文字間07.NnsDefault = ""
        Me.txt文字間07.NnsErrValue = False
        Me.txt文字間07.NnsExitCheck = False
        Me.txt文字間07.NnsFormat = "00"
        Me.txt文字間07.NnsMaxByte = 2
        Me.txt文字間07.NnsMaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txt文字間07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字間07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt文字間07.NnsMsg = ""
        Me.txt文字間07.NnsNextFocus = True
        Me.txt文字間07.NnsOnlyChar = ""
        Me.txt文字間07.NnsSelAll = True
        Me.txt文字間07.Nnsﾏｲﾅｽ = False
        Me.txt文字間07.Size = New System.Drawing.Size(58, 22)
        Me.txt文字間07.TabIndex = 173
        Me.txt文字間07.Tag = "173"
        '
        'txt回転10
        '
        Me.txt回転10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt回転10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt回転10.HideSelection = False
        Me.txt回転10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt回転10.Location = New System.Drawing.Point(323, 477)
        Me.txt回転10.MaxLength = 1
        Me.txt回転10.Name = "txt回転10"
        Me.txt回転10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt回転10.NnsDecimal = 0
        Me.txt回転10.NnsDefault = ""
        Me.txt回転10.NnsErrValue = False
        Me.txt回転10.NnsExitCheck = False
        Me.txt回転10.NnsFormat = "0"
        Me.txt回転10.NnsMaxByte = 1
        Me.txt回転10.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt回転10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt回転10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt回転10.NnsMsg = ""
        Me.txt回転10.NnsNextFocus = True
        Me.txt回転10.NnsOnlyChar = ""
        Me.txt回転10.NnsSelAll = True
        Me.txt回転10.Nnsﾏｲﾅｽ = False
        Me.txt回転10.Size = New System.Drawing.Size(43, 22)
        Me.txt回転10.TabIndex = 202
        Me.txt回転10.Tag = "202"
        '
        'txt回転09
        '
        Me.txt回転09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt回転09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt回転09.HideSelection = False
        Me.txt回転09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt回転09.Location = New System.Drawing.Point(323, 445)
        Me.txt回転09.MaxLength = 1
        Me.txt回転09.Name = "txt回転09"
        Me.txt回転09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt回転09.NnsDecimal = 0
        Me.txt回転09.NnsDefault = ""
        Me.txt回転09.NnsErrValue = False
        Me.txt回転09.NnsExitCheck = False
        Me.txt回転09.NnsFormat = "0"
        Me.txt回転09.NnsMaxByte = 1
        Me.txt回転09.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt回転09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt回転09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt回転09.NnsMsg = ""
        Me.txt回転09.NnsNextFocus = True
        Me.txt回転09.NnsOnlyChar = ""
        Me.txt回転09.NnsSelAll = True
        Me.txt回転09.Nnsﾏｲﾅｽ = False
        Me.txt回転09.Size = New System.Drawing.Size(43, 22)
        Me.txt回転09.TabIndex = 192
        Me.txt回転09.Tag = "192"
        '
        'txt回転08
        '
        Me.txt回転08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt回転08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt回転08.HideSelection = False
        Me.txt回転08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt回転08.Location = New System.Drawing.Point(323, 413)
        Me.txt回転08.MaxLength = 1
        Me.txt回転08.Name = "txt回転08"
        Me.txt回転08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt回転08.NnsDecimal = 0
        Me.txt回転08.NnsDefault = ""
        Me.txt回転08.NnsErrValue = False
        Me.txt回転08.NnsExitCheck = False
        Me.txt回転08.NnsFormat = "0"
        Me.txt回転08.NnsMaxByte = 1
        Me.txt回転08.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt回転08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt回転08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt回転08.NnsMsg = ""
        Me.txt回転08.NnsNextFocus = True
        Me.txt回転08.NnsOnlyChar = ""
        Me.txt回転08.NnsSelAll = True
        Me.txt回転08.Nnsﾏｲﾅｽ = False
        Me.txt回転08.Size = New System.Drawing.Size(43, 22)
        Me.txt回転08.TabIndex = 182
        Me.txt回転08.Tag = "182"
        '
        'txt回転07
        '
        Me.txt回転07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt回転07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt回転07.HideSelection = False
        Me.txt回転07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt回転07.Location = New System.Drawing.Point(323, 381)
        Me.txt回転07.MaxLength = 1
        Me.txt回転07.Name = "txt回転07"
        Me.txt回転07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt回転07.NnsDecimal = 0
        Me.txt回転07.NnsDefault = ""
        Me.txt回転07.NnsErrValue = False
        Me.txt回転07.NnsExitCheck = False
        Me.txt回転07.NnsFormat = "0"
        Me.txt回転07.NnsMaxByte = 1
        Me.txt回転07.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt回転07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt回転07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt回転07.NnsMsg = ""
        Me.txt回転07.NnsNextFocus = True
        Me.txt回転07.NnsOnlyChar = ""
        Me.txt回転07.NnsSelAll = True
        Me.txt回転07.Nnsﾏｲﾅｽ = False
        Me.txt回転07.Size = New System.Drawing.Size(43, 22)
        Me.txt回転07.TabIndex = 172
        Me.txt回転07.Tag = "172"
        '
        'txt横位置10
        '
        Me.txt横位置10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置10.HideSelection = False
        Me.txt横位置10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置10.Location = New System.Drawing.Point(259, 477)
        Me.txt横位置10.MaxLength = 3
        Me.txt横位置10.Name = "txt横位置10"
        Me.txt横位置10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt横位置10.NnsDecimal = 0
        Me.txt横位置10.NnsDefault = ""
        Me.txt横位置10.NnsErrValue = False
        Me.txt横位置10.NnsExitCheck = False
        Me.txt横位置10.NnsFormat = "000"
        Me.txt横位置10.NnsMaxByte = 3
        Me.txt横位置10.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt横位置10.NnsMsg = ""
        Me.txt横位置10.NnsNextFocus = True
        Me.txt横位置10.NnsOnlyChar = ""
        Me.txt横位置10.NnsSelAll = True
        Me.txt横位置10.Nnsﾏｲﾅｽ = False
        Me.txt横位置10.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置10.TabIndex = 201
        Me.txt横位置10.Tag = "201"
        '
        'txt横位置09
        '
        Me.txt横位置09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置09.HideSelection = False
        Me.txt横位置09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置09.Location = New System.Drawing.Point(259, 445)
        Me.txt横位置09.MaxLength = 3
        Me.txt横位置09.Name = "txt横位置09"
        Me.txt横位置09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt横位置09.NnsDecimal = 0
        Me.txt横位置09.NnsDefault = ""
        Me.txt横位置09.NnsErrValue = False
        Me.txt横位置09.NnsExitCheck = False
        Me.txt横位置09.NnsFormat = "000"
        Me.txt横位置09.NnsMaxByte = 3
        Me.txt横位置09.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt横位置09.NnsMsg = ""
        Me.txt横位置09.NnsNextFocus = True
        Me.txt横位置09.NnsOnlyChar = ""
        Me.txt横位置09.NnsSelAll = True
        Me.txt横位置09.Nnsﾏｲﾅｽ = False
        Me.txt横位置09.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置09.TabIndex = 191
        Me.txt横位置09.Tag = "191"
        '
        'txt横位置08
        '
        Me.txt横位置08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置08.HideSelection = False
        Me.txt横位置08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置08.Location = New System.Drawing.Point(259, 413)
        Me.txt横位置08.MaxLength = 3
        Me.txt横位置08.Name = "txt横位置08"
        Me.txt横位置08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt横位置08.NnsDecimal = 0
        Me.txt横位置08.NnsDefault = ""
        Me.txt横位置08.NnsErrValue = False
        Me.txt横位置08.NnsExitCheck = False
        Me.txt横位置08.NnsFormat = "000"
        Me.txt横位置08.NnsMaxByte = 3
        Me.txt横位置08.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt横位置08.NnsMsg = ""
        Me.txt横位置08.NnsNextFocus = True
        Me.txt横位置08.NnsOnlyChar = ""
        Me.txt横位置08.NnsSelAll = True
        Me.txt横位置08.Nnsﾏｲﾅｽ = False
        Me.txt横位置08.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置08.TabIndex = 181
        Me.txt横位置08.Tag = "181"
        '
        'txt横位置07
        '
        Me.txt横位置07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横位置07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横位置07.HideSelection = False
        Me.txt横位置07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横位置07.Location = New System.Drawing.Point(259, 381)
        Me.txt横位置07.MaxLength = 3
        Me.txt横位置07.Name = "txt横位置07"
        Me.txt横位置07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt横位置07.NnsDecimal = 0
        Me.txt横位置07.NnsDefault = ""
        Me.txt横位置07.NnsErrValue = False
        Me.txt横位置07.NnsExitCheck = False
        Me.txt横位置07.NnsFormat = "000"
        Me.txt横位置07.NnsMaxByte = 3
        Me.txt横位置07.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt横位置07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横位置07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt横位置07.NnsMsg = ""
        Me.txt横位置07.NnsNextFocus = True
        Me.txt横位置07.NnsOnlyChar = ""
        Me.txt横位置07.NnsSelAll = True
        Me.txt横位置07.Nnsﾏｲﾅｽ = False
        Me.txt横位置07.Size = New System.Drawing.Size(58, 22)
        Me.txt横位置07.TabIndex = 171
        Me.txt横位置07.Tag = "171"
        '
        'txt縦位置10
        '
        Me.txt縦位置10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置10.HideSelection = False
        Me.txt縦位置10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置10.Location = New System.Drawing.Point(195, 477)
        Me.txt縦位置10.MaxLength = 4
        Me.txt縦位置10.Name = "txt縦位置10"
        Me.txt縦位置10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt縦位置10.NnsDecimal = 0
        Me.txt縦位置10.NnsDefault = ""
        Me.txt縦位置10.NnsErrValue = False
        Me.txt縦位置10.NnsExitCheck = False
        Me.txt縦位置10.NnsFormat = "0000"
        Me.txt縦位置10.NnsMaxByte = 4
        Me.txt縦位置10.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt縦位置10.NnsMsg = ""
        Me.txt縦位置10.NnsNextFocus = True
        Me.txt縦位置10.NnsOnlyChar = ""
        Me.txt縦位置10.NnsSelAll = True
        Me.txt縦位置10.Nnsﾏｲﾅｽ = False
        Me.txt縦位置10.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置10.TabIndex = 200
        Me.txt縦位置10.Tag = "200"
        '
        'txt縦位置09
        '
        Me.txt縦位置09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置09.HideSelection = False
        Me.txt縦位置09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置09.Location = New System.Drawing.Point(195, 445)
        Me.txt縦位置09.MaxLength = 4
        Me.txt縦位置09.Name = "txt縦位置09"
        Me.txt縦位置09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt縦位置09.NnsDecimal = 0
        Me.txt縦位置09.NnsDefault = ""
        Me.txt縦位置09.NnsErrValue = False
        Me.txt縦位置09.NnsExitCheck = False
        Me.txt縦位置09.NnsFormat = "0000"
        Me.txt縦位置09.NnsMaxByte = 4
        Me.txt縦位置09.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt縦位置09.NnsMsg = ""
        Me.txt縦位置09.NnsNextFocus = True
        Me.txt縦位置09.NnsOnlyChar = ""
        Me.txt縦位置09.NnsSelAll = True
        Me.txt縦位置09.Nnsﾏｲﾅｽ = False
        Me.txt縦位置09.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置09.TabIndex = 190
        Me.txt縦位置09.Tag = "190"
        '
        'txt縦位置07
        '
        Me.txt縦位置07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置07.HideSelection = False
        Me.txt縦位置07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置07.Location = New System.Drawing.Point(195, 381)
        Me.txt縦位置07.MaxLength = 4
        Me.txt縦位置07.Name = "txt縦位置07"
        Me.txt縦位置07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt縦位置07.NnsDecimal = 0
        Me.txt縦位置07.NnsDefault = ""
        Me.txt縦位置07.NnsErrValue = False
        Me.txt縦位置07.NnsExitCheck = False
        Me.txt縦位置07.NnsFormat = "0000"
        Me.txt縦位置07.NnsMaxByte = 4
        Me.txt縦位置07.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt縦位置07.NnsMsg = ""
        Me.txt縦位置07.NnsNextFocus = True
        Me.txt縦位置07.NnsOnlyChar = ""
        Me.txt縦位置07.NnsSelAll = True
        Me.txt縦位置07.Nnsﾏｲﾅｽ = False
        Me.txt縦位置07.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置07.TabIndex = 170
        Me.txt縦位置07.Tag = "170"
        '
        'txt縦位置08
        '
        Me.txt縦位置08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt縦位置08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt縦位置08.HideSelection = False
        Me.txt縦位置08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt縦位置08.Location = New System.Drawing.Point(195, 413)
        Me.txt縦位置08.MaxLength = 4
        Me.txt縦位置08.Name = "txt縦位置08"
        Me.txt縦位置08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt縦位置08.NnsDecimal = 0
        Me.txt縦位置08.NnsDefault = ""
        Me.txt縦位置08.NnsErrValue = False
        Me.txt縦位置08.NnsExitCheck = False
        Me.txt縦位置08.NnsFormat = "0000"
        Me.txt縦位置08.NnsMaxByte = 4
        Me.txt縦位置08.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txt縦位置08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt縦位置08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt縦位置08.NnsMsg = ""
        Me.txt縦位置08.NnsNextFocus = True
        Me.txt縦位置08.NnsOnlyChar = ""
        Me.txt縦位置08.NnsSelAll = True
        Me.txt縦位置08.Nnsﾏｲﾅｽ = False
        Me.txt縦位置08.Size = New System.Drawing.Size(58, 22)
        Me.txt縦位置08.TabIndex = 180
        Me.txt縦位置08.Tag = "180"
        '
        'txt文字種10
        '
        Me.txt文字種10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種10.HideSelection = False
        Me.txt文字種10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種10.Location = New System.Drawing.Point(131, 477)
        Me.txt文字種10.MaxLength = 3
        Me.txt文字種10.Name = "txt文字種10"
        Me.txt文字種10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt文字種10.NnsDecimal = 0
        Me.txt文字種10.NnsDefault = ""
        Me.txt文字種10.NnsErrValue = False
        Me.txt文字種10.NnsExitCheck = False
        Me.txt文字種10.NnsFormat = "000"
        Me.txt文字種10.NnsMaxByte = 3
        Me.txt文字種10.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt文字種10.NnsMsg = ""
        Me.txt文字種10.NnsNextFocus = True
        Me.txt文字種10.NnsOnlyChar = ""
        Me.txt文字種10.NnsSelAll = True
        Me.txt文字種10.Nnsﾏｲﾅｽ = False
        Me.txt文字種10.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種10.TabIndex = 199
        Me.txt文字種10.Tag = "199"
        '
        'txt文字種09
        '
        Me.txt文字種09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種09.HideSelection = False
        Me.txt文字種09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種09.Location = New System.Drawing.Point(131, 445)
        Me.txt文字種09.MaxLength = 3
        Me.txt文字種09.Name = "txt文字種09"
        Me.txt文字種09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt文字種09.NnsDecimal = 0
        Me.txt文字種09.NnsDefault = ""
        Me.txt文字種09.NnsErrValue = False
        Me.txt文字種09.NnsExitCheck = False
        Me.txt文字種09.NnsFormat = "000"
        Me.txt文字種09.NnsMaxByte = 3
        Me.txt文字種09.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt文字種09.NnsMsg = ""
        Me.txt文字種09.NnsNextFocus = True
        Me.txt文字種09.NnsOnlyChar = ""
        Me.txt文字種09.NnsSelAll = True
        Me.txt文字種09.Nnsﾏｲﾅｽ = False
        Me.txt文字種09.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種09.TabIndex = 189
        Me.txt文字種09.Tag = "189"
        '
        'txt文字種08
        '
        Me.txt文字種08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種08.HideSelection = False
        Me.txt文字種08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種08.Location = New System.Drawing.Point(131, 413)
        Me.txt文字種08.MaxLength = 3
        Me.txt文字種08.Name = "txt文字種08"
        Me.txt文字種08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt文字種08.NnsDecimal = 0
        Me.txt文字種08.NnsDefault = ""
        Me.txt文字種08.NnsErrValue = False
        Me.txt文字種08.NnsExitCheck = False
        Me.txt文字種08.NnsFormat = "000"
        Me.txt文字種08.NnsMaxByte = 3
        Me.txt文字種08.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt文字種08.NnsMsg = ""
        Me.txt文字種08.NnsNextFocus = True
        Me.txt文字種08.NnsOnlyChar = ""
        Me.txt文字種08.NnsSelAll = True
        Me.txt文字種08.Nnsﾏｲﾅｽ = False
        Me.txt文字種08.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種08.TabIndex = 179
        Me.txt文字種08.Tag = "179"
        '
        'txt文字種07
        '
        Me.txt文字種07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt文字種07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt文字種07.HideSelection = False
        Me.txt文字種07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt文字種07.Location = New System.Drawing.Point(131, 381)
        Me.txt文字種07.MaxLength = 3
        Me.txt文字種07.Name = "txt文字種07"
        Me.txt文字種07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.ZEN_and_HAN
        Me.txt文字種07.NnsDecimal = 0
        Me.txt文字種07.NnsDefault = ""
        Me.txt文字種07.NnsErrValue = False
        Me.txt文字種07.NnsExitCheck = False
        Me.txt文字種07.NnsFormat = "000"
        Me.txt文字種07.NnsMaxByte = 3
        Me.txt文字種07.NnsMaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txt文字種07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt文字種07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.None
        Me.txt文字種07.NnsMsg = ""
        Me.txt文字種07.NnsNextFocus = True
        Me.txt文字種07.NnsOnlyChar = ""
        Me.txt文字種07.NnsSelAll = True
        Me.txt文字種07.Nnsﾏｲﾅｽ = False
        Me.txt文字種07.Size = New System.Drawing.Size(58, 22)
        Me.txt文字種07.TabIndex = 169
        Me.txt文字種07.Tag = "169"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(10, 476)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(115, 22)
        Me.Label21.TabIndex = 218
        Me.Label21.Text = "フィールド10"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 444)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(115, 22)
        Me.Label22.TabIndex = 219
        Me.Label22.Text = "フィールド09"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(10, 412)
        Me.Label23.Name = "Label23"
    End Sub

End Class
