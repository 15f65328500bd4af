Partial Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txt横倍05.NnsErrValue = False
        Me.txt横倍05.NnsExitCheck = False
        Me.txt横倍05.NnsFormat = "0"
        Me.txt横倍05.NnsMaxByte = 1
        Me.txt横倍05.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt横倍05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横倍05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txt横倍05.NnsMsg = ""
        Me.txt横倍05.NnsNextFocus = True
        Me.txt横倍05.NnsOnlyChar = ""
        Me.txt横倍05.NnsSelAll = True
        Me.txt横倍05.Nnsﾏｲﾅｽ = False
        Me.txt横倍05.Size = New System.Drawing.Size(43, 22)
        Me.txt横倍05.TabIndex = 155
        Me.txt横倍05.Tag = "155"
        '
        'txt横倍04
        '
        Me.txt横倍04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横倍04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横倍04.HideSelection = False
        Me.txt横倍04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横倍04.Location = New System.Drawing.Point(485, 285)
        Me.txt横倍04.MaxLength = 1
        Me.txt横倍04.Name = "txt横倍04"
        Me.txt横倍04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt横倍04.NnsDecimal = 0
        Me.txt横倍04.NnsDefault = ""
        Me.txt横倍04.NnsErrValue = False
        Me.txt横倍04.NnsExitCheck = False
        Me.txt横倍04.NnsFormat = "0"
        Me.txt横倍04.NnsMaxByte = 1
        Me.txt横倍04.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt横倍04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横倍04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txt横倍04.NnsMsg = "入力は 1-9999 です。"
        Me.txt横倍04.NnsNextFocus = True
        Me.txt横倍04.NnsOnlyChar = ""
        Me.txt横倍04.NnsSelAll = True
        Me.txt横倍04.Nnsﾏｲﾅｽ = False
        Me.txt横倍04.Size = New System.Drawing.Size(43, 22)
        Me.txt横倍04.TabIndex = 144
        Me.txt横倍04.Tag = "144"
        '
        'txt横倍03
        '
        Me.txt横倍03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横倍03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横倍03.HideSelection = False
        Me.txt横倍03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横倍03.Location = New System.Drawing.Point(485, 253)
        Me.txt横倍03.MaxLength = 1
        Me.txt横倍03.Name = "txt横倍03"
        Me.txt横倍03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt横倍03.NnsDecimal = 0
        Me.txt横倍03.NnsDefault = ""
        Me.txt横倍03.NnsErrValue = False
        Me.txt横倍03.NnsExitCheck = False
        Me.txt横倍03.NnsFormat = "0"
        Me.txt横倍03.NnsMaxByte = 1
        Me.txt横倍03.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt横倍03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横倍03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txt横倍03.NnsMsg = "入力は 1-9999 です。"
        Me.txt横倍03.NnsNextFocus = True
        Me.txt横倍03.NnsOnlyChar = ""
        Me.txt横倍03.NnsSelAll = True
        Me.txt横倍03.Nnsﾏｲﾅｽ = False
        Me.txt横倍03.Size = New System.Drawing.Size(43, 22)
        Me.txt横倍03.TabIndex = 132
        Me.txt横倍03.Tag = "132"
        '
        'txt横倍02
        '
        Me.txt横倍02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横倍02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横倍02.HideSelection = False
        Me.txt横倍02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横倍02.Location = New System.Drawing.Point(485, 221)
        Me.txt横倍02.MaxLength = 1
        Me.txt横倍02.Name = "txt横倍02"
        Me.txt横倍02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt横倍02.NnsDecimal = 0
        Me.txt横倍02.NnsDefault = ""
        Me.txt横倍02.NnsErrValue = False
        Me.txt横倍02.NnsExitCheck = False
        Me.txt横倍02.NnsFormat = "0"
        Me.txt横倍02.NnsMaxByte = 1
        Me.txt横倍02.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt横倍02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横倍02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txt横倍02.NnsMsg = "入力は 1-9999 です。"
        Me.txt横倍02.NnsNextFocus = True
        Me.txt横倍02.NnsOnlyChar = ""
        Me.txt横倍02.NnsSelAll = True
        Me.txt横倍02.Nnsﾏｲﾅｽ = False
        Me.txt横倍02.Size = New System.Drawing.Size(43, 22)
        Me.txt横倍02.TabIndex = 122
        Me.txt横倍02.Tag = "122"
        '
        'txt横倍01
        '
        Me.txt横倍01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横倍01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横倍01.HideSelection = False
        Me.txt横倍01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横倍01.Location = New System.Drawing.Point(485, 189)
        Me.txt横倍01.MaxLength = 1
        Me.txt横倍01.Name = "txt横倍01"
        Me.txt横倍01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt横倍01.NnsDecimal = 0
        Me.txt横倍01.NnsDefault = ""
        Me.txt横倍01.NnsErrValue = False
        Me.txt横倍01.NnsExitCheck = False
        Me.txt横倍01.NnsFormat = "0"
        Me.txt横倍01.NnsMaxByte = 1
        Me.txt横倍01.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt横倍01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横倍01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txt横倍01.NnsMsg = ""
        Me.txt横倍01.NnsNextFocus = True
        Me.txt横倍01.NnsOnlyChar = ""
        Me.txt横倍01.NnsSelAll = True
        Me.txt横倍01.Nnsﾏｲﾅｽ = False
        Me.txt横倍01.Size = New System.Drawing.Size(43, 22)
        Me.txt横倍01.TabIndex = 112
        Me.txt横倍01.Tag = "112"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(485, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 22)
        Me.Label14.TabIndex = 157
        Me.Label14.Text = "横倍"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtバー高06
        '
        Me.txtバー高06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高06.HideSelection = False
        Me.txtバー高06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高06.Location = New System.Drawing.Point(534, 349)
        Me.txtバー高06.MaxLength = 4
        Me.txtバー高06.Name = "txtバー高06"
        Me.txtバー高06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高06.NnsDecimal = 0
        Me.txtバー高06.NnsDefault = ""
        Me.txtバー高06.NnsErrValue = False
        Me.txtバー高06.NnsExitCheck = False
        Me.txtバー高06.NnsFormat = "0000"
        Me.txtバー高06.NnsMaxByte = 4
        Me.txtバー高06.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高06.NnsMsg = ""
        Me.txtバー高06.NnsNextFocus = True
        Me.txtバー高06.NnsOnlyChar = ""
        Me.txtバー高06.NnsSelAll = True
        Me.txtバー高06.Nnsﾏｲﾅｽ = False
        Me.txtバー高06.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高06.TabIndex = 166
        Me.txtバー高06.Tag = "166"
        '
        'txtバー高05
        '
        Me.txtバー高05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高05.HideSelection = False
        Me.txtバー高05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高05.Location = New System.Drawing.Point(534, 317)
        Me.txtバー高05.MaxLength = 4
        Me.txtバー高05.Name = "txtバー高05"
        Me.txtバー高05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高05.NnsDecimal = 0
        Me.txtバー高05.NnsDefault = ""
        Me.txtバー高05.NnsErrValue = False
        Me.txtバー高05.NnsExitCheck = False
        Me.txtバー高05.NnsFormat = "0000"
        Me.txtバー高05.NnsMaxByte = 4
        Me.txtバー高05.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高05.NnsMsg = ""
        Me.txtバー高05.NnsNextFocus = True
        Me.txtバー高05.NnsOnlyChar = ""
        Me.txtバー高05.NnsSelAll = True
        Me.txtバー高05.Nnsﾏｲﾅｽ = False
        Me.txtバー高05.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高05.TabIndex = 156
        Me.txtバー高05.Tag = "156"
        '
        'txtバー高04
        '
        Me.txtバー高04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高04.HideSelection = False
        Me.txtバー高04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高04.Location = New System.Drawing.Point(534, 285)
        Me.txtバー高04.MaxLength = 4
        Me.txtバー高04.Name = "txtバー高04"
        Me.txtバー高04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高04.NnsDecimal = 0
        Me.txtバー高04.NnsDefault = ""
        Me.txtバー高04.NnsErrValue = False
        Me.txtバー高04.NnsExitCheck = False
        Me.txtバー高04.NnsFormat = "0000"
        Me.txtバー高04.NnsMaxByte = 4
        Me.txtバー高04.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高04.NnsMsg = "入力は 1-9999 です。"
        Me.txtバー高04.NnsNextFocus = True
        Me.txtバー高04.NnsOnlyChar = ""
        Me.txtバー高04.NnsSelAll = True
        Me.txtバー高04.Nnsﾏｲﾅｽ = False
        Me.txtバー高04.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高04.TabIndex = 145
        Me.txtバー高04.Tag = "145"
        '
        'txtバー高03
        '
        Me.txtバー高03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高03.HideSelection = False
        Me.txtバー高03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高03.Location = New System.Drawing.Point(534, 253)
        Me.txtバー高03.MaxLength = 4
        Me.txtバー高03.Name = "txtバー高03"
        Me.txtバー高03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高03.NnsDecimal = 0
        Me.txtバー高03.NnsDefault = ""
        Me.txtバー高03.NnsErrValue = False
        Me.txtバー高03.NnsExitCheck = False
        Me.txtバー高03.NnsFormat = "0000"
        Me.txtバー高03.NnsMaxByte = 4
        Me.txtバー高03.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高03.NnsMsg = "入力は 1-9999 です。"
        Me.txtバー高03.NnsNextFocus = True
        Me.txtバー高03.NnsOnlyChar = ""
        Me.txtバー高03.NnsSelAll = True
        Me.txtバー高03.Nnsﾏｲﾅｽ = False
        Me.txtバー高03.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高03.TabIndex = 134
        Me.txtバー高03.Tag = "134"
        '
        'txtバー高02
        '
        Me.txtバー高02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高02.HideSelection = False
        Me.txtバー高02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高02.Location = New System.Drawing.Point(534, 221)
        Me.txtバー高02.MaxLength = 4
        Me.txtバー高02.Name = "txtバー高02"
        Me.txtバー高02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高02.NnsDecimal = 0
        Me.txtバー高02.NnsDefault = ""
        Me.txtバー高02.NnsErrValue = False
        Me.txtバー高02.NnsExitCheck = False
        Me.txtバー高02.NnsFormat = "0000"
        Me.txtバー高02.NnsMaxByte = 4
        Me.txtバー高02.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高02.NnsMsg = "入力は 1-9999 です。"
        Me.txtバー高02.NnsNextFocus = True
        Me.txtバー高02.NnsOnlyChar = ""
        Me.txtバー高02.NnsSelAll = True
        Me.txtバー高02.Nnsﾏｲﾅｽ = False
        Me.txtバー高02.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高02.TabIndex = 123
        Me.txtバー高02.Tag = "123"
        '
        'txtバー高01
        '
        Me.txtバー高01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高01.HideSelection = False
        Me.txtバー高01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高01.Location = New System.Drawing.Point(534, 189)
        Me.txtバー高01.MaxLength = 4
        Me.txtバー高01.Name = "txtバー高01"
        Me.txtバー高01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高01.NnsDecimal = 0
        Me.txtバー高01.NnsDefault = ""
        Me.txtバー高01.NnsErrValue = False
        Me.txtバー高01.NnsExitCheck = False
        Me.txtバー高01.NnsFormat = "0000"
        Me.txtバー高01.NnsMaxByte = 4
        Me.txtバー高01.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高01.NnsMsg = ""
        Me.txtバー高01.NnsNextFocus = True
        Me.txtバー高01.NnsOnlyChar = ""
        Me.txtバー高01.NnsSelAll = True
        Me.txtバー高01.Nnsﾏｲﾅｽ = False
        Me.txtバー高01.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高01.TabIndex = 113
        Me.txtバー高01.Tag = "113"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(534, 164)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 22)
        Me.Label15.TabIndex = 164
        Me.Label15.Text = "バー高"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(644, 164)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(310, 22)
        Me.Label20.TabIndex = 171
        Me.Label20.Text = "印字データ"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt印字データ01
        '
        Me.txt印字データ01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ01.HideSelection = False
        Me.txt印字データ01.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt印字データ01.Location = New System.Drawing.Point(644, 189)
        Me.txt印字データ01.MaxLength = 80
        Me.txt印字データ01.Name = "txt印字データ01"
        Me.txt印字データ01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ01.NnsDecimal = 0
        Me.txt印字データ01.NnsDefault = ""
        Me.txt印字データ01.NnsErrValue = False
        Me.txt印字データ01.NnsExitCheck = False
        Me.txt印字データ01.NnsFormat = "0000"
        Me.txt印字データ01.NnsMaxByte = 80
        Me.txt印字データ01.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ01.NnsMsg = ""
        Me.txt印字データ01.NnsNextFocus = True
        Me.txt印字データ01.NnsOnlyChar = ""
        Me.txt印字データ01.NnsSelAll = True
        Me.txt印字データ01.Nnsﾏｲﾅｽ = False
        Me.txt印字データ01.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ01.TabIndex = 115
        Me.txt印字データ01.Tag = "115"
        '
        'txt印字データ06
        '
        Me.txt印字データ06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ06.HideSelection = False
        Me.txt印字データ06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt印字データ06.Location = New System.Drawing.Point(644, 349)
        Me.txt印字データ06.MaxLength = 80
        Me.txt印字データ06.Name = "txt印字データ06"
        Me.txt印字データ06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ06.NnsDecimal = 0
        Me.txt印字データ06.NnsDefault = ""
        Me.txt印字データ06.NnsErrValue = False
        Me.txt印字データ06.NnsExitCheck = False
        Me.txt印字データ06.NnsFormat = "0000"
        Me.txt印字データ06.NnsMaxByte = 80
        Me.txt印字データ06.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ06.NnsMsg = ""
        Me.txt印字データ06.NnsNextFocus = True
        Me.txt印字データ06.NnsOnlyChar = ""
        Me.txt印字データ06.NnsSelAll = True
        Me.txt印字データ06.Nnsﾏｲﾅｽ = False
        Me.txt印字データ06.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ06.TabIndex = 168
        Me.txt印字データ06.Tag = "168"
        '
        'txt印字データ05
        '
        Me.txt印字データ05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ05.HideSelection = False
        Me.txt印字データ05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt印字データ05.Location = New System.Drawing.Point(644, 317)
        Me.txt印字データ05.MaxLength = 80
        Me.txt印字データ05.Name = "txt印字データ05"
        Me.txt印字データ05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ05.NnsDecimal = 0
        Me.txt印字データ05.NnsDefault = ""
        Me.txt印字データ05.NnsErrValue = False
        Me.txt印字データ05.NnsExitCheck = False
        Me.txt印字データ05.NnsFormat = "0000"
        Me.txt印字データ05.NnsMaxByte = 80
        Me.txt印字データ05.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ05.NnsMsg = ""
        Me.txt印字データ05.NnsNextFocus = True
        Me.txt印字データ05.NnsOnlyChar = ""
        Me.txt印字データ05.NnsSelAll = True
        Me.txt印字データ05.Nnsﾏｲﾅｽ = False
        Me.txt印字データ05.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ05.TabIndex = 158
        Me.txt印字データ05.Tag = "158"
        '
        'txt印字データ04
        '
        Me.txt印字データ04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ04.HideSelection = False
        Me.txt印字データ04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt印字データ04.Location = New System.Drawing.Point(644, 285)
        Me.txt印字データ04.MaxLength = 80
        Me.txt印字データ04.Name = "txt印字データ04"
        Me.txt印字データ04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ04.NnsDecimal = 0
        Me.txt印字データ04.NnsDefault = ""
        Me.txt印字データ04.NnsErrValue = False
        Me.txt印字データ04.NnsExitCheck = False
        Me.txt印字データ04.NnsFormat = "0000"
        Me.txt印字データ04.NnsMaxByte = 80
        Me.txt印字データ04.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ04.NnsMsg = ""
        Me.txt印字データ04.NnsNextFocus = True
        Me.txt印字データ04.NnsOnlyChar = ""
        Me.txt印字データ04.NnsSelAll = True
        Me.txt印字データ04.Nnsﾏｲﾅｽ = False
        Me.txt印字データ04.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ04.TabIndex = 147
        Me.txt印字データ04.Tag = "147"
        '
        'txt印字データ03
        '
        Me.txt印字データ03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ03.HideSelection = False
        Me.txt印字データ03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt印字データ03.Location = New System.Drawing.Point(644, 253)
        Me.txt印字データ03.MaxLength = 80
        Me.txt印字データ03.Name = "txt印字データ03"
        Me.txt印字データ03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ03.NnsDecimal = 0
        Me.txt印字データ03.NnsDefault = ""
        Me.txt印字データ03.NnsErrValue = False
        Me.txt印字データ03.NnsExitCheck = False
        Me.txt印字データ03.NnsFormat = "0000"
        Me.txt印字データ03.NnsMaxByte = 80
        Me.txt印字データ03.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ03.NnsMsg = ""
        Me.txt印字データ03.NnsNextFocus = True
        Me.txt印字データ03.NnsOnlyChar = ""
        Me.txt印字データ03.NnsSelAll = True
        Me.txt印字データ03.Nnsﾏｲﾅｽ = False
        Me.txt印字データ03.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ03.TabIndex = 136
        Me.txt印字データ03.Tag = "136"
        '
        'txt印字データ02
        '
        Me.txt印字データ02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ02.HideSelection = False
        Me.txt印字データ02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt印字データ02.Location = New System.Drawing.Point(644, 221)
        Me.txt印字データ02.MaxLength = 80
        Me.txt印字データ02.Name = "txt印字データ02"
        Me.txt印字データ02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ02.NnsDecimal = 0
        Me.txt印字データ02.NnsDefault = ""
        Me.txt印字データ02.NnsErrValue = False
        Me.txt印字データ02.NnsExitCheck = False
        Me.txt印字データ02.NnsFormat = "0000"
        Me.txt印字データ02.NnsMaxByte = 80
        Me.txt印字データ02.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ02.NnsMsg = ""
        Me.txt印字データ02.NnsNextFocus = True
        Me.txt印字データ02.NnsOnlyChar = ""
        Me.txt印字データ02.NnsSelAll = True
        Me.txt印字データ02.Nnsﾏｲﾅｽ = False
        Me.txt印字データ02.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ02.TabIndex = 125
        Me.txt印字データ02.Tag = "125"
        '
        'txt印字データ10
        '
        Me.txt印字データ10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ10.HideSelection = False
        Me.txt印字データ10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt印字データ10.Location = New System.Drawing.Point(644, 477)
        Me.txt印字データ10.MaxLength = 80
        Me.txt印字データ10.Name = "txt印字データ10"
        Me.txt印字データ10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ10.NnsDecimal = 0
        Me.txt印字データ10.NnsDefault = ""
        Me.txt印字データ10.NnsErrValue = False
        Me.txt印字データ10.NnsExitCheck = False
        Me.txt印字データ10.NnsFormat = ""
        Me.txt印字データ10.NnsMaxByte = 80
        Me.txt印字データ10.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ10.NnsMsg = ""
        Me.txt印字データ10.NnsNextFocus = True
        Me.txt印字データ10.NnsOnlyChar = ""
        Me.txt印字データ10.NnsSelAll = True
        Me.txt印字データ10.Nnsﾏｲﾅｽ = False
        Me.txt印字データ10.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ10.TabIndex = 208
        Me.txt印字データ10.Tag = "208"
        '
        'txt印字データ09
        '
        Me.txt印字データ09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ09.HideSelection = False
        Me.txt印字データ09.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt印字データ09.Location = New System.Drawing.Point(644, 445)
        Me.txt印字データ09.MaxLength = 80
        Me.txt印字データ09.Name = "txt印字データ09"
        Me.txt印字データ09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ09.NnsDecimal = 0
        Me.txt印字データ09.NnsDefault = ""
        Me.txt印字データ09.NnsErrValue = False
        Me.txt印字データ09.NnsExitCheck = False
        Me.txt印字データ09.NnsFormat = "0000"
        Me.txt印字データ09.NnsMaxByte = 80
        Me.txt印字データ09.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ09.NnsMsg = ""
        Me.txt印字データ09.NnsNextFocus = True
        Me.txt印字データ09.NnsOnlyChar = ""
        Me.txt印字データ09.NnsSelAll = True
        Me.txt印字データ09.Nnsﾏｲﾅｽ = False
        Me.txt印字データ09.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ09.TabIndex = 198
        Me.txt印字データ09.Tag = "198"
        '
        'txt印字データ08
        '
        Me.txt印字データ08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ08.HideSelection = False
        Me.txt印字データ08.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txt印字データ08.Location = New System.Drawing.Point(644, 413)
        Me.txt印字データ08.MaxLength = 80
        Me.txt印字データ08.Name = "txt印字データ08"
        Me.txt印字データ08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ08.NnsDecimal = 0
        Me.txt印字データ08.NnsDefault = ""
        Me.txt印字データ08.NnsErrValue = False
        Me.txt印字データ08.NnsExitCheck = False
        Me.txt印字データ08.NnsFormat = "0000"
        Me.txt印字データ08.NnsMaxByte = 80
        Me.txt印字データ08.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ08.NnsMsg = ""
        Me.txt印字データ08.NnsNextFocus = True
        Me.txt印字データ08.NnsOnlyChar = ""
        Me.txt印字データ08.NnsSelAll = True
        Me.txt印字データ08.Nnsﾏｲﾅｽ = False
        Me.txt印字データ08.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ08.TabIndex = 188
        Me.txt印字データ08.Tag = "188"
        '
        'txt印字データ07
        '
        Me.txt印字データ07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt印字データ07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt印字データ07.HideSelection = False
        Me.txt印字データ07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt印字データ07.Location = New System.Drawing.Point(644, 381)
        Me.txt印字データ07.MaxLength = 80
        Me.txt印字データ07.Name = "txt印字データ07"
        Me.txt印字データ07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt印字データ07.NnsDecimal = 0
        Me.txt印字データ07.NnsDefault = ""
        Me.txt印字データ07.NnsErrValue = False
        Me.txt印字データ07.NnsExitCheck = False
        Me.txt印字データ07.NnsFormat = "0000"
        Me.txt印字データ07.NnsMaxByte = 80
        Me.txt印字データ07.NnsMaxValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt印字データ07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.ONLY_CHAR
        Me.txt印字データ07.NnsMsg = ""
        Me.txt印字データ07.NnsNextFocus = True
        Me.txt印字データ07.NnsOnlyChar = ""
        Me.txt印字データ07.NnsSelAll = True
        Me.txt印字データ07.Nnsﾏｲﾅｽ = False
        Me.txt印字データ07.Size = New System.Drawing.Size(310, 22)
        Me.txt印字データ07.TabIndex = 178
        Me.txt印字データ07.Tag = "178"
        '
        'txtバー高10
        '
        Me.txtバー高10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高10.HideSelection = False
        Me.txtバー高10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高10.Location = New System.Drawing.Point(534, 477)
        Me.txtバー高10.MaxLength = 4
        Me.txtバー高10.Name = "txtバー高10"
        Me.txtバー高10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高10.NnsDecimal = 0
        Me.txtバー高10.NnsDefault = ""
        Me.txtバー高10.NnsErrValue = False
        Me.txtバー高10.NnsExitCheck = False
        Me.txtバー高10.NnsFormat = "0000"
        Me.txtバー高10.NnsMaxByte = 4
        Me.txtバー高10.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高10.NnsMsg = ""
        Me.txtバー高10.NnsNextFocus = True
        Me.txtバー高10.NnsOnlyChar = ""
        Me.txtバー高10.NnsSelAll = True
        Me.txtバー高10.Nnsﾏｲﾅｽ = False
        Me.txtバー高10.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高10.TabIndex = 206
        Me.txtバー高10.Tag = "206"
        '
        'txtバー高09
        '
        Me.txtバー高09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高09.HideSelection = False
        Me.txtバー高09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高09.Location = New System.Drawing.Point(534, 445)
        Me.txtバー高09.MaxLength = 4
        Me.txtバー高09.Name = "txtバー高09"
        Me.txtバー高09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高09.NnsDecimal = 0
        Me.txtバー高09.NnsDefault = ""
        Me.txtバー高09.NnsErrValue = False
        Me.txtバー高09.NnsExitCheck = False
        Me.txtバー高09.NnsFormat = "0000"
        Me.txtバー高09.NnsMaxByte = 4
        Me.txtバー高09.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高09.NnsMsg = ""
        Me.txtバー高09.NnsNextFocus = True
        Me.txtバー高09.NnsOnlyChar = ""
        Me.txtバー高09.NnsSelAll = True
        Me.txtバー高09.Nnsﾏｲﾅｽ = False
        Me.txtバー高09.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高09.TabIndex = 196
        Me.txtバー高09.Tag = "196"
        '
        'txtバー高08
        '
        Me.txtバー高08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高08.HideSelection = False
        Me.txtバー高08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高08.Location = New System.Drawing.Point(534, 413)
        Me.txtバー高08.MaxLength = 4
        Me.txtバー高08.Name = "txtバー高08"
        Me.txtバー高08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高08.NnsDecimal = 0
        Me.txtバー高08.NnsDefault = ""
        Me.txtバー高08.NnsErrValue = False
        Me.txtバー高08.NnsExitCheck = False
        Me.txtバー高08.NnsFormat = "0000"
        Me.txtバー高08.NnsMaxByte = 4
        Me.txtバー高08.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高08.NnsMsg = ""
        Me.txtバー高08.NnsNextFocus = True
        Me.txtバー高08.NnsOnlyChar = ""
        Me.txtバー高08.NnsSelAll = True
        Me.txtバー高08.Nnsﾏｲﾅｽ = False
        Me.txtバー高08.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高08.TabIndex = 186
        Me.txtバー高08.Tag = "186"
        '
        'txtバー高07
        '
        Me.txtバー高07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtバー高07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtバー高07.HideSelection = False
        Me.txtバー高07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtバー高07.Location = New System.Drawing.Point(534, 381)
        Me.txtバー高07.MaxLength = 4
        Me.txtバー高07.Name = "txtバー高07"
        Me.txtバー高07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txtバー高07.NnsDecimal = 0
        Me.txtバー高07.NnsDefault = ""
        Me.txtバー高07.NnsErrValue = False
        Me.txtバー高07.NnsExitCheck = False
        Me.txtバー高07.NnsFormat = "0000"
        Me.txtバー高07.NnsMaxByte = 4
        Me.txtバー高07.NnsMaxValue = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.txtバー高07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtバー高07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txtバー高07.NnsMsg = ""
        Me.txtバー高07.NnsNextFocus = True
        Me.txtバー高07.NnsOnlyChar = ""
        Me.txtバー高07.NnsSelAll = True
        Me.txtバー高07.Nnsﾏｲﾅｽ = False
        Me.txtバー高07.Size = New System.Drawing.Size(58, 22)
        Me.txtバー高07.TabIndex = 176
        Me.txtバー高07.Tag = "176"
        '
        'txt横倍10
        '
        Me.txt横倍10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横倍10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横倍10.HideSelection = False
        Me.txt横倍10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横倍10.Location = New System.Drawing.Point(485, 477)
        Me.txt横倍10.MaxLength = 1
        Me.txt横倍10.Name = "txt横倍10"
        Me.txt横倍10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt横倍10.NnsDecimal = 0
        Me.txt横倍10.NnsDefault = ""
        Me.txt横倍10.NnsErrValue = False
        Me.txt横倍10.NnsExitCheck = False
        Me.txt横倍10.NnsFormat = "0"
        Me.txt横倍10.NnsMaxByte = 1
        Me.txt横倍10.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txt横倍10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt横倍10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.IS_HANKANA
        Me.txt横倍10.NnsMsg = ""
        Me.txt横倍10.NnsNextFocus = True
        Me.txt横倍10.NnsOnlyChar = ""
        Me.txt横倍10.NnsSelAll = True
        Me.txt横倍10.Nnsﾏｲﾅｽ = False
        Me.txt横倍10.Size = New System.Drawing.Size(43, 22)
        Me.txt横倍10.TabIndex = 205
        Me.txt横倍10.Tag = "205"
        '
        'txt横倍09
        '
        Me.txt横倍09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txt横倍09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt横倍09.HideSelection = False
        Me.txt横倍09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt横倍09.Location = New System.Drawing.Point(485, 445)
        Me.txt横倍09.MaxLength = 1
        Me.txt横倍09.Name = "txt横倍09"
        Me.txt横倍09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.IS_NUMBER
        Me.txt横倍09.NnsDecimal = 0
        Me.txt横倍09.NnsDefault = ""
        Me.txt横倍09.NnsErrValue = False
        Me.txt横倍09.NnsExitCheck = False
    End Sub

End Class
