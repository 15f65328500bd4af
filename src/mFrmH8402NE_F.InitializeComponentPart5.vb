Partial Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Label23
        '
        Me.Label23.Size = New System.Drawing.Size(115, 22)
        Me.Label23.TabIndex = 220
        Me.Label23.Text = "フィールド08"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(10, 380)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(115, 22)
        Me.Label24.TabIndex = 221
        Me.Label24.Text = "フィールド07"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCD07
        '
        Me.txtCD07.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD07.HideSelection = False
        Me.txtCD07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD07.Location = New System.Drawing.Point(598, 381)
        Me.txtCD07.MaxLength = 1
        Me.txtCD07.Name = "txtCD07"
        Me.txtCD07.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD07.NnsDecimal = 0
        Me.txtCD07.NnsDefault = ""
        Me.txtCD07.NnsErrValue = False
        Me.txtCD07.NnsExitCheck = False
        Me.txtCD07.NnsFormat = "0"
        Me.txtCD07.NnsMaxByte = 1
        Me.txtCD07.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD07.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD07.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD07.NnsMsg = ""
        Me.txtCD07.NnsNextFocus = True
        Me.txtCD07.NnsOnlyChar = ""
        Me.txtCD07.NnsSelAll = True
        Me.txtCD07.Nnsﾏｲﾅｽ = False
        Me.txtCD07.Size = New System.Drawing.Size(40, 22)
        Me.txtCD07.TabIndex = 177
        Me.txtCD07.Tag = "177"
        '
        'txtCD08
        '
        Me.txtCD08.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD08.HideSelection = False
        Me.txtCD08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD08.Location = New System.Drawing.Point(598, 413)
        Me.txtCD08.MaxLength = 1
        Me.txtCD08.Name = "txtCD08"
        Me.txtCD08.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD08.NnsDecimal = 0
        Me.txtCD08.NnsDefault = ""
        Me.txtCD08.NnsErrValue = False
        Me.txtCD08.NnsExitCheck = False
        Me.txtCD08.NnsFormat = "0"
        Me.txtCD08.NnsMaxByte = 1
        Me.txtCD08.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD08.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD08.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD08.NnsMsg = ""
        Me.txtCD08.NnsNextFocus = True
        Me.txtCD08.NnsOnlyChar = ""
        Me.txtCD08.NnsSelAll = True
        Me.txtCD08.Nnsﾏｲﾅｽ = False
        Me.txtCD08.Size = New System.Drawing.Size(40, 22)
        Me.txtCD08.TabIndex = 187
        Me.txtCD08.Tag = "187"
        '
        'txtCD09
        '
        Me.txtCD09.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD09.HideSelection = False
        Me.txtCD09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD09.Location = New System.Drawing.Point(598, 445)
        Me.txtCD09.MaxLength = 1
        Me.txtCD09.Name = "txtCD09"
        Me.txtCD09.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD09.NnsDecimal = 0
        Me.txtCD09.NnsDefault = ""
        Me.txtCD09.NnsErrValue = False
        Me.txtCD09.NnsExitCheck = False
        Me.txtCD09.NnsFormat = "0"
        Me.txtCD09.NnsMaxByte = 1
        Me.txtCD09.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD09.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD09.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD09.NnsMsg = ""
        Me.txtCD09.NnsNextFocus = True
        Me.txtCD09.NnsOnlyChar = ""
        Me.txtCD09.NnsSelAll = True
        Me.txtCD09.Nnsﾏｲﾅｽ = False
        Me.txtCD09.Size = New System.Drawing.Size(40, 22)
        Me.txtCD09.TabIndex = 197
        Me.txtCD09.Tag = "197"
        '
        'txtCD10
        '
        Me.txtCD10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD10.HideSelection = False
        Me.txtCD10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD10.Location = New System.Drawing.Point(598, 477)
        Me.txtCD10.MaxLength = 1
        Me.txtCD10.Name = "txtCD10"
        Me.txtCD10.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD10.NnsDecimal = 0
        Me.txtCD10.NnsDefault = ""
        Me.txtCD10.NnsErrValue = False
        Me.txtCD10.NnsExitCheck = False
        Me.txtCD10.NnsFormat = "0"
        Me.txtCD10.NnsMaxByte = 1
        Me.txtCD10.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD10.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD10.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD10.NnsMsg = ""
        Me.txtCD10.NnsNextFocus = True
        Me.txtCD10.NnsOnlyChar = ""
        Me.txtCD10.NnsSelAll = True
        Me.txtCD10.Nnsﾏｲﾅｽ = False
        Me.txtCD10.Size = New System.Drawing.Size(40, 22)
        Me.txtCD10.TabIndex = 207
        Me.txtCD10.Tag = "207"
        '
        'txtCD06
        '
        Me.txtCD06.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD06.HideSelection = False
        Me.txtCD06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD06.Location = New System.Drawing.Point(598, 349)
        Me.txtCD06.MaxLength = 1
        Me.txtCD06.Name = "txtCD06"
        Me.txtCD06.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD06.NnsDecimal = 0
        Me.txtCD06.NnsDefault = ""
        Me.txtCD06.NnsErrValue = False
        Me.txtCD06.NnsExitCheck = False
        Me.txtCD06.NnsFormat = "0"
        Me.txtCD06.NnsMaxByte = 1
        Me.txtCD06.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD06.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD06.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD06.NnsMsg = ""
        Me.txtCD06.NnsNextFocus = True
        Me.txtCD06.NnsOnlyChar = ""
        Me.txtCD06.NnsSelAll = True
        Me.txtCD06.Nnsﾏｲﾅｽ = False
        Me.txtCD06.Size = New System.Drawing.Size(40, 22)
        Me.txtCD06.TabIndex = 167
        Me.txtCD06.Tag = "167"
        '
        'txtCD05
        '
        Me.txtCD05.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD05.HideSelection = False
        Me.txtCD05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD05.Location = New System.Drawing.Point(598, 317)
        Me.txtCD05.MaxLength = 1
        Me.txtCD05.Name = "txtCD05"
        Me.txtCD05.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD05.NnsDecimal = 0
        Me.txtCD05.NnsDefault = ""
        Me.txtCD05.NnsErrValue = False
        Me.txtCD05.NnsExitCheck = False
        Me.txtCD05.NnsFormat = "0"
        Me.txtCD05.NnsMaxByte = 1
        Me.txtCD05.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD05.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD05.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD05.NnsMsg = ""
        Me.txtCD05.NnsNextFocus = True
        Me.txtCD05.NnsOnlyChar = ""
        Me.txtCD05.NnsSelAll = True
        Me.txtCD05.Nnsﾏｲﾅｽ = False
        Me.txtCD05.Size = New System.Drawing.Size(40, 22)
        Me.txtCD05.TabIndex = 157
        Me.txtCD05.Tag = "157"
        '
        'txtCD04
        '
        Me.txtCD04.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD04.HideSelection = False
        Me.txtCD04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD04.Location = New System.Drawing.Point(598, 285)
        Me.txtCD04.MaxLength = 1
        Me.txtCD04.Name = "txtCD04"
        Me.txtCD04.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD04.NnsDecimal = 0
        Me.txtCD04.NnsDefault = ""
        Me.txtCD04.NnsErrValue = False
        Me.txtCD04.NnsExitCheck = False
        Me.txtCD04.NnsFormat = "0"
        Me.txtCD04.NnsMaxByte = 1
        Me.txtCD04.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD04.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD04.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD04.NnsMsg = "入力は 1-9999 です。"
        Me.txtCD04.NnsNextFocus = True
        Me.txtCD04.NnsOnlyChar = ""
        Me.txtCD04.NnsSelAll = True
        Me.txtCD04.Nnsﾏｲﾅｽ = False
        Me.txtCD04.Size = New System.Drawing.Size(40, 22)
        Me.txtCD04.TabIndex = 146
        Me.txtCD04.Tag = "146"
        '
        'txtCD03
        '
        Me.txtCD03.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD03.HideSelection = False
        Me.txtCD03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD03.Location = New System.Drawing.Point(598, 253)
        Me.txtCD03.MaxLength = 1
        Me.txtCD03.Name = "txtCD03"
        Me.txtCD03.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD03.NnsDecimal = 0
        Me.txtCD03.NnsDefault = ""
        Me.txtCD03.NnsErrValue = False
        Me.txtCD03.NnsExitCheck = False
        Me.txtCD03.NnsFormat = "0"
        Me.txtCD03.NnsMaxByte = 1
        Me.txtCD03.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD03.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD03.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD03.NnsMsg = "入力は 1-9999 です。"
        Me.txtCD03.NnsNextFocus = True
        Me.txtCD03.NnsOnlyChar = ""
        Me.txtCD03.NnsSelAll = True
        Me.txtCD03.Nnsﾏｲﾅｽ = False
        Me.txtCD03.Size = New System.Drawing.Size(40, 22)
        Me.txtCD03.TabIndex = 135
        Me.txtCD03.Tag = "135"
        '
        'txtCD02
        '
        Me.txtCD02.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD02.HideSelection = False
        Me.txtCD02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD02.Location = New System.Drawing.Point(598, 221)
        Me.txtCD02.MaxLength = 1
        Me.txtCD02.Name = "txtCD02"
        Me.txtCD02.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD02.NnsDecimal = 0
        Me.txtCD02.NnsDefault = ""
        Me.txtCD02.NnsErrValue = False
        Me.txtCD02.NnsExitCheck = False
        Me.txtCD02.NnsFormat = "0"
        Me.txtCD02.NnsMaxByte = 1
        Me.txtCD02.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD02.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD02.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD02.NnsMsg = "入力は 1-9999 です。"
        Me.txtCD02.NnsNextFocus = True
        Me.txtCD02.NnsOnlyChar = ""
        Me.txtCD02.NnsSelAll = True
        Me.txtCD02.Nnsﾏｲﾅｽ = False
        Me.txtCD02.Size = New System.Drawing.Size(40, 22)
        Me.txtCD02.TabIndex = 124
        Me.txtCD02.Tag = "124"
        '
        'txtCD01
        '
        Me.txtCD01.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtCD01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCD01.HideSelection = False
        Me.txtCD01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCD01.Location = New System.Drawing.Point(598, 189)
        Me.txtCD01.MaxLength = 1
        Me.txtCD01.Name = "txtCD01"
        Me.txtCD01.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.CHK_NUM
        Me.txtCD01.NnsDecimal = 0
        Me.txtCD01.NnsDefault = ""
        Me.txtCD01.NnsErrValue = False
        Me.txtCD01.NnsExitCheck = False
        Me.txtCD01.NnsFormat = "0"
        Me.txtCD01.NnsMaxByte = 1
        Me.txtCD01.NnsMaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtCD01.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCD01.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.USER
        Me.txtCD01.NnsMsg = ""
        Me.txtCD01.NnsNextFocus = True
        Me.txtCD01.NnsOnlyChar = ""
        Me.txtCD01.NnsSelAll = True
        Me.txtCD01.Nnsﾏｲﾅｽ = False
        Me.txtCD01.Size = New System.Drawing.Size(40, 22)
        Me.txtCD01.TabIndex = 114
        Me.txtCD01.Tag = "114"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(598, 164)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 22)
        Me.Label25.TabIndex = 222
        Me.Label25.Text = "C/D"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlHelp
        '
        Me.pnlHelp.Controls.Add(Me.Button1)
        Me.pnlHelp.Controls.Add(Me.PictureBox1)
        Me.pnlHelp.Location = New System.Drawing.Point(553, F実行)
        Me.pnlHelp.Name = "pnlHelp"
        Me.pnlHelp.Size = New System.Drawing.Size(459, 620)
        Me.pnlHelp.TabIndex = 223
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(339, 569)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 39)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "閉じる"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.無題
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(459, 620)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'mFrmH8402NE_F
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1013, 713)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlHelp)
        Me.Controls.Add(Me.txtCD07)
        Me.Controls.Add(Me.txtCD08)
        Me.Controls.Add(Me.txtCD09)
        Me.Controls.Add(Me.txtCD10)
        Me.Controls.Add(Me.txtCD06)
        Me.Controls.Add(Me.txtCD05)
        Me.Controls.Add(Me.txtCD04)
        Me.Controls.Add(Me.txtCD03)
        Me.Controls.Add(Me.txtCD02)
        Me.Controls.Add(Me.txtCD01)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txt文字種07)
        Me.Controls.Add(Me.txt文字種08)
        Me.Controls.Add(Me.txt文字種09)
        Me.Controls.Add(Me.txt文字種10)
        Me.Controls.Add(Me.txt縦位置08)
        Me.Controls.Add(Me.txt縦位置07)
        Me.Controls.Add(Me.txt縦位置09)
        Me.Controls.Add(Me.txt縦位置10)
        Me.Controls.Add(Me.txt横位置07)
        Me.Controls.Add(Me.txt横位置08)
        Me.Controls.Add(Me.txt横位置09)
        Me.Controls.Add(Me.txt横位置10)
        Me.Controls.Add(Me.txt回転07)
        Me.Controls.Add(Me.txt回転08)
        Me.Controls.Add(Me.txt回転09)
        Me.Controls.Add(Me.txt回転10)
        Me.Controls.Add(Me.txt文字間07)
        Me.Controls.Add(Me.txt文字間08)
        Me.Controls.Add(Me.txt文字間09)
        Me.Controls.Add(Me.txt文字間10)
        Me.Controls.Add(Me.txt縦倍07)
        Me.Controls.Add(Me.txt縦倍08)
        Me.Controls.Add(Me.txt縦倍09)
        Me.Controls.Add(Me.txt縦倍10)
        Me.Controls.Add(Me.txt横倍07)
        Me.Controls.Add(Me.txt横倍08)
        Me.Controls.Add(Me.txt横倍09)
        Me.Controls.Add(Me.txt横倍10)
        Me.Controls.Add(Me.txtバー高07)
        Me.Controls.Add(Me.txtバー高08)
        Me.Controls.Add(Me.txtバー高09)
        Me.Controls.Add(Me.txtバー高10)
        Me.Controls.Add(Me.txt印字データ07)
        Me.Controls.Add(Me.txt印字データ08)
        Me.Controls.Add(Me.txt印字データ09)
        Me.Controls.Add(Me.txt印字データ10)
        Me.Controls.Add(Me.txt印字データ02)
        Me.Controls.Add(Me.txt印字データ03)
        Me.Controls.Add(Me.txt印字データ04)
        Me.Controls.Add(Me.txt印字データ05)
        Me.Controls.Add(Me.txt印字データ06)
        Me.Controls.Add(Me.txt印字データ01)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtバー高06)
        Me.Controls.Add(Me.txtバー高05)
        Me.Controls.Add(Me.txtバー高04)
        Me.Controls.Add(Me.txtバー高03)
        Me.Controls.Add(Me.txtバー高02)
        Me.Controls.Add(Me.txtバー高01)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txt横倍06)
        Me.Controls.Add(Me.txt横倍05)
        Me.Controls.Add(Me.txt横倍04)
        Me.Controls.Add(Me.txt横倍03)
        Me.Controls.Add(Me.txt横倍02)
        Me.Controls.Add(Me.txt横倍01)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txt用紙情報03)
        Me.Controls.Add(Me.txt排出カット)
        Me.Controls.Add(Me.txt用紙情報02)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txt用紙情報01)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txt基準位置)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txt縦サイズ)
        Me.Controls.Add(Me.txt縦倍06)
        Me.Controls.Add(Me.txt縦倍05)
        Me.Controls.Add(Me.txt縦倍04)
        Me.Controls.Add(Me.txt縦倍03)
        Me.Controls.Add(Me.txt縦倍02)
        Me.Controls.Add(Me.txt縦倍01)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txt文字間06)
        Me.Controls.Add(Me.txt文字間05)
        Me.Controls.Add(Me.txt文字間04)
        Me.Controls.Add(Me.txt文字間03)
        Me.Controls.Add(Me.txt文字間02)
        Me.Controls.Add(Me.txt文字間01)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txt回転06)
        Me.Controls.Add(Me.txt回転05)
        Me.Controls.Add(Me.txt回転04)
        Me.Controls.Add(Me.txt回転03)
        Me.Controls.Add(Me.txt回転02)
        Me.Controls.Add(Me.txt回転01)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txt横位置06)
        Me.Controls.Add(Me.txt横位置05)
        Me.Controls.Add(Me.txt横位置04)
        Me.Controls.Add(Me.txt横位置03)
        Me.Controls.Add(Me.txt横位置02)
        Me.Controls.Add(Me.txt横位置01)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txt縦位置06)
        Me.Controls.Add(Me.txt縦位置05)
        Me.Controls.Add(Me.txt縦位置04)
        Me.Controls.Add(Me.txt縦位置03)
        Me.Controls.Add(Me.txt縦位置02)
        Me.Controls.Add(Me.txt縦位置01)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblTagNo)
        Me.Controls.Add(Me.txt文字種06)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt文字種05)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt文字種04)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt文字種03)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt文字種02)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl処理区分)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.lblMemo1)
        Me.Controls.Add(Me.lbl部門)
        Me.Controls.Add(Me.txt文字種01)
        Me.Controls.Add(Me.CntFP)
        Me.KeyPreview = True
        Me.Name = "mFrmH8402NE_F"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.pnlHelp.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
